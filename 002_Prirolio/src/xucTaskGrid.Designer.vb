<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucTaskGrid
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
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.grcTasks = New DevExpress.XtraGrid.GridControl()
        Me.dgvTasks = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoCosMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoResMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaCa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaDaCom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaDaDue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaDwgId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaImage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaRes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaStId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaTyId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmtg_agenda_Id_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmtg_ma_Id_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTdeMaId_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colasset_ma_Id_Iss = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssMaPriority = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 1
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1117, 208)
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'grcTasks
        '
        Me.grcTasks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcTasks.Location = New System.Drawing.Point(0, 208)
        Me.grcTasks.MainView = Me.dgvTasks
        Me.grcTasks.MenuManager = Me.RibbonControl1
        Me.grcTasks.Name = "grcTasks"
        Me.grcTasks.Size = New System.Drawing.Size(1117, 365)
        Me.grcTasks.TabIndex = 1
        Me.grcTasks.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvTasks})
        '
        'dgvTasks
        '
        Me.dgvTasks.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoCosMaId_Iss, Me.colCmoPayMaId_Iss, Me.colCmoResMaId_Iss, Me.colCorMaId_Iss, Me.colIssMaCa, Me.colIssMaDaCom, Me.colIssMaDaDue, Me.colIssMaDe, Me.colIssMaDwgId, Me.colIssMaId, Me.colIssMaImage, Me.colIssMaNo, Me.colIssMaRef, Me.colIssMaRes, Me.colIssMaStId, Me.colIssMaTyId, Me.colmtg_agenda_Id_Iss, Me.colmtg_ma_Id_Iss, Me.colPrjMaId_Iss, Me.colPrjPhId_Iss, Me.colAlvariaCrBy_Iss, Me.colAlvariaCrByDa_Iss, Me.colAlvariaMoBy_Iss, Me.colAlvariaMoByDa_Iss, Me.colTdeMaId_Iss, Me.colasset_ma_Id_Iss, Me.colIssMaPriority})
        Me.dgvTasks.GridControl = Me.grcTasks
        Me.dgvTasks.Name = "dgvTasks"
        Me.dgvTasks.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvTasks.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvTasks.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvTasks.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvTasks.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvTasks.OptionsMenu.ShowConditionalFormattingItem = True
        Me.dgvTasks.OptionsSelection.MultiSelect = True
        Me.dgvTasks.OptionsView.ColumnAutoWidth = False
        Me.dgvTasks.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvTasks.OptionsView.RowAutoHeight = True
        Me.dgvTasks.OptionsView.ShowAutoFilterRow = True
        Me.dgvTasks.OptionsView.ShowDetailButtons = False
        Me.dgvTasks.ViewCaption = "Tasks"
        '
        'colCmoCosMaId_Iss
        '
        Me.colCmoCosMaId_Iss.Caption = "Work Task"
        Me.colCmoCosMaId_Iss.FieldName = "CmoCosMaId"
        Me.colCmoCosMaId_Iss.Name = "colCmoCosMaId_Iss"
        Me.colCmoCosMaId_Iss.OptionsColumn.AllowEdit = False
        '
        'colCmoPayMaId_Iss
        '
        Me.colCmoPayMaId_Iss.Caption = "Pay Item"
        Me.colCmoPayMaId_Iss.FieldName = "CmoPayMaId"
        Me.colCmoPayMaId_Iss.Name = "colCmoPayMaId_Iss"
        Me.colCmoPayMaId_Iss.OptionsColumn.AllowEdit = False
        '
        'colCmoResMaId_Iss
        '
        Me.colCmoResMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoResMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colCmoResMaId_Iss.Caption = "Resource"
        Me.colCmoResMaId_Iss.FieldName = "CmoResMaId"
        Me.colCmoResMaId_Iss.Name = "colCmoResMaId_Iss"
        Me.colCmoResMaId_Iss.OptionsColumn.AllowEdit = False
        '
        'colCorMaId_Iss
        '
        Me.colCorMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colCorMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colCorMaId_Iss.Caption = "Work Order"
        Me.colCorMaId_Iss.FieldName = "CorMaId"
        Me.colCorMaId_Iss.Name = "colCorMaId_Iss"
        '
        'colIssMaCa
        '
        Me.colIssMaCa.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaCa.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaCa.Caption = "Category"
        Me.colIssMaCa.FieldName = "IssMaCa"
        Me.colIssMaCa.Name = "colIssMaCa"
        Me.colIssMaCa.Visible = True
        Me.colIssMaCa.VisibleIndex = 7
        Me.colIssMaCa.Width = 176
        '
        'colIssMaDaCom
        '
        Me.colIssMaDaCom.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDaCom.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaCom.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDaCom.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaDaCom.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaCom.Caption = "Completed Date"
        Me.colIssMaDaCom.FieldName = "IssMaDaCom"
        Me.colIssMaDaCom.Name = "colIssMaDaCom"
        Me.colIssMaDaCom.Width = 104
        '
        'colIssMaDaDue
        '
        Me.colIssMaDaDue.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDaDue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaDue.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDaDue.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaDaDue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaDaDue.Caption = "Due Date"
        Me.colIssMaDaDue.FieldName = "IssMaDaDue"
        Me.colIssMaDaDue.Name = "colIssMaDaDue"
        Me.colIssMaDaDue.Visible = True
        Me.colIssMaDaDue.VisibleIndex = 5
        Me.colIssMaDaDue.Width = 110
        '
        'colIssMaDe
        '
        Me.colIssMaDe.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDe.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDe.Caption = "Description"
        Me.colIssMaDe.FieldName = "IssMaDe"
        Me.colIssMaDe.Name = "colIssMaDe"
        Me.colIssMaDe.Visible = True
        Me.colIssMaDe.VisibleIndex = 1
        Me.colIssMaDe.Width = 366
        '
        'colIssMaDwgId
        '
        Me.colIssMaDwgId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaDwgId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaDwgId.Caption = "Drawing"
        Me.colIssMaDwgId.FieldName = "IssMaDwgId"
        Me.colIssMaDwgId.Name = "colIssMaDwgId"
        '
        'colIssMaId
        '
        Me.colIssMaId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaId.Caption = "Issue Id"
        Me.colIssMaId.FieldName = "IssMaId"
        Me.colIssMaId.Name = "colIssMaId"
        Me.colIssMaId.OptionsColumn.AllowEdit = False
        Me.colIssMaId.Visible = True
        Me.colIssMaId.VisibleIndex = 0
        '
        'colIssMaImage
        '
        Me.colIssMaImage.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaImage.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaImage.Caption = "Image"
        Me.colIssMaImage.FieldName = "IssMaImage"
        Me.colIssMaImage.Name = "colIssMaImage"
        Me.colIssMaImage.Width = 116
        '
        'colIssMaNo
        '
        Me.colIssMaNo.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaNo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaNo.Caption = "Notes"
        Me.colIssMaNo.FieldName = "IssMaNo"
        Me.colIssMaNo.Name = "colIssMaNo"
        Me.colIssMaNo.Visible = True
        Me.colIssMaNo.VisibleIndex = 8
        Me.colIssMaNo.Width = 470
        '
        'colIssMaRef
        '
        Me.colIssMaRef.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaRef.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaRef.Caption = "Reference"
        Me.colIssMaRef.FieldName = "IssMaRef"
        Me.colIssMaRef.Name = "colIssMaRef"
        '
        'colIssMaRes
        '
        Me.colIssMaRes.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaRes.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaRes.Caption = "Responsible"
        Me.colIssMaRes.FieldName = "IssMaRes"
        Me.colIssMaRes.Name = "colIssMaRes"
        Me.colIssMaRes.Visible = True
        Me.colIssMaRes.VisibleIndex = 4
        Me.colIssMaRes.Width = 180
        '
        'colIssMaStId
        '
        Me.colIssMaStId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaStId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colIssMaStId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaStId.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssMaStId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssMaStId.Caption = "Status"
        Me.colIssMaStId.FieldName = "IssMaStId"
        Me.colIssMaStId.Name = "colIssMaStId"
        Me.colIssMaStId.Visible = True
        Me.colIssMaStId.VisibleIndex = 2
        Me.colIssMaStId.Width = 137
        '
        'colIssMaTyId
        '
        Me.colIssMaTyId.AppearanceCell.Options.UseTextOptions = True
        Me.colIssMaTyId.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colIssMaTyId.Caption = "Type"
        Me.colIssMaTyId.FieldName = "IssMaTyId"
        Me.colIssMaTyId.Name = "colIssMaTyId"
        Me.colIssMaTyId.Visible = True
        Me.colIssMaTyId.VisibleIndex = 6
        Me.colIssMaTyId.Width = 194
        '
        'colmtg_agenda_Id_Iss
        '
        Me.colmtg_agenda_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colmtg_agenda_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colmtg_agenda_Id_Iss.Caption = "Mtg Agenda"
        Me.colmtg_agenda_Id_Iss.FieldName = "mtg_agenda_Id"
        Me.colmtg_agenda_Id_Iss.Name = "colmtg_agenda_Id_Iss"
        Me.colmtg_agenda_Id_Iss.OptionsColumn.AllowEdit = False
        '
        'colmtg_ma_Id_Iss
        '
        Me.colmtg_ma_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colmtg_ma_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colmtg_ma_Id_Iss.Caption = "Meeting"
        Me.colmtg_ma_Id_Iss.FieldName = "mtg_ma_Id"
        Me.colmtg_ma_Id_Iss.Name = "colmtg_ma_Id_Iss"
        Me.colmtg_ma_Id_Iss.OptionsColumn.AllowEdit = False
        '
        'colPrjMaId_Iss
        '
        Me.colPrjMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrjMaId_Iss.Caption = "Project"
        Me.colPrjMaId_Iss.FieldName = "PrjMaId"
        Me.colPrjMaId_Iss.Name = "colPrjMaId_Iss"
        '
        'colPrjPhId_Iss
        '
        Me.colPrjPhId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colPrjPhId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrjPhId_Iss.Caption = "Phase"
        Me.colPrjPhId_Iss.FieldName = "PrjPhId"
        Me.colPrjPhId_Iss.Name = "colPrjPhId_Iss"
        '
        'colAlvariaCrBy_Iss
        '
        Me.colAlvariaCrBy_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaCrBy_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaCrBy_Iss.Caption = "Created By"
        Me.colAlvariaCrBy_Iss.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy_Iss.Name = "colAlvariaCrBy_Iss"
        Me.colAlvariaCrBy_Iss.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrBy_Iss.Width = 176
        '
        'colAlvariaCrByDa_Iss
        '
        Me.colAlvariaCrByDa_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Iss.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaCrByDa_Iss.AppearanceHeader.Options.UseTextOptions = True
        Me.colAlvariaCrByDa_Iss.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAlvariaCrByDa_Iss.Caption = "Created"
        Me.colAlvariaCrByDa_Iss.DisplayFormat.FormatString = "g"
        Me.colAlvariaCrByDa_Iss.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa_Iss.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa_Iss.Name = "colAlvariaCrByDa_Iss"
        Me.colAlvariaCrByDa_Iss.OptionsColumn.AllowEdit = False
        Me.colAlvariaCrByDa_Iss.Width = 112
        '
        'colAlvariaMoBy_Iss
        '
        Me.colAlvariaMoBy_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaMoBy_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaMoBy_Iss.Caption = "Modified By"
        Me.colAlvariaMoBy_Iss.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy_Iss.Name = "colAlvariaMoBy_Iss"
        Me.colAlvariaMoBy_Iss.OptionsColumn.AllowEdit = False
        '
        'colAlvariaMoByDa_Iss
        '
        Me.colAlvariaMoByDa_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colAlvariaMoByDa_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colAlvariaMoByDa_Iss.Caption = "Modified"
        Me.colAlvariaMoByDa_Iss.DisplayFormat.FormatString = "g"
        Me.colAlvariaMoByDa_Iss.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa_Iss.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa_Iss.Name = "colAlvariaMoByDa_Iss"
        Me.colAlvariaMoByDa_Iss.OptionsColumn.AllowEdit = False
        '
        'colTdeMaId_Iss
        '
        Me.colTdeMaId_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colTdeMaId_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colTdeMaId_Iss.Caption = "Trade"
        Me.colTdeMaId_Iss.FieldName = "TdeMaId"
        Me.colTdeMaId_Iss.Name = "colTdeMaId_Iss"
        '
        'colasset_ma_Id_Iss
        '
        Me.colasset_ma_Id_Iss.AppearanceCell.Options.UseTextOptions = True
        Me.colasset_ma_Id_Iss.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colasset_ma_Id_Iss.Caption = "Asset"
        Me.colasset_ma_Id_Iss.FieldName = "asset_ma_id"
        Me.colasset_ma_Id_Iss.Name = "colasset_ma_Id_Iss"
        Me.colasset_ma_Id_Iss.Width = 391
        '
        'colIssMaPriority
        '
        Me.colIssMaPriority.Caption = "Priority"
        Me.colIssMaPriority.FieldName = "IssMaPriority"
        Me.colIssMaPriority.Name = "colIssMaPriority"
        Me.colIssMaPriority.Visible = True
        Me.colIssMaPriority.VisibleIndex = 3
        Me.colIssMaPriority.Width = 125
        '
        'xucTaskGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcTasks)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "xucTaskGrid"
        Me.Size = New System.Drawing.Size(1117, 573)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTasks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grcTasks As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvTasks As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoCosMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoResMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaCa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDaCom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDaDue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaDwgId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaImage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaRef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaRes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaStId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaTyId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmtg_agenda_Id_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmtg_ma_Id_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTdeMaId_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colasset_ma_Id_Iss As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssMaPriority As DevExpress.XtraGrid.Columns.GridColumn

End Class
