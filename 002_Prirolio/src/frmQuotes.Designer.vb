<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuotes
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcRFQ = New DevExpress.XtraGrid.GridControl()
        Me.dgvRFQ = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.tnpPayItem = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tabDocuments = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcDocPayItems = New DevExpress.XtraGrid.GridControl()
        Me.dgvDocPayItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaHy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaLoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocMaTyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoCnId_Doc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.tabQuotes = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.splWorkTask = New DevExpress.XtraEditors.SplitContainerControl()
        Me.grcQuoteVendors = New DevExpress.XtraGrid.GridControl()
        Me.dgvQuoteVendors = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.tnpQuoteItems = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tabResources = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcQuoteItems = New DevExpress.XtraGrid.GridControl()
        Me.dgvQuoteItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabPayItems = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcPayItems = New DevExpress.XtraGrid.GridControl()
        Me.dgvPayItems = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabWorkTasks = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcWorkTasks = New DevExpress.XtraGrid.GridControl()
        Me.dgvWorkTasks = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabIssues = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tabAnalytics = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.splCostData = New DevExpress.XtraEditors.SplitContainerControl()
        Me.vgcProduction = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowHours = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQtyHr = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDay = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQtyDay = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowManhour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowManhourQty = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQtyManhour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowShiftHours = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowLaborCount = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEquipCount = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.vgcQuoteValues = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowCmoCosQuoteUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosQuote = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowQuoteCostType = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowCmoCostQuoteMatUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostQuoteMatTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostQuoteSubUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostQuoteSubTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAwardedVendor = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.vgcPlugValues = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowPlugUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosPlug = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowPlugCostType = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowCmoCostPlugLabUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugLabTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugEqpUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugEqpTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugMatUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugMatTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugSubUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugSubTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugOthUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCostPlugOthTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.vgcResource = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.rowCmoPayDetailUp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoPayDetailTot = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceCostType = New DevExpress.XtraVerticalGrid.Rows.CategoryRow()
        Me.rowCmoPayCostLab = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResLab = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceEqpUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResEqp = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceMatUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResMat = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceSubUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResSub = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowResourceOthUnit = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCmoCosResOth = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.tabScope = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcScope = New DevExpress.XtraGrid.GridControl()
        Me.dgvScope = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colScope = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.tabTrades = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcTrades = New DevExpress.XtraGrid.GridControl()
        Me.dgvTrades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemMemoExEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.RepositoryItemMemoEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcRFQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRFQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tnpPayItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpPayItem.SuspendLayout()
        Me.tabDocuments.SuspendLayout()
        CType(Me.grcDocPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDocPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabQuotes.SuspendLayout()
        CType(Me.splWorkTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splWorkTask.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splWorkTask.Panel1.SuspendLayout()
        CType(Me.splWorkTask.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splWorkTask.Panel2.SuspendLayout()
        Me.splWorkTask.SuspendLayout()
        CType(Me.grcQuoteVendors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQuoteVendors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tnpQuoteItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tnpQuoteItems.SuspendLayout()
        Me.tabResources.SuspendLayout()
        CType(Me.grcQuoteItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQuoteItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPayItems.SuspendLayout()
        CType(Me.grcPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPayItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWorkTasks.SuspendLayout()
        CType(Me.grcWorkTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWorkTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAnalytics.SuspendLayout()
        CType(Me.splCostData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splCostData.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splCostData.Panel1.SuspendLayout()
        CType(Me.splCostData.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splCostData.SuspendLayout()
        CType(Me.vgcProduction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgcQuoteValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgcPlugValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgcResource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabScope.SuspendLayout()
        CType(Me.grcScope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvScope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTrades.SuspendLayout()
        CType(Me.grcTrades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTrades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1862, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 1122)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1862, 39)
        '
        'grcRFQ
        '
        Me.grcRFQ.Dock = System.Windows.Forms.DockStyle.Top
        Me.grcRFQ.Location = New System.Drawing.Point(0, 209)
        Me.grcRFQ.MainView = Me.dgvRFQ
        Me.grcRFQ.MenuManager = Me.RibbonControl
        Me.grcRFQ.Name = "grcRFQ"
        Me.grcRFQ.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.grcRFQ.Size = New System.Drawing.Size(1862, 113)
        Me.grcRFQ.TabIndex = 6
        Me.grcRFQ.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvRFQ})
        '
        'dgvRFQ
        '
        Me.dgvRFQ.GridControl = Me.grcRFQ
        Me.dgvRFQ.Name = "dgvRFQ"
        Me.dgvRFQ.OptionsCustomization.AllowColumnMoving = False
        Me.dgvRFQ.OptionsCustomization.AllowColumnResizing = False
        Me.dgvRFQ.OptionsCustomization.AllowFilter = False
        Me.dgvRFQ.OptionsCustomization.AllowGroup = False
        Me.dgvRFQ.OptionsCustomization.AllowSort = False
        Me.dgvRFQ.OptionsDetail.EnableMasterViewMode = False
        Me.dgvRFQ.OptionsView.ColumnAutoWidth = False
        Me.dgvRFQ.OptionsView.ShowGroupPanel = False
        Me.dgvRFQ.OptionsView.ShowViewCaption = True
        Me.dgvRFQ.ViewCaption = "Request for Quote"
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'tnpPayItem
        '
        Me.tnpPayItem.Controls.Add(Me.tabDocuments)
        Me.tnpPayItem.Controls.Add(Me.tabQuotes)
        Me.tnpPayItem.Controls.Add(Me.tabIssues)
        Me.tnpPayItem.Controls.Add(Me.tabAnalytics)
        Me.tnpPayItem.Controls.Add(Me.tabScope)
        Me.tnpPayItem.Controls.Add(Me.tabTrades)
        Me.tnpPayItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tnpPayItem.Location = New System.Drawing.Point(0, 322)
        Me.tnpPayItem.Name = "tnpPayItem"
        Me.tnpPayItem.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tabQuotes, Me.tabTrades, Me.tabDocuments, Me.tabScope, Me.tabAnalytics, Me.tabIssues})
        Me.tnpPayItem.RegularSize = New System.Drawing.Size(1862, 800)
        Me.tnpPayItem.SelectedPage = Me.tabQuotes
        Me.tnpPayItem.Size = New System.Drawing.Size(1862, 800)
        Me.tnpPayItem.TabIndex = 7
        Me.tnpPayItem.Text = "Tasks"
        '
        'tabDocuments
        '
        Me.tabDocuments.Caption = "Documents"
        Me.tabDocuments.Controls.Add(Me.grcDocPayItems)
        Me.tabDocuments.Controls.Add(Me.BarDockControl3)
        Me.tabDocuments.Controls.Add(Me.BarDockControl4)
        Me.tabDocuments.Controls.Add(Me.BarDockControl2)
        Me.tabDocuments.Controls.Add(Me.BarDockControl1)
        Me.tabDocuments.Name = "tabDocuments"
        Me.tabDocuments.Size = New System.Drawing.Size(1862, 759)
        '
        'grcDocPayItems
        '
        Me.grcDocPayItems.DataMember = "docmaster"
        Me.grcDocPayItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDocPayItems.Location = New System.Drawing.Point(0, 0)
        Me.grcDocPayItems.MainView = Me.dgvDocPayItems
        Me.grcDocPayItems.Name = "grcDocPayItems"
        Me.grcDocPayItems.Size = New System.Drawing.Size(1862, 759)
        Me.grcDocPayItems.TabIndex = 3
        Me.grcDocPayItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDocPayItems})
        '
        'dgvDocPayItems
        '
        Me.dgvDocPayItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocMaId, Me.colDocMaDe, Me.colDocMaHy, Me.colDocMaLoc, Me.colDocMaDa, Me.colDocMaNo, Me.colDocMaTyId, Me.colAlvariaCrBy_Doc, Me.colAlvariaCrByDa_Doc, Me.colAlvariaMoBy_Doc, Me.colAlvariaMoByDa_Doc, Me.colAddCoCnId_Doc})
        Me.dgvDocPayItems.GridControl = Me.grcDocPayItems
        Me.dgvDocPayItems.Name = "dgvDocPayItems"
        Me.dgvDocPayItems.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvDocPayItems.OptionsBehavior.Editable = False
        Me.dgvDocPayItems.OptionsView.ColumnAutoWidth = False
        Me.dgvDocPayItems.OptionsView.ShowDetailButtons = False
        Me.dgvDocPayItems.OptionsView.ShowGroupPanel = False
        Me.dgvDocPayItems.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAlvariaMoByDa_Doc, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colDocMaId
        '
        Me.colDocMaId.Caption = "Document Id"
        Me.colDocMaId.FieldName = "DocMaId"
        Me.colDocMaId.Name = "colDocMaId"
        Me.colDocMaId.OptionsColumn.ReadOnly = True
        Me.colDocMaId.Visible = True
        Me.colDocMaId.VisibleIndex = 0
        Me.colDocMaId.Width = 93
        '
        'colDocMaDe
        '
        Me.colDocMaDe.Caption = "Description"
        Me.colDocMaDe.FieldName = "DocMaDe"
        Me.colDocMaDe.Name = "colDocMaDe"
        Me.colDocMaDe.Visible = True
        Me.colDocMaDe.VisibleIndex = 1
        Me.colDocMaDe.Width = 466
        '
        'colDocMaHy
        '
        Me.colDocMaHy.Caption = "Hyperlink"
        Me.colDocMaHy.FieldName = "DocMaHy"
        Me.colDocMaHy.Name = "colDocMaHy"
        Me.colDocMaHy.Width = 301
        '
        'colDocMaLoc
        '
        Me.colDocMaLoc.Caption = "Location"
        Me.colDocMaLoc.FieldName = "DocMaLoc"
        Me.colDocMaLoc.Name = "colDocMaLoc"
        Me.colDocMaLoc.Width = 270
        '
        'colDocMaDa
        '
        Me.colDocMaDa.Caption = "Document Date"
        Me.colDocMaDa.FieldName = "DocMaDa"
        Me.colDocMaDa.Name = "colDocMaDa"
        Me.colDocMaDa.Width = 130
        '
        'colDocMaNo
        '
        Me.colDocMaNo.Caption = "Notes"
        Me.colDocMaNo.FieldName = "DocMaNo"
        Me.colDocMaNo.Name = "colDocMaNo"
        Me.colDocMaNo.Visible = True
        Me.colDocMaNo.VisibleIndex = 2
        Me.colDocMaNo.Width = 450
        '
        'colDocMaTyId
        '
        Me.colDocMaTyId.Caption = "Type"
        Me.colDocMaTyId.FieldName = "DocMaTyId"
        Me.colDocMaTyId.Name = "colDocMaTyId"
        '
        'colAlvariaCrBy_Doc
        '
        Me.colAlvariaCrBy_Doc.Caption = "Created By"
        Me.colAlvariaCrBy_Doc.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Doc.Name = "colAlvariaCrBy_Doc"
        Me.colAlvariaCrBy_Doc.Width = 152
        '
        'colAlvariaCrByDa_Doc
        '
        Me.colAlvariaCrByDa_Doc.Caption = "Created"
        Me.colAlvariaCrByDa_Doc.DisplayFormat.FormatString = "g"
        Me.colAlvariaCrByDa_Doc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa_Doc.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Doc.Name = "colAlvariaCrByDa_Doc"
        Me.colAlvariaCrByDa_Doc.Width = 123
        '
        'colAlvariaMoBy_Doc
        '
        Me.colAlvariaMoBy_Doc.Caption = "Modified By"
        Me.colAlvariaMoBy_Doc.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Doc.Name = "colAlvariaMoBy_Doc"
        Me.colAlvariaMoBy_Doc.Width = 119
        '
        'colAlvariaMoByDa_Doc
        '
        Me.colAlvariaMoByDa_Doc.Caption = "Modified"
        Me.colAlvariaMoByDa_Doc.DisplayFormat.FormatString = "d"
        Me.colAlvariaMoByDa_Doc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa_Doc.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Doc.Name = "colAlvariaMoByDa_Doc"
        Me.colAlvariaMoByDa_Doc.Width = 125
        '
        'colAddCoCnId_Doc
        '
        Me.colAddCoCnId_Doc.Caption = "Document Owner"
        Me.colAddCoCnId_Doc.FieldName = "AddCoCnId"
        Me.colAddCoCnId_Doc.Name = "colAddCoCnId_Doc"
        Me.colAddCoCnId_Doc.Width = 197
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Manager = Nothing
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 759)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(1862, 0)
        Me.BarDockControl4.Manager = Nothing
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 759)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 759)
        Me.BarDockControl2.Manager = Nothing
        Me.BarDockControl2.Size = New System.Drawing.Size(1862, 0)
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Manager = Nothing
        Me.BarDockControl1.Size = New System.Drawing.Size(1862, 0)
        '
        'tabQuotes
        '
        Me.tabQuotes.Caption = "Quotes"
        Me.tabQuotes.Controls.Add(Me.splWorkTask)
        Me.tabQuotes.Name = "tabQuotes"
        Me.tabQuotes.PageText = "Quotes"
        Me.tabQuotes.Size = New System.Drawing.Size(1862, 759)
        '
        'splWorkTask
        '
        Me.splWorkTask.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splWorkTask.Horizontal = False
        Me.splWorkTask.Location = New System.Drawing.Point(0, 0)
        Me.splWorkTask.Name = "splWorkTask"
        '
        'splWorkTask.Panel1
        '
        Me.splWorkTask.Panel1.Controls.Add(Me.grcQuoteVendors)
        Me.splWorkTask.Panel1.Text = "Panel1"
        '
        'splWorkTask.Panel2
        '
        Me.splWorkTask.Panel2.Controls.Add(Me.tnpQuoteItems)
        Me.splWorkTask.Panel2.Text = "Panel2"
        Me.splWorkTask.ShowSplitGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.splWorkTask.Size = New System.Drawing.Size(1862, 759)
        Me.splWorkTask.SplitterPosition = 254
        Me.splWorkTask.TabIndex = 34
        '
        'grcQuoteVendors
        '
        Me.grcQuoteVendors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcQuoteVendors.Location = New System.Drawing.Point(0, 0)
        Me.grcQuoteVendors.MainView = Me.dgvQuoteVendors
        Me.grcQuoteVendors.MenuManager = Me.RibbonControl
        Me.grcQuoteVendors.Name = "grcQuoteVendors"
        Me.grcQuoteVendors.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit1, Me.RepositoryItemMemoEdit1})
        Me.grcQuoteVendors.Size = New System.Drawing.Size(1862, 254)
        Me.grcQuoteVendors.TabIndex = 32
        Me.grcQuoteVendors.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvQuoteVendors})
        '
        'dgvQuoteVendors
        '
        Me.dgvQuoteVendors.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvQuoteVendors.Appearance.GroupRow.Options.UseFont = True
        Me.dgvQuoteVendors.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvQuoteVendors.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvQuoteVendors.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvQuoteVendors.Appearance.Row.Options.UseFont = True
        Me.dgvQuoteVendors.GridControl = Me.grcQuoteVendors
        Me.dgvQuoteVendors.Name = "dgvQuoteVendors"
        Me.dgvQuoteVendors.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvQuoteVendors.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvQuoteVendors.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvQuoteVendors.OptionsCustomization.AllowColumnMoving = False
        Me.dgvQuoteVendors.OptionsCustomization.AllowColumnResizing = False
        Me.dgvQuoteVendors.OptionsCustomization.AllowFilter = False
        Me.dgvQuoteVendors.OptionsCustomization.AllowGroup = False
        Me.dgvQuoteVendors.OptionsCustomization.AllowMergedGrouping = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvQuoteVendors.OptionsCustomization.AllowQuickHideColumns = False
        Me.dgvQuoteVendors.OptionsCustomization.AllowSort = False
        Me.dgvQuoteVendors.OptionsView.ColumnAutoWidth = False
        Me.dgvQuoteVendors.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'tnpQuoteItems
        '
        Me.tnpQuoteItems.Controls.Add(Me.tabResources)
        Me.tnpQuoteItems.Controls.Add(Me.tabPayItems)
        Me.tnpQuoteItems.Controls.Add(Me.tabWorkTasks)
        Me.tnpQuoteItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tnpQuoteItems.Location = New System.Drawing.Point(0, 0)
        Me.tnpQuoteItems.Name = "tnpQuoteItems"
        Me.tnpQuoteItems.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tabResources, Me.tabWorkTasks, Me.tabPayItems})
        Me.tnpQuoteItems.RegularSize = New System.Drawing.Size(1862, 489)
        Me.tnpQuoteItems.SelectedPage = Me.tabResources
        Me.tnpQuoteItems.Size = New System.Drawing.Size(1862, 489)
        Me.tnpQuoteItems.TabIndex = 31
        Me.tnpQuoteItems.Text = "Work Task Details"
        '
        'tabResources
        '
        Me.tabResources.Caption = "Resources"
        Me.tabResources.Controls.Add(Me.grcQuoteItems)
        Me.tabResources.Name = "tabResources"
        Me.tabResources.Size = New System.Drawing.Size(1862, 448)
        '
        'grcQuoteItems
        '
        Me.grcQuoteItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcQuoteItems.Location = New System.Drawing.Point(0, 0)
        Me.grcQuoteItems.MainView = Me.dgvQuoteItems
        Me.grcQuoteItems.MenuManager = Me.RibbonControl
        Me.grcQuoteItems.Name = "grcQuoteItems"
        Me.grcQuoteItems.Size = New System.Drawing.Size(1862, 448)
        Me.grcQuoteItems.TabIndex = 29
        Me.grcQuoteItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvQuoteItems})
        '
        'dgvQuoteItems
        '
        Me.dgvQuoteItems.GridControl = Me.grcQuoteItems
        Me.dgvQuoteItems.Name = "dgvQuoteItems"
        Me.dgvQuoteItems.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvQuoteItems.OptionsView.ColumnAutoWidth = False
        Me.dgvQuoteItems.OptionsView.ShowViewCaption = True
        Me.dgvQuoteItems.ViewCaption = "Work Task Resources"
        '
        'tabPayItems
        '
        Me.tabPayItems.Caption = "Pay Items"
        Me.tabPayItems.Controls.Add(Me.grcPayItems)
        Me.tabPayItems.Name = "tabPayItems"
        Me.tabPayItems.Size = New System.Drawing.Size(1862, 489)
        '
        'grcPayItems
        '
        Me.grcPayItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPayItems.Location = New System.Drawing.Point(0, 0)
        Me.grcPayItems.MainView = Me.dgvPayItems
        Me.grcPayItems.MenuManager = Me.RibbonControl
        Me.grcPayItems.Name = "grcPayItems"
        Me.grcPayItems.Size = New System.Drawing.Size(1862, 489)
        Me.grcPayItems.TabIndex = 31
        Me.grcPayItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPayItems})
        '
        'dgvPayItems
        '
        Me.dgvPayItems.GridControl = Me.grcPayItems
        Me.dgvPayItems.Name = "dgvPayItems"
        Me.dgvPayItems.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvPayItems.OptionsView.ColumnAutoWidth = False
        Me.dgvPayItems.OptionsView.ShowViewCaption = True
        Me.dgvPayItems.ViewCaption = "Work Task Resources"
        '
        'tabWorkTasks
        '
        Me.tabWorkTasks.Caption = "Work Tasks"
        Me.tabWorkTasks.Controls.Add(Me.grcWorkTasks)
        Me.tabWorkTasks.Name = "tabWorkTasks"
        Me.tabWorkTasks.Size = New System.Drawing.Size(1862, 489)
        '
        'grcWorkTasks
        '
        Me.grcWorkTasks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcWorkTasks.Location = New System.Drawing.Point(0, 0)
        Me.grcWorkTasks.MainView = Me.dgvWorkTasks
        Me.grcWorkTasks.MenuManager = Me.RibbonControl
        Me.grcWorkTasks.Name = "grcWorkTasks"
        Me.grcWorkTasks.Size = New System.Drawing.Size(1862, 489)
        Me.grcWorkTasks.TabIndex = 30
        Me.grcWorkTasks.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvWorkTasks})
        '
        'dgvWorkTasks
        '
        Me.dgvWorkTasks.GridControl = Me.grcWorkTasks
        Me.dgvWorkTasks.Name = "dgvWorkTasks"
        Me.dgvWorkTasks.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvWorkTasks.OptionsView.ColumnAutoWidth = False
        Me.dgvWorkTasks.OptionsView.ShowViewCaption = True
        Me.dgvWorkTasks.ViewCaption = "Work Task Resources"
        '
        'tabIssues
        '
        Me.tabIssues.Caption = "Issues"
        Me.tabIssues.Name = "tabIssues"
        Me.tabIssues.PageVisible = False
        Me.tabIssues.Size = New System.Drawing.Size(1862, 800)
        '
        'tabAnalytics
        '
        Me.tabAnalytics.Caption = "Analytics"
        Me.tabAnalytics.Controls.Add(Me.splCostData)
        Me.tabAnalytics.Name = "tabAnalytics"
        Me.tabAnalytics.Size = New System.Drawing.Size(1862, 759)
        '
        'splCostData
        '
        Me.splCostData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splCostData.Horizontal = False
        Me.splCostData.Location = New System.Drawing.Point(0, 0)
        Me.splCostData.Name = "splCostData"
        '
        'splCostData.Panel1
        '
        Me.splCostData.Panel1.Controls.Add(Me.vgcProduction)
        Me.splCostData.Panel1.Controls.Add(Me.vgcQuoteValues)
        Me.splCostData.Panel1.Controls.Add(Me.vgcPlugValues)
        Me.splCostData.Panel1.Controls.Add(Me.vgcResource)
        Me.splCostData.Panel1.Text = "Panel1"
        '
        'splCostData.Panel2
        '
        Me.splCostData.Panel2.Text = "Panel2"
        Me.splCostData.Size = New System.Drawing.Size(1862, 759)
        Me.splCostData.SplitterPosition = 337
        Me.splCostData.TabIndex = 8
        '
        'vgcProduction
        '
        Me.vgcProduction.Caption = "Production Details"
        Me.vgcProduction.Cursor = System.Windows.Forms.Cursors.Default
        Me.vgcProduction.Dock = System.Windows.Forms.DockStyle.Left
        Me.vgcProduction.Location = New System.Drawing.Point(1260, 0)
        Me.vgcProduction.MenuManager = Me.RibbonControl
        Me.vgcProduction.Name = "vgcProduction"
        Me.vgcProduction.OptionsView.ShowCaption = True
        Me.vgcProduction.RecordWidth = 200
        Me.vgcProduction.RowHeaderWidth = 200
        Me.vgcProduction.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowHours, Me.rowQtyHr, Me.rowDay, Me.rowQtyDay, Me.rowManhour, Me.rowManhourQty, Me.rowQtyManhour, Me.rowShiftHours, Me.rowLaborCount, Me.rowEquipCount})
        Me.vgcProduction.Size = New System.Drawing.Size(405, 337)
        Me.vgcProduction.TabIndex = 4
        '
        'rowHours
        '
        Me.rowHours.Height = 22
        Me.rowHours.Name = "rowHours"
        Me.rowHours.Properties.AllowEdit = False
        Me.rowHours.Properties.Caption = "Hours"
        Me.rowHours.Properties.DisplayFormat.FormatString = "n4"
        Me.rowHours.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowHours.Properties.FieldName = "CmoCosMaHr"
        Me.rowHours.Visible = False
        '
        'rowQtyHr
        '
        Me.rowQtyHr.Height = 22
        Me.rowQtyHr.Name = "rowQtyHr"
        Me.rowQtyHr.Properties.AllowEdit = False
        Me.rowQtyHr.Properties.Caption = "Qty per Hour"
        Me.rowQtyHr.Properties.DisplayFormat.FormatString = "n4"
        Me.rowQtyHr.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowQtyHr.Properties.FieldName = "CmoCosQtyHr"
        Me.rowQtyHr.Visible = False
        '
        'rowDay
        '
        Me.rowDay.Height = 22
        Me.rowDay.Name = "rowDay"
        Me.rowDay.Properties.AllowEdit = False
        Me.rowDay.Properties.Caption = "Days"
        Me.rowDay.Properties.DisplayFormat.FormatString = "n4"
        Me.rowDay.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowDay.Properties.FieldName = "CmoCosDay"
        Me.rowDay.Visible = False
        '
        'rowQtyDay
        '
        Me.rowQtyDay.Height = 22
        Me.rowQtyDay.Name = "rowQtyDay"
        Me.rowQtyDay.Properties.AllowEdit = False
        Me.rowQtyDay.Properties.Caption = "Qty per Day"
        Me.rowQtyDay.Properties.DisplayFormat.FormatString = "n4"
        Me.rowQtyDay.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowQtyDay.Properties.FieldName = "CmoCosQtyDay"
        Me.rowQtyDay.Visible = False
        '
        'rowManhour
        '
        Me.rowManhour.Height = 22
        Me.rowManhour.Name = "rowManhour"
        Me.rowManhour.Properties.AllowEdit = False
        Me.rowManhour.Properties.Caption = "Manhours"
        Me.rowManhour.Properties.DisplayFormat.FormatString = "n4"
        Me.rowManhour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowManhour.Properties.FieldName = "CmoPayCostLabHr"
        Me.rowManhour.Properties.ReadOnly = False
        '
        'rowManhourQty
        '
        Me.rowManhourQty.Height = 22
        Me.rowManhourQty.Name = "rowManhourQty"
        Me.rowManhourQty.Properties.AllowEdit = False
        Me.rowManhourQty.Properties.Caption = "Manhours per Qty"
        Me.rowManhourQty.Properties.DisplayFormat.FormatString = "n4"
        Me.rowManhourQty.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowManhourQty.Properties.FieldName = "ManhoursQty"
        Me.rowManhourQty.Properties.ReadOnly = False
        '
        'rowQtyManhour
        '
        Me.rowQtyManhour.Height = 22
        Me.rowQtyManhour.Name = "rowQtyManhour"
        Me.rowQtyManhour.Properties.AllowEdit = False
        Me.rowQtyManhour.Properties.Caption = "Qty per Manhours"
        Me.rowQtyManhour.Properties.DisplayFormat.FormatString = "n4"
        Me.rowQtyManhour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowQtyManhour.Properties.FieldName = "QtyManhours"
        Me.rowQtyManhour.Properties.ReadOnly = False
        '
        'rowShiftHours
        '
        Me.rowShiftHours.Height = 22
        Me.rowShiftHours.Name = "rowShiftHours"
        Me.rowShiftHours.Properties.AllowEdit = False
        Me.rowShiftHours.Properties.Caption = "Shift Hours"
        Me.rowShiftHours.Properties.DisplayFormat.FormatString = "n2"
        Me.rowShiftHours.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowShiftHours.Properties.FieldName = "ShiftHours"
        Me.rowShiftHours.Visible = False
        '
        'rowLaborCount
        '
        Me.rowLaborCount.Height = 22
        Me.rowLaborCount.Name = "rowLaborCount"
        Me.rowLaborCount.Properties.AllowEdit = False
        Me.rowLaborCount.Properties.Caption = "Labor Count"
        Me.rowLaborCount.Properties.DisplayFormat.FormatString = "n2"
        Me.rowLaborCount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowLaborCount.Properties.FieldName = "CmoCosLabCount"
        Me.rowLaborCount.Properties.ReadOnly = True
        Me.rowLaborCount.Visible = False
        '
        'rowEquipCount
        '
        Me.rowEquipCount.Height = 22
        Me.rowEquipCount.Name = "rowEquipCount"
        Me.rowEquipCount.Properties.AllowEdit = False
        Me.rowEquipCount.Properties.Caption = "Equipment Count"
        Me.rowEquipCount.Properties.DisplayFormat.FormatString = "n2"
        Me.rowEquipCount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowEquipCount.Properties.FieldName = "CmoCosEqpCount"
        Me.rowEquipCount.Properties.ReadOnly = True
        Me.rowEquipCount.Visible = False
        '
        'vgcQuoteValues
        '
        Me.vgcQuoteValues.Caption = "Quote Values"
        Me.vgcQuoteValues.Cursor = System.Windows.Forms.Cursors.Default
        Me.vgcQuoteValues.Dock = System.Windows.Forms.DockStyle.Left
        Me.vgcQuoteValues.Location = New System.Drawing.Point(855, 0)
        Me.vgcQuoteValues.MenuManager = Me.RibbonControl
        Me.vgcQuoteValues.Name = "vgcQuoteValues"
        Me.vgcQuoteValues.OptionsView.ShowCaption = True
        Me.vgcQuoteValues.RecordWidth = 200
        Me.vgcQuoteValues.RowHeaderWidth = 200
        Me.vgcQuoteValues.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowCmoCosQuoteUp, Me.rowCmoCosQuote, Me.rowQuoteCostType, Me.rowCmoCostQuoteMatUp, Me.rowCmoCostQuoteMatTot, Me.rowCmoCostQuoteSubUp, Me.rowCmoCostQuoteSubTot, Me.rowAwardedVendor})
        Me.vgcQuoteValues.Size = New System.Drawing.Size(405, 337)
        Me.vgcQuoteValues.TabIndex = 6
        '
        'rowCmoCosQuoteUp
        '
        Me.rowCmoCosQuoteUp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoCosQuoteUp.AppearanceCell.Options.UseFont = True
        Me.rowCmoCosQuoteUp.Height = 22
        Me.rowCmoCosQuoteUp.Name = "rowCmoCosQuoteUp"
        Me.rowCmoCosQuoteUp.Properties.AllowEdit = False
        Me.rowCmoCosQuoteUp.Properties.Caption = "Quote Unit"
        Me.rowCmoCosQuoteUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosQuoteUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosQuoteUp.Properties.FieldName = "CmoPayCostQuoteUp"
        Me.rowCmoCosQuoteUp.Properties.ReadOnly = True
        '
        'rowCmoCosQuote
        '
        Me.rowCmoCosQuote.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoCosQuote.AppearanceCell.Options.UseFont = True
        Me.rowCmoCosQuote.Height = 22
        Me.rowCmoCosQuote.Name = "rowCmoCosQuote"
        Me.rowCmoCosQuote.Properties.AllowEdit = False
        Me.rowCmoCosQuote.Properties.Caption = "Quote Total"
        Me.rowCmoCosQuote.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosQuote.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosQuote.Properties.FieldName = "CmoPayCostQuote"
        Me.rowCmoCosQuote.Properties.ReadOnly = True
        '
        'rowQuoteCostType
        '
        Me.rowQuoteCostType.Height = 22
        Me.rowQuoteCostType.Name = "rowQuoteCostType"
        Me.rowQuoteCostType.Properties.AllowEdit = False
        Me.rowQuoteCostType.Properties.Caption = "Quote Cost Types"
        '
        'rowCmoCostQuoteMatUp
        '
        Me.rowCmoCostQuoteMatUp.Height = 22
        Me.rowCmoCostQuoteMatUp.Name = "rowCmoCostQuoteMatUp"
        Me.rowCmoCostQuoteMatUp.Properties.AllowEdit = False
        Me.rowCmoCostQuoteMatUp.Properties.Caption = "Material Unit"
        Me.rowCmoCostQuoteMatUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteMatUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteMatUp.Properties.FieldName = "CmoPayCostQuoteMatUp"
        Me.rowCmoCostQuoteMatUp.Properties.ReadOnly = True
        Me.rowCmoCostQuoteMatUp.Tag = "10"
        '
        'rowCmoCostQuoteMatTot
        '
        Me.rowCmoCostQuoteMatTot.Height = 22
        Me.rowCmoCostQuoteMatTot.Name = "rowCmoCostQuoteMatTot"
        Me.rowCmoCostQuoteMatTot.Properties.AllowEdit = False
        Me.rowCmoCostQuoteMatTot.Properties.Caption = "Material Total"
        Me.rowCmoCostQuoteMatTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteMatTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteMatTot.Properties.FieldName = "CmoPayCostQuoteMatTot"
        Me.rowCmoCostQuoteMatTot.Properties.ReadOnly = True
        Me.rowCmoCostQuoteMatTot.Tag = "10"
        '
        'rowCmoCostQuoteSubUp
        '
        Me.rowCmoCostQuoteSubUp.Height = 22
        Me.rowCmoCostQuoteSubUp.Name = "rowCmoCostQuoteSubUp"
        Me.rowCmoCostQuoteSubUp.Properties.AllowEdit = False
        Me.rowCmoCostQuoteSubUp.Properties.Caption = "Subcontract Unit"
        Me.rowCmoCostQuoteSubUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteSubUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteSubUp.Properties.FieldName = "CmoPayCostQuoteSubUp"
        Me.rowCmoCostQuoteSubUp.Properties.ReadOnly = True
        Me.rowCmoCostQuoteSubUp.Tag = "10"
        '
        'rowCmoCostQuoteSubTot
        '
        Me.rowCmoCostQuoteSubTot.Height = 22
        Me.rowCmoCostQuoteSubTot.Name = "rowCmoCostQuoteSubTot"
        Me.rowCmoCostQuoteSubTot.Properties.AllowEdit = False
        Me.rowCmoCostQuoteSubTot.Properties.Caption = "Subcontract Total"
        Me.rowCmoCostQuoteSubTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostQuoteSubTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostQuoteSubTot.Properties.FieldName = "CmoPayCostQuoteSubTot"
        Me.rowCmoCostQuoteSubTot.Properties.ReadOnly = True
        Me.rowCmoCostQuoteSubTot.Tag = "10"
        '
        'rowAwardedVendor
        '
        Me.rowAwardedVendor.Height = 22
        Me.rowAwardedVendor.Name = "rowAwardedVendor"
        Me.rowAwardedVendor.Properties.AllowEdit = False
        Me.rowAwardedVendor.Properties.Caption = "Awarded Vendor"
        Me.rowAwardedVendor.Properties.FieldName = "AwardedVendor"
        '
        'vgcPlugValues
        '
        Me.vgcPlugValues.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.vgcPlugValues.Caption = "Plug Values"
        Me.vgcPlugValues.Cursor = System.Windows.Forms.Cursors.Default
        Me.vgcPlugValues.Dock = System.Windows.Forms.DockStyle.Left
        Me.vgcPlugValues.Location = New System.Drawing.Point(450, 0)
        Me.vgcPlugValues.MenuManager = Me.RibbonControl
        Me.vgcPlugValues.Name = "vgcPlugValues"
        Me.vgcPlugValues.OptionsView.ShowCaption = True
        Me.vgcPlugValues.RecordWidth = 200
        Me.vgcPlugValues.RowHeaderWidth = 200
        Me.vgcPlugValues.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowPlugUp, Me.rowCmoCosPlug, Me.rowPlugCostType, Me.rowCmoCostPlugLabUp, Me.rowCmoCostPlugLabTot, Me.rowCmoCostPlugEqpUp, Me.rowCmoCostPlugEqpTot, Me.rowCmoCostPlugMatUp, Me.rowCmoCostPlugMatTot, Me.rowCmoCostPlugSubUp, Me.rowCmoCostPlugSubTot, Me.rowCmoCostPlugOthUp, Me.rowCmoCostPlugOthTot})
        Me.vgcPlugValues.Size = New System.Drawing.Size(405, 337)
        Me.vgcPlugValues.TabIndex = 5
        '
        'rowPlugUp
        '
        Me.rowPlugUp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowPlugUp.AppearanceCell.Options.UseFont = True
        Me.rowPlugUp.Height = 22
        Me.rowPlugUp.Name = "rowPlugUp"
        Me.rowPlugUp.Properties.Caption = "Plug Unit Cost"
        Me.rowPlugUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowPlugUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowPlugUp.Properties.FieldName = "CmoPayCostPlugUp"
        Me.rowPlugUp.Properties.ReadOnly = True
        '
        'rowCmoCosPlug
        '
        Me.rowCmoCosPlug.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoCosPlug.AppearanceCell.Options.UseFont = True
        Me.rowCmoCosPlug.Height = 22
        Me.rowCmoCosPlug.Name = "rowCmoCosPlug"
        Me.rowCmoCosPlug.Properties.AllowEdit = False
        Me.rowCmoCosPlug.Properties.Caption = "Plug Total Cost"
        Me.rowCmoCosPlug.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosPlug.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosPlug.Properties.FieldName = "CmoPayCostPlug"
        Me.rowCmoCosPlug.Properties.ReadOnly = True
        '
        'rowPlugCostType
        '
        Me.rowPlugCostType.Height = 22
        Me.rowPlugCostType.Name = "rowPlugCostType"
        Me.rowPlugCostType.Properties.AllowEdit = False
        Me.rowPlugCostType.Properties.Caption = "Plug Cost Types"
        '
        'rowCmoCostPlugLabUp
        '
        Me.rowCmoCostPlugLabUp.Height = 22
        Me.rowCmoCostPlugLabUp.Name = "rowCmoCostPlugLabUp"
        Me.rowCmoCostPlugLabUp.Properties.Caption = "Labor Unit"
        Me.rowCmoCostPlugLabUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugLabUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugLabUp.Properties.FieldName = "CmoPayCostPlugLabUp"
        Me.rowCmoCostPlugLabUp.Tag = "10"
        '
        'rowCmoCostPlugLabTot
        '
        Me.rowCmoCostPlugLabTot.Height = 22
        Me.rowCmoCostPlugLabTot.Name = "rowCmoCostPlugLabTot"
        Me.rowCmoCostPlugLabTot.Properties.Caption = "Labor Total"
        Me.rowCmoCostPlugLabTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugLabTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugLabTot.Properties.FieldName = "CmoPayCostPlugLabTot"
        Me.rowCmoCostPlugLabTot.Tag = "20"
        '
        'rowCmoCostPlugEqpUp
        '
        Me.rowCmoCostPlugEqpUp.Height = 22
        Me.rowCmoCostPlugEqpUp.Name = "rowCmoCostPlugEqpUp"
        Me.rowCmoCostPlugEqpUp.Properties.Caption = "Equip Unit"
        Me.rowCmoCostPlugEqpUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugEqpUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugEqpUp.Properties.FieldName = "CmoPayCostPlugEqpUp"
        Me.rowCmoCostPlugEqpUp.Tag = "10"
        '
        'rowCmoCostPlugEqpTot
        '
        Me.rowCmoCostPlugEqpTot.Height = 22
        Me.rowCmoCostPlugEqpTot.Name = "rowCmoCostPlugEqpTot"
        Me.rowCmoCostPlugEqpTot.Properties.Caption = "Equip Total"
        Me.rowCmoCostPlugEqpTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugEqpTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugEqpTot.Properties.FieldName = "CmoPayCostPlugEqpTot"
        Me.rowCmoCostPlugEqpTot.Tag = "20"
        '
        'rowCmoCostPlugMatUp
        '
        Me.rowCmoCostPlugMatUp.Height = 22
        Me.rowCmoCostPlugMatUp.Name = "rowCmoCostPlugMatUp"
        Me.rowCmoCostPlugMatUp.Properties.Caption = "Material Unit"
        Me.rowCmoCostPlugMatUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugMatUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugMatUp.Properties.FieldName = "CmoPayCostPlugMatUp"
        Me.rowCmoCostPlugMatUp.Tag = "10"
        '
        'rowCmoCostPlugMatTot
        '
        Me.rowCmoCostPlugMatTot.Height = 22
        Me.rowCmoCostPlugMatTot.Name = "rowCmoCostPlugMatTot"
        Me.rowCmoCostPlugMatTot.Properties.Caption = "Material Total"
        Me.rowCmoCostPlugMatTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugMatTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugMatTot.Properties.FieldName = "CmoPayCostPlugMatTot"
        Me.rowCmoCostPlugMatTot.Tag = "20"
        '
        'rowCmoCostPlugSubUp
        '
        Me.rowCmoCostPlugSubUp.Height = 22
        Me.rowCmoCostPlugSubUp.Name = "rowCmoCostPlugSubUp"
        Me.rowCmoCostPlugSubUp.Properties.Caption = "Subcontract Unit"
        Me.rowCmoCostPlugSubUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugSubUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugSubUp.Properties.FieldName = "CmoPayCostPlugSubUp"
        Me.rowCmoCostPlugSubUp.Tag = "10"
        '
        'rowCmoCostPlugSubTot
        '
        Me.rowCmoCostPlugSubTot.Height = 22
        Me.rowCmoCostPlugSubTot.Name = "rowCmoCostPlugSubTot"
        Me.rowCmoCostPlugSubTot.Properties.Caption = "Subcontract Total"
        Me.rowCmoCostPlugSubTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugSubTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugSubTot.Properties.FieldName = "CmoPayCostPlugSubTot"
        Me.rowCmoCostPlugSubTot.Tag = "20"
        '
        'rowCmoCostPlugOthUp
        '
        Me.rowCmoCostPlugOthUp.Height = 22
        Me.rowCmoCostPlugOthUp.Name = "rowCmoCostPlugOthUp"
        Me.rowCmoCostPlugOthUp.Properties.Caption = "Other Unit"
        Me.rowCmoCostPlugOthUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugOthUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugOthUp.Properties.FieldName = "CmoPayCostPlugOthUp"
        Me.rowCmoCostPlugOthUp.Tag = "10"
        '
        'rowCmoCostPlugOthTot
        '
        Me.rowCmoCostPlugOthTot.Height = 22
        Me.rowCmoCostPlugOthTot.Name = "rowCmoCostPlugOthTot"
        Me.rowCmoCostPlugOthTot.Properties.Caption = "Other Total"
        Me.rowCmoCostPlugOthTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCostPlugOthTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCostPlugOthTot.Properties.FieldName = "CmoPayCostPlugOthTot"
        Me.rowCmoCostPlugOthTot.Tag = "20"
        '
        'vgcResource
        '
        Me.vgcResource.Caption = "Detail Values"
        Me.vgcResource.Cursor = System.Windows.Forms.Cursors.Default
        Me.vgcResource.Dock = System.Windows.Forms.DockStyle.Left
        Me.vgcResource.Location = New System.Drawing.Point(0, 0)
        Me.vgcResource.MenuManager = Me.RibbonControl
        Me.vgcResource.Name = "vgcResource"
        Me.vgcResource.OptionsView.ShowCaption = True
        Me.vgcResource.RecordWidth = 200
        Me.vgcResource.RowHeaderWidth = 200
        Me.vgcResource.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowCmoPayDetailUp, Me.rowCmoPayDetailTot, Me.rowResourceCostType, Me.rowCmoPayCostLab, Me.rowCmoCosResLab, Me.rowResourceEqpUnit, Me.rowCmoCosResEqp, Me.rowResourceMatUnit, Me.rowCmoCosResMat, Me.rowResourceSubUnit, Me.rowCmoCosResSub, Me.rowResourceOthUnit, Me.rowCmoCosResOth})
        Me.vgcResource.Size = New System.Drawing.Size(450, 337)
        Me.vgcResource.TabIndex = 7
        '
        'rowCmoPayDetailUp
        '
        Me.rowCmoPayDetailUp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoPayDetailUp.AppearanceCell.Options.UseFont = True
        Me.rowCmoPayDetailUp.Height = 22
        Me.rowCmoPayDetailUp.Name = "rowCmoPayDetailUp"
        Me.rowCmoPayDetailUp.Properties.AllowEdit = False
        Me.rowCmoPayDetailUp.Properties.Caption = "Detail Unit"
        Me.rowCmoPayDetailUp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoPayDetailUp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoPayDetailUp.Properties.FieldName = "CmoPayDetailUp"
        Me.rowCmoPayDetailUp.Properties.ReadOnly = True
        '
        'rowCmoPayDetailTot
        '
        Me.rowCmoPayDetailTot.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.rowCmoPayDetailTot.AppearanceCell.Options.UseFont = True
        Me.rowCmoPayDetailTot.Height = 22
        Me.rowCmoPayDetailTot.Name = "rowCmoPayDetailTot"
        Me.rowCmoPayDetailTot.Properties.AllowEdit = False
        Me.rowCmoPayDetailTot.Properties.Caption = "Detail Total"
        Me.rowCmoPayDetailTot.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoPayDetailTot.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoPayDetailTot.Properties.FieldName = "CmoPayDetailTot"
        Me.rowCmoPayDetailTot.Properties.ReadOnly = True
        '
        'rowResourceCostType
        '
        Me.rowResourceCostType.Height = 22
        Me.rowResourceCostType.Name = "rowResourceCostType"
        Me.rowResourceCostType.Properties.Caption = "Detail Cost Types"
        '
        'rowCmoPayCostLab
        '
        Me.rowCmoPayCostLab.Height = 22
        Me.rowCmoPayCostLab.Name = "rowCmoPayCostLab"
        Me.rowCmoPayCostLab.Properties.AllowEdit = False
        Me.rowCmoPayCostLab.Properties.Caption = "Labor Unit"
        Me.rowCmoPayCostLab.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoPayCostLab.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoPayCostLab.Properties.FieldName = "CmoPayCostDetailLabUp"
        Me.rowCmoPayCostLab.Properties.ReadOnly = True
        Me.rowCmoPayCostLab.Tag = "10"
        '
        'rowCmoCosResLab
        '
        Me.rowCmoCosResLab.Height = 22
        Me.rowCmoCosResLab.Name = "rowCmoCosResLab"
        Me.rowCmoCosResLab.Properties.AllowEdit = False
        Me.rowCmoCosResLab.Properties.Caption = "Labor Total"
        Me.rowCmoCosResLab.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResLab.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResLab.Properties.FieldName = "CmoPayCostDetailLabTot"
        Me.rowCmoCosResLab.Properties.ReadOnly = True
        Me.rowCmoCosResLab.Tag = "10"
        '
        'rowResourceEqpUnit
        '
        Me.rowResourceEqpUnit.Height = 22
        Me.rowResourceEqpUnit.Name = "rowResourceEqpUnit"
        Me.rowResourceEqpUnit.Properties.AllowEdit = False
        Me.rowResourceEqpUnit.Properties.Caption = "Equip Unit"
        Me.rowResourceEqpUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceEqpUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceEqpUnit.Properties.FieldName = "CmoPayCostDetailEqpUp"
        Me.rowResourceEqpUnit.Properties.ReadOnly = True
        Me.rowResourceEqpUnit.Tag = "10"
        '
        'rowCmoCosResEqp
        '
        Me.rowCmoCosResEqp.Height = 22
        Me.rowCmoCosResEqp.Name = "rowCmoCosResEqp"
        Me.rowCmoCosResEqp.Properties.AllowEdit = False
        Me.rowCmoCosResEqp.Properties.Caption = "Equip Total"
        Me.rowCmoCosResEqp.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResEqp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResEqp.Properties.FieldName = "CmoPayCostDetailEqpTot"
        Me.rowCmoCosResEqp.Properties.ReadOnly = True
        Me.rowCmoCosResEqp.Tag = "10"
        '
        'rowResourceMatUnit
        '
        Me.rowResourceMatUnit.Height = 22
        Me.rowResourceMatUnit.Name = "rowResourceMatUnit"
        Me.rowResourceMatUnit.Properties.AllowEdit = False
        Me.rowResourceMatUnit.Properties.Caption = "Material Unit"
        Me.rowResourceMatUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceMatUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceMatUnit.Properties.FieldName = "CmoPayCostDetailMatUp"
        Me.rowResourceMatUnit.Properties.ReadOnly = True
        Me.rowResourceMatUnit.Tag = "10"
        '
        'rowCmoCosResMat
        '
        Me.rowCmoCosResMat.Height = 22
        Me.rowCmoCosResMat.Name = "rowCmoCosResMat"
        Me.rowCmoCosResMat.Properties.AllowEdit = False
        Me.rowCmoCosResMat.Properties.Caption = "Material Total"
        Me.rowCmoCosResMat.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResMat.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResMat.Properties.FieldName = "CmoPayCostDetailMatTot"
        Me.rowCmoCosResMat.Properties.ReadOnly = True
        Me.rowCmoCosResMat.Tag = "10"
        '
        'rowResourceSubUnit
        '
        Me.rowResourceSubUnit.Height = 22
        Me.rowResourceSubUnit.Name = "rowResourceSubUnit"
        Me.rowResourceSubUnit.Properties.AllowEdit = False
        Me.rowResourceSubUnit.Properties.Caption = "Subcontract Unit"
        Me.rowResourceSubUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceSubUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceSubUnit.Properties.FieldName = "CmoPayCostDetailSubUp"
        Me.rowResourceSubUnit.Properties.ReadOnly = True
        Me.rowResourceSubUnit.Tag = "10"
        '
        'rowCmoCosResSub
        '
        Me.rowCmoCosResSub.Height = 22
        Me.rowCmoCosResSub.Name = "rowCmoCosResSub"
        Me.rowCmoCosResSub.Properties.AllowEdit = False
        Me.rowCmoCosResSub.Properties.Caption = "Subcontract Total"
        Me.rowCmoCosResSub.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResSub.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResSub.Properties.FieldName = "CmoPayCostDetailSubTot"
        Me.rowCmoCosResSub.Properties.ReadOnly = True
        Me.rowCmoCosResSub.Tag = "10"
        '
        'rowResourceOthUnit
        '
        Me.rowResourceOthUnit.Height = 22
        Me.rowResourceOthUnit.Name = "rowResourceOthUnit"
        Me.rowResourceOthUnit.Properties.AllowEdit = False
        Me.rowResourceOthUnit.Properties.Caption = "Other Unit"
        Me.rowResourceOthUnit.Properties.DisplayFormat.FormatString = "c2"
        Me.rowResourceOthUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowResourceOthUnit.Properties.FieldName = "CmoPayCostDetailOthUp"
        Me.rowResourceOthUnit.Properties.ReadOnly = True
        Me.rowResourceOthUnit.Tag = "10"
        '
        'rowCmoCosResOth
        '
        Me.rowCmoCosResOth.Height = 22
        Me.rowCmoCosResOth.Name = "rowCmoCosResOth"
        Me.rowCmoCosResOth.Properties.AllowEdit = False
        Me.rowCmoCosResOth.Properties.Caption = "Other Total"
        Me.rowCmoCosResOth.Properties.DisplayFormat.FormatString = "c2"
        Me.rowCmoCosResOth.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.rowCmoCosResOth.Properties.FieldName = "CmoPayCostDetailOthTot"
        Me.rowCmoCosResOth.Properties.ReadOnly = True
        Me.rowCmoCosResOth.Tag = "10"
        '
        'tabScope
        '
        Me.tabScope.Caption = "Scope"
        Me.tabScope.Controls.Add(Me.grcScope)
        Me.tabScope.Name = "tabScope"
        Me.tabScope.Size = New System.Drawing.Size(1862, 759)
        '
        'grcScope
        '
        Me.grcScope.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcScope.Location = New System.Drawing.Point(0, 0)
        Me.grcScope.MainView = Me.dgvScope
        Me.grcScope.MenuManager = Me.RibbonControl
        Me.grcScope.Name = "grcScope"
        Me.grcScope.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3})
        Me.grcScope.Size = New System.Drawing.Size(1862, 759)
        Me.grcScope.TabIndex = 0
        Me.grcScope.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvScope})
        '
        'dgvScope
        '
        Me.dgvScope.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colScope})
        Me.dgvScope.GridControl = Me.grcScope
        Me.dgvScope.Name = "dgvScope"
        Me.dgvScope.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvScope.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvScope.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvScope.OptionsCustomization.AllowColumnMoving = False
        Me.dgvScope.OptionsCustomization.AllowColumnResizing = False
        Me.dgvScope.OptionsCustomization.AllowFilter = False
        Me.dgvScope.OptionsCustomization.AllowGroup = False
        Me.dgvScope.OptionsCustomization.AllowQuickHideColumns = False
        Me.dgvScope.OptionsCustomization.AllowSort = False
        Me.dgvScope.OptionsFilter.AllowFilterEditor = False
        Me.dgvScope.OptionsFilter.AllowMRUFilterList = False
        Me.dgvScope.OptionsFind.AllowFindPanel = False
        Me.dgvScope.OptionsFind.ShowClearButton = False
        Me.dgvScope.OptionsFind.ShowCloseButton = False
        Me.dgvScope.OptionsFind.ShowFindButton = False
        Me.dgvScope.OptionsView.RowAutoHeight = True
        Me.dgvScope.OptionsView.ShowGroupPanel = False
        Me.dgvScope.RowHeight = 400
        '
        'colScope
        '
        Me.colScope.Caption = "Scope"
        Me.colScope.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.colScope.FieldName = "PayItemScope"
        Me.colScope.Name = "colScope"
        Me.colScope.Visible = True
        Me.colScope.VisibleIndex = 0
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'tabTrades
        '
        Me.tabTrades.Caption = "Trades"
        Me.tabTrades.Controls.Add(Me.grcTrades)
        Me.tabTrades.Name = "tabTrades"
        Me.tabTrades.Size = New System.Drawing.Size(1862, 759)
        '
        'grcTrades
        '
        Me.grcTrades.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcTrades.Location = New System.Drawing.Point(0, 0)
        Me.grcTrades.MainView = Me.dgvTrades
        Me.grcTrades.MenuManager = Me.RibbonControl
        Me.grcTrades.Name = "grcTrades"
        Me.grcTrades.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit2, Me.RepositoryItemMemoEdit4})
        Me.grcTrades.Size = New System.Drawing.Size(1862, 759)
        Me.grcTrades.TabIndex = 33
        Me.grcTrades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvTrades})
        '
        'dgvTrades
        '
        Me.dgvTrades.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvTrades.Appearance.GroupRow.Options.UseFont = True
        Me.dgvTrades.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvTrades.Appearance.HeaderPanel.Options.UseFont = True
        Me.dgvTrades.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvTrades.Appearance.Row.Options.UseFont = True
        Me.dgvTrades.GridControl = Me.grcTrades
        Me.dgvTrades.Name = "dgvTrades"
        Me.dgvTrades.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvTrades.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvTrades.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvTrades.OptionsCustomization.AllowColumnMoving = False
        Me.dgvTrades.OptionsCustomization.AllowColumnResizing = False
        Me.dgvTrades.OptionsCustomization.AllowFilter = False
        Me.dgvTrades.OptionsCustomization.AllowGroup = False
        Me.dgvTrades.OptionsCustomization.AllowMergedGrouping = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvTrades.OptionsCustomization.AllowQuickHideColumns = False
        Me.dgvTrades.OptionsCustomization.AllowSort = False
        Me.dgvTrades.OptionsView.ColumnAutoWidth = False
        Me.dgvTrades.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemMemoExEdit2
        '
        Me.RepositoryItemMemoExEdit2.AutoHeight = False
        Me.RepositoryItemMemoExEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit2.Name = "RepositoryItemMemoExEdit2"
        '
        'RepositoryItemMemoEdit4
        '
        Me.RepositoryItemMemoEdit4.Name = "RepositoryItemMemoEdit4"
        '
        'frmQuotes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1862, 1161)
        Me.Controls.Add(Me.tnpPayItem)
        Me.Controls.Add(Me.grcRFQ)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmQuotes"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmQuotes"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcRFQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRFQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tnpPayItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpPayItem.ResumeLayout(False)
        Me.tabDocuments.ResumeLayout(False)
        Me.tabDocuments.PerformLayout()
        CType(Me.grcDocPayItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDocPayItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabQuotes.ResumeLayout(False)
        CType(Me.splWorkTask.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splWorkTask.Panel1.ResumeLayout(False)
        CType(Me.splWorkTask.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splWorkTask.Panel2.ResumeLayout(False)
        CType(Me.splWorkTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splWorkTask.ResumeLayout(False)
        CType(Me.grcQuoteVendors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvQuoteVendors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tnpQuoteItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tnpQuoteItems.ResumeLayout(False)
        Me.tabResources.ResumeLayout(False)
        CType(Me.grcQuoteItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvQuoteItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPayItems.ResumeLayout(False)
        CType(Me.grcPayItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPayItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWorkTasks.ResumeLayout(False)
        CType(Me.grcWorkTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWorkTasks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAnalytics.ResumeLayout(False)
        CType(Me.splCostData.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splCostData.Panel1.ResumeLayout(False)
        CType(Me.splCostData.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splCostData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splCostData.ResumeLayout(False)
        CType(Me.vgcProduction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgcQuoteValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgcPlugValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgcResource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabScope.ResumeLayout(False)
        CType(Me.grcScope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvScope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTrades.ResumeLayout(False)
        CType(Me.grcTrades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTrades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcRFQ As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvRFQ As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents tnpPayItem As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents tabDocuments As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcDocPayItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDocPayItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDocMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaHy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaLoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocMaTyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoCnId_Doc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents tabQuotes As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents splWorkTask As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents grcQuoteVendors As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvQuoteVendors As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents tnpQuoteItems As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents tabResources As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcQuoteItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvQuoteItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabPayItems As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tabWorkTasks As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tabIssues As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tabAnalytics As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents splCostData As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents vgcProduction As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowHours As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowQtyHr As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDay As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowQtyDay As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowManhour As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowManhourQty As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowQtyManhour As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowShiftHours As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowLaborCount As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEquipCount As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents vgcQuoteValues As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowCmoCosQuoteUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosQuote As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowQuoteCostType As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowCmoCostQuoteMatUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostQuoteMatTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostQuoteSubUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostQuoteSubTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAwardedVendor As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents vgcPlugValues As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowPlugUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosPlug As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowPlugCostType As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowCmoCostPlugLabUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugLabTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugEqpUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugEqpTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugMatUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugMatTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugSubUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugSubTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugOthUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCostPlugOthTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents vgcResource As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowCmoPayDetailUp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoPayDetailTot As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceCostType As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowCmoPayCostLab As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResLab As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceEqpUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResEqp As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceMatUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResMat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceSubUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResSub As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowResourceOthUnit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCmoCosResOth As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents tabScope As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcScope As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvScope As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colScope As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents tabTrades As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcPayItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPayItems As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grcWorkTasks As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvWorkTasks As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grcTrades As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvTrades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemMemoExEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents RepositoryItemMemoEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
End Class
