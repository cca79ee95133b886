' Stand-in for DevExpress (DevExpress.Utils.LayoutUpgradeEventArgs): only what the project's files use.
Namespace DevExpress.Utils
    Public Class LayoutUpgradeEventArgs
        Inherits EventArgs
        Public ReadOnly Property PreviousVersion As String
        Public Sub New(previousVersion As String)
            Me.PreviousVersion = previousVersion
        End Sub
    End Class
End Namespace
