Public Class diaCmoCalcPaving
    Public qty As Decimal
    Public depth As Decimal
    Public weight As Decimal
    Public totTon As Decimal
    Private Sub diaCmoCalcPaving_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        CalculateTons()
    End Sub
    Public Sub CalculateTons()
        ' Text converts implicitly to Decimal, so empty or non-numeric input throws
        ' InvalidCastException.
        weight = txtWeight.Text
        depth = txtDepth.Text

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
        Me.Hide()
    End Sub
End Class
