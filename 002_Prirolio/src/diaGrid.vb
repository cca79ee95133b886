' Shows a table of data in a read-only grid dialog and returns OK or Cancel. On load,
' ProcessGridColumns builds the columns and hides or sizes them from dtColumnsVisible, which has
' FieldName and FieldWidth rows. The stored layout is then applied and the form is sized to fit
' the visible columns. The layout is saved again on every close. A toolbar button passes the
' grid's DataTable to CreateStagingMySqlTableFromDataTable.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class diaGrid
    Public VisibleColumns() As String
    Public dtColumnsVisible As New DataTable
    Public commandId As Integer
    Private gridLayoutId As Integer

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub diaGrid_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProcessGridColumns(dtColumnsVisible, dgvGrid)
        With dgvGrid
            ' Best-fit is used only when no column list was supplied, because otherwise the widths
            ' come from FieldWidth.
            If dtColumnsVisible.Rows.Count = 0 Then .BestFitColumns()
            .OptionsView.ColumnAutoWidth = False
        End With
        dgvGrid.OptionsBehavior.ReadOnly = True
        ' This runs after the column setup, so anything it applies is applied on top of the widths
        ' and visibility set above.
        SystemGridLayout(dgvGrid, gridLayoutId)
        dgvGrid.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.True
        dgvGrid.OptionsView.NewItemRowPosition = NewItemRowPosition.Top
        ' This is called last so the width reflects the final set of visible columns.
        ResizeFormToGrid()
    End Sub

    Public Sub ProcessGridColumns(dt As DataTable, ByRef dgv As GridView)
        dgv.PopulateColumns()
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In dgvGrid.Columns
            col.MaxWidth = 300
            If col.ColumnType Is GetType(Date) OrElse col.ColumnType Is GetType(Date?) Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "MM/dd/yyyy hh:mm tt"
            End If

            ' An empty column table leaves every column visible at its populated width.
            If dtColumnsVisible.Rows.Count = 0 Then
            Else
                Dim colValid As Boolean = False 'Hide grid columns that aren't in the columns table
                For Each row As DataRow In dtColumnsVisible.Rows
                    ' If a column matches several rows, it takes the width from the last matching
                    ' row.
                    If row("FieldName") = col.FieldName Then
                        colValid = True
                        col.Width = row("FieldWidth")
                    Else
                    End If
                Next
                If Not colValid Then
                    col.Visible = False
                End If
            End If
        Next
    End Sub

    Private Sub btnDiaOK_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaOK.ItemClick
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnDiaCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDiaCancel.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub ResizeFormToGrid()
        Dim gridTotalWidth As Integer = 0
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In dgvGrid.VisibleColumns
            gridTotalWidth += col.Width
        Next
        ' For example, columns of 150 and 200 give 350 + 100 = 450, which is raised to 600. Twenty
        ' columns of 100 give 2100, which is capped at 1600.
        gridTotalWidth += 100
        If gridTotalWidth < 600 Then gridTotalWidth = 600
        gridTotalWidth = Math.Min(gridTotalWidth, 1600)
        Me.Width = gridTotalWidth
    End Sub

    Private Sub diaGrid_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
    End Sub

    Private Sub diaGrid_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs on both OK and Cancel, and also when the form is closed any other way.
        SaveGridLayout(dgvGrid, gridLayoutId, False)
    End Sub

    Private Sub btnCreateStagingTable_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCreateStagingTable.ItemClick
        ' DirectCast throws InvalidCastException if the data source is not a DataTable.
        Dim dt As DataTable = DirectCast(grcDialog.DataSource, DataTable)
        CreateStagingMySqlTableFromDataTable(dt, True)
    End Sub
End Class
