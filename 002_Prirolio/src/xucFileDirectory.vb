' Shows a folder's contents in a grid with a breadcrumb bar that follows the grid's location. Load
' links the two, then opens filepath; the toolbar buttons go up, back or home.
Imports DevExpress.XtraDialogs
Imports DevExpress.XtraDialogs.FileExplorerExtensions
Imports DevExpress.XtraEditors
Public Class xucFileDirectory
  Public prjNu As Integer
  ''' <summary>
  ''' Set this before the control loads, because Load opens it and Home returns to it.
  ''' </summary>
  Public filepath As String
  Private Sub frmFileDirectory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Dim binding As NavigationBinding = New NavigationBinding()
    binding.Source = GridControlExtension1 ' Where data comes from
    binding.Target = BreadCrumbExtension1  ' Where data goes
    FileExplorerAssistant1.NavigationBindings.Add(binding)
    ' The breadcrumb link is added first, so it is already in place when the grid opens the start
    ' folder.
    GridControlExtension1.CurrentPath = filepath
  End Sub

  Private Sub btnUp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUp.ItemClick
    Me.GridControlExtension1.GoUp()
  End Sub

  Private Sub btnHome_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHome.ItemClick
    Me.GridControlExtension1.CurrentPath = filepath
  End Sub

  Private Sub btnGoBack_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGoBack.ItemClick
    Me.GridControlExtension1.GoBack()
  End Sub
End Class
