' Stand-in for DevExpress (DevExpress.XtraEditors.Controls: editor buttons, items, event args, enums): only what the project's files use.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors
    Public Enum PopupWidthMode
        [Default] = 0
        UseEditorWidth = 1
        ContentWidth = 2
    End Enum
    Public Enum RadioGroupItemsLayout
        [Default] = 0
        Column = 1
        Flow = 2
    End Enum
    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum
    Public Enum SplitPanelVisibility
        Both = 0
        Panel1 = 1
        Panel2 = 2
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Glyph = 0
        Ellipsis = 1
        Down = 2
        Up = 3
        Left = 4
        Right = 5
        Delete = 6
        OK = 7
        Plus = 8
        Minus = 9
        Undo = 10
        Redo = 11
        Search = 12
        Clear = 13
        Close = 14
        Separator = 15
        DropDown = 16
        Combo = 17
        SpinUp = 18
        SpinDown = 19
    End Enum
    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum
    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum
    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        StretchHorizontal = 3
        StretchVertical = 4
        Squeeze = 5
    End Enum
    Public Enum CameraMenuItemVisibility
        Auto = 0
        Always = 1
        Never = 2
    End Enum
    Public Enum EditValueChangedFiringMode
        [Default] = 0
        Buffered = 1
    End Enum
    Public Enum ExceptionMode
        DisplayError = 0
        ThrowException = 1
        NoAction = 2
        Ignore = 3
    End Enum
    Public Enum BestFitMode
        None = 0
        BestFit = 1
        BestFitResizePopup = 2
    End Enum

    Public Class EditorButtonImageOptions
        Inherits ImageOptions
    End Class

    Public Class EditorButton
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property Shortcut As KeyShortcut
        Public ReadOnly Property ImageOptions As EditorButtonImageOptions
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New()
            ImageOptions = New EditorButtonImageOptions() : Appearance = New AppearanceObject()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.New()
            Me.Kind = kind
        End Sub
        ''' <summary>
        ''' The isLeft flag, the hovered, pressed and disabled appearances, superTip and
        ''' toolTipAnchor are ignored in this stub, so a button meant for the left still sits right
        ''' of the text in ButtonEdit; DevExpress keeps them on the button, and IsLeft places it
        ''' left of the text.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut, appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject, toolTip As String, tag As Object,
                       superTip As SuperToolTip, toolTipAnchor As ToolTipAnchor)
            Me.Kind = kind : Me.Caption = caption : Me.Width = width : Me.Enabled = enabled : Me.Visible = visible
            Me.ImageOptions = If(imageOptions, New EditorButtonImageOptions()) : Me.Shortcut = shortcut
            Me.Appearance = If(appearance, New AppearanceObject()) : Me.ToolTip = toolTip : Me.Tag = tag
        End Sub
        ' The text a plain button shows for this kind.
        Public Function GetText() As String
            If Caption <> "" Then Return Caption
            Select Case Kind
                Case ButtonPredefines.Combo, ButtonPredefines.Down, ButtonPredefines.DropDown : Return "▾"
                Case ButtonPredefines.Delete, ButtonPredefines.Close, ButtonPredefines.Clear : Return "×"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.OK : Return "OK"
                Case ButtonPredefines.Search : Return "?"
                Case ButtonPredefines.Glyph : Return If(ImageOptions.Image Is Nothing, "•", "")
                Case Else : Return "…"
            End Select
        End Function
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)
        Public Event CollectionChanged As EventHandler
        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class
    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    ' Grid/editor validation: the handler may change Value, clear Valid and set ErrorText.
    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class InvalidValueExceptionEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property ErrorText As String = ""
        Public Property WindowCaption As String = "Error"
        Public Property ExceptionMode As ExceptionMode = ExceptionMode.DisplayError
        Public ReadOnly Property Exception As Exception
        Public Sub New(errorText As String, value As Object, Optional exception As Exception = Nothing)
            Me.ErrorText = errorText : Me.Value = value : Me.Exception = exception
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As Data.ColumnSortOrder
        Public Sub New()
        End Sub
        ''' <summary>
        ''' allowSort is accepted and then dropped in this stub, which keeps no sort permission on
        ''' the column; DevExpress stores it in the column's AllowSort.
        ''' </summary>
        Public Sub New(fieldName As String, Optional caption As String = Nothing, Optional width As Integer = 20, Optional formatType As FormatType = FormatType.None,
                       Optional formatString As String = "", Optional visible As Boolean = True, Optional alignment As HorzAlignment = HorzAlignment.Default,
                       Optional sortOrder As Data.ColumnSortOrder = Data.ColumnSortOrder.None, Optional allowSort As DefaultBoolean = DefaultBoolean.Default)
            Me.FieldName = fieldName : Me.Caption = If(caption, fieldName) : Me.Width = width : Me.FormatType = formatType
            Me.FormatString = formatString : Me.Visible = visible : Me.Alignment = alignment : Me.SortOrder = sortOrder
        End Sub
    End Class
    Public Class LookUpColumnInfoCollection
        Inherits Collection(Of LookUpColumnInfo)
        Public Sub AddRange(columns As LookUpColumnInfo())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) c.FieldName = fieldName)
            End Get
        End Property
    End Class

    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)
        Public Event CollectionChanged As EventHandler
        Public Sub AddRange(items As Object())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String, Optional enabled As Boolean = True, Optional tag As Object = Nothing)
            Me.Value = value : Me.Description = description : Me.Enabled = enabled : Me.Tag = tag
        End Sub
    End Class
    ''' <summary>
    ''' Only inserts and Clear raise CollectionChanged in this stub, because RemoveItem is not
    ''' overridden, so a single Remove or RemoveAt does not rebuild a RadioGroup that listens to the
    ''' event; DevExpress reports removals as well.
    ''' </summary>
    Public Class RadioGroupItemCollection
        Inherits Collection(Of RadioGroupItem)
        Public Event CollectionChanged As EventHandler
        Public Sub AddRange(items As RadioGroupItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        Custom = 7
    End Enum
End Namespace
