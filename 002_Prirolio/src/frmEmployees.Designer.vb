<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEmployees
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployees))
        Me.dgvHrPayLog = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResourceId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHrPayLogStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHrPayLogStop = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHrPayLogRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colHrPayLogStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHrPayLogNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHrPayLogId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHrPayLogSupv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcEmployees = New DevExpress.XtraGrid.GridControl()
        Me.dgvEmployees = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddCnFn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnLn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnEm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnPhMob = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnPhDirect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnPhFax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddEmpId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddBidDist = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCnInAct = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoCnId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnAddPayChange = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrEmployees = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        CType(Me.dgvHrPayLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvHrPayLog
        '
        Me.dgvHrPayLog.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResourceId, Me.colHrPayLogStart, Me.colHrPayLogStop, Me.colHrPayLogRate, Me.colResourceRate, Me.colHrPayLogStatus, Me.colHrPayLogNotes, Me.colHrPayLogId, Me.colHrPayLogSupv})
        Me.dgvHrPayLog.GridControl = Me.grcEmployees
        Me.dgvHrPayLog.Name = "dgvHrPayLog"
        Me.dgvHrPayLog.OptionsView.ColumnAutoWidth = False
        Me.dgvHrPayLog.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colHrPayLogStart, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.dgvHrPayLog.ViewCaption = "Pay History"
        '
        'colResourceId
        '
        Me.colResourceId.Caption = "Resource"
        Me.colResourceId.FieldName = "ResourceId"
        Me.colResourceId.Name = "colResourceId"
        Me.colResourceId.Visible = True
        Me.colResourceId.VisibleIndex = 0
        Me.colResourceId.Width = 331
        '
        'colHrPayLogStart
        '
        Me.colHrPayLogStart.Caption = "Start Date"
        Me.colHrPayLogStart.FieldName = "HrPayLogStart"
        Me.colHrPayLogStart.Name = "colHrPayLogStart"
        Me.colHrPayLogStart.Visible = True
        Me.colHrPayLogStart.VisibleIndex = 2
        Me.colHrPayLogStart.Width = 107
        '
        'colHrPayLogStop
        '
        Me.colHrPayLogStop.Caption = "Stop Date"
        Me.colHrPayLogStop.FieldName = "HrPayLogStop"
        Me.colHrPayLogStop.Name = "colHrPayLogStop"
        Me.colHrPayLogStop.Visible = True
        Me.colHrPayLogStop.VisibleIndex = 3
        Me.colHrPayLogStop.Width = 105
        '
        'colHrPayLogRate
        '
        Me.colHrPayLogRate.Caption = "Rate"
        Me.colHrPayLogRate.DisplayFormat.FormatString = "c2"
        Me.colHrPayLogRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHrPayLogRate.FieldName = "HrPayLogRate"
        Me.colHrPayLogRate.Name = "colHrPayLogRate"
        Me.colHrPayLogRate.Visible = True
        Me.colHrPayLogRate.VisibleIndex = 5
        Me.colHrPayLogRate.Width = 124
        '
        'colResourceRate
        '
        Me.colResourceRate.Caption = "Use Resource Rate"
        Me.colResourceRate.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colResourceRate.FieldName = "ResourceRate"
        Me.colResourceRate.Name = "colResourceRate"
        Me.colResourceRate.Visible = True
        Me.colResourceRate.VisibleIndex = 4
        Me.colResourceRate.Width = 123
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colHrPayLogStatus
        '
        Me.colHrPayLogStatus.Caption = "Status"
        Me.colHrPayLogStatus.FieldName = "HrPayLogStatus"
        Me.colHrPayLogStatus.Name = "colHrPayLogStatus"
        Me.colHrPayLogStatus.Visible = True
        Me.colHrPayLogStatus.VisibleIndex = 6
        Me.colHrPayLogStatus.Width = 200
        '
        'colHrPayLogNotes
        '
        Me.colHrPayLogNotes.Caption = "Notes"
        Me.colHrPayLogNotes.FieldName = "HrPayLogNotes"
        Me.colHrPayLogNotes.Name = "colHrPayLogNotes"
        Me.colHrPayLogNotes.Visible = True
        Me.colHrPayLogNotes.VisibleIndex = 7
        Me.colHrPayLogNotes.Width = 689
        '
        'colHrPayLogId
        '
        Me.colHrPayLogId.Caption = "Id"
        Me.colHrPayLogId.FieldName = "HrPayLogId"
        Me.colHrPayLogId.Name = "colHrPayLogId"
        '
        'colHrPayLogSupv
        '
        Me.colHrPayLogSupv.Caption = "Supervisor"
        Me.colHrPayLogSupv.FieldName = "HrPayLogSupv"
        Me.colHrPayLogSupv.Name = "colHrPayLogSupv"
        Me.colHrPayLogSupv.Visible = True
        Me.colHrPayLogSupv.VisibleIndex = 1
        Me.colHrPayLogSupv.Width = 184
        '
        'grcEmployees
        '
        Me.grcEmployees.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.dgvHrPayLog
        GridLevelNode1.RelationName = "hrpaylog"
        Me.grcEmployees.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcEmployees.Location = New System.Drawing.Point(0, 168)
        Me.grcEmployees.MainView = Me.dgvEmployees
        Me.grcEmployees.MenuManager = Me.RibbonControl
        Me.grcEmployees.Name = "grcEmployees"
        Me.grcEmployees.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcEmployees.Size = New System.Drawing.Size(1228, 352)
        Me.grcEmployees.TabIndex = 2
        Me.grcEmployees.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvEmployees, Me.dgvHrPayLog})
        '
        'dgvEmployees
        '
        Me.dgvEmployees.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddCnFn, Me.colAddCnLn, Me.colAddCnEm, Me.colAddCnPhMob, Me.colAddCnPhDirect, Me.colAddCnPhFax, Me.colAddEmpId, Me.colAddCnNo, Me.colAddBidDist, Me.colAddCnInAct, Me.colAddCoCnId})
        Me.dgvEmployees.DetailHeight = 431
        Me.dgvEmployees.GridControl = Me.grcEmployees
        Me.dgvEmployees.Name = "dgvEmployees"
        Me.dgvEmployees.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvEmployees.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvEmployees.OptionsView.ColumnAutoWidth = False
        Me.dgvEmployees.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvEmployees.OptionsView.ShowDetailButtons = False
        Me.dgvEmployees.OptionsView.ShowGroupPanel = False
        Me.dgvEmployees.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAddCnFn, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.dgvEmployees.ViewCaption = "Contacts"
        '
        'colAddCnFn
        '
        Me.colAddCnFn.Caption = "First Name"
        Me.colAddCnFn.FieldName = "AddCnFn"
        Me.colAddCnFn.MinWidth = 23
        Me.colAddCnFn.Name = "colAddCnFn"
        Me.colAddCnFn.Visible = True
        Me.colAddCnFn.VisibleIndex = 1
        Me.colAddCnFn.Width = 202
        '
        'colAddCnLn
        '
        Me.colAddCnLn.Caption = "Last Name"
        Me.colAddCnLn.FieldName = "AddCnLn"
        Me.colAddCnLn.MinWidth = 23
        Me.colAddCnLn.Name = "colAddCnLn"
        Me.colAddCnLn.Visible = True
        Me.colAddCnLn.VisibleIndex = 2
        Me.colAddCnLn.Width = 192
        '
        'colAddCnEm
        '
        Me.colAddCnEm.Caption = "Email"
        Me.colAddCnEm.FieldName = "AddCnEm"
        Me.colAddCnEm.MinWidth = 23
        Me.colAddCnEm.Name = "colAddCnEm"
        Me.colAddCnEm.Visible = True
        Me.colAddCnEm.VisibleIndex = 3
        Me.colAddCnEm.Width = 388
        '
        'colAddCnPhMob
        '
        Me.colAddCnPhMob.Caption = "Mobile Phone"
        Me.colAddCnPhMob.DisplayFormat.FormatString = "(###) ###-####"
        Me.colAddCnPhMob.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAddCnPhMob.FieldName = "AddCnPhMob"
        Me.colAddCnPhMob.MinWidth = 23
        Me.colAddCnPhMob.Name = "colAddCnPhMob"
        Me.colAddCnPhMob.Visible = True
        Me.colAddCnPhMob.VisibleIndex = 4
        Me.colAddCnPhMob.Width = 128
        '
        'colAddCnPhDirect
        '
        Me.colAddCnPhDirect.Caption = "Direct Line"
        Me.colAddCnPhDirect.DisplayFormat.FormatString = "(###) ###-####"
        Me.colAddCnPhDirect.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAddCnPhDirect.FieldName = "AddCnPhDirect"
        Me.colAddCnPhDirect.MinWidth = 23
        Me.colAddCnPhDirect.Name = "colAddCnPhDirect"
        Me.colAddCnPhDirect.Visible = True
        Me.colAddCnPhDirect.VisibleIndex = 5
        Me.colAddCnPhDirect.Width = 101
        '
        'colAddCnPhFax
        '
        Me.colAddCnPhFax.Caption = "Fax"
        Me.colAddCnPhFax.FieldName = "AddCnPhFax"
        Me.colAddCnPhFax.MinWidth = 23
        Me.colAddCnPhFax.Name = "colAddCnPhFax"
        Me.colAddCnPhFax.Width = 87
        '
        'colAddEmpId
        '
        Me.colAddEmpId.Caption = "Employee Number"
        Me.colAddEmpId.FieldName = "AddEmpId"
        Me.colAddEmpId.MinWidth = 23
        Me.colAddEmpId.Name = "colAddEmpId"
        Me.colAddEmpId.Visible = True
        Me.colAddEmpId.VisibleIndex = 0
        Me.colAddEmpId.Width = 145
        '
        'colAddCnNo
        '
        Me.colAddCnNo.Caption = "Notes"
        Me.colAddCnNo.FieldName = "AddCnNo"
        Me.colAddCnNo.MinWidth = 23
        Me.colAddCnNo.Name = "colAddCnNo"
        Me.colAddCnNo.Visible = True
        Me.colAddCnNo.VisibleIndex = 6
        Me.colAddCnNo.Width = 590
        '
        'colAddBidDist
        '
        Me.colAddBidDist.Caption = "Bid Calendar Distribution"
        Me.colAddBidDist.FieldName = "AddBidDist"
        Me.colAddBidDist.Name = "colAddBidDist"
        Me.colAddBidDist.Visible = True
        Me.colAddBidDist.VisibleIndex = 7
        '
        'colAddCnInAct
        '
        Me.colAddCnInAct.Caption = "In-Active"
        Me.colAddCnInAct.FieldName = "AddCnInAct"
        Me.colAddCnInAct.Name = "colAddCnInAct"
        Me.colAddCnInAct.Visible = True
        Me.colAddCnInAct.VisibleIndex = 8
        '
        'colAddCoCnId
        '
        Me.colAddCoCnId.Caption = "Record Id"
        Me.colAddCoCnId.FieldName = "AddCoCnId"
        Me.colAddCoCnId.Name = "colAddCoCnId"
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnAddPayChange})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 2
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1228, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnAddPayChange
        '
        Me.btnAddPayChange.Caption = "Add Pay Rate Change"
        Me.btnAddPayChange.Id = 1
        Me.btnAddPayChange.ImageOptions.SvgImage = CType(resources.GetObject("btnAddPayChange.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddPayChange.Name = "btnAddPayChange"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrEmployees})
        Me.rpgHome.MergeOrder = 0
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrEmployees
        '
        Me.pgrEmployees.ItemLinks.Add(Me.btnAddPayChange)
        Me.pgrEmployees.MergeOrder = 0
        Me.pgrEmployees.Name = "pgrEmployees"
        Me.pgrEmployees.Text = "Employees"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 520)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1228, 22)
        '
        'frmEmployees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1228, 542)
        Me.Controls.Add(Me.grcEmployees)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmEmployees.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmEmployees"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmEmployees"
        CType(Me.dgvHrPayLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrEmployees As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcEmployees As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvEmployees As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddCnFn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnLn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnEm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnPhMob As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnPhDirect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnPhFax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddEmpId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddBidDist As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnInAct As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvHrPayLog As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResourceId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHrPayLogStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHrPayLogStop As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHrPayLogRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colHrPayLogStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHrPayLogNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHrPayLogId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAddPayChange As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAddCoCnId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHrPayLogSupv As DevExpress.XtraGrid.Columns.GridColumn
End Class
