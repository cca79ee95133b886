Imports DevExpress.XtraBars.Ribbon

''' <summary>
''' The ribbon, status bar and grid come from the designer part; nothing is added here.
''' </summary>
Public Class frmDataGrid
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
