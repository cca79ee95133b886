<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCostAccLibrary
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCostAccLibrary))
        RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        btnCostAccHistory = New DevExpress.XtraBars.BarButtonItem()
        btnOK = New DevExpress.XtraBars.BarButtonItem()
        btnCancel = New DevExpress.XtraBars.BarButtonItem()
        btnTrades = New DevExpress.XtraBars.BarButtonItem()
        rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        pgrCostAccLib = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        grcCostAccLib = New DevExpress.XtraGrid.GridControl()
        dgvCostAccLib = New DevExpress.XtraGrid.Views.Grid.GridView()
        colCmoCosAccLibId = New DevExpress.XtraGrid.Columns.GridColumn()
        colCmoCosAccLibCode = New DevExpress.XtraGrid.Columns.GridColumn()
        colCmoCosAccLibDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        colCmoCosAccLibUm = New DevExpress.XtraGrid.Columns.GridColumn()
        colCmoCosAccQtySource = New DevExpress.XtraGrid.Columns.GridColumn()
        colCmoCosAccLibNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        tlcTradeId = New DevExpress.XtraGrid.Columns.GridColumn()
        colTdeIdCode = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(RibbonControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(grcCostAccLib, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvCostAccLib, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' RibbonControl
        ' 
        RibbonControl.ExpandCollapseItem.Id = 0
        RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl.ExpandCollapseItem, btnCostAccHistory, btnOK, btnCancel, btnTrades})
        RibbonControl.Location = New Point(0, 0)
        RibbonControl.MaxItemId = 5
        RibbonControl.Name = "RibbonControl"
        RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgHome})
        RibbonControl.Size = New Size(1021, 209)
        RibbonControl.StatusBar = RibbonStatusBar
        ' 
        ' btnCostAccHistory
        ' 
        btnCostAccHistory.Caption = "Account History"
        btnCostAccHistory.Id = 1
        btnCostAccHistory.ImageOptions.SvgImage = CType(resources.GetObject("btnCostAccHistory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCostAccHistory.Name = "btnCostAccHistory"
        btnCostAccHistory.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        ' 
        ' btnOK
        ' 
        btnOK.Caption = "OK"
        btnOK.Id = 2
        btnOK.ImageOptions.SvgImage = CType(resources.GetObject("btnOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnOK.Name = "btnOK"
        ' 
        ' btnCancel
        ' 
        btnCancel.Caption = "Cancel"
        btnCancel.Id = 3
        btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        btnCancel.Name = "btnCancel"
        ' 
        ' btnTrades
        ' 
        btnTrades.Caption = "Trades"
        btnTrades.Id = 4
        btnTrades.Name = "btnTrades"
        ' 
        ' rpgHome
        ' 
        rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrDialog, pgrCostAccLib})
        rpgHome.MergeOrder = 0
        rpgHome.Name = "rpgHome"
        rpgHome.Text = "Home"
        ' 
        ' pgrDialog
        ' 
        pgrDialog.ItemLinks.Add(btnOK)
        pgrDialog.ItemLinks.Add(btnCancel)
        pgrDialog.Name = "pgrDialog"
        pgrDialog.Text = "Dialog"
        pgrDialog.Visible = False
        ' 
        ' pgrCostAccLib
        ' 
        pgrCostAccLib.ItemLinks.Add(btnTrades)
        pgrCostAccLib.ItemLinks.Add(btnCostAccHistory)
        pgrCostAccLib.Name = "pgrCostAccLib"
        pgrCostAccLib.Text = "Cost Account Library"
        ' 
        ' RibbonStatusBar
        ' 
        RibbonStatusBar.Location = New Point(0, 513)
        RibbonStatusBar.Name = "RibbonStatusBar"
        RibbonStatusBar.Ribbon = RibbonControl
        RibbonStatusBar.Size = New Size(1021, 39)
        ' 
        ' grcCostAccLib
        ' 
        grcCostAccLib.Dock = DockStyle.Fill
        grcCostAccLib.Location = New Point(0, 209)
        grcCostAccLib.MainView = dgvCostAccLib
        grcCostAccLib.MenuManager = RibbonControl
        grcCostAccLib.Name = "grcCostAccLib"
        grcCostAccLib.Size = New Size(1021, 304)
        grcCostAccLib.TabIndex = 2
        grcCostAccLib.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {dgvCostAccLib})
        ' 
        ' dgvCostAccLib
        ' 
        dgvCostAccLib.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colCmoCosAccLibId, colCmoCosAccLibCode, colCmoCosAccLibDesc, colCmoCosAccLibUm, colCmoCosAccQtySource, colCmoCosAccLibNotes, colAlvariaCrBy, colAlvariaCrByDa, colAlvariaMoBy, colAlvariaMoByDa, tlcTradeId, colTdeIdCode})
        dgvCostAccLib.GridControl = grcCostAccLib
        dgvCostAccLib.Name = "dgvCostAccLib"
        dgvCostAccLib.OptionsView.ColumnAutoWidth = False
        dgvCostAccLib.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        dgvCostAccLib.OptionsView.ShowGroupedColumns = True
        dgvCostAccLib.OptionsView.ShowGroupPanel = False
        dgvCostAccLib.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colCmoCosAccLibCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        dgvCostAccLib.ViewCaption = "Cost Account Library"
        ' 
        ' colCmoCosAccLibId
        ' 
        colCmoCosAccLibId.Caption = "Cost Account Id"
        colCmoCosAccLibId.FieldName = "CmoCosAccLibId"
        colCmoCosAccLibId.Name = "colCmoCosAccLibId"
        colCmoCosAccLibId.OptionsColumn.ReadOnly = True
        ' 
        ' colCmoCosAccLibCode
        ' 
        colCmoCosAccLibCode.Caption = "Cost Account Code"
        colCmoCosAccLibCode.FieldName = "CmoCosAccLibCode"
        colCmoCosAccLibCode.Name = "colCmoCosAccLibCode"
        colCmoCosAccLibCode.Visible = True
        colCmoCosAccLibCode.VisibleIndex = 0
        colCmoCosAccLibCode.Width = 137
        ' 
        ' colCmoCosAccLibDesc
        ' 
        colCmoCosAccLibDesc.Caption = "Cost Account Desc"
        colCmoCosAccLibDesc.FieldName = "CmoCosAccLibDesc"
        colCmoCosAccLibDesc.Name = "colCmoCosAccLibDesc"
        colCmoCosAccLibDesc.Visible = True
        colCmoCosAccLibDesc.VisibleIndex = 1
        colCmoCosAccLibDesc.Width = 384
        ' 
        ' colCmoCosAccLibUm
        ' 
        colCmoCosAccLibUm.Caption = "UM"
        colCmoCosAccLibUm.FieldName = "CmoCosAccLibUm"
        colCmoCosAccLibUm.Name = "colCmoCosAccLibUm"
        colCmoCosAccLibUm.Visible = True
        colCmoCosAccLibUm.VisibleIndex = 2
        colCmoCosAccLibUm.Width = 77
        ' 
        ' colCmoCosAccQtySource
        ' 
        colCmoCosAccQtySource.Caption = "Qty Source"
        colCmoCosAccQtySource.FieldName = "CmoCosAccQtySource"
        colCmoCosAccQtySource.Name = "colCmoCosAccQtySource"
        colCmoCosAccQtySource.Visible = True
        colCmoCosAccQtySource.VisibleIndex = 3
        colCmoCosAccQtySource.Width = 136
        ' 
        ' colCmoCosAccLibNotes
        ' 
        colCmoCosAccLibNotes.Caption = "Notes"
        colCmoCosAccLibNotes.FieldName = "CmoCosAccLibNotes"
        colCmoCosAccLibNotes.Name = "colCmoCosAccLibNotes"
        colCmoCosAccLibNotes.Visible = True
        colCmoCosAccLibNotes.VisibleIndex = 5
        colCmoCosAccLibNotes.Width = 574
        ' 
        ' colAlvariaCrBy
        ' 
        colAlvariaCrBy.Caption = "Created By"
        colAlvariaCrBy.FieldName = "AlvariaCrBy"
        colAlvariaCrBy.Name = "colAlvariaCrBy"
        colAlvariaCrBy.Width = 184
        ' 
        ' colAlvariaCrByDa
        ' 
        colAlvariaCrByDa.Caption = "Created"
        colAlvariaCrByDa.DisplayFormat.FormatString = "G"
        colAlvariaCrByDa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        colAlvariaCrByDa.Width = 184
        ' 
        ' colAlvariaMoBy
        ' 
        colAlvariaMoBy.Caption = "Modified By"
        colAlvariaMoBy.FieldName = "AlvariaMoBy"
        colAlvariaMoBy.Name = "colAlvariaMoBy"
        colAlvariaMoBy.Width = 184
        ' 
        ' colAlvariaMoByDa
        ' 
        colAlvariaMoByDa.Caption = "Modified"
        colAlvariaMoByDa.DisplayFormat.FormatString = "G"
        colAlvariaMoByDa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        colAlvariaMoByDa.Width = 194
        ' 
        ' tlcTradeId
        ' 
        tlcTradeId.Caption = "Trade"
        tlcTradeId.FieldName = "TdeId"
        tlcTradeId.Name = "tlcTradeId"
        tlcTradeId.Visible = True
        tlcTradeId.VisibleIndex = 4
        tlcTradeId.Width = 253
        ' 
        ' colTdeIdCode
        ' 
        colTdeIdCode.Caption = "Trade"
        colTdeIdCode.FieldName = "TdeId"
        colTdeIdCode.Name = "colTdeIdCode"
        colTdeIdCode.OptionsColumn.ReadOnly = True
        ' 
        ' frmCostAccLibrary
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1021, 552)
        Controls.Add(grcCostAccLib)
        Controls.Add(RibbonControl)
        Controls.Add(RibbonStatusBar)
        IconOptions.Image = CType(resources.GetObject("frmCostAccLibrary.IconOptions.Image"), Image)
        Name = "frmCostAccLibrary"
        Ribbon = RibbonControl
        StartPosition = FormStartPosition.CenterParent
        StatusBar = RibbonStatusBar
        Text = "Cost Account Library"
        CType(RibbonControl, ComponentModel.ISupportInitialize).EndInit()
        CType(grcCostAccLib, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvCostAccLib, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrCostAccLib As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcCostAccLib As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvCostAccLib As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoCosAccLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccLibCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccLibDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccLibUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccLibNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCostAccHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents tlcTradeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTdeIdCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccQtySource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnTrades As DevExpress.XtraBars.BarButtonItem
End Class
