' Loads the Phase table into a grid with division, section and phase columns computed from the
' trimmed phase code, and restores the grid layout on load and saves it on close. The import
' button copies each selected data row into the trades table as a new top-level trade, skipping
' codes already present.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmSagePhase
    Public dcSage As New SqlClient.SqlConnection
    Dim dsSage As New DataSet
    Dim dtSagePhase As New DataTable
    Dim taSagePhase As New SqlClient.SqlDataAdapter
    Dim sqlSagePhase As String = "SELECT * FROM Phase"

    Dim LayoutId As Integer

    Private Sub frmSagePhase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadSqlServerDataTable(dtSagePhase, taSagePhase, sqlSagePhase, dcSage)

        ' Expression columns recompute themselves from PhaseCode, and SUBSTRING here is 1-based: a
        ' trimmed code "ABCDEFGHIJ" yields "AB", "ABCDE" and "ABCDEFGH".
        dtSagePhase.Columns.Add("PhaseDivision", GetType(String), "SUBSTRING(TRIM(PhaseCode),1,2)")
        dtSagePhase.Columns.Add("PhaseSection", GetType(String), "SUBSTRING(TRIM(PhaseCode),1,5)")
        dtSagePhase.Columns.Add("Phase", GetType(String), "SUBSTRING(TRIM(PhaseCode),1,8)")

        grcSagePhase.DataSource = dtSagePhase

        SystemGridLayout(dgvSagePhase, LayoutId)
    End Sub

    Private Sub frmSagePhase_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing
        SaveGridLayout(dgvSagePhase, LayoutId, False)
    End Sub

    Private Sub ImportToTrades()

        StartWaitForm("Prirolio", "Loading...")

        Try
        Dim dgv As GridView = dgvSagePhase
        Dim iSelectedRows = dgvSagePhase.GetSelectedRows

        For Each iRow As Integer In iSelectedRows

            ' Selections in a grouped view can include group rows, which have no cell values to
            ' copy, so they are passed over.
            If dgv.IsGroupRow(iRow) Then
            Else

                Dim PhaseCode As String = dgv.GetRowCellValue(iRow, colPhaseCode)

                ' Quotes are doubled so the code can sit inside the filter literal; a code already
                ' in dtTrades is not added again.
                If dtTrades.Select("TdeCode='" & Replace(PhaseCode, "'", "''") & "'").Count = 0 Then

                    Dim dr As DataRow = dtTrades.NewRow

                    dr("TdeDivision") = dgv.GetRowCellValue(iRow, colPhaseDivision)
                    dr("TdeSection") = dgv.GetRowCellValue(iRow, colPhaseSection)
                    dr("TdePhase") = dgv.GetRowCellValue(iRow, colPhase)

                    dr("TdeCode") = dgv.GetRowCellValue(iRow, colPhaseCode)
                    dr("TdeDesc") = dgv.GetRowCellValue(iRow, colDescription)
                    dr("TradeLevel") = 0
                    dr("TradeParent") = 0

                    ALVARIAValues(dr, True)

                    dr("TdeId") = GetMaxValue("trade", "TdeId", 10000)

                    dtTrades.Rows.Add(dr)
                    UpdateTrades()
                End If
            End If
        Next

        Finally
            ' The wait form is closed even when an import step throws.
            StopWaitForm()
        End Try

    End Sub

    Private Sub btnImportSelected_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportSelected.ItemClick
        ImportToTrades()
    End Sub
End Class
