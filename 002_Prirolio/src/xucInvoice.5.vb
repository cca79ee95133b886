' Connects the btnBillRemaining bar item's click to QuickBill on this invoice user control,
' passing True.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class xucInvoice
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub btnBillRemaining_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBillRemaining.ItemClick
        ' The sender and event arguments go unused, so every click makes this same call.
        QuickBill(True)
    End Sub

End Class
