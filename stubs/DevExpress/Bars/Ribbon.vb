' Stand-in for DevExpress (DevExpress.XtraBars.Ribbon): only what the project's files use.
' A RibbonControl shows its visible pages as a strip of page buttons and the selected page's
' groups and items as a ToolStrip below; merged child ribbons add their pages and groups.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraBars

Namespace DevExpress.XtraBars.Ribbon
    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum
    Public Enum RibbonPageGroupState
        Auto
        Expanded
        Collapsed
    End Enum
    Public Enum RibbonQuickAccessToolbarLocation
        [Default]
        Above
        Below
        Hidden
    End Enum
    Public Enum RibbonMdiMergeStyle
        [Default]
        Always
        OnlyWhenMaximized
        Never
    End Enum
    Public Enum ShowPageHeadersMode
        [Default]
        Show
        Hide
        ShowOnMultiplePages
    End Enum
    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
        Office2019
        OfficeUniversal
        MacOffice
        TabletOffice
    End Enum
    Public Enum SearchItemPosition
        [Default]
        RightOfDisplayOptionsMenuButton
        LeftOfPageHeaders
        None
    End Enum
    Public Enum RibbonPageGroupItemsLayout
        [Default]
        OneRow
        TwoRows
        ThreeRows
    End Enum
    Public Enum ReduceOperationType
        LargeButtons
        SmallButtonsWithText
        ButtonGroups
        Gallery
        CollapseGroup
    End Enum
    Public Enum ReduceOperationBehavior
        [Single]
        UntilAvailable
    End Enum

    Public Class ReduceOperation
        Public Property Behavior As ReduceOperationBehavior
        Public Property Group As RibbonPageGroup
        Public Property GroupName As String
        Public Property ItemLinkIndex As Integer
        Public Property ItemLinksCount As Integer
        Public Property Operation As ReduceOperationType
    End Class

    Public Delegate Sub RibbonMergeEventHandler(sender As Object, e As RibbonMergeEventArgs)
    Public Class RibbonMergeEventArgs
        Inherits EventArgs
        Public ReadOnly Property MergeOwner As RibbonControl
        Public ReadOnly Property MergedChild As RibbonControl
        Public Sub New(owner As RibbonControl, child As RibbonControl)
            MergeOwner = owner
            MergedChild = child
        End Sub
    End Class

    Public Class RibbonBarManager
        Inherits BarManager
        Public ReadOnly Property Ribbon As RibbonControl
        Public Sub New(ribbon As RibbonControl)
            Me.Ribbon = ribbon
        End Sub
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            _text = text
        End Sub
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public Property Page As RibbonPage
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property MergeOrder As Integer
        Public Property State As RibbonPageGroupState
        Public Property MergeType As BarMenuMerge
        Public Property CaptionButtonVisible As DevExpress.Utils.DefaultBoolean
        Public Property AllowTextClipping As Boolean = True
        Public Property ShowCaptionButton As Boolean = True
        Public Property ItemsLayout As RibbonPageGroupItemsLayout
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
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
        Public ReadOnly Property Ribbon As RibbonControl
            Get
                Return Page?.Ribbon
            End Get
        End Property
    End Class

    Public Class RibbonPageGroupCollection
        Inherits Collection(Of RibbonPageGroup)
        Private ReadOnly _page As RibbonPage
        Friend Sub New(page As RibbonPage)
            _page = page
        End Sub
        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As RibbonPageGroup
            Get
                Return If(Me.FirstOrDefault(Function(g) g.Name = name), Me.FirstOrDefault(Function(g) g.Text = name))
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, g As RibbonPageGroup)
            MyBase.InsertItem(index, g)
            g.Page = _page
            Touch()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Touch()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Touch()
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True
        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
        End Sub
        Public Sub New(text As String)
            Me.New()
            _text = text
        End Sub
        Public ReadOnly Property Groups As RibbonPageGroupCollection
        Public Property Ribbon As RibbonControl
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property MergeOrder As Integer
        ''' <summary>
        ''' Only stored: groups here are never reduced when space runs out, whereas DevExpress
        ''' applies these operations in turn when the ribbon gets too narrow.
        ''' </summary>
        Public ReadOnly Property ReduceOperations As New List(Of ReduceOperation)
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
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

    Public Class RibbonPageCollection
        Inherits Collection(Of RibbonPage)
        Private ReadOnly _ribbon As RibbonControl
        Friend Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub
        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPage
            Get
                Return If(Me.FirstOrDefault(Function(p) p.Text = text), Me.FirstOrDefault(Function(p) p.Name = text))
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, p As RibbonPage)
            MyBase.InsertItem(index, p)
            If _ribbon IsNot Nothing Then p.Ribbon = _ribbon
            Touch()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Touch()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Touch()
        End Sub
    End Class

    Public Class RibbonPageCategory
        Inherits Component
        Private _visible As Boolean = True
        Public Sub New()
            Pages = New RibbonPageCollection(Nothing)
        End Sub
        Public ReadOnly Property Pages As RibbonPageCollection
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Color As Color
        Public Property Ribbon As RibbonControl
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

    Public Class RibbonPageCategoryCollection
        Inherits Collection(Of RibbonPageCategory)
        Private ReadOnly _ribbon As RibbonControl
        Friend Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub
        Public Sub AddRange(categories As RibbonPageCategory())
            For Each c In categories
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, c As RibbonPageCategory)
            MyBase.InsertItem(index, c)
            c.Ribbon = _ribbon
            For Each p In c.Pages
                p.Ribbon = _ribbon
            Next
            Touch()
        End Sub
    End Class

    Public Class RibbonQuickAccessToolbar
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public Property ShowCustomizeItem As Boolean = True
        ''' <summary>
        ''' Writes nothing in this stub, whereas DevExpress saves the quick access toolbar's layout
        ''' to the stream.
        ''' </summary>
        Public Sub SaveLayoutToStream(stream As IO.Stream)
        End Sub
        ''' <summary>
        ''' Reads nothing and leaves the toolbar's items as they are, whereas DevExpress restores a
        ''' saved layout from the stream.
        ''' </summary>
        Public Sub RestoreLayoutFromStream(stream As IO.Stream)
        End Sub
    End Class

    Public Class RibbonEmptyAreaImageOptions
        Public Property Image As Image
        Public Property ImagePadding As Padding
    End Class

    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Public Event Merge As RibbonMergeEventHandler
        Public Event UnMerge As RibbonMergeEventHandler
        Public Event SelectedPageChanged As EventHandler
        Public Event ItemClick As ItemClickEventHandler
        Public Event ToolbarLocationChanged As EventHandler
        Private ReadOnly _headers As New ToolStrip() With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .CanOverflow = True}
        Private ReadOnly _body As New ToolStrip() With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .LayoutStyle = ToolStripLayoutStyle.Flow}
        Private _headersShown As Boolean
        Private _bodyShown As Boolean
        Private ReadOnly _merged As New List(Of RibbonControl)
        Private _mergeOwner As RibbonControl
        Private _wantVisible As Boolean = True
        Private _hiding As Boolean
        Private _selected As RibbonPage
        Private _dirty As Boolean = True
        Private _toolbarLocation As RibbonQuickAccessToolbarLocation
        Private _showHeaders As ShowPageHeadersMode

        Public Sub New()
            Manager = New RibbonBarManager(Me)
            Pages = New RibbonPageCollection(Me)
            PageCategories = New RibbonPageCategoryCollection(Me)
            AddHandler Manager.ItemClick, Sub(s, e) RaiseEvent ItemClick(s, e)
            ExpandCollapseItem = New BarButtonItem() With {.Visibility = BarItemVisibility.Never}
            Dock = DockStyle.Top
            TabStop = False
            _headers.TabStop = True
            _body.TabStop = True
            _body.Font = New Font(_body.Font.FontFamily, 9.0F)
            Controls.Add(_body)
            Controls.Add(_headers)
            AddHandler _body.SizeChanged, Sub() FitHeight()
            AddHandler _headers.SizeChanged, Sub() FitHeight()
            Height = 80
        End Sub

        Public ReadOnly Property Manager As RibbonBarManager
        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property PageCategories As RibbonPageCategoryCollection
        Public ReadOnly Property ExpandCollapseItem As BarButtonItem
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar()
        Public ReadOnly Property PageHeaderItemLinks As New BarItemLinkCollection()
        Public ReadOnly Property CaptionBarItemLinks As New BarItemLinkCollection()
        Public ReadOnly Property MiniToolbars As New List(Of RibbonMiniToolbar)
        Public ReadOnly Property Categories As List(Of BarManagerCategory)
            Get
                Return Manager.Categories
            End Get
        End Property
        Public ReadOnly Property EmptyAreaImageOptions As New RibbonEmptyAreaImageOptions()
        Public ReadOnly Property Items As BarItems
            Get
                Return Manager.Items
            End Get
        End Property
        Public ReadOnly Property RepositoryItems As RepositoryItemList
            Get
                Return Manager.RepositoryItems
            End Get
        End Property
        Public ReadOnly Property QuickToolbarItemLinks As BarItemLinkCollection
            Get
                Return Toolbar.ItemLinks
            End Get
        End Property
        Public Property MaxItemId As Integer
            Get
                Return Manager.MaxItemId
            End Get
            Set(value As Integer)
                Manager.MaxItemId = value
            End Set
        End Property
        Public Property StatusBar As RibbonStatusBar
        Public Property ApplicationIcon As Image
        Public Property AllowCustomization As Boolean
        Public Property AllowMinimizeRibbon As Boolean = True
        Public Property AutoUpdateMergedRibbons As DevExpress.Utils.DefaultBoolean
        ''' <summary>
        ''' Only stored: in this stub a child ribbon joins this one only through MergeRibbon,
        ''' whereas DevExpress merges an MDI child form's ribbon by itself as this style allows.
        ''' </summary>
        Public Property MdiMergeStyle As RibbonMdiMergeStyle
        Public Property RibbonStyle As RibbonControlStyle
        ''' <summary>
        ''' Kept but never shown by Rebuild, whereas DevExpress places this edit item in the ribbon
        ''' as a search box.
        ''' </summary>
        Public Property SearchEditItem As BarEditItem
        Public Property SearchItemPosition As SearchItemPosition
        Public Property OptionsMenuMinWidth As Integer
        ''' <summary>
        ''' No application button is drawn in this stub whatever this says, whereas DevExpress can
        ''' show one before the page headers.
        ''' </summary>
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowExpandCollapseButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowDisplayOptionsMenuButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowMoreCommandsButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowPageHeadersInFormCaption As DevExpress.Utils.DefaultBoolean
        Public Property ShowQatLocationSelector As Boolean = True
        Public Property ShowToolbarCustomizeItem As Boolean = True
        ''' <summary>
        ''' Only stored: setting it leaves the selected page's groups shown here, whereas DevExpress
        ''' then shows just the page headers until a page is clicked.
        ''' </summary>
        Public Property Minimized As Boolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
            Get
                Return _showHeaders
            End Get
            Set(value As ShowPageHeadersMode)
                _showHeaders = value
                Touch()
            End Set
        End Property
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
            Get
                Return _toolbarLocation
            End Get
            Set(value As RibbonQuickAccessToolbarLocation)
                If _toolbarLocation = value Then Return
                _toolbarLocation = value
                RaiseEvent ToolbarLocationChanged(Me, EventArgs.Empty)
                Touch()
            End Set
        End Property
        Public ReadOnly Property MergeOwner As RibbonControl
            Get
                Return _mergeOwner
            End Get
        End Property

        ' Pages of this ribbon (own and those of visible categories), in order.
        Friend Function AllPages() As IEnumerable(Of RibbonPage)
            Return Pages.Concat(PageCategories.Where(Function(c) c.Visible).SelectMany(Function(c) c.Pages))
        End Function

        Public Property SelectedPage As RibbonPage
            Get
                If _selected Is Nothing Then _selected = Views().Select(Function(v) v.Pages(0)).FirstOrDefault()
                Return _selected
            End Get
            Set(value As RibbonPage)
                If _selected Is value Then Return
                _selected = value
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
                For Each m In _merged
                    If m.AllPages().Contains(value) Then m.SelectedPage = value
                Next
                Schedule()
            End Set
        End Property

        Public Sub MergeRibbon(child As RibbonControl)
            If child Is Nothing OrElse child Is Me OrElse _merged.Contains(child) Then Return
            If child._mergeOwner IsNot Nothing Then child._mergeOwner.UnMergeRibbon(child)
            _merged.Add(child)
            child._mergeOwner = Me
            child._hiding = True
            child.Visible = False
            child._hiding = False
            Dim e As New RibbonMergeEventArgs(Me, child)
            RaiseEvent Merge(Me, e)
            child.RaiseMerge(e)
            Schedule()
        End Sub
        ' Remembers the visibility code asks for, apart from the hiding while merged.
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            If Not _hiding Then _wantVisible = value
            MyBase.SetVisibleCore(value)
        End Sub
        Private Sub RaiseMerge(e As RibbonMergeEventArgs)
            RaiseEvent Merge(Me, e)
        End Sub
        Public Sub UnMergeRibbon()
            For Each c In _merged.ToList()
                UnMergeRibbon(c)
            Next
        End Sub
        Private Sub UnMergeRibbon(child As RibbonControl)
            _merged.Remove(child)
            child._mergeOwner = Nothing
            If Not child.IsDisposed AndAlso Not child.Disposing Then child.Visible = child._wantVisible
            If _selected IsNot Nothing AndAlso child.AllPages().Contains(_selected) Then _selected = Nothing
            Dim e As New RibbonMergeEventArgs(Me, child)
            RaiseEvent UnMerge(Me, e)
            child.RaiseUnMerge(e)
            Schedule()
        End Sub
        Private Sub RaiseUnMerge(e As RibbonMergeEventArgs)
            RaiseEvent UnMerge(Me, e)
        End Sub

        ''' <summary>
        ''' Writes no file in this stub, whereas DevExpress saves the ribbon's layout as XML to the
        ''' path.
        ''' </summary>
        Public Sub SaveLayoutToXml(path As String)
        End Sub
        ''' <summary>
        ''' Reads no file and changes nothing, whereas DevExpress restores a layout that
        ''' SaveLayoutToXml saved.
        ''' </summary>
        Public Sub RestoreLayoutFromXml(path As String)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Touch()
        End Sub

        ' One shown page: pages of this ribbon and merged ribbons with the same caption share it.
        Private Class PageView
            Public Text As String
            Public ReadOnly Pages As New List(Of RibbonPage)
            Public ReadOnly Groups As New List(Of RibbonPageGroup)
        End Class

        Private Function Views() As List(Of PageView)
            Dim result As New List(Of PageView)
            Dim add = Sub(p As RibbonPage)
                          If Not p.Visible Then Return
                          Dim v = result.FirstOrDefault(Function(x) String.Equals(x.Text, p.Text, StringComparison.OrdinalIgnoreCase))
                          If v Is Nothing Then
                              v = New PageView() With {.Text = p.Text}
                              result.Add(v)
                          End If
                          v.Pages.Add(p)
                          v.Groups.AddRange(p.Groups)
                      End Sub
            For Each p In AllPages()
                add(p)
            Next
            For Each m In AllMerged()
                For Each p In m.AllPages().OrderBy(Function(x) x.MergeOrder)
                    add(p)
                Next
            Next
            For Each v In result
                Dim ordered = v.Groups.OrderBy(Function(g) g.MergeOrder).ToList()
                v.Groups.Clear()
                v.Groups.AddRange(ordered)
            Next
            Return result
        End Function
        Private Function AllMerged() As IEnumerable(Of RibbonControl)
            Return _merged.SelectMany(Function(m) {m}.Concat(m.AllMerged()))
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
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                RemoveHandler BarsUI.Changed, AddressOf OnBarsChanged
                If _mergeOwner IsNot Nothing Then _mergeOwner.UnMergeRibbon(Me)
            End If
            MyBase.Dispose(disposing)
        End Sub
        Private Sub OnBarsChanged(sender As Object, e As EventArgs)
            Schedule()
        End Sub
        Private Sub Schedule()
            If _dirty OrElse Not IsHandleCreated OrElse IsDisposed Then Return
            _dirty = True
            BeginInvoke(New MethodInvoker(AddressOf Rebuild))
        End Sub

        Private Shared Sub Clear(ts As ToolStrip)
            For Each t In ts.Items.Cast(Of ToolStripItem).ToList()
                t.Dispose()
            Next
            ts.Items.Clear()
        End Sub

        Private Sub Rebuild()
            _dirty = False
            If IsDisposed Then Return
            Dim vs = Views()
            Dim sel = vs.FirstOrDefault(Function(v) v.Pages.Contains(_selected))
            If sel Is Nothing AndAlso vs.Count > 0 Then
                sel = vs(0)
                _selected = sel.Pages(0)
            End If
            SuspendLayout()
            Clear(_headers)
            Clear(_body)
            ' The quick access toolbar shows the merged child ribbons' toolbar items too.
            Dim quick = Toolbar.ItemLinks.Concat(AllMerged().SelectMany(Function(m) m.Toolbar.ItemLinks)).ToList()
            ' Above and Below both put the toolbar items ahead of the page buttons in the header
            ' strip here, whereas DevExpress draws the Below toolbar under the ribbon.
            If _toolbarLocation <> RibbonQuickAccessToolbarLocation.Hidden AndAlso quick.Count > 0 Then
                BarsUI.FillToolStrip(_headers.Items, quick, False)
                _headers.Items.Add(New ToolStripSeparator())
            End If
            For Each v In vs
                Dim page = v.Pages(0)
                Dim b As New ToolStripButton(v.Text) With {.Checked = v Is sel, .Font = New Font(_headers.Font, If(v Is sel, FontStyle.Bold, FontStyle.Regular))}
                AddHandler b.Click, Sub() SelectedPage = page
                _headers.Items.Add(b)
            Next
            BarsUI.FillToolStrip(_headers.Items, PageHeaderItemLinks.Concat(CaptionBarItemLinks).Concat(AllMerged().SelectMany(Function(m) m.PageHeaderItemLinks.Concat(m.CaptionBarItemLinks))), False, True)
            If sel IsNot Nothing Then
                For Each g In sel.Groups
                    If Not g.Visible OrElse Not g.ItemLinks.Any(Function(l) l.Shown) Then Continue For
                    If _body.Items.Count > 0 Then _body.Items.Add(New ToolStripSeparator())
                    ' Only an explicit Collapsed state folds a group here; DevExpress also
                    ' collapses groups left on Auto when the ribbon lacks room.
                    If g.State = RibbonPageGroupState.Collapsed Then
                        ' A collapsed group is one button that drops down its items.
                        Dim dd As New ToolStripDropDownButton(g.Text)
                        BarsUI.FillMenu(dd.DropDownItems, g.ItemLinks)
                        _body.Items.Add(dd)
                        Continue For
                    End If
                    If g.Text <> "" Then _body.Items.Add(New ToolStripLabel(g.Text & ":") With {.ForeColor = SystemColors.GrayText})
                    BarsUI.FillToolStrip(_body.Items, g.ItemLinks, True)
                Next
            End If
            _headersShown = _showHeaders <> ShowPageHeadersMode.Hide AndAlso
                (_headers.Items.Count > 0) AndAlso Not (_showHeaders = ShowPageHeadersMode.ShowOnMultiplePages AndAlso vs.Count < 2)
            _bodyShown = _body.Items.Count > 0
            _headers.Visible = _headersShown
            _body.Visible = _bodyShown
            ResumeLayout(True)
            FitHeight()
        End Sub
        Private Sub FitHeight()
            Height = If(_headersShown, _headers.Height, 0) + If(_bodyShown, _body.Height, 0)
        End Sub
    End Class

    Public Class RibbonStatusBar
        Inherits Control
        Private ReadOnly _strip As New StatusStrip() With {.Dock = DockStyle.Top, .SizingGrip = False, .ShowItemToolTips = True}
        Private _dirty As Boolean = True
        Public Sub New()
            Dock = DockStyle.Bottom
            TabStop = False
            Controls.Add(_strip)
            AddHandler _strip.SizeChanged, Sub() Height = _strip.Height
            Height = _strip.Height
        End Sub
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public Property Ribbon As RibbonControl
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
        Private Sub Rebuild()
            _dirty = False
            If IsDisposed Then Return
            For Each t In _strip.Items.Cast(Of ToolStripItem).ToList()
                t.Dispose()
            Next
            BarsUI.FillToolStrip(_strip.Items, ItemLinks, False)
            Height = _strip.Height
        End Sub
    End Class

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Private _ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormGlass As DevExpress.Utils.DefaultBoolean
        Public Property Ribbon As RibbonControl
            Get
                Return _ribbon
            End Get
            Set(value As RibbonControl)
                ' Only stored: the form's title bar stays as it is in this stub, whereas
                ' DevExpress joins the ribbon to the RibbonForm's caption area.
                _ribbon = value
            End Set
        End Property
    End Class

    Public Class RibbonMiniToolbar
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        ''' <summary>
        ''' Only stored: this stub never displays the mini toolbar, whereas DevExpress can pop it up
        ''' over this control.
        ''' </summary>
        Public Property ParentControl As Control
    End Class

    Public Class BackstageViewClientControl
        Inherits Panel
    End Class

    ' Galleries: kept items; a RibbonGalleryBarItem shows its gallery as a drop-down of items.
    Public Class GalleryItem
        Public Property Caption As String = ""
        Public Property Hint As String = ""
        Public Property Tag As Object
        Public Property Value As Object
        Public Property Checked As Boolean
        Public Property Visible As Boolean = True
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions()
    End Class
    Public Class GalleryItemCollection
        Inherits Collection(Of GalleryItem)
        Public Sub AddRange(items As GalleryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class
    Public Class GalleryItemGroup
        Public Property Caption As String = ""
        Public ReadOnly Property Items As New GalleryItemCollection()
    End Class
    Public Class GalleryItemGroupCollection
        Inherits Collection(Of GalleryItemGroup)
        Public Sub AddRange(groups As GalleryItemGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class
    Public Class RibbonGallery
        Public ReadOnly Property Groups As New GalleryItemGroupCollection()
        Public Property ItemCheckMode As Gallery.ItemCheckMode
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property ImageSize As Size
        Public Property AllowHoverImages As Boolean
        Public Property FixedHoverImageSize As Boolean
        Public Property ItemImageLayout As Object
        Public Property ItemImageLocation As Object
        Public Property ItemImagePadding As Object
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon.Gallery
    Public Enum ItemCheckMode
        None
        SingleCheck
        SingleRadio
        Multiple
        SingleRadioInGroup
        SingleCheckInGroup
    End Enum
End Namespace
