' Stand-in for DevExpress (DevExpress.Utils.LayoutUpgradeEventArgs): only what the project's files use.
Namespace DevExpress.Utils
    Public Class LayoutUpgradeEventArgs
        Inherits EventArgs
    End Class
End Namespace
