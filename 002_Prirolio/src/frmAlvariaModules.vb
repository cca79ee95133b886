' Loads every seimod row into dtAlvariaModules when the form opens, then picks the grid's source
' by formType. In "Dialog" mode the grid shows a copy with an extra Boolean Selected column that
' drives checkbox row selection, and the row filter hides modules already paired with diaUserId in
' dtDiaUserPerm. Otherwise the grid shows dtDefScopes. formType, diaUserId and dtDiaUserPerm must
' be set before the form loads.
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports CaltaBex
''' <summary>
''' Dialog for Selecting Modules
''' </summary>
Public Class frmAlvariaModules
    Public formType As String = ""
    Private dcSelected As DataColumn
    Public dtImport As DataTable
    Public diaUserId As Integer
    Public dtDiaUserPerm As DataTable

    Public dtAlvariaModules As New DataTable
    Public taAlvariaModules As New MySqlDataAdapter

    Private Sub frmAlvariaModules_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadData(DS_CompanyData, dtAlvariaModules, taAlvariaModules, "SELECT * FROM seimod", "seimod", True)
        Select Case formType
            ' Sub-types
            Case "Dialog"
                ' Basics
                Dim grControl = grcAlvariaModules
                Dim grView = dgvAlvariaModules
                ' Copy so the added column stays out of dtAlvariaModules.
                dtImport = dtAlvariaModules.Copy()
                pgrDialog.Visible = True
                dcSelected = New DataColumn("Selected", System.Type.GetType("System.Boolean"))
                dcSelected.DefaultValue = False
                ' With a False default and no nulls, the checkbox field is always two-state.
                dcSelected.AllowDBNull = False
                dtImport.Columns.Add(dcSelected)
                grControl.DataSource = dtImport

                With grView.OptionsSelection
                    ' Ticking a row's checkbox writes True into that row's Selected value in
                    ' dtImport.
                    .MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
                    .CheckBoxSelectorField = "Selected"
                End With
            Case Else
                ' Other form types show dtDefScopes, with no Selected column.
                grcAlvariaModules.DataSource = modPrirolio.dtDefScopes
        End Select


    End Sub
    Private Sub dgvAlvariaModules_RowUpdated(sender As Object, e As Views.Base.RowObjectEventArgs) Handles dgvAlvariaModules.RowUpdated

    End Sub

    Private Sub btnOk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOk.ItemClick
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Private Sub btnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Dispose()
    End Sub

    Private Sub dgvAlvariaModules_CustomRowFilter(sender As Object, e As Views.Base.RowFilterEventArgs) Handles dgvAlvariaModules.CustomRowFilter
        Select Case formType
            Case "Dialog"
                ' Find needs dtDiaUserPerm's primary key to be module id then user id, in that
                ' order. For example, if module 5 with user 12 is found, that row is hidden. With
                ' no match the row stays visible.
                If IsNothing(dtDiaUserPerm.Rows.Find({dgvAlvariaModules.GetListSourceRowCellValue(e.ListSourceRow, colAlvariaModId), diaUserId})) Then
                    Exit Sub
                End If
                e.Visible = False
                e.Handled = True
        End Select
    End Sub
End Class
