<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMasterFormat
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMasterFormat))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOkDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrMasterFormat = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.tlsMasterFormat = New DevExpress.XtraTreeList.TreeList()
        Me.tlcMasterFormatId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlcMasterFormatCode = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlcMasterFormatDesc = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tlsMasterFormat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnOkDialog, Me.btnCancelDialog})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1111, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnOkDialog
        '
        Me.btnOkDialog.Caption = "OK"
        Me.btnOkDialog.Id = 1
        Me.btnOkDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnOkDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOkDialog.Name = "btnOkDialog"
        '
        'btnCancelDialog
        '
        Me.btnCancelDialog.Caption = "Cancel"
        Me.btnCancelDialog.Id = 2
        Me.btnCancelDialog.ImageOptions.SvgImage = CType(resources.GetObject("btnCancelDialog.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancelDialog.Name = "btnCancelDialog"
        '
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrMasterFormat})
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrMasterFormat
        '
        Me.pgrMasterFormat.ItemLinks.Add(Me.btnOkDialog)
        Me.pgrMasterFormat.ItemLinks.Add(Me.btnCancelDialog)
        Me.pgrMasterFormat.Name = "pgrMasterFormat"
        Me.pgrMasterFormat.Text = "Master Format"
        Me.pgrMasterFormat.Visible = False
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 666)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1111, 39)
        '
        'tlsMasterFormat
        '
        Me.tlsMasterFormat.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlcMasterFormatId, Me.tlcMasterFormatCode, Me.tlcMasterFormatDesc})
        Me.tlsMasterFormat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlsMasterFormat.HierarchyColumn = Me.tlcMasterFormatCode
        Me.tlsMasterFormat.Location = New System.Drawing.Point(0, 209)
        Me.tlsMasterFormat.MenuManager = Me.RibbonControl
        Me.tlsMasterFormat.Name = "tlsMasterFormat"
        Me.tlsMasterFormat.OptionsBehavior.PopulateServiceColumns = True
        Me.tlsMasterFormat.OptionsBehavior.ReadOnly = True
        Me.tlsMasterFormat.OptionsFind.AllowIncrementalSearch = True
        Me.tlsMasterFormat.OptionsFind.AlwaysVisible = True
        Me.tlsMasterFormat.OptionsView.AutoWidth = False
        Me.tlsMasterFormat.OptionsView.ShowAutoFilterRow = True
        Me.tlsMasterFormat.OptionsView.ShowIndentAsRowStyle = True
        Me.tlsMasterFormat.Size = New System.Drawing.Size(1111, 457)
        Me.tlsMasterFormat.TabIndex = 5
        '
        'tlcMasterFormatId
        '
        Me.tlcMasterFormatId.Caption = "Id"
        Me.tlcMasterFormatId.FieldName = "MasterFormatId"
        Me.tlcMasterFormatId.Name = "tlcMasterFormatId"
        Me.tlcMasterFormatId.Width = 254
        '
        'tlcMasterFormatCode
        '
        Me.tlcMasterFormatCode.Caption = "Code"
        Me.tlcMasterFormatCode.FieldName = "MasterFormatCode"
        Me.tlcMasterFormatCode.Name = "tlcMasterFormatCode"
        Me.tlcMasterFormatCode.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.tlcMasterFormatCode.Visible = True
        Me.tlcMasterFormatCode.VisibleIndex = 0
        Me.tlcMasterFormatCode.Width = 263
        '
        'tlcMasterFormatDesc
        '
        Me.tlcMasterFormatDesc.Caption = "Description"
        Me.tlcMasterFormatDesc.FieldName = "MasterFormatDesc"
        Me.tlcMasterFormatDesc.Name = "tlcMasterFormatDesc"
        Me.tlcMasterFormatDesc.Visible = True
        Me.tlcMasterFormatDesc.VisibleIndex = 1
        Me.tlcMasterFormatDesc.Width = 615
        '
        'frmMasterFormat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1111, 705)
        Me.Controls.Add(Me.tlsMasterFormat)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmMasterFormat.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmMasterFormat"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Master Format"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tlsMasterFormat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrMasterFormat As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnOkDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancelDialog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tlsMasterFormat As DevExpress.XtraTreeList.TreeList
    Friend WithEvents tlcMasterFormatId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcMasterFormatCode As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlcMasterFormatDesc As DevExpress.XtraTreeList.Columns.TreeListColumn
End Class
