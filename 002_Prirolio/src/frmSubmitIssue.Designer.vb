<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSubmitIssue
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSubmitIssue))
        Me.imgIssue = New DevExpress.XtraEditors.PictureEdit()
        Me.btnPasteImage = New DevExpress.XtraEditors.SimpleButton()
        Me.medIssue = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.btnSubmit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.ragIsssueType = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.imgIssue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.medIssue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ragIsssueType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgIssue
        '
        Me.imgIssue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imgIssue.Location = New System.Drawing.Point(433, 41)
        Me.imgIssue.Name = "imgIssue"
        Me.imgIssue.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.imgIssue.Properties.ShowZoomSubMenu = DevExpress.Utils.DefaultBoolean.[True]
        Me.imgIssue.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.imgIssue.Size = New System.Drawing.Size(634, 487)
        Me.imgIssue.TabIndex = 10
        '
        'btnPasteImage
        '
        Me.btnPasteImage.Location = New System.Drawing.Point(433, 12)
        Me.btnPasteImage.Name = "btnPasteImage"
        Me.btnPasteImage.Size = New System.Drawing.Size(111, 23)
        Me.btnPasteImage.TabIndex = 3
        Me.btnPasteImage.Text = "Paste Image"
        '
        'medIssue
        '
        Me.medIssue.Location = New System.Drawing.Point(12, 40)
        Me.medIssue.MinimumSize = New System.Drawing.Size(0, 400)
        Me.medIssue.Name = "medIssue"
        Me.medIssue.Size = New System.Drawing.Size(415, 442)
        Me.medIssue.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(97, 16)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "Issue Description"
        '
        'btnSubmit
        '
        Me.btnSubmit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSubmit.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSubmit.ImageOptions.SvgImage = CType(resources.GetObject("btnSubmit.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSubmit.Location = New System.Drawing.Point(833, 539)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(111, 23)
        Me.btnSubmit.TabIndex = 4
        Me.btnSubmit.Text = "Submit"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Location = New System.Drawing.Point(950, 539)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(111, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'ragIsssueType
        '
        Me.ragIsssueType.EditValue = 418
        Me.ragIsssueType.Location = New System.Drawing.Point(13, 488)
        Me.ragIsssueType.Name = "ragIsssueType"
        Me.ragIsssueType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(418, "Support Ticket"), New DevExpress.XtraEditors.Controls.RadioGroupItem(10, "Enhancement"), New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "Bug")})
        Me.ragIsssueType.Size = New System.Drawing.Size(414, 40)
        Me.ragIsssueType.TabIndex = 2
        '
        'frmSubmitIssue
        '
        Me.AcceptButton = Me.btnSubmit
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(1080, 572)
        Me.Controls.Add(Me.ragIsssueType)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSubmit)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.medIssue)
        Me.Controls.Add(Me.btnPasteImage)
        Me.Controls.Add(Me.imgIssue)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmSubmitIssue"
        Me.Text = "Submit Issue-Idea"
        CType(Me.imgIssue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.medIssue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ragIsssueType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents imgIssue As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnPasteImage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents medIssue As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents btnSubmit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ragIsssueType As DevExpress.XtraEditors.RadioGroup
End Class
