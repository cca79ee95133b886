''' <summary>
''' Billing worksheet lines (contract or AWO items) handed as DataSource; callers add the phase and
''' type group fields and bind the total labels.
''' </summary>
Public Class rptPrjBillWorksheet

End Class

''' <summary>
''' The billing item summary: the worksheet layout with its totals.
''' </summary>
Public Class rptPrjBillItemSummary
    Inherits rptPrjBillWorksheet
End Class
