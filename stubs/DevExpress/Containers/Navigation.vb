' Stand-in for DevExpress (XtraTab, XtraNavBar, XtraWizard): only what the project's files use.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraTab
    Public Enum TabHeaderLocation
        Top = 0
        Bottom = 1
        Left = 2
        Right = 3
    End Enum
    Public Enum ClosePageButtonShowMode
        [Default] = 0
        InActiveTabPageHeader = 1
        InAllTabPageHeaders = 2
        InTabControlHeader = 3
    End Enum

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
    End Class
    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class XtraTabPage
        Inherits TabPage
        Public Property ShowCloseButton As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' PageVisible is only stored: a page set to False keeps its header and can still be
        ''' selected here, whereas DevExpress hides that page's header.
        ''' </summary>
        Public Property PageVisible As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property ImageOptions As New ImageOptions()
    End Class

    ' A TabControl; a middle click or double click on a closable header raises CloseButtonClick.
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        ''' <summary>
        ''' In DevExpress this event follows a click on the close button drawn in a tab header. This
        ''' stub draws no such button, and ClosePageButtonShowMode only decides which pages may
        ''' raise it.
        ''' </summary>
        Public Event CloseButtonClick As EventHandler
        Private _prev As XtraTabPage
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
        Public Property ShowTabHeader As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' Appearance, AppearancePage and LookAndFeel are only stored and never applied here,
        ''' unlike DevExpress, where they change how the tabs and pages are painted.
        ''' </summary>
        Public Shadows ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearancePage As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Public Property HeaderLocation As TabHeaderLocation
            Get
                Return CType(Alignment, TabHeaderLocation)
            End Get
            Set(value As TabHeaderLocation)
                Alignment = CType(value, TabAlignment)
            End Set
        End Property
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                ' The designer may select a page before adding it: select it once it is added.
                If value IsNot Nothing AndAlso Not TabPages.Contains(value) Then _pending = value Else SelectedTab = value
            End Set
        End Property
        Private _pending As XtraTabPage
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control Is _pending Then SelectedTab = _pending : _pending = Nothing
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim page = SelectedTabPage
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(_prev, page))
            _prev = page
        End Sub
        Private Function PageAt(p As Point) As XtraTabPage
            For i = 0 To TabPages.Count - 1
                If GetTabRect(i).Contains(p) Then Return TryCast(TabPages(i), XtraTabPage)
            Next
            Return Nothing
        End Function
        Private Sub TryClose(p As Point)
            Dim page = PageAt(p)
            If page Is Nothing Then Return
            Dim closable = If(page.ShowCloseButton = DefaultBoolean.Default, ClosePageButtonShowMode <> ClosePageButtonShowMode.Default, page.ShowCloseButton = DefaultBoolean.True)
            If closable Then RaiseEvent CloseButtonClick(Me, New ViewInfo.ClosePageButtonEventArgs(page, page))
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button = MouseButtons.Middle Then TryClose(e.Location)
        End Sub
        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            TryClose(e.Location)
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' ShowTabHeader is read only once, when the control is created, and the headers are
            ' shrunk to flat one-pixel buttons rather than removed. DevExpress applies a change to
            ' ShowTabHeader at any time.
            If ShowTabHeader = DefaultBoolean.False Then
                MyBase.Appearance = TabAppearance.FlatButtons : ItemSize = New Size(0, 1) : SizeMode = TabSizeMode.Fixed
            End If
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTab.ViewInfo
    Public Class ClosePageButtonEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As Object
        Public ReadOnly Property Page As Object
        Public Sub New(prevPage As Object, page As Object)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraNavBar
    Public Enum NavBarViewKind
        [Default] = 0
        ExplorerBar = 1
        SideBar = 2
        NavigationPane = 3
    End Enum
    Public Enum LinkSelectionModeType
        None = 0
        OneInGroup = 1
        OneInControl = 2
    End Enum

    Public Class NavElement
        Inherits Component
        Private _caption As String = ""
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        Public ReadOnly Property ImageOptions As New ImageOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property
        Public Property NavBar As NavBarControl
        Protected Sub Changed()
            NavBar?.Rebuild()
        End Sub
    End Class

    Public Class NavBarItem
        Inherits NavElement
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub
        ' The links that show this item in the groups of its nav bar.
        Public ReadOnly Property Links As List(Of NavBarItemLink)
            Get
                If NavBar Is Nothing Then Return New List(Of NavBarItemLink)
                Return NavBar.Groups.SelectMany(Function(g) g.ItemLinks).Where(Function(l) l.Item Is Me).ToList()
            End Get
        End Property
        Friend Sub RaiseLinkClicked(e As NavBarLinkEventArgs)
            RaiseEvent LinkClicked(Me, e)
        End Sub
    End Class

    Public Class NavBarItemLink
        Public ReadOnly Property Item As NavBarItem
        Public Property Group As NavBarGroup
        Public Property Visible As Boolean = True
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
        Public ReadOnly Property NavBar As NavBarControl
            Get
                Return Group?.NavBar
            End Get
        End Property
    End Class

    Public Class NavLinkCollection
        Inherits Collection(Of NavBarItemLink)
        Private ReadOnly _group As NavBarGroup
        Public Sub New(group As NavBarGroup)
            _group = group
        End Sub
        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim link As New NavBarItemLink(item)
            MyBase.Add(link)
            Return link
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarItemLink)
            item.Group = _group
            MyBase.InsertItem(index, item)
            _group.NavBar?.AddItem(item.Item)
            _group.NavBar?.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _group.NavBar?.Rebuild()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _group.NavBar?.Rebuild()
        End Sub
    End Class

    Public Class NavBarGroup
        Inherits NavElement
        Private _expanded As Boolean
        Public ReadOnly Property ItemLinks As NavLinkCollection
        Public Sub New()
            ItemLinks = New NavLinkCollection(Me)
        End Sub
        Public Sub New(caption As String)
            Me.New()
            Me.Caption = caption
        End Sub
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                Changed()
            End Set
        End Property
    End Class

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public ReadOnly Property Link As NavBarItemLink
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
    End Class
    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)
    Public Class NavBarGroupEventArgs
        Inherits EventArgs
        Public ReadOnly Property Group As NavBarGroup
        Public Sub New(group As NavBarGroup)
            Me.Group = group
        End Sub
    End Class
    Public Delegate Sub NavBarGroupEventHandler(sender As Object, e As NavBarGroupEventArgs)

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
        Public Property ShowExpandButton As Boolean = True
        Public Property ShowOverflowButton As Boolean = True
        Public Property ShowOverflowPanel As Boolean = True
        Public Property ShowSplitter As Boolean = True
    End Class
    Public Class NavBarAppearances
        Public ReadOnly Property Item As New AppearanceObject()
        Public ReadOnly Property GroupHeader As New AppearanceObject()
    End Class

    Public Class NavGroupCollection
        Inherits Collection(Of NavBarGroup)
        Private ReadOnly _owner As NavBarControl
        Public Sub New(owner As NavBarControl)
            _owner = owner
        End Sub
        Public Sub AddRange(groups As NavBarGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Public Overloads Function Add() As NavBarGroup
            Dim g As New NavBarGroup()
            Add(g)
            Return g
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarGroup)
            item.NavBar = _owner
            MyBase.InsertItem(index, item)
            For Each l In item.ItemLinks
                _owner.AddItem(l.Item)
            Next
            _owner.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.Rebuild()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.Rebuild()
        End Sub
    End Class

    ' Groups as top nodes of a tree, their links below; a click on a link raises LinkClicked.
    Public Class NavBarControl
        Inherits TreeView
        Implements ISupportInitialize
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event SelectedLinkChanged As ViewInfo.NavBarSelectedLinkChangedEventHandler
        Public Event ActiveGroupChanged As NavBarGroupEventHandler
        Public ReadOnly Property Groups As NavGroupCollection
        Public ReadOnly Property Items As New List(Of NavBarItem)
        ''' <summary>
        ''' OptionsNavPane and Appearance are only stored and never read here, unlike DevExpress,
        ''' where they shape the navigation pane and the painting of groups and items.
        ''' </summary>
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane()
        Public ReadOnly Property Appearance As New NavBarAppearances()
        ''' <summary>
        ''' Only NavigationPane is told apart, and only to decide whether groups start collapsed.
        ''' Every other view kind shows the same expanded tree, whereas in DevExpress each paint
        ''' style gives the control a different layout and look.
        ''' </summary>
        Public Property PaintStyleKind As NavBarViewKind
        Public Property StoreDefaultPaintStyleName As Boolean
        Public Property LinkSelectionMode As LinkSelectionModeType
        Private _selected As NavBarItemLink
        Private _active As NavBarGroup
        Private _building As Boolean
        Private _init As Boolean
        Public Sub New()
            Groups = New NavGroupCollection(Me)
            HideSelection = False : FullRowSelect = True : ShowLines = False : ShowRootLines = False
        End Sub
        Friend Sub AddItem(item As NavBarItem)
            item.NavBar = Me
            If Not Items.Contains(item) Then Items.Add(item)
        End Sub
        Friend Sub Rebuild()
            If _init Then Return
            _building = True
            Try
                BeginUpdate()
                Nodes.Clear()
                For Each g In Groups
                    If Not g.Visible Then Continue For
                    Dim gn = Nodes.Add(g.Caption)
                    gn.Tag = g
                    gn.NodeFont = New Font(Font, FontStyle.Bold)
                    For Each l In g.ItemLinks
                        If Not l.Visible OrElse Not l.Item.Visible Then Continue For
                        Dim ln = gn.Nodes.Add(l.Item.Caption)
                        ln.Tag = l
                        If l Is _selected Then SelectedNode = ln
                    Next
                    If g.Expanded OrElse g Is _active OrElse PaintStyleKind <> NavBarViewKind.NavigationPane Then gn.Expand()
                Next
                EndUpdate()
            Finally
                _building = False
            End Try
        End Sub
        Public Property ActiveGroup As NavBarGroup
            Get
                Return If(_active, If(Groups.Count > 0, Groups(0), Nothing))
            End Get
            Set(value As NavBarGroup)
                If _active Is value Then Return
                _active = value
                Rebuild()
                RaiseEvent ActiveGroupChanged(Me, New NavBarGroupEventArgs(value))
            End Set
        End Property
        Public Property SelectedLink As NavBarItemLink
            Get
                Return _selected
            End Get
            Set(value As NavBarItemLink)
                If _selected Is value Then Return
                _selected = value
                Rebuild()
                RaiseEvent SelectedLinkChanged(Me, New ViewInfo.NavBarSelectedLinkChangedEventArgs(value?.Group, value))
            End Set
        End Property
        Protected Overrides Sub OnAfterSelect(e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            If _building Then Return
            If TypeOf e.Node.Tag Is NavBarGroup Then ActiveGroup = DirectCast(e.Node.Tag, NavBarGroup)
        End Sub
        Protected Overrides Sub OnNodeMouseClick(e As TreeNodeMouseClickEventArgs)
            MyBase.OnNodeMouseClick(e)
            Dim link = TryCast(e.Node.Tag, NavBarItemLink)
            If link Is Nothing Then Return
            If LinkSelectionMode <> LinkSelectionModeType.None Then SelectedLink = link
            ActiveGroup = link.Group
            Dim args As New NavBarLinkEventArgs(link)
            link.Item.RaiseLinkClicked(args)
            RaiseEvent LinkClicked(Me, args)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso SelectedNode IsNot Nothing Then
                OnNodeMouseClick(New TreeNodeMouseClickEventArgs(SelectedNode, MouseButtons.Left, 1, 0, 0))
            End If
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = False
            Rebuild()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo
    Public Class NavBarSelectedLinkChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Group As NavBarGroup
        Public ReadOnly Property Link As NavBarItemLink
        Public Sub New(group As NavBarGroup, link As NavBarItemLink)
            Me.Group = group : Me.Link = link
        End Sub
    End Class
    Public Delegate Sub NavBarSelectedLinkChangedEventHandler(sender As Object, e As NavBarSelectedLinkChangedEventArgs)
End Namespace

Namespace DevExpress.XtraWizard
    Public Enum WizardStyle
        Wizard97 = 0
        WizardAero = 1
    End Enum
    Public Enum Direction
        Forward = 0
        Backward = 1
    End Enum

    Public Class BaseWizardPage
        Inherits Panel
        Public Sub New()
            Dock = DockStyle.Fill
            Visible = False
        End Sub
    End Class
    Public Class WizardPage
        Inherits BaseWizardPage
    End Class
    Public Class WelcomeWizardPage
        Inherits BaseWizardPage
    End Class
    Public Class CompletionWizardPage
        Inherits BaseWizardPage
    End Class

    Public Class WizardPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As BaseWizardPage
        Public ReadOnly Property Page As BaseWizardPage
        Public ReadOnly Property Direction As Direction
        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            Me.PrevPage = prevPage : Me.Page = page : Me.Direction = direction
        End Sub
    End Class
    Public Delegate Sub WizardPageChangedEventHandler(sender As Object, e As WizardPageChangedEventArgs)
    Public Class WizardPageChangingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property PrevPage As BaseWizardPage
        Public Property Page As BaseWizardPage
        Public ReadOnly Property Direction As Direction
        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            Me.PrevPage = prevPage : Me.Page = page : Me.Direction = direction
        End Sub
    End Class
    Public Delegate Sub WizardPageChangingEventHandler(sender As Object, e As WizardPageChangingEventArgs)

    Public Class WizardPageCollection
        Inherits Collection(Of BaseWizardPage)
        Private ReadOnly _owner As WizardControl
        Public Sub New(owner As WizardControl)
            _owner = owner
        End Sub
        Public Sub AddRange(pages As BaseWizardPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseWizardPage)
            MyBase.InsertItem(index, item)
            If Not _owner.Controls.Contains(item) Then _owner.Controls.Add(item)
            If _owner.SelectedPage Is Nothing Then _owner.SelectedPage = item
        End Sub
    End Class

    ' The pages one at a time above Back / Next / Finish / Cancel buttons.
    Public Class WizardControl
        Inherits Panel
        Implements ISupportInitialize
        Public Event SelectedPageChanging As WizardPageChangingEventHandler
        Public Event SelectedPageChanged As WizardPageChangedEventHandler
        Public Event FinishClick As CancelEventHandler
        Public Event CancelClick As CancelEventHandler
        Public ReadOnly Property Pages As WizardPageCollection
        ''' <summary>
        ''' WizardStyle is only stored here. Both styles show the same bottom bar of buttons,
        ''' whereas in DevExpress the style changes the wizard's layout and look.
        ''' </summary>
        Public Property WizardStyle As WizardStyle
        Private ReadOnly _bar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft, .Padding = New Padding(6)}
        Private ReadOnly _back As New Button With {.AutoSize = True, .Text = "< &Back"}
        Private ReadOnly _next As New Button With {.AutoSize = True}
        Private ReadOnly _cancel As New Button With {.AutoSize = True, .Text = "Cancel"}
        Private _page As BaseWizardPage
        Public Sub New()
            Pages = New WizardPageCollection(Me)
            _bar.Controls.AddRange(New Control() {_cancel, _next, _back})
            Controls.Add(_bar)
            AddHandler _back.Click, Sub(s, e) SetPreviousPage()
            AddHandler _next.Click, Sub(s, e) OnNext()
            AddHandler _cancel.Click, Sub(s, e)
                                          Dim c As New CancelEventArgs()
                                          RaiseEvent CancelClick(Me, c)
                                          If Not c.Cancel Then FindForm()?.Close()
                                      End Sub
        End Sub
        Private ReadOnly Property IsLast As Boolean
            Get
                Return _page IsNot Nothing AndAlso Pages.IndexOf(_page) = Pages.Count - 1
            End Get
        End Property
        Private Sub OnNext()
            If IsLast Then
                Dim c As New CancelEventArgs()
                RaiseEvent FinishClick(Me, c)
                If Not c.Cancel Then
                    Dim f = FindForm()
                    If f IsNot Nothing AndAlso f.Modal Then f.DialogResult = DialogResult.OK Else f?.Close()
                End If
            Else
                SetNextPage()
            End If
        End Sub
        Public Property SelectedPage As BaseWizardPage
            Get
                Return _page
            End Get
            Set(value As BaseWizardPage)
                MoveTo(value, If(_page Is Nothing OrElse Pages.IndexOf(value) >= Pages.IndexOf(_page), Direction.Forward, Direction.Backward))
            End Set
        End Property
        Private Sub MoveTo(page As BaseWizardPage, dir As Direction)
            If page Is Nothing OrElse page Is _page Then Return
            Dim prev = _page
            If prev IsNot Nothing Then
                Dim c As New WizardPageChangingEventArgs(prev, page, dir)
                RaiseEvent SelectedPageChanging(Me, c)
                If c.Cancel Then Return
                page = c.Page
            End If
            _page = page
            For Each p In Pages
                p.Visible = p Is page
            Next
            page.BringToFront()
            UpdateButtons()
            RaiseEvent SelectedPageChanged(Me, New WizardPageChangedEventArgs(prev, page, dir))
        End Sub
        Private Sub UpdateButtons()
            _next.Text = If(IsLast, "&Finish", "&Next >")
            _back.Enabled = Pages.IndexOf(_page) > 0
        End Sub
        Public Sub SetNextPage()
            Dim i = Pages.IndexOf(_page)
            If i + 1 < Pages.Count Then MoveTo(Pages(i + 1), Direction.Forward)
        End Sub
        Public Sub SetPreviousPage()
            Dim i = Pages.IndexOf(_page)
            If i > 0 Then MoveTo(Pages(i - 1), Direction.Backward)
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim p = TryCast(e.Control, BaseWizardPage)
            If p IsNot Nothing Then p.Visible = p Is _page
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If _page Is Nothing AndAlso Pages.Count > 0 Then SelectedPage = Pages(0)
            If _page IsNot Nothing Then _page.Visible = True : _page.BringToFront()
            UpdateButtons()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
