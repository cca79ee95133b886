' Fills key and sort columns for new phase rows in the grid: InitNewRow sets PrjPhSort via
' GetMaxValueforGroup for curProject, and editor validation on the new-item row sets PrjPhId via
' GetMaxValue.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls

Public Class xucPhases
  ''' <summary>
  ''' Should hold the project before rows are added, since it is the PrjMaId group value.
  ''' </summary>
  Public curProject As Integer
  Private Sub dgvPrjPhases_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles dgvPrjPhases.ValidatingEditor
    Dim view As GridView = CType(sender, GridView)
    Dim pk As Integer
    Dim dr As DataRow = view.GetFocusedDataRow()
    If view.IsNewItemRow(view.FocusedRowHandle) Then
      ' Runs for every cell edited in the new-item row, so PrjPhId is assigned each time.
      pk = CInt(GetMaxValue("prjph", "PrjPhId", 10000))
      dr("PrjPhId") = pk
    Else

    End If
  End Sub

  Private Sub dgvPrjPhases_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvPrjPhases.InitNewRow
    Dim view As GridView = CType(sender, GridView)
    Dim pk As Integer
    Dim dr As DataRow = view.GetFocusedDataRow()

    pk = CInt(GetMaxValueforGroup("prjph", "PrjPhSort", "PrjMaId", curProject, 10, 10))
    dr("PrjPhSort") = pk

  End Sub

  Private Sub xucPhases_Load(sender As Object, e As EventArgs) Handles MyBase.Load

  End Sub
End Class
