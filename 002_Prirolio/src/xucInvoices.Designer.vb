<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucInvoices
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucInvoices))
        Me.nbcInvoices = New DevExpress.XtraNavBar.NavBarControl()
        Me.ribInvoices = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnNewInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOpenInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReject = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgInvoices = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrInvoices = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.grcInvoices = New DevExpress.XtraGrid.GridControl()
        Me.dgvInvoices = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAriMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaSubTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaPayPeriod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaDateThru = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaSubBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaTotStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaRetPer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaRetTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaPrjRem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaInvTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaPrjContract = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaRetTotStoredMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaPrjTot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaDateBegin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAriMaDatePaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.nbcInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nbcInvoices
        '
        Me.nbcInvoices.Dock = System.Windows.Forms.DockStyle.Left
        Me.nbcInvoices.Location = New System.Drawing.Point(0, 133)
        Me.nbcInvoices.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.nbcInvoices.Name = "nbcInvoices"
        Me.nbcInvoices.OptionsNavPane.ExpandedWidth = 152
        Me.nbcInvoices.OptionsNavPane.ShowExpandButton = False
        Me.nbcInvoices.OptionsNavPane.ShowOverflowButton = False
        Me.nbcInvoices.OptionsNavPane.ShowOverflowPanel = False
        Me.nbcInvoices.OptionsNavPane.ShowSplitter = False
        Me.nbcInvoices.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nbcInvoices.Size = New System.Drawing.Size(152, 464)
        Me.nbcInvoices.StoreDefaultPaintStyleName = True
        Me.nbcInvoices.TabIndex = 5
        Me.nbcInvoices.Text = "Invoices"
        '
        'ribInvoices
        '
        Me.ribInvoices.ExpandCollapseItem.Id = 0
        Me.ribInvoices.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribInvoices.ExpandCollapseItem, Me.btnNewInvoice, Me.btnOpenInvoice, Me.btnReject, Me.btnDelete})
        Me.ribInvoices.Location = New System.Drawing.Point(0, 0)
        Me.ribInvoices.MaxItemId = 5
        Me.ribInvoices.Name = "ribInvoices"
        Me.ribInvoices.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgInvoices})
        Me.ribInvoices.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.ribInvoices.Size = New System.Drawing.Size(1150, 133)
        Me.ribInvoices.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnNewInvoice
        '
        Me.btnNewInvoice.Caption = "New Invoice"
        Me.btnNewInvoice.Id = 1
        Me.btnNewInvoice.ImageOptions.SvgImage = CType(resources.GetObject("btnNewInvoice.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewInvoice.Name = "btnNewInvoice"
        '
        'btnOpenInvoice
        '
        Me.btnOpenInvoice.Caption = "Open Invoice"
        Me.btnOpenInvoice.Id = 2
        Me.btnOpenInvoice.ImageOptions.SvgImage = CType(resources.GetObject("btnOpenInvoice.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOpenInvoice.Name = "btnOpenInvoice"
        '
        'btnReject
        '
        Me.btnReject.Caption = "Reject Invoice"
        Me.btnReject.Id = 3
        Me.btnReject.ImageOptions.SvgImage = CType(resources.GetObject("btnReject.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReject.Name = "btnReject"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 4
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'rpgInvoices
        '
        Me.rpgInvoices.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrInvoices})
        Me.rpgInvoices.MergeOrder = 0
        Me.rpgInvoices.Name = "rpgInvoices"
        Me.rpgInvoices.Text = "Home"
        '
        'pgrInvoices
        '
        Me.pgrInvoices.ItemLinks.Add(Me.btnNewInvoice)
        Me.pgrInvoices.ItemLinks.Add(Me.btnOpenInvoice)
        Me.pgrInvoices.ItemLinks.Add(Me.btnReject)
        Me.pgrInvoices.ItemLinks.Add(Me.btnDelete)
        Me.pgrInvoices.MergeOrder = 0
        Me.pgrInvoices.Name = "pgrInvoices"
        Me.pgrInvoices.Text = "Invoices"
        '
        'grcInvoices
        '
        Me.grcInvoices.DataMember = "arima"
        Me.grcInvoices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcInvoices.Location = New System.Drawing.Point(152, 133)
        Me.grcInvoices.MainView = Me.dgvInvoices
        Me.grcInvoices.MenuManager = Me.ribInvoices
        Me.grcInvoices.Name = "grcInvoices"
        Me.grcInvoices.Size = New System.Drawing.Size(998, 464)
        Me.grcInvoices.TabIndex = 7
        Me.grcInvoices.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvInvoices})
        '
        'dgvInvoices
        '
        Me.dgvInvoices.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAriMaId, Me.colAriMaDate, Me.colAriMaStatus, Me.colAriMaSubTo, Me.colAriMaDesc, Me.colAriMaNotes, Me.colAriMaNu, Me.colAriMaPayPeriod, Me.colAriMaDateThru, Me.colAriMaSubBy, Me.colAriMaTot, Me.colAriMaTotStoredMat, Me.colAriMaRetPer, Me.colAriMaRetTot, Me.colAriMaPrjRem, Me.colAriMaInvTot, Me.colAriMaPrjContract, Me.colAriMaRetTotStoredMat, Me.colAriMaPrjTot, Me.colAriMaDateBegin, Me.colAriMaDatePaid, Me.colPrjMaId})
        Me.dgvInvoices.GridControl = Me.grcInvoices
        Me.dgvInvoices.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AriMaTot", Me.colAriMaTot, "")})
        Me.dgvInvoices.Name = "dgvInvoices"
        Me.dgvInvoices.OptionsView.ColumnAutoWidth = False
        Me.dgvInvoices.OptionsView.ShowFooter = True
        Me.dgvInvoices.OptionsView.ShowGroupPanel = False
        Me.dgvInvoices.OptionsView.ShowViewCaption = True
        Me.dgvInvoices.ViewCaption = "Invoices"
        '
        'colAriMaId
        '
        Me.colAriMaId.Caption = "Invoice Number"
        Me.colAriMaId.FieldName = "AriMaId"
        Me.colAriMaId.Name = "colAriMaId"
        Me.colAriMaId.OptionsColumn.AllowEdit = False
        Me.colAriMaId.Visible = True
        Me.colAriMaId.VisibleIndex = 0
        Me.colAriMaId.Width = 122
        '
        'colAriMaDate
        '
        Me.colAriMaDate.Caption = "Invoice Date"
        Me.colAriMaDate.FieldName = "AriMaDate"
        Me.colAriMaDate.Name = "colAriMaDate"
        Me.colAriMaDate.Visible = True
        Me.colAriMaDate.VisibleIndex = 3
        Me.colAriMaDate.Width = 93
        '
        'colAriMaStatus
        '
        Me.colAriMaStatus.Caption = "Invoice Status"
        Me.colAriMaStatus.FieldName = "AriMaStatus"
        Me.colAriMaStatus.Name = "colAriMaStatus"
        Me.colAriMaStatus.OptionsColumn.AllowEdit = False
        Me.colAriMaStatus.Visible = True
        Me.colAriMaStatus.VisibleIndex = 8
        Me.colAriMaStatus.Width = 130
        '
        'colAriMaSubTo
        '
        Me.colAriMaSubTo.Caption = "Submitted To"
        Me.colAriMaSubTo.FieldName = "AriMaSubTo"
        Me.colAriMaSubTo.Name = "colAriMaSubTo"
        Me.colAriMaSubTo.Visible = True
        Me.colAriMaSubTo.VisibleIndex = 9
        Me.colAriMaSubTo.Width = 178
        '
        'colAriMaDesc
        '
        Me.colAriMaDesc.Caption = "Description"
        Me.colAriMaDesc.FieldName = "AriMaDesc"
        Me.colAriMaDesc.Name = "colAriMaDesc"
        Me.colAriMaDesc.Visible = True
        Me.colAriMaDesc.VisibleIndex = 10
        Me.colAriMaDesc.Width = 296
        '
        'colAriMaNotes
        '
        Me.colAriMaNotes.Caption = "Notes"
        Me.colAriMaNotes.FieldName = "AriMaNotes"
        Me.colAriMaNotes.Name = "colAriMaNotes"
        Me.colAriMaNotes.Visible = True
        Me.colAriMaNotes.VisibleIndex = 20
        Me.colAriMaNotes.Width = 618
        '
        'colAriMaNu
        '
        Me.colAriMaNu.Caption = "Invoice Code"
        Me.colAriMaNu.FieldName = "AriMaNu"
        Me.colAriMaNu.Name = "colAriMaNu"
        '
        'colAriMaPayPeriod
        '
        Me.colAriMaPayPeriod.Caption = "Pay Period"
        Me.colAriMaPayPeriod.FieldName = "AriMaPayPeriod"
        Me.colAriMaPayPeriod.Name = "colAriMaPayPeriod"
        Me.colAriMaPayPeriod.Visible = True
        Me.colAriMaPayPeriod.VisibleIndex = 4
        Me.colAriMaPayPeriod.Width = 88
        '
        'colAriMaDateThru
        '
        Me.colAriMaDateThru.Caption = "Date Through"
        Me.colAriMaDateThru.FieldName = "AriMaDateThru"
        Me.colAriMaDateThru.Name = "colAriMaDateThru"
        Me.colAriMaDateThru.Visible = True
        Me.colAriMaDateThru.VisibleIndex = 6
        Me.colAriMaDateThru.Width = 98
        '
        'colAriMaSubBy
        '
        Me.colAriMaSubBy.Caption = "Submitted By"
        Me.colAriMaSubBy.FieldName = "AriMaSubBy"
        Me.colAriMaSubBy.Name = "colAriMaSubBy"
        Me.colAriMaSubBy.OptionsColumn.ReadOnly = True
        Me.colAriMaSubBy.Visible = True
        Me.colAriMaSubBy.VisibleIndex = 19
        Me.colAriMaSubBy.Width = 158
        '
        'colAriMaTot
        '
        Me.colAriMaTot.Caption = "Cur Billing Total"
        Me.colAriMaTot.DisplayFormat.FormatString = "c2"
        Me.colAriMaTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaTot.FieldName = "AriMaTot"
        Me.colAriMaTot.Name = "colAriMaTot"
        Me.colAriMaTot.OptionsColumn.AllowEdit = False
        Me.colAriMaTot.Visible = True
        Me.colAriMaTot.VisibleIndex = 13
        Me.colAriMaTot.Width = 120
        '
        'colAriMaTotStoredMat
        '
        Me.colAriMaTotStoredMat.Caption = "Stored Materials"
        Me.colAriMaTotStoredMat.DisplayFormat.FormatString = "c2"
        Me.colAriMaTotStoredMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaTotStoredMat.FieldName = "AriMaTotStoredMat"
        Me.colAriMaTotStoredMat.Name = "colAriMaTotStoredMat"
        Me.colAriMaTotStoredMat.Visible = True
        Me.colAriMaTotStoredMat.VisibleIndex = 16
        Me.colAriMaTotStoredMat.Width = 121
        '
        'colAriMaRetPer
        '
        Me.colAriMaRetPer.Caption = "Retention Percentage"
        Me.colAriMaRetPer.FieldName = "AriMaRetPer"
        Me.colAriMaRetPer.Name = "colAriMaRetPer"
        Me.colAriMaRetPer.Visible = True
        Me.colAriMaRetPer.VisibleIndex = 14
        Me.colAriMaRetPer.Width = 133
        '
        'colAriMaRetTot
        '
        Me.colAriMaRetTot.Caption = "Retentention Total"
        Me.colAriMaRetTot.DisplayFormat.FormatString = "c2"
        Me.colAriMaRetTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaRetTot.FieldName = "AriMaRetTot"
        Me.colAriMaRetTot.Name = "colAriMaRetTot"
        Me.colAriMaRetTot.OptionsColumn.AllowEdit = False
        Me.colAriMaRetTot.Visible = True
        Me.colAriMaRetTot.VisibleIndex = 15
        Me.colAriMaRetTot.Width = 126
        '
        'colAriMaPrjRem
        '
        Me.colAriMaPrjRem.Caption = "Amount Remaining"
        Me.colAriMaPrjRem.DisplayFormat.FormatString = "c2"
        Me.colAriMaPrjRem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaPrjRem.FieldName = "AriMaPrjRem"
        Me.colAriMaPrjRem.Name = "colAriMaPrjRem"
        Me.colAriMaPrjRem.Visible = True
        Me.colAriMaPrjRem.VisibleIndex = 18
        Me.colAriMaPrjRem.Width = 126
        '
        'colAriMaInvTot
        '
        Me.colAriMaInvTot.Caption = "Invoice Amount"
        Me.colAriMaInvTot.DisplayFormat.FormatString = "c2"
        Me.colAriMaInvTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaInvTot.FieldName = "AriMaInvTot"
        Me.colAriMaInvTot.Name = "colAriMaInvTot"
        Me.colAriMaInvTot.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AriMaInvTot", "{0:c2}")})
        Me.colAriMaInvTot.Visible = True
        Me.colAriMaInvTot.VisibleIndex = 2
        Me.colAriMaInvTot.Width = 131
        '
        'colAriMaPrjContract
        '
        Me.colAriMaPrjContract.Caption = "Contract Total"
        Me.colAriMaPrjContract.DisplayFormat.FormatString = "c2"
        Me.colAriMaPrjContract.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaPrjContract.FieldName = "AriMaPrjContract"
        Me.colAriMaPrjContract.Name = "colAriMaPrjContract"
        Me.colAriMaPrjContract.Visible = True
        Me.colAriMaPrjContract.VisibleIndex = 11
        Me.colAriMaPrjContract.Width = 125
        '
        'colAriMaRetTotStoredMat
        '
        Me.colAriMaRetTotStoredMat.Caption = "Stored Materials Retention"
        Me.colAriMaRetTotStoredMat.FieldName = "AriMaRetTotStoredMat"
        Me.colAriMaRetTotStoredMat.Name = "colAriMaRetTotStoredMat"
        Me.colAriMaRetTotStoredMat.Visible = True
        Me.colAriMaRetTotStoredMat.VisibleIndex = 17
        Me.colAriMaRetTotStoredMat.Width = 163
        '
        'colAriMaPrjTot
        '
        Me.colAriMaPrjTot.Caption = "Prj Billed Total"
        Me.colAriMaPrjTot.DisplayFormat.FormatString = "c2"
        Me.colAriMaPrjTot.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAriMaPrjTot.FieldName = "AriMaPrjTot"
        Me.colAriMaPrjTot.Name = "colAriMaPrjTot"
        Me.colAriMaPrjTot.Visible = True
        Me.colAriMaPrjTot.VisibleIndex = 12
        Me.colAriMaPrjTot.Width = 118
        '
        'colAriMaDateBegin
        '
        Me.colAriMaDateBegin.Caption = "Date From"
        Me.colAriMaDateBegin.FieldName = "AriMaDateBegin"
        Me.colAriMaDateBegin.Name = "colAriMaDateBegin"
        Me.colAriMaDateBegin.Visible = True
        Me.colAriMaDateBegin.VisibleIndex = 5
        Me.colAriMaDateBegin.Width = 98
        '
        'colAriMaDatePaid
        '
        Me.colAriMaDatePaid.Caption = "Date Paid"
        Me.colAriMaDatePaid.FieldName = "AriMaDatePaid"
        Me.colAriMaDatePaid.Name = "colAriMaDatePaid"
        Me.colAriMaDatePaid.Visible = True
        Me.colAriMaDatePaid.VisibleIndex = 7
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.Visible = True
        Me.colPrjMaId.VisibleIndex = 1
        Me.colPrjMaId.Width = 230
        '
        'xucInvoices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcInvoices)
        Me.Controls.Add(Me.nbcInvoices)
        Me.Controls.Add(Me.ribInvoices)
        Me.Name = "xucInvoices"
        Me.Size = New System.Drawing.Size(1150, 597)
        CType(Me.nbcInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents nbcInvoices As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents ribInvoices As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgInvoices As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrInvoices As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grcInvoices As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvInvoices As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAriMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaRetPer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaRetTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaPayPeriod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaDateThru As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaSubBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaSubTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNewInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAriMaDateBegin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOpenInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAriMaTotStoredMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaPrjRem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaInvTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaPrjContract As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaRetTotStoredMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaPrjTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAriMaDatePaid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnReject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem

End Class
