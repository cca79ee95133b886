' Stand-in for DevExpress (DevExpress.XtraBars BarManager, Bar, BarDockControl, PopupMenu): only what the project's files use.
' Bars show as ToolStrips in their dock controls; menus as ContextMenuStrips.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraBars.Ribbon

Namespace DevExpress.XtraBars
    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum
    <Flags>
    Public Enum BarCanDockStyle
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public Event ItemClick As ItemClickEventHandler
        Private _form As Control
        Public Sub New()
            Items = New BarItems(Me)
            Bars = New Bars(Me)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property Bars As Bars
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Categories As New List(Of BarManagerCategory)
        Public ReadOnly Property RepositoryItems As New RepositoryItemList()
        Public Property MaxItemId As Integer
        Public Property StatusBar As Bar
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DockManager As DevExpress.XtraBars.Docking.DockManager
        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                Touch()
            End Set
        End Property
        Public Function GetNewItemId() As Integer
            MaxItemId += 1
            Return MaxItemId - 1
        End Function
        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Touch()
        End Sub
    End Class

    Public Class RepositoryItemList
        Inherits Collection(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Sub AddRange(items As DevExpress.XtraEditors.Repository.RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class Bars
        Inherits Collection(Of Bar)
        Private ReadOnly _manager As BarManager
        Friend Sub New(manager As BarManager)
            _manager = manager
        End Sub
        Public Sub AddRange(bars As Bar())
            For Each b In bars
                Add(b)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As Bar
            Get
                Return Me.FirstOrDefault(Function(b) b.BarName = name)
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, bar As Bar)
            MyBase.InsertItem(index, bar)
            bar.Manager = _manager
            Touch()
        End Sub
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Private _visible As Boolean = True
        Private _dockStyle As BarDockStyle = BarDockStyle.Top
        Public Sub New()
            ItemLinks = New BarItemLinkCollection()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub
        Public Property Manager As BarManager
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public ReadOnly Property OptionsBar As New BarOptions()
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property StandaloneBarDockControl As StandaloneBarDockControl
        Public Property DockStyle As BarDockStyle
            Get
                Return _dockStyle
            End Get
            Set(value As BarDockStyle)
                _dockStyle = value
                Touch()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Touch()
            End Set
        End Property
    End Class

    ' Shows the manager's bars docked on its side as ToolStrips.
    Public Class BarDockControl
        Inherits Control
        Private _manager As BarManager
        Private _dirty As Boolean = True
        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
        End Sub
        Public Property Manager As BarManager
            Get
                Return _manager
            End Get
            Set(value As BarManager)
                _manager = value
                Touch()
            End Set
        End Property
        Protected Overridable Function ShowsBar(b As Bar) As Boolean
            If b.StandaloneBarDockControl IsNot Nothing Then Return False
            Select Case Dock
                Case DockStyle.Top : Return b.DockStyle = BarDockStyle.Top
                Case DockStyle.Bottom : Return b.DockStyle = BarDockStyle.Bottom
                Case DockStyle.Left : Return b.DockStyle = BarDockStyle.Left
                Case DockStyle.Right : Return b.DockStyle = BarDockStyle.Right
            End Select
            ' Bars with BarDockStyle.None, which DevExpress shows floating in a window of their
            ' own, match no dock here and are not shown at all. The same holds for Standalone bars
            ' that have no StandaloneBarDockControl.
            Return False
        End Function
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            AddHandler BarsUI.Changed, AddressOf OnBarsChanged
            Rebuild()
        End Sub
        Protected Overrides Sub OnHandleDestroyed(e As EventArgs)
            RemoveHandler BarsUI.Changed, AddressOf OnBarsChanged
            MyBase.OnHandleDestroyed(e)
        End Sub
        Private Sub OnBarsChanged(sender As Object, e As EventArgs)
            If _dirty OrElse Not IsHandleCreated Then Return
            _dirty = True
            BeginInvoke(New MethodInvoker(AddressOf Rebuild))
        End Sub
        Friend Sub Rebuild()
            _dirty = False
            If IsDisposed Then Return
            SuspendLayout()
            For Each c As Control In Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            Dim size As Integer = 0
            If _manager IsNot Nothing Then
                Dim vertical = Dock = DockStyle.Left OrElse Dock = DockStyle.Right
                ' Each bar gets a whole ToolStrip row and DockCol is never read, so bars that
                ' DevExpress places side by side in one DockRow are stacked here.
                For Each b In _manager.Bars.Where(Function(x) x.Visible AndAlso ShowsBar(x)).OrderByDescending(Function(x) x.DockRow)
                    Dim ts As New ToolStrip() With {.Dock = If(vertical, DockStyle.Left, DockStyle.Top), .GripStyle = ToolStripGripStyle.Hidden, .CanOverflow = True}
                    If b Is _manager.StatusBar Then ts.RenderMode = ToolStripRenderMode.System
                    If vertical Then ts.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
                    BarsUI.FillToolStrip(ts.Items, b.ItemLinks, False)
                    Controls.Add(ts)
                    size += If(vertical, ts.PreferredSize.Width, ts.PreferredSize.Height)
                Next
            End If
            If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then
                Width = size
            ElseIf Dock <> DockStyle.None OrElse TypeOf Me Is StandaloneBarDockControl Then
                Height = size
            End If
            ResumeLayout()
        End Sub
    End Class

    Public Class StandaloneBarDockControl
        Inherits BarDockControl
        Protected Overrides Function ShowsBar(b As Bar) As Boolean
            Return b.StandaloneBarDockControl Is Me
        End Function
    End Class

    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize
        Private _menu As ContextMenuStrip
        Public Sub New()
            ItemLinks = New BarItemLinkCollection()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub New(manager As BarManager)
            Me.New()
            Me.Manager = manager
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public Property Manager As BarManager
        Public Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property Name As String = ""
        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub
        ' pt is in screen coordinates.
        Public Sub ShowPopup(pt As Point)
            HidePopup()
            _menu = New ContextMenuStrip()
            BarsUI.FillMenu(_menu.Items, ItemLinks)
            _menu.Show(pt)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private Sub HidePopup()
            If _menu IsNot Nothing Then
                _menu.Close()
                _menu.Dispose()
                _menu = Nothing
            End If
        End Sub
    End Class

    Partial Friend Module BarsUI
        Private Function ItemImage(item As BarItem, large As Boolean) As Image
            Dim o = item.ImageOptions
            If large AndAlso o.LargeImage IsNot Nothing Then Return o.LargeImage
            Return If(o.Image, o.LargeImage)
        End Function

        Private Function Tip(item As BarItem) As String
            If item.SuperTip IsNot Nothing Then
                Return String.Join(Environment.NewLine, item.SuperTip.Items.Select(Function(t) t.Text))
            End If
            Return item.Hint
        End Function

        ' Toolbar and ribbon buttons for a list of links; large = ribbon Large style allowed.
        Friend Sub FillToolStrip(items As ToolStripItemCollection, links As IEnumerable(Of BarItemLink), inRibbon As Boolean, Optional allRight As Boolean = False)
            ' A tool strip lays right-aligned items out from the right edge, so they go in last and reversed.
            Dim right As New List(Of ToolStripItem)
            For Each l In links.ToList()
                If Not l.Shown Then Continue For
                Dim isRight = allRight OrElse l.Item.Alignment = BarItemLinkAlignment.Right
                If l.BeginGroup AndAlso items.Count > 0 AndAlso Not isRight Then items.Add(New ToolStripSeparator())
                For Each t In ToolItems(l, inRibbon)
                    If isRight Then
                        t.Alignment = ToolStripItemAlignment.Right
                        right.Add(t)
                    Else
                        items.Add(t)
                    End If
                Next
            Next
            right.Reverse()
            For Each t In right
                items.Add(t)
            Next
        End Sub

        Private Function ToolItems(l As BarItemLink, inRibbon As Boolean) As List(Of ToolStripItem)
            Dim item = l.Item
            Dim large = inRibbon AndAlso (item.RibbonStyle = RibbonItemStyles.Large OrElse (item.RibbonStyle = RibbonItemStyles.All AndAlso item.ImageOptions.LargeImage IsNot Nothing))
            Dim noText = inRibbon AndAlso item.RibbonStyle = RibbonItemStyles.SmallWithoutText AndAlso ItemImage(item, False) IsNot Nothing
            Dim result As New List(Of ToolStripItem)
            Dim t As ToolStripItem
            If TypeOf item Is BarButtonGroup Then
                Dim g As New ToolStrip()
                FillToolStrip(g.Items, DirectCast(item, BarButtonGroup).ItemLinks, False)
                For Each x As ToolStripItem In g.Items.Cast(Of ToolStripItem).ToList()
                    result.Add(x)
                Next
                g.Dispose()
                Return result
            ElseIf TypeOf item Is BarEditItem Then
                Dim ei = DirectCast(item, BarEditItem)
                If ei.Caption <> "" Then result.Add(New ToolStripLabel(ei.Caption))
                Dim lk = TryCast(ei.Edit, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase)
                Dim cb = TryCast(ei.Edit, DevExpress.XtraEditors.Repository.RepositoryItemComboBox)
                If (lk IsNot Nothing OrElse cb IsNot Nothing) AndAlso ei.CanOpenEdit Then
                    ' Lookups and combo boxes: pick from their items.
                    Dim combo As New ToolStripComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList, .Enabled = ei.Enabled}
                    combo.ComboBox.Width = Math.Max(40, ei.EditWidth)
                    Dim values As New List(Of Object)
                    For Each x In If(lk IsNot Nothing, lk.GetItems(), DirectCast(cb.Items, IList))
                        values.Add(If(lk IsNot Nothing, lk.GetItemValue(x), x))
                        combo.Items.Add(If(lk IsNot Nothing, lk.GetItemText(x), If(x?.ToString(), "")))
                    Next
                    combo.SelectedIndex = values.FindIndex(Function(v) Object.Equals(v, ei.EditValue) OrElse (v IsNot Nothing AndAlso ei.EditValue IsNot Nothing AndAlso v.ToString() = ei.EditValue.ToString()))
                    AddHandler combo.SelectedIndexChanged, Sub() If combo.SelectedIndex >= 0 Then ei.EditValue = values(combo.SelectedIndex)
                    result.Add(combo)
                    Return result
                End If
                Dim tb As New ToolStripTextBox() With {.Text = EditText(ei), .ReadOnly = Not ei.CanOpenEdit, .Enabled = ei.Enabled}
                tb.TextBox.Width = Math.Max(40, ei.EditWidth)
                Dim commit = Sub()
                                 If tb.Text = EditText(ei) Then Return
                                 Dim d As Date
                                 If TypeOf ei.Edit Is DevExpress.XtraEditors.Repository.RepositoryItemDateEdit AndAlso Date.TryParse(tb.Text, d) Then
                                     ei.EditValue = d
                                 Else
                                     ' An edit that is not a date edit stores the typed text as a
                                     ' String. DevExpress editors give typed values, for example a
                                     ' Decimal from a spin edit.
                                     ei.EditValue = tb.Text
                                 End If
                             End Sub
                AddHandler tb.Leave, Sub() commit()
                AddHandler tb.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then commit()
                result.Add(tb)
                Return result
            ElseIf TypeOf item Is BarStaticItem Then
                t = New ToolStripLabel(item.Caption)
            ElseIf TypeOf item Is RibbonGalleryBarItem Then
                Dim gi = DirectCast(item, RibbonGalleryBarItem)
                Dim dd As New ToolStripDropDownButton(item.Caption)
                For Each g In gi.Gallery.Groups
                    If g.Caption <> "" Then dd.DropDownItems.Add(New ToolStripLabel(g.Caption) With {.Font = New Font(dd.Font, FontStyle.Bold)})
                    For Each x In g.Items.Where(Function(i) i.Visible)
                        ' Gallery entries get no click handler, so choosing one here does nothing,
                        ' while DevExpress raises the gallery's item click events.
                        dd.DropDownItems.Add(New ToolStripMenuItem(x.Caption) With {.Image = x.ImageOptions.Image, .ToolTipText = x.Hint, .Checked = x.Checked})
                    Next
                Next
                t = dd
            ElseIf TypeOf item Is BarLinkContainerItem Then
                Dim dd As New ToolStripDropDownButton(item.Caption)
                FillMenu(dd.DropDownItems, DirectCast(item, BarLinkContainerItem).ItemLinks)
                AddHandler dd.DropDownOpening, Sub()
                                                   dd.DropDownItems.Clear()
                                                   FillMenu(dd.DropDownItems, DirectCast(item, BarLinkContainerItem).ItemLinks)
                                               End Sub
                t = dd
            Else
                Dim b As New ToolStripButton(item.Caption)
                If TypeOf item Is BarCheckItem Then b.Checked = DirectCast(item, BarCheckItem).Checked
                If TypeOf item Is BarButtonItem Then b.Checked = DirectCast(item, BarButtonItem).Down
                AddHandler b.Click, Sub() item.OnClick(l)
                t = b
            End If
            t.Image = ItemImage(item, large)
            If t.Image IsNot Nothing Then
                t.DisplayStyle = If(noText, ToolStripItemDisplayStyle.Image, ToolStripItemDisplayStyle.ImageAndText)
                If large Then
                    t.TextImageRelation = TextImageRelation.ImageAboveText
                    t.ImageScaling = ToolStripItemImageScaling.None
                End If
            End If
            If noText Then t.ToolTipText = item.Caption
            Dim tipText = Tip(item)
            If tipText <> "" Then t.ToolTipText = tipText
            t.Enabled = item.Enabled
            t.Tag = l
            If item.ItemAppearance.Normal.Options.UseFont AndAlso item.ItemAppearance.Normal.Font IsNot Nothing Then t.Font = item.ItemAppearance.Normal.Font
            result.Add(t)
            Return result
        End Function

        Private Function EditText(ei As BarEditItem) As String
            If ei.EditValue Is Nothing OrElse IsDBNull(ei.EditValue) Then Return ""
            If ei.Edit IsNot Nothing Then Return ei.Edit.GetDisplayText(ei.EditValue)
            Return ei.EditValue.ToString()
        End Function

        ' Drop-down and context menu entries for a list of links.
        Friend Sub FillMenu(items As ToolStripItemCollection, links As IEnumerable(Of BarItemLink))
            For Each l In links.ToList()
                If Not l.Shown Then Continue For
                Dim item = l.Item
                If l.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator())
                If TypeOf item Is BarButtonGroup Then
                    FillMenu(items, DirectCast(item, BarButtonGroup).ItemLinks)
                    Continue For
                End If
                Dim mi As New ToolStripMenuItem(item.Caption) With {.Image = ItemImage(item, False), .Enabled = item.Enabled, .Tag = l}
                Dim tipText = Tip(item)
                If tipText <> "" Then mi.ToolTipText = tipText
                ' The shortcut is only display text: ShortcutKeys is not set, so pressing the keys
                ' does not run the item. The DevExpress BarManager raises ItemClick for an item's
                ' ItemShortcut.
                If item.ItemShortcut IsNot Nothing Then mi.ShortcutKeyDisplayString = New KeysConverter().ConvertToString(item.ItemShortcut.Key)
                If TypeOf item Is BarLinkContainerItem Then
                    Dim sub1 = DirectCast(item, BarLinkContainerItem)
                    FillMenu(mi.DropDownItems, sub1.ItemLinks)
                    AddHandler mi.DropDownOpening, Sub()
                                                       mi.DropDownItems.Clear()
                                                       FillMenu(mi.DropDownItems, sub1.ItemLinks)
                                                   End Sub
                ElseIf TypeOf item Is BarStaticItem Then
                ElseIf TypeOf item Is BarEditItem Then
                    ' An edit item becomes a plain entry with its caption and current text, with
                    ' no editor and no click handler, where DevExpress hosts the editor inside the
                    ' menu.
                    mi.Text = item.Caption & " " & EditText(DirectCast(item, BarEditItem))
                Else
                    If TypeOf item Is BarCheckItem Then mi.Checked = DirectCast(item, BarCheckItem).Checked
                    If TypeOf item Is BarButtonItem Then mi.Checked = DirectCast(item, BarButtonItem).Down
                    AddHandler mi.Click, Sub() item.OnClick(l)
                End If
                items.Add(mi)
            Next
        End Sub
    End Module
End Namespace
