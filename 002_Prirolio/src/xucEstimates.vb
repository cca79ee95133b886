''' <summary>
''' Sets up each new instance by calling InitializeComponent from its constructor.
''' </summary>
Public Class xucEstimates
    Sub New()
        InitializeComponent()
    End Sub
End Class
