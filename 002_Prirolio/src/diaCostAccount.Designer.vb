<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaCostAccount
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form remplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(diaCostAccount))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOK = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcCostAccount = New DevExpress.XtraGrid.GridControl()
        Me.dgvCostAccount = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCostAccountId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoCosAccNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcCostAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCostAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnOK, Me.btnCancel})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(931, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnOK
        '
        Me.btnOK.Caption = "OK"
        Me.btnOK.Id = 1
        Me.btnOK.ImageOptions.SvgImage = CType(resources.GetObject("btnOK.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 2
        Me.btnCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCancel.Name = "btnCancel"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Dialog"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnOK)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCancel)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Dialog"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 653)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(931, 39)
        '
        'grcCostAccount
        '
        Me.grcCostAccount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcCostAccount.Location = New System.Drawing.Point(0, 209)
        Me.grcCostAccount.MainView = Me.dgvCostAccount
        Me.grcCostAccount.MenuManager = Me.RibbonControl
        Me.grcCostAccount.Name = "grcCostAccount"
        Me.grcCostAccount.Size = New System.Drawing.Size(931, 444)
        Me.grcCostAccount.TabIndex = 2
        Me.grcCostAccount.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvCostAccount})
        '
        'dgvCostAccount
        '
        Me.dgvCostAccount.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCostAccountId, Me.colCmoCosAccCode, Me.colCmoCosAccDesc, Me.colCmoCosAccQty, Me.colCmoCosAccUm, Me.colCmoCosAccNotes})
        Me.dgvCostAccount.GridControl = Me.grcCostAccount
        Me.dgvCostAccount.Name = "dgvCostAccount"
        Me.dgvCostAccount.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.True
        Me.dgvCostAccount.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.True
        Me.dgvCostAccount.OptionsBehavior.Editable = False
        Me.dgvCostAccount.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvCostAccount.OptionsFind.AlwaysVisible = True
        Me.dgvCostAccount.OptionsSelection.MultiSelect = True
        Me.dgvCostAccount.OptionsView.ColumnAutoWidth = False
        Me.dgvCostAccount.OptionsView.ShowAutoFilterRow = True
        Me.dgvCostAccount.OptionsView.ShowDetailButtons = False
        Me.dgvCostAccount.OptionsView.ShowGroupPanel = False
        Me.dgvCostAccount.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCmoCosAccCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colCostAccountId
        '
        Me.colCostAccountId.Caption = "Cost Account Id"
        Me.colCostAccountId.FieldName = "CmoCosAccId"
        Me.colCostAccountId.Name = "colCostAccountId"
        Me.colCostAccountId.Visible = True
        Me.colCostAccountId.VisibleIndex = 0
        Me.colCostAccountId.Width = 149
        '
        'colCmoCosAccCode
        '
        Me.colCmoCosAccCode.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoCosAccCode.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosAccCode.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoCosAccCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoCosAccCode.Caption = "Account Code"
        Me.colCmoCosAccCode.FieldName = "CmoCosAccCode"
        Me.colCmoCosAccCode.Name = "colCmoCosAccCode"
        Me.colCmoCosAccCode.Visible = True
        Me.colCmoCosAccCode.VisibleIndex = 1
        Me.colCmoCosAccCode.Width = 127
        '
        'colCmoCosAccDesc
        '
        Me.colCmoCosAccDesc.Caption = "Description"
        Me.colCmoCosAccDesc.FieldName = "CmoCosAccDesc"
        Me.colCmoCosAccDesc.Name = "colCmoCosAccDesc"
        Me.colCmoCosAccDesc.Visible = True
        Me.colCmoCosAccDesc.VisibleIndex = 2
        Me.colCmoCosAccDesc.Width = 269
        '
        'colCmoCosAccQty
        '
        Me.colCmoCosAccQty.Caption = "Qty"
        Me.colCmoCosAccQty.DisplayFormat.FormatString = "n2"
        Me.colCmoCosAccQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoCosAccQty.FieldName = "CmoCosAccQty"
        Me.colCmoCosAccQty.Name = "colCmoCosAccQty"
        Me.colCmoCosAccQty.OptionsColumn.AllowEdit = False
        Me.colCmoCosAccQty.Visible = True
        Me.colCmoCosAccQty.VisibleIndex = 3
        '
        'colCmoCosAccUm
        '
        Me.colCmoCosAccUm.Caption = "UM"
        Me.colCmoCosAccUm.FieldName = "CmoCosAccUm"
        Me.colCmoCosAccUm.Name = "colCmoCosAccUm"
        Me.colCmoCosAccUm.Visible = True
        Me.colCmoCosAccUm.VisibleIndex = 4
        '
        'colCmoCosAccNotes
        '
        Me.colCmoCosAccNotes.Caption = "Notes"
        Me.colCmoCosAccNotes.FieldName = "CmoCosAccNotes"
        Me.colCmoCosAccNotes.Name = "colCmoCosAccNotes"
        Me.colCmoCosAccNotes.Visible = True
        Me.colCmoCosAccNotes.VisibleIndex = 5
        Me.colCmoCosAccNotes.Width = 347
        '
        'diaCostAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(931, 692)
        Me.Controls.Add(Me.grcCostAccount)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("diaCostAccount.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "diaCostAccount"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Cost Account"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcCostAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCostAccount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcCostAccount As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvCostAccount As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoCosAccCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosAccUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostAccountId As DevExpress.XtraGrid.Columns.GridColumn
End Class
