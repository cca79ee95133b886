''' <summary>
''' Its constructor only calls InitializeComponent, so all setup lives there.
''' </summary>
Public Class rptPrirolioHeader
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
