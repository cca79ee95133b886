' Drives the cost-model form's ribbon tools and grid events: it builds Excel takeoff templates for
' pay items and work tasks, creates pay or cost items from a trade picked in a dialog, exports the
' active grid to Excel, clears quote data when an awarded quote line is deleted, and
' back-calculates markup when a target fee or price is typed. Most button handlers commit pending
' grid edits first, check that the focused row is a real data row, then hand off to private
' helpers. The helpers fill a throwaway grid, copy a layout from a grid on the form and pass it to
' CreateExcelTakeoffTemplate. Rows are added to or changed in the shared clsCostModel tables,
' saved through UpdatePayItems or UpdateCostItems, and then totals are recalculated with
' CalcPrjMaster. The trade dialogs depend on a temporary "Selected" column that is added to
' dtTrades before the dialog opens and removed in a Finally block.
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports MySqlConnector
Imports Newtonsoft.Json
Imports CaltaBex
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Net.Mail
Imports System.Net.WebSockets
Imports System.Runtime.InteropServices
Imports System.Text.Json

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' This table and its adapter are always passed together to UpdateDatatable by
    ''' UpdateCostTotals, which runs after project-row edits and updates, so both need to be
    ''' assigned before the project grid is edited.
    ''' </summary>
    Public dtCostTotals As DataTable
    Public taCostTotals As MySqlDataAdapter

#Region "Tools"
    ''' <summary>
    ''' Only acts when the active view is dgvCmoPayMa. If the focused pay item has a stored template
    ''' that still exists, it is opened. If none is stored, a new one is created. If the stored file
    ''' is missing, the user is asked whether to create it again.
    ''' </summary>
    Private Sub btnExcelTakeoffTemplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExcelTakeoffTemplate.ItemClick

        CommitCellChanges(ActiveGridView)

        Dim dgv As GridView = ActiveGridView
        If dgv.Name = "dgvCmoPayMa" Then
            Dim curHwnd As Integer = dgv.FocusedRowHandle
            ' The new-item row and the auto-filter row have no DataRow behind them, so both are
            ' rejected before GetFocusedDataRow is used.
            If curHwnd = GridControl.NewItemRowHandle Then
                XtraMessageBox.Show("Please Select a valid row And Try again.")
                Exit Sub
            ElseIf dgv.IsFilterRow(curHwnd) Then
                XtraMessageBox.Show("Please Select a valid row And Try again.")
                Exit Sub
            End If
            Dim dr As DataRow = dgv.GetFocusedDataRow
            ' A null CmoPayImportFile means no template has been made yet.
            ' CreateExcelCostItemImportTemplate writes the file name back into this column once it
            ' has built the file.
            If IsDBNull(dr("CmoPayImportFile")) Then
                CreateExcelCostItemImportTemplate(dr)
            Else
                ' The stored value is a bare file name joined to CostModelDirectoryPath by plain
                ' concatenation, so the directory path must already end with a separator.
                Dim FileName As String = CostModelDirectoryPath & dr("CmoPayImportFile")
                If My.Computer.FileSystem.FileExists(FileName) = True Then
                    modExcel.OpenExcelFile(FileName)
                Else
                    Dim response As DialogResult = XtraMessageBox.Show("Could not locate file, do you want to create new file?",
                                                                           "Work Task Template",
                                                                           MessageBoxButtons.YesNo,
                                                                           MessageBoxIcon.Error)
                    If response = DialogResult.Yes Then
                        CreateExcelCostItemImportTemplate(dr)
                    Else
                        Exit Sub
                    End If
                End If
            End If
        Else
            XtraMessageBox.Show("Please Select a Pay Item",
                                   "Work Task Template",
                                   MessageBoxButtons.OK,
                                   MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Copies the pay-item table, binds it to a temporary grid that carries the dgvCmoPayMa layout,
    ''' and writes a pay-item takeoff workbook named after the current project description.
    ''' </summary>
    Private Sub CreateExcelPayItemImportTemplate()

        'file name and path
        Dim DirectoryPath = CostModelDirectoryPath
        Dim FileName As String = "Pay Items Template - " & curProjectDesc & ".xlsx"
        FileName = RemoveSpecialCharactersForFilePath(FileName)
        Dim FullFilePath = DirectoryPath & FileName
        FullFilePath = FullFilePath
        Dim killPayCostCount As Boolean = False

        Dim dtCms As New DataTable
        ' The template is built from a copy, so the sample row added below never reaches
        ' clsCostModel.DT_CmoPayMa or the database.
        dtCms = clsCostModel.DT_CmoPayMa.Copy

        If dtCms.Rows.Count = 0 Then
            ' With zero pay items the template still gets one row, CmoPayId 0 with description
            ' "Sample Pay Item", so the workbook has a row that shows the expected layout.
            Dim newdr As DataRow = dtCms.NewRow
            newdr("CmoPayId") = 0
            newdr("CmoPayDe") = "Sample Pay Item"
            dtCms.Rows.Add(newdr)
        End If

        'create template
        Dim xmlFilePath = Path.Combine(
            System.Windows.Forms.Application.StartupPath,
            "Layouts\Layout_PayItemImportPlugUnits.xml"
            )

        ' The grid is parented to npgSpreadsheet so it is created and can bind data. Both the grid
        ' and its view are disposed by the Using blocks once the workbook has been written.
        Using grc As New GridControl With {
                .Name = "grc",
                .Parent = npgSpreadsheet,
                .Dock = DockStyle.Fill
            }
            Using dgv As GridView = TryCast(grc.MainView, GridView)
                grc.DataSource = dtCms
                ' ForceInitialize makes the grid build its columns from dtCms before the layout is
                ' copied onto the view.
                grc.ForceInitialize()
                ' Assign copies the pay-item grid's column and view settings onto the temporary
                ' view. Passing False leaves that grid's event handlers behind.
                dgv.Assign(dgvCmoPayMa, False)
                dgv.Tag = "PayItems"
                CreateExcelTakeoffTemplate(FullFilePath, dgv, DirectoryPath)
            End Using
        End Using

        If killPayCostCount = True Then
            clsCostModel.DT_CmoPayMa.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Builds a work-task workbook for one pay item from that item's detail rows and records the
    ''' file name on the pay item. Example: CmoPayId 12 with the description "Concrete foundation
    ''' walls including forms" becomes "12 Concrete foundation walls including f", which is exactly
    ''' 40 characters before the prefix and extension are added.
    ''' </summary>
    Private Sub CreateExcelCostItemImportTemplate(drPayItem As DataRow)

        Dim payDisplayText As String = drPayItem("CmoPayId") & " " & drPayItem("CmoPayDe")
        If payDisplayText.Length > 40 Then
            payDisplayText = payDisplayText.Substring(0, 40)
        End If

        'file name and path
        Dim DirectoryPath = CostModelDirectoryPath
        Dim FileName As String = "Work Tasks Template - Pay Item " & payDisplayText & ".xlsx"
        FileName = RemoveSpecialCharactersForFilePath(FileName)
        Dim FullFilePath = DirectoryPath & FileName
        FullFilePath = FullFilePath

        'create template
        Dim xmlFilePath = Path.Combine(
            System.Windows.Forms.Application.StartupPath,
            "Layouts\layCostItemImport_SubUnit.xml"
            )

        ' GetDetailView returns Nothing for a collapsed master row, so the focused pay item is
        ' expanded first. Level 0 is the first detail relation.
        dgvCmoPayMa.ExpandMasterRow(dgvCmoPayMa.FocusedRowHandle)
        Dim dgvPJ As GridView = dgvCmoPayMa.GetDetailView(dgvCmoPayMa.FocusedRowHandle, 0)

        ' When there is no detail view or it has no rows, no file is written and CmoPayImportFile
        ' is left unchanged.
        If dgvPJ IsNot Nothing AndAlso dgvPJ.RowCount > 0 Then

            ' frmImportGrid only hosts a grid and is never shown. Its grid is bound to the
            ' work-task detail rows, takes the dgvCmoCosMa layout, and then has the saved XML
            ' layout laid over it.
            Using frmMi As New frmImportGrid
                With frmMi
                    With .grcImport
                        .DataSource = dgvPJ.DataSource
                    End With
                    .dgvImport.Tag = "CostItems"
                    .dgvImport.Assign(dgvCmoCosMa, False)
                    .dgvImport.RestoreLayoutFromXml(xmlFilePath)
                    CreateExcelTakeoffTemplate(FullFilePath, .dgvImport, DirectoryPath)
                End With
                ' Only the file name is stored, which matches how the click handler rebuilds the
                ' full path. UpdatePayItems saves it, so the next click opens this file instead of
                ' creating a new one.
                drPayItem("CmoPayImportFile") = FileName
                clsCostModel.UpdatePayItems()
            End Using
        Else
            XtraMessageBox.Show("No Work Tasks rows exist, add Work Tasks to takeoff and try again.",
                                  "Work Task Template",
                                  MessageBoxButtons.OK,
                                  MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Shows the trade dialog and, on OK, creates one pay item from the trade in the focused node.
    ''' </summary>
    Private Sub btnCreatePayItemFromTrade_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreatePayItemFromTrade.ItemClick
        Using frmTI As New frmTdeSetup

            With frmTI
                ' CheckBoxRowSelect is replaced by RowSelect before the dialog opens, so only the
                ' focused node's TdeId drives what is created.
                .tlsTrades.OptionsSelection.MultiSelect = True
                .tlsTrades.OptionsSelection.MultiSelectMode = DevExpress.XtraTreeList.TreeListMultiSelectMode.CheckBoxRowSelect

                'add selection column
                .formType = "Import"
                ' The column is Boolean, defaults to False and rejects nulls, so a "Selected=True"
                ' filter matches only ticked rows. It has to be removed in Finally, because adding
                ' a column with the same name again would throw a DuplicateNameException.
                Dim column As DataColumn = New DataColumn("Selected", Type.GetType("System.Boolean"))
                column.DefaultValue = False
                column.AllowDBNull = False
                dtTrades.Columns.Add(column)
                Try
                    .tlsTrades.OptionsSelection.MultiSelectMode = DevExpress.XtraTreeList.TreeListMultiSelectMode.RowSelect

                    .ShowDialog()

                    If .DialogResult = DialogResult.OK Then
                        Dim TradeId As Integer = .tlsTrades.FocusedNode("TdeId")
                        CreateItemsFromTrade("PayItem", TradeId)
                    End If

                Finally
                    'cleanup datatable
                    dtTrades.Columns.Remove("Selected")
                End Try

            End With 'frmTdeSetup
        End Using 'frmTdeSetup

    End Sub

    ''' <summary>
    ''' Builds a pay item ("PayItem") or a work task ("CostItem") from a trade row and saves it
    ''' immediately. Any other ItemType does nothing.
    ''' </summary>
    Private Sub CreateItemsFromTrade(ItemType As String, TradeId As Integer)

        Dim drsSelectedTrades As DataRow() = dtTrades.Select("Selected=True")

        Select Case ItemType
            Case "PayItem"
                Try
                    ' Rows.Find needs a primary key on dtTrades and returns Nothing when TradeId
                    ' is not in the table.
                    Dim drTrade As DataRow = dtTrades.Rows.Find(TradeId)
                    Dim tdeDesc As String = drTrade("TdeDesc")
                    Dim wpDesc As String
                    ' Trades with no TradeUm fall back to userDefUM as the unit of measure.
                    If IsDBNull(drTrade("TradeUm")) Then
                        wpDesc = userDefUM
                    Else
                        wpDesc = drTrade("TradeUm")
                    End If

                    ' The new pay item's CmoPayNo is the next number for the current project and
                    ' WoId.
                    Dim nextPaySeq As Integer = CostModel.NextCmoPayNo(clsCostModel.curProject, clsCostModel.WoId)

                    Dim drCmoPayMa As DataRow = clsCostModel.DT_CmoPayMa.NewRow
                    drCmoPayMa("CmoPayDe") = tdeDesc
                    drCmoPayMa("CmoPayUm") = wpDesc
                    drCmoPayMa("TdeId") = TradeId
                    drCmoPayMa("CmoPayNo") = nextPaySeq
                    clsCostModel.DT_CmoPayMa.Rows.Add(drCmoPayMa)
                    clsCostModel.UpdatePayItems()
                Finally

                End Try
            Case "CostItem"
                Try
                    Dim drPayItem As DataRow = dgvCmoPayMa.GetFocusedDataRow
                    ' The new work task is linked to the pay item focused in dgvCmoPayMa. Its
                    ' sequence comes from GetNextCostItemSequence for that pay item's row.
                    Dim cmoPayId As Integer = dgvCmoPayMa.GetFocusedRowCellValue(colCmoPayId)
                    Dim nextCostSeq As Integer = CostModel.GetNextCostItemSequence(drPayItem)
                    Dim drTrade As DataRow = dtTrades.Rows.Find(TradeId)
                    Dim tdeDesc As String = drTrade("TdeDesc")
                    Dim CostUom As String
                    If IsDBNull(drTrade("TradeUm")) Then
                        CostUom = userDefUM
                    Else
                        CostUom = drTrade("TradeUm")
                    End If

                    Dim drCmoCosMa As DataRow = clsCostModel.DT_CmoCosMa.NewRow
                    drCmoCosMa("CmoCosMaDe") = tdeDesc
                    drCmoCosMa("CmoCosMaQ1Um") = CostUom
                    drCmoCosMa("TdeId") = TradeId
                    drCmoCosMa("CmoPayId") = cmoPayId
                    drCmoCosMa("CmoCosMaSeq") = nextCostSeq
                    ' PrjPhaId is copied from the pay item's CmoPaySuId only when that value is
                    ' present. Otherwise the column keeps its default.
                    If IsDBNull(drPayItem("CmoPaySuId")) Then
                    Else
                        drCmoCosMa("PrjPhaId") = drPayItem("CmoPaySuId")
                    End If
                    nextCostSeq = nextCostSeq + 10
                    clsCostModel.DT_CmoCosMa.Rows.Add(drCmoCosMa)
                    clsCostModel.UpdateCostItems()
                Finally

                End Try
        End Select

    End Sub

#End Region

#Region "Dev Grid Layouts"
    ''' <summary>
    ''' The file name is the selected layout's display name, the project, the view kind and a
    ''' yyyyMMdd_HHmmss timestamp, for example "Standard_P100_CostItems_&lt;timestamp&gt;.xlsx". The
    ''' timestamp keeps repeated exports from overwriting each other.
    ''' </summary>
    Private Sub btnExportToExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportToExcel.ItemClick

        Dim DirectoryPath = CostModelDirectoryPath
        Dim FileName As String = DropDowns.rilCmoGridLayouts.GetDisplayValueByKeyValue(beiDevGridLayouts.EditValue) & "_" & curProject & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".xlsx"

        AddFolders(clsCostModel.prjDirectory, curProject)

        'determine active grid view (not project grid view)
        Dim dgvCurrent As GridView = ActiveGridView
        ' Only the pay-item, work-task and resource views can be exported. Any other active view
        ' stops here before a file is written.
        Select Case dgvCurrent.Name
            Case dgvCmoPayMa.Name
                FileName = DropDowns.rilCmoGridLayouts.GetDisplayValueByKeyValue(beiDevGridLayouts.EditValue) & "_" & curProject & "_PayItems_" & Now.ToString("yyyyMMdd_HHmmss") & ".xlsx"
            Case dgvCmoCosMa.Name
                FileName = DropDowns.rilCmoGridLayouts.GetDisplayValueByKeyValue(beiDevGridLayouts.EditValue) & "_" & curProject & "_CostItems_" & Now.ToString("yyyyMMdd_HHmmss") & ".xlsx"
            Case dgvCmoResMa.Name
                FileName = DropDowns.rilCmoGridLayouts.GetDisplayValueByKeyValue(beiDevGridLayouts.EditValue) & "_" & curProject & "_Resources_" & Now.ToString("yyyyMMdd_HHmmss") & ".xlsx"
            Case Else
                XtraMessageBox.Show("Please select a Pay Item, Work Task or Resource and try again.")
                Exit Sub
        End Select
        Dim FullFilePath = DirectoryPath & FileName

        'export grid data
        dgvCurrent.ZoomView()
        dgvCurrent.ExportToXlsx(FullFilePath)

        OpenExcelFile(FullFilePath)
        dgvCurrent.NormalView()

    End Sub

    ''' <summary>
    ''' Unlike the pay-item button, this always checks the focused row of dgvCmoPayMa, whatever view
    ''' is active, because the new work task is attached to that pay item.
    ''' </summary>
    Private Sub btnCostItemFromTrade_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostItemFromTrade.ItemClick

        CommitCellChanges(ActiveGridView)

        Dim dgv As GridView = dgvCmoPayMa
        Dim curHwnd As Integer = dgv.FocusedRowHandle
        If curHwnd = GridControl.NewItemRowHandle Then
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        ElseIf dgv.IsFilterRow(curHwnd) Then
            XtraMessageBox.Show("Please select a valid row and try again.")
            Exit Sub
        End If

        Using frmTI As New frmTdeSetup

            With frmTI
                .tlsTrades.OptionsSelection.MultiSelect = True
                .tlsTrades.OptionsSelection.MultiSelectMode = DevExpress.XtraTreeList.TreeListMultiSelectMode.CheckBoxRowSelect

                'add selection column
                .formType = "Import"
                Dim column As DataColumn = New DataColumn("Selected", Type.GetType("System.Boolean"))
                column.DefaultValue = False
                column.AllowDBNull = False
                dtTrades.Columns.Add(column)
                ' Checkbox selection is left on here, but only the focused node's TdeId is passed
                ' on.
                Try
                    .tlsTrades.OptionsSelection.MultiSelectMode = DevExpress.XtraTreeList.TreeListMultiSelectMode.CheckBoxRowSelect

                    .ShowDialog()

                    If .DialogResult = DialogResult.OK Then
                        Dim TradeId As Integer = .tlsTrades.FocusedNode("TdeId")
                        CreateItemsFromTrade("CostItem", TradeId)
                    End If

                Finally
                    'cleanup datatable
                    dtTrades.Columns.Remove("Selected")
                End Try

            End With 'frmTdeSetup
        End Using 'frmTdeSetup

    End Sub

    ''' <summary>
    ''' Runs after a trade row has been removed from an RFQ: the RFQ trade table is saved and then
    ''' synchronised.
    ''' </summary>
    Private Sub dgvRfqTdeSel_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles dgvRfqTdeSel.RowDeleted
        clsCostModel.UpdateRfqTrades()
        clsCostModel.RfqSync()
    End Sub

    ''' <summary>
    ''' Cancels the delete when any quote under the parent RFQ is awarded. SourceRowHandle is the
    ''' master row in dgvRfqMa that owns this detail view, so the parent RFQ comes from that row.
    ''' </summary>
    Private Sub dgvRfqTdeSel_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles dgvRfqTdeSel.RowDeleting
        Dim dgv As GridView = sender
        Dim RowHandle = dgv.SourceRowHandle

        Dim paRfqMa As DataRow = dgvRfqMa.GetDataRow(RowHandle)
        Dim drsRfqMacn As DataRow() = paRfqMa.GetChildRows("rfqma_rfqmacn")

        For Each drRfqMacn As DataRow In drsRfqMacn

            ' Each awarded child shows the message and sets Cancel, so two awarded quotes show the
            ' message twice.
            If drRfqMacn("RfqQteAward") = 1 Then
                XtraMessageBox.Show("RFQ has an awarded quote, please un-award all quotes prior to deleting trades.")
                e.Cancel = True
            End If

        Next

    End Sub

    ''' <summary>
    ''' The report to run is identified by the ribbon item's Tag.
    ''' </summary>
    Private Sub btnCostModel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostModelReport.ItemClick
        RunCustomReportProject(e.Item.Tag, curProject)
    End Sub

    Private Sub btnEditItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEditItem.ItemClick
        Dim dgv As GridView = ActiveGridView
        Select Case dgv.Name
            Case "CmoPayMa"
            Case "CmoCosMa"
            Case "CmoResMa"
        End Select
        ' The popup edit form is turned on only while ShowPopupEditForm is called, and in-place
        ' editing is restored straight afterwards.
        dgv.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.EditFormInplaceHideCurrentRow
        dgv.ShowPopupEditForm()
        dgv.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace

    End Sub

    Private Sub btnCreateTakeoffTemplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateTakeoffTemplate.ItemClick
        CommitCellChanges(ActiveGridView)
        CreateExcelPayItemImportTemplate()
    End Sub

    Private Sub btnCreateLibTakeoffTemplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreateLibTakeoffTemplate.ItemClick
    End Sub

    ''' <summary>
    ''' Commits pending edits, shows a wait form, imports the pay-item takeoff workbook and then
    ''' recalculates the project totals.
    ''' </summary>
    Private Sub btnImportTakeoffTemplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportTakeoffTemplate.ItemClick
        CommitCellChanges(ActiveGridView)
        StartWaitForm("Importing", "Loading...")
        ExcelPayItemTakeoffTemplateImport()
        clsCostModel.CalcPrjMaster(False, "", False)

    End Sub

    Private Sub btnRefreshData_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefreshData.ItemClick
        clsCostModel.FillCostModelTables(True)
    End Sub

    Private Sub dgvCmoQteMaCos_CustomizationFormSearch(sender As Object,
                                                   e As DevExpress.XtraGrid.Views.Grid.CustomizationFormSearchEventArgs) Handles dgvCmoQteMaCos.CustomizationFormSearch

    End Sub

    Private Sub dgvCmoQteMaCos_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvCmoQteMaCos.CellValueChanged

    End Sub

    ''' <summary>
    ''' Toggles the auto-filter row on whichever grid view is active.
    ''' </summary>
    Private Sub btnAutoFilterRow_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAutoFilterRow.ItemClick
        If ActiveGridView.OptionsView.ShowAutoFilterRow Then
            ActiveGridView.OptionsView.ShowAutoFilterRow = False
        Else
            ActiveGridView.OptionsView.ShowAutoFilterRow = True
        End If
    End Sub

    Private Sub dgvCmoCosMa_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles dgvCmoCosMa.ValidateRow

        Dim dgv As GridView = sender

        If dgv.IsNewItemRow(e.RowHandle) = True Then
        Else
        End If

    End Sub

    ''' <summary>
    ''' When an awarded quote line is deleted, the pay item (QteItemType 1) or work task
    ''' (QteItemType 2) it priced has its RFQ links cleared, its quote values set to 0 and its cost
    ''' source set back to 1. Other item types are not changed.
    ''' </summary>
    Private Sub dgvQteMaPay_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles dgvQteMaPay.RowDeleting
        Dim dgv As GridView = sender
        Dim drQteMaPay As DataRow = dgv.GetDataRow(e.RowHandle)
        ' CmoResLiId holds the id of the pay item or work task, which is looked up by primary key
        ' in the table that matches QteItemType.
        Dim PayLiId As Integer = drQteMaPay("CmoResLiId")
        Dim drRfqMa As DataRow = drQteMaPay.GetParentRow("rfqmacn_qtemapay").GetParentRow("rfqma_rfqmacn")


        'remove qtes as resource if award
        If drQteMaPay("QteAward") = 1 Then
            Select Case drQteMaPay("QteItemType")
                Case 1
                    Dim drPayItem As DataRow = clsCostModel.DT_CmoPayMa.Rows.Find(PayLiId)
                    drPayItem("RfqMaId") = System.DBNull.Value
                    drPayItem("CmoPayCostQuoteUp") = 0
                    drPayItem("CmoPayCostQuote") = 0
                    drPayItem("CmoPayCostSource") = 1
                    drPayItem("RfqCnId") = System.DBNull.Value
                    clsCostModel.UpdatePayItems()

                Case 2
                    Dim drCostItem As DataRow = clsCostModel.DT_CmoCosMa.Rows.Find(PayLiId)
                    drCostItem("RfqMaId") = System.DBNull.Value
                    drCostItem("CmoCosQuoteUp") = 0
                    drCostItem("CmoCosQuote") = 0
                    drCostItem("CmoCosSource") = 1
                    drCostItem("RfqCnId") = System.DBNull.Value
                    clsCostModel.UpdateCostItems()

            End Select
        End If
        ' Totals are recalculated on every quote-line delete, whether or not the line was awarded.
        clsCostModel.CalcPrjMaster(False, "", False)
    End Sub


#End Region

#Region "Project Master"
    ''' <summary>
    ''' Editing the target fee or target price back-calculates markup from the project's total cost.
    ''' Example: cost 100000 with fee 15000 gives 15, and cost 100000 with price 115000 gives
    ''' (115000-100000)/100000 = 0.15. In both cases targetMarkup becomes 0.15 and PrjMaTarget
    ''' becomes "15.00000000".
    ''' </summary>
    Private Sub dgvProject_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvProject.CellValueChanged

        Dim dgv As GridView = sender
        Dim dr As DataRow = dgv.GetDataRow(e.RowHandle)
        ' BeginDataUpdate and EndDataUpdate wrap the row changes and recalculation so the grid
        ' refreshes once at the end.
        dgv.BeginDataUpdate()
        CommitCellChanges(dgv)
        Dim cn As String = e.Column.Name
        Select Case cn
            Case colPrjMaTargetMarkup.Name
                clsCostModel.CalcPrjMaster(False, "", False)
            Case colPrjMaTargetFee.Name
                ' A zero total cost would make the markup division fail, so the user is warned and
                ' nothing is changed.
                If dgv.GetRowCellValue(dgv.FocusedRowHandle, colPrjMaTotCost) = 0 Then
                    XtraMessageBox.Show("Project has not cost, can not calculate Markup.", colPrjMaTargetFee.Caption)
                Else
                    Dim newMarkup As Decimal = (e.Value / dgv.GetRowCellValue(dgv.FocusedRowHandle, colPrjMaTotCost)) * 100
                    clsCostModel.targetMarkup = newMarkup / 100
                    Dim newPrice As Decimal = e.Value + dgv.GetRowCellValue(dgv.FocusedRowHandle, colPrjMaTotCost)
                    dr("PrjMaTarget") = newMarkup.ToString("n8")

                    'update Markup table
                    UpdateCostTotals()
                    clsCostModel.CalcPrjMaster(False, "", False)
                End If
            Case colPrjMaTargetPrice.Name
                If dgv.GetRowCellValue(dgv.FocusedRowHandle, colPrjMaTotCost) = 0 Then
                    XtraMessageBox.Show("Project has not cost, can not calculate Markup.", colPrjMaTargetFee.Caption)
                Else
                    Dim newMarkup As Decimal = (e.Value - dgv.GetRowCellValue(dgv.FocusedRowHandle, colPrjMaTotCost)) / dgv.GetRowCellValue(dgv.FocusedRowHandle, colPrjMaTotCost)
                    clsCostModel.targetMarkup = newMarkup
                    Dim newFee As Decimal = e.Value - dgv.GetRowCellValue(dgv.FocusedRowHandle, colPrjMaTotCost)
                    dr("PrjMaTarget") = (newMarkup * 100).ToString("n8")

                    'update Markup table
                    UpdateCostTotals()
                    clsCostModel.CalcPrjMaster(False, "", False)
                End If
        End Select
        dgv.EndDataUpdate()

    End Sub

    Private Sub dgvProject_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles dgvProject.RowUpdated
        UpdateCostTotals()
    End Sub

    ''' <summary>
    ''' Saves dtCostTotals through taCostTotals. It is called after target edits and after every
    ''' project row update.
    ''' </summary>
    Private Sub UpdateCostTotals()
        Call UpdateDatatable(dtCostTotals, taCostTotals, "")
    End Sub

    Private Sub dgvProject_RowStyle(sender As Object, e As RowStyleEventArgs) Handles dgvProject.RowStyle

    End Sub

    ''' <summary>
    ''' The original contract price is shown red and bold when it is below the target price, for
    ''' example 100000 against 110000. Both values go through ValidateDecimal before they are
    ''' compared.
    ''' </summary>
    Private Sub dgvProject_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles dgvProject.RowCellStyle

        Dim dgv As GridView = TryCast(sender, GridView)
        If e.Column.Name = colPrjMaContPriceOriginal.Name Then
            Dim dr As DataRow = dgv.GetDataRow(e.RowHandle)
            Dim val1 As Decimal = ValidateDecimal(dr("PrjMaContPriceOriginal"))
            Dim val2 As Decimal = ValidateDecimal(dr("PrjMaTargetPrice"))

            If val1 < val2 Then
                e.Appearance.ForeColor = Color.Red
                e.Appearance.FontStyleDelta = FontStyle.Bold
            End If
        End If

    End Sub

#End Region

End Class
