' Declares a DevExpress form whose controls InitializeComponent creates.
Imports DevExpress.XtraEditors
Public Class frmImportGrid
    Inherits XtraForm

    ''' <summary>
    ''' Controls exist only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
