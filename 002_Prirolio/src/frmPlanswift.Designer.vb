<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlanswift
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlanswift))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnGetItems = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpdatePsItem = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddToPayItemLibrary = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgPlanswift = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrPlanswift = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcPlanswift = New DevExpress.XtraGrid.GridControl()
        Me.dgvPlanswift = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTemplate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtyUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFillType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHatch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHatchPatternScale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHatchPatternColor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTransparency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLinearTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSegmentCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPointCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDefault = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTakeoff = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDivision = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubDivision = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFolderPath = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFolder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeStamp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtyFormula = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPlanswift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPlanswift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnGetItems, Me.btnUpdatePsItem, Me.btnDelete, Me.btnAddToPayItemLibrary})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 5
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgPlanswift})
        Me.RibbonControl.Size = New System.Drawing.Size(1064, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnGetItems
        '
        Me.btnGetItems.Caption = "Get Items"
        Me.btnGetItems.Id = 1
        Me.btnGetItems.ImageOptions.SvgImage = CType(resources.GetObject("btnGetItems.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnGetItems.Name = "btnGetItems"
        '
        'btnUpdatePsItem
        '
        Me.btnUpdatePsItem.Caption = "Update Item"
        Me.btnUpdatePsItem.Id = 2
        Me.btnUpdatePsItem.ImageOptions.SvgImage = CType(resources.GetObject("btnUpdatePsItem.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpdatePsItem.Name = "btnUpdatePsItem"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 3
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnAddToPayItemLibrary
        '
        Me.btnAddToPayItemLibrary.Caption = "Add to Pay Item Library"
        Me.btnAddToPayItemLibrary.Id = 4
        Me.btnAddToPayItemLibrary.Name = "btnAddToPayItemLibrary"
        '
        'rpgPlanswift
        '
        Me.rpgPlanswift.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrPlanswift})
        Me.rpgPlanswift.MergeOrder = 0
        Me.rpgPlanswift.Name = "rpgPlanswift"
        Me.rpgPlanswift.Text = "Home"
        '
        'pgrPlanswift
        '
        Me.pgrPlanswift.ItemLinks.Add(Me.btnGetItems)
        Me.pgrPlanswift.ItemLinks.Add(Me.btnUpdatePsItem)
        Me.pgrPlanswift.ItemLinks.Add(Me.btnDelete)
        Me.pgrPlanswift.ItemLinks.Add(Me.btnAddToPayItemLibrary)
        Me.pgrPlanswift.Name = "pgrPlanswift"
        Me.pgrPlanswift.Text = "Planswift"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 509)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1064, 39)
        '
        'grcPlanswift
        '
        Me.grcPlanswift.DataMember = "Query"
        Me.grcPlanswift.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPlanswift.Location = New System.Drawing.Point(0, 209)
        Me.grcPlanswift.MainView = Me.dgvPlanswift
        Me.grcPlanswift.MenuManager = Me.RibbonControl
        Me.grcPlanswift.Name = "grcPlanswift"
        Me.grcPlanswift.Size = New System.Drawing.Size(1064, 300)
        Me.grcPlanswift.TabIndex = 2
        Me.grcPlanswift.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPlanswift})
        '
        'dgvPlanswift
        '
        Me.dgvPlanswift.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGUID, Me.colTemplate, Me.colName, Me.colType, Me.colDescription, Me.colQtyUm, Me.colColor, Me.colFillType, Me.colHatch, Me.colHatchPatternScale, Me.colHatchPatternColor, Me.colTransparency, Me.colArea, Me.colLinearTotal, Me.colSegmentCount, Me.colPointCount, Me.colDefault, Me.colTakeoff, Me.colDivision, Me.colSubDivision, Me.colPhase, Me.colCostCode, Me.colLocation, Me.colLoad, Me.colZone, Me.colFolderPath, Me.colFolder, Me.colIsCount, Me.colCreatedBy, Me.colTimeStamp, Me.colQtyFormula})
        Me.dgvPlanswift.GridControl = Me.grcPlanswift
        Me.dgvPlanswift.Name = "dgvPlanswift"
        Me.dgvPlanswift.OptionsSelection.MultiSelect = True
        Me.dgvPlanswift.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.dgvPlanswift.OptionsView.ColumnAutoWidth = False
        Me.dgvPlanswift.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDivision, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSubDivision, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPhase, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCostCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colGUID
        '
        Me.colGUID.FieldName = "GUID"
        Me.colGUID.Name = "colGUID"
        '
        'colTemplate
        '
        Me.colTemplate.FieldName = "Template"
        Me.colTemplate.Name = "colTemplate"
        Me.colTemplate.Visible = True
        Me.colTemplate.VisibleIndex = 1
        Me.colTemplate.Width = 162
        '
        'colName
        '
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 6
        Me.colName.Width = 240
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 7
        Me.colType.Width = 136
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Width = 219
        '
        'colQtyUm
        '
        Me.colQtyUm.FieldName = "QtyUm"
        Me.colQtyUm.Name = "colQtyUm"
        Me.colQtyUm.Visible = True
        Me.colQtyUm.VisibleIndex = 8
        '
        'colColor
        '
        Me.colColor.FieldName = "Color"
        Me.colColor.Name = "colColor"
        '
        'colFillType
        '
        Me.colFillType.FieldName = "FillType"
        Me.colFillType.Name = "colFillType"
        '
        'colHatch
        '
        Me.colHatch.FieldName = "Hatch"
        Me.colHatch.Name = "colHatch"
        '
        'colHatchPatternScale
        '
        Me.colHatchPatternScale.FieldName = "HatchPatternScale"
        Me.colHatchPatternScale.Name = "colHatchPatternScale"
        '
        'colHatchPatternColor
        '
        Me.colHatchPatternColor.FieldName = "HatchPatternColor"
        Me.colHatchPatternColor.Name = "colHatchPatternColor"
        '
        'colTransparency
        '
        Me.colTransparency.FieldName = "Transparency"
        Me.colTransparency.Name = "colTransparency"
        '
        'colArea
        '
        Me.colArea.FieldName = "Area"
        Me.colArea.Name = "colArea"
        '
        'colLinearTotal
        '
        Me.colLinearTotal.FieldName = "LinearTotal"
        Me.colLinearTotal.Name = "colLinearTotal"
        '
        'colSegmentCount
        '
        Me.colSegmentCount.FieldName = "SegmentCount"
        Me.colSegmentCount.Name = "colSegmentCount"
        '
        'colPointCount
        '
        Me.colPointCount.FieldName = "PointCount"
        Me.colPointCount.Name = "colPointCount"
        '
        'colDefault
        '
        Me.colDefault.FieldName = "Default"
        Me.colDefault.Name = "colDefault"
        '
        'colTakeoff
        '
        Me.colTakeoff.Caption = "Takeoff Formula"
        Me.colTakeoff.FieldName = "TakeoffFormual"
        Me.colTakeoff.Name = "colTakeoff"
        '
        'colDivision
        '
        Me.colDivision.FieldName = "Division"
        Me.colDivision.Name = "colDivision"
        Me.colDivision.Visible = True
        Me.colDivision.VisibleIndex = 2
        Me.colDivision.Width = 126
        '
        'colSubDivision
        '
        Me.colSubDivision.FieldName = "SubDivision"
        Me.colSubDivision.Name = "colSubDivision"
        Me.colSubDivision.Visible = True
        Me.colSubDivision.VisibleIndex = 3
        Me.colSubDivision.Width = 147
        '
        'colPhase
        '
        Me.colPhase.FieldName = "Phase"
        Me.colPhase.Name = "colPhase"
        Me.colPhase.Visible = True
        Me.colPhase.VisibleIndex = 4
        Me.colPhase.Width = 116
        '
        'colCostCode
        '
        Me.colCostCode.FieldName = "CostCode"
        Me.colCostCode.Name = "colCostCode"
        Me.colCostCode.Visible = True
        Me.colCostCode.VisibleIndex = 5
        Me.colCostCode.Width = 105
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        '
        'colLoad
        '
        Me.colLoad.FieldName = "Load"
        Me.colLoad.Name = "colLoad"
        '
        'colZone
        '
        Me.colZone.FieldName = "Zone"
        Me.colZone.Name = "colZone"
        '
        'colFolderPath
        '
        Me.colFolderPath.FieldName = "FolderPath"
        Me.colFolderPath.Name = "colFolderPath"
        '
        'colFolder
        '
        Me.colFolder.FieldName = "Folder"
        Me.colFolder.Name = "colFolder"
        '
        'colIsCount
        '
        Me.colIsCount.FieldName = "IsCount"
        Me.colIsCount.Name = "colIsCount"
        '
        'colCreatedBy
        '
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Name = "colCreatedBy"
        '
        'colTimeStamp
        '
        Me.colTimeStamp.FieldName = "TimeStamp"
        Me.colTimeStamp.Name = "colTimeStamp"
        '
        'colQtyFormula
        '
        Me.colQtyFormula.Caption = "Qty Formula"
        Me.colQtyFormula.FieldName = "QtyFormula"
        Me.colQtyFormula.Name = "colQtyFormula"
        Me.colQtyFormula.Visible = True
        Me.colQtyFormula.VisibleIndex = 9
        Me.colQtyFormula.Width = 172
        '
        'frmPlanswift
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 548)
        Me.Controls.Add(Me.grcPlanswift)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Name = "frmPlanswift"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmPlanswift"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPlanswift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPlanswift, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgPlanswift As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrPlanswift As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcPlanswift As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPlanswift As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTemplate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQtyUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFillType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHatch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHatchPatternScale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHatchPatternColor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTransparency As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLinearTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSegmentCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPointCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTakeoff As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDivision As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubDivision As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFolderPath As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFolder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeStamp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGetItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colQtyFormula As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnUpdatePsItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddToPayItemLibrary As DevExpress.XtraBars.BarButtonItem
End Class
