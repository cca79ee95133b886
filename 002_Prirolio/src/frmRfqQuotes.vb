' Lists RFQ records from rfqmacn in a master grid and shows their quotes as detail rows, taken
' from qtema_res or qtema_pay depending on RfqType. Load picks the master query by formType: a
' project filter for "Dialog", a status filter for "Operations", otherwise the unfiltered default.
' It then binds parameters, fills the table and wires up the lookups and handlers. SetupQuotes
' adds the quote table and a DataRelation to the same dataset. Quotes load only when a master row
' is expanded, through the shared parRfq value. Grid edits and bulk status changes are posted
' through UpdateRfq.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports MySqlConnector
Imports CaltaBex


Public Class frmRfqQuotes

    ' Define Datasets, Datatables and Adapters
    Dim dsRfqCn As New DataSet                                                  ' Create the dataset
    Dim dtRfqCn As New DataTable                                                ' Create the datatable
    Dim taRfqCn As New MySqlDataAdapter                                         ' Create the table adapter
    Dim sqlRfqCn As String = "SELECT * FROM rfqmacn"                            ' SQL Statement

    ' Set Default Status
    Public curStatusId As String = "%"
    ''' <summary>
    ''' The same parameter object stays on the select command, and NavLinkClick changes only its
    ''' Value before refilling.
    ''' </summary>
    Public parStatus As New MySqlConnector.MySqlParameter

    Dim dtQtema As New DataTable                                                ' Create the datatable
    Dim taQtema As New MySqlDataAdapter                                         ' Create the table adapter
    Dim dtQtemapay As New DataTable                                             ' Create the datatable
    Dim taQtemapay As New MySqlDataAdapter                                      ' Create the table adapter

    ''' <summary>
    ''' Shared by whichever quote adapter SetupQuotes configures, and MasterRowExpanded sets its
    ''' value before each child fill.
    ''' </summary>
    Dim parRfq As New MySqlParameter
    Public RfqType As String

    Public formType As String
    ''' <summary>
    ''' Only used when formType is "Dialog".
    ''' </summary>
    Public PrjId

    Private Sub frmRfq_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load Rfq Data
        Select Case formType
            Case "Dialog"
                sqlRfqCn = "SELECT * FROM rfqmacn WHERE PrjMaId=@PrjId"
            Case "Operations"
                ' The IS NULL branch keeps rows with no status at all, which a LIKE pattern alone
                ' would never match.
                sqlRfqCn = "SELECT * FROM rfqmacn WHERE (RfqMaCnStatus LIKE @StatusId OR RfqMaCnStatus IS NULL)"
            Case "Project"

        End Select
        ' The parameters below are attached to taRfqCn.SelectCommand after this call, so that
        ' command must exist by then.
        devart_mysql.LoadData(dsRfqCn, dtRfqCn, taRfqCn, sqlRfqCn, "rfqmacn", False)

        DropDowns.SetupPrjDropDown()
        parStatus.Direction = ParameterDirection.Input
        parStatus.ParameterName = "@StatusId"
        parStatus.MySqlDbType = MySqlDbType.VarString
        parStatus.Value = curStatusId
        ' Added for every formType, including those whose SQL has no @StatusId.
        taRfqCn.SelectCommand.Parameters.Add(parStatus)
        ' Only the Dialog query references @PrjId.
        If formType = "Dialog" Then taRfqCn.SelectCommand.Parameters.AddWithValue("@PrjId", PrjId)
        modPrirolio.FillDatatable(dtRfqCn, taRfqCn, True)
        grcRfqCn.DataSource = dtRfqCn


        modPrirolio.SetupEntity(12, DropDowns.dtRfqCnStatus, DropDowns.taRfqCnStatus, DropDowns.rilRfqStatus, "")
        modDevGrid.SetupNavBar(nbcStatus, DropDowns.dtRfqCnStatus, "EntityItemId", "EntityItemDesc", curStatusId)
        AddHandler nbcStatus.LinkClicked, AddressOf NavLinkClick

        AddHandler dgvRfqCn.RowUpdated, AddressOf UpdateRfq

        colAddCoCnId_RfqCn.ColumnEdit = DropDowns.gluAddCoFnLn
        colRfqMaCnStatus.ColumnEdit = DropDowns.rilRfqStatus
        colPrjMaId_RfqCn.ColumnEdit = DropDowns.rilPrj
        SetupQuotes()
    End Sub
    Private Sub SetupQuotes()
        ' Any other RfqType adds no relation or quote adapter, so the grid gets no detail level.
        Select Case RfqType

            Case "Resource"
                Dim sqlQuote As String = "SELECT * FROM qtema_res WHERE RfqCnId=@Rfq"
                devart_mysql.LoadData(dsRfqCn, dtQtema, taQtema, sqlQuote, "qtema", False)
                ' With constraints enabled, each quote's RfqCnId must match a loaded RfqMaCnId.
                ' The child fill is limited to the expanded RFQ's id, so that parent is present.
                Dim rel As New DataRelation("rfqmacn_qtema", dtRfqCn.Columns("RfqMaCnId"), dtQtema.Columns("RfqCnId"), True)
                dsRfqCn.Relations.Add(rel)

                ' Starts at 0 and is replaced by the real RFQ id when a row is expanded.
                ParSetup(parRfq, "@Rfq", MySqlDbType.Int32, 0)
                taQtema.SelectCommand.Parameters.Add(parRfq)

            Case "Pay-Cost"
                Dim sqlQuote As String = "SELECT * FROM qtema_pay WHERE RfqCnId=@Rfq"
                devart_mysql.LoadData(dsRfqCn, dtQtemapay, taQtemapay, sqlQuote, "qtemapay", False)
                Dim rel As New DataRelation("rfqmacn_qtemacos", dtRfqCn.Columns("RfqMaCnId"), dtQtemapay.Columns("RfqCnId"), True)
                dsRfqCn.Relations.Add(rel)

                ParSetup(parRfq, "@Rfq", MySqlDbType.Int32, 0)
                taQtemapay.SelectCommand.Parameters.Add(parRfq)

        End Select
    End Sub

    Private Sub btnOpenCostModel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenCostModel.ItemClick
        Dim dgv As GridView = grcRfqCn.FocusedView
        ' Validation runs on the focused view, which may be a detail view, but the project id is
        ' always read from the master view's focused row.
        If ValidateGridRow(dgv, e.Item.Caption, True) = True Then
            Dim PrjId As Integer = dgvRfqCn.GetFocusedRowCellValue(colPrjMaId_RfqCn)
            OpenCostModel(PrjId, 0, 0)
        End If
    End Sub

    Private Sub btnUpdateStatus_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateStatus.ItemClick
        ' Select new status
        Dim diaUpdateStatus As New diaStatusUpdate With {
            .ShowInTaskbar = False
        }

        With diaUpdateStatus.gluStatus.Properties
            .DataSource = DropDowns.dtRfqCnStatus
            .ValueMember = "EntityItemId"
            .DisplayMember = "EntityItemDesc"
        End With

        With diaUpdateStatus
            DefaultGridItemLookup(.gluStatus, False)
            With .gluStatus.Properties.View.Columns("EntityItemDesc")
                .Caption = "Status"
                .Visible = True
            End With
        End With
        Dim result As DialogResult = diaUpdateStatus.ShowDialog()
        ' newStatus is read before Dispose so the chosen value survives the dialog being released.
        Dim status As Integer = diaUpdateStatus.newStatus
        diaUpdateStatus.Dispose()
        ' Cancel leaves every row untouched and posts nothing.
        If result = DialogResult.Cancel Then Exit Sub

        ' Cycle through selected rows and update status
        For Each row As Integer In dgvRfqCn.GetSelectedRows
            ' GetSelectedRows yields grid row handles, so each one is mapped back to its DataRow
            ' before editing.
            Dim drRfqCn As DataRow = dgvRfqCn.GetDataRow(row)
            drRfqCn.Item("RfqMaCnStatus") = status
        Next

        ' Post to database
        UpdateRfq()

    End Sub

    Private Sub btnUploadQuote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUploadQuote.ItemClick
        Dim drowRfq As DataRow = dgvRfqCn.GetFocusedDataRow
        CostModel.UploadQuote(drowRfq, dtRfqCn, taRfqCn)
    End Sub



    Private Sub NavLinkClick()
        Select Case RfqType

            Case "Resource"
                ' Quotes are cleared before the master refill so no quote rows stay attached to
                ' RFQs the new filter drops.
                dtQtema.Clear()
            Case "Pay-Cost"
                dtQtemapay.Clear()

        End Select

        ' The status id comes from the Tag of the clicked link's NavElement.
        curStatusId = CType(nbcStatus.SelectedLink.Item, NavElement).Tag
        parStatus.Value = curStatusId

        modPrirolio.FillDatatable(dtRfqCn, taRfqCn, True)

    End Sub

    ''' <summary>
    ''' Runs both from the grid's RowUpdated event and after a bulk status change, posting every
    ''' pending change in dtRfqCn at once.
    ''' </summary>
    Private Sub UpdateRfq()

        modPrirolio.UpdateDatatable(dtRfqCn, taRfqCn, "")

    End Sub

    Private Sub dgvRfqCn_MasterRowExpanded(sender As Object, e As CustomMasterRowEventArgs) Handles dgvRfqCn.MasterRowExpanded
        ' The id comes from the focused master row. For example, expanding RFQ 42 sets parRfq to
        ' 42.
        Dim RfqId As Integer = dgvRfqCn.GetFocusedRowCellValue(colRfqMaCnId)
        parRfq.Value = RfqId

        Select Case RfqType

            Case "Resource"
                ' Clearing first means only the latest expanded RFQ's quotes are held: expanding 7
                ' and then 9 leaves just 9's rows.
                dtQtema.Clear()
                modPrirolio.FillDatatable(dtQtema, taQtema, False)

            Case "Pay-Cost"
                dtQtemapay.Clear()
                modPrirolio.FillDatatable(dtQtemapay, taQtemapay, False)
        End Select
    End Sub

    Private Sub btnShowCheckBoxes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowCheckboxes.ItemClick
        ' These three columns are shown here and nothing in this form hides them again.
        colRfqMaCnBid.Visible = True

        colRfqMaCnRfqSent.Visible = True
        colRfqMaCnQte.Visible = True
    End Sub
End Class
