' Binds a grid to the shared DropDowns.DT_PrjStPh table so users can add, edit and delete status
' rows, each linked to a system status from DropDowns.DT_PrjSt through a lookup editor. Load sets
' a default status id, builds the lookup, configures the status column and attaches save handlers.
' Row edits and deletions are written back through DropDowns.TA_PrjStPh by UpdateData, and a
' failed save rolls the table back with RejectChanges. New rows get their PrjStPhId during row
' validation.
Option Strict Off
Option Explicit On
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports CaltaBex
Imports MySqlConnector

Public Class frmPrjStatus
    Public DT_SysPrjStatus As DataTable = New DataTable
    Public TA_SysPrjStatus As MySqlDataAdapter = New MySqlDataAdapter

    Public drpSysPrjStatus As RepositoryItemLookUpEdit = New RepositoryItemLookUpEdit

    Private Sub SetupSysPrjStatusDropDown()

        Dim SQLEXPS = "SELECT * FROM prjst"
        grcPrjStatus.DataSource = DropDowns.DT_PrjStPh

        With drpSysPrjStatus ' cbo Dropdown for grid
            ' The lookup stores PrjStId in the grid cell but displays PrjStDe. PopulateColumns
            ' must run before Columns("PrjStDe") is referenced below.
            .DataSource = DropDowns.DT_PrjSt
            .ValueMember = "PrjStId"
            .DisplayMember = "PrjStDe"
            .PopulateColumns()
            DefaultRepositoryItemLookup(drpSysPrjStatus)

            ' now add any other repositorylookupcolumns
            With .Columns("PrjStDe")
                .Caption = "System Status"
                .Width = 200
                .Alignment = DevExpress.Utils.HorzAlignment.Near
                .Visible = True
            End With
        End With

    End Sub
    Private Sub frmPrjStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        grcPrjStatus.DataSource = DropDowns.DT_PrjStPh

        ' New rows created in the grid start with PrjStId 1000 until the user picks another
        ' status.
        DropDowns.DT_PrjStPh.Columns("PrjStId").DefaultValue = 1000
        StandardModule.DefALVARIAValues(DropDowns.DT_PrjStPh)
        SetupSysPrjStatusDropDown()

        With gvwPrjStatus
            grcPrjStatus.UseEmbeddedNavigator = True
        End With

        With colPrjStId
            .Caption = "System Status"
            .Width = 250
            .Visible = True
            .VisibleIndex = 2
            ' Attaching the lookup means the column holds the id while the user sees the status
            ' description.
            .ColumnEdit = drpSysPrjStatus
        End With

        With gvwPrjStatus
            AddHandler .KeyDown, AddressOf devGridDeleteKey
            ' After each committed row edit or deletion, UpdateData saves the whole table.
            AddHandler .RowUpdated, Sub() UpdateData()
            AddHandler .RowDeleted, Sub() UpdateData()


        End With


    End Sub
    Private Sub UpdateData()
        Try
            ' When UpdateDatatable returns False, pending changes are discarded so the grid
            ' matches the database again. An exception also rejects the changes and shows the
            ' message.
            If Not UpdateDatatable((DropDowns.DT_PrjStPh), DropDowns.TA_PrjStPh, "") Then DropDowns.DT_PrjStPh.RejectChanges()

        Catch ex As Exception

            DropDowns.DT_PrjStPh.RejectChanges()
            XtraMessageBox.Show("Could not save the status changes, for example because projects are assigned to it." & vbCrLf & ex.Message, "Delete Status")
        End Try


    End Sub

    Private Sub gvwPrjStatus_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles gvwPrjStatus.ValidateRow
        If gvwPrjStatus.IsNewItemRow(e.RowHandle) Then
            ' Only the new-item row receives a key, from GetMaxValue on prjstph with 10000 passed
            ' in, so existing keys are never overwritten.
            e.Row("PrjStPhId") = MySqlConnections.GetMaxValue("prjstph", "PrjStPhId", 10000)

        End If
    End Sub

    Private Sub gvwPrjStatus_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvwPrjStatus.CellValueChanged
        Dim view = CType(grcPrjStatus.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim oldValue = view.ActiveEditor.OldEditValue

    End Sub

    Private Sub gvwPrjStatus_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles gvwPrjStatus.CellValueChanging
        Dim view = CType(grcPrjStatus.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim oldValue = view.ActiveEditor.OldEditValue
    End Sub

    Private Sub gvwPrjStatus_RowDeleted(sender As Object, e As RowDeletedEventArgs) Handles gvwPrjStatus.RowDeleted
    End Sub

    Private Sub gvwPrjStatus_RowDeleting(sender As Object, e As RowDeletingEventArgs) Handles gvwPrjStatus.RowDeleting
        ' Saves pending changes before the row is removed; the RowDeleted handler attached in Load
        ' then saves the deletion itself.
        UpdateData()


    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        ' Deleting through the view raises RowDeleting and RowDeleted, which trigger the saves.
        gvwPrjStatus.DeleteSelectedRows()
    End Sub
End Class
