<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAccPayExpenses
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccPayExpenses))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnApproveExpense = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSubmit = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrExpenses = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcExpenseItem = New DevExpress.XtraGrid.GridControl()
        Me.dgvExpenseItem = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colExpenseItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseItemDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseItemDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseItemStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseInvoiceId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseItemQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseItemUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseItemUnitPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseItemTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseItemNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcExpenseItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvExpenseItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnApproveExpense, Me.btnSubmit})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1135, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnApproveExpense
        '
        Me.btnApproveExpense.Caption = "Approve"
        Me.btnApproveExpense.Id = 1
        Me.btnApproveExpense.ImageOptions.SvgImage = CType(resources.GetObject("btnApproveExpense.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnApproveExpense.Name = "btnApproveExpense"
        '
        'btnSubmit
        '
        Me.btnSubmit.Caption = "Submit"
        Me.btnSubmit.Id = 2
        Me.btnSubmit.ImageOptions.SvgImage = CType(resources.GetObject("btnSubmit.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSubmit.Name = "btnSubmit"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrExpenses})
        Me.rpgHome.MergeOrder = 0
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrExpenses
        '
        Me.pgrExpenses.ItemLinks.Add(Me.btnSubmit)
        Me.pgrExpenses.ItemLinks.Add(Me.btnApproveExpense)
        Me.pgrExpenses.MergeOrder = 0
        Me.pgrExpenses.Name = "pgrExpenses"
        Me.pgrExpenses.Text = "Expenses"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 612)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1135, 22)
        '
        'grcExpenseItem
        '
        Me.grcExpenseItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcExpenseItem.Location = New System.Drawing.Point(0, 168)
        Me.grcExpenseItem.MainView = Me.dgvExpenseItem
        Me.grcExpenseItem.MenuManager = Me.RibbonControl
        Me.grcExpenseItem.Name = "grcExpenseItem"
        Me.grcExpenseItem.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit1})
        Me.grcExpenseItem.Size = New System.Drawing.Size(1135, 444)
        Me.grcExpenseItem.TabIndex = 2
        Me.grcExpenseItem.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvExpenseItem})
        '
        'dgvExpenseItem
        '
        Me.dgvExpenseItem.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colExpenseItemId, Me.colExpenseItemDescription, Me.colExpenseItemDate, Me.colExpenseItemStatus, Me.colExpenseInvoiceId, Me.colExpenseItemQuantity, Me.colExpenseItemUm, Me.colExpenseItemUnitPrice, Me.colExpenseItemTotal, Me.colVendorId, Me.colExpenseItemNotes, Me.colPrjMaId, Me.colCmoCosAccId, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa})
        Me.dgvExpenseItem.GridControl = Me.grcExpenseItem
        Me.dgvExpenseItem.Name = "dgvExpenseItem"
        Me.dgvExpenseItem.OptionsSelection.MultiSelect = True
        Me.dgvExpenseItem.OptionsView.ColumnAutoWidth = False
        Me.dgvExpenseItem.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvExpenseItem.OptionsView.ShowFooter = True
        '
        'colExpenseItemId
        '
        Me.colExpenseItemId.Caption = "Item Id"
        Me.colExpenseItemId.FieldName = "ExpenseItemId"
        Me.colExpenseItemId.Name = "colExpenseItemId"
        Me.colExpenseItemId.OptionsColumn.ReadOnly = True
        Me.colExpenseItemId.Visible = True
        Me.colExpenseItemId.VisibleIndex = 0
        '
        'colExpenseItemDescription
        '
        Me.colExpenseItemDescription.Caption = "Item Description"
        Me.colExpenseItemDescription.FieldName = "ExpenseItemDescription"
        Me.colExpenseItemDescription.Name = "colExpenseItemDescription"
        Me.colExpenseItemDescription.Visible = True
        Me.colExpenseItemDescription.VisibleIndex = 1
        Me.colExpenseItemDescription.Width = 345
        '
        'colExpenseItemDate
        '
        Me.colExpenseItemDate.Caption = "Expense Date"
        Me.colExpenseItemDate.DisplayFormat.FormatString = "d"
        Me.colExpenseItemDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colExpenseItemDate.FieldName = "ExpenseItemDate"
        Me.colExpenseItemDate.Name = "colExpenseItemDate"
        Me.colExpenseItemDate.Visible = True
        Me.colExpenseItemDate.VisibleIndex = 2
        Me.colExpenseItemDate.Width = 106
        '
        'colExpenseItemStatus
        '
        Me.colExpenseItemStatus.Caption = "Status"
        Me.colExpenseItemStatus.FieldName = "ExpenseItemStatus"
        Me.colExpenseItemStatus.Name = "colExpenseItemStatus"
        Me.colExpenseItemStatus.OptionsColumn.ReadOnly = True
        Me.colExpenseItemStatus.Visible = True
        Me.colExpenseItemStatus.VisibleIndex = 3
        Me.colExpenseItemStatus.Width = 128
        '
        'colExpenseInvoiceId
        '
        Me.colExpenseInvoiceId.Caption = "Invoice"
        Me.colExpenseInvoiceId.FieldName = "ExpenseInvoiceId"
        Me.colExpenseInvoiceId.Name = "colExpenseInvoiceId"
        Me.colExpenseInvoiceId.Visible = True
        Me.colExpenseInvoiceId.VisibleIndex = 9
        Me.colExpenseInvoiceId.Width = 114
        '
        'colExpenseItemQuantity
        '
        Me.colExpenseItemQuantity.Caption = "Qty"
        Me.colExpenseItemQuantity.DisplayFormat.FormatString = "n2"
        Me.colExpenseItemQuantity.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpenseItemQuantity.FieldName = "ExpenseItemQuantity"
        Me.colExpenseItemQuantity.Name = "colExpenseItemQuantity"
        Me.colExpenseItemQuantity.Visible = True
        Me.colExpenseItemQuantity.VisibleIndex = 4
        Me.colExpenseItemQuantity.Width = 94
        '
        'colExpenseItemUm
        '
        Me.colExpenseItemUm.Caption = "UM"
        Me.colExpenseItemUm.FieldName = "ExpenseItemUm"
        Me.colExpenseItemUm.Name = "colExpenseItemUm"
        Me.colExpenseItemUm.Visible = True
        Me.colExpenseItemUm.VisibleIndex = 5
        Me.colExpenseItemUm.Width = 55
        '
        'colExpenseItemUnitPrice
        '
        Me.colExpenseItemUnitPrice.Caption = "Item Unit Price"
        Me.colExpenseItemUnitPrice.DisplayFormat.FormatString = "c2"
        Me.colExpenseItemUnitPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpenseItemUnitPrice.FieldName = "ExpenseItemUnitPrice"
        Me.colExpenseItemUnitPrice.Name = "colExpenseItemUnitPrice"
        Me.colExpenseItemUnitPrice.Visible = True
        Me.colExpenseItemUnitPrice.VisibleIndex = 6
        Me.colExpenseItemUnitPrice.Width = 135
        '
        'colExpenseItemTotal
        '
        Me.colExpenseItemTotal.Caption = "Item Total"
        Me.colExpenseItemTotal.DisplayFormat.FormatString = "c2"
        Me.colExpenseItemTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpenseItemTotal.FieldName = "ExpenseItemTotal"
        Me.colExpenseItemTotal.Name = "colExpenseItemTotal"
        Me.colExpenseItemTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ExpenseItemTotal", "{0:c2}")})
        Me.colExpenseItemTotal.Visible = True
        Me.colExpenseItemTotal.VisibleIndex = 7
        Me.colExpenseItemTotal.Width = 144
        '
        'colVendorId
        '
        Me.colVendorId.Caption = "Vendor"
        Me.colVendorId.FieldName = "VendorId"
        Me.colVendorId.Name = "colVendorId"
        Me.colVendorId.OptionsColumn.ReadOnly = True
        Me.colVendorId.Visible = True
        Me.colVendorId.VisibleIndex = 8
        Me.colVendorId.Width = 218
        '
        'colExpenseItemNotes
        '
        Me.colExpenseItemNotes.Caption = "Item Notes"
        Me.colExpenseItemNotes.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colExpenseItemNotes.FieldName = "ExpenseItemNotes"
        Me.colExpenseItemNotes.Name = "colExpenseItemNotes"
        Me.colExpenseItemNotes.Visible = True
        Me.colExpenseItemNotes.VisibleIndex = 12
        Me.colExpenseItemNotes.Width = 192
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.Visible = True
        Me.colPrjMaId.VisibleIndex = 10
        Me.colPrjMaId.Width = 177
        '
        'colCmoCosAccId
        '
        Me.colCmoCosAccId.Caption = "Cost Account"
        Me.colCmoCosAccId.FieldName = "CmoCosAccId"
        Me.colCmoCosAccId.Name = "colCmoCosAccId"
        Me.colCmoCosAccId.Visible = True
        Me.colCmoCosAccId.VisibleIndex = 11
        Me.colCmoCosAccId.Width = 282
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.Width = 200
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.DisplayFormat.FormatString = "G"
        Me.colAlvariaCrByDa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.Width = 150
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.Width = 200
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified"
        Me.colAlvariaMoByDa.DisplayFormat.FormatString = "G"
        Me.colAlvariaMoByDa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.Width = 150
        '
        'frmAccPayExpenses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1135, 634)
        Me.Controls.Add(Me.grcExpenseItem)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmAccPayExpenses.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmAccPayExpenses"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmAccPayExpenses"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcExpenseItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvExpenseItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrExpenses As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcExpenseItem As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvExpenseItem As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colExpenseItemId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseItemDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseInvoiceId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseItemUnitPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseItemTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseItemNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colExpenseItemStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseItemQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseItemUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseItemDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnApproveExpense As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSubmit As DevExpress.XtraBars.BarButtonItem
End Class
