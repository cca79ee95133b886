<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAssetIt
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.dgvSofKeyCode = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItSofKeyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItSofKeyDatePurch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grcItSoftware = New DevExpress.XtraGrid.GridControl()
        Me.dgvItSoftware = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItSofMaDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItSofNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlBody = New System.Windows.Forms.Panel()
        CType(Me.dgvSofKeyCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcItSoftware, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvItSoftware, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvSofKeyCode
        '
        Me.dgvSofKeyCode.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItSofKeyCode, Me.colItSofKeyDatePurch})
        Me.dgvSofKeyCode.GridControl = Me.grcItSoftware
        Me.dgvSofKeyCode.Name = "dgvSofKeyCode"
        Me.dgvSofKeyCode.OptionsView.ColumnAutoWidth = False
        Me.dgvSofKeyCode.OptionsView.ShowGroupPanel = False
        '
        'colItSofKeyCode
        '
        Me.colItSofKeyCode.Caption = "Software Key"
        Me.colItSofKeyCode.FieldName = "ItSofKeyCode"
        Me.colItSofKeyCode.Name = "colItSofKeyCode"
        Me.colItSofKeyCode.Visible = True
        Me.colItSofKeyCode.VisibleIndex = 0
        Me.colItSofKeyCode.Width = 441
        '
        'colItSofKeyDatePurch
        '
        Me.colItSofKeyDatePurch.Caption = "Date Purchased"
        Me.colItSofKeyDatePurch.Name = "colItSofKeyDatePurch"
        Me.colItSofKeyDatePurch.Visible = True
        Me.colItSofKeyDatePurch.VisibleIndex = 1
        Me.colItSofKeyDatePurch.Width = 169
        '
        'grcItSoftware
        '
        Me.grcItSoftware.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcItSoftware.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GridLevelNode1.LevelTemplate = Me.dgvSofKeyCode
        GridLevelNode1.RelationName = "isosfma_itsofkey"
        Me.grcItSoftware.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grcItSoftware.Location = New System.Drawing.Point(0, 0)
        Me.grcItSoftware.MainView = Me.dgvItSoftware
        Me.grcItSoftware.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grcItSoftware.Name = "grcItSoftware"
        Me.grcItSoftware.Size = New System.Drawing.Size(855, 578)
        Me.grcItSoftware.TabIndex = 2
        Me.grcItSoftware.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvItSoftware, Me.dgvSofKeyCode})
        '
        'dgvItSoftware
        '
        Me.dgvItSoftware.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItSofMaDesc, Me.colItSofNotes})
        Me.dgvItSoftware.DetailHeight = 431
        Me.dgvItSoftware.GridControl = Me.grcItSoftware
        Me.dgvItSoftware.Name = "dgvItSoftware"
        Me.dgvItSoftware.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvItSoftware.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvItSoftware.OptionsSelection.MultiSelect = True
        Me.dgvItSoftware.OptionsView.ColumnAutoWidth = False
        Me.dgvItSoftware.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.dgvItSoftware.OptionsView.RowAutoHeight = True
        Me.dgvItSoftware.OptionsView.ShowAutoFilterRow = True
        Me.dgvItSoftware.OptionsView.ShowDetailButtons = False
        Me.dgvItSoftware.OptionsView.ShowGroupPanel = False
        '
        'colItSofMaDesc
        '
        Me.colItSofMaDesc.Caption = "Software Description"
        Me.colItSofMaDesc.FieldName = "ItSofMaDesc"
        Me.colItSofMaDesc.Name = "colItSofMaDesc"
        Me.colItSofMaDesc.Visible = True
        Me.colItSofMaDesc.VisibleIndex = 0
        Me.colItSofMaDesc.Width = 419
        '
        'colItSofNotes
        '
        Me.colItSofNotes.Caption = "Notes"
        Me.colItSofNotes.FieldName = "ItSofNotes"
        Me.colItSofNotes.Name = "colItSofNotes"
        Me.colItSofNotes.Visible = True
        Me.colItSofNotes.VisibleIndex = 1
        Me.colItSofNotes.Width = 604
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.grcItSoftware)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 0)
        Me.pnlBody.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(855, 578)
        Me.pnlBody.TabIndex = 5
        '
        'frmAssetIt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(855, 578)
        Me.Controls.Add(Me.pnlBody)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmAssetIt"
        Me.Text = "frmAssetIt"
        CType(Me.dgvSofKeyCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcItSoftware, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvItSoftware, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBody As Panel
    Friend WithEvents grcItSoftware As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvItSoftware As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvSofKeyCode As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colItSofKeyCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItSofKeyDatePurch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItSofMaDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItSofNotes As DevExpress.XtraGrid.Columns.GridColumn
End Class
