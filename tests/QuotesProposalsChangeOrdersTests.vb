Imports CaltaBex
Imports Prirolio

' Jobs of quotes / RFQ (Q-*), proposals (PR-*) and change orders (CO-*), started through the program on a project
' of their own; the recipient is the seeded address-book contact 1.
Public Class QuotesProposalsChangeOrdersTests
    Implements IDisposable

    Private Const Contact As Integer = 1

    Public Sub New()
        UseTestDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Cleanup()
    End Sub

    Private Shared Function NewBiddingProject(name As String) As Integer
        Return Track("prjma", "PrjMaId", Exec("INSERT INTO prjma (PrjMaDe, PrjTyId, PrjStPhId, PrjMaContPriceOriginal, AlvariaCrBy) VALUES (@p0, 1, 1, 1250, @p1)",
                                              name & " " & Guid.NewGuid().ToString("N").Substring(0, 8), TestUser))
    End Function

    ' Proposals of a project as its Proposals buttons open them (modProjects.LoadPrjProposals).
    Private Shared Function OpenProposals(prj As Integer, Optional changeOrder As Integer = 0) As frmProposals
        ProgramSession.Ui(Sub() modProjects.LoadPrjProposals(prj, changeOrder))
        Dim f = ProgramSession.Ui(Function() Application.OpenForms.OfType(Of frmProposals)().LastOrDefault(Function(x) x.prjNu = prj AndAlso x.woId = changeOrder))
        Assert.NotNull(f)
        Return f
    End Function

    ' Add Proposal: the contact picker, contact checked, OK.
    Private Shared Sub AddProposal(f As frmProposals)
        ProgramSession.Main.BeginInvoke(Sub() f.btnAddProposal.PerformClick())
        Dim dia = ProgramSession.Find(Of diaSelectContacts)()
        ProgramSession.Ui(Sub()
                              dia.dtSelectContacts.Select("AddCoCnId=" & Contact).Single()("Selected") = True
                              dia.btnDiaOK.PerformClick()
                          End Sub)
        ProgramSession.Pump()
    End Sub

    Private Shared Sub Close(f As Form)
        ProgramSession.Ui(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub PR1_AddProposal_WritesRecipientRow_DeleteRemovesOnlyTheSelectedOne()
        Dim prj = NewBiddingProject("Proposal recipients")
        Dim f = OpenProposals(prj)
        Try
            ProgramSession.Pump()
            Assert.Fail("opened")
            AddProposal(f)
            AddProposal(f)
            Dim written = Rows("SELECT * FROM prjprocn WHERE PrjMaId = @p0 AND CorMaId = 0 ORDER BY PrjProCnId", prj)
            Assert.Equal({"Proposal", "Revised Proposal"}, written.Select(Function(r) CStr(r("PrjProDe"))))
            Assert.Equal({Contact, Contact}, written.Select(Function(r) CInt(r("AddCoCnId"))))

            ProgramSession.Ui(Sub()
                                  f.dgvProposals.FocusedRowHandle = 0
                                  f.btnDeleteProposal.PerformClick()
                              End Sub)
            Assert.Single(Rows("SELECT * FROM prjprocn WHERE PrjMaId = @p0", prj))
        Finally
            Close(f)
        End Try
    End Sub
End Class
