' Stand-in for DevExpress (wait form, splash screens, calendar, bread crumb, file explorer assistant, behaviors,
' drag-drop args): only what the project's files use.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.Utils.Behaviors
    ' Behaviors (drag-drop and the like) attached at design time; kept only.
    Public Class BehaviorManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.DragDrop
    Public Class DragDropEventArgs
        Inherits EventArgs
        Public ReadOnly Property Source As Object
        Public ReadOnly Property Target As Object
        Public ReadOnly Property Data As Object
        Public ReadOnly Property Location As Point
        Public Property Handled As Boolean
        Public Sub New(source As Object, target As Object, data As Object, location As Point)
            Me.Source = source : Me.Target = target : Me.Data = data : Me.Location = location
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Class CalendarControl
        Inherits MonthCalendar
        Public ReadOnly Property CalendarTimeProperties As New Repository.RepositoryItemTimeEdit()
        Public Property CalendarView As Repository.CalendarView
        ''' <summary>
        ''' CalendarView and ShowTodayButton are only stored and leave the MonthCalendar unchanged;
        ''' DevExpress uses them to choose the calendar's look and to show a Today button.
        ''' </summary>
        Public Property ShowTodayButton As Boolean = True
        Public Sub New()
            MaxSelectionCount = 1
        End Sub
        Public Property DateTime As Date
            Get
                Return SelectionStart
            End Get
            Set(value As Date)
                SetDate(value)
            End Set
        End Property
        Public Property EditValue As Object
            Get
                Return SelectionStart
            End Get
            Set(value As Object)
                If TypeOf value Is Date Then SetDate(CDate(value))
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Camera
    Public Enum ResolutionMode
        [Default] = 0
        WVGA = 1
        High = 2
    End Enum
    ' No camera is reached from here: the dialog lets the user pick a picture file instead.
    Public Class TakePictureDialog
        Inherits Component
        Public Property ResolutionMode As ResolutionMode
        Public Property Caption As String = "Take Picture"
        Public Property Image As Image
        Public Function ShowDialog(Optional owner As IWin32Window = Nothing) As DialogResult
            Using d As New OpenFileDialog With {.Title = Caption, .Filter = "Images|*.png;*.jpg;*.jpeg;*.bmp;*.gif|All files|*.*"}
                Dim r = If(owner Is Nothing, d.ShowDialog(), d.ShowDialog(owner))
                If r <> DialogResult.OK Then Return r
                Using fs As New IO.FileStream(d.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                    Image = New Bitmap(Image.FromStream(fs))
                End Using
                Return r
            End Using
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    ' A path in a text box; EditValue is the path.
    Public Class BreadCrumbEdit
        Inherits TextEdit
        Public Property Path As String
            Get
                Return If(EditValue, "").ToString()
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraDialogs
    Public Interface INavigationBindingSource
        Event PathChanged As EventHandler
        Property CurrentPath As String
    End Interface
    Public Interface INavigationBindingTarget
        Property CurrentPath As String
    End Interface

    ' Passes the source's path to the target whenever it changes.
    Public Class NavigationBinding
        Implements IDisposable
        Private _source As INavigationBindingSource
        Public Property Target As INavigationBindingTarget
        Public Property Source As INavigationBindingSource
            Get
                Return _source
            End Get
            Set(value As INavigationBindingSource)
                If _source IsNot Nothing Then RemoveHandler _source.PathChanged, AddressOf OnPath
                _source = value
                If _source IsNot Nothing Then AddHandler _source.PathChanged, AddressOf OnPath
            End Set
        End Property
        Private Sub OnPath(sender As Object, e As EventArgs)
            If Target IsNot Nothing AndAlso Target IsNot _source Then Target.CurrentPath = _source.CurrentPath
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class FileExplorerAssistant
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Extensions As New List(Of FileExplorerExtensions.FileExplorerExtensionBase)
        Public ReadOnly Property NavigationBindings As New List(Of NavigationBinding)
        Public Property Form As Form
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraDialogs.FileExplorerExtensions
    Public Class EnvironmentSpecialFolderNode
        Public Property SpecialFolder As Environment.SpecialFolder
    End Class

    Public MustInherit Class FileExplorerExtensionBase
        Inherits Component
        Implements ISupportInitialize, INavigationBindingSource, INavigationBindingTarget
        Public Event PathChanged As EventHandler Implements INavigationBindingSource.PathChanged
        Private _path As String = ""
        Private ReadOnly _history As New Stack(Of String)
        Public Property IconSize As Size
        Public Property CurrentPath As String Implements INavigationBindingSource.CurrentPath, INavigationBindingTarget.CurrentPath
            Get
                Return _path
            End Get
            Set(value As String)
                value = If(value, "")
                If value = _path Then Return
                If _path <> "" Then _history.Push(_path)
                _path = value
                ShowPath()
                RaiseEvent PathChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Overridable Sub ShowPath()
        End Sub
        Public Sub GoUp()
            Dim parent = If(_path = "", Nothing, IO.Path.GetDirectoryName(_path.TrimEnd("\"c, "/"c)))
            If Not String.IsNullOrEmpty(parent) Then CurrentPath = parent
        End Sub
        Public Sub GoBack()
            If _history.Count = 0 Then Return
            Dim p = _history.Pop()
            _path = "" : CurrentPath = p
            If _history.Count > 0 AndAlso _history.Peek() = "" Then _history.Pop()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TreeListExtension
        Inherits FileExplorerExtensionBase
        Public Property Control As Object
        Public ReadOnly Property RootNodes As New List(Of EnvironmentSpecialFolderNode)
    End Class

    Public Class BreadCrumbExtension
        Inherits FileExplorerExtensionBase
        Private _control As XtraEditors.BreadCrumbEdit
        Public Property Control As XtraEditors.BreadCrumbEdit
            Get
                Return _control
            End Get
            Set(value As XtraEditors.BreadCrumbEdit)
                _control = value
                If value IsNot Nothing Then AddHandler value.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then CurrentPath = value.Path
            End Set
        End Property
        Protected Overrides Sub ShowPath()
            If _control IsNot Nothing Then _control.Path = CurrentPath
        End Sub
    End Class

    ' Lists the folders and files of CurrentPath in the grid; a double click opens a folder or the file.
    Public Class GridControlExtension
        Inherits FileExplorerExtensionBase
        Private _control As Control
        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                If value IsNot Nothing Then AddHandler value.DoubleClick, AddressOf OnDoubleClick
            End Set
        End Property
        Protected Overrides Sub ShowPath()
            If _control Is Nothing Then Return
            Dim t As New DataTable()
            t.Columns.Add("Name") : t.Columns.Add("Type") : t.Columns.Add("Size", GetType(Long)) : t.Columns.Add("Modified", GetType(Date)) : t.Columns.Add("FullPath")
            Try
                Dim d As New IO.DirectoryInfo(CurrentPath)
                If d.Exists Then
                    For Each s In d.GetDirectories()
                        t.Rows.Add(s.Name, "Folder", DBNull.Value, s.LastWriteTime, s.FullName)
                    Next
                    For Each f In d.GetFiles()
                        t.Rows.Add(f.Name, f.Extension, f.Length, f.LastWriteTime, f.FullName)
                    Next
                End If
            Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
            End Try
            Dim grid As Object = _control
            grid.DataSource = t
        End Sub
        Private Sub OnDoubleClick(sender As Object, e As EventArgs)
            Dim grid As Object = _control
            Dim row As DataRow = Nothing
            Try
                row = TryCast(grid.MainView.GetFocusedDataRow(), DataRow)
            Catch ex As MissingMemberException
            End Try
            If row Is Nothing Then Return
            Dim path = row("FullPath").ToString()
            If IO.Directory.Exists(path) Then
                CurrentPath = path
            ElseIf IO.File.Exists(path) Then
                Process.Start(New ProcessStartInfo(path) With {.UseShellExecute = True})
            End If
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraWaitForm
    ' A caption and description over a marquee bar.
    Public Class ProgressPanel
        Inherits Panel
        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 24, .Text = "Please Wait"}
        Private ReadOnly _description As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 18, .Text = "Loading ..."}
        Private ReadOnly _bar As New ProgressBar With {.Dock = DockStyle.Bottom, .Style = ProgressBarStyle.Marquee, .Height = 8}
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public ReadOnly Property AppearanceDescription As New AppearanceObject()
        ''' <summary>
        ''' AutoWidth, AutoHeight and ImageHorzOffset are only stored; DevExpress sizes the panel to
        ''' its content when the first two are set and shifts its loading image by the offset.
        ''' </summary>
        Public Property AutoWidth As Boolean
        Public Property AutoHeight As Boolean
        Public Property ImageHorzOffset As Integer
        Public Sub New()
            Controls.Add(_bar) : Controls.Add(_description) : Controls.Add(_caption)
        End Sub
        Public Property Caption As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value : _caption.Refresh()
            End Set
        End Property
        Public Property Description As String
            Get
                Return _description.Text
            End Get
            Set(value As String)
                _description.Text = value : _description.Refresh()
            End Set
        End Property
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' Only fonts are taken from the appearances, and only once, when the control is
            ' created; the panel's own Appearance and any colors are never applied, unlike in
            ' DevExpress, which also uses them and picks up later changes.
            If AppearanceCaption.Options.UseFont Then _caption.Font = AppearanceCaption.Font
            If AppearanceDescription.Options.UseFont Then _description.Font = AppearanceDescription.Font
        End Sub
    End Class

    Public Class WaitForm
        Inherits XtraEditors.XtraForm
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None : ShowInTaskbar = False
        End Sub
        Public Overridable Sub SetCaption(caption As String)
        End Sub
        Public Overridable Sub SetDescription(description As String)
        End Sub
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    Public Enum FluentLoadingIndicatorType
        Dots = 0
        Ring = 1
        Line = 2
        LineScaling = 3
    End Enum
    Public Class FluentSplashScreenOptions
        Public Property Title As String = ""
        Public Property Subtitle As String = ""
        Public Property RightFooter As String = ""
        Public Property LeftFooter As String = ""
        ''' <summary>
        ''' Ignored here: the stub always shows a marquee bar, where DevExpress draws the chosen
        ''' dots, ring or line indicator.
        ''' </summary>
        Public Property LoadingIndicatorType As FluentLoadingIndicatorType
        Public ReadOnly Property LogoImageOptions As New ImageOptions()
    End Class

    ' Shows the program's wait form or a plain splash on the UI thread; CloseForm closes it.
    Public Class SplashScreenManager
        Inherits Component
        Public Shared ReadOnly Property [Default] As New SplashScreenManager()
        Private Shared _form As Form
        Public Sub New()
        End Sub
        ''' <summary>
        ''' All four arguments are ignored; DevExpress keeps the parent form, the splash form type
        ''' and the fade settings for this manager's own show calls.
        ''' </summary>
        Public Sub New(parentForm As Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
        End Sub
        ''' <summary>
        ''' Only stored; DevExpress waits this many milliseconds before closing the splash form,
        ''' while CloseForm here closes it at once.
        ''' </summary>
        Public Shared Property ClosingDelay As Integer
        Public ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _form IsNot Nothing AndAlso Not _form.IsDisposed AndAlso _form.Visible
            End Get
        End Property
        ''' <summary>
        ''' The two fade flags are ignored and the form opens at once; DevExpress fades it in and
        ''' out and runs it on a separate thread, whereas here it lives on the caller's thread, so
        ''' it repaints only through the Refresh calls in Show and the SetWaitForm methods or when
        ''' the caller's message loop runs.
        ''' </summary>
        Public Shared Sub ShowForm(parentForm As Form, formType As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
            If [Default].IsSplashFormVisible Then
                If throwExceptionIfAlreadyOpened Then Throw New InvalidOperationException("Splash Form has already been opened.")
                Return
            End If
            Show(DirectCast(Activator.CreateInstance(formType), Form), parentForm)
        End Sub
        Private Shared Sub Show(f As Form, parent As Form)
            _form = f
            f.StartPosition = If(parent IsNot Nothing AndAlso parent.Visible, FormStartPosition.CenterParent, FormStartPosition.CenterScreen)
            If f.StartPosition = FormStartPosition.CenterParent Then
                f.StartPosition = FormStartPosition.Manual
                f.Location = New Point(parent.Left + (parent.Width - f.Width) \ 2, parent.Top + (parent.Height - f.Height) \ 2)
            End If
            f.Show()
            f.Refresh()
        End Sub
        Public Shared Sub ShowFluentSplashScreen(options As FluentSplashScreenOptions)
            If [Default].IsSplashFormVisible Then Return
            Dim f As New Form With {.FormBorderStyle = FormBorderStyle.None, .Size = New Size(480, 260), .BackColor = Color.FromArgb(45, 45, 48),
                                    .ForeColor = Color.White, .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterScreen}
            If options.LogoImageOptions.Image IsNot Nothing Then f.Controls.Add(New PictureBox With {.Image = options.LogoImageOptions.Image, .SizeMode = PictureBoxSizeMode.Zoom, .Bounds = New Rectangle(20, 20, 75, 75)})
            f.Controls.Add(New Label With {.Text = options.Title, .Font = New Font(f.Font.FontFamily, 18), .Bounds = New Rectangle(110, 25, 350, 36)})
            f.Controls.Add(New Label With {.Text = options.Subtitle, .Bounds = New Rectangle(110, 65, 350, 24)})
            f.Controls.Add(New ProgressBar With {.Style = ProgressBarStyle.Marquee, .Bounds = New Rectangle(20, 130, 440, 6)})
            f.Controls.Add(New Label With {.Text = options.LeftFooter, .Bounds = New Rectangle(20, 190, 260, 50)})
            f.Controls.Add(New Label With {.Text = options.RightFooter, .TextAlign = ContentAlignment.TopRight, .Bounds = New Rectangle(280, 190, 180, 50)})
            Show(f, Nothing)
        End Sub
        Public Shared Sub CloseForm(Optional throwExceptionIfAlreadyClosed As Boolean = True)
            If Not [Default].IsSplashFormVisible Then
                If throwExceptionIfAlreadyClosed Then Throw New InvalidOperationException("Splash Form is not opened.")
                Return
            End If
            _form.Close()
            _form.Dispose()
            _form = Nothing
        End Sub
        Public Sub SetWaitFormCaption(caption As String)
            TryCast(_form, XtraWaitForm.WaitForm)?.SetCaption(caption)
            _form?.Refresh()
        End Sub
        Public Sub SetWaitFormDescription(description As String)
            TryCast(_form, XtraWaitForm.WaitForm)?.SetDescription(description)
            _form?.Refresh()
        End Sub
    End Class
End Namespace
