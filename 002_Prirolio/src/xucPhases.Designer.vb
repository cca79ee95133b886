<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucPhases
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
    Me.grcPrjPhases = New DevExpress.XtraGrid.GridControl()
    Me.dgvPrjPhases = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colPrjPhId = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhDe = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhSort = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhNo = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjMaIdPrjPhase = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhSubId = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhBillingDetail = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colAlvariaCrByPrjPhase = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colAlvariaCrByDaPrjPhase = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colAlvariaMoByPrjPhase = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colAlvariaMoByDaPrjPhase = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhGoogleLoc = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhIncTot = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
    Me.colPrjPhDefId = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhQty = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhCostLab = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhCostLabHr = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhCostMat = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhCostEqp = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhCostSub = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhCostOth = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhCostTotal = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPrjPhPriceTotal = New DevExpress.XtraGrid.Columns.GridColumn()
    CType(Me.grcPrjPhases, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dgvPrjPhases, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'grcPrjPhases
    '
    Me.grcPrjPhases.DataMember = "prjph"
    Me.grcPrjPhases.Dock = System.Windows.Forms.DockStyle.Fill
    Me.grcPrjPhases.Location = New System.Drawing.Point(0, 0)
    Me.grcPrjPhases.MainView = Me.dgvPrjPhases
    Me.grcPrjPhases.Name = "grcPrjPhases"
    Me.grcPrjPhases.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
    Me.grcPrjPhases.Size = New System.Drawing.Size(1411, 489)
    Me.grcPrjPhases.TabIndex = 3
    Me.grcPrjPhases.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvPrjPhases})
    '
    'dgvPrjPhases
    '
    Me.dgvPrjPhases.Appearance.ViewCaption.Options.UseTextOptions = True
    Me.dgvPrjPhases.Appearance.ViewCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.dgvPrjPhases.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjPhId, Me.colPrjPhDe, Me.colPrjPhSort, Me.colPrjPhNo, Me.colPrjMaIdPrjPhase, Me.colPrjPhSubId, Me.colPrjPhBillingDetail, Me.colAlvariaCrByPrjPhase, Me.colAlvariaCrByDaPrjPhase, Me.colAlvariaMoByPrjPhase, Me.colAlvariaMoByDaPrjPhase, Me.colPrjPhGoogleLoc, Me.colPrjPhIncTot, Me.colPrjPhDefId, Me.colPrjPhQty, Me.colPrjPhCostLab, Me.colPrjPhCostLabHr, Me.colPrjPhCostMat, Me.colPrjPhCostEqp, Me.colPrjPhCostSub, Me.colPrjPhCostOth, Me.colPrjPhCostTotal, Me.colPrjPhPriceTotal})
    Me.dgvPrjPhases.GridControl = Me.grcPrjPhases
    Me.dgvPrjPhases.Name = "dgvPrjPhases"
    Me.dgvPrjPhases.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
    Me.dgvPrjPhases.OptionsSelection.MultiSelect = True
    Me.dgvPrjPhases.OptionsView.ColumnAutoWidth = False
    Me.dgvPrjPhases.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
    Me.dgvPrjPhases.OptionsView.ShowGroupPanel = False
    Me.dgvPrjPhases.OptionsView.ShowViewCaption = True
    Me.dgvPrjPhases.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjPhSort, DevExpress.Data.ColumnSortOrder.Ascending)})
    Me.dgvPrjPhases.ViewCaption = "Phases"
    Me.dgvPrjPhases.ViewCaptionHeight = 30
    '
    'colPrjPhId
    '
    Me.colPrjPhId.Caption = "Phase Id"
    Me.colPrjPhId.FieldName = "PrjPhId"
    Me.colPrjPhId.Name = "colPrjPhId"
    '
    'colPrjPhDe
    '
    Me.colPrjPhDe.Caption = "Description"
    Me.colPrjPhDe.FieldName = "PrjPhDe"
    Me.colPrjPhDe.Name = "colPrjPhDe"
    Me.colPrjPhDe.Visible = True
    Me.colPrjPhDe.VisibleIndex = 0
    Me.colPrjPhDe.Width = 438
    '
    'colPrjPhSort
    '
    Me.colPrjPhSort.Caption = "Phase Sort Value"
    Me.colPrjPhSort.FieldName = "PrjPhSort"
    Me.colPrjPhSort.Name = "colPrjPhSort"
    Me.colPrjPhSort.Visible = True
    Me.colPrjPhSort.VisibleIndex = 1
    Me.colPrjPhSort.Width = 116
    '
    'colPrjPhNo
    '
    Me.colPrjPhNo.Caption = "Notes"
    Me.colPrjPhNo.FieldName = "PrjPhNo"
    Me.colPrjPhNo.Name = "colPrjPhNo"
    Me.colPrjPhNo.Visible = True
    Me.colPrjPhNo.VisibleIndex = 2
    Me.colPrjPhNo.Width = 116
    '
    'colPrjMaIdPrjPhase
    '
    Me.colPrjMaIdPrjPhase.Caption = "Project"
    Me.colPrjMaIdPrjPhase.FieldName = "PrjMaId"
    Me.colPrjMaIdPrjPhase.Name = "colPrjMaIdPrjPhase"
    '
    'colPrjPhSubId
    '
    Me.colPrjPhSubId.Caption = "Sub-Total ID"
    Me.colPrjPhSubId.FieldName = "PrjPhSubId"
    Me.colPrjPhSubId.Name = "colPrjPhSubId"
    '
    'colPrjPhBillingDetail
    '
    Me.colPrjPhBillingDetail.Caption = "Billing Detail"
    Me.colPrjPhBillingDetail.FieldName = "PrjPhBillingDetail"
    Me.colPrjPhBillingDetail.Name = "colPrjPhBillingDetail"
    '
    'colAlvariaCrByPrjPhase
    '
    Me.colAlvariaCrByPrjPhase.Caption = "Created By"
    Me.colAlvariaCrByPrjPhase.FieldName = "AlvariaCrBy"
    Me.colAlvariaCrByPrjPhase.Name = "colAlvariaCrByPrjPhase"
    '
    'colAlvariaCrByDaPrjPhase
    '
    Me.colAlvariaCrByDaPrjPhase.Caption = "Created"
    Me.colAlvariaCrByDaPrjPhase.FieldName = "AlvariaCrByDa"
    Me.colAlvariaCrByDaPrjPhase.Name = "colAlvariaCrByDaPrjPhase"
    '
    'colAlvariaMoByPrjPhase
    '
    Me.colAlvariaMoByPrjPhase.Caption = "Modified By"
    Me.colAlvariaMoByPrjPhase.FieldName = "AlvariaMoBy"
    Me.colAlvariaMoByPrjPhase.Name = "colAlvariaMoByPrjPhase"
    '
    'colAlvariaMoByDaPrjPhase
    '
    Me.colAlvariaMoByDaPrjPhase.Caption = "Modified"
    Me.colAlvariaMoByDaPrjPhase.FieldName = "AlvariaMoByDa"
    Me.colAlvariaMoByDaPrjPhase.Name = "colAlvariaMoByDaPrjPhase"
    '
    'colPrjPhGoogleLoc
    '
    Me.colPrjPhGoogleLoc.Caption = "Map Link"
    Me.colPrjPhGoogleLoc.FieldName = "PrjPhGoogleLoc"
    Me.colPrjPhGoogleLoc.Name = "colPrjPhGoogleLoc"
    '
    'colPrjPhIncTot
    '
    Me.colPrjPhIncTot.Caption = "Include in Total"
    Me.colPrjPhIncTot.ColumnEdit = Me.RepositoryItemCheckEdit2
    Me.colPrjPhIncTot.FieldName = "PrjPhIncTot"
    Me.colPrjPhIncTot.Name = "colPrjPhIncTot"
    '
    'RepositoryItemCheckEdit2
    '
    Me.RepositoryItemCheckEdit2.AutoHeight = False
    Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
    Me.RepositoryItemCheckEdit2.ValueChecked = 1
    Me.RepositoryItemCheckEdit2.ValueUnchecked = 0
    '
    'colPrjPhDefId
    '
    Me.colPrjPhDefId.Caption = "Default Phase"
    Me.colPrjPhDefId.FieldName = "PrjPhDefId"
    Me.colPrjPhDefId.Name = "colPrjPhDefId"
    '
    'colPrjPhQty
    '
    Me.colPrjPhQty.Caption = "Phase Qty"
    Me.colPrjPhQty.FieldName = "PrjPhQty"
    Me.colPrjPhQty.Name = "colPrjPhQty"
    '
    'colPrjPhCostLab
    '
    Me.colPrjPhCostLab.Caption = "Labor Cost"
    Me.colPrjPhCostLab.DisplayFormat.FormatString = "c2"
    Me.colPrjPhCostLab.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPrjPhCostLab.FieldName = "PrjPhCostLab"
    Me.colPrjPhCostLab.Name = "colPrjPhCostLab"
    Me.colPrjPhCostLab.Visible = True
    Me.colPrjPhCostLab.VisibleIndex = 5
    Me.colPrjPhCostLab.Width = 100
    '
    'colPrjPhCostLabHr
    '
    Me.colPrjPhCostLabHr.Caption = "Labor Hours"
    Me.colPrjPhCostLabHr.FieldName = "PrjPhCostLabHr"
    Me.colPrjPhCostLabHr.Name = "colPrjPhCostLabHr"
    Me.colPrjPhCostLabHr.Visible = True
    Me.colPrjPhCostLabHr.VisibleIndex = 6
    Me.colPrjPhCostLabHr.Width = 100
    '
    'colPrjPhCostMat
    '
    Me.colPrjPhCostMat.Caption = "Materials"
    Me.colPrjPhCostMat.DisplayFormat.FormatString = "c2"
    Me.colPrjPhCostMat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPrjPhCostMat.FieldName = "PrjPhCostMat"
    Me.colPrjPhCostMat.Name = "colPrjPhCostMat"
    Me.colPrjPhCostMat.Visible = True
    Me.colPrjPhCostMat.VisibleIndex = 7
    Me.colPrjPhCostMat.Width = 100
    '
    'colPrjPhCostEqp
    '
    Me.colPrjPhCostEqp.Caption = "Equipment"
    Me.colPrjPhCostEqp.DisplayFormat.FormatString = "c2"
    Me.colPrjPhCostEqp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPrjPhCostEqp.FieldName = "PrjPhCostEqp"
    Me.colPrjPhCostEqp.Name = "colPrjPhCostEqp"
    Me.colPrjPhCostEqp.Visible = True
    Me.colPrjPhCostEqp.VisibleIndex = 8
    Me.colPrjPhCostEqp.Width = 100
    '
    'colPrjPhCostSub
    '
    Me.colPrjPhCostSub.Caption = "Subs"
    Me.colPrjPhCostSub.DisplayFormat.FormatString = "c2"
    Me.colPrjPhCostSub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPrjPhCostSub.FieldName = "PrjPhCostSub"
    Me.colPrjPhCostSub.Name = "colPrjPhCostSub"
    Me.colPrjPhCostSub.Visible = True
    Me.colPrjPhCostSub.VisibleIndex = 9
    Me.colPrjPhCostSub.Width = 100
    '
    'colPrjPhCostOth
    '
    Me.colPrjPhCostOth.Caption = "Other"
    Me.colPrjPhCostOth.DisplayFormat.FormatString = "c2"
    Me.colPrjPhCostOth.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPrjPhCostOth.FieldName = "PrjPhCostOth"
    Me.colPrjPhCostOth.Name = "colPrjPhCostOth"
    Me.colPrjPhCostOth.Visible = True
    Me.colPrjPhCostOth.VisibleIndex = 10
    Me.colPrjPhCostOth.Width = 100
    '
    'colPrjPhCostTotal
    '
    Me.colPrjPhCostTotal.Caption = "Total Cost"
    Me.colPrjPhCostTotal.DisplayFormat.FormatString = "c2"
    Me.colPrjPhCostTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPrjPhCostTotal.FieldName = "PrjPhCostTotal"
    Me.colPrjPhCostTotal.Name = "colPrjPhCostTotal"
    Me.colPrjPhCostTotal.Visible = True
    Me.colPrjPhCostTotal.VisibleIndex = 4
    Me.colPrjPhCostTotal.Width = 100
    '
    'colPrjPhPriceTotal
    '
    Me.colPrjPhPriceTotal.Caption = "Price Total"
    Me.colPrjPhPriceTotal.DisplayFormat.FormatString = "c2"
    Me.colPrjPhPriceTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPrjPhPriceTotal.FieldName = "PrjPhPriceTotal"
    Me.colPrjPhPriceTotal.Name = "colPrjPhPriceTotal"
    Me.colPrjPhPriceTotal.Visible = True
    Me.colPrjPhPriceTotal.VisibleIndex = 3
    Me.colPrjPhPriceTotal.Width = 100
    '
    'xucPhases
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.grcPrjPhases)
    Me.Name = "xucPhases"
    Me.Size = New System.Drawing.Size(1411, 489)
    CType(Me.grcPrjPhases, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dgvPrjPhases, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents grcPrjPhases As DevExpress.XtraGrid.GridControl
  Friend WithEvents dgvPrjPhases As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colPrjPhId As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhDe As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhSort As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhNo As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjMaIdPrjPhase As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhSubId As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhBillingDetail As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colAlvariaCrByPrjPhase As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colAlvariaCrByDaPrjPhase As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colAlvariaMoByPrjPhase As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colAlvariaMoByDaPrjPhase As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhGoogleLoc As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhIncTot As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
  Friend WithEvents colPrjPhDefId As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhQty As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhCostLab As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhCostMat As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhCostEqp As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhCostSub As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhCostOth As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhCostTotal As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPrjPhPriceTotal As DevExpress.XtraGrid.Columns.GridColumn

End Class
