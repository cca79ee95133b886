<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSqlUpdates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSqlUpdates))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRunSqlUpdate = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrSqlUpdates = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcSqlUpdates = New DevExpress.XtraGrid.GridControl()
        Me.dgvSqlUpdates = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAlvariaSqlId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaSqlVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSqlStatement = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colAlvariaSqlDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.tnpSqlUpdates = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.tnpSqlUpdateResults = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grcSqlUpdateResults = New DevExpress.XtraGrid.GridControl()
        Me.dgvSqlUpdateResults = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAlvariaSqlId_Result = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaSqlVersion_Result = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaSqlStatement_Result = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colAlvariaSqlDesc_Result = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colAlvariaSqlNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaSqlStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaSqlDateUpdated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaInstance = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcSqlUpdates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSqlUpdates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.tnpSqlUpdates.SuspendLayout()
        Me.tnpSqlUpdateResults.SuspendLayout()
        CType(Me.grcSqlUpdateResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSqlUpdateResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnRunSqlUpdate})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 2
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1111, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnRunSqlUpdate
        '
        Me.btnRunSqlUpdate.Caption = "Run SQL Update"
        Me.btnRunSqlUpdate.Id = 1
        Me.btnRunSqlUpdate.ImageOptions.SvgImage = CType(resources.GetObject("btnRunSqlUpdate.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRunSqlUpdate.Name = "btnRunSqlUpdate"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrSqlUpdates})
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrSqlUpdates
        '
        Me.pgrSqlUpdates.ItemLinks.Add(Me.btnRunSqlUpdate)
        Me.pgrSqlUpdates.Name = "pgrSqlUpdates"
        Me.pgrSqlUpdates.Text = "SQL Updates"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 643)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1111, 39)
        '
        'grcSqlUpdates
        '
        Me.grcSqlUpdates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcSqlUpdates.Location = New System.Drawing.Point(0, 0)
        Me.grcSqlUpdates.MainView = Me.dgvSqlUpdates
        Me.grcSqlUpdates.MenuManager = Me.RibbonControl
        Me.grcSqlUpdates.Name = "grcSqlUpdates"
        Me.grcSqlUpdates.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit1, Me.RepositoryItemMemoEdit1})
        Me.grcSqlUpdates.Size = New System.Drawing.Size(1111, 393)
        Me.grcSqlUpdates.TabIndex = 2
        Me.grcSqlUpdates.UseEmbeddedNavigator = True
        Me.grcSqlUpdates.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvSqlUpdates})
        '
        'dgvSqlUpdates
        '
        Me.dgvSqlUpdates.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlvariaSqlId, Me.colAlvariaSqlVersion, Me.colSqlStatement, Me.colAlvariaSqlDesc})
        Me.dgvSqlUpdates.GridControl = Me.grcSqlUpdates
        Me.dgvSqlUpdates.Name = "dgvSqlUpdates"
        Me.dgvSqlUpdates.NewItemRowText = "New Row"
        Me.dgvSqlUpdates.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvSqlUpdates.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvSqlUpdates.OptionsNavigation.AutoFocusNewRow = True
        Me.dgvSqlUpdates.OptionsView.ColumnAutoWidth = False
        Me.dgvSqlUpdates.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvSqlUpdates.OptionsView.RowAutoHeight = True
        Me.dgvSqlUpdates.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAlvariaSqlId, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colAlvariaSqlId
        '
        Me.colAlvariaSqlId.Caption = "SQL Update Id"
        Me.colAlvariaSqlId.FieldName = "AlvariaSqlId"
        Me.colAlvariaSqlId.Name = "colAlvariaSqlId"
        Me.colAlvariaSqlId.OptionsColumn.ReadOnly = True
        Me.colAlvariaSqlId.Visible = True
        Me.colAlvariaSqlId.VisibleIndex = 0
        Me.colAlvariaSqlId.Width = 113
        '
        'colAlvariaSqlVersion
        '
        Me.colAlvariaSqlVersion.Caption = "Software Version"
        Me.colAlvariaSqlVersion.FieldName = "AlvariaSqlVersion"
        Me.colAlvariaSqlVersion.Name = "colAlvariaSqlVersion"
        Me.colAlvariaSqlVersion.Visible = True
        Me.colAlvariaSqlVersion.VisibleIndex = 1
        Me.colAlvariaSqlVersion.Width = 169
        '
        'colSqlStatement
        '
        Me.colSqlStatement.Caption = "SQL Statement"
        Me.colSqlStatement.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colSqlStatement.FieldName = "AlvariaSqlStatement"
        Me.colSqlStatement.Name = "colSqlStatement"
        Me.colSqlStatement.Visible = True
        Me.colSqlStatement.VisibleIndex = 3
        Me.colSqlStatement.Width = 391
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colAlvariaSqlDesc
        '
        Me.colAlvariaSqlDesc.Caption = "Description"
        Me.colAlvariaSqlDesc.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colAlvariaSqlDesc.FieldName = "AlvariaSqlDesc"
        Me.colAlvariaSqlDesc.Name = "colAlvariaSqlDesc"
        Me.colAlvariaSqlDesc.Visible = True
        Me.colAlvariaSqlDesc.VisibleIndex = 2
        Me.colAlvariaSqlDesc.Width = 450
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.tnpSqlUpdates)
        Me.TabPane1.Controls.Add(Me.tnpSqlUpdateResults)
        Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPane1.Location = New System.Drawing.Point(0, 209)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.tnpSqlUpdates, Me.tnpSqlUpdateResults})
        Me.TabPane1.RegularSize = New System.Drawing.Size(1111, 434)
        Me.TabPane1.SelectedPage = Me.tnpSqlUpdates
        Me.TabPane1.Size = New System.Drawing.Size(1111, 434)
        Me.TabPane1.TabIndex = 5
        Me.TabPane1.Text = "TabPane1"
        '
        'tnpSqlUpdates
        '
        Me.tnpSqlUpdates.Caption = "SQL Updates"
        Me.tnpSqlUpdates.Controls.Add(Me.grcSqlUpdates)
        Me.tnpSqlUpdates.Name = "tnpSqlUpdates"
        Me.tnpSqlUpdates.Size = New System.Drawing.Size(1111, 393)
        '
        'tnpSqlUpdateResults
        '
        Me.tnpSqlUpdateResults.Caption = "SQL Update Results"
        Me.tnpSqlUpdateResults.Controls.Add(Me.grcSqlUpdateResults)
        Me.tnpSqlUpdateResults.Name = "tnpSqlUpdateResults"
        Me.tnpSqlUpdateResults.Size = New System.Drawing.Size(1111, 393)
        '
        'grcSqlUpdateResults
        '
        Me.grcSqlUpdateResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcSqlUpdateResults.Location = New System.Drawing.Point(0, 0)
        Me.grcSqlUpdateResults.MainView = Me.dgvSqlUpdateResults
        Me.grcSqlUpdateResults.MenuManager = Me.RibbonControl
        Me.grcSqlUpdateResults.Name = "grcSqlUpdateResults"
        Me.grcSqlUpdateResults.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit2, Me.RepositoryItemMemoEdit2})
        Me.grcSqlUpdateResults.Size = New System.Drawing.Size(1111, 393)
        Me.grcSqlUpdateResults.TabIndex = 3
        Me.grcSqlUpdateResults.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvSqlUpdateResults})
        '
        'dgvSqlUpdateResults
        '
        Me.dgvSqlUpdateResults.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlvariaSqlId_Result, Me.colAlvariaSqlVersion_Result, Me.colAlvariaSqlStatement_Result, Me.colAlvariaSqlDesc_Result, Me.colAlvariaSqlNotes, Me.colAlvariaSqlStatus, Me.colAlvariaSqlDateUpdated, Me.colAlvariaCompany, Me.colAlvariaInstance})
        Me.dgvSqlUpdateResults.GridControl = Me.grcSqlUpdateResults
        Me.dgvSqlUpdateResults.Name = "dgvSqlUpdateResults"
        Me.dgvSqlUpdateResults.NewItemRowText = "New Row"
        Me.dgvSqlUpdateResults.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Me.dgvSqlUpdateResults.OptionsView.ColumnAutoWidth = False
        Me.dgvSqlUpdateResults.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvSqlUpdateResults.OptionsView.RowAutoHeight = True
        Me.dgvSqlUpdateResults.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAlvariaSqlId_Result, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colAlvariaSqlId_Result
        '
        Me.colAlvariaSqlId_Result.Caption = "SQL Update Id"
        Me.colAlvariaSqlId_Result.FieldName = "AlvariaSqlId"
        Me.colAlvariaSqlId_Result.Name = "colAlvariaSqlId_Result"
        Me.colAlvariaSqlId_Result.OptionsColumn.ReadOnly = True
        Me.colAlvariaSqlId_Result.Visible = True
        Me.colAlvariaSqlId_Result.VisibleIndex = 0
        Me.colAlvariaSqlId_Result.Width = 143
        '
        'colAlvariaSqlVersion_Result
        '
        Me.colAlvariaSqlVersion_Result.Caption = "Software Version"
        Me.colAlvariaSqlVersion_Result.FieldName = "AlvariaSqlVersion"
        Me.colAlvariaSqlVersion_Result.Name = "colAlvariaSqlVersion_Result"
        Me.colAlvariaSqlVersion_Result.OptionsColumn.ReadOnly = True
        Me.colAlvariaSqlVersion_Result.Width = 169
        '
        'colAlvariaSqlStatement_Result
        '
        Me.colAlvariaSqlStatement_Result.Caption = "SQL Statement"
        Me.colAlvariaSqlStatement_Result.ColumnEdit = Me.RepositoryItemMemoExEdit2
        Me.colAlvariaSqlStatement_Result.FieldName = "AlvariaSqlStatement"
        Me.colAlvariaSqlStatement_Result.Name = "colAlvariaSqlStatement_Result"
        Me.colAlvariaSqlStatement_Result.OptionsColumn.ReadOnly = True
        Me.colAlvariaSqlStatement_Result.Visible = True
        Me.colAlvariaSqlStatement_Result.VisibleIndex = 6
        Me.colAlvariaSqlStatement_Result.Width = 146
        '
        'RepositoryItemMemoExEdit2
        '
        Me.RepositoryItemMemoExEdit2.AutoHeight = False
        Me.RepositoryItemMemoExEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.RepositoryItemMemoExEdit2.Name = "RepositoryItemMemoExEdit2"
        '
        'colAlvariaSqlDesc_Result
        '
        Me.colAlvariaSqlDesc_Result.Caption = "Description"
        Me.colAlvariaSqlDesc_Result.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colAlvariaSqlDesc_Result.FieldName = "AlvariaSqlDesc"
        Me.colAlvariaSqlDesc_Result.Name = "colAlvariaSqlDesc_Result"
        Me.colAlvariaSqlDesc_Result.OptionsColumn.ReadOnly = True
        Me.colAlvariaSqlDesc_Result.Visible = True
        Me.colAlvariaSqlDesc_Result.VisibleIndex = 1
        Me.colAlvariaSqlDesc_Result.Width = 362
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'colAlvariaSqlNotes
        '
        Me.colAlvariaSqlNotes.Caption = "Notes"
        Me.colAlvariaSqlNotes.FieldName = "AlvariaSqlNotes"
        Me.colAlvariaSqlNotes.Name = "colAlvariaSqlNotes"
        Me.colAlvariaSqlNotes.OptionsColumn.ReadOnly = True
        Me.colAlvariaSqlNotes.Visible = True
        Me.colAlvariaSqlNotes.VisibleIndex = 7
        Me.colAlvariaSqlNotes.Width = 343
        '
        'colAlvariaSqlStatus
        '
        Me.colAlvariaSqlStatus.Caption = "Status"
        Me.colAlvariaSqlStatus.FieldName = "AlvariaSqlStatus"
        Me.colAlvariaSqlStatus.Name = "colAlvariaSqlStatus"
        Me.colAlvariaSqlStatus.OptionsColumn.ReadOnly = True
        Me.colAlvariaSqlStatus.Visible = True
        Me.colAlvariaSqlStatus.VisibleIndex = 2
        Me.colAlvariaSqlStatus.Width = 137
        '
        'colAlvariaSqlDateUpdated
        '
        Me.colAlvariaSqlDateUpdated.Caption = "Date Updated"
        Me.colAlvariaSqlDateUpdated.FieldName = "AlvariaSqlDateUpdated"
        Me.colAlvariaSqlDateUpdated.Name = "colAlvariaSqlDateUpdated"
        Me.colAlvariaSqlDateUpdated.OptionsColumn.ReadOnly = True
        Me.colAlvariaSqlDateUpdated.Visible = True
        Me.colAlvariaSqlDateUpdated.VisibleIndex = 3
        Me.colAlvariaSqlDateUpdated.Width = 128
        '
        'colAlvariaCompany
        '
        Me.colAlvariaCompany.Caption = "Company"
        Me.colAlvariaCompany.FieldName = "AlvariaCompany"
        Me.colAlvariaCompany.Name = "colAlvariaCompany"
        Me.colAlvariaCompany.OptionsColumn.ReadOnly = True
        Me.colAlvariaCompany.Visible = True
        Me.colAlvariaCompany.VisibleIndex = 5
        Me.colAlvariaCompany.Width = 222
        '
        'colAlvariaInstance
        '
        Me.colAlvariaInstance.Caption = "Instance"
        Me.colAlvariaInstance.FieldName = "AlvariaInstance"
        Me.colAlvariaInstance.Name = "colAlvariaInstance"
        Me.colAlvariaInstance.OptionsColumn.ReadOnly = True
        Me.colAlvariaInstance.Visible = True
        Me.colAlvariaInstance.VisibleIndex = 4
        Me.colAlvariaInstance.Width = 143
        '
        'frmSqlUpdates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1111, 682)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmSqlUpdates"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmSqlUpdates"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcSqlUpdates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSqlUpdates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.tnpSqlUpdates.ResumeLayout(False)
        Me.tnpSqlUpdateResults.ResumeLayout(False)
        CType(Me.grcSqlUpdateResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSqlUpdateResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrSqlUpdates As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcSqlUpdates As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvSqlUpdates As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnRunSqlUpdate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAlvariaSqlId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaSqlVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSqlStatement As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colAlvariaSqlDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents tnpSqlUpdates As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents tnpSqlUpdateResults As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcSqlUpdateResults As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvSqlUpdateResults As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAlvariaSqlId_Result As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaSqlVersion_Result As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaSqlStatement_Result As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colAlvariaSqlDesc_Result As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colAlvariaSqlNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaSqlStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaSqlDateUpdated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaInstance As DevExpress.XtraGrid.Columns.GridColumn
End Class
