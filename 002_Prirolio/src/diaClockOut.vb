' Keeps three editors in step: clock-in time, clock-out time and hours worked. Changing either
' clock time recomputes hours rounded to the nearest quarter hour, while changing hours moves the
' clock-out time forward from clock-in. A shared flag blocks the change events these code-driven
' writes raise, so the two updates cannot call each other in a loop. OK and Cancel only set the
' dialog result and close.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class diaClockOut
    ''' <summary>
    ''' True while one editor is being written from code, so the change handlers return early
    ''' instead of recalculating in the other direction.
    ''' </summary>
    Private isUpdating As Boolean = False
    Private Sub cacEnd_EditValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtHoursWorked_EditValueChanged(sender As Object, e As EventArgs) Handles teHoursWorked.EditValueChanged
        If isUpdating Then Return

        UpdateFromHoursWorked()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub diaClockOut_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Hours Worked: dervice from clock times
        With teHoursWorked.Properties
            .IsFloatValue = True
            .EditMask = "n2"
            .MinValue = 0
            .MaxValue = 24
            ' Spin steps of 0.25 match the quarter-hour rounding applied when hours come from
            ' clock times.
            .Increment = 0.25D
            .UseMaskAsDisplayFormat = True
        End With
    End Sub

    Private Sub timClockIn_EditValueChanged(sender As Object, e As EventArgs) Handles teClockIn.EditValueChanged
        If isUpdating Then Return

        UpdateFromClockTimes()
    End Sub

    Private Sub timClockOut_EditValueChanged(sender As Object, e As EventArgs) Handles teClockOut.EditValueChanged
        If isUpdating Then Return

        UpdateFromClockTimes()
    End Sub

    Private Sub UpdateFromClockTimes()
        If IsDBNull(teClockIn.EditValue) Then Return

        Dim clockInTime As TimeSpan = teClockIn.Time.TimeOfDay

        If IsDBNull(teClockOut.EditValue) Then Return

        isUpdating = True

        Dim clockOutTime = teClockOut.Time.TimeOfDay
        ' A clock-out earlier than clock-in leaves hours unchanged, and the flag must be cleared
        ' before returning.
        If clockOutTime < clockInTime Then
            isUpdating = False
            Return
        End If

        Dim difference As TimeSpan = clockOutTime - clockInTime
        Dim minutes As Decimal = difference.TotalMinutes

        ' Example: 8:00 to 16:10 is 490 minutes, or 8.1667 hours; times 4 gives 32.67, which
        ' rounds to 33, and 33 divided by 4 is 8.25.
        teHoursWorked.EditValue = Math.Round((minutes / 60) * 4, 0) / 4

        isUpdating = False
    End Sub

    Private Sub UpdateFromHoursWorked()
        If IsDBNull(teClockIn.EditValue) Then Return

        isUpdating = True

        Dim timeIn As TimeSpan = teClockIn.Time.TimeOfDay
        Dim hoursWorked As Double = teHoursWorked.EditValue
        Dim newDelta As TimeSpan = timeIn.Add(TimeSpan.FromHours(hoursWorked))

        ' Example: clock-in 9:00 plus 8.5 hours gives a clock-out of 17:30 today.
        teClockOut.Time = DateTime.Today.Add(newDelta)

        isUpdating = False
    End Sub

End Class
