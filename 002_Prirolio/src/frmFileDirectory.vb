''' <summary>
''' Form that browses folders from the starting path filepath, with a grid of the current folder
''' kept in step with a breadcrumb bar, plus Up, Back and Home buttons.
''' </summary>
Public Class frmFileDirectory
    Public prjNu As Integer
    Public filepath As String

    Private Sub frmFileDirectory_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The grid is the source and the breadcrumb the target, so the breadcrumb follows the
        ' grid's folder.
        Dim newBinding = New DevExpress.XtraDialogs.NavigationBinding
        newBinding.Source = GridControlExtension1
        newBinding.Target = BreadCrumbExtension1
        FileExplorerAssistant1.NavigationBindings.Add(newBinding)

        ' Set filepath before the form loads, because it is read here as the starting folder.
        GridControlExtension1.CurrentPath = filepath

    End Sub

    Private Sub btnUp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUp.ItemClick
        GridControlExtension1.GoUp()
    End Sub

    Private Sub btnHome_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHome.ItemClick
        ' Home goes back to the starting folder, not a drive root.
        GridControlExtension1.CurrentPath = filepath
    End Sub

    Private Sub btnGoBack_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGoBack.ItemClick
        GridControlExtension1.GoBack()
    End Sub
End Class
