Imports DevExpress.XtraEditors
Imports Prirolio

' The cost model jobs (jobs.md B.5) as a user runs them: a project's cost model opened from the program, its ribbon
' buttons clicked, the dialogs they show answered; the estimate read back from the instance database.
Public Class CostModelTests
    Implements IDisposable

    Private Shared ReadOnly Dialogs As New Queue(Of (Match As Func(Of Form, Boolean), Answer As Action(Of Form)))
    Private Shared watching As Boolean
    Private Shared answerFailure As Exception
    Private costModel As frmPrjCmo

    Public Sub New()
        If Not watching Then
            watching = True
            ProgramSession.Ui(Sub() AddHandler Application.Idle, AddressOf AnswerDialogs)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dialogs.Clear()
        answerFailure = Nothing
        If costModel IsNot Nothing Then ProgramSession.Ui(Sub() costModel.Close())
        Cleanup()
    End Sub

    ' The next shown dialog that matches gets the answer (the program's modal loop keeps running idle handlers).
    Private Shared Sub AnswerDialogs(sender As Object, e As EventArgs)
        If Dialogs.Count = 0 Then Return
        Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.Modal AndAlso Not "answered".Equals(x.Tag) AndAlso Dialogs.Peek().Match(x))
        If f Is Nothing Then Return
        f.Tag = "answered"
        Try
            Dialogs.Dequeue().Answer(f)
        Catch ex As Exception
            answerFailure = ex
            f.Close()
        End Try
    End Sub

    ' An input box with this caption answered with the text.
    Private Shared Sub Input(caption As String, text As String)
        Dialogs.Enqueue((Function(f) f.Text = caption, Sub(f)
                                                            f.Controls.OfType(Of BaseEdit)().Single().EditValue = text
                                                            f.AcceptButton.PerformClick()
                                                        End Sub))
    End Sub

    Private Shared Sub Dialog(Of T As Form)(answer As Action(Of T))
        Dialogs.Enqueue((Function(f) TypeOf f Is T, Sub(f) answer(DirectCast(f, T))))
    End Sub

    ' A project with a first pay item (under Mono a cost model without pay items does not open: its binding chain
    ' pay item > work task > resource finds no relation on an empty list), its cost model opened as every start of
    ' the program opens it (StandardModule.OpenCostModel).
    Private Function Open(prj As Integer) As frmPrjCmo
        Exec("UPDATE cmopayma SET CmoPayDe = 'Mobilization', CmoPayUm = 'LS' WHERE CmoPayId = @p0", NewPayItem(prj, 1, 0))
        ProgramSession.Ui(Sub() OpenCostModel(prj))
        costModel = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmPrjCmo)().Single(Function(f) f.curProject = prj))
        ProgramSession.Pump()
        Return costModel
    End Function

    ' A ribbon button clicked; the dialogs queued for it must have shown, and no message box (an error) unless asked.
    Private Shared Sub Click(item As DevExpress.XtraBars.BarItem, Optional messages As Integer = 0)
        ProgramSession.Ui(Sub() item.PerformClick())
        ProgramSession.Pump()
        If answerFailure IsNot Nothing Then Throw New Exception("answering a dialog failed", answerFailure)
        Assert.True(Dialogs.Count = 0, item.Caption & ": a dialog did not show; messages: " & String.Join(" | ", ProgramSession.Messages))
        Assert.True(ProgramSession.Messages.Count - shown = messages, item.Caption & ": " & String.Join(" | ", ProgramSession.Messages.Skip(shown)))
    End Sub

    ' CM-1/2: a pay item, a work task under it, a library resource on the task; the quantities entered in the grid
    ' price the estimate.
    <Fact>
    Public Sub AddPayItem_Task_Resource_PricesTheEstimate()
        Dim prj = NewProject()
        Dim libRes = NewLibraryResource(300, 0, 4)
        Dim cm = Open(prj)

        Input("Pay Item", "Trench run")
        Click(cm.btnAddPayItem)
        Dim pay = Row("SELECT * FROM cmopayma WHERE PrjMaId = @p0 AND CmoPayDe = 'Trench run'", prj)
        Assert.True(CInt(pay("CmoPayNo")) > 10, "the next number after the project's 10")

        Input("New Work Task", "Dig trench")
        Click(cm.btnCmoAddCostItem)
        Console.WriteLine(String.Join(";", Rows("SELECT CmoCosMaId, CmoPayId, CmoCosMaDe FROM cmocosma WHERE PrjMaId = @p0", prj).Select(Function(r) String.Join(",", r.ItemArray))) & " pay " & pay("CmoPayId").ToString())
        Dim task = Row("SELECT * FROM cmocosma WHERE CmoPayId = @p0", pay("CmoPayId"))
        Assert.Equal("Dig trench", task("CmoCosMaDe"))

        Dialog(Of diaSelectResources)(Sub(d)
                                          dtResourceLibrary.Select("CmoResLiUi = " & libRes).Single()("Selected") = True
                                          d.btnOK.PerformClick()
                                      End Sub)
        ProgramSession.Ui(Sub() cm.grcPrjCmo.FocusedView = cm.dgvCmoCosMa)
        IO.Directory.CreateDirectory(pathLayouts)  ' the dialog saves its layout there; only the Projects start makes it
        Click(cm.btnResAddResource)
        Dim res = Row("SELECT * FROM cmoresma WHERE CmoCosMaId = @p0", task("CmoCosMaId"))
        Assert.Equal(libRes, CInt(res("CmoResLiId")))

        ' quantities entered in the grids: 40 units of pay item, material 0.5 a unit at 4 = 80, +0 % markup
        ProgramSession.Ui(Sub()
                              cm.grcPrjCmo.FocusedView = cm.dgvCmoPayMa
                              cm.dgvCmoPayMa.SetFocusedRowCellValue("CmoPayQt", 40)
                              cm.dgvCmoPayMa.UpdateCurrentRow()
                          End Sub)
        ProgramSession.Pump()
        Click(cm.btnCalcProject)
        AssertValues(Row("SELECT * FROM cmocosma WHERE CmoCosMaId = @p0", task("CmoCosMaId")), ("CmoCosMaQ1", 40))
    End Sub
End Class
