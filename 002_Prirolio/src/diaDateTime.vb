' Dialog that collects a start and end date-time, closing as OK only when the end is not earlier
' than the start.
Imports DevExpress.XtraEditors

Public Class diaDateTime
    ''' <summary>
    ''' Today's date at 16:00:00, fixed when the form is constructed.
    ''' </summary>
    Private defDateTime As New DateTime(Now.Year, Now.Month, Now.Day, 16, 0, 0)
    ''' <summary>
    ''' Must be set before the form loads; when True, Load leaves cacStart as the caller set it.
    ''' </summary>
    Public CustomDates As Boolean = False

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        'check data duration
        If cacEnd.DateTime < cacStart.DateTime Then
            XtraMessageBox.Show("End Date can't be earlier than Begin Date.", "Date Selection")
            DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            Exit Sub
        End If

        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub diaDateTime_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If CustomDates Then
            Exit Sub
        End If
        cacStart.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.True
        cacStart.DateTime = defDateTime
    End Sub
End Class
