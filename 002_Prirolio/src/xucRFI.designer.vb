<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucRFI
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucRFI))
        Me.grcPrjRfi = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjRfi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrjMaId_Rfi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaCorId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colRfimaFile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaResponse = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaResponseBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaResponseDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaSentBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaSentDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaSentTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaSj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRfimaStId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Rfi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Rfi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Rfi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Rfi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ribPrjRfi = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnPrjRFiPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrjRfiSend = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrjRfiEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddNewContact = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNewRFI = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgRFI = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrOperations = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrRfiReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrTools = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.nbcStatus = New DevExpress.XtraNavBar.NavBarControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.memRfiDesc = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.memRfiResponse = New DevExpress.XtraEditors.MemoEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.grcPrjRfi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjRfi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribPrjRfi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memRfiDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memRfiResponse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grcPrjRfi
        '
        Me.grcPrjRfi.DataMember = "rfimaster"
        Me.grcPrjRfi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjRfi.Location = New System.Drawing.Point(152, 157)
        Me.grcPrjRfi.MainView = Me.dgvPrjRfi
        Me.grcPrjRfi.Name = "grcPrjRfi"
        Me.grcPrjRfi.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit1})
        Me.grcPrjRfi.Size = New System.Drawing.Size(641, 643)
        Me.grcPrjRfi.TabIndex = 1
        Me.grcPrjRfi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjRfi})
        '
        'dgvPrjRfi
        '
        Me.dgvPrjRfi.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjMaId_Rfi, Me.colRfimaCorId, Me.colRfimaDe, Me.colRfimaFile, Me.colRfimaId, Me.colRfimaNotes, Me.colRfimaNu, Me.colRfimaRef, Me.colRfimaResponse, Me.colRfimaResponseBy, Me.colRfimaResponseDa, Me.colRfimaSentBy, Me.colRfimaSentDa, Me.colRfimaSentTo, Me.colRfimaSj, Me.colRfimaStId, Me.colAlvariaCrBy_Rfi, Me.colAlvariaCrByDa_Rfi, Me.colAlvariaMoBy_Rfi, Me.colAlvariaMoByDa_Rfi})
        Me.dgvPrjRfi.GridControl = Me.grcPrjRfi
        Me.dgvPrjRfi.Name = "dgvPrjRfi"
        Me.dgvPrjRfi.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.True
        Me.dgvPrjRfi.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.True
        Me.dgvPrjRfi.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjRfi.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPrjRfi.OptionsView.ShowDetailButtons = False
        Me.dgvPrjRfi.OptionsView.ShowGroupPanel = False
        Me.dgvPrjRfi.OptionsView.ShowViewCaption = True
        Me.dgvPrjRfi.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRfimaNu, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvPrjRfi.ViewCaption = "Requests for Information"
        '
        'colPrjMaId_Rfi
        '
        Me.colPrjMaId_Rfi.Caption = "Project"
        Me.colPrjMaId_Rfi.FieldName = "PrjMaId"
        Me.colPrjMaId_Rfi.Name = "colPrjMaId_Rfi"
        Me.colPrjMaId_Rfi.OptionsColumn.ReadOnly = True
        Me.colPrjMaId_Rfi.Width = 252
        '
        'colRfimaCorId
        '
        Me.colRfimaCorId.Caption = "Work Order"
        Me.colRfimaCorId.FieldName = "RfimaCorId"
        Me.colRfimaCorId.Name = "colRfimaCorId"
        '
        'colRfimaDe
        '
        Me.colRfimaDe.Caption = "Description"
        Me.colRfimaDe.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colRfimaDe.FieldName = "RfimaDe"
        Me.colRfimaDe.Name = "colRfimaDe"
        Me.colRfimaDe.Width = 222
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'colRfimaFile
        '
        Me.colRfimaFile.Caption = "File"
        Me.colRfimaFile.FieldName = "RfimaFile"
        Me.colRfimaFile.Name = "colRfimaFile"
        '
        'colRfimaId
        '
        Me.colRfimaId.Caption = "RFI Id"
        Me.colRfimaId.FieldName = "RfimaId"
        Me.colRfimaId.Name = "colRfimaId"
        '
        'colRfimaNotes
        '
        Me.colRfimaNotes.Caption = "Notes"
        Me.colRfimaNotes.FieldName = "RfimaNotes"
        Me.colRfimaNotes.Name = "colRfimaNotes"
        Me.colRfimaNotes.Visible = True
        Me.colRfimaNotes.VisibleIndex = 9
        Me.colRfimaNotes.Width = 275
        '
        'colRfimaNu
        '
        Me.colRfimaNu.Caption = "Number"
        Me.colRfimaNu.FieldName = "RfimaNu"
        Me.colRfimaNu.Name = "colRfimaNu"
        Me.colRfimaNu.Visible = True
        Me.colRfimaNu.VisibleIndex = 0
        Me.colRfimaNu.Width = 98
        '
        'colRfimaRef
        '
        Me.colRfimaRef.Caption = "Reference"
        Me.colRfimaRef.FieldName = "RfimaRef"
        Me.colRfimaRef.Name = "colRfimaRef"
        Me.colRfimaRef.Visible = True
        Me.colRfimaRef.VisibleIndex = 3
        Me.colRfimaRef.Width = 290
        '
        'colRfimaResponse
        '
        Me.colRfimaResponse.Caption = "Response"
        Me.colRfimaResponse.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colRfimaResponse.FieldName = "RfimaResponse"
        Me.colRfimaResponse.Name = "colRfimaResponse"
        Me.colRfimaResponse.Width = 136
        '
        'colRfimaResponseBy
        '
        Me.colRfimaResponseBy.Caption = "Response By"
        Me.colRfimaResponseBy.FieldName = "RfimaResponseBy"
        Me.colRfimaResponseBy.Name = "colRfimaResponseBy"
        Me.colRfimaResponseBy.Visible = True
        Me.colRfimaResponseBy.VisibleIndex = 7
        Me.colRfimaResponseBy.Width = 175
        '
        'colRfimaResponseDa
        '
        Me.colRfimaResponseDa.Caption = "Response Date"
        Me.colRfimaResponseDa.FieldName = "RfimaResponseDa"
        Me.colRfimaResponseDa.Name = "colRfimaResponseDa"
        Me.colRfimaResponseDa.Visible = True
        Me.colRfimaResponseDa.VisibleIndex = 8
        Me.colRfimaResponseDa.Width = 98
        '
        'colRfimaSentBy
        '
        Me.colRfimaSentBy.Caption = "Sent By"
        Me.colRfimaSentBy.FieldName = "RfimaSentBy"
        Me.colRfimaSentBy.Name = "colRfimaSentBy"
        Me.colRfimaSentBy.Visible = True
        Me.colRfimaSentBy.VisibleIndex = 5
        Me.colRfimaSentBy.Width = 149
        '
        'colRfimaSentDa
        '
        Me.colRfimaSentDa.Caption = "Sent Date"
        Me.colRfimaSentDa.FieldName = "RfimaSentDa"
        Me.colRfimaSentDa.Name = "colRfimaSentDa"
        Me.colRfimaSentDa.Visible = True
        Me.colRfimaSentDa.VisibleIndex = 4
        Me.colRfimaSentDa.Width = 85
        '
        'colRfimaSentTo
        '
        Me.colRfimaSentTo.Caption = "Sent To"
        Me.colRfimaSentTo.FieldName = "RfimaSentTo"
        Me.colRfimaSentTo.Name = "colRfimaSentTo"
        Me.colRfimaSentTo.Visible = True
        Me.colRfimaSentTo.VisibleIndex = 6
        Me.colRfimaSentTo.Width = 160
        '
        'colRfimaSj
        '
        Me.colRfimaSj.Caption = "Subject"
        Me.colRfimaSj.FieldName = "RfimaSj"
        Me.colRfimaSj.Name = "colRfimaSj"
        Me.colRfimaSj.Visible = True
        Me.colRfimaSj.VisibleIndex = 1
        Me.colRfimaSj.Width = 422
        '
        'colRfimaStId
        '
        Me.colRfimaStId.Caption = "Status"
        Me.colRfimaStId.FieldName = "RfimaStId"
        Me.colRfimaStId.Name = "colRfimaStId"
        Me.colRfimaStId.Visible = True
        Me.colRfimaStId.VisibleIndex = 2
        '
        'colAlvariaCrBy_Rfi
        '
        Me.colAlvariaCrBy_Rfi.Caption = "Created By"
        Me.colAlvariaCrBy_Rfi.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Rfi.Name = "colAlvariaCrBy_Rfi"
        '
        'colAlvariaCrByDa_Rfi
        '
        Me.colAlvariaCrByDa_Rfi.Caption = "Created"
        Me.colAlvariaCrByDa_Rfi.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Rfi.Name = "colAlvariaCrByDa_Rfi"
        '
        'colAlvariaMoBy_Rfi
        '
        Me.colAlvariaMoBy_Rfi.Caption = "Modified By"
        Me.colAlvariaMoBy_Rfi.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Rfi.Name = "colAlvariaMoBy_Rfi"
        '
        'colAlvariaMoByDa_Rfi
        '
        Me.colAlvariaMoByDa_Rfi.Caption = "Modified"
        Me.colAlvariaMoByDa_Rfi.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Rfi.Name = "colAlvariaMoByDa_Rfi"
        '
        'ribPrjRfi
        '
        Me.ribPrjRfi.ExpandCollapseItem.Id = 0
        Me.ribPrjRfi.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribPrjRfi.ExpandCollapseItem, Me.btnPrjRFiPreview, Me.btnPrjRfiSend, Me.btnPrjRfiEdit, Me.btnAddNewContact, Me.btnNewRFI})
        Me.ribPrjRfi.Location = New System.Drawing.Point(0, 0)
        Me.ribPrjRfi.MaxItemId = 6
        Me.ribPrjRfi.Name = "ribPrjRfi"
        Me.ribPrjRfi.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgRFI})
        Me.ribPrjRfi.Size = New System.Drawing.Size(1243, 157)
        '
        'btnPrjRFiPreview
        '
        Me.btnPrjRFiPreview.Caption = "Preview"
        Me.btnPrjRFiPreview.Id = 1
        Me.btnPrjRFiPreview.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjRFiPreview.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrjRFiPreview.Name = "btnPrjRFiPreview"
        '
        'btnPrjRfiSend
        '
        Me.btnPrjRfiSend.Caption = "Send"
        Me.btnPrjRfiSend.Id = 2
        Me.btnPrjRfiSend.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjRfiSend.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrjRfiSend.Name = "btnPrjRfiSend"
        '
        'btnPrjRfiEdit
        '
        Me.btnPrjRfiEdit.Caption = "Edit Desc Response"
        Me.btnPrjRfiEdit.Id = 3
        Me.btnPrjRfiEdit.ImageOptions.SvgImage = CType(resources.GetObject("btnPrjRfiEdit.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrjRfiEdit.Name = "btnPrjRfiEdit"
        '
        'btnAddNewContact
        '
        Me.btnAddNewContact.Caption = "Add New Contact"
        Me.btnAddNewContact.Id = 4
        Me.btnAddNewContact.ImageOptions.SvgImage = CType(resources.GetObject("btnAddNewContact.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddNewContact.Name = "btnAddNewContact"
        '
        'btnNewRFI
        '
        Me.btnNewRFI.Caption = "New RFI"
        Me.btnNewRFI.Id = 5
        Me.btnNewRFI.ImageOptions.SvgImage = CType(resources.GetObject("btnNewRFI.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewRFI.Name = "btnNewRFI"
        '
        'rpgRFI
        '
        Me.rpgRFI.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrOperations, Me.pgrRfiReports, Me.pgrTools})
        Me.rpgRFI.MergeOrder = 0
        Me.rpgRFI.Name = "rpgRFI"
        Me.rpgRFI.Text = "Home"
        '
        'pgrOperations
        '
        Me.pgrOperations.ItemLinks.Add(Me.btnNewRFI)
        Me.pgrOperations.MergeOrder = 0
        Me.pgrOperations.Name = "pgrOperations"
        Me.pgrOperations.Text = "RFI"
        '
        'pgrRfiReports
        '
        Me.pgrRfiReports.ItemLinks.Add(Me.btnPrjRFiPreview)
        Me.pgrRfiReports.ItemLinks.Add(Me.btnPrjRfiSend)
        Me.pgrRfiReports.ItemLinks.Add(Me.btnPrjRfiEdit)
        Me.pgrRfiReports.MergeOrder = 0
        Me.pgrRfiReports.Name = "pgrRfiReports"
        Me.pgrRfiReports.Text = "Reports"
        '
        'pgrTools
        '
        Me.pgrTools.ItemLinks.Add(Me.btnAddNewContact)
        Me.pgrTools.MergeOrder = 0
        Me.pgrTools.Name = "pgrTools"
        Me.pgrTools.Text = "Tools"
        '
        'nbcStatus
        '
        Me.nbcStatus.Dock = System.Windows.Forms.DockStyle.Left
        Me.nbcStatus.Location = New System.Drawing.Point(0, 157)
        Me.nbcStatus.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.nbcStatus.Name = "nbcStatus"
        Me.nbcStatus.OptionsNavPane.ExpandedWidth = 152
        Me.nbcStatus.OptionsNavPane.ShowExpandButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowPanel = False
        Me.nbcStatus.OptionsNavPane.ShowSplitter = False
        Me.nbcStatus.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nbcStatus.Size = New System.Drawing.Size(152, 643)
        Me.nbcStatus.StoreDefaultPaintStyleName = True
        Me.nbcStatus.TabIndex = 6
        Me.nbcStatus.Text = "NavBarControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(446, 42)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "RFI Description"
        '
        'memRfiDesc
        '
        Me.memRfiDesc.Dock = System.Windows.Forms.DockStyle.Top
        Me.memRfiDesc.Location = New System.Drawing.Point(2, 44)
        Me.memRfiDesc.Name = "memRfiDesc"
        Me.memRfiDesc.Properties.ReadOnly = True
        Me.memRfiDesc.Size = New System.Drawing.Size(446, 149)
        Me.memRfiDesc.TabIndex = 12
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 193)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(446, 45)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "RFI Response"
        '
        'memRfiResponse
        '
        Me.memRfiResponse.Dock = System.Windows.Forms.DockStyle.Top
        Me.memRfiResponse.Location = New System.Drawing.Point(2, 238)
        Me.memRfiResponse.Name = "memRfiResponse"
        Me.memRfiResponse.Properties.ReadOnly = True
        Me.memRfiResponse.Size = New System.Drawing.Size(446, 411)
        Me.memRfiResponse.TabIndex = 11
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.memRfiResponse)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.memRfiDesc)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl1.Location = New System.Drawing.Point(793, 157)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(450, 643)
        Me.PanelControl1.TabIndex = 18
        '
        'xucRFI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcPrjRfi)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.nbcStatus)
        Me.Controls.Add(Me.ribPrjRfi)
        Me.Name = "xucRFI"
        Me.Size = New System.Drawing.Size(1243, 800)
        CType(Me.grcPrjRfi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjRfi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribPrjRfi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memRfiDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memRfiResponse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grcPrjRfi As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjRfi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjMaId_Rfi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaCorId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colRfimaFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaRef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaResponse As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaResponseBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaResponseDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaSentBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaSentDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaSentTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaSj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRfimaStId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Rfi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Rfi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Rfi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Rfi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ribPrjRfi As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgRFI As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrRfiReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPrjRFiPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjRfiSend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjRfiEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents nbcStatus As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memRfiDesc As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memRfiResponse As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnAddNewContact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrTools As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnNewRFI As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrOperations As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl

End Class
