<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucQuoteRequest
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.dgvQuoteTrade = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grcQuoteRequest = New DevExpress.XtraGrid.GridControl()
        Me.dgvQuoteRequest = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colQuoteRequestId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChangeOrderId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWorkOrderId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequestDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequestTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModified = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModifiedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOpenRfq = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddTrades = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.dgvQuoteTrade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcQuoteRequest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvQuoteRequest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvQuoteTrade
        '
        Me.dgvQuoteTrade.GridControl = Me.grcQuoteRequest
        Me.dgvQuoteTrade.Name = "dgvQuoteTrade"
        '
        'grcQuoteRequest
        '
        Me.grcQuoteRequest.DataMember = "quote_request"
        Me.grcQuoteRequest.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.dgvQuoteTrade
        GridLevelNode1.RelationName = "quoterequest_quotetrade"
        Me.grcQuoteRequest.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcQuoteRequest.Location = New System.Drawing.Point(0, 208)
        Me.grcQuoteRequest.MainView = Me.dgvQuoteRequest
        Me.grcQuoteRequest.MenuManager = Me.RibbonControl
        Me.grcQuoteRequest.Name = "grcQuoteRequest"
        Me.grcQuoteRequest.Size = New System.Drawing.Size(1507, 656)
        Me.grcQuoteRequest.TabIndex = 3
        Me.grcQuoteRequest.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvQuoteRequest, Me.dgvQuoteTrade})
        '
        'dgvQuoteRequest
        '
        Me.dgvQuoteRequest.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colQuoteRequestId, Me.colProjectId, Me.colChangeOrderId, Me.colWorkOrderId, Me.colDescription, Me.colNote, Me.colRequestDate, Me.colDueDate, Me.colRequestTypeId, Me.colCreated, Me.colCreatedBy, Me.colModified, Me.colModifiedBy})
        Me.dgvQuoteRequest.GridControl = Me.grcQuoteRequest
        Me.dgvQuoteRequest.Name = "dgvQuoteRequest"
        Me.dgvQuoteRequest.OptionsView.ColumnAutoWidth = False
        '
        'colQuoteRequestId
        '
        Me.colQuoteRequestId.FieldName = "QuoteRequestId"
        Me.colQuoteRequestId.Name = "colQuoteRequestId"
        Me.colQuoteRequestId.Visible = True
        Me.colQuoteRequestId.VisibleIndex = 0
        '
        'colProjectId
        '
        Me.colProjectId.FieldName = "ProjectId"
        Me.colProjectId.Name = "colProjectId"
        Me.colProjectId.Visible = True
        Me.colProjectId.VisibleIndex = 1
        '
        'colChangeOrderId
        '
        Me.colChangeOrderId.FieldName = "ChangeOrderId"
        Me.colChangeOrderId.Name = "colChangeOrderId"
        Me.colChangeOrderId.Visible = True
        Me.colChangeOrderId.VisibleIndex = 2
        '
        'colWorkOrderId
        '
        Me.colWorkOrderId.FieldName = "WorkOrderId"
        Me.colWorkOrderId.Name = "colWorkOrderId"
        Me.colWorkOrderId.Visible = True
        Me.colWorkOrderId.VisibleIndex = 3
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 4
        '
        'colNote
        '
        Me.colNote.FieldName = "Note"
        Me.colNote.Name = "colNote"
        Me.colNote.Visible = True
        Me.colNote.VisibleIndex = 5
        '
        'colRequestDate
        '
        Me.colRequestDate.FieldName = "RequestDate"
        Me.colRequestDate.Name = "colRequestDate"
        Me.colRequestDate.Visible = True
        Me.colRequestDate.VisibleIndex = 6
        '
        'colDueDate
        '
        Me.colDueDate.FieldName = "DueDate"
        Me.colDueDate.Name = "colDueDate"
        Me.colDueDate.Visible = True
        Me.colDueDate.VisibleIndex = 7
        '
        'colRequestTypeId
        '
        Me.colRequestTypeId.FieldName = "RequestTypeId"
        Me.colRequestTypeId.Name = "colRequestTypeId"
        Me.colRequestTypeId.Visible = True
        Me.colRequestTypeId.VisibleIndex = 8
        '
        'colCreated
        '
        Me.colCreated.FieldName = "Created"
        Me.colCreated.Name = "colCreated"
        Me.colCreated.Visible = True
        Me.colCreated.VisibleIndex = 9
        '
        'colCreatedBy
        '
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Name = "colCreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedBy.VisibleIndex = 10
        '
        'colModified
        '
        Me.colModified.FieldName = "Modified"
        Me.colModified.Name = "colModified"
        Me.colModified.Visible = True
        Me.colModified.VisibleIndex = 11
        '
        'colModifiedBy
        '
        Me.colModifiedBy.FieldName = "ModifiedBy"
        Me.colModifiedBy.Name = "colModifiedBy"
        Me.colModifiedBy.Visible = True
        Me.colModifiedBy.VisibleIndex = 12
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnOpenRfq, Me.btnAddTrades})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(1507, 208)
        '
        'btnOpenRfq
        '
        Me.btnOpenRfq.Caption = "Open RFQ"
        Me.btnOpenRfq.Id = 1
        Me.btnOpenRfq.ImageOptions.SvgImage = Global.Prirolio.My.Resources.Resources.open3
        Me.btnOpenRfq.Name = "btnOpenRfq"
        '
        'btnAddTrades
        '
        Me.btnAddTrades.Caption = "Add Trades"
        Me.btnAddTrades.Id = 2
        Me.btnAddTrades.ImageOptions.SvgImage = Global.Prirolio.My.Resources.Resources.shopping_delivery1
        Me.btnAddTrades.Name = "btnAddTrades"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Quotes"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnOpenRfq)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnAddTrades)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Quote Requests"
        '
        'xucQuoteRequest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcQuoteRequest)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "xucQuoteRequest"
        Me.Size = New System.Drawing.Size(1507, 864)
        CType(Me.dgvQuoteTrade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcQuoteRequest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvQuoteRequest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnOpenRfq As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddTrades As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grcQuoteRequest As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvQuoteTrade As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvQuoteRequest As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colQuoteRequestId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChangeOrderId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWorkOrderId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequestDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequestTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModified As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModifiedBy As DevExpress.XtraGrid.Columns.GridColumn

End Class
