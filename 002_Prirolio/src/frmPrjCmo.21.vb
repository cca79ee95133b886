' Handles the ribbon buttons and grid shortcuts of the project cost model form. Most handlers pass
' curProject to shared helpers, such as the quote request opener, the project edit dialog and the
' resource pricing dialog. The two route handlers take LocationId from pay item rows in
' dgvCmoPayMa and look it up in DT_AddCoMa. One draws a map for the selected rows; the other
' writes miles and minutes back into every row and then recalculates. Ctrl+C and Ctrl+V in the
' grid are sent to the copy and paste buttons, so keyboard and ribbon share one path.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports CaltaBex.modPrirolio

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Declarations"


#End Region

    ''' <summary>
    ''' In VB, = binds tighter than And, so each test reads as Control And (KeyCode = C or V). Other
    ''' keys fall through untouched.
    ''' </summary>
    Private Sub GridControl_KeyDown(sender As Object, e As KeyEventArgs) Handles grcPrjCmo.ProcessGridKey

        If e.Control And e.KeyCode = Keys.C Then

            Dim curView As GridView = TryCast(grcPrjCmo.FocusedView, GridView)
            If curView Is Nothing Then
                Return
            End If

            Dim curValue = curView.GetFocusedValue
            If curValue IsNot Nothing Then
                ' Returning before Handled is set leaves the key with the open cell editor, so it
                ' does its own text copy.
                If curView.IsEditing Then Return
                btnCosCopy.PerformClick()
            End If
            ' This is reached even when the focused value is Nothing, so Ctrl+C is swallowed with
            ' no copy made.
            e.Handled = True
            e.SuppressKeyPress = True
        ElseIf e.Control And e.KeyCode = Keys.V Then

            Dim curView As GridView = TryCast(grcPrjCmo.FocusedView, GridView)
            If curView Is Nothing Then
                Return
            End If

            Dim curValue = curView.GetFocusedValue
            ' Unlike the copy branch, the edit check comes before the value check. Ctrl+V while
            ' editing always goes to the editor.
            If curView.IsEditing Then Return
            If curValue IsNot Nothing Then
                ' PasteMode is set on the view itself before the paste button runs, so Append
                ' stays in force for later pastes into this view.
                curView.OptionsClipboard.PasteMode = DevExpress.Export.PasteMode.Append
                btnCosPaste.PerformClick()
            End If
            e.Handled = True
            e.SuppressKeyPress = True
        Else
        End If


    End Sub

    Private Sub btnPayItemHistory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayItemHistory.ItemClick
        PayItemHistory()
    End Sub

    Private Sub btnOpenQuoteRequest_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenQuoteRequest.ItemClick

        ' Nothing happens unless ValidateGridRow accepts the focused quote request row.
        If ValidateGridRow(dgvQuoteRequests, "Open Quote Request", True) Then
            Dim quoteRequestId As Integer = CInt(dgvQuoteRequests.GetFocusedRowCellValue("QuoteRequestId"))

            StartWaitForm("Loading Quote Request...", "Loading...")
            ' For example, id 42 gives "QuoteRequest-42". CheckForForm uses this name to stop a
            ' second window opening for the same request. The wait form is closed on both paths.
            Dim formName As String = "QuoteRequest-" & quoteRequestId.ToString()
            If CheckForForm(formName) = True Then
                StopWaitForm()
                Exit Sub
            End If
            ' The quote form is shown as a borderless, non top level MDI child of mainForm, not as
            ' its own window.
            Dim frm As New frmQuotes(quoteRequestId)
            With frm
                .TopLevel = False
                .FormBorderStyle = FormBorderStyle.None
                .MdiParent = mainForm
            End With
            frm.Show()
            StopWaitForm()
        End If

    End Sub

    Private Sub btnUpdateCostDBWorkTasks_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdateCostDBWorkTasks.ItemClick

        Dim dgv As GridView = grcPrjCmo.FocusedView
        If ValidateGridRow(dgv, "Update Cost Database Work Task", True) = False Then Exit Sub

        ' Views are matched by Name, so only the cost database work task view qualifies. Any other
        ' focused view gets the generic message.
        If dgv.Name = dgvCmoCosMa.Name Then
            ' A null CosMaId means the task is not linked to a cost database item, so there is
            ' nothing to update.
            If IsDBNull(dgv.GetFocusedRowCellValue(colCmoCosMaId)) Then
                XtraMessageBox.Show("Please select a Work Task assigned to a Cost Database Item and try again.")
                Exit Sub
            Else
                Dim cosMaId As Integer = dgv.GetFocusedRowCellValue(colCmoCosMaId)
                ' The update runs first, and then the cost tables are refilled so the grids show
                ' the changed tasks.
                CaltaBex.clsCostModel.ExecuteUpdateCostDbWorkTasks(cosMaId)
                clsCostModel.FillCostTables()
            End If
        Else
            XtraMessageBox.Show("Please select a Work Task and try again.")
        End If

    End Sub

    Private Sub frmPrjCmo_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Opens the form on the cost model ribbon page whichever page was last chosen in the
        ' designer.
        RibbonControl1.SelectedPage = rpgCostModel
    End Sub

    Private Sub RibbonControl1_Click(sender As Object, e As EventArgs) Handles RibbonControl1.Click
    End Sub

    Private Sub btnPrjTasks_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrjTasks.ItemClick
        OpenProjectTasks(curProject, 0, 0)
    End Sub

    Private Sub btnSyncPlanswiftQtys_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSyncPlanswiftQtys.ItemClick
        ImportFromPlanswiftPayItemWorkTasks()
    End Sub


    Private Sub btnCopyToExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopyToExcel.ItemClick

        Dim curView As GridView = TryCast(grcPrjCmo.FocusedView, GridView)
        If curView IsNot Nothing Then
            CopyGridToExcel(curView)
        Else
            XtraMessageBox.Show("Please select a grid first.", "Copy to Excel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

    End Sub

    Private Sub btnResourcePricing_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub btnEditProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditProject.ItemClick
        modProjects.OpenProjectEditDialog(curProject)
    End Sub

    Private Sub btnShowRoute_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowRoute.ItemClick

        StartWaitForm("Calculating Routes", "Loading...")

        Dim stops As New List(Of String)
        Dim origin As String = GetProjectLocation(curProject)
        With dgvCmoPayMa
            ' Only selected rows become stops. Negative handles are group rows and are skipped.
            Dim selectedIndex() As Integer = .GetSelectedRows
            For Each index As Integer In selectedIndex
                If index >= 0 Then
                    Dim selectedRow As DataRow = .GetDataRow(index)
                    If selectedRow IsNot Nothing Then
                        ' Rows with no LocationId, or with an id missing from DT_AddCoMa, are
                        ' dropped without a message. Rows.Find needs DT_AddCoMa to have a primary
                        ' key.
                        If selectedRow.Item("LocationId") Is DBNull.Value Then
                            Continue For
                        End If
                        Dim companyLocationId As Integer = selectedRow.Item("LocationId")

                        Dim locationRow As DataRow = DT_AddCoMa.Rows.Find(companyLocationId)
                        If locationRow Is Nothing Then
                            Continue For
                        End If
                        Dim companyLocation As String = GetCompanyLocation(locationRow)
                        stops.Add(companyLocation)
                    End If
                End If
            Next
        End With

        ' The project location is the origin and the surviving company locations are the stops. If
        ' no rows survive, the list is empty.
        ShowRoutesFromPrimaryLocation(origin, stops, "driving", False)
        StopWaitForm()
    End Sub

    Private Sub btnBestFitcolumns_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBestFitcolumns.ItemClick
        BestFitCostModelColumns()
    End Sub

    ''' <summary>
    ''' Fits the columns of whichever grid view has focus, master or detail.
    ''' </summary>
    Private Sub BestFitCostModelColumns()
        Dim curView As GridView = TryCast(grcPrjCmo.FocusedView, GridView)
        curView.BestFitColumns()
    End Sub

    Private Sub btnCalcRoute_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalcRoute.ItemClick

        StartWaitForm("Calculating Routes", "Loading...")

        Dim origin As String = GetProjectLocation(curProject)
        ' With no project location there is nothing to measure from, so the handler ends without a
        ' message.
        If origin = "" Then
            StopWaitForm()
            Exit Sub
        End If

        With dgvCmoPayMa
            Dim dataRows As New List(Of DataRow)
            ' Row handles follow the view's current sort and filter. Taking the DataRow objects
            ' first keeps the set of rows fixed while the loop below changes values and
            ' recalculates.
            For i As Integer = 0 To .DataRowCount - 1
                Dim rowHandle As Integer = i
                ' Include all rows including totals and children
                If Not .IsGroupRow(rowHandle) Then ' Exclude group rows (if applicable)
                    Dim dataRow As DataRow = .GetDataRow(rowHandle)
                    If dataRow IsNot Nothing Then
                        dataRows.Add(dataRow)
                    End If
                End If
            Next

            For Each row As DataRow In dataRows
                Try

                    If row IsNot Nothing Then
                        If row.Item("LocationId") Is DBNull.Value Then
                            Continue For
                        End If
                        Dim companyLocationId As Integer = row.Item("LocationId")

                        Dim locationRow As DataRow = DT_AddCoMa.Rows.Find(companyLocationId)
                        If locationRow Is Nothing Then
                            Continue For
                        End If
                        Dim companyLocation As String = GetCompanyLocation(locationRow)

                        Dim miles As Decimal = 0
                        Dim duration As Decimal = 0

                        ' The row gets whatever miles and duration hold after this call, which is
                        ' 0 if the call leaves them unset.
                        Dim departure As String = GetGoogleMapsDistanceAndDuration(origin, companyLocation, miles, duration)
                        row("RouteMiles") = miles
                        row("RouteDurationMinutes") = duration
                        ' Pay items are updated per row, before the duration is passed on to the
                        ' production sources of that row.
                        clsCostModel.UpdatePayItems()
                        UpdateProductionSources(row, duration)
                    Else
                        StopWaitForm()
                        XtraMessageBox.Show("Pay Item does not have a valid location and try again.", "Calculate Route")
                    End If
                Catch ex As Exception
                    StopWaitForm()
                    XtraMessageBox.Show("Pay Item does not have a valid location and try again.", "Calculate Route")
                End Try

                ' Continue For jumps past this line, so rows skipped for lack of a location are
                ' not recalculated. Rows that failed inside the Try still are.
                clsCostModel.CalcPrjMaster()
            Next

            ' The grid is refreshed once, after every row has been written.
            .RefreshData()
            StopWaitForm()
        End With


    End Sub

    Private Sub btnProjectFuel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProjectFuel.ItemClick
        EditProjectFuel()
    End Sub

    Private Sub btnMaterials_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMaterials.ItemClick
        ResourcePricing(300)
    End Sub

    ''' <summary>
    ''' Object lets callers pass either a number (100, 300, 400, 500) or a pattern string ("2%",
    ''' "%"). The value goes to the dialog together with curProject and woId.
    ''' </summary>
    Private Sub ResourcePricing(resourceType As Object)
        Dim f As diaResourceRates = New diaResourceRates(curProject, woId, resourceType)
        f.ShowDialog()

        ' Project totals are recalculated only when the dialog returns OK. Cancel leaves the cost
        ' model unchanged.
        If f.DialogResult = DialogResult.OK Then
            clsCostModel.CalcPrjMaster(False, "Project Resource Pricing Updated", False)
            StopWaitForm()
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here once
        ' its result has been read.
        f.Dispose()
    End Sub

    Private Sub btnLaborPricing_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLaborPricing.ItemClick
        ResourcePricing(100)
    End Sub

    Private Sub btnEquipment_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEquipment.ItemClick
        ' Equipment is the only single category passed as a "%" pattern, not as a number.
        ResourcePricing("2%")
    End Sub

    Private Sub btnSubcontractors_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSubcontractors.ItemClick
        ResourcePricing(400)
    End Sub

    Private Sub btnOther_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOther.ItemClick
        ResourcePricing(500)
    End Sub

    Private Sub btnAllResources_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAllResources.ItemClick
        ResourcePricing("%")
    End Sub

End Class
