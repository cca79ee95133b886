' Stand-in for DevExpress (DevExpress.Drawing: DXFont, DXMargins, DXImage): only what the project's files use.
Imports System.Drawing

Namespace DevExpress.Drawing
    <Flags>
    Public Enum DXFontStyle
        Regular = 0
        Bold = 1
        Italic = 2
        Underline = 4
        Strikeout = 8
    End Enum
    Public Enum DXGraphicsUnit
        World = 0
        Display = 1
        Pixel = 2
        Point = 3
        Inch = 4
        Document = 5
        Millimeter = 6
    End Enum

    Public Class DXFontAdditionalProperty
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As Object
        Public Sub New(name As String, value As Object)
            Me.Name = name : Me.Value = value
        End Sub
    End Class

    Public Class DXFont
        Public ReadOnly Property Name As String
        Public ReadOnly Property Size As Single
        Public ReadOnly Property Style As DXFontStyle
        Public ReadOnly Property Unit As DXGraphicsUnit
        ''' <summary>
        ''' The additional properties are accepted and dropped, unlike DevExpress's DXFont, which
        ''' keeps them; ToFont therefore builds the GDI+ font from name, size, style and unit only.
        ''' </summary>
        Public Sub New(name As String, size As Single, Optional style As DXFontStyle = DXFontStyle.Regular,
                       Optional unit As DXGraphicsUnit = DXGraphicsUnit.Point, Optional additionalProperties As DXFontAdditionalProperty() = Nothing)
            Me.Name = name : Me.Size = size : Me.Style = style : Me.Unit = unit
        End Sub
        Public ReadOnly Property Bold As Boolean
            Get
                Return (Style And DXFontStyle.Bold) <> 0
            End Get
        End Property
        Public Function ToFont() As Font
            Return New Font(Name, Size, CType(Style, FontStyle), CType(Unit, GraphicsUnit))
        End Function
        Public Shared Widening Operator CType(f As Font) As DXFont
            If f Is Nothing Then Return Nothing
            Return New DXFont(f.Name, f.Size, CType(f.Style, DXFontStyle), CType(f.Unit, DXGraphicsUnit))
        End Operator
        Public Shared Widening Operator CType(f As DXFont) As Font
            If f Is Nothing Then Return Nothing
            Return f.ToFont()
        End Operator
    End Class

    Public Class DXMargins
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
        Public Property Bottom As Single
        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
    End Class

    Public Class DXImage
        Public ReadOnly Property Image As Image
        Public Sub New(image As Image)
            Me.Image = image
        End Sub
        Public Shared Widening Operator CType(img As Image) As DXImage
            If img Is Nothing Then Return Nothing
            Return New DXImage(img)
        End Operator
    End Class
End Namespace
