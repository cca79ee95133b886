<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrcDiagram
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
        Me.trvProcess = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'trvProcess
        '
        Me.trvProcess.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvProcess.Location = New System.Drawing.Point(0, 0)
        Me.trvProcess.Name = "trvProcess"
        Me.trvProcess.Size = New System.Drawing.Size(800, 450)
        Me.trvProcess.TabIndex = 0
        '
        'frmPrcDiagram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.trvProcess)
        Me.Name = "frmPrcDiagram"
        Me.Text = "Process Diagram"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents trvProcess As System.Windows.Forms.TreeView
End Class
