<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wizNewLibResource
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(wizNewLibResource))
        WizardControl1 = New DevExpress.XtraWizard.WizardControl()
        WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage()
        LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        radResType = New DevExpress.XtraEditors.RadioGroup()
        WizardPage1 = New DevExpress.XtraWizard.WizardPage()
        txtTrade = New DevExpress.XtraEditors.TextEdit()
        btnAddTrade = New DevExpress.XtraEditors.SimpleButton()
        LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage()
        btnAddCompany = New DevExpress.XtraEditors.SimpleButton()
        gluDefVendor = New DevExpress.XtraEditors.GridLookUpEdit()
        GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        txtResHyperlink = New DevExpress.XtraEditors.TextEdit()
        lblUM = New DevExpress.XtraEditors.LabelControl()
        cboUm = New DevExpress.XtraEditors.LookUpEdit()
        LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        txtResDesc = New DevExpress.XtraEditors.TextEdit()
        lblRate = New DevExpress.XtraEditors.LabelControl()
        txtRate = New DevExpress.XtraEditors.TextEdit()
        LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        txtNotes = New DevExpress.XtraEditors.MemoEdit()
        CType(WizardControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        WizardControl1.SuspendLayout()
        WelcomeWizardPage1.SuspendLayout()
        CType(radResType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        WizardPage1.SuspendLayout()
        CType(txtTrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CompletionWizardPage1.SuspendLayout()
        CType(gluDefVendor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtResHyperlink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(cboUm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtResDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' WizardControl1
        ' 
        WizardControl1.Controls.Add(WelcomeWizardPage1)
        WizardControl1.Controls.Add(WizardPage1)
        WizardControl1.Controls.Add(CompletionWizardPage1)
        WizardControl1.Dock = DockStyle.Fill
        WizardControl1.Margin = New Padding(4)
        WizardControl1.MinimumSize = New Size(117, 123)
        WizardControl1.Name = "WizardControl1"
        WizardControl1.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {WelcomeWizardPage1, WizardPage1, CompletionWizardPage1})
        WizardControl1.Size = New Size(716, 422)
        WizardControl1.Text = "New Library Resource"
        WizardControl1.WizardStyle = DevExpress.XtraWizard.WizardStyle.WizardAero
        ' 
        ' WelcomeWizardPage1
        ' 
        WelcomeWizardPage1.Controls.Add(LabelControl3)
        WelcomeWizardPage1.Controls.Add(radResType)
        WelcomeWizardPage1.Margin = New Padding(4)
        WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        WelcomeWizardPage1.Size = New Size(656, 255)
        WelcomeWizardPage1.Text = "Select Resource Type"
        ' 
        ' LabelControl3
        ' 
        LabelControl3.Location = New Point(33, 14)
        LabelControl3.Margin = New Padding(4, 2, 4, 2)
        LabelControl3.Name = "LabelControl3"
        LabelControl3.Size = New Size(28, 16)
        LabelControl3.TabIndex = 5
        LabelControl3.Text = "Type"
        ' 
        ' radResType
        ' 
        radResType.EditValue = 100
        radResType.Location = New Point(66, 14)
        radResType.Margin = New Padding(4, 2, 4, 2)
        radResType.Name = "radResType"
        radResType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(100, "Labor", True, 100), New DevExpress.XtraEditors.Controls.RadioGroupItem(300, "Materials", True, 200), New DevExpress.XtraEditors.Controls.RadioGroupItem(200, "Operated Equipment", True, 200), New DevExpress.XtraEditors.Controls.RadioGroupItem(210, "Misc Equipment", True, 210), New DevExpress.XtraEditors.Controls.RadioGroupItem(400, "Subcontractor", True, 400), New DevExpress.XtraEditors.Controls.RadioGroupItem(500, "Other", True, 500)})
        radResType.Size = New Size(534, 91)
        radResType.TabIndex = 2
        ' 
        ' WizardPage1
        ' 
        WizardPage1.Controls.Add(txtTrade)
        WizardPage1.Controls.Add(btnAddTrade)
        WizardPage1.Controls.Add(LabelControl4)
        WizardPage1.Margin = New Padding(4)
        WizardPage1.Name = "WizardPage1"
        WizardPage1.Size = New Size(656, 255)
        WizardPage1.Text = "Select Resource Trade"
        ' 
        ' txtTrade
        ' 
        txtTrade.Location = New Point(119, 59)
        txtTrade.Margin = New Padding(4, 2, 4, 2)
        txtTrade.Name = "txtTrade"
        txtTrade.Properties.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Bold)
        txtTrade.Properties.Appearance.Options.UseFont = True
        txtTrade.Properties.ReadOnly = True
        txtTrade.Size = New Size(421, 22)
        txtTrade.TabIndex = 9
        ' 
        ' btnAddTrade
        ' 
        btnAddTrade.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Bold)
        btnAddTrade.Appearance.Options.UseFont = True
        btnAddTrade.Location = New Point(68, 30)
        btnAddTrade.Margin = New Padding(4, 2, 4, 2)
        btnAddTrade.Name = "btnAddTrade"
        btnAddTrade.Size = New Size(107, 23)
        btnAddTrade.TabIndex = 0
        btnAddTrade.Text = "Select Trade"
        ' 
        ' LabelControl4
        ' 
        LabelControl4.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Bold)
        LabelControl4.Appearance.Options.UseFont = True
        LabelControl4.Location = New Point(71, 62)
        LabelControl4.Margin = New Padding(4, 2, 4, 2)
        LabelControl4.Name = "LabelControl4"
        LabelControl4.Size = New Size(42, 16)
        LabelControl4.TabIndex = 0
        LabelControl4.Text = "Trade:"
        ' 
        ' CompletionWizardPage1
        ' 
        CompletionWizardPage1.Controls.Add(btnAddCompany)
        CompletionWizardPage1.Controls.Add(gluDefVendor)
        CompletionWizardPage1.Controls.Add(LabelControl1)
        CompletionWizardPage1.Controls.Add(LabelControl8)
        CompletionWizardPage1.Controls.Add(txtResHyperlink)
        CompletionWizardPage1.Controls.Add(lblUM)
        CompletionWizardPage1.Controls.Add(cboUm)
        CompletionWizardPage1.Controls.Add(LabelControl2)
        CompletionWizardPage1.Controls.Add(txtResDesc)
        CompletionWizardPage1.Controls.Add(lblRate)
        CompletionWizardPage1.Controls.Add(txtRate)
        CompletionWizardPage1.Controls.Add(LabelControl5)
        CompletionWizardPage1.Controls.Add(txtNotes)
        CompletionWizardPage1.Margin = New Padding(4)
        CompletionWizardPage1.Name = "CompletionWizardPage1"
        CompletionWizardPage1.Size = New Size(656, 255)
        CompletionWizardPage1.Text = "Complete Resource Details"
        ' 
        ' btnAddCompany
        ' 
        btnAddCompany.ImageOptions.SvgImage = CType(resources.GetObject("btnAddCompany.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnAddCompany.Location = New Point(490, 87)
        btnAddCompany.Margin = New Padding(4, 2, 4, 2)
        btnAddCompany.Name = "btnAddCompany"
        btnAddCompany.Size = New Size(147, 23)
        btnAddCompany.TabIndex = 28
        btnAddCompany.Text = "Add Company"
        ' 
        ' gluDefVendor
        ' 
        gluDefVendor.Location = New Point(103, 89)
        gluDefVendor.Margin = New Padding(4, 2, 4, 2)
        gluDefVendor.Name = "gluDefVendor"
        gluDefVendor.Properties.AllowDropDownWhenReadOnly = DevExpress.Utils.DefaultBoolean.True
        gluDefVendor.Properties.PopupView = GridLookUpEdit1View
        gluDefVendor.Properties.ReadOnly = True
        gluDefVendor.Size = New Size(382, 22)
        gluDefVendor.TabIndex = 27
        ' 
        ' GridLookUpEdit1View
        ' 
        GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        ' 
        ' LabelControl1
        ' 
        LabelControl1.Location = New Point(10, 91)
        LabelControl1.Margin = New Padding(4, 2, 4, 2)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New Size(85, 16)
        LabelControl1.TabIndex = 26
        LabelControl1.Text = "Default Vendor"
        ' 
        ' LabelControl8
        ' 
        LabelControl8.Location = New Point(34, 194)
        LabelControl8.Margin = New Padding(4, 2, 4, 2)
        LabelControl8.Name = "LabelControl8"
        LabelControl8.Size = New Size(53, 16)
        LabelControl8.TabIndex = 25
        LabelControl8.Text = "Hyperlink"
        ' 
        ' txtResHyperlink
        ' 
        txtResHyperlink.Location = New Point(103, 192)
        txtResHyperlink.Margin = New Padding(4, 2, 4, 2)
        txtResHyperlink.Name = "txtResHyperlink"
        txtResHyperlink.Size = New Size(534, 22)
        txtResHyperlink.TabIndex = 5
        ' 
        ' lblUM
        ' 
        lblUM.Location = New Point(276, 65)
        lblUM.Margin = New Padding(4, 2, 4, 2)
        lblUM.Name = "lblUM"
        lblUM.Size = New Size(18, 16)
        lblUM.TabIndex = 24
        lblUM.Text = "UM"
        ' 
        ' cboUm
        ' 
        cboUm.Location = New Point(300, 62)
        cboUm.Margin = New Padding(4, 2, 4, 2)
        cboUm.Name = "cboUm"
        cboUm.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cboUm.Properties.DisplayFormat.FormatString = "c2"
        cboUm.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        cboUm.Properties.NullText = ""
        cboUm.Size = New Size(75, 22)
        cboUm.TabIndex = 2
        ' 
        ' LabelControl2
        ' 
        LabelControl2.Location = New Point(34, 37)
        LabelControl2.Margin = New Padding(4, 2, 4, 2)
        LabelControl2.Name = "LabelControl2"
        LabelControl2.Size = New Size(63, 16)
        LabelControl2.TabIndex = 21
        LabelControl2.Text = "Description"
        ' 
        ' txtResDesc
        ' 
        txtResDesc.Location = New Point(103, 34)
        txtResDesc.Margin = New Padding(4, 2, 4, 2)
        txtResDesc.Name = "txtResDesc"
        txtResDesc.Size = New Size(534, 22)
        txtResDesc.TabIndex = 0
        ' 
        ' lblRate
        ' 
        lblRate.Location = New Point(71, 65)
        lblRate.Margin = New Padding(4, 2, 4, 2)
        lblRate.Name = "lblRate"
        lblRate.Size = New Size(26, 16)
        lblRate.TabIndex = 5
        lblRate.Text = "Rate"
        ' 
        ' txtRate
        ' 
        txtRate.EditValue = "0"
        txtRate.Location = New Point(103, 62)
        txtRate.Margin = New Padding(4, 2, 4, 2)
        txtRate.Name = "txtRate"
        txtRate.Properties.Appearance.Options.UseTextOptions = True
        txtRate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        txtRate.Properties.DisplayFormat.FormatString = "c4"
        txtRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        txtRate.Properties.Mask.UseMaskAsDisplayFormat = True
        txtRate.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        txtRate.Properties.MaskSettings.Set("mask", "c4")
        txtRate.Size = New Size(155, 22)
        txtRate.TabIndex = 1
        ' 
        ' LabelControl5
        ' 
        LabelControl5.Location = New Point(63, 114)
        LabelControl5.Margin = New Padding(4, 2, 4, 2)
        LabelControl5.Name = "LabelControl5"
        LabelControl5.Size = New Size(32, 16)
        LabelControl5.TabIndex = 23
        LabelControl5.Text = "Notes"
        ' 
        ' txtNotes
        ' 
        txtNotes.Location = New Point(103, 114)
        txtNotes.Margin = New Padding(4, 2, 4, 2)
        txtNotes.Name = "txtNotes"
        txtNotes.Size = New Size(534, 74)
        txtNotes.TabIndex = 4
        ' 
        ' wizNewLibResource
        ' 
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New SizeF(96F, 96F)
        AutoScaleMode = AutoScaleMode.Dpi
        ClientSize = New Size(716, 422)
        Controls.Add(WizardControl1)
        Font = New Font("Tahoma", 9.75F)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        Margin = New Padding(4)
        MaximizeBox = False
        MinimizeBox = False
        Name = "wizNewLibResource"
        StartPosition = FormStartPosition.CenterScreen
        Text = "New Library Resource"
        CType(WizardControl1, System.ComponentModel.ISupportInitialize).EndInit()
        WizardControl1.ResumeLayout(False)
        WelcomeWizardPage1.ResumeLayout(False)
        WelcomeWizardPage1.PerformLayout()
        CType(radResType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        WizardPage1.ResumeLayout(False)
        WizardPage1.PerformLayout()
        CType(txtTrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CompletionWizardPage1.ResumeLayout(False)
        CompletionWizardPage1.PerformLayout()
        CType(gluDefVendor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtResHyperlink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(cboUm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtResDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub
    Friend WithEvents WizardControl1 As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage1 As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents WizardPage1 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents radResType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAddTrade As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTrade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtResHyperlink As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboUm As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtResDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gluDefVendor As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAddCompany As DevExpress.XtraEditors.SimpleButton
End Class
