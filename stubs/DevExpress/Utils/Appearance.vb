' Stand-in for DevExpress (DevExpress.Utils appearance, format and tooltip types): only what the project's files use.
Imports System.ComponentModel
Imports System.Drawing

Namespace DevExpress.Utils
    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum
    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum
    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum
    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum
    Public Enum ToolTipAnchor
        [Default] = 0
        BottomCenter = 1
        Cursor = 2
        [Object] = 3
    End Enum
    Public Enum Locations
        [Default] = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
    End Enum

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    ' Keeps what is set; Font/ForeColor/BackColor are read by controls that show it.
    Public Class AppearanceObject
        Private ReadOnly _options As New AppearanceOptions()
        Private ReadOnly _textOptions As New TextOptions()
        Private _font As Font
        Public Property Font As Font
            Get
                Return If(_font, Control.DefaultFont)
            End Get
            Set(value As Font)
                _font = value
                _options.UseFont = True
            End Set
        End Property
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property FontStyleDelta As FontStyle
        Public Property Image As Image
        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return _options
            End Get
        End Property
        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return _textOptions
            End Get
        End Property
        ''' <summary>
        ''' Assign copies values but not Options or Image in this stub, while DevExpress's Assign
        ''' also copies the Use flags.
        ''' </summary>
        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            _font = source._font : ForeColor = source.ForeColor : BackColor = source.BackColor
            BorderColor = source.BorderColor : FontStyleDelta = source.FontStyleDelta
            _textOptions.HAlignment = source.TextOptions.HAlignment : _textOptions.VAlignment = source.TextOptions.VAlignment
            _textOptions.WordWrap = source.TextOptions.WordWrap
        End Sub
        ' Puts what is set on a WinForms control.
        Public Sub ApplyTo(c As Control)
            If _font IsNot Nothing Then c.Font = _font
            If FontStyleDelta <> FontStyle.Regular Then c.Font = New Font(c.Font, c.Font.Style Or FontStyleDelta)
            If Not ForeColor.IsEmpty Then c.ForeColor = ForeColor
            If Not BackColor.IsEmpty Then c.BackColor = BackColor
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        ''' <summary>
        ''' FormatType is ignored here: any non-empty FormatString is applied to an IFormattable
        ''' value, whereas DevExpress formats only when FormatType is not None.
        ''' </summary>
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                Try
                    If FormatString.Contains("{") Then Return String.Format(FormatString, value)
                    Return DirectCast(value, IFormattable).ToString(FormatString, Nothing)
                Catch ex As FormatException
                End Try
            End If
            Return value.ToString()
        End Function
    End Class

    Public Structure PointFloat
        Public Property X As Single
        Public Property Y As Single
        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub
    End Structure

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    ' Mouse arguments of DevExpress controls; Handled stops further processing.
    Public Class DXMouseEventArgs
        Inherits MouseEventArgs
        Public Property Handled As Boolean
        Public Sub New(buttons As MouseButtons, clicks As Integer, x As Integer, y As Integer, delta As Integer)
            MyBase.New(buttons, clicks, x, y, delta)
        End Sub
    End Class

    Public Class BaseToolTipItem
        Public Property Text As String = ""
        Public Property LeftIndent As Integer
    End Class
    Public Class ToolTipItem
        Inherits BaseToolTipItem
    End Class
    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class
    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of BaseToolTipItem)
        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.Select(Function(i) i.Text))
        End Function
    End Class
End Namespace

Namespace DevExpress.Utils.Drawing
    Public Enum ImageLayoutMode
        [Default] = 0
        Stretch = 1
        Squeeze = 2
        ZoomInside = 3
        ZoomOutside = 4
    End Enum
End Namespace

Namespace DevExpress.Utils.Controls
    Public Enum SnapMode
        None = 0
        OwnerControl = 1
        OuterBounds = 2
    End Enum
End Namespace
