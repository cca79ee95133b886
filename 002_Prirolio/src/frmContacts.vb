' Binds the contacts grid to the shared contact table and registers it as the active grid. Edits
' and deletions in the grid run the address book update handler, and the Delete key goes to the
' shared grid handler. Toolbar buttons email the focused contact, or copy a chosen template
' resource into the resource library as a new row tied to that contact.
Imports DevExpress.XtraBars
Imports Microsoft.VisualBasic.ApplicationServices

Public Class frmContacts

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        grcContacts.DataSource = MySqlConnections.DT_AddCoCn
        ActiveGridControl = grcContacts
        ActiveGridView = dgvContacts
        AddHandler dgvContacts.KeyDown, AddressOf devGridDeleteKey
        AddHandler dgvContacts.RowUpdated, AddressOf UpdateAddressBookTables
        AddHandler dgvContacts.RowDeleted, AddressOf UpdateAddressBookTables

        ' Only admins get these two columns made available to show or hide.
        If Not UserAdmin Then
        Else
            colAddEmpId.OptionsColumn.AllowShowHide = True
            colAddCnInAct.OptionsColumn.AllowShowHide = True
        End If
        colAddCoNu.ColumnEdit = DropDowns.rilAddCompany

    End Sub
    Private Sub frmContacts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        colAddCnSupv.ColumnEdit = DropDowns.rilAddFnLnCo
        EnableAdminColumns(dgvContacts)
    End Sub
    Private Sub btnCreateResource_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCreateResource.ItemClick
        Dim iCoCnId As Integer = dgvContacts.GetFocusedRowCellValue(colAddCoCnId)
        Dim drCoCn As DataRow = DropDowns.dtAddCoCnInfo.Rows.Find(iCoCnId)
        ' If the focused contact id is not found in the info table, the command ends before the
        ' dialog opens.
        If drCoCn Is Nothing Then Exit Sub
        Dim cCoCnFnLn As String = drCoCn.Item("AddCnFnLn")

        Using loc As New diaSelectResources
            loc.formType = "Replace"
            loc.DialogFilter = "[CmoResLiTy]=100"
            loc.ShowDialog()
            ' Any other close leaves the resource library unchanged.
            If loc.DialogResult = DialogResult.OK Then
                Dim drSelectResource As DataRow
                ' If the chosen row fails validation, nothing is added.
                If ValidateGridRow(loc.dgvSelectResources, "Create Resource", True) Then
                    drSelectResource = loc.dgvSelectResources.GetFocusedDataRow
                Else
                    Exit Sub
                End If
                Dim drResource As DataRow = dtResourceLibrary.NewRow
                ' The new row's CmoResLiUi is read before ItemArray overwrites every column with
                ' the template's values. It is written back below, so the copy keeps its own key
                ' while ResourceBasis records the template's key.
                Dim iResource As Integer = drResource.Item("CmoResLiUi")
                drResource.ItemArray = drSelectResource.ItemArray
                drResource.Item("Contact") = iCoCnId
                drResource.Item("ResourceBasis") = drSelectResource.Item("CmoResLiUi")
                drResource.Item("CmoResLiDe") = cCoCnFnLn
                drResource.Item("CmoResLiUi") = iResource
                drResource.Item("Actual") = 1
                dtResourceLibrary.Rows.Add(drResource)
                DropDowns.UpdateLibResources()
            End If
        End Using
    End Sub
    Private Sub btnSendEmail_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSendEmail.ItemClick
        EmailContact(dgvContacts, "")

    End Sub

End Class
