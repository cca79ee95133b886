<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucExceptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucExceptions))
        Me.grcExceptions = New DevExpress.XtraGrid.GridControl()
        Me.dgvExceptions = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAlvariaExceptionsId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaExceptionsForm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaExceptionsProcedure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaExceptionsUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaExceptionsPcName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaExceptionsDetail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colInstance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaExceptionsDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaExceptionsNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaExceptionsVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaExceptionsStatusId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.mdeException = New DevExpress.XtraEditors.MemoEdit()
        Me.ribExceptions = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnExceptionRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.pagExceptions = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrExceptions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.grcExceptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvExceptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mdeException.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribExceptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grcExceptions
        '
        Me.grcExceptions.DataMember = "seiexceptions"
        Me.grcExceptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcExceptions.Location = New System.Drawing.Point(0, 157)
        Me.grcExceptions.MainView = Me.dgvExceptions
        Me.grcExceptions.Name = "grcExceptions"
        Me.grcExceptions.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.grcExceptions.Size = New System.Drawing.Size(992, 314)
        Me.grcExceptions.TabIndex = 0
        Me.grcExceptions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvExceptions})
        '
        'dgvExceptions
        '
        Me.dgvExceptions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlvariaExceptionsId, Me.colAlvariaExceptionsForm, Me.colAlvariaExceptionsProcedure, Me.colAlvariaExceptionsUser, Me.colAlvariaExceptionsPcName, Me.colAlvariaExceptionsDetail, Me.colInstance, Me.colAlvariaExceptionsDate, Me.colAlvariaExceptionsNotes, Me.colAlvariaExceptionsVersion, Me.colAlvariaExceptionsStatusId})
        Me.dgvExceptions.GridControl = Me.grcExceptions
        Me.dgvExceptions.Name = "dgvExceptions"
        Me.dgvExceptions.OptionsBehavior.AutoExpandAllGroups = True
        Me.dgvExceptions.OptionsSelection.MultiSelect = True
        Me.dgvExceptions.OptionsView.ColumnAutoWidth = False
        Me.dgvExceptions.OptionsView.RowAutoHeight = True
        Me.dgvExceptions.OptionsView.ShowAutoFilterRow = True
        Me.dgvExceptions.OptionsView.ShowDetailButtons = False
        Me.dgvExceptions.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAlvariaExceptionsDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colAlvariaExceptionsId
        '
        Me.colAlvariaExceptionsId.Caption = "Exception Id"
        Me.colAlvariaExceptionsId.FieldName = "AlvariaExceptionsId"
        Me.colAlvariaExceptionsId.Name = "colAlvariaExceptionsId"
        Me.colAlvariaExceptionsId.OptionsColumn.AllowEdit = False
        Me.colAlvariaExceptionsId.Visible = True
        Me.colAlvariaExceptionsId.VisibleIndex = 0
        Me.colAlvariaExceptionsId.Width = 87
        '
        'colAlvariaExceptionsForm
        '
        Me.colAlvariaExceptionsForm.Caption = "Form "
        Me.colAlvariaExceptionsForm.FieldName = "AlvariaExceptionsForm"
        Me.colAlvariaExceptionsForm.Name = "colAlvariaExceptionsForm"
        Me.colAlvariaExceptionsForm.OptionsColumn.AllowEdit = False
        Me.colAlvariaExceptionsForm.Visible = True
        Me.colAlvariaExceptionsForm.VisibleIndex = 4
        Me.colAlvariaExceptionsForm.Width = 185
        '
        'colAlvariaExceptionsProcedure
        '
        Me.colAlvariaExceptionsProcedure.Caption = "Procedure"
        Me.colAlvariaExceptionsProcedure.FieldName = "AlvariaExceptionsProcedure"
        Me.colAlvariaExceptionsProcedure.Name = "colAlvariaExceptionsProcedure"
        Me.colAlvariaExceptionsProcedure.OptionsColumn.AllowEdit = False
        Me.colAlvariaExceptionsProcedure.Visible = True
        Me.colAlvariaExceptionsProcedure.VisibleIndex = 5
        Me.colAlvariaExceptionsProcedure.Width = 185
        '
        'colAlvariaExceptionsUser
        '
        Me.colAlvariaExceptionsUser.Caption = "User"
        Me.colAlvariaExceptionsUser.FieldName = "AlvariaExceptionsUser"
        Me.colAlvariaExceptionsUser.Name = "colAlvariaExceptionsUser"
        Me.colAlvariaExceptionsUser.OptionsColumn.AllowEdit = False
        Me.colAlvariaExceptionsUser.Visible = True
        Me.colAlvariaExceptionsUser.VisibleIndex = 6
        Me.colAlvariaExceptionsUser.Width = 185
        '
        'colAlvariaExceptionsPcName
        '
        Me.colAlvariaExceptionsPcName.Caption = "PC"
        Me.colAlvariaExceptionsPcName.FieldName = "AlvariaExceptionsPcName"
        Me.colAlvariaExceptionsPcName.Name = "colAlvariaExceptionsPcName"
        Me.colAlvariaExceptionsPcName.OptionsColumn.AllowEdit = False
        Me.colAlvariaExceptionsPcName.Visible = True
        Me.colAlvariaExceptionsPcName.VisibleIndex = 7
        Me.colAlvariaExceptionsPcName.Width = 185
        '
        'colAlvariaExceptionsDetail
        '
        Me.colAlvariaExceptionsDetail.Caption = "Exception Detail"
        Me.colAlvariaExceptionsDetail.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colAlvariaExceptionsDetail.FieldName = "AlvariaExceptionsDetail"
        Me.colAlvariaExceptionsDetail.Name = "colAlvariaExceptionsDetail"
        Me.colAlvariaExceptionsDetail.OptionsColumn.AllowEdit = False
        Me.colAlvariaExceptionsDetail.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.colAlvariaExceptionsDetail.Width = 519
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colInstance
        '
        Me.colInstance.Caption = "Instance"
        Me.colInstance.FieldName = "Instance"
        Me.colInstance.Name = "colInstance"
        Me.colInstance.OptionsColumn.AllowEdit = False
        Me.colInstance.Visible = True
        Me.colInstance.VisibleIndex = 1
        Me.colInstance.Width = 185
        '
        'colAlvariaExceptionsDate
        '
        Me.colAlvariaExceptionsDate.Caption = "Date"
        Me.colAlvariaExceptionsDate.DisplayFormat.FormatString = "G"
        Me.colAlvariaExceptionsDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaExceptionsDate.FieldName = "AlvariaExceptionsDate"
        Me.colAlvariaExceptionsDate.Name = "colAlvariaExceptionsDate"
        Me.colAlvariaExceptionsDate.OptionsColumn.AllowEdit = False
        Me.colAlvariaExceptionsDate.Visible = True
        Me.colAlvariaExceptionsDate.VisibleIndex = 3
        Me.colAlvariaExceptionsDate.Width = 192
        '
        'colAlvariaExceptionsNotes
        '
        Me.colAlvariaExceptionsNotes.Caption = "Notes"
        Me.colAlvariaExceptionsNotes.FieldName = "AlvariaExceptionsNotes"
        Me.colAlvariaExceptionsNotes.Name = "colAlvariaExceptionsNotes"
        Me.colAlvariaExceptionsNotes.Visible = True
        Me.colAlvariaExceptionsNotes.VisibleIndex = 8
        Me.colAlvariaExceptionsNotes.Width = 502
        '
        'colAlvariaExceptionsVersion
        '
        Me.colAlvariaExceptionsVersion.Caption = "Version"
        Me.colAlvariaExceptionsVersion.FieldName = "AlvariaExceptionsVersion"
        Me.colAlvariaExceptionsVersion.Name = "colAlvariaExceptionsVersion"
        Me.colAlvariaExceptionsVersion.Visible = True
        Me.colAlvariaExceptionsVersion.VisibleIndex = 2
        Me.colAlvariaExceptionsVersion.Width = 110
        '
        'colAlvariaExceptionsStatusId
        '
        Me.colAlvariaExceptionsStatusId.Caption = "Status"
        Me.colAlvariaExceptionsStatusId.FieldName = "AlvariaExceptionsStatusId"
        Me.colAlvariaExceptionsStatusId.Name = "colAlvariaExceptionsStatusId"
        Me.colAlvariaExceptionsStatusId.Visible = True
        Me.colAlvariaExceptionsStatusId.VisibleIndex = 9
        '
        'mdeException
        '
        Me.mdeException.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.mdeException.Location = New System.Drawing.Point(0, 471)
        Me.mdeException.Name = "mdeException"
        Me.mdeException.Size = New System.Drawing.Size(992, 293)
        Me.mdeException.TabIndex = 1
        '
        'ribExceptions
        '
        Me.ribExceptions.ExpandCollapseItem.Id = 0
        Me.ribExceptions.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribExceptions.ExpandCollapseItem, Me.btnExceptionRefresh, Me.btnDelete})
        Me.ribExceptions.Location = New System.Drawing.Point(0, 0)
        Me.ribExceptions.MaxItemId = 3
        Me.ribExceptions.Name = "ribExceptions"
        Me.ribExceptions.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pagExceptions})
        Me.ribExceptions.Size = New System.Drawing.Size(992, 157)
        Me.ribExceptions.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnExceptionRefresh
        '
        Me.btnExceptionRefresh.Caption = "Refresh"
        Me.btnExceptionRefresh.Id = 1
        Me.btnExceptionRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnExceptionRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnExceptionRefresh.Name = "btnExceptionRefresh"
        '
        'btnDelete
        '
        Me.btnDelete.Caption = "Delete"
        Me.btnDelete.Id = 2
        Me.btnDelete.ImageOptions.SvgImage = CType(resources.GetObject("btnDelete.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDelete.Name = "btnDelete"
        '
        'pagExceptions
        '
        Me.pagExceptions.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrExceptions})
        Me.pagExceptions.MergeOrder = 0
        Me.pagExceptions.Name = "pagExceptions"
        Me.pagExceptions.Text = "Home"
        '
        'pgrExceptions
        '
        Me.pgrExceptions.ItemLinks.Add(Me.btnExceptionRefresh)
        Me.pgrExceptions.ItemLinks.Add(Me.btnDelete)
        Me.pgrExceptions.MergeOrder = 0
        Me.pgrExceptions.Name = "pgrExceptions"
        Me.pgrExceptions.Text = "Exceptions"
        '
        'xucExceptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcExceptions)
        Me.Controls.Add(Me.ribExceptions)
        Me.Controls.Add(Me.mdeException)
        Me.Name = "xucExceptions"
        Me.Size = New System.Drawing.Size(992, 764)
        CType(Me.grcExceptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvExceptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mdeException.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribExceptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grcExceptions As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvExceptions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAlvariaExceptionsId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaExceptionsForm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaExceptionsProcedure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaExceptionsUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaExceptionsPcName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaExceptionsDetail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInstance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaExceptionsDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaExceptionsNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents mdeException As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents colAlvariaExceptionsVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ribExceptions As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents pagExceptions As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrExceptions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnExceptionRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAlvariaExceptionsStatusId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem

End Class
