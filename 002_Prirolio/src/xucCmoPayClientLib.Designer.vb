<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucCmoPayClientLib
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucCmoPayClientLib))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnDeleteRows = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.grcCmoPayCl = New DevExpress.XtraGrid.GridControl()
        Me.dgvCmoPayCl = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmoPayClId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClUm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClUp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClUc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClUpLab = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClUpMat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClUpEqp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClUpSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClUpOth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClTdeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmoPayClNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcCmoPayCl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCmoPayCl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnDeleteRows})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 2
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(772, 153)
        '
        'btnDeleteRows
        '
        Me.btnDeleteRows.Caption = "Delete"
        Me.btnDeleteRows.Id = 1
        Me.btnDeleteRows.ImageOptions.Image = CType(resources.GetObject("btnDeleteRows.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDeleteRows.ImageOptions.LargeImage = CType(resources.GetObject("btnDeleteRows.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDeleteRows.Name = "btnDeleteRows"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDeleteRows)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'grcCmoPayCl
        '
        Me.grcCmoPayCl.DataMember = "cmopaycl"
        Me.grcCmoPayCl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcCmoPayCl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grcCmoPayCl.Location = New System.Drawing.Point(0, 153)
        Me.grcCmoPayCl.MainView = Me.dgvCmoPayCl
        Me.grcCmoPayCl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grcCmoPayCl.Name = "grcCmoPayCl"
        Me.grcCmoPayCl.Size = New System.Drawing.Size(772, 391)
        Me.grcCmoPayCl.TabIndex = 3
        Me.grcCmoPayCl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvCmoPayCl})
        '
        'dgvCmoPayCl
        '
        Me.dgvCmoPayCl.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmoPayClId, Me.colCmoPayClCode, Me.colCmoPayClDesc, Me.colCmoPayClUm, Me.colCmoPayClUp, Me.colCmoPayClUc, Me.colCmoPayClUpLab, Me.colCmoPayClUpMat, Me.colCmoPayClUpEqp, Me.colCmoPayClUpSub, Me.colCmoPayClUpOth, Me.colCmoPayClTdeId, Me.colCmoPayClNotes})
        Me.dgvCmoPayCl.DetailHeight = 431
        Me.dgvCmoPayCl.GridControl = Me.grcCmoPayCl
        Me.dgvCmoPayCl.Name = "dgvCmoPayCl"
        Me.dgvCmoPayCl.OptionsView.ColumnAutoWidth = False
        '
        'colCmoPayClId
        '
        Me.colCmoPayClId.FieldName = "CmoPayClId"
        Me.colCmoPayClId.MinWidth = 23
        Me.colCmoPayClId.Name = "colCmoPayClId"
        Me.colCmoPayClId.Width = 93
        '
        'colCmoPayClCode
        '
        Me.colCmoPayClCode.Caption = "Pay Item Code"
        Me.colCmoPayClCode.FieldName = "CmoPayClCode"
        Me.colCmoPayClCode.MinWidth = 23
        Me.colCmoPayClCode.Name = "colCmoPayClCode"
        Me.colCmoPayClCode.Visible = True
        Me.colCmoPayClCode.VisibleIndex = 0
        Me.colCmoPayClCode.Width = 93
        '
        'colCmoPayClDesc
        '
        Me.colCmoPayClDesc.Caption = "Description"
        Me.colCmoPayClDesc.FieldName = "CmoPayClDesc"
        Me.colCmoPayClDesc.MinWidth = 23
        Me.colCmoPayClDesc.Name = "colCmoPayClDesc"
        Me.colCmoPayClDesc.Visible = True
        Me.colCmoPayClDesc.VisibleIndex = 1
        Me.colCmoPayClDesc.Width = 381
        '
        'colCmoPayClUm
        '
        Me.colCmoPayClUm.AppearanceCell.Options.UseTextOptions = True
        Me.colCmoPayClUm.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayClUm.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayClUm.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayClUm.Caption = "UM"
        Me.colCmoPayClUm.FieldName = "CmoPayClUm"
        Me.colCmoPayClUm.MinWidth = 23
        Me.colCmoPayClUm.Name = "colCmoPayClUm"
        Me.colCmoPayClUm.Visible = True
        Me.colCmoPayClUm.VisibleIndex = 4
        Me.colCmoPayClUm.Width = 61
        '
        'colCmoPayClUp
        '
        Me.colCmoPayClUp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayClUp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayClUp.Caption = "Unit Price"
        Me.colCmoPayClUp.DisplayFormat.FormatString = "c2"
        Me.colCmoPayClUp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayClUp.FieldName = "CmoPayClUp"
        Me.colCmoPayClUp.MinWidth = 87
        Me.colCmoPayClUp.Name = "colCmoPayClUp"
        Me.colCmoPayClUp.Visible = True
        Me.colCmoPayClUp.VisibleIndex = 2
        Me.colCmoPayClUp.Width = 106
        '
        'colCmoPayClUc
        '
        Me.colCmoPayClUc.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayClUc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayClUc.Caption = "Unit Cost"
        Me.colCmoPayClUc.DisplayFormat.FormatString = "c2"
        Me.colCmoPayClUc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCmoPayClUc.FieldName = "CmoPayClUc"
        Me.colCmoPayClUc.MinWidth = 23
        Me.colCmoPayClUc.Name = "colCmoPayClUc"
        Me.colCmoPayClUc.Visible = True
        Me.colCmoPayClUc.VisibleIndex = 3
        Me.colCmoPayClUc.Width = 110
        '
        'colCmoPayClUpLab
        '
        Me.colCmoPayClUpLab.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayClUpLab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayClUpLab.Caption = "Labor Unit"
        Me.colCmoPayClUpLab.FieldName = "CmoPayClUcLab"
        Me.colCmoPayClUpLab.MinWidth = 117
        Me.colCmoPayClUpLab.Name = "colCmoPayClUpLab"
        Me.colCmoPayClUpLab.Width = 117
        '
        'colCmoPayClUpMat
        '
        Me.colCmoPayClUpMat.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayClUpMat.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayClUpMat.Caption = "Material Unit"
        Me.colCmoPayClUpMat.FieldName = "CmoPayClUcMat"
        Me.colCmoPayClUpMat.MinWidth = 117
        Me.colCmoPayClUpMat.Name = "colCmoPayClUpMat"
        Me.colCmoPayClUpMat.Width = 117
        '
        'colCmoPayClUpEqp
        '
        Me.colCmoPayClUpEqp.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayClUpEqp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayClUpEqp.Caption = "Eqp Unit"
        Me.colCmoPayClUpEqp.FieldName = "CmoPayClUcEqp"
        Me.colCmoPayClUpEqp.MinWidth = 117
        Me.colCmoPayClUpEqp.Name = "colCmoPayClUpEqp"
        Me.colCmoPayClUpEqp.Width = 117
        '
        'colCmoPayClUpSub
        '
        Me.colCmoPayClUpSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayClUpSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayClUpSub.Caption = "Sub Unit"
        Me.colCmoPayClUpSub.FieldName = "CmoPayClUcSub"
        Me.colCmoPayClUpSub.MinWidth = 117
        Me.colCmoPayClUpSub.Name = "colCmoPayClUpSub"
        Me.colCmoPayClUpSub.Width = 117
        '
        'colCmoPayClUpOth
        '
        Me.colCmoPayClUpOth.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmoPayClUpOth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCmoPayClUpOth.Caption = "Other Unit"
        Me.colCmoPayClUpOth.FieldName = "CmoPayClUcOth"
        Me.colCmoPayClUpOth.MinWidth = 117
        Me.colCmoPayClUpOth.Name = "colCmoPayClUpOth"
        Me.colCmoPayClUpOth.Width = 117
        '
        'colCmoPayClTdeId
        '
        Me.colCmoPayClTdeId.Caption = "Trade"
        Me.colCmoPayClTdeId.FieldName = "CmoPayClTdeId"
        Me.colCmoPayClTdeId.MinWidth = 117
        Me.colCmoPayClTdeId.Name = "colCmoPayClTdeId"
        Me.colCmoPayClTdeId.Visible = True
        Me.colCmoPayClTdeId.VisibleIndex = 5
        Me.colCmoPayClTdeId.Width = 117
        '
        'colCmoPayClNotes
        '
        Me.colCmoPayClNotes.Caption = "Notes"
        Me.colCmoPayClNotes.FieldName = "CmoPayClNotes"
        Me.colCmoPayClNotes.MinWidth = 350
        Me.colCmoPayClNotes.Name = "colCmoPayClNotes"
        Me.colCmoPayClNotes.Visible = True
        Me.colCmoPayClNotes.VisibleIndex = 6
        Me.colCmoPayClNotes.Width = 350
        '
        'xucCmoPayClientLib
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcCmoPayCl)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "xucCmoPayClientLib"
        Me.Size = New System.Drawing.Size(772, 544)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcCmoPayCl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCmoPayCl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grcCmoPayCl As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvCmoPayCl As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoPayClId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClUm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClUc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClUpLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClUpMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClUpEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClUpSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClUpOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClTdeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayClNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDeleteRows As DevExpress.XtraBars.BarButtonItem

End Class
