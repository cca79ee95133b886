' Brings pay items and cost items into the current cost model from Excel, either by reading a
' named sheet of a template workbook through DevExpress ExcelDataSource or by parsing
' tab-separated text from the clipboard. Each path builds new rows in the shared clsCostModel
' tables DT_CmoPayMa or DT_CmoCosMa and then calls the matching UpdatePayItems or UpdateCostItems.
' The pay item template import also recalculates the project afterwards with CalcPrjMaster. Pay
' item numbers come from NextCmoPayNo. In the cost item imports and the pay item paste, a unit of
' measure longer than four characters is replaced through a modal UM library picker, which falls
' back to LS on cancel.
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports DevExpress.XtraEditors
Imports DevExpress.DataAccess.Excel
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel

Imports DevExpress.XtraBars

Imports System.Collections.Immutable
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports Prirolio.MySqlConnections

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Folder holding the import workbooks; file names are appended by plain concatenation, so the
    ''' value must already end with a path separator.
    ''' </summary>
    Dim CostModelDirectoryPath As String

    ''' <summary>
    ''' Reads the PayItems sheet of the project's pay item template and adds one DT_CmoPayMa row per
    ''' line with a usable quantity, then saves and recalculates the project. A missing file only
    ''' shows an error and returns.
    ''' </summary>
    Sub ExcelPayItemTakeoffTemplateImport()
        Dim dirPath As String = CostModelDirectoryPath
        ' The project description goes through RemoveSpecialCharactersForFilePath so it can form
        ' part of the file name looked up in CostModelDirectoryPath.
        Dim vFileName As String = "Pay Items Template" & " - " & RemoveSpecialCharactersForFilePath(curProjectDesc) & ".xlsx"
        Dim fn As String = dirPath & vFileName
        If My.Computer.FileSystem.FileExists(fn) = False Then
            XtraMessageBox.Show("Could not locate file", "Pay Item Template", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim fileName As String = fn
        Dim WorkTaskSheetName As String = "PayItems"

        Dim execlDataSource As New ExcelDataSource With {
            .Name = "Excel Data Source",
            .FileName = fileName
        }
        Dim workTaskTableSettings As New ExcelTableSettings(WorkTaskSheetName)
        execlDataSource.SourceOptions = New ExcelSourceOptions(workTaskTableSettings)
        ' Fill loads the sheet into the data source; ToDataTable then yields a DataTable whose
        ' column names the loop below matches against grid captions.
        execlDataSource.Fill()

        Dim dtPayItems As New DataTable

        dtPayItems = ToDataTable(execlDataSource)

        ' Renames each sheet column whose name equals a grid column caption to that column's
        ' FieldName, so the later lookups by field name work; any other column is copied only if
        ' its name already equals a field name.
        For Each col As DataColumn In dtPayItems.Columns
            Dim colName = col.ColumnName
            For Each col2 As GridColumn In dgvCmoPayMa.Columns
                Dim colName2 = col2.Caption
                If colName = colName2 Then
                    col.ColumnName = col2.FieldName
                    Exit For
                End If
            Next
        Next


        Dim rows As Integer = dtPayItems.Rows.Count
        Dim currentRow As Integer = 1
        ' Numbering starts at NextCmoPayNo and advances by UserPayItemIncrement only after a row
        ' is added, so skipped rows use no number; e.g. a start of 100 with increment 10 gives
        ' 100, 110 and 120 to three imported rows.
        Dim payNoInc As Integer = NextCmoPayNo(clsCostModel.curProject, clsCostModel.WoId)
        StartWaitForm("Importing row " & currentRow & " of " & rows, "Loading...")
        For Each row As DataRow In dtPayItems.Rows
            currentRow += 1
            ' Called again for each row to update the progress message.
            StartWaitForm("Importing row " & currentRow & " of " & rows, "Loading...")
            ' Any exception inside a row drops that row without a message and the loop goes on;
            ' the number counter is not advanced, because the increment follows Rows.Add.
            Try
                Dim fld As String = colCmoPayQt.FieldName
                Dim objPayQty As Object = row(fld)
                ' Rows are skipped when the quantity cell is empty, not a number or zero; e.g. a
                ' blank cell, 'TBD' and '0' all produce no pay item.
                If objPayQty Is Nothing OrElse IsDBNull(objPayQty) Then Continue For
                Dim decPayQty As Decimal
                If Not Decimal.TryParse(objPayQty.ToString(), decPayQty) Then Continue For
                If decPayQty = 0 Then Continue For
                ' A unit of measure not yet in dtUm is added and saved with UpdateUm before the
                ' pay item uses it; Rows.Find searches dtUm by its primary key.
                If dtPayItems.Columns.Contains(colCmoPayUm.FieldName) AndAlso Not IsDBNull(row(colCmoPayUm.FieldName)) AndAlso row(colCmoPayUm.FieldName) IsNot Nothing Then
                    Dim strUm = row(colCmoPayUm.FieldName).ToString.Trim
                    If strUm <> "" Then
                        Dim umRow = dtUm.Rows.Find(strUm)
                        If umRow Is Nothing Then
                            umRow = dtUm.NewRow
                            umRow.Item("UmId") = strUm
                            dtUm.Rows.Add(umRow)
                            UpdateUm()
                        End If
                    End If

                End If

                Dim dr As DataRow = clsCostModel.DT_CmoPayMa.NewRow
                For Each col As DataColumn In dtPayItems.Columns
                    Dim sCol As GridColumn = dgvCmoPayMa.Columns.ColumnByFieldName(col.ColumnName)
                    ' Only grid columns tagged "Import" that also exist in DT_CmoPayMa are copied;
                    ' empty cells stay unset so the new row keeps its defaults.
                    If sCol IsNot Nothing AndAlso sCol.Tag = "Import" Then
                        If clsCostModel.DT_CmoPayMa.Columns.Contains(col.ColumnName) Then
                            If Not IsDBNull(row(col.ColumnName)) AndAlso row(col.ColumnName) IsNot Nothing Then
                                Dim value = row(col.ColumnName)
                                If TypeOf value Is String Then
                                    ' Safe to treat as String
                                    dr.Item(col.ColumnName) = value.ToString.Trim
                                Else
                                    ' It's a number (Double, Decimal, etc.) - keep it as is
                                    dr.Item(col.ColumnName) = value
                                End If
                            End If
                        End If
                    End If
                Next

                ' CmoPayNo is always taken from the running counter, even when the sheet supplies
                ' a value for it.
                dr("CmoPayNo") = payNoInc
                clsCostModel.DT_CmoPayMa.Rows.Add(dr)
                payNoInc += UserPayItemIncrement
            Catch ex As Exception
            End Try
        Next
        ' Saving happens once after all rows, then CalcPrjMaster recalculates; the wait form stays
        ' open until StopWaitForm.
        clsCostModel.UpdatePayItems()

        StartWaitForm("Updating Database", "Loading...")
        clsCostModel.CalcPrjMaster(False, "", False)
        StopWaitForm()
    End Sub

    ''' <summary>
    ''' Reads the CostItems sheet of the workbook named in the pay item's CmoPayImportFile and adds
    ''' each row with a nonzero numeric Qty as a cost item under that pay item, saving and syncing
    ''' row by row. When no file name is stored or the file is missing, the user may create a new
    ''' template instead; either answer ends the import.
    ''' </summary>
    Sub ExcelCostItemTakeoffTemplateImport(drPayItem As DataRow)
        Dim dirPath As String = CostModelDirectoryPath
        ' ToString turns a DBNull file name into an empty string, so this line does not fail; the
        ' null case is handled just below.
        Dim vFileName As String = drPayItem.Item("CmoPayImportFile").ToString
        Dim fn As String = dirPath & vFileName
        If IsDBNull(drPayItem.Item("CmoPayImportFile")) Then
            Dim result = XtraMessageBox.Show("Could not locate file, do you want to create new file?", "Work Task Template", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
            If result = DialogResult.Yes Then
                CreateExcelCostItemImportTemplate(drPayItem)
                Exit Sub
            Else
                Exit Sub
            End If
        ElseIf Not My.Computer.FileSystem.FileExists(fn) Then
            Dim result = XtraMessageBox.Show("Could not locate file, do you want to create new file?", "Work Task Template", MessageBoxButtons.YesNo, MessageBoxIcon.Error)
            If result = DialogResult.Yes Then
                CreateExcelCostItemImportTemplate(drPayItem)
                Exit Sub
            Else
                Exit Sub
            End If

        End If

        Dim fileName As String = fn
        Dim WorkTaskSheetName As String = "CostItems"

        Dim execlDataSource As New ExcelDataSource With {
            .Name = "Excel Data Source",
            .FileName = fileName
        }
        Dim workTaskTableSettings As New ExcelTableSettings(WorkTaskSheetName)
        execlDataSource.SourceOptions = New ExcelSourceOptions(workTaskTableSettings)
        execlDataSource.Fill()

        Dim dtPayItems As New DataTable

        dtPayItems = ToDataTable(execlDataSource)

        Dim cmoPayId As Integer = drPayItem("CmoPayId")

        Dim cosSeqInc As Integer = NextCmoPayNo(clsCostModel.curProject, clsCostModel.WoId)
        ' Columns are read by the header texts Qty, Library Id, Sequence, Plug Sub Unit, Trade,
        ' Description, UM and Notes; indexing a header the sheet lacks throws, and no handler here
        ' catches it.
        For Each row In dtPayItems.Rows
            Dim qty = row("Qty")
            ' Non-numeric and zero quantities skip the row; e.g. Qty 'n/a' or 0 is skipped, while
            ' 2.5 is imported.
            If IsNumeric(qty) Then
                If qty = 0 Then
                    Continue For
                End If
            Else
                Continue For
            End If
            Dim drNewRow As DataRow = clsCostModel.DT_CmoCosMa.NewRow
            drNewRow("CmoPayId") = cmoPayId
            Dim libraryId = row("Library Id")
            Dim sequence = row("Sequence")
            If IsNumeric(sequence) Then
                drNewRow(colCmoCosMaSeq.FieldName) = row("Sequence")
            Else
            End If
            If IsDBNull(row("Plug Sub Unit")) Then
            Else
                drNewRow(colCmoCostPlugSubUp.FieldName) = row("Plug Sub Unit")
            End If

            ' A numeric Library Id links the item to a library entry; otherwise the Trade text is
            ' matched against TradeCodeDesc in dtTrades and the first match supplies TdeId. Single
            ' quotes are doubled so a trade text containing an apostrophe stays a valid Select
            ' filter, and no match leaves TdeId unset.
            If IsNumeric(libraryId) Then
                drNewRow("CmoCosLibId") = libraryId
            Else
                Dim tradeSr As String = ""
                If IsDBNull(row("Trade")) OrElse row("Trade").ToString = String.Empty Then
                Else
                    tradeSr = row("Trade").ToString
                    Dim drTrade As DataRow() = dtTrades.Select("TradeCodeDesc='" & tradeSr.Replace("'", "''") & "'")
                    If drTrade.Count < 1 Then
                    Else
                        Dim tradeId As Integer = drTrade(0).Item("TdeId")
                        drNewRow("TdeId") = tradeId
                    End If
                End If
            End If



            Dim strDesc As String = row("Description").ToString
            ' Descriptions are cut to 255 characters; e.g. a 300-character text keeps its first
            ' 255.
            If strDesc.Length > 255 Then
                strDesc = strDesc.Substring(0, 255)
            End If
            drNewRow("CmoCosMaDe") = strDesc
            drNewRow("CmoCosMaQ1") = qty


            Dim um As String = row("UM").ToString

            ' A unit longer than four characters opens the UM library picker in a modal dialog;
            ' the focused UM row is used on OK, and LS on any other result.
            If um.Length > 4 Then
                XtraMessageBox.Show("UM is not valid, please select a UM from PriroLio.", "Excel Import")
                Dim diaUM As New diaUserControl
                Dim xucU As New xucUmLibrary
                xucU.Parent = diaUM.pnlMain
                xucU.Dock = DockStyle.Fill
                diaUM.ShowDialog()
                If diaUM.DialogResult = DialogResult.OK Then
                    Dim drU As DataRow = xucU.dgvUm.GetFocusedDataRow
                    um = drU.Item("UmId")
                Else
                    XtraMessageBox.Show("UM was not selected, UM is set to LS.", "Excel Import")
                    um = "LS"
                End If
            End If
            drNewRow("CmoCosMaQ1Um") = um
            drNewRow("CmoCosMaNo") = row("Notes")
            ' Each row is saved with UpdateCostItems and passed to SyncCostItem at once, so rows
            ' processed before an exception stay saved.
            clsCostModel.DT_CmoCosMa.Rows.Add(drNewRow)
            clsCostModel.UpdateCostItems()
            clsCostModel.SyncCostItem(drNewRow)
        Next

    End Sub

    ''' <summary>
    ''' Pastes clipboard text copied from Excel as cost items under the given pay item. Without cost
    ''' each line holds description, quantity and UM; with IncludeCost it adds CmoCostPlugLabUp,
    ''' EqpUp, MatUp, SubUp, OthUp and CmoCosMaNo values, nine columns in all.
    ''' </summary>
    Sub ExcelPasteCostItems(drPayItem As DataRow, IncludeCost As Boolean)
        Try
            ' Define line and column delimiters
            Dim lineDelimiter As Char() = {vbCr, vbLf}
            Dim columnDelimiter As Char() = {vbTab}
            Dim cmoPayId As Integer = drPayItem.Item("CmoPayId")

            ' Get the data object from the clipboard
            Dim iData As IDataObject = Clipboard.GetDataObject()

            ' Retrieve the data in text format
            Dim clipBoardData As String = CType(iData.GetData(DataFormats.Text), String)

            ' Split the data into lines
            Dim lines() As String = clipBoardData.Split(lineDelimiter, StringSplitOptions.RemoveEmptyEntries)
            ' Splitting on both CR and LF with RemoveEmptyEntries means CR LF line ends produce no
            ' blank entries; e.g. two lines each ending in CR LF give exactly two entries.
            Dim lineNumber As Integer = 0

            Dim cosSeqInc As Integer = NextCmoPayNo(clsCostModel.curProject, clsCostModel.WoId)
            ' Split the first line into columns
            Dim columns() As String = lines(lineNumber).Split(columnDelimiter)

            ' Only the first line's column count is checked: nine with IncludeCost, three without.
            If IncludeCost Then
                If columns.Length = 9 Then
                Else
                    XtraMessageBox.Show("You have copied too many Columns, you can only paste 4 columns: Client No., Description, Qty and UM, Please re-copy and try again", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            Else
                If columns.Length = 3 Then
                Else
                    XtraMessageBox.Show("You have copied too many Columns, you can only paste 4 columns: Client No., Description, Qty and UM, Please re-copy and try again", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            End If
            ' A later line with fewer columns throws on indexing and ends the paste with the
            ' message below; lines already processed stay added and saved.
            Try
                ' Process the data
                While lineNumber < lines.Length
                    ' Split each line into columns
                    columns = lines(lineNumber).Split(columnDelimiter)
                    ' A line whose first cell is empty is skipped without adding a row.
                    If columns(0) = "" Then
                    Else
                        Dim drNewRow As DataRow = clsCostModel.DT_CmoCosMa.NewRow
                        drNewRow("CmoPayId") = cmoPayId
                        Dim strDesc As String = columns(0)
                        If strDesc.Length > 255 Then
                            strDesc = strDesc.Substring(0, 255)
                        End If
                        drNewRow("CmoCosMaDe") = strDesc

                        ' Quantity and the cost cells are assigned as text; DataRow converts them
                        ' to each column's type, and text that cannot convert throws into the
                        ' handler below.
                        drNewRow("CmoCosMaQ1") = columns(1)


                        Dim um = columns(2)
                        If um.Length > 4 Then
                            XtraMessageBox.Show("UM is not valid, please select a UM from PriroLio.", "Excel Import")
                            Dim diaUM As New diaUserControl
                            Dim xucU As New xucUmLibrary
                            xucU.Parent = diaUM.pnlMain
                            xucU.Dock = DockStyle.Fill
                            diaUM.ShowDialog()
                            If diaUM.DialogResult = DialogResult.OK Then
                                Dim drU As DataRow = xucU.dgvUm.GetFocusedDataRow
                                um = drU.Item("UmId")
                            Else
                                XtraMessageBox.Show("UM was not selected, UM is set to LS.", "Excel Import")
                                um = "LS"
                            End If
                        End If
                        drNewRow("CmoCosMaQ1Um") = um
                        If IncludeCost Then
                            ' Empty cost cells leave the column unset rather than writing zero.
                            If columns(3) = "" Then
                            Else
                                Dim costPlugLabUp = columns(3)
                                drNewRow("CmoCostPlugLabUp") = costPlugLabUp
                            End If
                            If columns(4) = "" Then
                            Else
                                Dim costPlugEqpUp = columns(4)
                                drNewRow("CmoCostPlugEqpUp") = costPlugEqpUp

                            End If
                            If columns(5) = "" Then
                            Else
                                Dim costPlugMatUp = columns(5)
                                drNewRow("CmoCostPlugMatUp") = costPlugMatUp
                            End If
                            If columns(6) = "" Then
                            Else
                                Dim costPlugSubUp = columns(6)
                                drNewRow("CmoCostPlugSubUp") = costPlugSubUp
                            End If
                            If columns(7) = "" Then
                            Else
                                Dim costPlugOthUp = columns(7)
                                drNewRow("CmoCostPlugOthUp") = costPlugOthUp
                            End If
                            If columns(8) = "" Then
                            Else
                                Dim cosMaNo = columns(8)
                                drNewRow("CmoCosMaNo") = cosMaNo
                            End If
                        End If
                        ' The new cost item takes its PrjPhId from the pay item's CmoPaySuId when
                        ' that is set.
                        If IsDBNull(drPayItem.Item("CmoPaySuId")) Then
                        Else
                            drNewRow("PrjPhId") = drPayItem.Item("CmoPaySuId")
                        End If
                        clsCostModel.DT_CmoCosMa.Rows.Add(drNewRow)
                        clsCostModel.UpdateCostItems()
                    End If
                    lineNumber += 1
                End While
            Catch ex As Exception
                XtraMessageBox.Show("Columns were not in the correct order or have data issues!", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End Try
        Catch ex As Exception
            ' Reached as well when the clipboard has no text or no lines, since splitting or
            ' indexing then throws.
            XtraMessageBox.Show("Could not import, make sure you have copied data correctly!", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Sub


    ''' <summary>
    ''' Pastes five-column clipboard text (client number, description, quantity, UM, sub plug unit
    ''' cost) as new pay items whose unit and total cost are taken from the sub plug unit value.
    ''' </summary>
    Sub ExcelPastePayItemsWithSubCost()
        ' Define line and column delimiters
        Dim lineDelimiter As Char() = {vbCr, vbLf}
        Dim columnDelimiter As Char() = {vbTab}

        ' Get the data object from the clipboard
        Dim iData As IDataObject = Clipboard.GetDataObject()

        ' Retrieve the data in text format
        Dim clipBoardData As String = CType(iData.GetData(DataFormats.Text), String)

        ' Split the data into lines
        Dim lines() As String = If(clipBoardData, "").Split(lineDelimiter, StringSplitOptions.RemoveEmptyEntries)
        ' Missing or empty clipboard text ends the paste without a message.
        If lines.Length = 0 Then Exit Sub
        Dim lineNumber As Integer = 0
        Dim payNoInc As Integer = NextCmoPayNo(clsCostModel.curProject, clsCostModel.WoId)

        ' Split the first line into columns
        Dim columns() As String = lines(lineNumber).Split(columnDelimiter)
        ' As with cost items, only the first line is checked for exactly five columns.
        If columns.Length = 5 Then
        Else
            XtraMessageBox.Show("You have copied too many/too few Columns, you can only paste 5 columns: Client No., Description, Qty and UM, Sub Plug Unit, Please re-copy and try again", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Try
            ' Process the data
            While lineNumber < lines.Length
                ' The id and pay number are fetched anew for each line, before that line's row is
                ' added and saved, rather than taken from a running counter.
                Dim payItemId As Integer = MySqlConnections.GetMaxValue("cmopayma", "CmoPayId", 10000)
                ' Split each line into columns
                columns = lines(lineNumber).Split(columnDelimiter)

                ' Add the data to the DataTable
                Dim drNewRow As DataRow = clsCostModel.DT_CmoPayMa.NewRow
                drNewRow("CmoPayId") = payItemId
                drNewRow("CmoPayNo") = NextCmoPayNo(clsCostModel.curProject, clsCostModel.WoId)
                drNewRow("CmoPayCl") = columns(0)

                If columns(1).Length > 255 Then
                    drNewRow("CmoPayDe") = columns(1).Substring(0, 255)
                Else
                    drNewRow("CmoPayDe") = columns(1)
                End If
                ' Implicit conversion from text: a non-numeric quantity or sub unit throws and
                ' ends the paste with the message below, keeping earlier lines.
                Dim qty As Decimal = columns(2)
                Dim um = columns(3)
                Dim SubPlugUnit As Decimal = columns(4)
                ' The total is sub plug unit times quantity rounded to 8 places; e.g. quantity
                ' 12.5 and unit 40 give 500, stored both as the sub plug total and as the pay
                ' item's total cost.
                Dim tUnit As Decimal = Math.Round(SubPlugUnit * qty, 8)
                drNewRow("CmoPayQt") = Math.Round(qty, 8)
                drNewRow("CmoPayCostPlugSubUp") = Math.Round(SubPlugUnit, 8)
                drNewRow("CmoPayCostPlugSubTot") = tUnit
                drNewRow("CmoPayCostUp") = Math.Round(SubPlugUnit, 8)
                drNewRow("CmoPayCostTot") = tUnit
                drNewRow("CmoPayCostSource") = 2


                If um.Length > 4 Then
                    XtraMessageBox.Show("UM is not valid, please select a UM from PriroLio.", "Excel Import")
                    Dim diaUM As New diaUserControl
                    Dim xucU As New xucUmLibrary
                    xucU.Parent = diaUM.pnlMain
                    xucU.Dock = DockStyle.Fill
                    diaUM.ShowDialog()
                    If diaUM.DialogResult = DialogResult.OK Then
                        Dim drU As DataRow = xucU.dgvUm.GetFocusedDataRow
                        drNewRow("CmoPayUm") = drU.Item("UmId")
                    Else
                        XtraMessageBox.Show("UM was not selected, UM is set to LS.", "Excel Import")
                        drNewRow("CmoPayUm") = "LS"
                    End If
                    ' The picker dialog is disposed after each use.
                    diaUM.Dispose()
                Else
                    drNewRow("CmoPayUm") = um
                End If


                clsCostModel.DT_CmoPayMa.Rows.Add(drNewRow)
                clsCostModel.UpdatePayItems()

                lineNumber += 1
            End While
        Catch ex As Exception
            XtraMessageBox.Show("Columns were not in the correct order or have data issues!", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Runs ExcelPastePayItems first, then asks whether to call SyncPayItems with defTemplate; No
    ''' leaves the result of the paste as it is.
    ''' </summary>
    Private Sub PasteFromExcel()
        ExcelPastePayItems()
        Dim result = XtraMessageBox.Show("Do you want to Sync with Library or Project?", "Paste From Excel", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            SyncPayItems(defTemplate)
        End If
    End Sub


End Class
