<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diaPhaseDef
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaPhaseDef))
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.grcDefPhases = New DevExpress.XtraGrid.GridControl()
        Me.dgvDefPhases = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPrjPhDefId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhDefDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhDefSort = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrjPhDefCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOkDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pnlBody.SuspendLayout()
        CType(Me.grcDefPhases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDefPhases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.grcDefPhases)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 209)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(877, 364)
        Me.pnlBody.TabIndex = 1
        '
        'grcDefPhases
        '
        Me.grcDefPhases.DataMember = "prjphdef"
        Me.grcDefPhases.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcDefPhases.Location = New System.Drawing.Point(0, 0)
        Me.grcDefPhases.MainView = Me.dgvDefPhases
        Me.grcDefPhases.Name = "grcDefPhases"
        Me.grcDefPhases.Size = New System.Drawing.Size(877, 364)
        Me.grcDefPhases.TabIndex = 2
        Me.grcDefPhases.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDefPhases})
        '
        'dgvDefPhases
        '
        Me.dgvDefPhases.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPrjPhDefId, Me.colPrjPhDefDesc, Me.colPrjPhDefSort, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colPrjPhDefCode})
        Me.dgvDefPhases.GridControl = Me.grcDefPhases
        Me.dgvDefPhases.Name = "dgvDefPhases"
        Me.dgvDefPhases.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvDefPhases.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvDefPhases.OptionsSelection.MultiSelect = True
        Me.dgvDefPhases.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.dgvDefPhases.OptionsView.ColumnAutoWidth = False
        Me.dgvDefPhases.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvDefPhases.OptionsView.RowAutoHeight = True
        Me.dgvDefPhases.OptionsView.ShowAutoFilterRow = True
        Me.dgvDefPhases.OptionsView.ShowDetailButtons = False
        Me.dgvDefPhases.OptionsView.ShowGroupPanel = False
        Me.dgvDefPhases.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPrjPhDefSort, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPrjPhDefId
        '
        Me.colPrjPhDefId.Caption = "Default Phase Id"
        Me.colPrjPhDefId.FieldName = "PrjPhDefId"
        Me.colPrjPhDefId.Name = "colPrjPhDefId"
        Me.colPrjPhDefId.OptionsColumn.ReadOnly = True
        '
        'colPrjPhDefDesc
        '
        Me.colPrjPhDefDesc.Caption = "Phase Description"
        Me.colPrjPhDefDesc.FieldName = "PrjPhDefDesc"
        Me.colPrjPhDefDesc.Name = "colPrjPhDefDesc"
        Me.colPrjPhDefDesc.Visible = True
        Me.colPrjPhDefDesc.VisibleIndex = 1
        Me.colPrjPhDefDesc.Width = 395
        '
        'colPrjPhDefSort
        '
        Me.colPrjPhDefSort.Caption = "Default Sort Order"
        Me.colPrjPhDefSort.FieldName = "PrjPhDefSort"
        Me.colPrjPhDefSort.Name = "colPrjPhDefSort"
        Me.colPrjPhDefSort.Visible = True
        Me.colPrjPhDefSort.VisibleIndex = 2
        Me.colPrjPhDefSort.Width = 161
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modfied"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        '
        'colPrjPhDefCode
        '
        Me.colPrjPhDefCode.Caption = "Phase Code"
        Me.colPrjPhDefCode.FieldName = "PrjPhDefCode"
        Me.colPrjPhDefCode.Name = "colPrjPhDefCode"
        Me.colPrjPhDefCode.Width = 159
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 629)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(773, 23)
        Me.PanelControl1.TabIndex = 2
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton1.Location = New System.Drawing.Point(621, 2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 19)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "OK"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Right
        Me.SimpleButton2.Location = New System.Drawing.Point(696, 2)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 19)
        Me.SimpleButton2.TabIndex = 0
        Me.SimpleButton2.Text = "Cancel"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnDelete, Me.btnOkDialog, Me.btnCancelDialog})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 4
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(877, 209)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 1
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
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
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgDialog, Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Default Phases"
        '
        'rpgDialog
        '
        Me.rpgDialog.ItemLinks.Add(Me.btnOkDialog)
        Me.rpgDialog.ItemLinks.Add(Me.btnCancelDialog)
        Me.rpgDialog.Name = "rpgDialog"
        Me.rpgDialog.Text = "Dialog"
        Me.rpgDialog.Visible = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDelete)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Default Phases"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 573)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(877, 39)
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'diaPhaseDef
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(877, 612)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Image = Global.Prirolio.My.Resources.Resources.PriroLio_Logo_P
        Me.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Name = "diaPhaseDef"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Import Phases"
        Me.pnlBody.ResumeLayout(False)
        CType(Me.grcDefPhases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDefPhases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlBody As Panel
    Friend WithEvents grcDefPhases As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDefPhases As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPrjPhDefId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhDefDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPhDefSort As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colPrjPhDefCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOkDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancelDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
