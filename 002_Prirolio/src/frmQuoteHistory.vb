''' <summary>
''' Builds the form's controls, then loads SqlDataSource1 when the form is constructed.
''' </summary>
Public Class frmQuoteHistory
    Public Sub New()
        InitializeComponent()
        ' Runs once per instance, before the form's Load event fires.
        SqlDataSource1.Fill()
    End Sub
    Private Sub TreeList1_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TreeList1.FocusedNodeChanged

    End Sub

    Private Sub frmQuoteHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
