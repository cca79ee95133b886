' Stand-in for DevExpress (XtraMessageBox, XtraInputBox and the Xtra file/folder dialogs): only what the project's files use.
' The message box is MessageBox and the dialogs are the WinForms ones.
Imports System.ComponentModel
Imports System.Drawing

Namespace DevExpress.XtraEditors
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub
        ''' <summary>
        ''' Ignored in this stub, since the text goes straight to MessageBox. In DevExpress it turns
        ''' on its own wrapping of long message text.
        ''' </summary>
        Public Shared Property SmartTextWrap As Boolean
        Public Shared Function Show(text As String, Optional caption As String = "", Optional buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                    Optional icon As MessageBoxIcon = MessageBoxIcon.None, Optional defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, Optional caption As String = "", Optional buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                    Optional icon As MessageBoxIcon = MessageBoxIcon.None, Optional defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon, defaultButton)
        End Function
    End Class

    Public Class XtraInputBoxArgs
        Public Property Caption As String = ""
        Public Property Prompt As String = ""
        Public Property DefaultResponse As Object
        ''' <summary>
        ''' Ignored in this stub, where OK is always the accept button. In DevExpress it picks which
        ''' of the buttons is the default one.
        ''' </summary>
        Public Property DefaultButtonIndex As Integer
        Public Property Editor As BaseEdit
        Public Property Owner As IWin32Window
        Public Property Buttons As DialogResult() = {DialogResult.OK, DialogResult.Cancel}
    End Class

    ' A small form with the prompt, an editor (a TextEdit unless the args give one) and OK/Cancel.
    Public NotInheritable Class XtraInputBox
        Private Sub New()
        End Sub
        Public Shared Function Show(prompt As String, title As String, defaultResponse As String) As String
            Dim r = Show(New XtraInputBoxArgs With {.Prompt = prompt, .Caption = title, .DefaultResponse = defaultResponse})
            Return If(r Is Nothing, Nothing, r.ToString())
        End Function
        Public Shared Function Show(Of T As Structure)(args As XtraInputBoxArgs) As T?
            Dim r = Show(args)
            If r Is Nothing OrElse TypeOf r Is DBNull Then Return Nothing
            Return CType(Convert.ChangeType(r, GetType(T)), T)
        End Function
        Public Shared Function Show(Of T As Structure)(prompt As String, title As String, defaultResponse As T) As T?
            Return Show(Of T)(New XtraInputBoxArgs With {.Prompt = prompt, .Caption = title, .DefaultResponse = defaultResponse})
        End Function
        Public Shared Function Show(args As XtraInputBoxArgs) As Object
            Dim editor = If(args.Editor, New TextEdit())
            editor.EditValue = args.DefaultResponse
            Using f As New Form With {.Text = args.Caption, .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False, .MaximizeBox = False,
                                      .StartPosition = FormStartPosition.CenterParent, .ClientSize = New Size(360, 110), .ShowInTaskbar = False}
                Dim lbl As New Label With {.Text = args.Prompt, .Location = New Point(12, 10), .AutoSize = True}
                editor.Location = New Point(12, 32) : editor.Size = New Size(336, 22)
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(192, 72), .Size = New Size(75, 26)}
                Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(273, 72), .Size = New Size(75, 26)}
                f.Controls.AddRange(New Control() {lbl, editor, ok})
                ' Only OK and Cancel are ever made here, so any other result listed in Buttons
                ' gets no button. DevExpress shows a button for each listed result.
                If args.Buttons Is Nothing OrElse args.Buttons.Contains(DialogResult.Cancel) Then f.Controls.Add(cancel) : f.CancelButton = cancel Else ok.Location = cancel.Location
                f.AcceptButton = ok
                f.ActiveControl = editor
                Dim result = If(args.Owner Is Nothing, f.ShowDialog(), f.ShowDialog(args.Owner))
                f.Controls.Remove(editor)
                If result <> DialogResult.OK Then Return Nothing
                Return editor.EditValue
            End Using
        End Function
    End Class

    Public MustInherit Class XtraFileDialogBase
        Inherits Component
        Protected MustOverride ReadOnly Property Dialog As FileDialog
        Public Property FileName As String
            Get
                Return Dialog.FileName
            End Get
            Set(value As String)
                Dialog.FileName = value
            End Set
        End Property
        Public ReadOnly Property SafeFileName As String
            Get
                Return IO.Path.GetFileName(Dialog.FileName)
            End Get
        End Property
        Public Property Filter As String
            Get
                Return Dialog.Filter
            End Get
            Set(value As String)
                Dialog.Filter = value
            End Set
        End Property
        Public Property FilterIndex As Integer
            Get
                Return Dialog.FilterIndex
            End Get
            Set(value As Integer)
                Dialog.FilterIndex = value
            End Set
        End Property
        Public Property InitialDirectory As String
            Get
                Return Dialog.InitialDirectory
            End Get
            Set(value As String)
                Dialog.InitialDirectory = value
            End Set
        End Property
        Public Property Title As String
            Get
                Return Dialog.Title
            End Get
            Set(value As String)
                Dialog.Title = value
            End Set
        End Property
        Public Property DefaultExt As String
            Get
                Return Dialog.DefaultExt
            End Get
            Set(value As String)
                Dialog.DefaultExt = value
            End Set
        End Property
        Public Property RestoreDirectory As Boolean
            Get
                Return Dialog.RestoreDirectory
            End Get
            Set(value As Boolean)
                Dialog.RestoreDirectory = value
            End Set
        End Property
        Public Property AddExtension As Boolean
            Get
                Return Dialog.AddExtension
            End Get
            Set(value As Boolean)
                Dialog.AddExtension = value
            End Set
        End Property
        Public Function ShowDialog(Optional owner As IWin32Window = Nothing) As DialogResult
            Return If(owner Is Nothing, Dialog.ShowDialog(), Dialog.ShowDialog(owner))
        End Function
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Dialog.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class XtraOpenFileDialog
        Inherits XtraFileDialogBase
        Private ReadOnly _d As New OpenFileDialog()
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Protected Overrides ReadOnly Property Dialog As FileDialog
            Get
                Return _d
            End Get
        End Property
        Public Property Multiselect As Boolean
            Get
                Return _d.Multiselect
            End Get
            Set(value As Boolean)
                _d.Multiselect = value
            End Set
        End Property
    End Class

    Public Class XtraSaveFileDialog
        Inherits XtraFileDialogBase
        Private ReadOnly _d As New SaveFileDialog()
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Protected Overrides ReadOnly Property Dialog As FileDialog
            Get
                Return _d
            End Get
        End Property
    End Class

    Public Class XtraFolderBrowserDialog
        Inherits Component
        Private ReadOnly _d As New FolderBrowserDialog()
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property SelectedPath As String
            Get
                Return _d.SelectedPath
            End Get
            Set(value As String)
                _d.SelectedPath = value
            End Set
        End Property
        Public Property Description As String
            Get
                Return _d.Description
            End Get
            Set(value As String)
                _d.Description = value
            End Set
        End Property
        ''' <summary>
        ''' Title reads and writes the same Description as the WinForms dialog, so setting one
        ''' replaces the other. In DevExpress the title is the window caption, separate from the
        ''' description.
        ''' </summary>
        Public Property Title As String
            Get
                Return _d.Description
            End Get
            Set(value As String)
                _d.Description = value
            End Set
        End Property
        Public Property ShowNewFolderButton As Boolean
            Get
                Return _d.ShowNewFolderButton
            End Get
            Set(value As Boolean)
                _d.ShowNewFolderButton = value
            End Set
        End Property
        Public Function ShowDialog(Optional owner As IWin32Window = Nothing) As DialogResult
            Return If(owner Is Nothing, _d.ShowDialog(), _d.ShowDialog(owner))
        End Function
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _d.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
