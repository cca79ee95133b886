<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucWorkOrders
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucWorkOrders))
        Me.ribPrjWorkOrders = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnWoOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWOInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWOLog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWOLogStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWoLayoutSave = New DevExpress.XtraBars.BarButtonItem()
        Me.beiWoLayouts = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.btnWoLayoutSaveNew = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWoLayoutDefault = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWoLayoutGlobal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWoLayoutReset = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddWorkOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWoTasks = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWoDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProposals = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefreshLayouts = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdateStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.btnWorkOrderSummary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAssignAsset = New DevExpress.XtraBars.BarButtonItem()
        Me.btnApprove = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCOFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgWorkOrders = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrWoLayouts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.nbcStatus = New DevExpress.XtraNavBar.NavBarControl()
        Me.pnlWorkOrder = New DevExpress.XtraEditors.PanelControl()
        Me.popWorkOrder = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.ribPrjWorkOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlWorkOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popWorkOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ribPrjWorkOrders
        '
        Me.ribPrjWorkOrders.ExpandCollapseItem.Id = 0
        Me.ribPrjWorkOrders.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribPrjWorkOrders.ExpandCollapseItem, Me.btnWoOpen, Me.btnWOInvoice, Me.btnWOLog, Me.btnWOLogStatus, Me.btnWoLayoutSave, Me.beiWoLayouts, Me.btnWoLayoutSaveNew, Me.btnWoLayoutDefault, Me.btnWoLayoutGlobal, Me.btnWoLayoutReset, Me.btnAddWorkOrder, Me.btnWoTasks, Me.btnWoDelete, Me.btnProposals, Me.btnRefreshLayouts, Me.btnUpdateStatus, Me.btnWorkOrderSummary, Me.btnAssignAsset, Me.btnApprove, Me.btnCOFolder})
        Me.ribPrjWorkOrders.Location = New System.Drawing.Point(0, 0)
        Me.ribPrjWorkOrders.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.ribPrjWorkOrders.MaxItemId = 26
        Me.ribPrjWorkOrders.Name = "ribPrjWorkOrders"
        Me.ribPrjWorkOrders.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgWorkOrders, Me.RibbonPage1})
        Me.ribPrjWorkOrders.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.ribPrjWorkOrders.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.ribPrjWorkOrders.Size = New System.Drawing.Size(1222, 133)
        Me.ribPrjWorkOrders.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnWoOpen
        '
        Me.btnWoOpen.Caption = "Cost Model"
        Me.btnWoOpen.Id = 1
        Me.btnWoOpen.ImageOptions.SvgImage = CType(resources.GetObject("btnWoOpen.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWoOpen.Name = "btnWoOpen"
        '
        'btnWOInvoice
        '
        Me.btnWOInvoice.Caption = "Create Invoice"
        Me.btnWOInvoice.Id = 5
        Me.btnWOInvoice.ImageOptions.SvgImage = CType(resources.GetObject("btnWOInvoice.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWOInvoice.Name = "btnWOInvoice"
        '
        'btnWOLog
        '
        Me.btnWOLog.Caption = "Estimate Log"
        Me.btnWOLog.Id = 6
        Me.btnWOLog.ImageOptions.SvgImage = CType(resources.GetObject("btnWOLog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWOLog.Name = "btnWOLog"
        '
        'btnWOLogStatus
        '
        Me.btnWOLogStatus.Caption = "Estimate by Status"
        Me.btnWOLogStatus.Id = 7
        Me.btnWOLogStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnWOLogStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWOLogStatus.Name = "btnWOLogStatus"
        '
        'btnWoLayoutSave
        '
        Me.btnWoLayoutSave.Caption = "Save"
        Me.btnWoLayoutSave.Id = 8
        Me.btnWoLayoutSave.ImageOptions.SvgImage = CType(resources.GetObject("btnWoLayoutSave.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWoLayoutSave.Name = "btnWoLayoutSave"
        Me.btnWoLayoutSave.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'beiWoLayouts
        '
        Me.beiWoLayouts.Caption = "Layout"
        Me.beiWoLayouts.Edit = Me.RepositoryItemLookUpEdit1
        Me.beiWoLayouts.EditWidth = 200
        Me.beiWoLayouts.Id = 9
        Me.beiWoLayouts.Name = "beiWoLayouts"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "[Select Layout]"
        '
        'btnWoLayoutSaveNew
        '
        Me.btnWoLayoutSaveNew.Caption = "Save New"
        Me.btnWoLayoutSaveNew.Id = 10
        Me.btnWoLayoutSaveNew.ImageOptions.SvgImage = CType(resources.GetObject("btnWoLayoutSaveNew.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWoLayoutSaveNew.Name = "btnWoLayoutSaveNew"
        Me.btnWoLayoutSaveNew.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnWoLayoutDefault
        '
        Me.btnWoLayoutDefault.Caption = "Set Default"
        Me.btnWoLayoutDefault.Id = 11
        Me.btnWoLayoutDefault.ImageOptions.SvgImage = CType(resources.GetObject("btnWoLayoutDefault.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWoLayoutDefault.Name = "btnWoLayoutDefault"
        Me.btnWoLayoutDefault.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnWoLayoutGlobal
        '
        Me.btnWoLayoutGlobal.Caption = "Make Global"
        Me.btnWoLayoutGlobal.Id = 12
        Me.btnWoLayoutGlobal.ImageOptions.SvgImage = CType(resources.GetObject("btnWoLayoutGlobal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWoLayoutGlobal.Name = "btnWoLayoutGlobal"
        Me.btnWoLayoutGlobal.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnWoLayoutReset
        '
        Me.btnWoLayoutReset.Caption = "Reset"
        Me.btnWoLayoutReset.Id = 13
        Me.btnWoLayoutReset.ImageOptions.SvgImage = CType(resources.GetObject("btnWoLayoutReset.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWoLayoutReset.Name = "btnWoLayoutReset"
        Me.btnWoLayoutReset.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'btnAddWorkOrder
        '
        Me.btnAddWorkOrder.Caption = "Add Change Order"
        Me.btnAddWorkOrder.Id = 14
        Me.btnAddWorkOrder.ImageOptions.SvgImage = CType(resources.GetObject("btnAddWorkOrder.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddWorkOrder.Name = "btnAddWorkOrder"
        '
        'btnWoTasks
        '
        Me.btnWoTasks.Caption = "Tasks"
        Me.btnWoTasks.Id = 16
        Me.btnWoTasks.ImageOptions.SvgImage = CType(resources.GetObject("btnWoTasks.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWoTasks.Name = "btnWoTasks"
        '
        'btnWoDelete
        '
        Me.btnWoDelete.Caption = "Delete"
        Me.btnWoDelete.Id = 18
        Me.btnWoDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnWoDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWoDelete.Name = "btnWoDelete"
        '
        'btnProposals
        '
        Me.btnProposals.Caption = "Proposals"
        Me.btnProposals.Id = 19
        Me.btnProposals.ImageOptions.SvgImage = CType(resources.GetObject("btnProposals.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnProposals.Name = "btnProposals"
        '
        'btnRefreshLayouts
        '
        Me.btnRefreshLayouts.Caption = "Refresh"
        Me.btnRefreshLayouts.Id = 20
        Me.btnRefreshLayouts.ImageOptions.SvgImage = CType(resources.GetObject("btnRefreshLayouts.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefreshLayouts.Name = "btnRefreshLayouts"
        '
        'btnUpdateStatus
        '
        Me.btnUpdateStatus.Caption = "Update Status"
        Me.btnUpdateStatus.Id = 21
        Me.btnUpdateStatus.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateStatus.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdateStatus.Name = "btnUpdateStatus"
        '
        'btnWorkOrderSummary
        '
        Me.btnWorkOrderSummary.Caption = "Estimate Tasks"
        Me.btnWorkOrderSummary.Id = 22
        Me.btnWorkOrderSummary.ImageOptions.SvgImage = CType(resources.GetObject("btnWorkOrderSummary.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnWorkOrderSummary.Name = "btnWorkOrderSummary"
        '
        'btnAssignAsset
        '
        Me.btnAssignAsset.Caption = "Assign Asset"
        Me.btnAssignAsset.Id = 23
        Me.btnAssignAsset.ImageOptions.SvgImage = CType(resources.GetObject("btnAssignAsset.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAssignAsset.Name = "btnAssignAsset"
        '
        'btnApprove
        '
        Me.btnApprove.Caption = "Approve"
        Me.btnApprove.Id = 24
        Me.btnApprove.ImageOptions.SvgImage = CType(resources.GetObject("btnApprove.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnApprove.Name = "btnApprove"
        '
        'btnCOFolder
        '
        Me.btnCOFolder.Caption = "Directory"
        Me.btnCOFolder.Id = 25
        Me.btnCOFolder.ImageOptions.SvgImage = CType(resources.GetObject("btnCOFolder.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCOFolder.Name = "btnCOFolder"
        '
        'rpgWorkOrders
        '
        Me.rpgWorkOrders.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.rpgWorkOrders.MergeOrder = 0
        Me.rpgWorkOrders.Name = "rpgWorkOrders"
        Me.rpgWorkOrders.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAddWorkOrder)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnApprove)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnWoOpen)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnProposals)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnWoTasks)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnWOLog)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnWOLogStatus)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnWOInvoice)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnUpdateStatus)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnWorkOrderSummary)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAssignAsset)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCOFolder)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnWoDelete)
        Me.RibbonPageGroup1.MergeOrder = 0
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Change Orders"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrWoLayouts})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Layouts"
        '
        'pgrWoLayouts
        '
        Me.pgrWoLayouts.ItemLinks.Add(Me.beiWoLayouts)
        Me.pgrWoLayouts.ItemLinks.Add(Me.btnWoLayoutSave)
        Me.pgrWoLayouts.ItemLinks.Add(Me.btnWoLayoutSaveNew)
        Me.pgrWoLayouts.ItemLinks.Add(Me.btnWoLayoutDefault)
        Me.pgrWoLayouts.ItemLinks.Add(Me.btnWoLayoutGlobal)
        Me.pgrWoLayouts.ItemLinks.Add(Me.btnWoLayoutReset)
        Me.pgrWoLayouts.ItemLinks.Add(Me.btnRefreshLayouts)
        Me.pgrWoLayouts.Name = "pgrWoLayouts"
        Me.pgrWoLayouts.Text = "Layouts"
        '
        'nbcStatus
        '
        Me.nbcStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.nbcStatus.Location = New System.Drawing.Point(0, 133)
        Me.nbcStatus.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.nbcStatus.Name = "nbcStatus"
        Me.nbcStatus.OptionsNavPane.ExpandedWidth = 152
        Me.nbcStatus.OptionsNavPane.ShowExpandButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowPanel = False
        Me.nbcStatus.OptionsNavPane.ShowSplitter = False
        Me.nbcStatus.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nbcStatus.Size = New System.Drawing.Size(152, 436)
        Me.nbcStatus.StoreDefaultPaintStyleName = True
        Me.nbcStatus.TabIndex = 3
        Me.nbcStatus.Text = "NavBarControl1"
        '
        'pnlWorkOrder
        '
        Me.pnlWorkOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlWorkOrder.Location = New System.Drawing.Point(152, 133)
        Me.pnlWorkOrder.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.pnlWorkOrder.Name = "pnlWorkOrder"
        Me.pnlWorkOrder.Size = New System.Drawing.Size(1070, 436)
        Me.pnlWorkOrder.TabIndex = 4
        '
        'popWorkOrder
        '
        Me.popWorkOrder.ItemLinks.Add(Me.btnWoOpen)
        Me.popWorkOrder.ItemLinks.Add(Me.btnWoTasks)
        Me.popWorkOrder.ItemLinks.Add(Me.btnWOInvoice)
        Me.popWorkOrder.ItemLinks.Add(Me.btnWoDelete)
        Me.popWorkOrder.Name = "popWorkOrder"
        Me.popWorkOrder.Ribbon = Me.ribPrjWorkOrders
        '
        'xucWorkOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlWorkOrder)
        Me.Controls.Add(Me.nbcStatus)
        Me.Controls.Add(Me.ribPrjWorkOrders)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "xucWorkOrders"
        Me.Size = New System.Drawing.Size(1222, 569)
        CType(Me.ribPrjWorkOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlWorkOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popWorkOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ribPrjWorkOrders As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgWorkOrders As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnWoOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents nbcStatus As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents pnlWorkOrder As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnWOInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWOLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWOLogStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWoLayoutSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrWoLayouts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents beiWoLayouts As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnWoLayoutSaveNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWoLayoutDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWoLayoutGlobal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWoLayoutReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddWorkOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWoTasks As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWoDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popWorkOrder As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnProposals As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnRefreshLayouts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWorkOrderSummary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAssignAsset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnApprove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCOFolder As DevExpress.XtraBars.BarButtonItem

End Class
