' Handles the quoting side of the project cost model: awarding and unawarding vendor quotes,
' opening quote analysis and resource history, and building and emailing RFQ reports. Several
' ribbon handlers first find the RFQ master row from whichever nested grid level in grcQuotes has
' focus, either by climbing parent views or by following DataSet relations upward. Awarding calls
' ExecuteQuoteAwardItem or ExecuteCalcResourceQuote, recalculates the project and reports how much
' the total cost moved. Sending flows from btnRfqSendAll through PreviewSendRFQ, which names the
' file per vendor contact, into RunRfqReport, which fills the report, exports a PDF and passes it
' to SendEmailRfq.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex.clsCostModel
Imports CaltaBex.modEmbFiles
Imports CaltaBex.modStartup
Imports CaltaBex.modGridView

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Awards one vendor contact's response on an RFQ and shows the net project cost change, e.g. a
    ''' total of 100,000 before and 104,250 after shows 4,250 in the current culture's currency
    ''' format, and a drop shows as a negative currency amount.
    ''' </summary>
    Public Sub AwardQuote(dr_rfq As DataRow, dr_rfqmacn As DataRow)

        StartWaitForm("Updating Quoted Items", "Loading...")

        ' The total is captured before any recalculation; reading it later would make the reported
        ' difference zero.
        Dim curCost As Decimal = clsCostModel.DR_PrjInfo("PrjMaTotCost")
        Dim curAwardCost As Decimal
        Dim costDifference As Decimal

        ' Entity types 1 and 2 take the same path, type 3 calls ExecuteCalcResourceQuote instead
        ' of ExecuteQuoteAwardItem, and any other value runs no award call or recalculation but
        ' still marks the row as awarded below.
        Select Case dr_rfq("RfqEntityId")
            Case 1
                'BID from Resources
                Dim intRfqCn As Integer = dr_rfqmacn("RfqMaCnId")
                ExecuteQuoteAwardItem(intRfqCn)
                StartWaitForm("Calculating Project", "Loading...")
                ' Recalculation has to follow the award call so that PrjMaTotCost, read again
                ' after the Select, reflects the awarded prices.
                clsCostModel.CalcPrjMaster(False, "", False)
            Case 2
                'BID from Utilization
                Dim intRfqCn As Integer = dr_rfqmacn("RfqMaCnId")
                ExecuteQuoteAwardItem(intRfqCn)
                StartWaitForm("Calculating Project", "Loading...")
                clsCostModel.CalcPrjMaster(False, "", False)
            Case 3
                'BID for Resources with History
                Dim intRfqCn As Integer = dr_rfqmacn("RfqMaCnId")
                ' In the resource-history case the wait caption changes before the calculation
                ' call rather than after it.
                StartWaitForm("Calculating Project", "Loading...")
                ExecuteCalcResourceQuote(intRfqCn)
                clsCostModel.CalcPrjMaster(False, "", False)
        End Select

        ' Status 77 and award flag "1" are set on the in-memory contact row before UpdateRfqCn is
        ' called.
        dr_rfqmacn("RfqMaCnStatus") = 77
        dr_rfqmacn("RfqQteAward") = "1"
        clsCostModel.UpdateRfqCn()

        curAwardCost = clsCostModel.DR_PrjInfo("PrjMaTotCost")
        costDifference = curAwardCost - curCost

        ' The wait form is closed before the modal message box is shown.
        StopWaitForm()
        XtraMessageBox.Show("Project cost was adjusted by: " & costDifference.ToString("c"), "Quote Award", MessageBoxButtons.OK)

    End Sub

    ''' <summary>
    ''' Calls ExecuteQuoteUnaward for every vendor-contact child of the RFQ through relation
    ''' rfqma_rfqmacn, so all responses on the RFQ are cleared, not just one; an RFQ with no
    ''' contacts does nothing.
    ''' </summary>
    Private Sub UnAwardQuotes(ByRef dr_rfq As DataRow, ByRef dr_rfqcn As DataRow, relQuote As String)

        Dim drChildQuotes As DataRow() = dr_rfq.GetChildRows("rfqma_rfqmacn")

        For Each drChild As DataRow In drChildQuotes

            Dim intRfqCn As Integer = drChild("RfqMaCnId")
            ExecuteQuoteUnaward(intRfqCn)

        Next

    End Sub

    ''' <summary>
    ''' Finds the RFQ row by climbing parent views: the RFQ view itself, then one level up from
    ''' contacts, attachments and trade selections, and two levels up from quote items and payment
    ''' items, which sit under a vendor contact.
    ''' </summary>
    Private Sub btnRfqAddVendors_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRfqAddVendors.ItemClick

        Dim dgvFoc As GridView = grcQuotes.FocusedView
        If IsNothing(dgvFoc) Then
            XtraMessageBox.Show("Please select a RFQ.")
            Exit Sub
        End If

        Dim drRfq As DataRow = Nothing
        Dim strView As String = dgvFoc.Name

        ' Views are matched by Name, not by reference.
        If strView = dgvRfqMa.Name Then
            drRfq = dgvFoc.GetFocusedDataRow
        ElseIf strView = dgvRfqMaCn.Name Then
            Dim dgvPar As GridView = dgvFoc.ParentView
            drRfq = dgvPar.GetFocusedDataRow
        ElseIf strView = dgvRfqMaAtt.Name Then
            Dim dgvPar As GridView = dgvFoc.ParentView
            drRfq = dgvPar.GetFocusedDataRow
        ElseIf strView = dgvQteMa.Name Then
            Dim drPr As GridView = dgvFoc.ParentView.ParentView
            drRfq = drPr.GetFocusedDataRow
        ElseIf strView = dgvQteMaPay.Name Then
            Dim drPr As GridView = dgvFoc.ParentView.ParentView
            drRfq = drPr.GetFocusedDataRow
        ElseIf strView = dgvRfqTdeSel.Name Then
            Dim dgvPar As GridView = dgvFoc.ParentView
            drRfq = dgvPar.GetFocusedDataRow
        End If

        ' A focused view that is none of the listed ones leaves drRfq as Nothing and ends here.
        If IsNothing(drRfq) = True Then
            XtraMessageBox.Show("Please select a RFQ.")
            Exit Sub
        End If

        ' Vendor selection runs first and RfqSync follows it.
        clsCostModel.SelectRfqVendors(drRfq)
        clsCostModel.RfqSync()

    End Sub

    ''' <summary>
    ''' Works only when the quote item level has focus; its CmoResLiId is passed with curProject to
    ''' ResourceUtilization.
    ''' </summary>
    Private Sub btnRfqQteResUtilization_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRfqQteResUtilization.ItemClick

        Dim dgvFoc As GridView = grcQuotes.FocusedView

        If dgvFoc.Name = dgvQteMa.Name Then
            Dim intResLiId As Integer = dgvFoc.GetFocusedDataRow()("CmoResLiId")
            Dim intRowHandle As Integer = 0
            ResourceUtilization(intResLiId, curProject)
        Else
            XtraMessageBox.Show("Please select a Resource and try again.")
        End If

    End Sub

    ''' <summary>
    ''' Pending cell edits in the active grid are committed first so the focused resource row is
    ''' read with its current values.
    ''' </summary>
    Private Sub btnRfqQteHistory_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRfqQteHistory.ItemClick

        CommitCellChanges(ActiveGridView)

        Dim dgv As GridView = ActiveGridView

        Dim strName As String = "dgvCmoResMa"
        ' History is offered only from the grid view named dgvCmoResMa.
        If dgv.Name = strName Then
        Else
            XtraMessageBox.Show("Please select a resource!", "Resource History", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Call StartWaitForm("Loading Quote History", "Loading...")

        Dim confirm = 0
        Dim gv As GridView = ActiveGridView
        Dim rh As Integer = gv.FocusedRowHandle
        Dim dr As DataRow = gv.GetFocusedDataRow
        ' The resource line id of the focused row selects whose quote history is loaded.
        Dim intResLiId As Integer = dr("CmoResLiId")
        ResourceQuoteHistory(intResLiId)

    End Sub

    ''' <summary>
    ''' Resolves the RFQ like btnRfqAddVendors but through DataRow.GetParentRow on named relations;
    ''' quote and payment items take two hops, item to contact and then contact to RFQ, before the
    ''' analysis window opens.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        Dim dgvFoc As GridView = grcQuotes.FocusedView
        If IsNothing(dgvFoc) Then
            XtraMessageBox.Show("Please select a RFQ.")
            Exit Sub
        End If

        Dim drRfq As DataRow = Nothing
        Dim strView As String = dgvFoc.Name

        If strView = dgvRfqMa.Name Then
            drRfq = dgvFoc.GetFocusedDataRow
        ElseIf strView = dgvRfqMaCn.Name Then
            drRfq = dgvFoc.GetFocusedDataRow.GetParentRow("rfqma_rfqmacn")
        ElseIf strView = dgvRfqMaAtt.Name Then
            drRfq = dgvFoc.GetFocusedDataRow.GetParentRow("rfqma_rfqmaatt")
        ElseIf strView = dgvQteMa.Name Then
            drRfq = dgvFoc.GetFocusedDataRow.GetParentRow("rfqmacn_qtema").GetParentRow("rfqma_rfqmacn")
        ElseIf strView = dgvQteMaPay.Name Then
            drRfq = dgvFoc.GetFocusedDataRow.GetParentRow("rfqmacn_qtemapay").GetParentRow("rfqma_rfqmacn")
        ElseIf strView = dgvRfqTdeSel.Name Then
            drRfq = dgvFoc.GetFocusedDataRow.GetParentRow("rfqma_rfqtdesel")
        End If

        If IsNothing(drRfq) = True Then
            XtraMessageBox.Show("Please select a RFQ.")
            Exit Sub
        Else
            QuoteAnalysis(drRfq)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Opens one analysis window per RFQ description: if CheckForForm finds that description
    ''' already open, nothing new is created. The new form receives the RFQ id, its entity type, a
    ''' reference back to this form and the row itself, and a title such as "P100 Quote Analysis:
    ''' Steel" for project P100 and description Steel.
    ''' </summary>
    Public Sub QuoteAnalysis(drRfqMa As DataRow)
        Try

            'Get RfqMaId, RfqDe, RfqType
            Dim intRfqMaId As Integer = drRfqMa("RfqMaId")
            ' A DBNull description fails this conversion, and the exception is reported by the
            ' Catch below.
            Dim strRfqMaDe As String = drRfqMa("RfqMaDe")
            Dim intRfqType As Integer = drRfqMa("RfqEntityId")

            'Check to see if this Quote already exists
            If CheckForForm(strRfqMaDe) = True Then
                Exit Sub
            Else
            End If

            Dim strFrmName As String = curProject & " Quote Analysis: " & strRfqMaDe

            Dim newQuo As New frmQuoteAnalysis
            newQuo.CurRfqId = intRfqMaId
            newQuo.RfqType = intRfqType
            newQuo.CostModel = Me
            newQuo.drRfq = drRfqMa

            Call OpenForm(newQuo, strFrmName)
            Exit Sub
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Could not open the quote analysis: " & ex.Message, "Quote Analysis", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the email subject from project id and description, adding the owner number in
    ''' parentheses when present, e.g. "1234 Main Building (OW-9)" or "1234 Main Building".
    ''' </summary>
    Private Sub PrjEmail()

        Dim strPrj As String = ""
        If IsDBNull(clsCostModel.DR_PrjInfo("PrjMaOwnNu")) Then
            strPrj = clsCostModel.DR_PrjInfo("PrjMaId") & " " & clsCostModel.DR_PrjInfo("PrjMaDe")
        Else
            strPrj = clsCostModel.DR_PrjInfo("PrjMaId") & " " & clsCostModel.DR_PrjInfo("PrjMaDe") & " (" & clsCostModel.DR_PrjInfo("PrjMaOwnNu") & ")"
        End If
        Call NewPrjEmail("", strPrj)

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem4.ItemClick

        PrjEmail()

    End Sub

    ''' <summary>
    ''' Sends every vendor contact under the resolved RFQ, each with preview off and send on, so
    ''' each contact gets its own PDF export and email.
    ''' </summary>
    Private Sub btnRfqSendAll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRfqSendAll.ItemClick

        Dim dgvFoc As GridView = grcQuotes.FocusedView
        If IsNothing(dgvFoc) Then
            XtraMessageBox.Show("Please select a RFQ.")
            Exit Sub
        End If

        Dim intRfqType As Integer
        Dim strTable As String


        'Get the Row
        Dim dr_RfqMa As DataRow = Nothing
        Dim strView As String = dgvFoc.Name


        ' Same relation walk as the quote-analysis handler to reach the RFQ master row.
        If strView = dgvRfqMa.Name Then
            dr_RfqMa = dgvFoc.GetFocusedDataRow
        ElseIf strView = dgvRfqMaCn.Name Then
            dr_RfqMa = dgvFoc.GetFocusedDataRow.GetParentRow("rfqma_rfqmacn")
        ElseIf strView = dgvRfqMaAtt.Name Then
            dr_RfqMa = dgvFoc.GetFocusedDataRow.GetParentRow("rfqma_rfqmaatt")
        ElseIf strView = dgvQteMa.Name Then
            dr_RfqMa = dgvFoc.GetFocusedDataRow.GetParentRow("rfqmacn_qtema").GetParentRow("rfqma_rfqmacn")
            strTable = "qtema_res"
        ElseIf strView = dgvQteMaPay.Name Then
            dr_RfqMa = dgvFoc.GetFocusedDataRow.GetParentRow("rfqmacn_qtemapay").GetParentRow("rfqma_rfqmacn")
            strTable = "qtema_pay"
        ElseIf strView = dgvRfqTdeSel.Name Then
            dr_RfqMa = dgvFoc.GetFocusedDataRow.GetParentRow("rfqma_rfqtdesel")
        End If

        If IsNothing(dr_RfqMa) = True Then
            XtraMessageBox.Show("Please select a RFQ.")
            Exit Sub
        End If

        ' Contacts are processed one after another; an RFQ without contacts sends nothing.
        Dim drChildQuotes As DataRow() = dr_RfqMa.GetChildRows("rfqma_rfqmacn")

        For Each drChild As DataRow In drChildQuotes

            Dim intRfqCn As Integer = drChild("RfqMaCnId")
            Dim send As Boolean = True
            PreviewSendRFQ(False, send, intRfqCn)

        Next

    End Sub

    ''' <summary>
    ''' Looks up the contact row by primary key and uses the vendor abbreviation, or the company
    ''' name when the abbreviation is null, in the file name.
    ''' </summary>
    Public Sub PreviewSendRFQ(preview As Boolean, send As Boolean, curRfqCnId As Integer)

        'Get current Rfq
        Dim dr_RfqCn As DataRow = clsCostModel.dtPrjRfqCn.Rows.Find(curRfqCnId)
        Dim intRfqMa As Integer = dr_RfqCn("RfqMaId")
        Dim intAddCoCn As Integer = dr_RfqCn("AddCoCnId")
        Dim strVenIni As String
        If IsDBNull(dtAddCoCnInfo.Rows.Find(intAddCoCn)("AddCoAbb")) = False Then
            strVenIni = dtAddCoCnInfo.Rows.Find(intAddCoCn)("AddCoAbb")
        Else
            strVenIni = dtAddCoCnInfo.Rows.Find(intAddCoCn)("AddCoNm")
        End If


        'Build Report
        'Email to RFQ

        Dim strFileName As String = curProject & "_RFQ_" & strVenIni & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".pdf"
        RunRfqReport(dr_RfqCn, preview, curRfqCnId, clsCostModel.filePathRfq, strFileName, send)

    End Sub

    ''' <summary>
    ''' Fills rptPrjRfq with header subreports, RFQ description and due date, sender and recipient
    ''' details, and an item subreport chosen by entity type, then previews or exports it and, when
    ''' send is set, exports again and emails it.
    ''' </summary>
    Public Sub RunRfqReport(curRfqCnRow As DataRow, preview As Boolean, curRfqCnId As Integer, filePath As String, fileName As String, send As Boolean)

        Dim dr_RfqMa As DataRow = clsCostModel.dtPrjRfq.Rows.Find(curRfqCnRow("RfqMaId"))

        Dim report As New rptPrjRfq
        report.RequestParameters = False
        report.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
        report.rptPrjHdr.ReportSource = PrjHdrReport(clsCostModel.curProject)

        report.lblRfqDesc.Text = dr_RfqMa("RfqMaDe")

        Dim strDateDue As String
        ' A null due date leaves the due label at its designer value.
        If IsDBNull(dr_RfqMa("RfqMaDateDue")) Then
        Else
            strDateDue = Format(dr_RfqMa("RfqMaDateDue"), "MM-dd-yyyy")
            report.lblRfqDue.Text = strDateDue
        End If

        Dim strOwnName As String = ""
        Dim strOwnPhone As String = ""
        Dim strOwnEmail As String = ""

        ' If the current user has no contact record, the session's full name and email are used;
        ' otherwise name, phone and email come from that contact row.
        If IsNothing(dtAddCoCnInfo.Rows.Find(modUsers.curUser)) = True Then
            strOwnName = curUserFullName
            strOwnEmail = modUsers.curUserEmail
        Else
            Dim drOwn As DataRow = dtAddCoCnInfo.Rows.Find(modUsers.curUser)
            strOwnName = drOwn("AddCnFnLn")
            strOwnPhone = ValidateText(dtAddCoCnInfo.Rows.Find(modUsers.curUser)("AddCoPh"))
            strOwnEmail = drOwn("AddCnEm")
        End If

        report.lblRfqUserName.Text = strOwnName
        report.lblRfqUserEmail.Text = strOwnEmail

        ' Recipient details come from the contact keyed by AddCoCnId; the optional fields go
        ' through ValidateText while name and company are read directly.
        Dim strNameTo As String = dtAddCoCnInfo.Rows.Find(curRfqCnRow("AddCoCnId"))("AddCnFnLn")
        Dim strCompTo As String = dtAddCoCnInfo.Rows.Find(curRfqCnRow("AddCoCnId"))("AddCoNm")
        Dim strPhoneTo As String = ValidateText(dtAddCoCnInfo.Rows.Find(curRfqCnRow("AddCoCnId"))("AddCoPh"))
        Dim strFaxTo As String = ValidateText(dtAddCoCnInfo.Rows.Find(curRfqCnRow("AddCoCnId"))("AddCoFa"))
        Dim strAddressTo As String = ValidateText(dtAddCoCnInfo.Rows.Find(curRfqCnRow("AddCoCnId"))("AddCoAdd"))
        Dim strCiStZi As String = ValidateText(dtAddCoCnInfo.Rows.Find(curRfqCnRow("AddCoCnId"))("AddCoCiStZi"))
        Dim strEmailTo As String = ""

        report.lblRfqToCompany.Text = strCompTo
        report.lblRfqToName.Text = strNameTo
        report.lblRfqToPhone.Text = strPhoneTo
        report.lblRfqToFax.Text = strFaxTo
        report.lblRfqToAddress.Text = strAddressTo
        report.lblRfqToCiStZi.Text = strCiStZi

        'Pass the Parameters
        Dim strFilter As String = "[RfqCnId] = ?rptParRfqCnId"
        If curRfqCnRow("RfqQteTot") > 0 Then
            Dim result As Integer = XtraMessageBox.Show("Do you want to send only Zero Priced Items?", "RFQ Items", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                strFilter = "[RfqCnId] = ?rptParRfqCnId And [QteMaUp] = 0.0m"
            Else
                'Nothing
            End If
        Else
            ' Nothing 
        End If

        ' Entity type 3 uses the resource item report and every other type the general one; both
        ' get the same connection parameters, parameter value and filter.
        Select Case dr_RfqMa("RfqEntityId")
            Case 3
                'Bid_Res_QuoteMa
                Dim rpt1 As New rptQteRfqItems_Resources
                rpt1.SqlDataSource1.ConnectionParameters = connParReports
                rpt1.RequestParameters = False
                rpt1.rptParRfqCnId.Value = curRfqCnId
                rpt1.FilterString = strFilter
                report.rptQteRfqItems.ReportSource = rpt1
            Case Else
                'Bid_Rfq
                Dim rpt1 As New rptQteRfqItems
                rpt1.SqlDataSource1.ConnectionParameters = connParReports
                rpt1.RequestParameters = False
                rpt1.rptParRfqCnId.Value = curRfqCnId
                rpt1.FilterString = strFilter
                report.rptQteRfqItems.ReportSource = rpt1
        End Select

        ' A missing contact email leaves the email label empty.
        If IsDBNull(dtAddCoCnInfo.Rows.Find(curRfqCnRow("AddCoCnId"))("AddCnEm")) Then
        Else
            strEmailTo = dtAddCoCnInfo.Rows.Find(curRfqCnRow("AddCoCnId"))("AddCnEm")
        End If

        report.lblRfqToEmail.Text = strEmailTo

        'Export Settings
        report.ExportOptions.PrintPreview.DefaultFileName = fileName
        report.ExportOptions.PrintPreview.DefaultDirectory = filePath
        ' Watermark image and transparency come from the shared watermark settings.
        If watermark Then
            report.Watermark.Image = imgWatermark
            report.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Clip
            report.Watermark.ImageTransparency = watermarkTrans
        End If

        ' Preview shows a ribbon preview titled with the file name; without preview the PDF is
        ' written to filePath & fileName, an export exception is caught with no message, and
        ' filePath must end with a separator because the two parts are joined directly.
        If preview Then
            Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(report)
            CType(pt.PreviewRibbonForm, DevExpress.XtraBars.Ribbon.RibbonForm).Text = fileName
            pt.ShowRibbonPreview()
        Else
            Try
                report.ExportToPdf(filePath & fileName)
            Catch ex As Exception
            End Try
        End If

        ' Sending exports to the same path again, so without preview the file is written twice; a
        ' failed export here stops before any email is sent.
        If send Then
            Dim wasQuote As Boolean
            Try
                report.ExportToPdf(filePath & fileName)
            Catch ex As Exception
                XtraMessageBox.Show("Could not export RFQ, check drive path and try again.", "Send RFQ")
                Exit Sub
            End Try

            ' wasQuote stays True unless the attachment question is answered No, and it is passed
            ' to SendEmailRfq with the file location.
            wasQuote = True

            Dim dtAtt As New DataTable
            Dim daAtt As New MySqlDataAdapter
            If dtAtt.Rows.Count = 0 Then
            Else
                Dim result As Integer = XtraMessageBox.Show("Include Attachments?", "RFQ Attachments", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.No Then
                    wasQuote = False
                End If
            End If

            SendEmailRfq(curRfqCnRow, filePath, fileName, wasQuote, True)

        Else
            Exit Sub
        End If

    End Sub

End Class
