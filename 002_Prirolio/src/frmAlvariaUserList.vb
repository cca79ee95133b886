' Shows users with their contact names in a grid, and acts as a dialog that OK or Cancel closes
' with a result. Load hands the query to the shared adapter and table, and Refresh reloads through
' that same pair. Edit opens a settings form for the focused user.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex
Imports CaltaBex.modPrirolio

Public Class frmAlvariaUserList
    Public dsUsers As DataSet = New DataSet()
    Public FormType As String
    Public dtUserList As DataTable = New DataTable()
    Public taUserList As MySqlDataAdapter = New MySqlDataAdapter()
    Dim drUserFromList As DataRow

    Private Sub frmAlvariaUserList_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The inner join keeps only users whose ContactId matches a contact; CONCAT_WS skips NULL
        ' name parts, so a missing last name leaves no trailing space.
        Dim strCommand As String = "SELECT u.UserId,u.ContactId,CONCAT_WS(' ',cn.AddCnFn,cn.AddCnLn) 'UserFullName',u.ResourceId FROM usersettings u JOIN addcocn cn ON u.ContactId=cn.AddCoCnId"
        LoadDataTable(dtUserList, taUserList, strCommand, True)
        grcUsers.DataSource = dtUserList
    End Sub

    Private Sub dgvUsers_RowStyle(sender As Object, e As RowStyleEventArgs)

    End Sub

    Private Sub dgvUsers_CellValueChanged(sender As Object, e As CellValueChangedEventArgs)
        Dim view As GridView = CType(sender, GridView)
        ' Commits the edited row to the bound table straight away.
        view.UpdateCurrentRow()
    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefresh.ItemClick
        FillDatatable(dtUserList, taUserList, True)
    End Sub

    Private Sub btnDiaOK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaOK.ItemClick
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnDiaCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnEditUser_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditUser.ItemClick
        ' With no focused row the value is Nothing, so nothing opens.
        If dgvUsers.GetFocusedRowCellValue("UserId") Is Nothing Then
            Exit Sub
        End If
        ' The title built here (caption "Edit" with UserId 7 gives "Edit - 7") matches the one
        ' passed to OpenForm below; a True result stops here.
        If CheckForForm(e.Item.Caption & " - " & dgvUsers.GetFocusedRowCellValue("UserId").ToString) = True Then
            Exit Sub
        End If
        Dim sUserName As String = dgvUsers.GetFocusedRowCellValue("UserId").ToString
        Dim frmULSet As New frmUserLocalSettings
        frmULSet.UserName = sUserName
        OpenForm(frmULSet, e.Item.Caption & " - " & sUserName)
    End Sub
    Private Sub dgvUsers_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles dgvUsers.FocusedRowChanged

    End Sub
End Class
