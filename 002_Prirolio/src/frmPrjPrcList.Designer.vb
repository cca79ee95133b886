<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrjPrcList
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
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrjPrcList))
        Me.dgvPrcSteps = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrcStepId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcStepSeq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcStepCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcStepDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colPrcStepNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcStep_AlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcStep_AlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcStep_AlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcStep_AlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcPrjProcess = New DevExpress.XtraGrid.GridControl()
        Me.dgvPrjProcess = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrcMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcMaCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcMaDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcMaOwn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcMaDept = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcMaFlow = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcMaNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcMa_AlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcMa_AlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcMa_AlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcMa_AlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.dgvPrcStepRaci = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResourceId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcRespAssignId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcRespTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dgvPrcInstructions = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrcInsId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcInsSeq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcInsDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcInsNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcInsLinkDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcInsLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcInsImage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcIns_AlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcIns_AlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcIns_AlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrcIns_AlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRptProcess = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProcessRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewImage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrcRespReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrcDiagram = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.popProcess = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.dgvPrcSteps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcPrjProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrjProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrcStepRaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrcInstructions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvPrcSteps
        '
        Me.dgvPrcSteps.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrcStepId, Me.colPrcStepSeq, Me.colPrcStepCode, Me.colPrcStepDesc, Me.colPrcStepNotes, Me.colPrcStep_AlvariaCrBy, Me.colPrcStep_AlvariaCrByDa, Me.colPrcStep_AlvariaMoBy, Me.colPrcStep_AlvariaMoByDa})
        Me.dgvPrcSteps.DetailHeight = 1000
        Me.dgvPrcSteps.GridControl = Me.grcPrjProcess
        Me.dgvPrcSteps.Name = "dgvPrcSteps"
        Me.dgvPrcSteps.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvPrcSteps.OptionsView.ColumnAutoWidth = False
        Me.dgvPrcSteps.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPrcSteps.OptionsView.ShowDetailButtons = False
        Me.dgvPrcSteps.OptionsView.ShowGroupPanel = False
        Me.dgvPrcSteps.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrcStepSeq, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvPrcSteps.ViewCaption = "Process Steps"
        '
        'colPrcStepId
        '
        Me.colPrcStepId.Caption = "Step Id"
        Me.colPrcStepId.FieldName = "PrcStepId"
        Me.colPrcStepId.Name = "colPrcStepId"
        Me.colPrcStepId.Width = 85
        '
        'colPrcStepSeq
        '
        Me.colPrcStepSeq.Caption = "Sequence"
        Me.colPrcStepSeq.FieldName = "PrcStepSeq"
        Me.colPrcStepSeq.Name = "colPrcStepSeq"
        Me.colPrcStepSeq.Visible = True
        Me.colPrcStepSeq.VisibleIndex = 0
        Me.colPrcStepSeq.Width = 68
        '
        'colPrcStepCode
        '
        Me.colPrcStepCode.Caption = "Step Code"
        Me.colPrcStepCode.FieldName = "PrcStepCode"
        Me.colPrcStepCode.Name = "colPrcStepCode"
        Me.colPrcStepCode.Visible = True
        Me.colPrcStepCode.VisibleIndex = 1
        Me.colPrcStepCode.Width = 102
        '
        'colPrcStepDesc
        '
        Me.colPrcStepDesc.Caption = "Step"
        Me.colPrcStepDesc.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPrcStepDesc.FieldName = "PrcStepDesc"
        Me.colPrcStepDesc.Name = "colPrcStepDesc"
        Me.colPrcStepDesc.Visible = True
        Me.colPrcStepDesc.VisibleIndex = 2
        Me.colPrcStepDesc.Width = 536
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        Me.RepositoryItemMemoEdit1.ValidateOnEnterKey = True
        '
        'colPrcStepNotes
        '
        Me.colPrcStepNotes.Caption = "Notes"
        Me.colPrcStepNotes.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPrcStepNotes.FieldName = "PrcStepNotes"
        Me.colPrcStepNotes.Name = "colPrcStepNotes"
        Me.colPrcStepNotes.Visible = True
        Me.colPrcStepNotes.VisibleIndex = 3
        Me.colPrcStepNotes.Width = 571
        '
        'colPrcStep_AlvariaCrBy
        '
        Me.colPrcStep_AlvariaCrBy.Caption = "Created By"
        Me.colPrcStep_AlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colPrcStep_AlvariaCrBy.Name = "colPrcStep_AlvariaCrBy"
        '
        'colPrcStep_AlvariaCrByDa
        '
        Me.colPrcStep_AlvariaCrByDa.Caption = "Created"
        Me.colPrcStep_AlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colPrcStep_AlvariaCrByDa.Name = "colPrcStep_AlvariaCrByDa"
        '
        'colPrcStep_AlvariaMoBy
        '
        Me.colPrcStep_AlvariaMoBy.Caption = "Modified By"
        Me.colPrcStep_AlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colPrcStep_AlvariaMoBy.Name = "colPrcStep_AlvariaMoBy"
        '
        'colPrcStep_AlvariaMoByDa
        '
        Me.colPrcStep_AlvariaMoByDa.Caption = "Modified"
        Me.colPrcStep_AlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colPrcStep_AlvariaMoByDa.Name = "colPrcStep_AlvariaMoByDa"
        '
        'grcPrjProcess
        '
        Me.grcPrjProcess.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode3.LevelTemplate = Me.dgvPrcSteps
        GridLevelNode2.LevelTemplate = Me.dgvPrcInstructions
        GridLevelNode2.RelationName = "prcsteps_prcins"
        GridLevelNode1.LevelTemplate = Me.dgvPrcStepRaci
        GridLevelNode1.RelationName = "prcsteps_prcrespassign"
        GridLevelNode3.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode2, GridLevelNode1})
        GridLevelNode3.RelationName = "prcma_prcsteps"
        Me.grcPrjProcess.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode3})
        Me.grcPrjProcess.Location = New System.Drawing.Point(0, 0)
        Me.grcPrjProcess.MainView = Me.dgvPrjProcess
        Me.grcPrjProcess.Name = "grcPrjProcess"
        Me.grcPrjProcess.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageEdit1, Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit1, Me.RepositoryItemHyperLinkEdit1})
        Me.grcPrjProcess.Size = New System.Drawing.Size(1076, 257)
        Me.grcPrjProcess.TabIndex = 1
        Me.grcPrjProcess.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjProcess, Me.dgvPrcStepRaci, Me.dgvPrcInstructions, Me.dgvPrcSteps})
        '
        'dgvPrjProcess
        '
        Me.dgvPrjProcess.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrcMaId, Me.colPrcMaCode, Me.colPrcMaDesc, Me.colPrcMaOwn, Me.colPrcMaDept, Me.colPrcMaFlow, Me.colPrcMaNotes, Me.colPrjMaId, Me.colPrcMa_AlvariaCrBy, Me.colPrcMa_AlvariaCrByDa, Me.colPrcMa_AlvariaMoBy, Me.colPrcMa_AlvariaMoByDa})
        Me.dgvPrjProcess.GridControl = Me.grcPrjProcess
        Me.dgvPrjProcess.Name = "dgvPrjProcess"
        Me.dgvPrjProcess.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvPrjProcess.OptionsView.ColumnAutoWidth = False
        Me.dgvPrjProcess.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPrjProcess.OptionsView.ShowAutoFilterRow = True
        Me.dgvPrjProcess.OptionsView.ShowDetailButtons = False
        Me.dgvPrjProcess.OptionsView.ShowGroupPanel = False
        Me.dgvPrjProcess.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrcMaCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPrcMaId
        '
        Me.colPrcMaId.Caption = "Process ID"
        Me.colPrcMaId.FieldName = "PrcMaId"
        Me.colPrcMaId.Name = "colPrcMaId"
        '
        'colPrcMaCode
        '
        Me.colPrcMaCode.Caption = "Process Code"
        Me.colPrcMaCode.FieldName = "PrcMaCode"
        Me.colPrcMaCode.Name = "colPrcMaCode"
        Me.colPrcMaCode.Visible = True
        Me.colPrcMaCode.VisibleIndex = 0
        Me.colPrcMaCode.Width = 125
        '
        'colPrcMaDesc
        '
        Me.colPrcMaDesc.Caption = "Description"
        Me.colPrcMaDesc.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPrcMaDesc.FieldName = "PrcMaDesc"
        Me.colPrcMaDesc.Name = "colPrcMaDesc"
        Me.colPrcMaDesc.Visible = True
        Me.colPrcMaDesc.VisibleIndex = 1
        Me.colPrcMaDesc.Width = 395
        '
        'colPrcMaOwn
        '
        Me.colPrcMaOwn.Caption = "Owner"
        Me.colPrcMaOwn.FieldName = "PrcMaOwn"
        Me.colPrcMaOwn.Name = "colPrcMaOwn"
        '
        'colPrcMaDept
        '
        Me.colPrcMaDept.Caption = "Department"
        Me.colPrcMaDept.FieldName = "PrcMaDept"
        Me.colPrcMaDept.Name = "colPrcMaDept"
        Me.colPrcMaDept.Visible = True
        Me.colPrcMaDept.VisibleIndex = 3
        Me.colPrcMaDept.Width = 239
        '
        'colPrcMaFlow
        '
        Me.colPrcMaFlow.Caption = "Flow Chart"
        Me.colPrcMaFlow.FieldName = "PrcMaFlow"
        Me.colPrcMaFlow.Name = "colPrcMaFlow"
        Me.colPrcMaFlow.Visible = True
        Me.colPrcMaFlow.VisibleIndex = 4
        Me.colPrcMaFlow.Width = 154
        '
        'colPrcMaNotes
        '
        Me.colPrcMaNotes.Caption = "Notes"
        Me.colPrcMaNotes.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPrcMaNotes.FieldName = "PrcMaNotes"
        Me.colPrcMaNotes.Name = "colPrcMaNotes"
        Me.colPrcMaNotes.Visible = True
        Me.colPrcMaNotes.VisibleIndex = 2
        Me.colPrcMaNotes.Width = 386
        '
        'colPrjMaId
        '
        Me.colPrjMaId.Caption = "Project"
        Me.colPrjMaId.FieldName = "PrjMaId"
        Me.colPrjMaId.Name = "colPrjMaId"
        Me.colPrjMaId.Width = 159
        '
        'colPrcMa_AlvariaCrBy
        '
        Me.colPrcMa_AlvariaCrBy.Caption = "Created By"
        Me.colPrcMa_AlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colPrcMa_AlvariaCrBy.Name = "colPrcMa_AlvariaCrBy"
        '
        'colPrcMa_AlvariaCrByDa
        '
        Me.colPrcMa_AlvariaCrByDa.Caption = "Created"
        Me.colPrcMa_AlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colPrcMa_AlvariaCrByDa.Name = "colPrcMa_AlvariaCrByDa"
        '
        'colPrcMa_AlvariaMoBy
        '
        Me.colPrcMa_AlvariaMoBy.Caption = "Modfied By"
        Me.colPrcMa_AlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colPrcMa_AlvariaMoBy.Name = "colPrcMa_AlvariaMoBy"
        '
        'colPrcMa_AlvariaMoByDa
        '
        Me.colPrcMa_AlvariaMoByDa.Caption = "Modified"
        Me.colPrcMa_AlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colPrcMa_AlvariaMoByDa.Name = "colPrcMa_AlvariaMoByDa"
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.CustomHeight = 50
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'dgvPrcStepRaci
        '
        Me.dgvPrcStepRaci.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResourceId, Me.colPrcRespAssignId, Me.colPrcRespTypeId})
        Me.dgvPrcStepRaci.GridControl = Me.grcPrjProcess
        Me.dgvPrcStepRaci.Name = "dgvPrcStepRaci"
        Me.dgvPrcStepRaci.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvPrcStepRaci.OptionsView.ColumnAutoWidth = False
        Me.dgvPrcStepRaci.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPrcStepRaci.OptionsView.ShowDetailButtons = False
        Me.dgvPrcStepRaci.OptionsView.ShowGroupPanel = False
        Me.dgvPrcStepRaci.ViewCaption = "Responsiblity Assignments"
        '
        'colResourceId
        '
        Me.colResourceId.Caption = "Role"
        Me.colResourceId.FieldName = "ResourceId"
        Me.colResourceId.Name = "colResourceId"
        Me.colResourceId.Visible = True
        Me.colResourceId.VisibleIndex = 0
        Me.colResourceId.Width = 319
        '
        'colPrcRespAssignId
        '
        Me.colPrcRespAssignId.Caption = "Responsibility ID"
        Me.colPrcRespAssignId.FieldName = "PrcRespAssignId"
        Me.colPrcRespAssignId.Name = "colPrcRespAssignId"
        '
        'colPrcRespTypeId
        '
        Me.colPrcRespTypeId.Caption = "Responsiblity Type"
        Me.colPrcRespTypeId.FieldName = "PrcRespTypeId"
        Me.colPrcRespTypeId.Name = "colPrcRespTypeId"
        Me.colPrcRespTypeId.Visible = True
        Me.colPrcRespTypeId.VisibleIndex = 1
        Me.colPrcRespTypeId.Width = 352
        '
        'dgvPrcInstructions
        '
        Me.dgvPrcInstructions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrcInsId, Me.colPrcInsSeq, Me.colPrcInsDesc, Me.colPrcInsNotes, Me.colPrcInsLinkDesc, Me.colPrcInsLink, Me.colPrcInsImage, Me.colPrcIns_AlvariaCrBy, Me.colPrcIns_AlvariaCrByDa, Me.colPrcIns_AlvariaMoBy, Me.colPrcIns_AlvariaMoByDa})
        Me.dgvPrcInstructions.GridControl = Me.grcPrjProcess
        Me.dgvPrcInstructions.Name = "dgvPrcInstructions"
        Me.dgvPrcInstructions.OptionsView.ColumnAutoWidth = False
        Me.dgvPrcInstructions.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvPrcInstructions.OptionsView.RowAutoHeight = True
        Me.dgvPrcInstructions.OptionsView.ShowDetailButtons = False
        Me.dgvPrcInstructions.OptionsView.ShowGroupPanel = False
        Me.dgvPrcInstructions.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrcInsSeq, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvPrcInstructions.ViewCaption = "Instructions"
        '
        'colPrcInsId
        '
        Me.colPrcInsId.Caption = "Instruction Id"
        Me.colPrcInsId.FieldName = "PrcInsId"
        Me.colPrcInsId.Name = "colPrcInsId"
        Me.colPrcInsId.Width = 88
        '
        'colPrcInsSeq
        '
        Me.colPrcInsSeq.AppearanceCell.Options.UseTextOptions = True
        Me.colPrcInsSeq.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrcInsSeq.Caption = "Sequence"
        Me.colPrcInsSeq.FieldName = "PrcInsSeq"
        Me.colPrcInsSeq.Name = "colPrcInsSeq"
        Me.colPrcInsSeq.Visible = True
        Me.colPrcInsSeq.VisibleIndex = 0
        Me.colPrcInsSeq.Width = 80
        '
        'colPrcInsDesc
        '
        Me.colPrcInsDesc.AppearanceCell.Options.UseTextOptions = True
        Me.colPrcInsDesc.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrcInsDesc.Caption = "Instruction"
        Me.colPrcInsDesc.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPrcInsDesc.FieldName = "PrcInsDesc"
        Me.colPrcInsDesc.Name = "colPrcInsDesc"
        Me.colPrcInsDesc.Visible = True
        Me.colPrcInsDesc.VisibleIndex = 1
        Me.colPrcInsDesc.Width = 439
        '
        'colPrcInsNotes
        '
        Me.colPrcInsNotes.AppearanceCell.Options.UseTextOptions = True
        Me.colPrcInsNotes.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrcInsNotes.Caption = "Notes"
        Me.colPrcInsNotes.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPrcInsNotes.FieldName = "PrcInsNotes"
        Me.colPrcInsNotes.Name = "colPrcInsNotes"
        Me.colPrcInsNotes.Visible = True
        Me.colPrcInsNotes.VisibleIndex = 3
        Me.colPrcInsNotes.Width = 496
        '
        'colPrcInsLinkDesc
        '
        Me.colPrcInsLinkDesc.Caption = "Link Description"
        Me.colPrcInsLinkDesc.FieldName = "PrcInsLinkDesc"
        Me.colPrcInsLinkDesc.Name = "colPrcInsLinkDesc"
        Me.colPrcInsLinkDesc.Width = 213
        '
        'colPrcInsLink
        '
        Me.colPrcInsLink.Caption = "Link"
        Me.colPrcInsLink.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.colPrcInsLink.FieldName = "PrcInsLink"
        Me.colPrcInsLink.Name = "colPrcInsLink"
        Me.colPrcInsLink.Visible = True
        Me.colPrcInsLink.VisibleIndex = 4
        Me.colPrcInsLink.Width = 213
        '
        'colPrcInsImage
        '
        Me.colPrcInsImage.Caption = "Image"
        Me.colPrcInsImage.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colPrcInsImage.FieldName = "PrcInsImage"
        Me.colPrcInsImage.Name = "colPrcInsImage"
        Me.colPrcInsImage.Visible = True
        Me.colPrcInsImage.VisibleIndex = 2
        Me.colPrcInsImage.Width = 738
        '
        'colPrcIns_AlvariaCrBy
        '
        Me.colPrcIns_AlvariaCrBy.Caption = "Created By"
        Me.colPrcIns_AlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colPrcIns_AlvariaCrBy.Name = "colPrcIns_AlvariaCrBy"
        '
        'colPrcIns_AlvariaCrByDa
        '
        Me.colPrcIns_AlvariaCrByDa.Caption = "Created"
        Me.colPrcIns_AlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colPrcIns_AlvariaCrByDa.Name = "colPrcIns_AlvariaCrByDa"
        '
        'colPrcIns_AlvariaMoBy
        '
        Me.colPrcIns_AlvariaMoBy.Caption = "Modfied By"
        Me.colPrcIns_AlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colPrcIns_AlvariaMoBy.Name = "colPrcIns_AlvariaMoBy"
        '
        'colPrcIns_AlvariaMoByDa
        '
        Me.colPrcIns_AlvariaMoByDa.Caption = "Modified"
        Me.colPrcIns_AlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colPrcIns_AlvariaMoByDa.Name = "colPrcIns_AlvariaMoByDa"
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.grcPrjProcess)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 168)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1076, 257)
        Me.pnlBody.TabIndex = 5
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnRptProcess, Me.btnProcessRefresh, Me.btnDelete, Me.btnViewImage, Me.btnPrcRespReport, Me.btnPrcDiagram})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RibbonControl1.MaxItemId = 8
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1076, 168)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnRptProcess
        '
        Me.btnRptProcess.Caption = "Process Definitions"
        Me.btnRptProcess.Id = 1
        Me.btnRptProcess.ImageOptions.SvgImage = CType(resources.GetObject("btnRptProcess.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRptProcess.Name = "btnRptProcess"
        '
        'btnProcessRefresh
        '
        Me.btnProcessRefresh.Caption = "Refresh"
        Me.btnProcessRefresh.Id = 3
        Me.btnProcessRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnProcessRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnProcessRefresh.Name = "btnProcessRefresh"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 4
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'btnViewImage
        '
        Me.btnViewImage.Caption = "View Image"
        Me.btnViewImage.Id = 5
        Me.btnViewImage.ImageOptions.SvgImage = CType(resources.GetObject("btnViewImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnViewImage.Name = "btnViewImage"
        '
        'btnPrcRespReport
        '
        Me.btnPrcRespReport.Caption = "Resp Matrix"
        Me.btnPrcRespReport.Id = 6
        Me.btnPrcRespReport.ImageOptions.SvgImage = CType(resources.GetObject("btnPrcRespReport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrcRespReport.Name = "btnPrcRespReport"
        '
        'btnPrcDiagram
        '
        Me.btnPrcDiagram.Caption = "Diagram"
        Me.btnPrcDiagram.Id = 7
        Me.btnPrcDiagram.ImageOptions.SvgImage = CType(resources.GetObject("btnPrcDiagram.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPrcDiagram.Name = "btnPrcDiagram"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrReports})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'pgrReports
        '
        Me.pgrReports.ItemLinks.Add(Me.btnProcessRefresh)
        Me.pgrReports.ItemLinks.Add(Me.btnViewImage)
        Me.pgrReports.ItemLinks.Add(Me.btnPrcDiagram)
        Me.pgrReports.ItemLinks.Add(Me.btnRptProcess)
        Me.pgrReports.ItemLinks.Add(Me.btnPrcRespReport)
        Me.pgrReports.ItemLinks.Add(Me.btnDelete)
        Me.pgrReports.MergeOrder = 0
        Me.pgrReports.Name = "pgrReports"
        Me.pgrReports.Text = "Process"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 425)
        Me.RibbonStatusBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1076, 22)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'popProcess
        '
        Me.popProcess.ItemLinks.Add(Me.btnDelete)
        Me.popProcess.Name = "popProcess"
        Me.popProcess.Ribbon = Me.RibbonControl1
        '
        'frmPrjPrcList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1076, 447)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmPrjPrcList"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "frmPrjPrcList"
        CType(Me.dgvPrcSteps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcPrjProcess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrjProcess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrcStepRaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrcInstructions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popProcess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pnlBody As Panel
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents grcPrjProcess As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvPrjProcess As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrcMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcMaDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcMaCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcMaOwn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcMaDept As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcMaFlow As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcMaNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvPrcSteps As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvPrcStepRaci As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvPrcInstructions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResourceId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRptProcess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPrcInsId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcInsSeq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcInsDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcInsNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcInsLinkDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcInsLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcInsImage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents btnProcessRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popProcess As DevExpress.XtraBars.PopupMenu
    Friend WithEvents colPrcStepId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcStepSeq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcStepDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colPrcStepNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcStep_AlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcStep_AlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcStep_AlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcStep_AlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcIns_AlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcIns_AlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcIns_AlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcIns_AlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcMa_AlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcMa_AlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcMa_AlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcMa_AlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnViewImage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents colPrcStepCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcRespAssignId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrcRespTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrcRespReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrcDiagram As DevExpress.XtraBars.BarButtonItem
End Class
