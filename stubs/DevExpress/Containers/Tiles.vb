' Stand-in for DevExpress (TileControl, TileGroup, TileItem, TileItemElement, table layout and format-rule types of
' DevExpress.XtraEditors): only what the project's files use. Tiles are buttons in a flow panel.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors
    Public Enum TileItemSize
        [Default] = 0
        Small = 1
        Medium = 2
        Wide = 3
        Large = 4
    End Enum
    Public Enum TileItemContentAlignment
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
        Manual = 10
    End Enum
    Public Enum TileItemImageScaleMode
        [Default] = 0
        NoScale = 1
        Squeeze = 2
        Stretch = 3
        StretchImage = 4
        ZoomInside = 5
        ZoomOutside = 6
    End Enum
    Public Enum TileControlScrollMode
        [Default] = 0
        None = 1
        ScrollButtons = 2
        ScrollBar = 3
    End Enum
    Public Enum FormatCondition
        None = 0
        Equal = 1
        NotEqual = 2
        Between = 3
        NotBetween = 4
        Less = 5
        Greater = 6
        GreaterOrEqual = 7
        LessOrEqual = 8
        Expression = 9
    End Enum
    Public Enum FormatConditionValueType
        Automatic = 0
        Number = 1
        Percent = 2
    End Enum

    ' Format rules of grid columns: kept values.
    Public Class FormatConditionRuleBase
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property PredefinedName As String = ""
    End Class
    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleBase
        Public Property Condition As FormatCondition
        Public Property Expression As String = ""
    End Class
    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleBase
        Public Property Expression As String = ""
    End Class
    Public Class FormatConditionRule3ColorScale
        Inherits FormatConditionRuleBase
        Public Property MiddleType As FormatConditionValueType
        Public Property Middle As Decimal
        Public Property MinimumColor As Color
        Public Property MiddleColor As Color
        Public Property MaximumColor As Color
    End Class

    Public Class TileItemElementImageOptions
        Inherits ImageOptions
        Public Property ImageAlignment As TileItemContentAlignment
        Public Property ImageScaleMode As TileItemImageScaleMode
        Public Property ImageSize As Size
    End Class

    Public Class TileItemElement
        Friend Owner As TileItem
        Private _text As String = ""
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Owner?.Refresh()
            End Set
        End Property
        Public Property TextAlignment As TileItemContentAlignment
        Public Property Name As String = ""
        Public Property Width As Integer
        Public Property Height As Integer
        Public ReadOnly Property ImageOptions As New TileItemElementImageOptions()
        Public ReadOnly Property Appearance As New TileItemAppearances()
    End Class

    Public Class TileItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Selected As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
    End Class

    Public Class TileItemEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As TileItem
        Public Sub New(item As TileItem)
            Me.Item = item
        End Sub
    End Class
    Public Delegate Sub TileItemClickEventHandler(sender As Object, e As TileItemEventArgs)

    Public Class TileItemElementCollection
        Inherits Collection(Of TileItemElement)
        Private ReadOnly _owner As TileItem
        Public Sub New(owner As TileItem)
            _owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As TileItemElement)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
            _owner.Refresh()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.Refresh()
        End Sub
    End Class

    Public Class TileItem
        Inherits Component
        Public Event ItemClick As TileItemClickEventHandler
        Public ReadOnly Property Elements As TileItemElementCollection
        Public ReadOnly Property AppearanceItem As New TileItemAppearances()
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Id As Integer
        Public Property ItemSize As TileItemSize
        ''' <summary>
        ''' Checked is only stored and never shown here, unlike DevExpress, which marks a checked
        ''' tile.
        ''' </summary>
        Public Property Checked As Boolean
        Private _enabled As Boolean = True, _visible As Boolean = True
        Friend Button As Button
        Public Sub New()
            Elements = New TileItemElementCollection(Me)
        End Sub
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : Refresh()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Refresh()
            End Set
        End Property
        ' The tile on screen follows the item's text, image, state and visibility.
        Friend Sub Refresh()
            If Button Is Nothing Then Return
            Button.Text = Text
            Button.Enabled = Enabled
            Button.Visible = Visible
            ' Only the first element's text and image reach the button. Later elements, alignment,
            ' scale mode, size and element appearances are ignored, whereas DevExpress draws every
            ' element of a tile.
            Button.Image = If(Elements.Count > 0, Elements(0).ImageOptions.Image, Nothing)
            If Button.Image IsNot Nothing Then Button.TextImageRelation = TextImageRelation.ImageAboveText
        End Sub
        Public Property Text As String
            Get
                Return If(Elements.Count > 0, Elements(0).Text, "")
            End Get
            Set(value As String)
                If Elements.Count = 0 Then Elements.Add(New TileItemElement())
                Elements(0).Text = value
            End Set
        End Property
        Public Sub PerformItemClick()
            Dim e As New TileItemEventArgs(Me)
            RaiseEvent ItemClick(Me, e)
            Group?.Control?.RaiseItemClick(e)
        End Sub
        Friend Group As TileGroup
    End Class

    Public Class TileItemCollection
        Inherits Collection(Of TileItem)
        Private ReadOnly _group As TileGroup
        Public Sub New(group As TileGroup)
            _group = group
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As TileItem)
            item.Group = _group
            MyBase.InsertItem(index, item)
            _group.Control?.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _group.Control?.Rebuild()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _group.Control?.Rebuild()
        End Sub
    End Class

    Public Class TileGroup
        Inherits Component
        Public ReadOnly Property Items As TileItemCollection
        Public Property Name As String = ""
        Public Property Tag As Object
        Private _text As String = "", _visible As Boolean = True
        Friend Box As Control, Label As Label
        Friend Control As TileControl
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If Label IsNot Nothing Then Label.Text = value
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Box IsNot Nothing Then Box.Visible = value
            End Set
        End Property
        Public Sub New()
            Items = New TileItemCollection(Me)
        End Sub
    End Class

    Public Class TileGroupCollection
        Inherits Collection(Of TileGroup)
        Private ReadOnly _owner As TileControl
        Public Sub New(owner As TileControl)
            _owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As TileGroup)
            item.Control = _owner
            MyBase.InsertItem(index, item)
            _owner.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.Rebuild()
        End Sub
    End Class

    Public Class TileControl
        Inherits FlowLayoutPanel
        Public Event ItemClick As TileItemClickEventHandler
        Public ReadOnly Property Groups As TileGroupCollection
        Public ReadOnly Property AppearanceItem As New TileItemAppearances()
        ''' <summary>
        ''' AllowDrag and AllowDragTilesBetweenGroups are only stored: tiles here cannot be dragged,
        ''' unlike DevExpress, where AllowDrag lets the user move tiles.
        ''' </summary>
        Public Property AllowDrag As Boolean
        Public Property AllowDragTilesBetweenGroups As Boolean
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property HorizontalContentAlignment As HorzAlignment
        Public Property VerticalContentAlignment As VertAlignment
        Public Property MaxId As Integer
        Public Property ScrollMode As TileControlScrollMode
        Public Property ShowGroupText As Boolean
        Public Property ItemSize As Integer = 90
        Public Property Orientation As Orientation
        Public Sub New()
            Groups = New TileGroupCollection(Me)
            AutoScroll = True
        End Sub
        Friend Sub RaiseItemClick(e As TileItemEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub
        Friend Sub Rebuild()
            SuspendLayout()
            Controls.Clear()
            For Each g In Groups
                Dim box As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .Margin = New Padding(6), .Visible = g.Visible}
                g.Box = box
                g.Label = New Label With {.Text = g.Text, .AutoSize = True}
                If ShowGroupText Then box.Controls.Add(g.Label)
                Dim tiles As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = True,
                                                       .MaximumSize = New Size(0, Math.Max(1, If(RowCount > 0, RowCount, 2)) * (ItemSize + 6))}
                For Each it In g.Items
                    Dim item = it
                    Dim w = If(it.ItemSize = TileItemSize.Wide OrElse it.ItemSize = TileItemSize.Large, ItemSize * 2, If(it.ItemSize = TileItemSize.Small, ItemSize \ 2, ItemSize))
                    ' A Large tile gets double width but the normal height here, so it looks the
                    ' same as a Wide one. In DevExpress a Large tile is twice as tall as a Wide
                    ' one.
                    Dim b As New Button With {.Size = New Size(w, If(it.ItemSize = TileItemSize.Small, ItemSize \ 2, ItemSize)),
                                              .FlatStyle = FlatStyle.Flat, .Margin = New Padding(3), .Tag = it}
                    ' Only the control's Normal back color, fore color and font are applied. The
                    ' hovered, pressed, selected and disabled looks, and each item's own
                    ' AppearanceItem, are ignored, unlike DevExpress.
                    Dim n = AppearanceItem.Normal
                    If Not n.BackColor.IsEmpty Then b.BackColor = n.BackColor : b.ForeColor = If(n.ForeColor.IsEmpty, Color.White, n.ForeColor)
                    If n.Options.UseFont Then b.Font = n.Font
                    AddHandler b.Click, Sub(s, e) item.PerformItemClick()
                    it.Button = b
                    it.Refresh()
                    tiles.Controls.Add(b)
                Next
                box.Controls.Add(tiles)
                Controls.Add(box)
            Next
            ResumeLayout()
        End Sub
        Public Sub BeginUpdate()
            SuspendLayout()
        End Sub
        Public Sub EndUpdate()
            ResumeLayout()
            Rebuild()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.TableLayout
    Public Class TableRowDefinition
        Public Property Length As Double
    End Class
    Public Class TableColumnDefinition
        Public Property Length As Double
    End Class
    Public Class TableSpan
        Public Property RowIndex As Integer
        Public Property ColumnIndex As Integer
        Public Property RowSpan As Integer = 1
        Public Property ColumnSpan As Integer = 1
    End Class
End Namespace
