<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaPasswordConfirm
    Inherits DevExpress.XtraBars.ToolbarForm.ToolbarForm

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
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(diaPasswordConfirm))
        txtPassword = New TextBox()
        Label1 = New Label()
        ToolbarFormControl1 = New DevExpress.XtraBars.ToolbarForm.ToolbarFormControl()
        ToolbarFormManager1 = New DevExpress.XtraBars.ToolbarForm.ToolbarFormManager(components)
        barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Label2 = New Label()
        txtNewPassword = New TextBox()
        btnCancel = New DevExpress.XtraEditors.SimpleButton()
        btnOK = New DevExpress.XtraEditors.SimpleButton()
        btnShowPassword = New DevExpress.XtraEditors.SimpleButton()
        CType(ToolbarFormControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(ToolbarFormManager1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' txtPassword
        ' 
        txtPassword.Font = New Font("Tahoma", 12F)
        txtPassword.Location = New Point(235, 155)
        txtPassword.Margin = New Padding(2)
        txtPassword.Name = "txtPassword"
        txtPassword.PasswordChar = "*"c
        txtPassword.Size = New Size(256, 27)
        txtPassword.TabIndex = 1
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Tahoma", 12F)
        Label1.Location = New Point(93, 158)
        Label1.Margin = New Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(138, 19)
        Label1.TabIndex = 5
        Label1.Text = "Confirm Password"
        ' 
        ' ToolbarFormControl1
        ' 
        ToolbarFormControl1.Location = New Point(0, 0)
        ToolbarFormControl1.Manager = ToolbarFormManager1
        ToolbarFormControl1.Margin = New Padding(4, 2, 4, 2)
        ToolbarFormControl1.Name = "ToolbarFormControl1"
        ToolbarFormControl1.Size = New Size(526, 31)
        ToolbarFormControl1.TabIndex = 6
        ToolbarFormControl1.TabStop = False
        ToolbarFormControl1.ToolbarForm = Me
        ' 
        ' ToolbarFormManager1
        ' 
        ToolbarFormManager1.DockControls.Add(barDockControlTop)
        ToolbarFormManager1.DockControls.Add(barDockControlBottom)
        ToolbarFormManager1.DockControls.Add(barDockControlLeft)
        ToolbarFormManager1.DockControls.Add(barDockControlRight)
        ToolbarFormManager1.Form = Me
        ' 
        ' barDockControlTop
        ' 
        barDockControlTop.CausesValidation = False
        barDockControlTop.Dock = DockStyle.Top
        barDockControlTop.Location = New Point(0, 31)
        barDockControlTop.Manager = ToolbarFormManager1
        barDockControlTop.Margin = New Padding(4, 2, 4, 2)
        barDockControlTop.Size = New Size(526, 0)
        ' 
        ' barDockControlBottom
        ' 
        barDockControlBottom.CausesValidation = False
        barDockControlBottom.Dock = DockStyle.Bottom
        barDockControlBottom.Location = New Point(0, 272)
        barDockControlBottom.Manager = ToolbarFormManager1
        barDockControlBottom.Margin = New Padding(4, 2, 4, 2)
        barDockControlBottom.Size = New Size(526, 0)
        ' 
        ' barDockControlLeft
        ' 
        barDockControlLeft.CausesValidation = False
        barDockControlLeft.Dock = DockStyle.Left
        barDockControlLeft.Location = New Point(0, 31)
        barDockControlLeft.Manager = ToolbarFormManager1
        barDockControlLeft.Margin = New Padding(4, 2, 4, 2)
        barDockControlLeft.Size = New Size(0, 241)
        ' 
        ' barDockControlRight
        ' 
        barDockControlRight.CausesValidation = False
        barDockControlRight.Dock = DockStyle.Right
        barDockControlRight.Location = New Point(526, 31)
        barDockControlRight.Manager = ToolbarFormManager1
        barDockControlRight.Margin = New Padding(4, 2, 4, 2)
        barDockControlRight.Size = New Size(0, 241)
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Tahoma", 12F)
        Label2.Location = New Point(119, 117)
        Label2.Margin = New Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(112, 19)
        Label2.TabIndex = 4
        Label2.Text = "New Password"
        ' 
        ' txtNewPassword
        ' 
        txtNewPassword.Font = New Font("Tahoma", 12F)
        txtNewPassword.Location = New Point(235, 114)
        txtNewPassword.Margin = New Padding(2)
        txtNewPassword.Name = "txtNewPassword"
        txtNewPassword.PasswordChar = "*"c
        txtNewPassword.Size = New Size(256, 27)
        txtNewPassword.TabIndex = 0
        ' 
        ' btnCancel
        ' 
        btnCancel.Location = New Point(336, 211)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(75, 23)
        btnCancel.TabIndex = 10
        btnCancel.Text = "Cancel"
        ' 
        ' btnOK
        ' 
        btnOK.Location = New Point(255, 211)
        btnOK.Name = "btnOK"
        btnOK.Size = New Size(75, 23)
        btnOK.TabIndex = 11
        btnOK.Text = "OK"
        ' 
        ' btnShowPassword
        ' 
        btnShowPassword.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        btnShowPassword.ImageOptions.SvgImage = My.Resources.Resources.security_visibility
        btnShowPassword.Location = New Point(436, 211)
        btnShowPassword.Name = "btnShowPassword"
        btnShowPassword.Size = New Size(53, 23)
        btnShowPassword.TabIndex = 12
        btnShowPassword.ToolTip = "Show Password"
        ' 
        ' diaPasswordConfirm
        ' 
        AcceptButton = btnOK
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = btnCancel
        ClientSize = New Size(526, 272)
        Controls.Add(btnShowPassword)
        Controls.Add(btnOK)
        Controls.Add(btnCancel)
        Controls.Add(Label2)
        Controls.Add(txtNewPassword)
        Controls.Add(Label1)
        Controls.Add(txtPassword)
        Controls.Add(barDockControlLeft)
        Controls.Add(barDockControlRight)
        Controls.Add(barDockControlBottom)
        Controls.Add(barDockControlTop)
        Controls.Add(ToolbarFormControl1)
        Font = New Font("Tahoma", 9.75F)
        FormBorderStyle = FormBorderStyle.FixedDialog
        IconOptions.Image = CType(resources.GetObject("diaPasswordConfirm.IconOptions.Image"), Image)
        Margin = New Padding(2)
        MaximizeBox = False
        MinimizeBox = False
        Name = "diaPasswordConfirm"
        StartPosition = FormStartPosition.CenterParent
        Text = "Confirm Password"
        ToolbarFormControl = ToolbarFormControl1
        CType(ToolbarFormControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(ToolbarFormManager1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents txtPassword As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ToolbarFormControl1 As DevExpress.XtraBars.ToolbarForm.ToolbarFormControl
    Friend WithEvents ToolbarFormManager1 As DevExpress.XtraBars.ToolbarForm.ToolbarFormManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Label2 As Label
    Friend WithEvents txtNewPassword As TextBox
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShowPassword As DevExpress.XtraEditors.SimpleButton
End Class
