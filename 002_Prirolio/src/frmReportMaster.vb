' Lets the user maintain, design and run the report definitions stored in the rptmaster table,
' shown in a grid. On load the table is filled into dtReportMaster and bound to the grid, and row
' edits and deletions are sent to UpdateReportMaster. The toolbar buttons act on the focused row's
' rptId. Edit reloads that row and opens its stored XML layout in frmRptDesigner, and the three
' run buttons pass the id to RunReportById. OK and Cancel only set DialogResult and close the
' form.
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.DataAccess.Sql
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.XtraBars
Imports MySqlConnector
Imports CaltaBex.modPrirolio
Public Class frmReportMaster

    ''' <summary>
    ''' Gives each row the grid creates its key before the user types into it, using GetMaxValue
    ''' over rptmaster.rptId with 10000 as the third argument.
    ''' </summary>
    Private Sub dgvReports_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvReports.InitNewRow

        Dim maxValue As Integer = GetMaxValue("rptmaster", "rptId", 10000)

        Dim dr As DataRow
        dr = dgvReports.GetDataRow(e.RowHandle)


        dr("RptId") = maxValue

    End Sub

    Private Sub frmReportMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Try


            ' Any exception in this block ends loading with an error message, and the steps after it, such as
            ' the lookup editors, are skipped.
            Call FillDatatable(dtReportMaster, taReportMaster, True)

            grcReports.DataSource = dtReportMaster
            With dgvReports
                ' Row updates and row deletions share this one handler.
                AddHandler .RowUpdated, AddressOf UpdateReportMaster
                AddHandler .RowDeleted, AddressOf UpdateReportMaster
                AddHandler .KeyDown, AddressOf devGridDeleteKey
            End With

            DevGridDefaults(dgvReports, False, True, True, True)

            colRptDataSourceType.ColumnEdit = rilRptDataSourceType
            colReportModule.ColumnEdit = rilModule

        Catch ex As Exception
            XtraMessageBox.Show("Could not load Reports. " & ex.Message, "Report Master")
        End Try
    End Sub


    Private Sub dgvReports_RowLoaded(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowEventArgs) Handles dgvReports.RowLoaded

    End Sub

    Private Sub btnRptDesigner_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRptDesigner.ItemClick
        StartWaitForm("Loading Report Designer")
        Dim rptDesignerDialog As New frmRptDesigner
        Dim xtraReport1 As New XtraReport()

        ' The blank report is bound to a data source built on connParReports, so queries added in
        ' the designer use that connection.
        Dim reportDataSource As SqlDataSource = New SqlDataSource(connParReports)

        ' DisableCustomQueryValidation is a shared setting, so turning it off here affects every
        ' SqlDataSource in the process from now on, not only this report's, and lets custom SQL be
        ' used in the designer.
        SqlDataSource.DisableCustomQueryValidation = True

        reportDataSource.Name = "Prirolio"
        xtraReport1.DataSource = reportDataSource

        rptDesignerDialog.ReportDesigner1.OpenReport(xtraReport1)

        rptDesignerDialog.Show()
        StopWaitForm()
    End Sub

    Private Sub btnEditReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditReport.ItemClick
        StartWaitForm("Loading Report")
        Dim rptId As Integer = dgvReports.GetFocusedRowCellValue(colrptId)

        Dim da As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim oRow As DataRow

        Using connection As New MySqlConnection(csPrirolio)
            connection.Open()
            ' The row is read again from the database through a parameter, so the layout that
            ' opens is the one stored there even if the grid's copy differs.
            da = New MySqlDataAdapter("SELECT * FROM rptmaster WHERE rptId=@rptId", connection)
            da.SelectCommand.Parameters.AddWithValue("@rptId", rptId)
            da.Fill(dt)

        End Using

        ' The row is read before the Try below, so a missing row is checked here and gets the same
        ' "Could not load Report" message.
        If dt.Rows.Count = 0 Then
            StopWaitForm()
            XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Edit Report")
            Exit Sub
        End If
        oRow = dt.Rows(0)

        Dim MyReport As New XtraReport()

        Try
            Dim stream() As Byte
            ' rptFile must hold the layout as XML bytes. A DBNull value or a layout that cannot be
            ' read throws, and the catch below shows its message.
            stream = oRow("rptFile")
            Dim mStream As New MemoryStream(stream)
            MyReport.LoadLayoutFromXml(mStream)

            Dim oReportDesigner As New frmRptDesigner
            oReportDesigner.Text = "Report Designer"
            oReportDesigner.WindowState = FormWindowState.Maximized
            oReportDesigner.ReportDesigner1.OpenReport(MyReport)
            ' The designer receives the grid's table and the fetched row, and its save-to-database
            ' button is made visible here, while the blank-design path does not change it.
            oReportDesigner.dtReport = dtReportMaster
            oReportDesigner.drReport = oRow

            oReportDesigner.btnSaveDb.Visibility = BarItemVisibility.Always

            oReportDesigner.Show()
            StopWaitForm()
        Catch ex As Exception
            StopWaitForm()
            XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Edit Report")
        End Try


    End Sub

    Private Sub btnRunReport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRunReport.ItemClick
        Dim rptId As Integer = dgvReports.GetFocusedRowCellValue(colrptId)

        ' The three run buttons differ only in the flags they pass to RunReportById along with the
        ' focused row's id.
        RunReportById(rptId, True, False, False)

    End Sub

    Private Sub btnOK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOK.ItemClick
        ' Setting DialogResult lets a caller that opened this form with ShowDialog tell OK from
        ' Cancel after it closes.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancel.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnRunAndEmail_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRunAndEmail.ItemClick
        StartWaitForm("Running Report and preparing Email")
        Dim rptId As Integer = dgvReports.GetFocusedRowCellValue(colrptId)

        RunReportById(rptId, False, True, False)

    End Sub

    Private Sub btnRunAndExport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRunAndExport.ItemClick
        Dim rptId As Integer = dgvReports.GetFocusedRowCellValue(colrptId)
        RunReportById(rptId, True, False, True)
    End Sub
End Class
