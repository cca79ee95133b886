' Lists invoice rows from the arima table in a grid, filtered by a status chosen in a navigation
' bar. On Load, FormType picks the data source: Operations reuses the shared invoice table and
' adapter, and Project builds local ones limited to projectId. Every refill writes the @StatusId
' value held in parInvStatusLocal and then calls FillDatatable. Grid edits, deletions and the
' Reject button save through UpdateInvoices with the same adapter. projectId must be set before
' the control loads, because the query is built in Load.
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Prirolio.modBilling
Imports CaltaBex.modPrirolio
Imports System.Windows.Forms
Imports MySqlConnector

Public Class xucInvoices

    Public prjInvoices As Integer = 0
    Public projectId As Integer = 0 'used when this user control is in a tab of the project form
    ''' <summary>
    ''' Chooses how the row-click and button handlers act; only the value 1 has any behaviour.
    ''' </summary>
    Public gridType As Integer = 1
    ''' <summary>
    ''' In Project mode these hold the control's own data; in Operations mode the table and adapter
    ''' are replaced with the shared ones during Load.
    ''' </summary>
    Public dsInvoicesLocal As New DataSet
    Public dtInvoicesLocal As New DataTable
    Public taInvoicesLocal As New MySqlDataAdapter
    Dim parInvStatusLocal As New MySqlParameter
    Public drPrj As DataRow
    Public FormType As String

    Public Sub New(ByVal NewFormType As String)

        InitializeComponent()
        FormType = NewFormType
    End Sub
    Private Sub xucInvoices_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' FormType comes from the constructor, so the mode is fixed for the life of the control.
        Select Case FormType
            Case "Operations"
                Dim txtSelect As String = "SELECT * FROM arima WHERE AriMaStatus LIKE @StatusId"
                SetupInvoices(dsInvoices, dtInvoices, taInvoices, txtSelect, parInvStatusLocal)
                dtInvoicesLocal = dtInvoices
                taInvoicesLocal = taInvoices
                ' A list opened again finds them loaded: its status links set the adapter's own parameter.
                parInvStatusLocal = taInvoices.SelectCommand.Parameters("@StatusId")
            Case "Project"

                ' projectId is built into the text, so with projectId 12 the query reads "WHERE
                ' arima.PrjMaId=12 AND AriMaStatus LIKE @StatusId".
                Dim txtSel2 As String = "SELECT * FROM arima WHERE arima.PrjMaId=" & projectId & " AND  AriMaStatus LIKE @StatusId"
                SetupInvoices(dsInvoicesLocal, dtInvoicesLocal, taInvoicesLocal, txtSel2, parInvStatusLocal)
                ' Rows added in the grid get this project's id without the user entering it.
                dtInvoicesLocal.Columns("PrjMaId").DefaultValue = projectId

        End Select


        grcInvoices.DataSource = dtInvoicesLocal
        SetupNavBar()

        ' Lookup editors from DropDowns show descriptions in these columns while the stored values
        ' stay ids.
        colAriMaStatus.ColumnEdit = DropDowns.rilInvSt
        colPrjMaId.ColumnEdit = DropDowns.rilPrj
        colAriMaSubTo.ColumnEdit = DropDowns.rilAddFnLnCo
        colAriMaSubBy.ColumnEdit = DropDowns.rilEmployees


        ' Any row edit or deletion in the grid is written to the database at once through
        ' UpdateInvoices.
        With dgvInvoices
            AddHandler .RowUpdated, AddressOf UpdateInvoices
            AddHandler .RowDeleted, AddressOf UpdateInvoices
            AddHandler .KeyDown, AddressOf modGridView.devGridDeleteKey
        End With
    End Sub

    Private Sub SetupNavBar()


        nbcInvoices.LinkSelectionMode = LinkSelectionModeType.OneInGroup
        Dim Group1 As NavBarGroup = nbcInvoices.Groups.Add
        Group1.Caption = "Status"
        Group1.Expanded = True
        Dim navStatus0 As New NavBarItem
        ' With LIKE, "%" matches every status, so this link lists all invoices (in Project mode,
        ' still only this project's).
        navStatus0.Tag = "%"
        navStatus0.Caption = "All Invoices"

        Group1.ItemLinks.Add(navStatus0)
        For Each drInSt In DropDowns.DT_InvSt.Rows

            Dim navStatus As New NavBarItem
            navStatus.Tag = drInSt("AriMaStatusId")
            navStatus.Caption = drInSt("AriMaStatusDe")
            Group1.ItemLinks.Add(navStatus)
        Next


        ' Starts on the link whose tag equals "1"; if no status has that id, no link is selected.
        For Each NavBarLink As NavBarItemLink In Group1.ItemLinks
            If NavBarLink.Item.Tag = "1" Then
                nbcInvoices.SelectedLink = NavBarLink
                Exit For
            End If
        Next

    End Sub


    Private Sub UpdateInvoices()
        UpdateDatatable(dtInvoicesLocal, taInvoicesLocal, "")
    End Sub

    Public Sub FillInvoices(StatusId As Integer)
        dtInvoicesLocal.Clear()
        ' Unlike the link-click path, this clears the table before refilling.
        parInvStatusLocal.Value = StatusId
        FillDatatable(dtInvoicesLocal, taInvoicesLocal, False)

    End Sub

    Private Sub nbcInvoices_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles nbcInvoices.LinkClicked
        ' The tag is the status id, or "%" for All Invoices, and it becomes the LIKE pattern for
        ' the refill.
        Dim navStatus As String = e.Link.Item.Tag
        parInvStatusLocal.Value = navStatus
        FillDatatable(dtInvoicesLocal, taInvoicesLocal, True)
    End Sub

    Private Sub dgvInvoices_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles dgvInvoices.RowClick
        Dim InvoiceId As Integer
        Select Case gridType
            Case 1
                ' Only a double click opens an invoice.
                If e.Clicks = 2 Then
                    Dim TmpHitInfo As GridHitInfo = dgvInvoices.CalcHitInfo(grcInvoices.PointToClient(Cursor.Position))
                    ' Group rows have no data row behind them, so a double click on one is
                    ' ignored.
                    If TmpHitInfo.InGroupRow Then
                        Exit Sub
                    End If
                    Dim drInvoice As DataRow = dgvInvoices.GetFocusedDataRow()
                    InvoiceId = drInvoice("AriMaId")
                    OpenInvoice(InvoiceId, 0)
                End If
            Case 2


        End Select

    End Sub

    Private Sub btnNewInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNewInvoice.ItemClick
        NewInvoice(projectId)
        ' Refills with the current status filter so the new invoice can appear in the grid.
        FillDatatable(dtInvoicesLocal, taInvoicesLocal, True)

    End Sub

    Private Sub btnOpenInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenInvoice.ItemClick
        Dim InvoiceId As Integer
        Select Case gridType
            Case 1
                Dim dr As DataRow = dgvInvoices.GetFocusedDataRow()
                ' Without a focused row there is no invoice id to open, so the user is told
                ' instead.
                If IsNothing(dr) Then
                    MessageBox.Show("No Invoice is selected. ", "Open Invoice", MessageBoxButtons.OK)
                Else
                    InvoiceId = dr("AriMaId")
                    OpenInvoice(InvoiceId, 0)
                End If

            Case 2


        End Select


    End Sub

  Private Sub btnReject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReject.ItemClick
        Dim InvoiceId As Integer
        Select Case gridType
            Case 1
                Dim dr As DataRow = dgvInvoices.GetFocusedDataRow()
                If IsNothing(dr) Then
                    Exit Sub
                End If
                InvoiceId = dr("AriMaId")
                ' Sets status value 6 on the focused row and saves it at once, without waiting for
                ' the grid's row-updated event.
                dr(colAriMaStatus.FieldName) = 6
                UpdateInvoices()

            Case 2

        End Select

    End Sub

  Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
    ' Deletion goes ahead only when the focused row's status is 1; for any other status the button
    ' does nothing.
    If dgvInvoices.GetFocusedRowCellValue(colAriMaStatus) = 1 Then
      dgvInvoices.DeleteSelectedRows()
    End If


  End Sub

    Private Sub dgvInvoices_RowDeleted(sender As Object, e As RowDeletedEventArgs) Handles dgvInvoices.RowDeleted
    ' Sends the deletion to the database through the shared adapter.
    UpdateInvoices()

  End Sub

End Class
