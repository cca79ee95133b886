' Stand-in for DevExpress (DevExpress.XtraBars.Docking2010: DocumentManager, TabbedView, documents): only what the project's files use.
' Documents are MDI children of the manager's MdiParent, shown maximized; a tab strip above them
' lists the documents, switches between them and closes them (click the x on a tab, or middle-click).
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraBars.Docking2010.Views

Namespace DevExpress.XtraBars.Docking2010
    Public Class DocumentManager
        Inherits Component
        Implements ISupportInitialize
        Public Event DocumentActivate As DocumentEventHandler
        Private _view As BaseView
        Private _mdiParent As Form
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property ViewCollection As New BaseViewCollection()
        Public Property RibbonAndBarsMergeStyle As RibbonAndBarsMergeStyle
        Public Property View As BaseView
            Get
                Return _view
            End Get
            Set(value As BaseView)
                _view = value
                If value IsNot Nothing Then
                    value.Manager = Me
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                End If
            End Set
        End Property
        Public Property MdiParent As Form
            Get
                Return _mdiParent
            End Get
            Set(value As Form)
                _mdiParent = value
                If value IsNot Nothing Then
                    AddHandler value.MdiChildActivate, Sub() _view?.OnMdiChildActivate()
                    AddHandler value.HandleCreated, Sub() _view?.Attach()
                End If
            End Set
        End Property
        Friend Sub RaiseDocumentActivate(e As DocumentEventArgs)
            RaiseEvent DocumentActivate(Me, e)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BaseViewCollection
        Inherits Collection(Of BaseView)
        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    Public Interface IButton
        ReadOnly Property Properties As ButtonProperties
    End Interface
    Public Class ButtonProperties
        Public Property Caption As String
        Public Property ToolTip As String
        Public Property Visible As Boolean = True
        Public Property Tag As Object
    End Class
    Public Enum ButtonStyle
        PushButton
        CheckButton
    End Enum
    Public Delegate Sub ButtonEventHandler(sender As Object, e As ButtonEventArgs)
    Public Class ButtonEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As IButton
        Public Sub New(button As IButton)
            Me.Button = button
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views
    Public Enum RibbonAndBarsMergeStyle
        [Default]
        Always
        WhenNotFloating
        Never
    End Enum

    Public Delegate Sub DocumentEventHandler(sender As Object, e As DocumentEventArgs)
    Public Class DocumentEventArgs
        Inherits EventArgs
        Public ReadOnly Property Document As BaseDocument
        Public Sub New(document As BaseDocument)
            Me.Document = document
        End Sub
    End Class
    Public Delegate Sub DocumentCancelEventHandler(sender As Object, e As DocumentCancelEventArgs)
    Public Class DocumentCancelEventArgs
        Inherits DocumentEventArgs
        Public Property Cancel As Boolean
        Public Sub New(document As BaseDocument)
            MyBase.New(document)
        End Sub
    End Class

    Public Class DocumentProperties
        Private _allowClose As DevExpress.Utils.DefaultBoolean
        Friend Owner As BaseDocument
        Public Property AllowClose As DevExpress.Utils.DefaultBoolean
            Get
                Return _allowClose
            End Get
            Set(value As DevExpress.Utils.DefaultBoolean)
                _allowClose = value
                Owner?.View?.UpdateTabs()
            End Set
        End Property
        Public Property AllowFloat As DevExpress.Utils.DefaultBoolean
    End Class

    Public Class BaseDocument
        Inherits Component
        Implements ISupportInitialize
        Private _caption As String
        Friend View As BaseView
        Friend Host As Form
        Public Sub New()
            Properties.Owner = Me
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property Properties As New DocumentProperties()
        Public Property Control As Control
        Public Property Tag As Object
        Public Property ControlName As String
        Public Property ControlTypeName As String
        ''' <summary>
        ''' FloatLocation and FloatSize are stored but never read, since no document floats in this
        ''' stub.
        ''' </summary>
        Public Property FloatLocation As Point?
        Public Property FloatSize As Size?
        Public ReadOnly Property Form As Form
            Get
                Return Host
            End Get
        End Property
        Public Property Caption As String
            Get
                If _caption IsNot Nothing Then Return _caption
                Return If(Control?.Text, "")
            End Get
            Set(value As String)
                _caption = value
                View?.UpdateTabs()
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DocumentCollection
        Inherits Collection(Of BaseDocument)
    End Class

    Public Class BaseViewController
        Protected ReadOnly View As BaseView
        Friend Sub New(view As BaseView)
            Me.View = view
        End Sub
        Public Function Activate(document As BaseDocument) As Boolean
            If document Is Nothing OrElse Not View.Documents.Contains(document) Then Return False
            View.ActivateDocument(document.Control)
            Return True
        End Function
        Public Function Close(document As BaseDocument) As Boolean
            If document Is Nothing OrElse document.Host Is Nothing Then Return False
            document.Host.Close()
            Return Not View.Documents.Contains(document)
        End Function
    End Class

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Event DocumentActivated As DocumentEventHandler
        Public Event DocumentClosing As DocumentCancelEventHandler
        Public Event DocumentClosed As DocumentEventHandler
        ''' <summary>
        ''' BeginFloating is never raised, AllowFloat is never read and FloatDocuments stays empty,
        ''' so a tab cannot be dragged out to float as DevExpress allows.
        ''' </summary>
        Public Event BeginFloating As DocumentCancelEventHandler
        Public Event TabMouseActivating As DocumentCancelEventHandler
        Private _tabs As TabControl
        Private _updating As Boolean
        Private _active As BaseDocument
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property Manager As DocumentManager
        Public ReadOnly Property Documents As New DocumentCollection()
        Public ReadOnly Property FloatDocuments As New DocumentCollection()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property ActiveDocument As BaseDocument
            Get
                Return _active
            End Get
        End Property

        Protected Overridable Function CreateDocument(control As Control) As BaseDocument
            Return New BaseDocument()
        End Function

        Public Function AddDocument(control As Control) As BaseDocument
            Return AddDocument(control, Nothing)
        End Function
        Public Function AddDocument(control As Control, caption As String) As BaseDocument
            If control Is Nothing Then Return Nothing
            Dim doc = FindDocument(control)
            If doc IsNot Nothing Then Return doc
            Dim parent = Manager?.MdiParent
            doc = CreateDocument(control)
            doc.Control = control
            doc.View = Me
            If caption IsNot Nothing Then doc.Caption = caption
            Dim f = TryCast(control, Form)
            If f Is Nothing Then
                f = New Form() With {.FormBorderStyle = FormBorderStyle.None, .Text = If(caption, control.Text), .ShowIcon = False}
                control.Dock = DockStyle.Fill
                f.Controls.Add(control)
                AddHandler control.TextChanged, Sub() f.Text = control.Text
                AddHandler f.FormClosed, Sub() f.Dispose()
            End If
            doc.Host = f
            Documents.Add(doc)
            AddHandler f.TextChanged, Sub() UpdateTabs()
            AddHandler f.FormClosing, Sub(s, e) If Not _updating AndAlso e.CloseReason <> CloseReason.MdiFormClosing Then e.Cancel = OnClosing(doc)
            AddHandler f.FormClosed, Sub() OnClosed(doc)
            If parent IsNot Nothing Then
                _updating = True
                Try
                    If f.MdiParent IsNot parent Then
                        f.Visible = False ' a form already shown on its own is unmapped first; X refuses to move a mapped one in
                        f.MdiParent = parent
                    End If
                    f.FormBorderStyle = FormBorderStyle.None
                    f.ControlBox = False
                    f.Dock = DockStyle.None   ' a maximised MDI child that is also docked resizes itself without end under Mono
                    f.WindowState = FormWindowState.Maximized
                    Attach()
                    f.Show()
                Finally
                    _updating = False
                End Try
            End If
            UpdateTabs()
            ActivateDocument(control)
            Return doc
        End Function

        Friend Function FindDocument(control As Control) As BaseDocument
            Return Documents.FirstOrDefault(Function(d) d.Control Is control OrElse d.Host Is control)
        End Function

        Public Sub ActivateDocument(control As Control)
            Dim doc = FindDocument(control)
            If doc Is Nothing OrElse doc.Host Is Nothing Then Return
            If doc.Host.MdiParent IsNot Nothing Then
                doc.Host.Activate()
                doc.Host.BringToFront()
            End If
            OnActivated(doc)
        End Sub

        ' Creates the tab strip on the MDI parent, right above its MDI client area.
        Friend Sub Attach()
            Dim parent = Manager?.MdiParent
            If parent Is Nothing OrElse _tabs IsNot Nothing Then Return
            Dim client = parent.Controls.OfType(Of MdiClient)().FirstOrDefault()
            If client Is Nothing Then Return
            ' The strip is a standard WinForms TabControl docked above the MDI client rather than
            ' DevExpress's own painted tab headers, and UpdateTabs resets its height from ItemSize
            ' whenever it has pages.
            _tabs = New TabControl() With {.Dock = DockStyle.Top, .Height = 26, .TabStop = False, .ShowToolTips = True}
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then _tabs.Font = Appearance.Font
            _tabs.Visible = False
            parent.Controls.Add(_tabs)
            client.BringToFront()
            parent.Controls.SetChildIndex(_tabs, 1)
            AddHandler _tabs.Selected, Sub(s, e)
                                           If _updating OrElse e.TabPage Is Nothing Then Return
                                           Dim d = TryCast(e.TabPage.Tag, BaseDocument)
                                           If d IsNot Nothing Then ActivateDocument(d.Control)
                                       End Sub
            AddHandler _tabs.Selecting, Sub(s, e)
                                            If _updating OrElse e.TabPage Is Nothing Then Return
                                            Dim a As New DocumentCancelEventArgs(TryCast(e.TabPage.Tag, BaseDocument))
                                            RaiseEvent TabMouseActivating(Me, a)
                                            e.Cancel = a.Cancel
                                        End Sub
            AddHandler _tabs.MouseUp, AddressOf TabsMouseUp
            UpdateTabs()
        End Sub

        Private Sub TabsMouseUp(sender As Object, e As MouseEventArgs)
            For i = 0 To _tabs.TabCount - 1
                Dim r = _tabs.GetTabRect(i)
                If Not r.Contains(e.Location) Then Continue For
                Dim d = TryCast(_tabs.TabPages(i).Tag, BaseDocument)
                If d Is Nothing OrElse Not CanClose(d) Then Return
                ' A document closes on a middle-click or a left-click within the tab's last 18
                ' pixels, where UpdateTabs appends a cross glyph to the caption; DevExpress draws
                ' a real close button on the header instead.
                If e.Button = MouseButtons.Middle OrElse (e.Button = MouseButtons.Left AndAlso e.X > r.Right - 18) Then
                    ViewController.Close(d)
                End If
                Return
            Next
        End Sub
        Private Function CanClose(d As BaseDocument) As Boolean
            Return d.Properties.AllowClose <> DevExpress.Utils.DefaultBoolean.False
        End Function

        Private ReadOnly Property ViewController As BaseViewController
            Get
                Return GetController()
            End Get
        End Property
        Protected Overridable Function GetController() As BaseViewController
            Return New BaseViewController(Me)
        End Function

        Friend Sub UpdateTabs()
            If _tabs Is Nothing Then Return
            _updating = True
            Try
                Do While _tabs.TabPages.Count > Documents.Count
                    _tabs.TabPages.RemoveAt(_tabs.TabPages.Count - 1)
                Loop
                For i = 0 To Documents.Count - 1
                    Dim d = Documents(i)
                    Dim text = d.Caption & If(CanClose(d), "   " & ChrW(&H2715), "")
                    If i >= _tabs.TabPages.Count Then _tabs.TabPages.Add(New TabPage())
                    Dim p = _tabs.TabPages(i)
                    If p.Text <> text Then p.Text = text
                    p.Tag = d
                    p.ToolTipText = d.Caption
                Next
                Dim a = Documents.IndexOf(_active)
                If a >= 0 AndAlso _tabs.SelectedIndex <> a Then _tabs.SelectedIndex = a
                _tabs.Visible = Documents.Count > 0
                If _tabs.Visible Then _tabs.Height = _tabs.ItemSize.Height + 4
            Finally
                _updating = False
            End Try
        End Sub

        ' A form made an MDI child of the parent by code becomes a document too.
        Friend Sub OnMdiChildActivate()
            Dim f = Manager?.MdiParent?.ActiveMdiChild
            If f Is Nothing Then Return
            Dim doc = FindDocument(f)
            If doc Is Nothing Then
                If _updating Then Return
                AddDocument(f)
                Return
            End If
            OnActivated(doc)
        End Sub

        Private Sub OnActivated(doc As BaseDocument)
            If _active Is doc Then Return
            _active = doc
            UpdateTabs()
            MergeRibbon(doc)
            Dim e As New DocumentEventArgs(doc)
            Manager?.RaiseDocumentActivate(e)
            RaiseEvent DocumentActivated(Me, e)
        End Sub

        ' The parent's ribbon shows the active child form's ribbon.
        Private Sub MergeRibbon(doc As BaseDocument)
            If Manager Is Nothing OrElse Manager.RibbonAndBarsMergeStyle = RibbonAndBarsMergeStyle.Never Then Return
            Dim parent = TryCast(Manager.MdiParent, DevExpress.XtraBars.Ribbon.RibbonForm)
            If parent?.Ribbon Is Nothing OrElse parent.Ribbon.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.Never Then Return
            parent.Ribbon.UnMergeRibbon()
            Dim child = TryCast(doc?.Host, DevExpress.XtraBars.Ribbon.RibbonForm)
            If child?.Ribbon IsNot Nothing Then parent.Ribbon.MergeRibbon(child.Ribbon)
        End Sub

        Private Function OnClosing(doc As BaseDocument) As Boolean
            Dim e As New DocumentCancelEventArgs(doc)
            RaiseEvent DocumentClosing(Me, e)
            Return e.Cancel
        End Function

        Private Sub OnClosed(doc As BaseDocument)
            If Not Documents.Contains(doc) Then Return
            Documents.Remove(doc)
            If _active Is doc Then
                _active = Nothing
                Dim parent = TryCast(Manager?.MdiParent, DevExpress.XtraBars.Ribbon.RibbonForm)
                If parent?.Ribbon IsNot Nothing AndAlso TypeOf doc.Host Is DevExpress.XtraBars.Ribbon.RibbonForm Then parent.Ribbon.UnMergeRibbon()
            End If
            UpdateTabs()
            RaiseEvent DocumentClosed(Me, New DocumentEventArgs(doc))
            Dim nextForm = Manager?.MdiParent?.ActiveMdiChild
            If nextForm IsNot Nothing AndAlso nextForm IsNot doc.Host Then OnMdiChildActivate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views.Tabbed
    Public Class Document
        Inherits BaseDocument
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class DocumentGroup
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property Items As New DocumentGroupItems()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class DocumentGroupItems
        Inherits Collection(Of Document)
        Public Sub AddRange(docs As Document())
            For Each d In docs
                Add(d)
            Next
        End Sub
    End Class
    Public Class DocumentGroupCollection
        Inherits Collection(Of DocumentGroup)
        Public Sub AddRange(groups As DocumentGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class TabbedViewController
        Inherits BaseViewController
        Friend Sub New(view As BaseView)
            MyBase.New(view)
        End Sub
        ' One tab strip only: documents stay in it.
        Public Function MoveToDocumentGroup(document As BaseDocument, [next] As Boolean) As Boolean
            Return False
        End Function
        Public Function CreateNewDocumentGroup(document As BaseDocument, orientation As Orientation) As Boolean
            Return False
        End Function
    End Class

    Public Class TabbedViewPageAppearance
        Public ReadOnly Property Header As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HeaderActive As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HeaderHotTracked As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HeaderSelected As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class TabbedView
        Inherits BaseView
        Private _controller As TabbedViewController
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        ''' <summary>
        ''' Groups added here and their Items are never read, so a document joins the strip only
        ''' through AddDocument or by becoming an MDI child, whereas DevExpress shows the documents
        ''' of each group in its own tab strip.
        ''' </summary>
        Public ReadOnly Property DocumentGroups As New DocumentGroupCollection()
        ''' <summary>
        ''' These header appearances are kept but never applied to the tab strip; only the base
        ''' Appearance font reaches it, and only when its UseFont option is set.
        ''' </summary>
        Public ReadOnly Property AppearancePage As New TabbedViewPageAppearance()
        Public ReadOnly Property Controller As TabbedViewController
            Get
                If _controller Is Nothing Then _controller = New TabbedViewController(Me)
                Return _controller
            End Get
        End Property
        Protected Overrides Function GetController() As BaseViewController
            Return Controller
        End Function
        Protected Overrides Function CreateDocument(control As Control) As BaseDocument
            Return New Document()
        End Function
    End Class
End Namespace
