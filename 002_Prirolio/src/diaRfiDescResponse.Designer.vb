<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaRfiDescResponse
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer = Nothing

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New Global.System.ComponentModel.Container()
        dataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        medRfiDesc = New DevExpress.XtraEditors.MemoEdit()
        mainRibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        bbiSave = New DevExpress.XtraBars.BarButtonItem()
        bbiSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        bbiDelete = New DevExpress.XtraBars.BarButtonItem()
        bbiClose = New DevExpress.XtraBars.BarButtonItem()
        mainRibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        mainRibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        medRfiResponse = New DevExpress.XtraEditors.MemoEdit()
        layoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        layoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        lciRfiResponse = New DevExpress.XtraLayout.LayoutControlItem()
        lciRfiDesc = New DevExpress.XtraLayout.LayoutControlItem()
        CType(dataLayoutControl1, ComponentModel.ISupportInitialize).BeginInit()
        dataLayoutControl1.SuspendLayout()
        CType(medRfiDesc.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(mainRibbonControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(medRfiResponse.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(layoutControlGroup1, ComponentModel.ISupportInitialize).BeginInit()
        CType(layoutControlGroup2, ComponentModel.ISupportInitialize).BeginInit()
        CType(lciRfiResponse, ComponentModel.ISupportInitialize).BeginInit()
        CType(lciRfiDesc, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' dataLayoutControl1
        ' 
        dataLayoutControl1.AllowCustomization = False
        dataLayoutControl1.Controls.Add(medRfiDesc)
        dataLayoutControl1.Controls.Add(medRfiResponse)
        dataLayoutControl1.Dock = DockStyle.Fill
        dataLayoutControl1.Location = New Point(0, 155)
        dataLayoutControl1.Margin = New Padding(3, 4, 3, 4)
        dataLayoutControl1.Name = "dataLayoutControl1"
        dataLayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New Rectangle(563, 557, 650, 400)
        dataLayoutControl1.Root = layoutControlGroup1
        dataLayoutControl1.Size = New Size(922, 577)
        dataLayoutControl1.TabIndex = 0
        ' 
        ' medRfiDesc
        ' 
        medRfiDesc.Location = New Point(101, 12)
        medRfiDesc.MenuManager = mainRibbonControl
        medRfiDesc.MinimumSize = New Size(0, 200)
        medRfiDesc.Name = "medRfiDesc"
        medRfiDesc.Size = New Size(809, 201)
        medRfiDesc.StyleController = dataLayoutControl1
        medRfiDesc.TabIndex = 6
        ' 
        ' mainRibbonControl
        ' 
        mainRibbonControl.ExpandCollapseItem.Id = 0
        mainRibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {mainRibbonControl.ExpandCollapseItem, bbiSave, bbiSaveAndClose, bbiDelete, bbiClose})
        mainRibbonControl.Location = New Point(0, 0)
        mainRibbonControl.Margin = New Padding(3, 4, 3, 4)
        mainRibbonControl.MaxItemId = 10
        mainRibbonControl.Name = "mainRibbonControl"
        mainRibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {mainRibbonPage})
        mainRibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        mainRibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.False
        mainRibbonControl.Size = New Size(922, 155)
        mainRibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        ' 
        ' bbiSave
        ' 
        bbiSave.Caption = "Save"
        bbiSave.Id = 2
        bbiSave.ImageOptions.ImageUri.Uri = "Save"
        bbiSave.Name = "bbiSave"
        ' 
        ' bbiSaveAndClose
        ' 
        bbiSaveAndClose.Caption = "Save And Close"
        bbiSaveAndClose.Id = 3
        bbiSaveAndClose.ImageOptions.ImageUri.Uri = "SaveAndClose"
        bbiSaveAndClose.Name = "bbiSaveAndClose"
        ' 
        ' bbiDelete
        ' 
        bbiDelete.Caption = "Delete"
        bbiDelete.Id = 6
        bbiDelete.ImageOptions.ImageUri.Uri = "Delete"
        bbiDelete.Name = "bbiDelete"
        ' 
        ' bbiClose
        ' 
        bbiClose.Caption = "Close"
        bbiClose.Id = 7
        bbiClose.ImageOptions.ImageUri.Uri = "Close"
        bbiClose.Name = "bbiClose"
        ' 
        ' mainRibbonPage
        ' 
        mainRibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {mainRibbonPageGroup})
        mainRibbonPage.MergeOrder = 0
        mainRibbonPage.Name = "mainRibbonPage"
        mainRibbonPage.Text = "Home"
        ' 
        ' mainRibbonPageGroup
        ' 
        mainRibbonPageGroup.AllowTextClipping = False
        mainRibbonPageGroup.ItemLinks.Add(bbiSave)
        mainRibbonPageGroup.ItemLinks.Add(bbiSaveAndClose)
        mainRibbonPageGroup.ItemLinks.Add(bbiClose)
        mainRibbonPageGroup.Name = "mainRibbonPageGroup"
        mainRibbonPageGroup.ShowCaptionButton = False
        mainRibbonPageGroup.Text = "Tasks"
        ' 
        ' medRfiResponse
        ' 
        medRfiResponse.Location = New Point(101, 217)
        medRfiResponse.MaximumSize = New Size(0, 300)
        medRfiResponse.MenuManager = mainRibbonControl
        medRfiResponse.MinimumSize = New Size(0, 300)
        medRfiResponse.Name = "medRfiResponse"
        medRfiResponse.Size = New Size(809, 300)
        medRfiResponse.StyleController = dataLayoutControl1
        medRfiResponse.TabIndex = 5
        ' 
        ' layoutControlGroup1
        ' 
        layoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True
        layoutControlGroup1.GroupBordersVisible = False
        layoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {layoutControlGroup2, lciRfiResponse, lciRfiDesc})
        layoutControlGroup1.Name = "Root"
        layoutControlGroup1.Size = New Size(922, 577)
        layoutControlGroup1.TextVisible = False
        ' 
        ' layoutControlGroup2
        ' 
        layoutControlGroup2.AllowDrawBackground = False
        layoutControlGroup2.GroupBordersVisible = False
        layoutControlGroup2.Location = New Point(0, 509)
        layoutControlGroup2.Name = "autoGeneratedGroup0"
        layoutControlGroup2.Size = New Size(902, 48)
        ' 
        ' lciRfiResponse
        ' 
        lciRfiResponse.Control = medRfiResponse
        lciRfiResponse.Location = New Point(0, 205)
        lciRfiResponse.Name = "lciRfiResponse"
        lciRfiResponse.Size = New Size(902, 304)
        lciRfiResponse.Text = "RFI Response"
        lciRfiResponse.TextSize = New Size(86, 16)
        ' 
        ' lciRfiDesc
        ' 
        lciRfiDesc.Control = medRfiDesc
        lciRfiDesc.Location = New Point(0, 0)
        lciRfiDesc.Name = "lciRfiDesc"
        lciRfiDesc.Size = New Size(902, 205)
        lciRfiDesc.Text = "RFI Description"
        lciRfiDesc.TextSize = New Size(86, 16)
        ' 
        ' diaRfiDescResponse
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        AutoValidate = AutoValidate.EnableAllowFocusChange
        ClientSize = New Size(922, 732)
        Controls.Add(dataLayoutControl1)
        Controls.Add(mainRibbonControl)
        Margin = New Padding(3, 4, 3, 4)
        Name = "diaRfiDescResponse"
        Ribbon = mainRibbonControl
        CType(dataLayoutControl1, ComponentModel.ISupportInitialize).EndInit()
        dataLayoutControl1.ResumeLayout(False)
        CType(medRfiDesc.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(mainRibbonControl, ComponentModel.ISupportInitialize).EndInit()
        CType(medRfiResponse.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(layoutControlGroup1, ComponentModel.ISupportInitialize).EndInit()
        CType(layoutControlGroup2, ComponentModel.ISupportInitialize).EndInit()
        CType(lciRfiResponse, ComponentModel.ISupportInitialize).EndInit()
        CType(lciRfiDesc, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Private WithEvents dataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Private WithEvents layoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Private WithEvents mainRibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Private WithEvents mainRibbonPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Private WithEvents mainRibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents bbiSave As DevExpress.XtraBars.BarButtonItem
    Private WithEvents bbiSaveAndClose As DevExpress.XtraBars.BarButtonItem
    Private WithEvents bbiDelete As DevExpress.XtraBars.BarButtonItem
    Private WithEvents bbiClose As DevExpress.XtraBars.BarButtonItem
    Private WithEvents layoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents medRfiDesc As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents medRfiResponse As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lciRfiResponse As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRfiDesc As DevExpress.XtraLayout.LayoutControlItem
End Class
