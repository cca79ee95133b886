Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

''' <summary>
''' Report designer: lists the parts (report, bands, controls, parameters) of the report opened in
''' ReportDesigner1 and edits the chosen one's properties. Save to Database writes the layout into
''' drReport("rptFile") and saves it to that rptmaster row.
''' </summary>
Public Class frmRptDesigner
    Public rptType As String
    Public dtReport As DataTable
    Public drReport As DataRow

    Private ReadOnly Property DesignReport As XtraReport
        Get
            Return ReportDesigner1.ActiveDesignPanel.Report
        End Get
    End Property

    Private Sub frmRptDesigner_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        lstParts.Items.Clear()
        Dim rpt As XtraReport = DesignReport
        If rpt Is Nothing Then Exit Sub
        lstParts.Items.Add(rpt)
        For Each band As Band In rpt.Bands
            lstParts.Items.Add(band)
            For Each ctl As XRControl In band.Controls
                lstParts.Items.Add(ctl)
            Next
        Next
        For Each par As DevExpress.XtraReports.Parameters.Parameter In rpt.Parameters
            lstParts.Items.Add(par)
        Next
        lstParts.DisplayMember = "Name"
        lstParts.SelectedIndex = 0
    End Sub

    Private Sub lstParts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstParts.SelectedIndexChanged
        prgPart.SelectedObject = lstParts.SelectedItem
    End Sub

    Private Sub btnSaveDb_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveDb.ItemClick
        If drReport Is Nothing Then Exit Sub
        Using ms As New MemoryStream()
            DesignReport.SaveLayoutToXml(ms)
            drReport("rptFile") = ms.ToArray()
        End Using
        ' The row is the one Edit Report read with its layout (the report master list holds no layout): saved by its id.
        Using cn As New MySqlConnector.MySqlConnection(csPrirolio), cmd As New MySqlConnector.MySqlCommand("UPDATE rptmaster SET rptFile = @rptFile WHERE rptId = @rptId", cn)
            cmd.Parameters.AddWithValue("@rptFile", drReport("rptFile"))
            cmd.Parameters.AddWithValue("@rptId", drReport("rptId"))
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        XtraMessageBox.Show("Report saved.", "Report Designer")
    End Sub

    Private Sub btnPreview_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPreview.ItemClick
        DesignReport.ShowPreview()
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Close()
    End Sub
End Class
