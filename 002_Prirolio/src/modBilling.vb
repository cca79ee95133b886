' Drives the invoice side of billing: opening the invoice list tab, creating an invoice row for a
' project, opening one invoice as a document, and building the invoice report for preview, PDF
' export or email. New invoices flow from NewInvoice, which may prompt for a project, to
' CreateInvoice for the billing period, then InsertInvoice, which writes the arima row and returns
' its key, and finally OpenInvoice. Open documents are found again by their control Tag, so an
' invoice or list already open is activated instead of duplicated. The shared invoice table and
' adapter are loaded by SetupInvoices and written back by UpdateOperationsInvoices.
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports MySqlConnector
Imports CaltaBex
Imports CaltaBex.modPrirolio
Module modBilling
    Public dsInvoices As New DataSet
    Public dtInvoices As New DataTable
    Public taInvoices As New MySqlDataAdapter
    Public InvStatus As String = 1

    ''' <summary>
    ''' Floating documents are searched first, then tabbed ones; only if neither holds a control
    ''' tagged "xucInvoices" is a new list control created and docked.
    ''' </summary>
    Public Sub OpenInvoices()
        For Each doc As DevExpress.XtraBars.Docking2010.Views.BaseDocument In mainForm.tabbedView.FloatDocuments
            If doc.Control.Tag.ToString = "xucInvoices" Then
                mainForm.tabbedView.ActivateDocument(doc.Control)
                Exit Sub
            End If
        Next
        For Each doc As DevExpress.XtraBars.Docking2010.Views.BaseDocument In mainForm.tabbedView.Documents
            ' The Home document is skipped before its control's Tag is read, so the comparison
            ' below only ever runs on other documents.
            If doc.Tag = "Home" Then
                Continue For
            End If
            If doc.Control.Tag.ToString = "xucInvoices" Then
                mainForm.tabbedView.ActivateDocument(doc.Control)
                Exit Sub
            End If
        Next
        Dim userCnt As New xucInvoices("Operations")
        ' The control's Name becomes its Tag, which is the value the two search loops compare on
        ' later calls.
        userCnt.Tag = userCnt.Name
        userCnt.Show()
        Dim doc3 As DevExpress.XtraBars.Docking2010.Views.BaseDocument = mainForm.documentManager.View.AddDocument(userCnt, Nothing)
        doc3.Caption = "Invoices"
        With doc3.Properties
            .AllowFloat = DefaultBoolean.True
        End With
    End Sub

    ''' <summary>
    ''' A ProjectId of 0 means no project was supplied, so the user picks one from a project lookup
    ''' dialog before the invoice is created.
    ''' </summary>
    Public Sub NewInvoice(Optional ProjectId As Integer = 0)
        Dim invoiceId As Integer = 0
        Dim item As DataRow = Nothing

        Try
            If ProjectId = 0 Then
                StartWaitForm("Projects", "Loading...")
                Using dia As New diaUserControl()
                    Dim prjControl As New xucPrjInfo()
                    prjControl.Parent = dia.pnlMain
                    prjControl.Dock = DockStyle.Fill
                    prjControl.gridType = 3
                    prjControl.prjLookupStatus = 1
                    dia.ShowDialog()
                    ' Cancelling the lookup leaves without creating anything.
                    If dia.DialogResult = DialogResult.Cancel Then
                        ProjectId = 0
                        Exit Sub
                    End If

                    Dim dgv As GridView = prjControl.dgvProjects
                    ' If the focused row does not pass validation, ProjectId stays 0 and that
                    ' value goes on to the project lookup below.
                    If ValidateGridRow(dgv, "Select Valid Project", True) Then
                        ProjectId = dgv.GetFocusedRowCellValue(prjControl.colPrjMaId)
                    End If
                End Using
            End If

            item = GetProjectDataRow(ProjectId)
            If item Is Nothing Then
                XtraMessageBox.Show("Could not find the selected project.", "Create Invoice")
                Exit Sub
            End If

            Dim invDesc As String = GetPrjDesc(ProjectId, False)
            invoiceId = CreateInvoice(item, invDesc)

            ' CreateInvoice yields 0 for a cancelled date dialog, reversed dates or a failed
            ' insert, so any of those ends here.
            If invoiceId <= 0 Then
                XtraMessageBox.Show("Could not create invoice, check with administrator.", "Create Invoice")
                Exit Sub
            End If

            ' The project id is passed along so the opened invoice document knows its project
            ' without another lookup.
            OpenInvoice(invoiceId, ProjectId)

        Catch ex As Exception

            ' Exceptions from CreateInvoice, such as a row with no PrjMaId, and database errors
            ' end up here.
            XtraMessageBox.Show($"Could not create invoice.{Environment.NewLine}{ex.Message}", "Create Invoice")

        End Try

    End Sub

    ''' <summary>
    ''' Sets column defaults so rows added to the table through a grid start with a zero total,
    ''' today's date, status 1 and the current user.
    ''' </summary>
    Public Sub InvoiceDefaultValues(ByRef dt As DataTable)
        With dt
            .Columns("AriMaTot").DefaultValue = 0
            .Columns("AriMaDate").DefaultValue = Today
            Dim curDate As Date = Date.Now
            ' Builds the last day of the current month; in a February with 29 days, DaysInMonth
            ' returns 29 and the date becomes the 29th with no time part.
            Dim curMoEnd As New Date(curDate.Year, curDate.Month, Date.DaysInMonth(curDate.Year, curDate.Month))
            .Columns("AriMaDateThru").DefaultValue = curMoEnd
            .Columns("AriMaStatus").DefaultValue = 1
            .Columns("AriMaSubBy").DefaultValue = curUser
            .Columns("AriMaPrjChgPricePeriod").DefaultValue = 0
            SetDecimalDefaultValues(dt)
        End With
    End Sub

    ''' <summary>
    ''' Pushes pending changes in the shared dtInvoices through taInvoices, so both must already
    ''' have been loaded, for example by SetupInvoices.
    ''' </summary>
    Public Sub UpdateOperationsInvoices()
        UpdateDatatable(dtInvoices, taInvoices, "")
    End Sub

    ''' <summary>
    ''' The status and project drop-downs are refreshed on every call, but data is loaded only while
    ''' the table has no columns, so later calls keep the loaded rows and ignore changes to
    ''' InvStatus.
    ''' </summary>
    Public Sub SetupInvoices(ByVal ds As DataSet, ByRef dt As DataTable, ByRef ta As MySqlDataAdapter, ByVal sqlInv As String, ByVal parInvoiceStatus As MySqlParameter)
        SetupDropDownInvStatus()
        SetupPrjDropDown()
        If dt.Columns.Count = 0 Then
            ' The caller supplies the parameter object and the SQL, so sqlInv must reference
            ' @StatusId for the filter to apply.
            With parInvoiceStatus
                .ParameterName = "@StatusId"
                .MySqlDbType = MySqlDbType.VarChar
                .Value = InvStatus
            End With
            Using cn As New MySqlConnection(csPrirolio)
                cn.Open()
                Dim cmd As New MySqlCommand(sqlInv, cn)
                cmd.Parameters.Add(parInvoiceStatus)
                LoadDataTableCmdPar(dt, ta, cmd, True)
            End Using
            ' Defaults can only be set once the load has created the columns, hence this runs
            ' after LoadDataTableCmdPar.
            InvoiceDefaultValues(dt)
        End If
    End Sub

    ''' <summary>
    ''' Checks the project row, asks for the billing period, then hands off to InsertInvoice; any
    ''' path that stops without an insert returns 0, which callers treat as failure.
    ''' </summary>
    Public Function CreateInvoice(drPrj As DataRow, invDesc As String) As Integer
        If drPrj Is Nothing Then
            Throw New ArgumentNullException(NameOf(drPrj))
        End If

        If IsDBNull(drPrj("PrjMaId")) Then
            Throw New Exception("Project ID is missing.")
        End If

        Dim projectId As Integer = Convert.ToInt32(drPrj("PrjMaId"))

        Using dlg As New diaDateTime()
            ' The dialog is pre-filled from FirstDayOfLastMonth and LastDayOfLastMonth applied to
            ' today, and the user may change both.
            dlg.cacStart.DateTime = FirstDayOfLastMonth(Date.Today)
            dlg.cacEnd.DateTime = LastDayOfLastMonth(Date.Today)
            dlg.CustomDates = True
            If dlg.ShowDialog <> DialogResult.OK Then
                Return 0
            End If

            ' Time parts are dropped so the comparison and the stored period work on whole days.
            Dim fromDate As Date = dlg.cacStart.DateTime.Date
            Dim thruDate As Date = dlg.cacEnd.DateTime.Date

            ' Equal dates pass, so a single-day period is allowed; only an end before the start is
            ' rejected.
            If thruDate < fromDate Then
                XtraMessageBox.Show("Invalid dates, please try again.", "Invoice Dates")
                Return 0
            End If

            Dim ariMaId As Integer = InsertInvoice(drPrj, invDesc, fromDate, thruDate)
            If ariMaId <= 0 Then
                XtraMessageBox.Show("Could not create invoice.", "Create Invoice")
                Return 0
            End If

            Return ariMaId
        End Using
    End Function

    ''' <summary>
    ''' Copies the project's current billed, retention, contract, remaining and invoiced amounts
    ''' into the new arima row as the invoice's starting figures, with status 1 and the current user
    ''' as submitter, creator and modifier.
    ''' </summary>
    Public Function InsertInvoice(drPrj As DataRow, invDesc As String, fromDate As Date, thruDate As Date) As Integer
        Dim projectId As Integer = Convert.ToInt32(drPrj("PrjMaId"))

        Using cn As New MySqlConnection(csPrirolio)
            ' The INSERT and SELECT LAST_INSERT_ID() run as one batch on the same connection;
            ' MySQL tracks that id per connection, so ExecuteScalar returns the key of this row
            ' even when other sessions insert at the same time.
            Using cmd As New MySqlCommand("INSERT INTO arima (PrjMaId, AriMaStatus, AriMaDesc, AriMaPrevBilled, AriMaPrevRetTot, AriMaPrjContract, AriMaPrjRem, AriMaSubBy, AriMaPrevInv, AriMaDate, AriMaDateBegin, AriMaDateThru, AriMaRetPer, AlvariaCrBy, AlvariaCrByDa, AlvariaMoBy, AlvariaMoByDa) " &
                                          "VALUES (@PrjMaId, @AriMaStatus, @AriMaDesc, @AriMaPrevBilled, @AriMaPrevRetTot, @AriMaPrjContract, @AriMaPrjRem, @AriMaSubBy, @AriMaPrevInv, @AriMaDate, @AriMaDateBegin, @AriMaDateThru, @AriMaRetPer, @AlvariaCrBy, @AlvariaCrByDa, @AlvariaMoBy, @AlvariaMoByDa); SELECT LAST_INSERT_ID();", cn)

                cmd.Parameters.AddWithValue("@PrjMaId", projectId)
                cmd.Parameters.AddWithValue("@AriMaStatus", 1)
                ' A Nothing description is stored as an empty string rather than NULL.
                cmd.Parameters.AddWithValue("@AriMaDesc", If(invDesc, String.Empty))
                cmd.Parameters.AddWithValue("@AriMaPrevBilled", GetDecimalOrZero(drPrj, "PrjMaContBilled"))
                cmd.Parameters.AddWithValue("@AriMaPrevRetTot", GetDecimalOrZero(drPrj, "PrjMaRetTotal"))
                cmd.Parameters.AddWithValue("@AriMaPrjContract", GetDecimalOrZero(drPrj, "PrjMaContPrice"))
                cmd.Parameters.AddWithValue("@AriMaPrjRem", GetDecimalOrZero(drPrj, "PrjMaContRem"))
                cmd.Parameters.AddWithValue("@AriMaSubBy", curUser)
                cmd.Parameters.AddWithValue("@AriMaPrevInv", GetDecimalOrZero(drPrj, "PrjMaContInv"))
                cmd.Parameters.AddWithValue("@AriMaDate", Date.Now)
                cmd.Parameters.AddWithValue("@AriMaDateBegin", fromDate.Date)
                cmd.Parameters.AddWithValue("@AriMaDateThru", thruDate.Date)
                cmd.Parameters.AddWithValue("@AriMaRetPer", GetDecimalOrZero(drPrj, "PrjMaRetDef"))
                cmd.Parameters.AddWithValue("@AlvariaCrBy", curUser)
                cmd.Parameters.AddWithValue("@AlvariaCrByDa", Date.Now)
                cmd.Parameters.AddWithValue("@AlvariaMoBy", curUser)
                cmd.Parameters.AddWithValue("@AlvariaMoByDa", Date.Now)

                cn.Open()
                ' Execute the command and get the new ID with LAST_INSERT_ID()
                Dim newId As Object = cmd.ExecuteScalar()
                ' No scalar result is reported as 0, the same value callers already treat as
                ' failure.
                If newId Is Nothing OrElse newId Is DBNull.Value Then
                    Return 0
                End If
                Return Convert.ToInt32(newId)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Returns 0 when the row is Nothing, the column is absent or the value is DBNull, so a project
    ''' row lacking a total column still produces an invoice; a present value that is not numeric
    ''' makes Convert.ToDecimal throw.
    ''' </summary>
    Private Function GetDecimalOrZero(row As DataRow, columnName As String) As Decimal
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse IsDBNull(row(columnName)) Then
            Return 0D
        End If

        Return Convert.ToDecimal(row(columnName))
    End Function

    ''' <summary>
    ''' With no As clause the function returns Object; the value comes from GetMaxValue on
    ''' arima.AriMaId with 10000 passed as its last argument.
    ''' </summary>
    Public Function GetNextInvoiceId()
        Dim InvCnt As Integer = GetMaxValue("arima", "AriMaId", 10000)
        Return InvCnt
    End Function

    ''' <summary>
    ''' Shows a wait form, then reuses an open document tagged "Inv " plus the id, such as "Inv
    ''' 10034"; every exit path stops the wait form.
    ''' </summary>
    Public Sub OpenInvoice(invId As Integer, Optional prjId As Integer = 0)
        StartWaitForm("Opening Invoice " & invId, "Loading...")
        Dim formName As String = "Inv " & invId
        For Each doc As DevExpress.XtraBars.Docking2010.Views.BaseDocument In mainForm.tabbedView.FloatDocuments
            If doc.Control.Tag.ToString = formName Then
                mainForm.tabbedView.ActivateDocument(doc.Control)
                StopWaitForm()
                Exit Sub
            End If
        Next
        For Each doc As DevExpress.XtraBars.Docking2010.Views.BaseDocument In mainForm.tabbedView.Documents
            If doc.Tag = "Home" Then
                Continue For
            End If
            If doc.Control.Tag.ToString = formName Then
                mainForm.tabbedView.ActivateDocument(doc.Control)
                StopWaitForm()
                Exit Sub
            End If
        Next
        Dim invoice As New xucInvoice
        With invoice
            .prjNu = prjId
            .invId = invId
            .Tag = formName
        End With
        ' The invoice control's valid flag is checked only after prjNu and invId are set; if it is
        ' False, no document is added.
        If Not invoice.valid Then
            StopWaitForm()
            Exit Sub
        End If
        Dim doc3 As DevExpress.XtraBars.Docking2010.Views.BaseDocument = mainForm.documentManager.View.AddDocument(invoice, Nothing)
        doc3.Caption = formName
        ' The document gets the same tag as its control, so either can be matched later.
        doc3.Tag = formName
        With doc3.Properties
            .AllowFloat = DefaultBoolean.True
        End With
        ' The control is shown only after it has been docked.
        invoice.Show()
        StopWaitForm()
    End Sub

    ''' <summary>
    ''' Assembles the invoice report from a project header, the system header, the invoice header
    ''' loaded from v_invoices and the bill items for this invoice, then previews, exports or emails
    ''' it according to invAction.
    ''' </summary>
    Public Sub previewInvoice(drInv As DataRow, drPrjInfo As DataRow, Optional invAction As String = "Preview")

        ' A blank submitted-to contact blocks every action, including a plain preview.
        If IsDBNull(drInv!AriMaSubTo) Then
            XtraMessageBox.Show("Invoice submitted to Is blank, please select contact And try again.", "Invoice")
            Exit Sub
        End If
        Dim prjNum As Integer = drPrjInfo!PrjMaId
        Dim invNum As Integer = drInv!AriMaId
        Dim prjDesc As String = clsCostModel.GetPrjNuDesc(drPrjInfo)
        Dim prjFolder As String = GetPrjDirectory(drPrjInfo, False)
        ' The invoice folder is the project directory joined with defFolderInvoices plus a
        ' trailing backslash, and export paths append the file name directly.
        Dim invFolder As String = prjFolder & defFolderInvoices & "\"
        Dim rptContractInfo As New rptPrjHdr
        rptContractInfo = PrjHdrReport(prjNum)
        Dim rptInvHdr As New rptInvHeader
        Dim dt_InvHdr As New DataTable
        Dim ta_INvHdr As New MySqlDataAdapter
        Dim sql As String = Nothing
        ' The invoice id is an Integer, so the concatenated SQL only ever receives digits.
        sql = "SELECT * FROM v_invoices WHERE AriMaId=" & invNum
        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            Dim cmd As New MySqlCommand(sql, cn)
            LoadDataTableCmd(ta_INvHdr, cmd, dt_InvHdr, True)
        End Using
        rptInvHdr.DataSource = dt_InvHdr
        Dim rptPrjBillItems As New rptPrjBillItems
        With rptPrjBillItems
            ' Both report data sources use connParReports, and InvoiceId limits the bill items to
            ' this invoice.
            .SqlDataSource1.ConnectionParameters = connParReports
            .SqlDataSource2.ConnectionParameters = connParReports
            .InvoiceId.Value = invNum
            .rptPrjHdr.ReportSource = rptContractInfo
            .rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
            .rptInvHeader.ReportSource = rptInvHdr
            Dim prjInvDesc As String = ValidateText(drInv!AriMaDesc)
            ' Names the file as project id, "Invoice", invoice id and a yyyyMMdd_HHmmss stamp, so
            ' project 512 and invoice 10034 give "512 Invoice 10034 " plus the stamp and ".pdf", a
            ' fresh name each second.
            Dim invPdfName As String = prjNum & " Invoice " & invNum & " " & Now.ToString("yyyyMMdd_HHmmss") & ".pdf"
            .ExportOptions.PrintPreview.DefaultFileName = invPdfName
            .ExportOptions.PrintPreview.DefaultDirectory = invFolder
            ' Only "Preview", "Save" and "Email" do anything; any other value returns after
            ' building the report without showing or saving it.
            Select Case invAction
                Case "Preview"
                    .ShowRibbonPreview()
                Case "Save"
                    .ExportToPdf(invFolder & invPdfName)
                Case "Email"
                    If IsDBNull(drInv!AriMaSubTo) Then
                        XtraMessageBox.Show("Please select contact to send to And try again.")
                        Exit Sub
                    End If
                    Dim coCnTo As Integer = drInv!AriMaSubTo
                    ' Rows.Find looks the contact up by the primary key of dtAddCoCnInfo.
                    Dim drCoCnInfo As DataRow = dtAddCoCnInfo.Rows.Find(coCnTo)
                    If IsDBNull(drCoCnInfo!AddCnEm) Then
                        XtraMessageBox.Show("Please select contact with valid email to send to And try again.")
                        Exit Sub
                    End If
                    ' A failed export ends the email path before anything is queued or sent.
                    Try
                        .ExportToPdf(invFolder & invPdfName)
                    Catch ex As Exception
                        XtraMessageBox.Show("Could Not save file, check folders And try again.")
                        Exit Sub
                    End Try
                    Dim fullName As String = drCoCnInfo!AddCnFnLn
                    Dim rcpEmail As String = drCoCnInfo!AddCnEm
                    Dim mail As MailMessage = New MailMessage()
                    ' The exported PDF is queued on the shared attachment table that the email
                    ' code reads.
                    dtEmailAttList.Rows.Add(invFolder, invPdfName)
                    Dim projDesc As String = clsCostModel.GetPrjNuDesc(drPrjInfo)
                    Dim subject As String = "Send Invoice"
                    Dim emailSubject As String = "Invoice " & invNum & " for: " & prjDesc
                    Dim emailText As String = "Attached Is Invoice " & invNum & " " & prjInvDesc & " for: " & prjDesc
                    AddEmailAddresses(coCnTo)
                    ' Sending depends on the configured emailApplication, and the Outlook branch
                    ' passes the subject and body built above.
                    Select Case emailApplication
                        Case emailApp.Outlook
                            SendOutlookEmail(emailSubject, emailText)
                        Case emailApp.Mail
                        Case emailApp.Thunderbird
                    End Select
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Phase grouping, sorted by PrjPhSort, is added only when the project has more than one phase;
    ''' pay-type grouping is always added.
    ''' </summary>
    Private Sub SetupBillItemSummary(contractitems As rptPrjBillItemSummary, dt_RptContractItems As DataTable, prjNu As Integer)
        Dim grpPayType As New GroupField
        grpPayType.FieldName = "CmoPayType"
        Dim gfPhaseCode As New GroupField With {
            .FieldName = "PrjPhId"
        }
        If PrjPhaseCount(prjNu) > 1 Then
            contractitems.hdrPhase.GroupFields.Add(gfPhaseCode)
            contractitems.hdrPhase.Visible = True
            contractitems.ftrPhase.Visible = True
            Dim gfPhaseSort As New GroupField With {
                .FieldName = "PrjPhSort"
            }
            contractitems.grpSortPhase.GroupFields.Add(gfPhaseSort)
        Else
            contractitems.hdrPhase.Visible = False
            contractitems.ftrPhase.Visible = False
        End If
        contractitems.hdrType.GroupFields.Add(grpPayType)
        ' The "{0:c0}" format shows currency without decimals, so 1234.56 displays as $1,235 under
        ' a US culture; the phase labels below bind the same columns as the type labels.
        contractitems.lblCmoPayTypeTot.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTot", "{0:c0}")
        contractitems.lblCmoPayTyTotCur.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotCur", "{0:c0}")
        contractitems.lblCmoPayTyTotBilled.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotBilled", "{0:c0}")
        contractitems.lblCmoPayTyRem.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotRem", "{0:c0}")
        contractitems.lblPhaseTypeTot.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTot", "{0:c0}")
        contractitems.lblPhaseTyTotCur.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotCur", "{0:c0}")
        contractitems.lblPhaseTyTotBilled.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotBilled", "{0:c0}")
        contractitems.lblPhaseTyRem.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotRem", "{0:c0}")
        contractitems.lblCmoPayPhasePrev.DataBindings.Add("Text", dt_RptContractItems, "CmoPayPrevBilled", "{0:c0}")
        contractitems.lblCmoPayPhaseRet.DataBindings.Add("Text", dt_RptContractItems, "CmoPayRetTot", "{0:c0}")
        contractitems.lblCmoPayTypePrev.DataBindings.Add("Text", dt_RptContractItems, "CmoPayPrevBilled", "{0:c0}")
        contractitems.lblCmoPayTypeRet.DataBindings.Add("Text", dt_RptContractItems, "CmoPayRetTot", "{0:c0}")
    End Sub

    ''' <summary>
    ''' The query returns one row per pay item of the project with CmoPayType 2 and CmoPaySt 1; the
    ''' LEFT JOIN keeps items with no invoice lines, and the conditional SUMs count only lines of
    ''' invId, so lines of 500 and 250 on this invoice plus 300 on another give CmoPayTotCur 750.
    ''' </summary>
    Private Sub LoadCORItemSummary(ByRef AwoItems As rptPrjBillItemSummary, curProject As Integer, invId As Integer)
        Dim sql As String = "Select cmopayma.CmoPayId,prjph.PrjPhId,PrjPhDe, CmoPayNo, " &
            "CmoPayDe, cmopayma.CorMaId, CorMaNu, CorMaOwnNu, CorMaDe, CorMaDaApp, " &
            "CmoPayType, CmoPayTyDe, CmoPayQt, CmoPayUm, CmoPayUp, CmoPayTot, " &
            "cmopayma.PrjMaId, CmoPayTotBilled, CmoPayTotRem, CmoPayRetTot, " &
            "CmoPayQtyRem, CmoPayQtyBilled, SUM(CASE WHEN AriMaId=" & invId & " THEN AriItemQty ELSE 0 END) As CmoPayQtyCur, " &
            "SUM(CASE WHEN AriMaId=" & invId & " THEN AriItemTot ELSE 0 END) AS CmoPayTotCur " &
            "FROM cmopayma " &
            "LEFT JOIN ariitems ON cmopayma.CmoPayId=ariitems.CmoPayId " &
            "INNER JOIN cmopayty ON cmopayma.CmoPayType=cmopayty.CmoPayTyId " &
            "INNER JOIN corma ON cmopayma.CorMaId=corma.CorMaId " &
            "LEFT JOIN prjph ON cmopayma.CmoPaySuId=prjph.PrjPhId " &
            "WHERE CmoPayType=2 AND CmoPaySt=1 AND cmopayma.PrjMaId=" & curProject & " " &
            "GROUP BY cmopayma.CmoPayId ORDER BY CmoPayNo"
        Dim dt As New DataTable
        Dim ta As New MySqlDataAdapter
        LoadDataSimple(dt, ta, sql, "awoitems")
        AwoItems.DataSource = dt
        AwoItems.hdrAWO.Visible = True
        AwoItems.ftrPhase.Visible = True
        ' Rows are grouped first by CorMaId and then by pay type within the same header band.
        Dim gfAwoId As New GroupField With {
            .FieldName = "CorMaId"
        }
        AwoItems.hdrAWO.GroupFields.Add(gfAwoId)
        Dim grpPayType As New GroupField
        grpPayType.FieldName = "CmoPayType"
        AwoItems.hdrAWO.GroupFields.Add(grpPayType)
        ' The same totals feed both the CorMa-level and the type-level labels, each shown as whole
        ' currency.
        AwoItems.lblCmoPayTypeTot.DataBindings.Add("Text", dt, "CmoPayTot", "{0:c0}")
        AwoItems.lblCmoPayTyTotCur.DataBindings.Add("Text", dt, "CmoPayTotCur", "{0:c0}")
        AwoItems.lblCmoPayTyTotBilled.DataBindings.Add("Text", dt, "CmoPayTotBilled", "{0:c0}")
        AwoItems.lblCmoPayTyRem.DataBindings.Add("Text", dt, "CmoPayTotRem", "{0:c0}")
        AwoItems.lblCorMaTypeTot.DataBindings.Add("Text", dt, "CmoPayTot", "{0:c0}")
        AwoItems.lblCorMaTyTotCur.DataBindings.Add("Text", dt, "CmoPayTotCur", "{0:c0}")
        AwoItems.lblCorMaTyTotBilled.DataBindings.Add("Text", dt, "CmoPayTotBilled", "{0:c0}")
        AwoItems.lblCorMaTyRem.DataBindings.Add("Text", dt, "CmoPayTotRem", "{0:c0}")
        AwoItems.lblCmoPayAWOPrev.DataBindings.Add("Text", dt, "CmoPayPrevBilled", "{0:c0}")
        AwoItems.lblCmoPayAWORet.DataBindings.Add("Text", dt, "CmoPayRetTot", "{0:c0}")
        AwoItems.lblCmoPayTypePrev.DataBindings.Add("Text", dt, "CmoPayPrevBilled", "{0:c0}")
        AwoItems.lblCmoPayTypeRet.DataBindings.Add("Text", dt, "CmoPayRetTot", "{0:c0}")
    End Sub
End Module
