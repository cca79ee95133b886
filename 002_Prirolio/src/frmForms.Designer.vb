<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmForms
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grcForms = New DevExpress.XtraGrid.GridControl()
        Me.dgvForms = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pnlButtons = New DevExpress.XtraEditors.PanelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grcForms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvForms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'grcForms
        '
        Me.grcForms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcForms.Location = New System.Drawing.Point(0, 0)
        Me.grcForms.MainView = Me.dgvForms
        Me.grcForms.Name = "grcForms"
        Me.grcForms.Size = New System.Drawing.Size(800, 410)
        Me.grcForms.TabIndex = 0
        Me.grcForms.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvForms})
        '
        'dgvForms
        '
        Me.dgvForms.GridControl = Me.grcForms
        Me.dgvForms.Name = "dgvForms"
        Me.dgvForms.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 410)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(800, 40)
        Me.pnlButtons.TabIndex = 1
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(8, 8)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 24)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        '
        'frmForms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.grcForms)
        Me.Controls.Add(Me.pnlButtons)
        Me.Name = "frmForms"
        Me.Text = "Forms"
        CType(Me.grcForms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvForms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grcForms As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvForms As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pnlButtons As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
End Class
