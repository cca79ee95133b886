<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlvariaLogin
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlvariaLogin))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.lblLogin = New System.Windows.Forms.Label()
        Me.pbxLogo = New System.Windows.Forms.PictureBox()
        Me.cbxPassword = New System.Windows.Forms.CheckBox()
        Me.btnAlvariaLogin = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAlvariaCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxTunnel = New System.Windows.Forms.CheckBox()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.txtPassword = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtLogin = New DevExpress.XtraEditors.TextEdit()
        CType(Me.pbxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblPassword.Location = New System.Drawing.Point(4, 367)
        Me.lblPassword.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(76, 19)
        Me.lblPassword.TabIndex = 1
        Me.lblPassword.Text = "Password"
        Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLogin
        '
        Me.lblLogin.AutoSize = True
        Me.lblLogin.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblLogin.Location = New System.Drawing.Point(13, 322)
        Me.lblLogin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Size = New System.Drawing.Size(48, 19)
        Me.lblLogin.TabIndex = 0
        Me.lblLogin.Text = "Login"
        Me.lblLogin.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pbxLogo
        '
        Me.pbxLogo.Image = CType(resources.GetObject("pbxLogo.Image"), System.Drawing.Image)
        Me.pbxLogo.Location = New System.Drawing.Point(12, 2)
        Me.pbxLogo.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxLogo.Name = "pbxLogo"
        Me.pbxLogo.Size = New System.Drawing.Size(374, 284)
        Me.pbxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxLogo.TabIndex = 15
        Me.pbxLogo.TabStop = False
        '
        'cbxPassword
        '
        Me.cbxPassword.AutoSize = True
        Me.cbxPassword.Location = New System.Drawing.Point(83, 405)
        Me.cbxPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxPassword.Name = "cbxPassword"
        Me.cbxPassword.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbxPassword.Size = New System.Drawing.Size(148, 20)
        Me.cbxPassword.TabIndex = 4
        Me.cbxPassword.Text = "Remember Password"
        Me.cbxPassword.UseVisualStyleBackColor = True
        '
        'btnAlvariaLogin
        '
        Me.btnAlvariaLogin.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAlvariaLogin.Location = New System.Drawing.Point(237, 405)
        Me.btnAlvariaLogin.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnAlvariaLogin.Name = "btnAlvariaLogin"
        Me.btnAlvariaLogin.Size = New System.Drawing.Size(59, 23)
        Me.btnAlvariaLogin.TabIndex = 5
        Me.btnAlvariaLogin.Text = "Login"
        '
        'btnAlvariaCancel
        '
        Me.btnAlvariaCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAlvariaCancel.Location = New System.Drawing.Point(301, 405)
        Me.btnAlvariaCancel.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.btnAlvariaCancel.Name = "btnAlvariaCancel"
        Me.btnAlvariaCancel.Size = New System.Drawing.Size(59, 23)
        Me.btnAlvariaCancel.TabIndex = 6
        Me.btnAlvariaCancel.Text = "Cancel"
        '
        'cbxTunnel
        '
        Me.cbxTunnel.AutoSize = True
        Me.cbxTunnel.Location = New System.Drawing.Point(12, 405)
        Me.cbxTunnel.Margin = New System.Windows.Forms.Padding(4)
        Me.cbxTunnel.Name = "cbxTunnel"
        Me.cbxTunnel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbxTunnel.Size = New System.Drawing.Size(65, 20)
        Me.cbxTunnel.TabIndex = 3
        Me.cbxTunnel.Text = "Tunnel"
        Me.cbxTunnel.UseVisualStyleBackColor = True
        Me.cbxTunnel.Visible = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(83, 363)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPassword.Properties.Appearance.Options.UseFont = True
        Me.txtPassword.Properties.AutoHeight = False
        EditorButtonImageOptions1.SvgImage = CType(resources.GetObject("EditorButtonImageOptions1.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.txtPassword.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(302, 30)
        Me.txtPassword.TabIndex = 1
        '
        'txtLogin
        '
        Me.txtLogin.Location = New System.Drawing.Point(83, 318)
        Me.txtLogin.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtLogin.Properties.Appearance.Options.UseFont = True
        Me.txtLogin.Properties.AutoHeight = False
        Me.txtLogin.Size = New System.Drawing.Size(302, 30)
        Me.txtLogin.TabIndex = 0
        '
        'frmAlvariaLogin
        '
        Me.AcceptButton = Me.btnAlvariaLogin
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnAlvariaCancel
        Me.ClientSize = New System.Drawing.Size(398, 458)
        Me.ControlBox = False
        Me.Controls.Add(Me.cbxTunnel)
        Me.Controls.Add(Me.btnAlvariaCancel)
        Me.Controls.Add(Me.btnAlvariaLogin)
        Me.Controls.Add(Me.cbxPassword)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.lblLogin)
        Me.Controls.Add(Me.pbxLogo)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtLogin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmAlvariaLogin.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.Image = CType(resources.GetObject("frmAlvariaLogin.IconOptions.Image"), System.Drawing.Image)
        Me.LookAndFeel.SkinName = "Office 2019 Black"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "frmAlvariaLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fabrikam Data Services"
        CType(Me.pbxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbxLogo As PictureBox
    Friend WithEvents lblPassword As Label
    Friend WithEvents lblLogin As Label
    Friend WithEvents cbxPassword As CheckBox
    Friend WithEvents btnAlvariaLogin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAlvariaCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxTunnel As CheckBox
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents txtPassword As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtLogin As DevExpress.XtraEditors.TextEdit
End Class
