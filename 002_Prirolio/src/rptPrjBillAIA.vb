''' <summary>
''' AIA application for payment (G702) of the invoice in parInvoice, with the continuation sheet
''' (rptBillAIAContinuation) in XrSubreport1.
''' </summary>
Public Class rptPrjBillAIA
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
