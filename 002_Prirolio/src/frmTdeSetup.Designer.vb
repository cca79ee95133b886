<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTdeSetup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmTdeSetup))
        pnlBody = New Panel()
        tlsTrades = New DevExpress.XtraTreeList.TreeList()
        tlcTradeId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        tlcTdeCode = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        tlcTdeDesc = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        tlcTdeParent = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        tlcOverridePayItem = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        pnlBottom = New Panel()
        btnOK = New DevExpress.XtraEditors.SimpleButton()
        btnCancel = New DevExpress.XtraEditors.SimpleButton()
        RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnDelete = New DevExpress.XtraBars.BarButtonItem()
        btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        btnFindReplace = New DevExpress.XtraBars.BarButtonItem()
        btnUpdateCells = New DevExpress.XtraBars.BarButtonItem()
        btnImportSage = New DevExpress.XtraBars.BarButtonItem()
        btnDiaOK = New DevExpress.XtraBars.BarButtonItem()
        btnDiaCancel = New DevExpress.XtraBars.BarButtonItem()
        btnImportGlobalTrade = New DevExpress.XtraBars.BarButtonItem()
        btnImportMasterFormat = New DevExpress.XtraBars.BarButtonItem()
        btnUpdateParent = New DevExpress.XtraBars.BarButtonItem()
        RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrTradeFunctions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        popTrades = New DevExpress.XtraBars.PopupMenu(components)
        GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        pgrSage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrTrades = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        tlcTradeAccountCode = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        pnlBody.SuspendLayout()
        CType(tlsTrades, ComponentModel.ISupportInitialize).BeginInit()
        pnlBottom.SuspendLayout()
        CType(RibbonControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(popTrades, ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' pnlBody
        ' 
        pnlBody.Controls.Add(tlsTrades)
        pnlBody.Dock = DockStyle.Fill
        pnlBody.Location = New Point(0, 168)
        pnlBody.Margin = New Padding(4, 4, 4, 4)
        pnlBody.Name = "pnlBody"
        pnlBody.Size = New Size(996, 641)
        pnlBody.TabIndex = 5
        ' 
        ' tlsTrades
        ' 
        tlsTrades.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {tlcTradeId, tlcTdeCode, tlcTdeDesc, tlcTdeParent, tlcOverridePayItem, tlcTradeAccountCode})
        tlsTrades.Dock = DockStyle.Fill
        tlsTrades.HierarchyColumn = tlcTdeCode
        tlsTrades.Location = New Point(0, 0)
        tlsTrades.Margin = New Padding(4, 2, 4, 2)
        tlsTrades.Name = "tlsTrades"
        tlsTrades.OptionsBehavior.PopulateServiceColumns = True
        tlsTrades.OptionsFind.AllowIncrementalSearch = True
        tlsTrades.OptionsFind.AlwaysVisible = True
        tlsTrades.OptionsSelection.MultiSelect = True
        tlsTrades.OptionsView.AutoWidth = False
        tlsTrades.OptionsView.NewItemRowPosition = DevExpress.XtraTreeList.TreeListNewItemRowPosition.Top
        tlsTrades.OptionsView.ShowIndentAsRowStyle = True
        tlsTrades.Size = New Size(996, 641)
        tlsTrades.TabIndex = 15
        tlsTrades.TreeLevelWidth = 17
        ' 
        ' tlcTradeId
        ' 
        tlcTradeId.Caption = "Id"
        tlcTradeId.FieldName = "TdeId"
        tlcTradeId.Name = "tlcTradeId"
        tlcTradeId.OptionsColumn.ReadOnly = True
        tlcTradeId.Width = 254
        ' 
        ' tlcTdeCode
        ' 
        tlcTdeCode.Caption = "Code"
        tlcTdeCode.FieldName = "TdeCode"
        tlcTdeCode.Name = "tlcTdeCode"
        tlcTdeCode.SortOrder = SortOrder.Ascending
        tlcTdeCode.Visible = True
        tlcTdeCode.VisibleIndex = 0
        tlcTdeCode.Width = 223
        ' 
        ' tlcTdeDesc
        ' 
        tlcTdeDesc.Caption = "Description"
        tlcTdeDesc.FieldName = "TdeDesc"
        tlcTdeDesc.Name = "tlcTdeDesc"
        tlcTdeDesc.Visible = True
        tlcTdeDesc.VisibleIndex = 1
        tlcTdeDesc.Width = 423
        ' 
        ' tlcTdeParent
        ' 
        tlcTdeParent.Caption = "Trade Parent"
        tlcTdeParent.FieldName = "TradeParent"
        tlcTdeParent.Name = "tlcTdeParent"
        tlcTdeParent.Width = 306
        ' 
        ' tlcOverridePayItem
        ' 
        tlcOverridePayItem.Caption = "Override Pay Item Desc"
        tlcOverridePayItem.FieldName = "OverridePayItem"
        tlcOverridePayItem.Name = "tlcOverridePayItem"
        tlcOverridePayItem.Visible = True
        tlcOverridePayItem.VisibleIndex = 2
        tlcOverridePayItem.Width = 163
        ' 
        ' pnlBottom
        ' 
        pnlBottom.Controls.Add(btnOK)
        pnlBottom.Controls.Add(btnCancel)
        pnlBottom.Location = New Point(0, 540)
        pnlBottom.Margin = New Padding(4, 4, 4, 4)
        pnlBottom.Name = "pnlBottom"
        pnlBottom.Size = New Size(1026, 31)
        pnlBottom.TabIndex = 4
        ' 
        ' btnOK
        ' 
        btnOK.Dock = DockStyle.Right
        btnOK.Location = New Point(876, 0)
        btnOK.Margin = New Padding(4, 2, 4, 2)
        btnOK.Name = "btnOK"
        btnOK.Size = New Size(75, 31)
        btnOK.TabIndex = 3
        btnOK.Text = "OK"
        ' 
        ' btnCancel
        ' 
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.Dock = DockStyle.Right
        btnCancel.Location = New Point(951, 0)
        btnCancel.Margin = New Padding(4, 2, 4, 2)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(75, 31)
        btnCancel.TabIndex = 2
        btnCancel.Text = "Cancel"
        ' 
        ' RibbonControl1
        ' 
        RibbonControl1.ExpandCollapseItem.Id = 0
        RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl1.ExpandCollapseItem, btnDelete, btnRefresh, btnFindReplace, btnUpdateCells, btnImportSage, btnDiaOK, btnDiaCancel, btnImportGlobalTrade, btnImportMasterFormat, btnUpdateParent})
        RibbonControl1.Location = New Point(0, 0)
        RibbonControl1.Margin = New Padding(4, 2, 4, 2)
        RibbonControl1.MaxItemId = 11
        RibbonControl1.Name = "RibbonControl1"
        RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {RibbonPage1})
        RibbonControl1.Size = New Size(996, 168)
        RibbonControl1.StatusBar = RibbonStatusBar1
        ' 
        ' btnDelete
        ' 
        btnDelete.Caption = "Delete"
        btnDelete.Id = 1
        btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDelete.Name = "btnDelete"
        ' 
        ' btnRefresh
        ' 
        btnRefresh.Caption = "Refresh"
        btnRefresh.Id = 2
        btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnRefresh.Name = "btnRefresh"
        ' 
        ' btnFindReplace
        ' 
        btnFindReplace.Caption = "Find/Replace"
        btnFindReplace.Id = 3
        btnFindReplace.ImageOptions.SvgImage = CType(resources.GetObject("btnFindReplace.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnFindReplace.Name = "btnFindReplace"
        btnFindReplace.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnUpdateCells
        ' 
        btnUpdateCells.Caption = "Update Cells"
        btnUpdateCells.Id = 4
        btnUpdateCells.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateCells.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUpdateCells.Name = "btnUpdateCells"
        btnUpdateCells.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' 
        ' btnImportSage
        ' 
        btnImportSage.Caption = "Import from Sage"
        btnImportSage.Id = 5
        btnImportSage.ImageOptions.SvgImage = CType(resources.GetObject("btnImportSage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnImportSage.Name = "btnImportSage"
        ' 
        ' btnDiaOK
        ' 
        btnDiaOK.Caption = "OK"
        btnDiaOK.Id = 6
        btnDiaOK.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDiaOK.Name = "btnDiaOK"
        ' 
        ' btnDiaCancel
        ' 
        btnDiaCancel.Caption = "Cancel"
        btnDiaCancel.Id = 7
        btnDiaCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnDiaCancel.Name = "btnDiaCancel"
        ' 
        ' btnImportGlobalTrade
        ' 
        btnImportGlobalTrade.Caption = "Import Global Trade"
        btnImportGlobalTrade.Id = 8
        btnImportGlobalTrade.ImageOptions.SvgImage = CType(resources.GetObject("btnImportGlobalTrade.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnImportGlobalTrade.Name = "btnImportGlobalTrade"
        ' 
        ' btnImportMasterFormat
        ' 
        btnImportMasterFormat.Caption = "Import Master Format"
        btnImportMasterFormat.Id = 9
        btnImportMasterFormat.ImageOptions.SvgImage = CType(resources.GetObject("btnImportMasterFormat.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnImportMasterFormat.Name = "btnImportMasterFormat"
        ' 
        ' btnUpdateParent
        ' 
        btnUpdateParent.Caption = "Update Parent"
        btnUpdateParent.Id = 10
        btnUpdateParent.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdateParent.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnUpdateParent.Name = "btnUpdateParent"
        ' 
        ' RibbonPage1
        ' 
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrDialog, pgrTradeFunctions})
        RibbonPage1.MergeOrder = 0
        RibbonPage1.Name = "RibbonPage1"
        RibbonPage1.Text = "Home"
        ' 
        ' pgrDialog
        ' 
        pgrDialog.ItemLinks.Add(btnDiaOK)
        pgrDialog.ItemLinks.Add(btnDiaCancel)
        pgrDialog.Name = "pgrDialog"
        pgrDialog.Text = "Dialog"
        pgrDialog.Visible = False
        ' 
        ' pgrTradeFunctions
        ' 
        pgrTradeFunctions.ItemLinks.Add(btnImportMasterFormat)
        pgrTradeFunctions.ItemLinks.Add(btnUpdateParent)
        pgrTradeFunctions.ItemLinks.Add(btnRefresh)
        pgrTradeFunctions.ItemLinks.Add(btnDelete)
        pgrTradeFunctions.MergeOrder = 0
        pgrTradeFunctions.Name = "pgrTradeFunctions"
        pgrTradeFunctions.Text = "Trades"
        ' 
        ' RibbonStatusBar1
        ' 
        RibbonStatusBar1.Location = New Point(0, 809)
        RibbonStatusBar1.Margin = New Padding(4, 2, 4, 2)
        RibbonStatusBar1.Name = "RibbonStatusBar1"
        RibbonStatusBar1.Ribbon = RibbonControl1
        RibbonStatusBar1.Size = New Size(996, 22)
        ' 
        ' RibbonPage2
        ' 
        RibbonPage2.Name = "RibbonPage2"
        RibbonPage2.Text = "RibbonPage2"
        ' 
        ' popTrades
        ' 
        popTrades.ItemLinks.Add(btnDelete)
        popTrades.Name = "popTrades"
        popTrades.Ribbon = RibbonControl1
        ' 
        ' GridView1
        ' 
        GridView1.Name = "GridView1"
        ' 
        ' pgrSage
        ' 
        pgrSage.Name = "pgrSage"
        pgrSage.Text = "Sage Ixverention"
        pgrSage.Visible = False
        ' 
        ' pgrTrades
        ' 
        pgrTrades.Name = "pgrTrades"
        pgrTrades.Text = "Trades"
        ' 
        ' tlcTradeAccountCode
        ' 
        tlcTradeAccountCode.Caption = "Account Code"
        tlcTradeAccountCode.FieldName = "TradeAccountCode"
        tlcTradeAccountCode.Name = "tlcTradeAccountCode"
        tlcTradeAccountCode.Visible = True
        tlcTradeAccountCode.VisibleIndex = 3
        tlcTradeAccountCode.Width = 140
        ' 
        ' frmTdeSetup
        ' 
        AcceptButton = btnOK
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = btnCancel
        ClientSize = New Size(996, 831)
        Controls.Add(pnlBody)
        Controls.Add(pnlBottom)
        Controls.Add(RibbonControl1)
        Controls.Add(RibbonStatusBar1)
        Font = New Font("Tahoma", 9.75F)
        IconOptions.Image = CType(resources.GetObject("frmTdeSetup.IconOptions.Image"), Image)
        Margin = New Padding(4, 4, 4, 4)
        Name = "frmTdeSetup"
        Ribbon = RibbonControl1
        StartPosition = FormStartPosition.CenterParent
        StatusBar = RibbonStatusBar1
        Text = "Trade Library"
        pnlBody.ResumeLayout(False)
        CType(tlsTrades, ComponentModel.ISupportInitialize).EndInit()
        pnlBottom.ResumeLayout(False)
        CType(RibbonControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(popTrades, ComponentModel.ISupportInitialize).EndInit()
        CType(GridView1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents pnlBody As Panel
    Friend WithEvents pnlBottom As Panel
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popTrades As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFindReplace As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpdateCells As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportSage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportGlobalTrade As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportMasterFormat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tlcTradeId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcTdeCode As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcTdeDesc As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcTdeParent As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents btnUpdateParent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tlsTrades As DevExpress.XtraTreeList.TreeList
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pgrSage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pgrTrades As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrTradeFunctions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents tlcOverridePayItem As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcTradeAccountCode As DevExpress.XtraTreeList.Columns.TreeListColumn
End Class
