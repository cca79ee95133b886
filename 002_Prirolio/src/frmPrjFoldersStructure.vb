' Lets the user maintain the shared dtProjectFolders table through a grid on this form. Rows are
' added or edited in the grid's popup form, or deleted from the selection. Validation gives each
' new row an id, and every row update or delete sends the whole table to taProjectFolders through
' UpdateFolders.
Imports DevExpress.Utils
Imports DevExpress.Utils.Extensions
Imports DevExpress.Utils.Svg
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Commands
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.Xpo.DB
Imports DevExpress.XtraDashboard.Designer.OpenForm
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Imports System.Security.Permissions
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.Versioning
Imports System.Net.Mail

Imports MailKit.Net.Smtp
Imports MailKit
Imports MimeKit

Imports myLib.modGeneral
Imports myLib.modGrid
Imports myLib.modCustomerCommon
Imports myLib.modStringFunctions

Imports CaltaBex.modPrirolio

Public Class frmPrjFoldersStructure
    Private Sub frmPrjFoldersStructure_Load(
            ByVal sender As Object,
            ByVal e As EventArgs) _
            Handles MyBase.Load

        ' The grid edits dtProjectFolders directly, so changes made here are the rows that
        ' UpdateFolders later saves.
        grcPrjFolders.DataSource = dtProjectFolders

        With dgvPrjFolders
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            ' VB's relaxed delegate conversion lets the parameterless UpdateFolders handle these
            ' events.
            AddHandler .RowUpdated, AddressOf UpdateFolders
            AddHandler .RowDeleted, AddressOf UpdateFolders
        End With

    End Sub
    Private Sub DefaultValues()
        DefALVARIAValues(dtProjectFolders)
    End Sub
    Private Sub UpdateFolders()
        UpdateDatatable(dtProjectFolders, CaltaBex.modPrirolio.taProjectFolders, "")
    End Sub

    Private Sub dgvPrjFolders_ValidateRow(
            ByVal sender As Object,
            ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) _
            Handles dgvPrjFolders.ValidateRow

        Dim dgv As GridView =
            CType(sender, GridView)
        ' DataSource is typed Object, so this lookup is late-bound and fails at run time unless
        ' the bound source exposes a TableName member.
        Dim tbl As String =
            dgv.GridControl.DataSource.tablename
        Dim idVal As String =
            colProjectFolderId.FieldName

        ' Only rows coming from the new-item row get an id, so edits to existing rows keep theirs.
        If dgv.IsNewItemRow(e.RowHandle) Then
            e.Row(idVal) =
                GetMaxValue(tbl, idVal, 10000)
        End If

        ' This acts on the focused row rather than e.Row.
        ALVARIAValues(dgvPrjFolders.GetFocusedDataRow, False)

    End Sub
    Private Sub btnDelete_ItemClick(
            ByVal sender As Object,
            ByVal e As ItemClickEventArgs) _
            Handles btnDelete.ItemClick
        dgvPrjFolders.DeleteSelectedRows()
    End Sub
    Private Sub btnAddNew_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddNew.ItemClick
        dgvPrjFolders.AddNewRow()
        ' The new row must be added first so that the popup opens on it.
        ShowGridPopupForm(dgvPrjFolders)
    End Sub
    Private Sub btnEdit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEdit.ItemClick
        ShowGridPopupForm(dgvPrjFolders)
    End Sub
End Class
