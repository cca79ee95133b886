' Lists requests for quotes (rfqma) in a ribbon form and, under each one, its contact rows
' (rfqmacn) and the quotes received, picking its queries by formType and RfqType, which the caller
' sets before the form loads. Load builds the master and contact queries for the chosen mode,
' binds the select parameters, attaches grid editors and handlers, and then SetupQuotes links the
' tables through DataSet relations and prepares the quote adapter for the request kind. Expanding
' a master row reloads that request's contacts and quotes, clicking a status link in the nav bar
' refills the master list, and row edits are saved through the contact adapter. Ribbon buttons
' change statuses, upload and view quotes, open the project cost model and start new requests.
Imports System.Reflection.PropertyInfo
Imports System.Net.Mail
Imports DevExpress.XtraWizard
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler
Imports MySqlConnector
Imports CaltaBex.WebClientPlus
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.DashboardCommon
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.DataAccess.Native.Excel.MsoParser.Msogrcq
Imports DevExpress.Data
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Data.Common
Imports System.Windows.Forms
Imports MailKit.Net.Smtp
Imports MailKit.Security
Imports MimeKit
Imports MimeKit.Utils
Imports MailKit
Imports DevExpress.Office.Utils
Imports DevExpress.XtraDialogs.Constants
Imports CaltaBex


