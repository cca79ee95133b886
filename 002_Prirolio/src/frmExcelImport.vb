' Loads a named Excel table from a workbook into a grid when the form opens, first asking the user
' for a file unless a caller already set FilePath.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Rebar
Imports DevExpress.DataAccess.Excel
Imports DevExpress.XtraEditors

Public Class frmExcelImport

    Private excelDataSource As New ExcelDataSource
    ''' <summary>
    ''' Set these before the form is shown, because the Load handler reads them.
    ''' </summary>
    Public ExcelTableName As String = "CostItems"
    Public FilePath As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmExcelImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        excelDataSource.Name = "Excel Data Source"

        If FilePath = "" Then
            Using dlgNewCasei As New DevExpress.XtraEditors.XtraOpenFileDialog
                ' If the user cancels or picks no file, the form closes and nothing is loaded.
                If dlgNewCasei.ShowDialog() <> System.Windows.Forms.DialogResult.OK OrElse dlgNewCasei.FileName = "" Then
                    Me.Close()
                    Return
                End If
                FilePath = dlgNewCasei.FileName
            End Using
        Else

        End If

        excelDataSource.FileName = FilePath
        Dim tableSettings As New DevExpress.DataAccess.Excel.ExcelTableSettings(ExcelTableName)
        excelDataSource.SourceOptions = New ExcelSourceOptions(tableSettings)

        ' The workbook is read before binding so that BestFitColumns can size the columns to the
        ' loaded rows.
        excelDataSource.Fill()

        grcExcelData.DataSource = excelDataSource

        dgvExcelData.BestFitColumns()
    End Sub
End Class
