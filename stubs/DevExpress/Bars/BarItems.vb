' Stand-in for DevExpress (DevExpress.XtraBars bar items, links and their events): only what the project's files use.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraBars.Ribbon

Namespace DevExpress.XtraBars
    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum
    Public Enum BarItemPaintStyle
        [Standard]
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum
    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum
    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum
    Public Enum CheckBoxVisibility
        None
        BeforeText
        AfterText
    End Enum
    Public Enum BarMenuMerge
        Add
        MergeItems
        Remove
        Replace
    End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public Sub New(item As BarItem, link As BarItemLink, button As MouseButtons)
            Me.New(item, link)
        End Sub
    End Class

    Public Class BarShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        ''' <summary>
        ''' Folds both keys into one value with Or, so a two-step shortcut becomes a single combined
        ''' key. DevExpress keeps the second key apart (SecondKey) as a key sequence.
        ''' </summary>
        Public Sub New(key1 As Keys, key2 As Keys)
            Me.Key = key1 Or key2
        End Sub
    End Class

    Public Class BarManagerCategory
        Public Property Name As String
        Public Property Guid As Guid
        Public Sub New()
        End Sub
        Public Sub New(name As String, guid As Guid)
            Me.Name = name
            Me.Guid = guid
        End Sub
    End Class

    ''' <summary>
    ''' Only the Normal appearance's font is applied, in ToolItems. Hovered, Pressed and Disabled
    ''' are stored but never drawn, unlike DevExpress, which shows each state.
    ''' </summary>
    Public Class BarItemAppearances
        Public ReadOnly Property Normal As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Hovered As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Pressed As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Disabled As New DevExpress.Utils.AppearanceObject()
    End Class

    ' Any change to an item, link, page or group asks every shown bar and ribbon to redraw.
    Friend Module BarsUI
        Friend Event Changed As EventHandler
        Friend Sub Touch()
            RaiseEvent Changed(Nothing, EventArgs.Empty)
        End Sub
    End Module

    Public Class BarItem
        Inherits Component
        Public Event ItemClick As ItemClickEventHandler
        Friend Owner As BarManager
        Private _caption As String = ""
        Private _visibility As BarItemVisibility
        Private _enabled As Boolean = True
        Private _tag As Object
        Private _ribbonStyle As RibbonItemStyles = RibbonItemStyles.All
        Public Sub New()
            AddHandler ImageOptions.Changed, Sub() Touch()
        End Sub
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Touch()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                Touch()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Touch()
            End Set
        End Property
        Public Property RibbonStyle As RibbonItemStyles
            Get
                Return _ribbonStyle
            End Get
            Set(value As RibbonItemStyles)
                _ribbonStyle = value
                Touch()
            End Set
        End Property
        Public Property Tag As Object
            Get
                Return _tag
            End Get
            Set(value As Object)
                _tag = value
            End Set
        End Property
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Hint As String = ""
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property Alignment As BarItemLinkAlignment
        Public Property PaintStyle As BarItemPaintStyle
        Public Property MergeOrder As Integer
        Public Property ItemShortcut As BarShortcut
        Public Property CategoryGuid As Guid
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()
        Public ReadOnly Property ItemAppearance As New BarItemAppearances()
        Public Property Manager As BarManager
            Get
                Return Owner
            End Get
            Set(value As BarManager)
                Owner = value
            End Set
        End Property
        Friend ReadOnly Property Links As New List(Of BarItemLink)
        Friend ReadOnly Property Shown As Boolean
            Get
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property
        Public Sub PerformClick()
            OnClick(If(Links.Count > 0, Links(0), Nothing))
        End Sub
        Friend Overridable Sub OnClick(link As BarItemLink)
            If Not _enabled Then Return
            Dim e As New ItemClickEventArgs(Me, link)
            Dim sender As Object = If(CObj(Owner), Me)
            RaiseEvent ItemClick(sender, e)
            If Owner IsNot Nothing Then Owner.RaiseItemClick(e)
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso Owner IsNot Nothing Then Owner.Items.Remove(Me)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Private _down As Boolean
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            If manager IsNot Nothing Then manager.Items.Add(Me)
            Me.Caption = caption
        End Sub
        Public Property ButtonStyle As BarButtonStyle
        Public Property AllowAllUp As Boolean
        Public Property GroupIndex As Integer
        Public Property ActAsDropDown As Boolean
        Public Property CloseSubMenuOnClickMode As DevExpress.Utils.DefaultBoolean
        Public Property Down As Boolean
            Get
                Return _down
            End Get
            Set(value As Boolean)
                If _down = value Then Return
                _down = value
                Touch()
            End Set
        End Property
        Friend Overrides Sub OnClick(link As BarItemLink)
            If Not Enabled Then Return
            If ButtonStyle = BarButtonStyle.Check OrElse ButtonStyle = BarButtonStyle.CheckDropDown Then
                ' GroupIndex here only decides whether a pressed button may be released. Other
                ' buttons with the same GroupIndex stay down, whereas DevExpress releases them
                ' when one button of the group is pressed.
                If Not _down OrElse AllowAllUp OrElse GroupIndex = 0 Then Down = Not _down
            End If
            MyBase.OnClick(link)
        End Sub
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean
        Public Property CheckBoxVisibility As CheckBoxVisibility
        Public Property GroupIndex As Integer
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                Touch()
            End Set
        End Property
        Friend Overrides Sub OnClick(link As BarItemLink)
            If Not Enabled Then Return
            ' Checked flips on every click and GroupIndex is never read, so check items sharing a
            ' group do not uncheck each other as they do in DevExpress.
            Checked = Not _checked
            MyBase.OnClick(link)
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class


    Public Class BarEditItem
        Inherits BarItem
        Public Event EditValueChanged As EventHandler
        Private _value As Object
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property EditWidth As Integer = 100
        Public Property EditHeight As Integer
        Public Property CanOpenEdit As Boolean = True
        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Object.Equals(_value, value) Then Return
                _value = value
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                Touch()
            End Set
        End Property
    End Class

    ' Items that hold links of their own (sub menus, button groups).
    Public Class BarLinkContainerItem
        Inherits BarItem
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public Sub New()
            ItemLinks = New BarItemLinkCollection()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub
    End Class
    Public Class BarSubItem
        Inherits BarLinkContainerItem
    End Class
    Public Class BarButtonGroup
        Inherits BarLinkContainerItem
    End Class
    Public Class BarDockingMenuItem
        Inherits BarLinkContainerItem
    End Class

    ' Skin and palette pickers: the look is fixed here, so they show as plain items.
    Public Class SkinRibbonGalleryBarItem
        Inherits RibbonGalleryBarItem
    End Class
    Public Class SkinPaletteRibbonGalleryBarItem
        Inherits RibbonGalleryBarItem
    End Class
    Public Class SkinDropDownButtonItem
        Inherits BarButtonItem
    End Class
    Public Class SkinPaletteDropDownButtonItem
        Inherits BarButtonItem
    End Class
    Public Class RibbonGalleryBarItem
        Inherits BarItem
        Public ReadOnly Property Gallery As New RibbonGallery()
    End Class

    Public Class BarItemLink
        Public ReadOnly Property Item As BarItem
        Private _beginGroup As Boolean
        Private _visible As Boolean = True
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Property BeginGroup As Boolean
            Get
                Return _beginGroup
            End Get
            Set(value As Boolean)
                _beginGroup = value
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
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
        Friend ReadOnly Property Shown As Boolean
            Get
                Return _visible AndAlso Item.Shown
            End Get
        End Property
    End Class

    Public Class BarItemLinkCollection
        Inherits Collection(Of BarItemLink)
        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            Add(l)
            Return l
        End Function
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l = Add(item)
            l.BeginGroup = beginGroup
            Return l
        End Function
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Overloads Sub Remove(item As BarItem)
            For i = Count - 1 To 0 Step -1
                If Me(i).Item Is item Then RemoveAt(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, link As BarItemLink)
            MyBase.InsertItem(index, link)
            link.Item.Links.Add(link)
            Touch()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Item.Links.Remove(Me(index))
            MyBase.RemoveItem(index)
            Touch()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each l In Me
                l.Item.Links.Remove(l)
            Next
            MyBase.ClearItems()
            Touch()
        End Sub
    End Class


    ' What the designers write for a bar's or menu's links; added to the owner's ItemLinks.
    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class
    Public Class LinksInfo
        Inherits Collection(Of LinkPersistInfo)
        Private ReadOnly _links As BarItemLinkCollection
        Friend Sub New(links As BarItemLinkCollection)
            _links = links
        End Sub
        Public Sub AddRange(infos As LinkPersistInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, info As LinkPersistInfo)
            MyBase.InsertItem(index, info)
            If info.Item IsNot Nothing Then _links.Add(info.Item, info.BeginGroup)
        End Sub
    End Class

    Public Class BarItems
        Inherits Collection(Of BarItem)
        Private ReadOnly _manager As BarManager
        Friend Sub New(manager As BarManager)
            _manager = manager
        End Sub
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Function CreateButton(caption As String) As BarButtonItem
            Dim b As New BarButtonItem() With {.Caption = caption}
            Add(b)
            Return b
        End Function
        Default Public Overloads ReadOnly Property Item(name As String) As BarItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            item.Owner = _manager
            If item.Id >= _manager.MaxItemId Then _manager.MaxItemId = item.Id + 1
        End Sub
    End Class
End Namespace
