<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucDigNotices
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucDigNotices))
        Me.dgvBluDam = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBluDamDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluDamDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluDamId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluDamLia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluDamLoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colBluDamNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluDamRptBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaId_Dam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Dam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Dam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Dam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Dam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Dam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcPrjBluestake = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjBluestake = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBluMaDateEff = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaDateExp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaDateReq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaDateSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaDateUpd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaDoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaLoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaReqBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaSubBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBluMaTic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Blu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Blu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Blu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Blu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Blu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnNewBluestake = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPreviewLog = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.nbcStatus = New DevExpress.XtraNavBar.NavBarControl()
        Me.popBluestake = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.dgvBluDam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjBluestake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjBluestake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popBluestake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvBluDam
        '
        Me.dgvBluDam.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBluDamDa, Me.colBluDamDe, Me.colBluDamId, Me.colBluDamLia, Me.colBluDamLoc, Me.colBluDamNo, Me.colBluDamRptBy, Me.colBluMaId_Dam, Me.colPrjMaId_Dam, Me.colAlvariaCrBy_Dam, Me.colAlvariaCrByDa_Dam, Me.colAlvariaMoBy_Dam, Me.colAlvariaMoByDa_Dam})
        Me.dgvBluDam.GridControl = Me.grcPrjBluestake
        Me.dgvBluDam.Name = "dgvBluDam"
        Me.dgvBluDam.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvBluDam.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvBluDam.OptionsView.ColumnAutoWidth = False
        Me.dgvBluDam.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvBluDam.OptionsView.ShowDetailButtons = False
        Me.dgvBluDam.OptionsView.ShowGroupPanel = False
        '
        'colBluDamDa
        '
        Me.colBluDamDa.AppearanceCell.Options.UseTextOptions = True
        Me.colBluDamDa.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluDamDa.AppearanceHeader.Options.UseTextOptions = True
        Me.colBluDamDa.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluDamDa.Caption = "Date"
        Me.colBluDamDa.FieldName = "BluDamDa"
        Me.colBluDamDa.Name = "colBluDamDa"
        Me.colBluDamDa.Visible = True
        Me.colBluDamDa.VisibleIndex = 2
        '
        'colBluDamDe
        '
        Me.colBluDamDe.Caption = "Description"
        Me.colBluDamDe.FieldName = "BluDamDe"
        Me.colBluDamDe.Name = "colBluDamDe"
        Me.colBluDamDe.Visible = True
        Me.colBluDamDe.VisibleIndex = 1
        Me.colBluDamDe.Width = 488
        '
        'colBluDamId
        '
        Me.colBluDamId.AppearanceCell.Options.UseTextOptions = True
        Me.colBluDamId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluDamId.AppearanceHeader.Options.UseTextOptions = True
        Me.colBluDamId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluDamId.Caption = "Incident Id"
        Me.colBluDamId.FieldName = "BluDamId"
        Me.colBluDamId.Name = "colBluDamId"
        Me.colBluDamId.Visible = True
        Me.colBluDamId.VisibleIndex = 0
        Me.colBluDamId.Width = 114
        '
        'colBluDamLia
        '
        Me.colBluDamLia.Caption = "Liable Party"
        Me.colBluDamLia.FieldName = "BluDamLia"
        Me.colBluDamLia.Name = "colBluDamLia"
        Me.colBluDamLia.Visible = True
        Me.colBluDamLia.VisibleIndex = 4
        Me.colBluDamLia.Width = 162
        '
        'colBluDamLoc
        '
        Me.colBluDamLoc.Caption = "Location"
        Me.colBluDamLoc.ColumnEdit = Me.RepositoryItemMemoExEdit3
        Me.colBluDamLoc.FieldName = "BluDamLoc"
        Me.colBluDamLoc.Name = "colBluDamLoc"
        Me.colBluDamLoc.Visible = True
        Me.colBluDamLoc.VisibleIndex = 5
        '
        'RepositoryItemMemoExEdit3
        '
        Me.RepositoryItemMemoExEdit3.AutoHeight = False
        Me.RepositoryItemMemoExEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit3.Name = "RepositoryItemMemoExEdit3"
        Me.RepositoryItemMemoExEdit3.PopupFormMinSize = New System.Drawing.Size(500, 200)
        '
        'colBluDamNo
        '
        Me.colBluDamNo.Caption = "Notes"
        Me.colBluDamNo.FieldName = "BluDamNo"
        Me.colBluDamNo.Name = "colBluDamNo"
        Me.colBluDamNo.Visible = True
        Me.colBluDamNo.VisibleIndex = 6
        Me.colBluDamNo.Width = 482
        '
        'colBluDamRptBy
        '
        Me.colBluDamRptBy.Caption = "Reported By"
        Me.colBluDamRptBy.FieldName = "BluDamRptBy"
        Me.colBluDamRptBy.Name = "colBluDamRptBy"
        Me.colBluDamRptBy.Visible = True
        Me.colBluDamRptBy.VisibleIndex = 3
        Me.colBluDamRptBy.Width = 180
        '
        'colBluMaId_Dam
        '
        Me.colBluMaId_Dam.Caption = "Bluestake Id"
        Me.colBluMaId_Dam.FieldName = "BluMaId"
        Me.colBluMaId_Dam.Name = "colBluMaId_Dam"
        '
        'colPrjMaId_Dam
        '
        Me.colPrjMaId_Dam.Caption = "Project"
        Me.colPrjMaId_Dam.FieldName = "PrjMaId"
        Me.colPrjMaId_Dam.Name = "colPrjMaId_Dam"
        '
        'colAlvariaCrBy_Dam
        '
        Me.colAlvariaCrBy_Dam.Caption = "Created By"
        Me.colAlvariaCrBy_Dam.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Dam.Name = "colAlvariaCrBy_Dam"
        '
        'colAlvariaCrByDa_Dam
        '
        Me.colAlvariaCrByDa_Dam.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Dam.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Dam.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Dam.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Dam.Caption = "Created"
        Me.colAlvariaCrByDa_Dam.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Dam.Name = "colAlvariaCrByDa_Dam"
        '
        'colAlvariaMoBy_Dam
        '
        Me.colAlvariaMoBy_Dam.Caption = "Modified By"
        Me.colAlvariaMoBy_Dam.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Dam.Name = "colAlvariaMoBy_Dam"
        '
        'colAlvariaMoByDa_Dam
        '
        Me.colAlvariaMoByDa_Dam.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Dam.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoByDa_Dam.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Dam.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoByDa_Dam.Caption = "Modified"
        Me.colAlvariaMoByDa_Dam.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Dam.Name = "colAlvariaMoByDa_Dam"
        '
        'grcPrjBluestake
        '
        Me.grcPrjBluestake.DataMember = "bluma"
        Me.grcPrjBluestake.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.dgvBluDam
        GridLevelNode1.RelationName = "blumabludam"
        Me.grcPrjBluestake.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcPrjBluestake.Location = New System.Drawing.Point(152, 133)
        Me.grcPrjBluestake.MainView = Me.dgvPrjBluestake
        Me.grcPrjBluestake.Name = "grcPrjBluestake"
        Me.grcPrjBluestake.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit3})
        Me.grcPrjBluestake.Size = New System.Drawing.Size(656, 507)
        Me.grcPrjBluestake.TabIndex = 10
        Me.grcPrjBluestake.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjBluestake, Me.dgvBluDam})
        '
        'dgvPrjBluestake
        '
        Me.dgvPrjBluestake.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBluMaDateEff, Me.colBluMaDateExp, Me.colBluMaDateReq, Me.colBluMaDateSub, Me.colBluMaDateUpd, Me.colBluMaDe, Me.colBluMaDoc, Me.colBluMaId, Me.colBluMaLoc, Me.colBluMaReqBy, Me.colBluMaStatus, Me.colBluMaSubBy, Me.colBluMaTic, Me.colPrjMaId_Blu, Me.colAlvariaCrBy_Blu, Me.colAlvariaCrByDa_Blu, Me.colAlvariaMoBy_Blu, Me.colAlvariaMoByDa_Blu})
        Me.dgvPrjBluestake.GridControl = Me.grcPrjBluestake
        Me.dgvPrjBluestake.Name = "dgvPrjBluestake"
        Me.dgvPrjBluestake.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPrjBluestake.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvPrjBluestake.OptionsLayout.StoreFormatRules = True
        Me.dgvPrjBluestake.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvPrjBluestake.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjBluestake.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPrjBluestake.OptionsView.ShowDetailButtons = False
        Me.dgvPrjBluestake.OptionsView.ShowGroupPanel = False
        Me.dgvPrjBluestake.OptionsView.ShowViewCaption = True
        Me.dgvPrjBluestake.ViewCaption = "Dig Notices"
        '
        'colBluMaDateEff
        '
        Me.colBluMaDateEff.AppearanceCell.Options.UseTextOptions = True
        Me.colBluMaDateEff.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaDateEff.AppearanceHeader.Options.UseTextOptions = True
        Me.colBluMaDateEff.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaDateEff.Caption = "Effective Date"
        Me.colBluMaDateEff.FieldName = "BluMaDateEff"
        Me.colBluMaDateEff.Name = "colBluMaDateEff"
        Me.colBluMaDateEff.Visible = True
        Me.colBluMaDateEff.VisibleIndex = 9
        Me.colBluMaDateEff.Width = 110
        '
        'colBluMaDateExp
        '
        Me.colBluMaDateExp.AppearanceCell.Options.UseTextOptions = True
        Me.colBluMaDateExp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaDateExp.AppearanceHeader.Options.UseTextOptions = True
        Me.colBluMaDateExp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaDateExp.Caption = "Expiration Date"
        Me.colBluMaDateExp.FieldName = "BluMaDateExp"
        Me.colBluMaDateExp.Name = "colBluMaDateExp"
        Me.colBluMaDateExp.Visible = True
        Me.colBluMaDateExp.VisibleIndex = 10
        Me.colBluMaDateExp.Width = 113
        '
        'colBluMaDateReq
        '
        Me.colBluMaDateReq.AppearanceCell.Options.UseTextOptions = True
        Me.colBluMaDateReq.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaDateReq.AppearanceHeader.Options.UseTextOptions = True
        Me.colBluMaDateReq.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaDateReq.Caption = "Requested Date"
        Me.colBluMaDateReq.FieldName = "BluMaDateReq"
        Me.colBluMaDateReq.Name = "colBluMaDateReq"
        Me.colBluMaDateReq.Visible = True
        Me.colBluMaDateReq.VisibleIndex = 7
        Me.colBluMaDateReq.Width = 110
        '
        'colBluMaDateSub
        '
        Me.colBluMaDateSub.AppearanceCell.Options.UseTextOptions = True
        Me.colBluMaDateSub.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaDateSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colBluMaDateSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaDateSub.Caption = "Submitted Date"
        Me.colBluMaDateSub.FieldName = "BluMaDateSub"
        Me.colBluMaDateSub.Name = "colBluMaDateSub"
        Me.colBluMaDateSub.Visible = True
        Me.colBluMaDateSub.VisibleIndex = 8
        Me.colBluMaDateSub.Width = 110
        '
        'colBluMaDateUpd
        '
        Me.colBluMaDateUpd.AppearanceCell.Options.UseTextOptions = True
        Me.colBluMaDateUpd.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaDateUpd.AppearanceHeader.Options.UseTextOptions = True
        Me.colBluMaDateUpd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaDateUpd.Caption = "Last Updated Date"
        Me.colBluMaDateUpd.FieldName = "BluMaDateUpd"
        Me.colBluMaDateUpd.Name = "colBluMaDateUpd"
        Me.colBluMaDateUpd.Visible = True
        Me.colBluMaDateUpd.VisibleIndex = 11
        Me.colBluMaDateUpd.Width = 101
        '
        'colBluMaDe
        '
        Me.colBluMaDe.Caption = "Description"
        Me.colBluMaDe.FieldName = "BluMaDe"
        Me.colBluMaDe.Name = "colBluMaDe"
        Me.colBluMaDe.Visible = True
        Me.colBluMaDe.VisibleIndex = 2
        Me.colBluMaDe.Width = 280
        '
        'colBluMaDoc
        '
        Me.colBluMaDoc.Caption = "Document"
        Me.colBluMaDoc.FieldName = "BluMaDoc"
        Me.colBluMaDoc.Name = "colBluMaDoc"
        '
        'colBluMaId
        '
        Me.colBluMaId.Caption = "Bluestake Id"
        Me.colBluMaId.FieldName = "BluMaId"
        Me.colBluMaId.Name = "colBluMaId"
        Me.colBluMaId.OptionsColumn.ReadOnly = True
        Me.colBluMaId.Visible = True
        Me.colBluMaId.VisibleIndex = 0
        Me.colBluMaId.Width = 91
        '
        'colBluMaLoc
        '
        Me.colBluMaLoc.AppearanceCell.Options.UseTextOptions = True
        Me.colBluMaLoc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaLoc.AppearanceHeader.Options.UseTextOptions = True
        Me.colBluMaLoc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBluMaLoc.Caption = "Location"
        Me.colBluMaLoc.ColumnEdit = Me.RepositoryItemMemoExEdit3
        Me.colBluMaLoc.FieldName = "BluMaLoc"
        Me.colBluMaLoc.Name = "colBluMaLoc"
        Me.colBluMaLoc.Visible = True
        Me.colBluMaLoc.VisibleIndex = 4
        Me.colBluMaLoc.Width = 96
        '
        'colBluMaReqBy
        '
        Me.colBluMaReqBy.Caption = "Requested By"
        Me.colBluMaReqBy.FieldName = "BluMaReqBy"
        Me.colBluMaReqBy.Name = "colBluMaReqBy"
        Me.colBluMaReqBy.Visible = True
        Me.colBluMaReqBy.VisibleIndex = 5
        Me.colBluMaReqBy.Width = 210
        '
        'colBluMaStatus
        '
        Me.colBluMaStatus.Caption = "Status"
        Me.colBluMaStatus.FieldName = "BluMaStatus"
        Me.colBluMaStatus.Name = "colBluMaStatus"
        Me.colBluMaStatus.Visible = True
        Me.colBluMaStatus.VisibleIndex = 3
        Me.colBluMaStatus.Width = 135
        '
        'colBluMaSubBy
        '
        Me.colBluMaSubBy.Caption = "Submitted By"
        Me.colBluMaSubBy.FieldName = "BluMaSubBy"
        Me.colBluMaSubBy.Name = "colBluMaSubBy"
        Me.colBluMaSubBy.Visible = True
        Me.colBluMaSubBy.VisibleIndex = 6
        Me.colBluMaSubBy.Width = 191
        '
        'colBluMaTic
        '
        Me.colBluMaTic.Caption = "Ticket No."
        Me.colBluMaTic.FieldName = "BluMaTic"
        Me.colBluMaTic.Name = "colBluMaTic"
        Me.colBluMaTic.Visible = True
        Me.colBluMaTic.VisibleIndex = 1
        Me.colBluMaTic.Width = 121
        '
        'colPrjMaId_Blu
        '
        Me.colPrjMaId_Blu.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaId_Blu.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPrjMaId_Blu.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrjMaId_Blu.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrjMaId_Blu.Caption = "Project"
        Me.colPrjMaId_Blu.FieldName = "PrjMaId"
        Me.colPrjMaId_Blu.Name = "colPrjMaId_Blu"
        Me.colPrjMaId_Blu.OptionsColumn.ReadOnly = True
        Me.colPrjMaId_Blu.Width = 352
        '
        'colAlvariaCrBy_Blu
        '
        Me.colAlvariaCrBy_Blu.Caption = "Created By"
        Me.colAlvariaCrBy_Blu.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Blu.Name = "colAlvariaCrBy_Blu"
        '
        'colAlvariaCrByDa_Blu
        '
        Me.colAlvariaCrByDa_Blu.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Blu.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Blu.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Blu.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Blu.Caption = "Created"
        Me.colAlvariaCrByDa_Blu.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Blu.Name = "colAlvariaCrByDa_Blu"
        '
        'colAlvariaMoBy_Blu
        '
        Me.colAlvariaMoBy_Blu.Caption = "Modified By"
        Me.colAlvariaMoBy_Blu.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Blu.Name = "colAlvariaMoBy_Blu"
        '
        'colAlvariaMoByDa_Blu
        '
        Me.colAlvariaMoByDa_Blu.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Blu.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoByDa_Blu.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Blu.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaMoByDa_Blu.Caption = "Modified"
        Me.colAlvariaMoByDa_Blu.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Blu.Name = "colAlvariaMoByDa_Blu"
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnNewBluestake, Me.btnDelete, Me.btnPreviewLog})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 4
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.Size = New System.Drawing.Size(808, 133)
        Me.RibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnNewBluestake
        '
        Me.btnNewBluestake.Caption = "New Bluestake"
        Me.btnNewBluestake.Id = 1
        Me.btnNewBluestake.ImageOptions.SvgImage = CType(resources.GetObject("btnNewBluestake.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNewBluestake.Name = "btnNewBluestake"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 2
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnPreviewLog
        '
        Me.btnPreviewLog.Caption = "Preview Log"
        Me.btnPreviewLog.Id = 3
        Me.btnPreviewLog.ImageOptions.SvgImage = CType(resources.GetObject("btnPreviewLog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPreviewLog.Name = "btnPreviewLog"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.MergeOrder = 0
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNewBluestake)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDelete)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPreviewLog)
        Me.RibbonPageGroup1.MergeOrder = 0
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Bluestake"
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
        Me.nbcStatus.Size = New System.Drawing.Size(152, 507)
        Me.nbcStatus.StoreDefaultPaintStyleName = True
        Me.nbcStatus.TabIndex = 9
        Me.nbcStatus.Text = "NavBarControl1"
        '
        'popBluestake
        '
        Me.popBluestake.ItemLinks.Add(Me.btnNewBluestake)
        Me.popBluestake.ItemLinks.Add(Me.btnDelete)
        Me.popBluestake.Name = "popBluestake"
        Me.popBluestake.Ribbon = Me.RibbonControl
        '
        'xucDigNotices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcPrjBluestake)
        Me.Controls.Add(Me.nbcStatus)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "xucDigNotices"
        Me.Size = New System.Drawing.Size(808, 640)
        CType(Me.dgvBluDam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPrjBluestake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjBluestake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbcStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popBluestake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnNewBluestake As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPreviewLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents nbcStatus As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents grcPrjBluestake As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvBluDam As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBluDamDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluDamDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluDamId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluDamLia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluDamLoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colBluDamNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluDamRptBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaId_Dam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Dam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Dam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Dam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Dam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Dam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvPrjBluestake As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBluMaDateEff As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaDateExp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaDateReq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaDateSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaDateUpd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaDoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaLoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaReqBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaSubBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBluMaTic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Blu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Blu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Blu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Blu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Blu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents popBluestake As DevExpress.XtraBars.PopupMenu

End Class
