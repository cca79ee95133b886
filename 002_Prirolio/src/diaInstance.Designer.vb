<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaInstance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaInstance))
        Me.lblInstance = New System.Windows.Forms.Label()
        Me.lueUserCompanies = New DevExpress.XtraEditors.LookUpEdit()
        Me.pbxLogo = New System.Windows.Forms.PictureBox()
        Me.btnSelectInstance = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.lueUserCompanies.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblInstance
        '
        Me.lblInstance.AutoSize = True
        Me.lblInstance.Location = New System.Drawing.Point(174, 18)
        Me.lblInstance.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInstance.Name = "lblInstance"
        Me.lblInstance.Size = New System.Drawing.Size(55, 16)
        Me.lblInstance.TabIndex = 15
        Me.lblInstance.Text = "Instance"
        Me.lblInstance.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lueUserCompanies
        '
        Me.lueUserCompanies.Location = New System.Drawing.Point(244, 15)
        Me.lueUserCompanies.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.lueUserCompanies.Name = "lueUserCompanies"
        Me.lueUserCompanies.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueUserCompanies.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("InstanceDesc", "Company", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("UserId", "User", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CompanyId", "Company Id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.lueUserCompanies.Properties.NullText = ""
        Me.lueUserCompanies.Size = New System.Drawing.Size(226, 22)
        Me.lueUserCompanies.TabIndex = 14
        '
        'pbxLogo
        '
        Me.pbxLogo.Image = CType(resources.GetObject("pbxLogo.Image"), System.Drawing.Image)
        Me.pbxLogo.Location = New System.Drawing.Point(12, 7)
        Me.pbxLogo.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxLogo.Name = "pbxLogo"
        Me.pbxLogo.Size = New System.Drawing.Size(155, 106)
        Me.pbxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxLogo.TabIndex = 16
        Me.pbxLogo.TabStop = False
        '
        'btnSelectInstance
        '
        Me.btnSelectInstance.Location = New System.Drawing.Point(340, 78)
        Me.btnSelectInstance.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnSelectInstance.Name = "btnSelectInstance"
        Me.btnSelectInstance.Size = New System.Drawing.Size(130, 23)
        Me.btnSelectInstance.TabIndex = 17
        Me.btnSelectInstance.Text = "Select Instance"
        '
        'diaInstance
        '
        Me.AcceptButton = Me.btnSelectInstance
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 126)
        Me.Controls.Add(Me.btnSelectInstance)
        Me.Controls.Add(Me.pbxLogo)
        Me.Controls.Add(Me.lblInstance)
        Me.Controls.Add(Me.lueUserCompanies)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IconOptions.Image = CType(resources.GetObject("diaInstance.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "diaInstance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Instance"
        CType(Me.lueUserCompanies.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInstance As Label
    Friend WithEvents lueUserCompanies As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents pbxLogo As PictureBox
    Friend WithEvents btnSelectInstance As DevExpress.XtraEditors.SimpleButton
End Class
