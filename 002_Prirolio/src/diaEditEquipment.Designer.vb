<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaEditEquipment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaEditEquipment))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnCalculator = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOkDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrResLibEqpEdit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.vgdEquipmentRates = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.txtRates = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.txtQty = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.gluFuelType = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.rowRateTotal = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowOwned = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowOwnerCost = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowMaintCostPerHour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowRepairCostPerHour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowWearCostPerHour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFuelType = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFuelRate = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFuelConsumptionPerHour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFuelCostPerHour = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vgdEquipmentRates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gluFuelType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnCalculator, Me.btnOkDialog, Me.btnCancelDialog})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 5
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl.Size = New System.Drawing.Size(715, 168)
        '
        'btnCalculator
        '
        Me.btnCalculator.Caption = "Calculator"
        Me.btnCalculator.Id = 1
        Me.btnCalculator.ImageOptions.SvgImage = CType(resources.GetObject("btnCalculator.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCalculator.Name = "btnCalculator"
        '
        'btnOkDialog
        '
        Me.btnOkDialog.Caption = "OK"
        Me.btnOkDialog.Id = 2
        Me.btnOkDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnOkDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOkDialog.Name = "btnOkDialog"
        '
        'btnCancelDialog
        '
        Me.btnCancelDialog.Caption = "Cancel"
        Me.btnCancelDialog.Id = 3
        Me.btnCancelDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnCancelDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancelDialog.Name = "btnCancelDialog"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrResLibEqpEdit})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnOkDialog)
        Me.pgrDialog.ItemLinks.Add(Me.btnCancelDialog)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        '
        'pgrResLibEqpEdit
        '
        Me.pgrResLibEqpEdit.ItemLinks.Add(Me.btnCalculator)
        Me.pgrResLibEqpEdit.Name = "pgrResLibEqpEdit"
        Me.pgrResLibEqpEdit.Text = "Equipment"
        '
        'vgdEquipmentRates
        '
        Me.vgdEquipmentRates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vgdEquipmentRates.Location = New System.Drawing.Point(0, 168)
        Me.vgdEquipmentRates.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.vgdEquipmentRates.MenuManager = Me.RibbonControl
        Me.vgdEquipmentRates.Name = "vgdEquipmentRates"
        Me.vgdEquipmentRates.OptionsView.MinRowAutoHeight = 12
        Me.vgdEquipmentRates.RecordWidth = 309
        Me.vgdEquipmentRates.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtRates, Me.txtQty, Me.gluFuelType})
        Me.vgdEquipmentRates.RowHeaderWidth = 337
        Me.vgdEquipmentRates.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowRateTotal, Me.rowOwned, Me.rowOwnerCost, Me.rowMaintCostPerHour, Me.rowRepairCostPerHour, Me.rowWearCostPerHour, Me.rowFuelType, Me.rowFuelRate, Me.rowFuelConsumptionPerHour, Me.rowFuelCostPerHour})
        Me.vgdEquipmentRates.Size = New System.Drawing.Size(715, 341)
        Me.vgdEquipmentRates.TabIndex = 4
        '
        'txtRates
        '
        Me.txtRates.AutoHeight = False
        Me.txtRates.DisplayFormat.FormatString = "c2"
        Me.txtRates.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRates.EditFormat.FormatString = "n2"
        Me.txtRates.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRates.Name = "txtRates"
        '
        'txtQty
        '
        Me.txtQty.AutoHeight = False
        Me.txtQty.DisplayFormat.FormatString = "n2"
        Me.txtQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtQty.EditFormat.FormatString = "n2"
        Me.txtQty.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtQty.Name = "txtQty"
        '
        'gluFuelType
        '
        Me.gluFuelType.AutoHeight = False
        Me.gluFuelType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gluFuelType.Name = "gluFuelType"
        Me.gluFuelType.PopupView = Me.RepositoryItemGridLookUpEdit1View
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'rowRateTotal
        '
        Me.rowRateTotal.Name = "rowRateTotal"
        Me.rowRateTotal.Properties.Caption = "Total Rate"
        Me.rowRateTotal.Properties.FieldName = "CmoResLiBr"
        Me.rowRateTotal.Properties.ReadOnly = True
        Me.rowRateTotal.Properties.RowEdit = Me.txtRates
        '
        'rowOwned
        '
        Me.rowOwned.Name = "rowOwned"
        Me.rowOwned.Properties.Caption = "Owned"
        Me.rowOwned.Properties.FieldName = "CmoResLiEqpOwned"
        '
        'rowOwnerCost
        '
        Me.rowOwnerCost.Name = "rowOwnerCost"
        Me.rowOwnerCost.Properties.Caption = "Rental/Owned Rate per Hour"
        Me.rowOwnerCost.Properties.FieldName = "CmoResLiEqpOwnCost"
        Me.rowOwnerCost.Properties.RowEdit = Me.txtRates
        '
        'rowMaintCostPerHour
        '
        Me.rowMaintCostPerHour.Name = "rowMaintCostPerHour"
        Me.rowMaintCostPerHour.Properties.Caption = "Maint Cost per Hour"
        Me.rowMaintCostPerHour.Properties.FieldName = "CmoResLiEqpMaintCost"
        Me.rowMaintCostPerHour.Properties.RowEdit = Me.txtRates
        '
        'rowRepairCostPerHour
        '
        Me.rowRepairCostPerHour.Name = "rowRepairCostPerHour"
        Me.rowRepairCostPerHour.Properties.Caption = "Repair Cost per Hour"
        Me.rowRepairCostPerHour.Properties.FieldName = "CmoResLiEqpRepCost"
        Me.rowRepairCostPerHour.Properties.RowEdit = Me.txtRates
        '
        'rowWearCostPerHour
        '
        Me.rowWearCostPerHour.Name = "rowWearCostPerHour"
        Me.rowWearCostPerHour.Properties.Caption = "Wear Cost per Hour"
        Me.rowWearCostPerHour.Properties.FieldName = "CmoResLiEqpWearCost"
        Me.rowWearCostPerHour.Properties.RowEdit = Me.txtRates
        '
        'rowFuelType
        '
        Me.rowFuelType.Name = "rowFuelType"
        Me.rowFuelType.Properties.Caption = "Fuel Type"
        Me.rowFuelType.Properties.FieldName = "CmoResLiEqpFuelType"
        Me.rowFuelType.Properties.RowEdit = Me.gluFuelType
        '
        'rowFuelRate
        '
        Me.rowFuelRate.Name = "rowFuelRate"
        Me.rowFuelRate.Properties.Caption = "Fuel Rate"
        Me.rowFuelRate.Properties.FieldName = "FuelRate"
        Me.rowFuelRate.Properties.ReadOnly = True
        Me.rowFuelRate.Properties.RowEdit = Me.txtRates
        '
        'rowFuelConsumptionPerHour
        '
        Me.rowFuelConsumptionPerHour.Name = "rowFuelConsumptionPerHour"
        Me.rowFuelConsumptionPerHour.Properties.Caption = "Fuel Consumption per Hour"
        Me.rowFuelConsumptionPerHour.Properties.FieldName = "CmoResLiEqpFuelCons"
        Me.rowFuelConsumptionPerHour.Properties.RowEdit = Me.txtQty
        '
        'rowFuelCostPerHour
        '
        Me.rowFuelCostPerHour.Name = "rowFuelCostPerHour"
        Me.rowFuelCostPerHour.Properties.Caption = "Fuel Cost per Hour"
        Me.rowFuelCostPerHour.Properties.FieldName = "CmoResLiEqpFuelCost"
        Me.rowFuelCostPerHour.Properties.ReadOnly = True
        Me.rowFuelCostPerHour.Properties.RowEdit = Me.txtRates
        '
        'diaEditEquipment
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(715, 509)
        Me.Controls.Add(Me.vgdEquipmentRates)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = CType(resources.GetObject("diaEditEquipment.IconOptions.Image"), System.Drawing.Image)
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "diaEditEquipment"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Equipment Details"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vgdEquipmentRates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gluFuelType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrResLibEqpEdit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCalculator As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOkDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancelDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents vgdEquipmentRates As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowRateTotal As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowOwned As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowOwnerCost As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowMaintCostPerHour As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowRepairCostPerHour As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowWearCostPerHour As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFuelType As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFuelConsumptionPerHour As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFuelCostPerHour As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents txtRates As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtQty As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents gluFuelType As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents rowFuelRate As DevExpress.XtraVerticalGrid.Rows.EditorRow
End Class
