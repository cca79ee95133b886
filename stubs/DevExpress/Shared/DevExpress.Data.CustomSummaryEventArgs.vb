' Stand-in for DevExpress (DevExpress.Data.CustomSummaryEventArgs, CustomSummaryProcess): only what the project's files use.
Namespace DevExpress.Data
    Public Enum CustomSummaryProcess
        Start = 0
        Calculate = 1
        Finalize = 2
    End Enum
    Public Class CustomSummaryEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As Object
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property SummaryProcess As CustomSummaryProcess
        Public ReadOnly Property FieldValue As Object
        Public Property TotalValue As Object
        Public Sub New(item As Object, rowHandle As Integer, process As CustomSummaryProcess, fieldValue As Object, totalValue As Object)
            Me.Item = item : Me.RowHandle = rowHandle : SummaryProcess = process : Me.FieldValue = fieldValue : Me.TotalValue = totalValue
        End Sub
    End Class
End Namespace
