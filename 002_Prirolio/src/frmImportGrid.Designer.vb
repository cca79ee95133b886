<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmImportGrid
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        grcImport = New DevExpress.XtraGrid.GridControl()
        dgvImport = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(grcImport, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvImport, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' grcImport
        ' 
        grcImport.Dock = DockStyle.Fill
        grcImport.Location = New Point(0, 0)
        grcImport.MainView = dgvImport
        grcImport.Name = "grcImport"
        grcImport.Size = New Size(957, 736)
        grcImport.TabIndex = 0
        grcImport.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvImport})
        ' 
        ' dgvImport
        ' 
        dgvImport.GridControl = grcImport
        dgvImport.Name = "dgvImport"
        ' 
        ' frmImportGrid
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(957, 736)
        Controls.Add(grcImport)
        Name = "frmImportGrid"
        Text = "frmImportGrid"
        CType(grcImport, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvImport, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents grcImport As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvImport As DevExpress.XtraGrid.Views.Grid.GridView
End Class
