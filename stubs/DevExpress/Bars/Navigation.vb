' Stand-in for DevExpress (DevExpress.XtraBars.Navigation: TabPane, NavigationFrame, NavigationPane, pages): only what the project's files use.
' A host shows its selected page; TabPane and NavigationPane add a strip of page buttons to switch pages.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraBars.Docking2010

Namespace DevExpress.XtraBars.Navigation
    Public Delegate Sub SelectedPageChangedEventHandler(sender As Object, e As SelectedPageChangedEventArgs)
    Public Class SelectedPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Page As NavigationPageBase
        ''' <summary>
        ''' The old page is dropped here, so these arguments carry only the new page; DevExpress's
        ''' arguments also give the old page as OldPage.
        ''' </summary>
        Public Sub New(oldPage As NavigationPageBase, page As NavigationPageBase)
            Me.Page = page
        End Sub
    End Class
    Public Delegate Sub SelectedPageChangingEventHandler(sender As Object, e As SelectedPageChangingEventArgs)
    Public Class SelectedPageChangingEventArgs
        Inherits SelectedPageChangedEventArgs
        Public Property Cancel As Boolean
        Public Sub New(oldPage As NavigationPageBase, page As NavigationPageBase)
            MyBase.New(oldPage, page)
        End Sub
    End Class

    Public Class ButtonCollection
        Inherits Collection(Of IButton)
        Public Sub AddRange(buttons As IButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    Public Class NavigationPageBase
        Inherits Panel
        Public Event CustomButtonClick As ButtonEventHandler
        Friend Owner As NavigationHost
        Private _caption As String = ""
        Private _pageText As String
        Private _pageVisible As Boolean = True
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property CustomHeaderButtons As New ButtonCollection()
        Public Property ToolTip As String = ""
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Owner?.UpdateHeader()
            End Set
        End Property
        Public Property PageText As String
            Get
                Return If(_pageText, _caption)
            End Get
            Set(value As String)
                _pageText = value
                Owner?.UpdateHeader()
            End Set
        End Property
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                _pageVisible = value
                Owner?.UpdateHeader()
            End Set
        End Property
        Friend Sub RaiseCustomButtonClick(b As IButton)
            RaiseEvent CustomButtonClick(Me, New ButtonEventArgs(b))
        End Sub
    End Class
    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class
    Public Class NavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class NavigationPageCollection
        Inherits Collection(Of NavigationPageBase)
        Private ReadOnly _owner As NavigationHost
        Friend Sub New(owner As NavigationHost)
            _owner = owner
        End Sub
        Public Sub AddRange(pages As NavigationPageBase())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, page As NavigationPageBase)
            MyBase.InsertItem(index, page)
            _owner.OnPageAdded(page)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p = Me(index)
            MyBase.RemoveItem(index)
            _owner.OnPageRemoved(p)
        End Sub
    End Class

    Public Class NavigationButtonAppearances
        Public ReadOnly Property Normal As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Hovered As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Pressed As New DevExpress.Utils.AppearanceObject()
    End Class
    Public Class NavigationPageProperties
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject()
        Public Property AllowCustomHeaderButtonsGlyphSkinning As Boolean
        Public Property ShowExpandButton As Boolean = True
    End Class
    Public Class TransitionAnimationProperties
        Public Property FrameInterval As Integer
    End Class

    ' Shows the selected page; subclasses with page buttons put them in a strip.
    Public Class NavigationHost
        Inherits Panel
        Implements ISupportInitialize
        Public Event SelectedPageChanged As SelectedPageChangedEventHandler
        Public Event SelectedPageChanging As SelectedPageChangingEventHandler
        Private _selected As NavigationPageBase
        Private ReadOnly _strip As ToolStrip
        Public Sub New()
            Pages = New NavigationPageCollection(Me)
        End Sub
        Protected Sub New(stripDock As DockStyle)
            Me.New()
            _strip = New ToolStrip() With {.Dock = stripDock, .GripStyle = ToolStripGripStyle.Hidden, .CanOverflow = True}
            If stripDock = DockStyle.Left Then _strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
            Controls.Add(_strip)
        End Sub
        Public ReadOnly Property Pages As NavigationPageCollection
        Public ReadOnly Property AppearanceButton As New NavigationButtonAppearances()
        Public ReadOnly Property PageProperties As New NavigationPageProperties()
        ''' <summary>
        ''' Only stored: a page switch here happens at once, whereas a DevExpress NavigationFrame
        ''' can animate the change between pages with these settings.
        ''' </summary>
        Public ReadOnly Property TransitionAnimationProperties As New TransitionAnimationProperties()
        Public Property RegularSize As Size
        Public Property SelectedPage As NavigationPageBase
            Get
                Return _selected
            End Get
            Set(value As NavigationPageBase)
                If value Is _selected Then Return
                Dim old = _selected
                Dim e As New SelectedPageChangingEventArgs(old, value)
                RaiseEvent SelectedPageChanging(Me, e)
                If e.Cancel Then Return
                _selected = value
                ShowSelected()
                RaiseEvent SelectedPageChanged(Me, New SelectedPageChangedEventArgs(old, value))
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Friend Sub OnPageAdded(p As NavigationPageBase)
            p.Owner = Me
            If Not Controls.Contains(p) Then Controls.Add(p)
            If _selected Is Nothing Then _selected = p
            ShowSelected()
        End Sub
        Friend Sub OnPageRemoved(p As NavigationPageBase)
            p.Owner = Nothing
            If _selected Is p Then _selected = Pages.FirstOrDefault()
            ShowSelected()
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim p = TryCast(e.Control, NavigationPageBase)
            If p Is Nothing Then Return
            p.Dock = DockStyle.Fill
            p.Visible = p Is _selected
        End Sub
        Private Sub ShowSelected()
            For Each p In Pages
                If p IsNot _selected Then p.Visible = False
            Next
            If _selected IsNot Nothing Then
                _selected.Visible = True
                _selected.BringToFront()
            End If
            UpdateHeader()
        End Sub
        Friend Sub UpdateHeader()
            If _strip Is Nothing Then Return
            For Each t In _strip.Items.Cast(Of ToolStripItem).ToList()
                t.Dispose()
            Next
            For Each p In Pages
                If Not p.PageVisible Then Continue For
                Dim page = p
                Dim b As New ToolStripButton(p.PageText) With {.Checked = p Is _selected, .ToolTipText = p.ToolTip}
                ' Only the Normal appearance's font reaches the buttons here. Hovered and Pressed
                ' are kept but never applied, whereas DevExpress paints the buttons' hover and
                ' pressed states with them.
                If AppearanceButton.Normal.Options.UseFont AndAlso AppearanceButton.Normal.Font IsNot Nothing Then b.Font = AppearanceButton.Normal.Font
                If p.ImageOptions.Image IsNot Nothing Then b.Image = p.ImageOptions.Image
                AddHandler b.Click, Sub() SelectedPage = page
                _strip.Items.Add(b)
            Next
            If _selected IsNot Nothing Then
                For Each hb In _selected.CustomHeaderButtons
                    If Not hb.Properties.Visible Then Continue For
                    Dim btn = hb
                    Dim sel = _selected
                    Dim b As New ToolStripButton(hb.Properties.Caption) With {.Alignment = ToolStripItemAlignment.Right, .ToolTipText = hb.Properties.ToolTip}
                    AddHandler b.Click, Sub() sel.RaiseCustomButtonClick(btn)
                    _strip.Items.Add(b)
                Next
            End If
        End Sub
    End Class

    Public Class TabPane
        Inherits NavigationHost
        Public Sub New()
            MyBase.New(DockStyle.Top)
        End Sub
    End Class
    Public Class NavigationPane
        Inherits NavigationHost
        Public Sub New()
            MyBase.New(DockStyle.Left)
        End Sub
    End Class
    Public Class NavigationFrame
        Inherits NavigationHost
    End Class

End Namespace