Public Class frmRfq

    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    Dim dsRfq As New DataSet
    Dim dtRfqMa As New DataTable
    Dim taRfqMa As New MySqlDataAdapter
    Dim dtRfqCn As New DataTable
    Dim taRfqCn As New MySqlDataAdapter
    Dim sqlRfqMa As String
    Dim sqlRfqCn As String = "SELECT * FROM rfqmacn"
    ''' <summary>
    ''' Chooses the quote table: "Resource" uses qtema_res, "Pay-Cost" uses qtema_pay, and any other
    ''' value loads no quotes.
    ''' </summary>
    Public RfqType As String
    ''' <summary>
    ''' The default "%" with the LIKE filter matches every non-null status, and the query's IS NULL
    ''' branch adds rows with no status, so the Operations list starts unfiltered.
    ''' </summary>
    Public curStatusId As String = "%"
    Public parStatusRfq As New MySqlParameter
    Public dtQtema As New DataTable
    Public taQtema As New MySqlDataAdapter
    Public dtQtemapay As New DataTable
    Public taQtemapay As New MySqlDataAdapter
    ''' <summary>
    ''' One parameter shared by whichever quote adapter SetupQuotes prepares, so setting its value
    ''' on row expansion retargets that quote query.
    ''' </summary>
    Dim parRfq As New MySqlParameter
    Dim parRfqCn As New MySqlParameter
    ''' <summary>
    ''' Read only in Load: "Dialog" and "Project" filter by PrjId, "Operations" filters by status;
    ''' any other value builds no master or contact query.
    ''' </summary>
    Public formType As String
    Public PrjId
    Public clsCostModel As ClsPrjCmo


    Private Sub frmRfq_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Select Case formType
            Case "Dialog"
                ' CInt turns the untyped PrjId into an integer before it is joined into the SQL
                ' text, and it throws if the value is not numeric.
                sqlRfqMa = "SELECT * FROM rfqma WHERE RfqEntityId IN (1,2) AND PrjMaId=" & CInt(PrjId)
                sqlRfqCn = "SELECT * FROM rfqmacn WHERE RfqMaId=@Rfq"

                LoadData(dsRfq, dtRfqMa, taRfqMa, sqlRfqMa, "rfqma", True)
                LoadData(dsRfq, dtRfqCn, taRfqCn, sqlRfqCn, "rfqmacn", True)

                pnlDialog.Visible = True
                pgrDialog.Visible = True

            Case "Operations"
                sqlRfqMa = "SELECT * FROM rfqma WHERE  (RfqMaStatus LIKE @StatusId OR RfqMaStatus IS NULL)"
                sqlRfqCn = "SELECT * FROM rfqmacn WHERE RfqMaId=@Rfq"

                SetupPrjDropDown()

                LoadData(dsRfq, dtRfqMa, taRfqMa, sqlRfqMa, "rfqma", False)
                LoadData(dsRfq, dtRfqCn, taRfqCn, sqlRfqCn, "rfqmacn", False)

                ' The @StatusId parameter is added only in Operations mode, because only this
                ' query refers to it, and it must be on the select command before the fill that
                ' follows.
                With parStatusRfq
                    .Direction = ParameterDirection.Input
                    .ParameterName = "@StatusId"
                    .MySqlDbType = MySqlDbType.VarChar
                    .Value = curStatusId
                End With

                taRfqMa.SelectCommand.Parameters.Add(parStatusRfq)
                FillDatatable(dtRfqMa, taRfqMa, False)

            Case "Project"
                sqlRfqMa = "SELECT * FROM rfqma WHERE PrjMaId=" & CInt(PrjId)
                sqlRfqCn = "SELECT * FROM rfqmacn WHERE RfqMaId=@Rfq"

                LoadData(dsRfq, dtRfqMa, taRfqMa, sqlRfqMa, "rfqma", True)
                LoadData(dsRfq, dtRfqCn, taRfqCn, sqlRfqCn, "rfqmacn", True)
        End Select

        ' This runs after the Select Case so it depends on LoadData having created taRfqCn's
        ' select command; the value 0 is replaced with the real master id when a row is expanded.
        ParSetup(parRfqCn, "@Rfq", MySqlDbType.Int32, 0)
        taRfqCn.SelectCommand.Parameters.Add(parRfqCn)

        grcRfqMa.DataSource = dtRfqMa

        ' Fills the status lookup table once; it feeds the nav bar links, the grid status editor
        ' and the status-update dialog. NavLinkClick later reads a clicked link's Tag as the
        ' status id.
        SetupEntity(12, dtRfqCnStatus, taRfqCnStatus, rilRfqStatus, "")
        SetupNavBar(nbcStatus, dtRfqCnStatus, "EntityItemId", "EntityItemDesc", curStatusId)

        AddHandler nbcStatus.LinkClicked, AddressOf NavLinkClick
        AddHandler dgvRfqMa.RowUpdated, AddressOf UpdateRfq

        ' These repository editors make the grid show lookup text in place of raw ids in the
        ' contact, status, project and type columns.
        colAddCoCnId_RfqCn.ColumnEdit = gluAddCoFnLn
        colRfqMaCnStatus.ColumnEdit = rilRfqStatus
        colPrjMaId_RfqCn.ColumnEdit = rilPrj
        colRfqEntityId.ColumnEdit = rilRfqType

        ' Called last, because the relations it creates need both dtRfqMa and dtRfqCn already in
        ' dsRfq.
        SetupQuotes()

    End Sub

    Private Sub SetupQuotes()

        ' The last argument True creates constraints, so every contact row needs a matching
        ' RfqMaId in dtRfqMa and the master ids must be unique.
        Dim rel As New DataRelation("rfqma_rfqcn", dtRfqMa.Columns("RfqMaId"), dtRfqCn.Columns("RfqMaId"), True)
        dsRfq.Relations.Add(rel)

        ParSetup(parRfq, "@Rfq", MySqlDbType.Int32, 0)

        Select Case RfqType

            Case "Resource"

                Dim sqlSelQteMaCn As String = "SELECT * FROM qtema_res WHERE RfqCnId IN (SELECT RfqMaCnId FROM rfqmacn WHERE RfqMaId=@Rfq)"

                LoadData(dsRfq, dtQtema, taQtema, sqlSelQteMaCn, "qtema", False)

                ' Links each quote to its contact row through RfqCnId, so quote rows can only be
                ' filled while their parent contact rows are present.
                Dim rel2 As New DataRelation("rfqmacn_qtema", dtRfqCn.Columns("RfqMaCnId"), dtQtema.Columns("RfqCnId"), True)
                dsRfq.Relations.Add(rel2)

                taQtema.SelectCommand.Parameters.Add(parRfq)

            Case "Pay-Cost"

                Dim sqlSelQtePayMa As String = "SELECT * FROM qtema_pay WHERE RfqCnId IN (SELECT RfqMaCnId FROM rfqmacn WHERE RfqMaId=@Rfq)"

                LoadData(dsRfq, dtQtemapay, taQtemapay, sqlSelQtePayMa, "qtemapay", False)

                Dim rel2 As New DataRelation("rfqmacn_qtemapaycos", dtRfqCn.Columns("RfqMaCnId"), dtQtemapay.Columns("RfqCnId"), True)
                dsRfq.Relations.Add(rel2)

                taQtemapay.SelectCommand.Parameters.Add(parRfq)

        End Select

    End Sub

    ''' <summary>
    ''' The child tables are cleared before dtRfqMa, so no contact or quote row still points at a
    ''' master row when the master table is emptied. The master query is then refilled with the new
    ''' status value.
    ''' </summary>
    Private Sub NavLinkClick()

        curStatusId = nbcStatus.SelectedLink.Item.Tag
        parStatusRfq.Value = curStatusId
        dtQtema.Clear() : dtQtemapay.Clear() : dtRfqCn.Clear()

        Select Case RfqType

            Case "Resource"
                dtQtema.Clear() : dtRfqCn.Clear() : dtRfqMa.Clear()

            Case "Pay-Cost"
                dtQtemapay.Clear() : dtRfqCn.Clear() : dtRfqMa.Clear()

        End Select

        FillDatatable(dtRfqMa, taRfqMa, False)

    End Sub

    ''' <summary>
    ''' Runs on every master grid row update and also after a bulk status change, writing pending
    ''' changes in dtRfqCn through its adapter.
    ''' </summary>
    Private Sub UpdateRfq()
        UpdateDatatable(dtRfqCn, taRfqCn, "")
    End Sub

    Private Sub btnUpdateStatus_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateStatus.ItemClick
        Dim newStatus As Integer
        ' Exit Sub inside the Using block still disposes the dialog, and on Cancel no row is
        ' changed.
        Using frm As New diaStatusUpdate
        With frm
            With .gluStatus.Properties
                .DataSource = dtRfqCnStatus
                .ValueMember = "EntityItemId"
                .DisplayMember = "EntityItemDesc"
            End With

            DefaultGridItemLookup(.gluStatus, False)

            With .gluStatus.Properties.View
                With .Columns("EntityItemDesc")
                    .Caption = "Status"
                    .Visible = True
                End With
            End With

            If .ShowDialog() = DialogResult.Cancel Then Exit Sub

            newStatus = .newStatus
        End With
        End Using

        ' All selected rows get the same status in memory, and they are saved together by the
        ' single UpdateRfq call afterwards.
        For Each selRow In dgvRfqMa.GetSelectedRows
            Dim dr As DataRow = dgvRfqMa.GetDataRow(selRow)
            dr.Item("RfqMaCnStatus") = newStatus
        Next

        UpdateRfq()


    End Sub

    Private Sub btnUploadQuote_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUploadQuote.ItemClick

        Dim dr As DataRow = dgvRfqMa.GetFocusedDataRow
        UploadQuote(dr, dtRfqCn, taRfqCn)

    End Sub

    Private Sub dgvRfqCn_DragObjectDrop(sender As Object, e As DragObjectDropEventArgs) Handles dgvRfqMa.DragObjectDrop

    End Sub

    Private Sub btnViewQuote_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnViewQuote.ItemClick
        Dim dr As DataRow = dgvRfqMa.GetFocusedDataRow
        ViewQuote(dr)
    End Sub

    Private Sub btnOpenProject_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOpenProject.ItemClick

        ' The check runs on whichever view has focus, but the project id is always read from the
        ' focused row of the master view.
        Dim dgv As GridView = grcRfqMa.FocusedView
        If ValidateGridRow(dgv, e.Item.Caption, True) Then
            Dim curPrjMaId As Integer = dgvRfqMa.GetFocusedRowCellValue(colPrjMaId_RfqCn)
            OpenCostModel(curPrjMaId, 0, 0)
        End If

    End Sub

    ''' <summary>
    ''' Loads children only for the focused master: both parameters get its RfqMaId, the old detail
    ''' rows are cleared, and contacts are filled before quotes so the quotes' parent rows already
    ''' exist for the constraint. For example, expanding request 10005 leaves only request 10005's
    ''' contacts and quotes in memory.
    ''' </summary>
    Private Sub dgvRfqCn_MasterRowExpanded(sender As Object, e As CustomMasterRowEventArgs) Handles dgvRfqMa.MasterRowExpanded

        Dim curMaId As Integer = dgvRfqMa.GetFocusedRowCellValue(colRfqMaId)
        parRfq.Value = curMaId
        parRfqCn.Value = curMaId
        Select Case RfqType
            Case "Resource"
                dtQtema.Clear() : dtRfqCn.Clear()
                FillDatatable(dtRfqCn, taRfqCn, False)
                FillDatatable(dtQtema, taQtema, False)
            Case "Pay-Cost"
                dtQtemapay.Clear() : dtRfqCn.Clear()
                FillDatatable(dtRfqCn, taRfqCn, False)
                FillDatatable(dtQtemapay, taQtemapay, False)
        End Select

    End Sub

    Private Sub btnShowCheckBoxes_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnShowCheckBoxes.ItemClick
        colRfqMaCnBid.Visible = True
        colRfqMaCnRfqSent.Visible = True
        colRfqMaCnQte.Visible = True

    End Sub
    Private Sub sbnOkay_Click(sender As Object, e As EventArgs) Handles sbnOkay.Click
        CloseFormOkay()
    End Sub

    Private Sub CloseFormOkay()
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the Cancel result before disposing, so a caller using ShowDialog still receives Cancel.
    ''' </summary>
    Private Sub CancelForm()
        Me.DialogResult = DialogResult.Cancel
        Me.Dispose()
    End Sub

    Private Sub btnOK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOK.ItemClick
        CloseFormOkay()
    End Sub

    Private Sub sbnCancel_Click(sender As Object, e As EventArgs) Handles sbnCancel.Click
        CancelForm()
    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancel.ItemClick
        CancelForm()
    End Sub

    Private Sub grcRfqMa_Click(sender As Object, e As EventArgs) Handles grcRfqMa.Click

    End Sub

    ''' <summary>
    ''' The clicked item's Tag supplies the entity id and its Caption the level passed to CreateRfq,
    ''' so each ribbon item defines the kind of request it starts; clsCostModel must be set before
    ''' the click.
    ''' </summary>
    Private Sub btnNewPayCostSubRfq_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNewPayCostSubRfq.ItemClick

        Dim curId As Integer = GetMaxValue("rfqma", "RfqMaId", 10000)
        Dim RfqEntityId As Integer = e.Item.Tag
        Dim RfqLevel As String = e.Item.Caption
        clsCostModel.CreateRfq(curId, RfqEntityId, RfqLevel, "Quotes")

    End Sub

    ''' <summary>
    ''' Does the same work as btnNewPayCostSubRfq, with the request kind taken from this item's Tag
    ''' and Caption.
    ''' </summary>
    Private Sub NewPayCostMatRfq_ItemClick(sender As Object, e As ItemClickEventArgs) Handles NewPayCostMatRfq.ItemClick

        Dim curId As Integer = GetMaxValue("rfqma", "RfqMaId", 10000)
        Dim RfqEntityId As Integer = e.Item.Tag
        Dim RfqLevel As String = e.Item.Caption
        clsCostModel.CreateRfq(curId, RfqEntityId, RfqLevel, "Quotes")

    End Sub

End Class
