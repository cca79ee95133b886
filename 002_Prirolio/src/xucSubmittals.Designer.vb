<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucSubmittals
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucSubmittals))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSend = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSubLog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUpload = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNewSubmittal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddNewContact = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrSubmittals = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrTools = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.nbcStatus = New DevExpress.XtraNavBar.NavBarControl()
        Me.grcPrjSubmittals = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjSubmittals = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIssMaNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Subm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Subm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Subm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Subm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Subm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaAppBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaDaRet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaDaSch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaDaSen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaNar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colSubMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaReqBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaRs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaSpec = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaVe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubStId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubMaFile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.popSubmittals = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjSubmittals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjSubmittals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popSubmittals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnPreview, Me.btnSend, Me.btnSubLog, Me.btnUpload, Me.btnNewSubmittal, Me.btnAddNewContact, Me.btnDelete})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 8
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl.Size = New System.Drawing.Size(1414, 133)
        Me.RibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnPreview
        '
        Me.btnPreview.Caption = "Preview"
        Me.btnPreview.Id = 1
        Me.btnPreview.ImageOptions.SvgImage = CType(resources.GetObject("btnPreview.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPreview.Name = "btnPreview"
        '
        'btnSend
        '
        Me.btnSend.Caption = "Send"
        Me.btnSend.Id = 2
        Me.btnSend.ImageOptions.SvgImage = CType(resources.GetObject("btnSend.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSend.Name = "btnSend"
        '
        'btnSubLog
        '
        Me.btnSubLog.Caption = "Log"
        Me.btnSubLog.Id = 3
        Me.btnSubLog.ImageOptions.SvgImage = CType(resources.GetObject("btnSubLog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSubLog.Name = "btnSubLog"
        '
        'btnUpload
        '
        Me.btnUpload.Caption = "Upload File"
        Me.btnUpload.Id = 4
        Me.btnUpload.ImageOptions.SvgImage = CType(resources.GetObject("btnUpload.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnUpload.Name = "btnUpload"
        '
        'btnNewSubmittal
        '
        Me.btnNewSubmittal.Caption = "New Submittal"
        Me.btnNewSubmittal.Id = 5
        Me.btnNewSubmittal.ImageOptions.SvgImage = CType(resources.GetObject("btnNewSubmittal.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewSubmittal.Name = "btnNewSubmittal"
        '
        'btnAddNewContact
        '
        Me.btnAddNewContact.Caption = "Add New Contact"
        Me.btnAddNewContact.Id = 6
        Me.btnAddNewContact.ImageOptions.SvgImage = CType(resources.GetObject("btnAddNewContact.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddNewContact.Name = "btnAddNewContact"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 7
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrSubmittals, Me.pgrTools})
        Me.RibbonPage1.MergeOrder = 0
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'pgrSubmittals
        '
        Me.pgrSubmittals.ItemLinks.Add(Me.btnNewSubmittal)
        Me.pgrSubmittals.ItemLinks.Add(Me.btnPreview)
        Me.pgrSubmittals.ItemLinks.Add(Me.btnSend)
        Me.pgrSubmittals.ItemLinks.Add(Me.btnSubLog)
        Me.pgrSubmittals.ItemLinks.Add(Me.btnUpload)
        Me.pgrSubmittals.ItemLinks.Add(Me.btnDelete)
        Me.pgrSubmittals.MergeOrder = 0
        Me.pgrSubmittals.Name = "pgrSubmittals"
        Me.pgrSubmittals.Text = "Submittals"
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
        Me.nbcStatus.Location = New System.Drawing.Point(0, 133)
        Me.nbcStatus.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.nbcStatus.Name = "nbcStatus"
        Me.nbcStatus.OptionsNavPane.ExpandedWidth = 152
        Me.nbcStatus.OptionsNavPane.ShowExpandButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowButton = False
        Me.nbcStatus.OptionsNavPane.ShowOverflowPanel = False
        Me.nbcStatus.OptionsNavPane.ShowSplitter = False
        Me.nbcStatus.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.NavigationPane
        Me.nbcStatus.Size = New System.Drawing.Size(152, 559)
        Me.nbcStatus.StoreDefaultPaintStyleName = True
        Me.nbcStatus.TabIndex = 7
        Me.nbcStatus.Text = "NavBarControl1"
        '
        'grcPrjSubmittals
        '
        Me.grcPrjSubmittals.DataMember = "subma"
        Me.grcPrjSubmittals.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcPrjSubmittals.Location = New System.Drawing.Point(152, 133)
        Me.grcPrjSubmittals.MainView = Me.dgvPrjSubmittals
        Me.grcPrjSubmittals.Name = "grcPrjSubmittals"
        Me.grcPrjSubmittals.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit2})
        Me.grcPrjSubmittals.Size = New System.Drawing.Size(1262, 559)
        Me.grcPrjSubmittals.TabIndex = 8
        Me.grcPrjSubmittals.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjSubmittals})
        '
        'dgvPrjSubmittals
        '
        Me.dgvPrjSubmittals.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIssMaNu, Me.colPrjMaId_Subm, Me.colAlvariaCrBy_Subm, Me.colAlvariaCrByDa_Subm, Me.colAlvariaMoBy_Subm, Me.colAlvariaMoByDa_Subm, Me.colSubMaAppBy, Me.colSubMaBy, Me.colSubMaDaRet, Me.colSubMaDaSch, Me.colSubMaDaSen, Me.colSubMaDe, Me.colSubMaId, Me.colSubMaNar, Me.colSubMaNo, Me.colSubMaNu, Me.colSubMaReqBy, Me.colSubMaRs, Me.colSubMaSpec, Me.colSubMaTo, Me.colSubMaVe, Me.colSubStId, Me.colSubMaFile})
        Me.dgvPrjSubmittals.GridControl = Me.grcPrjSubmittals
        Me.dgvPrjSubmittals.Name = "dgvPrjSubmittals"
        Me.dgvPrjSubmittals.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPrjSubmittals.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPrjSubmittals.OptionsSelection.MultiSelect = True
        Me.dgvPrjSubmittals.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjSubmittals.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPrjSubmittals.OptionsView.ShowDetailButtons = False
        Me.dgvPrjSubmittals.OptionsView.ShowGroupPanel = False
        Me.dgvPrjSubmittals.OptionsView.ShowViewCaption = True
        Me.dgvPrjSubmittals.ViewCaption = "Submittals"
        '
        'colIssMaNu
        '
        Me.colIssMaNu.Caption = "Task"
        Me.colIssMaNu.FieldName = "IssMaNu"
        Me.colIssMaNu.Name = "colIssMaNu"
        '
        'colPrjMaId_Subm
        '
        Me.colPrjMaId_Subm.Caption = "Project"
        Me.colPrjMaId_Subm.FieldName = "PrjMaId"
        Me.colPrjMaId_Subm.Name = "colPrjMaId_Subm"
        Me.colPrjMaId_Subm.OptionsColumn.ReadOnly = True
        Me.colPrjMaId_Subm.Width = 259
        '
        'colAlvariaCrBy_Subm
        '
        Me.colAlvariaCrBy_Subm.Caption = "Created By"
        Me.colAlvariaCrBy_Subm.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Subm.Name = "colAlvariaCrBy_Subm"
        '
        'colAlvariaCrByDa_Subm
        '
        Me.colAlvariaCrByDa_Subm.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Subm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Subm.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Subm.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Subm.Caption = "Created"
        Me.colAlvariaCrByDa_Subm.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Subm.Name = "colAlvariaCrByDa_Subm"
        '
        'colAlvariaMoBy_Subm
        '
        Me.colAlvariaMoBy_Subm.Caption = "Modified By"
        Me.colAlvariaMoBy_Subm.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Subm.Name = "colAlvariaMoBy_Subm"
        '
        'colAlvariaMoByDa_Subm
        '
        Me.colAlvariaMoByDa_Subm.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Subm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoByDa_Subm.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Subm.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoByDa_Subm.Caption = "Modified"
        Me.colAlvariaMoByDa_Subm.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Subm.Name = "colAlvariaMoByDa_Subm"
        '
        'colSubMaAppBy
        '
        Me.colSubMaAppBy.Caption = "Approved By"
        Me.colSubMaAppBy.FieldName = "SubMaAppBy"
        Me.colSubMaAppBy.Name = "colSubMaAppBy"
        Me.colSubMaAppBy.Visible = True
        Me.colSubMaAppBy.VisibleIndex = 13
        Me.colSubMaAppBy.Width = 197
        '
        'colSubMaBy
        '
        Me.colSubMaBy.Caption = "Submitted By"
        Me.colSubMaBy.FieldName = "SubMaBy"
        Me.colSubMaBy.Name = "colSubMaBy"
        Me.colSubMaBy.Visible = True
        Me.colSubMaBy.VisibleIndex = 11
        Me.colSubMaBy.Width = 160
        '
        'colSubMaDaRet
        '
        Me.colSubMaDaRet.AppearanceCell.Options.UseTextOptions = True
        Me.colSubMaDaRet.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSubMaDaRet.AppearanceHeader.Options.UseTextOptions = True
        Me.colSubMaDaRet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSubMaDaRet.Caption = "Date Returned"
        Me.colSubMaDaRet.FieldName = "SubMaDaRet"
        Me.colSubMaDaRet.Name = "colSubMaDaRet"
        Me.colSubMaDaRet.Visible = True
        Me.colSubMaDaRet.VisibleIndex = 7
        Me.colSubMaDaRet.Width = 106
        '
        'colSubMaDaSch
        '
        Me.colSubMaDaSch.AppearanceCell.Options.UseTextOptions = True
        Me.colSubMaDaSch.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSubMaDaSch.AppearanceHeader.Options.UseTextOptions = True
        Me.colSubMaDaSch.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSubMaDaSch.Caption = "Scheduled Date"
        Me.colSubMaDaSch.FieldName = "SubMaDaSch"
        Me.colSubMaDaSch.Name = "colSubMaDaSch"
        Me.colSubMaDaSch.Visible = True
        Me.colSubMaDaSch.VisibleIndex = 5
        Me.colSubMaDaSch.Width = 102
        '
        'colSubMaDaSen
        '
        Me.colSubMaDaSen.AppearanceCell.Options.UseTextOptions = True
        Me.colSubMaDaSen.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSubMaDaSen.AppearanceHeader.Options.UseTextOptions = True
        Me.colSubMaDaSen.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSubMaDaSen.Caption = "Date Submitted"
        Me.colSubMaDaSen.FieldName = "SubMaDaSen"
        Me.colSubMaDaSen.Name = "colSubMaDaSen"
        Me.colSubMaDaSen.Visible = True
        Me.colSubMaDaSen.VisibleIndex = 6
        Me.colSubMaDaSen.Width = 104
        '
        'colSubMaDe
        '
        Me.colSubMaDe.Caption = "Description"
        Me.colSubMaDe.FieldName = "SubMaDe"
        Me.colSubMaDe.Name = "colSubMaDe"
        Me.colSubMaDe.Visible = True
        Me.colSubMaDe.VisibleIndex = 2
        Me.colSubMaDe.Width = 450
        '
        'colSubMaId
        '
        Me.colSubMaId.Caption = "Submittal Id"
        Me.colSubMaId.FieldName = "SubMaId"
        Me.colSubMaId.Name = "colSubMaId"
        Me.colSubMaId.Visible = True
        Me.colSubMaId.VisibleIndex = 0
        Me.colSubMaId.Width = 89
        '
        'colSubMaNar
        '
        Me.colSubMaNar.Caption = "Narrative"
        Me.colSubMaNar.ColumnEdit = Me.RepositoryItemMemoExEdit2
        Me.colSubMaNar.FieldName = "SubMaNar"
        Me.colSubMaNar.Name = "colSubMaNar"
        Me.colSubMaNar.Visible = True
        Me.colSubMaNar.VisibleIndex = 3
        Me.colSubMaNar.Width = 402
        '
        'RepositoryItemMemoExEdit2
        '
        Me.RepositoryItemMemoExEdit2.AutoHeight = False
        Me.RepositoryItemMemoExEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit2.Name = "RepositoryItemMemoExEdit2"
        '
        'colSubMaNo
        '
        Me.colSubMaNo.Caption = "Notes"
        Me.colSubMaNo.FieldName = "SubMaNo"
        Me.colSubMaNo.Name = "colSubMaNo"
        Me.colSubMaNo.Visible = True
        Me.colSubMaNo.VisibleIndex = 15
        Me.colSubMaNo.Width = 476
        '
        'colSubMaNu
        '
        Me.colSubMaNu.Caption = "Submittal No."
        Me.colSubMaNu.DisplayFormat.FormatString = "n2"
        Me.colSubMaNu.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSubMaNu.FieldName = "SubMaNu"
        Me.colSubMaNu.Name = "colSubMaNu"
        Me.colSubMaNu.Visible = True
        Me.colSubMaNu.VisibleIndex = 1
        Me.colSubMaNu.Width = 110
        '
        'colSubMaReqBy
        '
        Me.colSubMaReqBy.Caption = "Requested By"
        Me.colSubMaReqBy.FieldName = "SubMaReqBy"
        Me.colSubMaReqBy.Name = "colSubMaReqBy"
        Me.colSubMaReqBy.Visible = True
        Me.colSubMaReqBy.VisibleIndex = 9
        Me.colSubMaReqBy.Width = 175
        '
        'colSubMaRs
        '
        Me.colSubMaRs.Caption = "Resubmittal for:"
        Me.colSubMaRs.FieldName = "SubMaRs"
        Me.colSubMaRs.Name = "colSubMaRs"
        Me.colSubMaRs.Visible = True
        Me.colSubMaRs.VisibleIndex = 14
        Me.colSubMaRs.Width = 309
        '
        'colSubMaSpec
        '
        Me.colSubMaSpec.Caption = "Spec Section"
        Me.colSubMaSpec.FieldName = "SubMaSpec"
        Me.colSubMaSpec.Name = "colSubMaSpec"
        Me.colSubMaSpec.Visible = True
        Me.colSubMaSpec.VisibleIndex = 8
        Me.colSubMaSpec.Width = 136
        '
        'colSubMaTo
        '
        Me.colSubMaTo.Caption = "Submitted To"
        Me.colSubMaTo.FieldName = "SubMaTo"
        Me.colSubMaTo.Name = "colSubMaTo"
        Me.colSubMaTo.Visible = True
        Me.colSubMaTo.VisibleIndex = 12
        Me.colSubMaTo.Width = 173
        '
        'colSubMaVe
        '
        Me.colSubMaVe.Caption = "Vendor-Contact"
        Me.colSubMaVe.FieldName = "SubMaVe"
        Me.colSubMaVe.Name = "colSubMaVe"
        Me.colSubMaVe.Visible = True
        Me.colSubMaVe.VisibleIndex = 10
        Me.colSubMaVe.Width = 231
        '
        'colSubStId
        '
        Me.colSubStId.Caption = "Status"
        Me.colSubStId.FieldName = "SubStId"
        Me.colSubStId.Name = "colSubStId"
        Me.colSubStId.Visible = True
        Me.colSubStId.VisibleIndex = 4
        Me.colSubStId.Width = 87
        '
        'colSubMaFile
        '
        Me.colSubMaFile.Caption = "File"
        Me.colSubMaFile.FieldName = "SubMaFile"
        Me.colSubMaFile.Name = "colSubMaFile"
        Me.colSubMaFile.Visible = True
        Me.colSubMaFile.VisibleIndex = 16
        '
        'popSubmittals
        '
        Me.popSubmittals.ItemLinks.Add(Me.btnAddNewContact)
        Me.popSubmittals.ItemLinks.Add(Me.btnUpload)
        Me.popSubmittals.ItemLinks.Add(Me.btnSend)
        Me.popSubmittals.ItemLinks.Add(Me.btnDelete)
        Me.popSubmittals.Name = "popSubmittals"
        Me.popSubmittals.Ribbon = Me.RibbonControl
        '
        'xucSubmittals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcPrjSubmittals)
        Me.Controls.Add(Me.nbcStatus)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "xucSubmittals"
        Me.Size = New System.Drawing.Size(1414, 692)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPrjSubmittals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjSubmittals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popSubmittals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSubLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUpload As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNewSubmittal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddNewContact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrSubmittals As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pgrTools As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents nbcStatus As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents grcPrjSubmittals As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjSubmittals As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIssMaNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Subm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Subm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Subm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Subm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Subm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaAppBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaDaRet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaDaSch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaDaSen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaNar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colSubMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaReqBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaRs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaSpec As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaVe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubStId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubMaFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents popSubmittals As DevExpress.XtraBars.PopupMenu

End Class
