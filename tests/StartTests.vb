Imports Prirolio

' The seeded user logs in through the program's own start, chooses one of the two instances offered and reaches
' the main window.
Public Class StartTests
    <Fact>
    Public Sub LogIn_ShowsMainWindowWithInstanceCompanyAndPermittedPages()
        Dim main = ProgramSession.Main
        Assert.Contains("Prirolio (vendor)", ProgramSession.InstancesOffered)
        Assert.Contains("Prirolio Demo Company", ProgramSession.InstancesOffered)
        Assert.Equal("prirolio_demo", curInstance)
        Assert.Equal(1, CInt(curCompany))
        Assert.True(ProgramSession.Ui(Function() main.Visible))
        Assert.NotEmpty(ProgramSession.Ui(Function() main.documentManager.View.Documents.Cast(Of Object).ToList()))
    End Sub
End Class
