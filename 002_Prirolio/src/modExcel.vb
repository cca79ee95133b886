' Moves grid data to and from Excel workbooks. CreateExcelTakeoffTemplate writes a grid view to an
' .xlsx file, asking for a path when none is given, and then offers to open the file through
' OpenExcelFile. ExcelImportPayItemLibrary reads the LibraryPayItems sheet through a DevExpress
' ExcelDataSource and turns it into a DataTable with ToDataTable. It then merges each row into
' clsEstLibCostModel.DT_CmoPayMa, adding rows that have no id and editing rows that have one. A
' wait form covers the whole import and is stopped when the import finishes or fails.
Imports System.Collections
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.Data.Filtering.Helpers
Imports DevExpress.DataAccess.Excel
Imports DevExpress.DataAccess.Native.Excel
Imports DevExpress.Export
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports CaltaBex

Module modExcel
    Public Sub CreateExcelTakeoffTemplate(ExportPath As String, dgv As GridView, DirectoryPath As String)

        ' The active filter is read before detail printing is switched off and written back
        ' afterwards, so the export sees the same filtered rows the user had.
        Dim filter As String = dgv.ActiveFilterString
        dgv.OptionsPrint.PrintDetails = False

        dgv.ActiveFilterString = filter

        ' An empty path means the user picks the file; cancelling the dialog ends the export with
        ' nothing written.
        If ExportPath = "" Then
            Using sfd As New SaveFileDialog
                sfd.InitialDirectory = defDirectory
                sfd.FileName = "Takeoff Template.xlsx"
                sfd.DefaultExt = ".xlsx"
                If (sfd.ShowDialog() <> DialogResult.Cancel) Then
                    ExportPath = sfd.FileName
                Else
                    Exit Sub
                End If
            End Using
        End If
        Dim options As New XlsxExportOptionsEx()
        options.LayoutMode = DevExpress.Export.LayoutMode.Table
        options.SheetName = "Takeoff"
        ' The exported Excel table is named from the view's Tag at the moment the table is
        ' written.
        AddHandler options.BeforeExportTable, Sub(ea) ea.Table.Name = dgv.Tag

        Try
            ' The target folder is created first when it is missing, so the export does not fail
            ' on an absent folder.
            If My.Computer.FileSystem.DirectoryExists(DirectoryPath) Then
            Else
                MkDir(DirectoryPath)
            End If

            dgv.ExportToXlsx(ExportPath, options)
        Catch ex As Exception
            Dim sMsg As String = "The file could not be opened." & Environment.NewLine & Environment.NewLine &
                    "Path: " + ExportPath
            XtraMessageBox.Show(sMsg, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        If XtraMessageBox.Show("Do you want to open file?", "Takeoff Template", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            OpenExcelFile(ExportPath)
        End If

    End Sub
    ''' <summary>
    ''' Only an existing file is passed on to WebsiteLink. A missing file gets a plain message, and
    ''' an exception from the call gets the error dialog with the path.
    ''' </summary>
    Public Sub OpenExcelFile(ByVal filePath As String)
        Try
            ' Start Excel and open the file
            If File.Exists(filePath) Then
                WebsiteLink(filePath)
            Else
                MessageBox.Show("Excel file not found.")
            End If

        Catch ex As Exception
            Dim sMsg As String = "The file could not be opened." & Environment.NewLine & Environment.NewLine &
        "Path: " + filePath
            XtraMessageBox.Show(sMsg, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Flattens a filled ExcelDataSource into a DataTable. Its list is the DevExpress Excel
    ''' DataView, whose ViewColumns give the column names and types and read each ViewRow's values,
    ''' so Fill must have run before this is called.
    ''' </summary>
    Public Function ToDataTable(ByVal excelDataSource As ExcelDataSource) As DataTable
        Dim list As IList = DirectCast(excelDataSource, IListSource).GetList()
        Dim dv As DevExpress.DataAccess.Native.Excel.DataView = DirectCast(list, DevExpress.DataAccess.Native.Excel.DataView)

        Dim columns As List(Of ViewColumn) = dv.Columns

        Dim result As New DataTable()

        For i As Integer = 0 To columns.Count - 1
            Dim column As ViewColumn = columns(i)
            Dim columnName As String = column.Name
            ' Header names are trimmed so a header such as " UM " still matches the lookups by
            ' name. Two headers that differ only by surrounding spaces collide after trimming, and
            ' Columns.Add throws.
            result.Columns.Add(Trim(columnName), column.PropertyType)
        Next

        ' One buffer is reused for every row. Rows.Add copies its values into a new DataRow, so
        ' later rows do not overwrite earlier ones.
        Dim values() As Object = New Object(columns.Count - 1) {}
        For Each obj As ViewRow In list
            For i As Integer = 0 To values.Length - 1
                values(i) = columns(i).GetValue(obj)
            Next
            result.Rows.Add(values)
        Next
        Return result
    End Function
    ''' <summary>
    ''' Reads the LibraryPayItems sheet from a workbook the user picks and expects columns named Pay
    ''' Item Id, Description, UM, Unit Price and Notes; cancelling the file dialog does nothing.
    ''' </summary>
    Public Sub ExcelImportPayItemLibrary()
        Dim dialog As New OpenFileDialog()

        If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim strPath As String = dialog.FileName

        Dim excelDataSource As ExcelDataSource = New ExcelDataSource()
        excelDataSource.Name = "Excel Data Source"
        Dim workSheetName As String = "LibraryPayItems"
        StartWaitForm("Importing Pay Items", "Loading...")

        excelDataSource.FileName = strPath
        Dim tableSettings As ExcelTableSettings = New ExcelTableSettings(workSheetName)
        excelDataSource.SourceOptions = New ExcelSourceOptions(tableSettings)

        Try
            excelDataSource.Fill()
            Dim dt As DataTable = New DataTable
            dt = ToDataTable(excelDataSource)
            For Each row In dt.Rows
                Dim newRow As Boolean = True
                Dim nPayCodeId As Integer
                Dim drCmoPay As DataRow
                ' A blank id means a new pay item: it gets a fresh id from GetMaxValue and is
                ' added to DT_CmoPayMa after its fields are set. A filled id is looked up by
                ' primary key and edited in place. If no row has that key, Find returns Nothing,
                ' the next field assignment throws, and the import stops in the catch.
                If IsDBNull(row("Pay Item Id")) Then
                    drCmoPay = clsEstLibCostModel.DT_CmoPayMa.NewRow
                    nPayCodeId = GetMaxValue("cmopaylib", "CmoPayLibId", 10000)
                    drCmoPay("CmoPayLibId") = nPayCodeId
                Else
                    nPayCodeId = row("Pay Item Id")
                    drCmoPay = clsEstLibCostModel.DT_CmoPayMa.Rows.Find(nPayCodeId)
                    newRow = False
                End If

                Dim sDesc As String = row("Description")
                ' Descriptions are cut to their first 255 characters, so a 300-character text
                ' keeps 255 of them.
                If sDesc.Length > 255 Then sDesc = sDesc.Substring(0, 255)
                drCmoPay("CmoPayDe") = sDesc
                Dim sUm As String = row("UM")
                ' A UM longer than four characters is replaced by a choice from the UM library
                ' dialog, or by LS if the dialog is not confirmed. This prompt repeats for every
                ' such row.
                If sUm.Length > 4 Then 'UM is not valid 
                    XtraMessageBox.Show("UM is not valid, please select a UM from PriroLio.", "Excel Import")
                    Dim dialogseluser As New diaUserControl
                    Dim userControl As New xucUmLibrary
                    userControl.Parent = dialogseluser.pnlMain
                    userControl.Dock = DockStyle.Fill

                    dialogseluser.ShowDialog()
                    If dialogseluser.DialogResult = DialogResult.OK Then
                        Dim dataRow As DataRow = userControl.dgvUm.GetFocusedDataRow
                        sUm = dataRow("UmId")
                    Else
                        XtraMessageBox.Show("UM was not selected, UM is set to LS.", "Excel Import")
                        sUm = "LS"
                    End If
                    dialogseluser.Dispose()
                End If
                drCmoPay("CmoPayUm") = sUm
                Dim dUnitPrice As Decimal = 0.0
                ' An empty price cell is stored as 0.
                If IsDBNull(row("Unit Price")) Then
                Else
                    dUnitPrice = row("Unit Price")
                End If
                drCmoPay("CmoPayUp") = dUnitPrice
                drCmoPay("CmoPayNotes") = row("Notes")
                If newRow Then clsEstLibCostModel.DT_CmoPayMa.Rows.Add(drCmoPay)

                ' UpdatePayLibrary runs after each row, so rows handled before a failure have
                ' already gone through it by the time the error message appears.
                UpdatePayLibrary()
            Next
        Catch ex As Exception
            StopWaitForm()
            XtraMessageBox.Show("Could not import from file, check to make sure it's not open.", "Import Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        StopWaitForm()
    End Sub
End Module
