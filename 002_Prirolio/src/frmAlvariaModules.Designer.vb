<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAlvariaModules
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOk = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.rpg = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcAlvariaModules = New DevExpress.XtraGrid.GridControl()
        Me.dgvAlvariaModules = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAlvariaModDe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaModNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaModType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaModDefault = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colAlvariaModId = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcAlvariaModules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAlvariaModules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnOk, Me.btnCancel})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpg})
        Me.RibbonControl.Size = New System.Drawing.Size(1123, 166)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnOk
        '
        Me.btnOk.Caption = "OK"
        Me.btnOk.Id = 1
        Me.btnOk.ImageOptions.SvgImage = My.Resources.Resources.actions_checkcircled1
        Me.btnOk.Name = "btnOk"
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Id = 2
        Me.btnCancel.ImageOptions.SvgImage = My.Resources.Resources.actions_deletecircled
        Me.btnCancel.Name = "btnCancel"
        '
        'rpg
        '
        Me.rpg.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog})
        Me.rpg.Name = "rpg"
        Me.rpg.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnOk)
        Me.pgrDialog.ItemLinks.Add(Me.btnCancel)
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Dialog"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 521)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1123, 24)
        '
        'grcAlvariaModules
        '
        Me.grcAlvariaModules.DataMember = "dtAlvariaMod"
        Me.grcAlvariaModules.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcAlvariaModules.Location = New System.Drawing.Point(0, 166)
        Me.grcAlvariaModules.MainView = Me.dgvAlvariaModules
        Me.grcAlvariaModules.MenuManager = Me.RibbonControl
        Me.grcAlvariaModules.Name = "grcAlvariaModules"
        Me.grcAlvariaModules.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grcAlvariaModules.Size = New System.Drawing.Size(1123, 355)
        Me.grcAlvariaModules.TabIndex = 2
        Me.grcAlvariaModules.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvAlvariaModules})
        '
        'dgvAlvariaModules
        '
        Me.dgvAlvariaModules.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlvariaModDe, Me.colAlvariaModNo, Me.colAlvariaModType, Me.colAlvariaModDefault, Me.colAlvariaModId})
        Me.dgvAlvariaModules.GridControl = Me.grcAlvariaModules
        Me.dgvAlvariaModules.Name = "dgvAlvariaModules"
        Me.dgvAlvariaModules.OptionsSelection.MultiSelect = True
        Me.dgvAlvariaModules.OptionsView.ColumnAutoWidth = False
        '
        'colAlvariaModDe
        '
        Me.colAlvariaModDe.Caption = "Module"
        Me.colAlvariaModDe.FieldName = "AlvariaModDe"
        Me.colAlvariaModDe.Name = "colAlvariaModDe"
        Me.colAlvariaModDe.Visible = True
        Me.colAlvariaModDe.VisibleIndex = 0
        Me.colAlvariaModDe.Width = 371
        '
        'colAlvariaModNo
        '
        Me.colAlvariaModNo.Caption = "Notes"
        Me.colAlvariaModNo.FieldName = "AlvariaModNo"
        Me.colAlvariaModNo.Name = "colAlvariaModNo"
        Me.colAlvariaModNo.Visible = True
        Me.colAlvariaModNo.VisibleIndex = 1
        Me.colAlvariaModNo.Width = 701
        '
        'colAlvariaModType
        '
        Me.colAlvariaModType.Caption = "Type"
        Me.colAlvariaModType.FieldName = "AlvariaModType"
        Me.colAlvariaModType.Name = "colAlvariaModType"
        '
        'colAlvariaModDefault
        '
        Me.colAlvariaModDefault.Caption = "Default"
        Me.colAlvariaModDefault.FieldName = "AlvariaModDefault"
        Me.colAlvariaModDefault.Name = "colAlvariaModDefault"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = 1
        Me.RepositoryItemCheckEdit1.ValueUnchecked = 0
        '
        'colAlvariaModId
        '
        Me.colAlvariaModId.Caption = "Module Id"
        Me.colAlvariaModId.FieldName = "AlvariaModId"
        Me.colAlvariaModId.Name = "colAlvariaModId"
        '
        'frmAlvariaModules
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1123, 545)
        Me.Controls.Add(Me.grcAlvariaModules)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmAlvariaModules"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmAlvariaModules"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcAlvariaModules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAlvariaModules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpg As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents grcAlvariaModules As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvAlvariaModules As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAlvariaModDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaModNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaModType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaModDefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOk As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colAlvariaModId As DevExpress.XtraGrid.Columns.GridColumn
End Class
