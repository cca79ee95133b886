' Stand-in for DevExpress (DevExpress.Utils.Svg.SvgImage and the ImageOptions objects): only what the project's files use.
Imports System.Drawing

Namespace DevExpress.Utils.Svg
    ' An SVG picture as the resources hold it; kept, not drawn.
    <Serializable>
    Public Class SvgImage
        Public ReadOnly Property Data As Byte()
        Public Sub New()
        End Sub
        ''' <summary>
        ''' The stream is copied from its current position to the end and kept as raw bytes;
        ''' DevExpress's SvgImage parses the SVG into its elements and size, which this copy never
        ''' does.
        ''' </summary>
        Public Sub New(stream As IO.Stream)
            Using ms As New IO.MemoryStream()
                stream.CopyTo(ms)
                Data = ms.ToArray()
            End Using
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class DxImageUri
        Public Property Uri As String = ""
    End Class

    ' Image options of buttons, bar items and editor buttons: kept values.
    Public Class ImageOptions
        Public Event Changed As EventHandler
        Private _svg As Svg.SvgImage
        Private _image As Image
        Public Property SvgImage As Svg.SvgImage
            Get
                Return _svg
            End Get
            Set(value As Svg.SvgImage)
                _svg = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property LargeImage As Image
        Public Property HoverImage As Image
        Public Property DisabledLargeImage As Image
        Public Property SvgImageSize As Size
        Public Property AllowGlyphSkinning As DefaultBoolean = DefaultBoolean.Default
        Public Property Location As XtraEditors.ImageLocation
        Public ReadOnly Property ImageUri As New DxImageUri()
    End Class

End Namespace

Namespace DevExpress.XtraEditors
    Public Enum ImageLocation
        [Default] = 0
        TopCenter = 1
        TopLeft = 2
        TopRight = 3
        MiddleCenter = 4
        MiddleLeft = 5
        MiddleRight = 6
        BottomCenter = 7
        BottomLeft = 8
        BottomRight = 9
    End Enum
End Namespace
