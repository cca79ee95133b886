<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkOrderStatus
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.rpgWorkOrderStatus = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcWorkOrderStatus = New DevExpress.XtraGrid.GridControl()
        Me.dgvWorkOrderStatus = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCorStId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorStDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorStCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPaySt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorStSeq = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcWorkOrderStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWorkOrderStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        '
        '
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgWorkOrderStatus})
        Me.RibbonControl.Size = New System.Drawing.Size(1295, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'rpgWorkOrderStatus
        '
        Me.rpgWorkOrderStatus.Name = "rpgWorkOrderStatus"
        Me.rpgWorkOrderStatus.Text = "Home"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 604)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1295, 39)
        '
        'grcWorkOrderStatus
        '
        Me.grcWorkOrderStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcWorkOrderStatus.Location = New System.Drawing.Point(0, 209)
        Me.grcWorkOrderStatus.MainView = Me.dgvWorkOrderStatus
        Me.grcWorkOrderStatus.MenuManager = Me.RibbonControl
        Me.grcWorkOrderStatus.Name = "grcWorkOrderStatus"
        Me.grcWorkOrderStatus.Size = New System.Drawing.Size(1295, 395)
        Me.grcWorkOrderStatus.TabIndex = 2
        Me.grcWorkOrderStatus.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvWorkOrderStatus})
        '
        'dgvWorkOrderStatus
        '
        Me.dgvWorkOrderStatus.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCorStId, Me.colCorStDe, Me.colCorStCode, Me.colCmoPaySt, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colCorStSeq})
        Me.dgvWorkOrderStatus.GridControl = Me.grcWorkOrderStatus
        Me.dgvWorkOrderStatus.Name = "dgvWorkOrderStatus"
        Me.dgvWorkOrderStatus.OptionsView.ColumnAutoWidth = False
        Me.dgvWorkOrderStatus.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        '
        'colCorStId
        '
        Me.colCorStId.Caption = "Status Id"
        Me.colCorStId.FieldName = "CorStId"
        Me.colCorStId.Name = "colCorStId"
        Me.colCorStId.Visible = True
        Me.colCorStId.VisibleIndex = 0
        Me.colCorStId.Width = 100
        '
        'colCorStDe
        '
        Me.colCorStDe.Caption = "Status Description"
        Me.colCorStDe.FieldName = "CorStDe"
        Me.colCorStDe.Name = "colCorStDe"
        Me.colCorStDe.Visible = True
        Me.colCorStDe.VisibleIndex = 1
        Me.colCorStDe.Width = 396
        '
        'colCorStCode
        '
        Me.colCorStCode.Caption = "Status Code"
        Me.colCorStCode.FieldName = "CorStCode"
        Me.colCorStCode.Name = "colCorStCode"
        Me.colCorStCode.Visible = True
        Me.colCorStCode.VisibleIndex = 2
        Me.colCorStCode.Width = 101
        '
        'colCmoPaySt
        '
        Me.colCmoPaySt.Caption = "Pay Item Status"
        Me.colCmoPaySt.FieldName = "CmoPaySt"
        Me.colCmoPaySt.Name = "colCmoPaySt"
        Me.colCmoPaySt.Visible = True
        Me.colCmoPaySt.VisibleIndex = 3
        Me.colCmoPaySt.Width = 158
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrBy.Visible = True
        Me.colAlvariaCrBy.VisibleIndex = 4
        Me.colAlvariaCrBy.Width = 147
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.DisplayFormat.FormatString = "g"
        Me.colAlvariaCrByDa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.OptionsColumn.ReadOnly = True
        Me.colAlvariaCrByDa.Visible = True
        Me.colAlvariaCrByDa.VisibleIndex = 5
        Me.colAlvariaCrByDa.Width = 127
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoBy.Visible = True
        Me.colAlvariaMoBy.VisibleIndex = 6
        Me.colAlvariaMoBy.Width = 133
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified"
        Me.colAlvariaMoByDa.DisplayFormat.FormatString = "g"
        Me.colAlvariaMoByDa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.OptionsColumn.ReadOnly = True
        Me.colAlvariaMoByDa.Visible = True
        Me.colAlvariaMoByDa.VisibleIndex = 7
        Me.colAlvariaMoByDa.Width = 126
        '
        'colCorStSeq
        '
        Me.colCorStSeq.Caption = "Sequence"
        Me.colCorStSeq.FieldName = "CorStSeq"
        Me.colCorStSeq.Name = "colCorStSeq"
        Me.colCorStSeq.Visible = True
        Me.colCorStSeq.VisibleIndex = 8
        '
        'frmWorkOrderStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1295, 643)
        Me.Controls.Add(Me.grcWorkOrderStatus)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmWorkOrderStatus"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Change Order Status"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcWorkOrderStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWorkOrderStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgWorkOrderStatus As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcWorkOrderStatus As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvWorkOrderStatus As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCorStId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorStDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorStCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPaySt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorStSeq As DevExpress.XtraGrid.Columns.GridColumn
End Class
