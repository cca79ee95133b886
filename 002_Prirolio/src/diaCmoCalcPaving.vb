Public Class diaCmoCalcPaving
    Public qty As Decimal
    Public depth As Decimal
    Public weight As Decimal
    Public totTon As Decimal
    Private inputValid As Boolean
    Private Sub diaCmoCalcPaving_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        CalculateTons()
    End Sub
    Public Sub CalculateTons()
        ' Empty or non-numeric input is reported and the calculation is skipped.
        inputValid = Decimal.TryParse(txtWeight.Text, weight) AndAlso Decimal.TryParse(txtDepth.Text, depth)
        If Not inputValid Then
            MessageBox.Show("Please enter numeric values for weight and depth.")
            Exit Sub
        End If

        ' Cubic yards 1 = l * w * d / 27
        ' If feet 3 inches = .25
        ' width = 9
        ' Length = qty
        ' Depth = depth / 12 to make it feet
        totTon = (((qty * 9) * (depth / 12)) / 27) * weight
        lblTotal.Text = totTon.ToString("n2")
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        CalculateTons()
        ' Hide, not Close, so the caller can still read totTon.
        If inputValid Then Me.Hide()
    End Sub
End Class
