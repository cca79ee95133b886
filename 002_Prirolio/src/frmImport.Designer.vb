<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImport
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
        Me.btnImportData = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgImportProcedures = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgFieldMapping = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgImportData = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.nfmBoltsData = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.npgImportProcedures = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.grcImportMap = New DevExpress.XtraGrid.GridControl()
        Me.dgvImportMap = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.npgFieldMapping = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.grcImportFields = New DevExpress.XtraGrid.GridControl()
        Me.dgvImportFields = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.npgImportData = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.grcImportData = New DevExpress.XtraGrid.GridControl()
        Me.dgvImportData = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nfmBoltsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.nfmBoltsData.SuspendLayout()
        Me.npgImportProcedures.SuspendLayout()
        CType(Me.grcImportMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvImportMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npgFieldMapping.SuspendLayout()
        CType(Me.grcImportFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvImportFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npgImportData.SuspendLayout()
        CType(Me.grcImportData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvImportData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnImportData, Me.BarButtonItem1})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgImportProcedures, Me.rpgFieldMapping, Me.rpgImportData})
        Me.RibbonControl.Size = New System.Drawing.Size(1066, 209)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnImportData
        '
        Me.btnImportData.Caption = "Import Data"
        Me.btnImportData.Id = 1
        Me.btnImportData.Name = "btnImportData"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'rpgImportProcedures
        '
        Me.rpgImportProcedures.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.rpgImportProcedures.Name = "rpgImportProcedures"
        Me.rpgImportProcedures.Text = "Import Procedures"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Import Procedures"
        '
        'rpgFieldMapping
        '
        Me.rpgFieldMapping.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.rpgFieldMapping.Name = "rpgFieldMapping"
        Me.rpgFieldMapping.Text = "Field Mapping"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Field Mapping"
        '
        'rpgImportData
        '
        Me.rpgImportData.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.rpgImportData.Name = "rpgImportData"
        Me.rpgImportData.Text = "Import Data"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnImportData)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Import Data"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 689)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1066, 39)
        '
        'nfmBoltsData
        '
        Me.nfmBoltsData.Controls.Add(Me.npgImportProcedures)
        Me.nfmBoltsData.Controls.Add(Me.npgFieldMapping)
        Me.nfmBoltsData.Controls.Add(Me.npgImportData)
        Me.nfmBoltsData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nfmBoltsData.Location = New System.Drawing.Point(0, 209)
        Me.nfmBoltsData.Name = "nfmBoltsData"
        Me.nfmBoltsData.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.npgImportProcedures, Me.npgFieldMapping, Me.npgImportData})
        Me.nfmBoltsData.SelectedPage = Me.npgImportProcedures
        Me.nfmBoltsData.Size = New System.Drawing.Size(1066, 480)
        Me.nfmBoltsData.TabIndex = 4
        Me.nfmBoltsData.Text = "NavigationFrame1"
        '
        'npgImportProcedures
        '
        Me.npgImportProcedures.Controls.Add(Me.grcImportMap)
        Me.npgImportProcedures.Name = "npgImportProcedures"
        Me.npgImportProcedures.Size = New System.Drawing.Size(1066, 480)
        '
        'grcImportMap
        '
        Me.grcImportMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcImportMap.Location = New System.Drawing.Point(0, 0)
        Me.grcImportMap.MainView = Me.dgvImportMap
        Me.grcImportMap.MenuManager = Me.RibbonControl
        Me.grcImportMap.Name = "grcImportMap"
        Me.grcImportMap.Size = New System.Drawing.Size(1066, 480)
        Me.grcImportMap.TabIndex = 0
        Me.grcImportMap.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvImportMap})
        '
        'dgvImportMap
        '
        Me.dgvImportMap.GridControl = Me.grcImportMap
        Me.dgvImportMap.Name = "dgvImportMap"
        '
        'npgFieldMapping
        '
        Me.npgFieldMapping.Controls.Add(Me.grcImportFields)
        Me.npgFieldMapping.Name = "npgFieldMapping"
        Me.npgFieldMapping.Size = New System.Drawing.Size(1066, 480)
        '
        'grcImportFields
        '
        Me.grcImportFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcImportFields.Location = New System.Drawing.Point(0, 0)
        Me.grcImportFields.MainView = Me.dgvImportFields
        Me.grcImportFields.MenuManager = Me.RibbonControl
        Me.grcImportFields.Name = "grcImportFields"
        Me.grcImportFields.Size = New System.Drawing.Size(1066, 480)
        Me.grcImportFields.TabIndex = 0
        Me.grcImportFields.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvImportFields})
        '
        'dgvImportFields
        '
        Me.dgvImportFields.GridControl = Me.grcImportFields
        Me.dgvImportFields.Name = "dgvImportFields"
        Me.dgvImportFields.OptionsView.ColumnAutoWidth = False
        '
        'npgImportData
        '
        Me.npgImportData.Controls.Add(Me.grcImportData)
        Me.npgImportData.Name = "npgImportData"
        Me.npgImportData.Size = New System.Drawing.Size(1066, 480)
        '
        'grcImportData
        '
        Me.grcImportData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcImportData.Location = New System.Drawing.Point(0, 0)
        Me.grcImportData.MainView = Me.dgvImportData
        Me.grcImportData.MenuManager = Me.RibbonControl
        Me.grcImportData.Name = "grcImportData"
        Me.grcImportData.Size = New System.Drawing.Size(1066, 480)
        Me.grcImportData.TabIndex = 2
        Me.grcImportData.UseEmbeddedNavigator = True
        Me.grcImportData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvImportData})
        '
        'dgvImportData
        '
        Me.dgvImportData.GridControl = Me.grcImportData
        Me.dgvImportData.Name = "dgvImportData"
        Me.dgvImportData.OptionsBehavior.ReadOnly = True
        Me.dgvImportData.OptionsView.ColumnAutoWidth = False
        '
        'frmImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1066, 728)
        Me.Controls.Add(Me.nfmBoltsData)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IconOptions.Image = Global.Prirolio.My.Resources.Resources.PriroLio_Logo_P
        Me.Name = "frmImport"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "frmImport"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nfmBoltsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.nfmBoltsData.ResumeLayout(False)
        Me.npgImportProcedures.ResumeLayout(False)
        CType(Me.grcImportMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvImportMap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npgFieldMapping.ResumeLayout(False)
        CType(Me.grcImportFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvImportFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npgImportData.ResumeLayout(False)
        CType(Me.grcImportData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvImportData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgImportProcedures As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents nfmBoltsData As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents npgImportProcedures As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents npgFieldMapping As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents npgImportData As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents grcImportData As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvImportData As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents rpgFieldMapping As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgImportData As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnImportData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcImportMap As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvImportMap As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grcImportFields As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvImportFields As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
End Class
