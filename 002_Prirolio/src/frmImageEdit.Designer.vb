<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImageEdit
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImageEdit))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSaveAndClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDiaCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEditImage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgDialog = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrDialog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pgrEdit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.picEditor = New DevExpress.XtraEditors.PictureEdit()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEditor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnSaveAndClose, Me.btnDiaCancel, Me.btnEditImage, Me.btnClose})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 6
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgDialog})
        Me.RibbonControl.Size = New System.Drawing.Size(1175, 168)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Caption = "Save and Close"
        Me.btnSaveAndClose.Id = 1
        Me.btnSaveAndClose.ImageOptions.SvgImage = CType(resources.GetObject("btnSaveAndClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnDiaCancel
        '
        Me.btnDiaCancel.Caption = "Cancel"
        Me.btnDiaCancel.Id = 2
        Me.btnDiaCancel.ImageOptions.SvgImage = CType(resources.GetObject("btnDiaCancel.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDiaCancel.Name = "btnDiaCancel"
        '
        'btnEditImage
        '
        Me.btnEditImage.Caption = "Edit Image"
        Me.btnEditImage.Id = 3
        Me.btnEditImage.ImageOptions.SvgImage = CType(resources.GetObject("btnEditImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditImage.Name = "btnEditImage"
        '
        'btnClose
        '
        Me.btnClose.Caption = "OK"
        Me.btnClose.Id = 5
        Me.btnClose.ImageOptions.SvgImage = CType(resources.GetObject("btnClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClose.Name = "btnClose"
        '
        'rpgDialog
        '
        Me.rpgDialog.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrDialog, Me.pgrEdit})
        Me.rpgDialog.MergeOrder = 0
        Me.rpgDialog.Name = "rpgDialog"
        Me.rpgDialog.Text = "Home"
        '
        'pgrDialog
        '
        Me.pgrDialog.ItemLinks.Add(Me.btnClose)
        Me.pgrDialog.ItemLinks.Add(Me.btnSaveAndClose)
        Me.pgrDialog.ItemLinks.Add(Me.btnDiaCancel)
        Me.pgrDialog.MergeOrder = 0
        Me.pgrDialog.Name = "pgrDialog"
        Me.pgrDialog.Text = "Image"
        '
        'pgrEdit
        '
        Me.pgrEdit.ItemLinks.Add(Me.btnEditImage)
        Me.pgrEdit.MergeOrder = 0
        Me.pgrEdit.Name = "pgrEdit"
        Me.pgrEdit.Text = "Editing"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 710)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1175, 22)
        '
        'picEditor
        '
        Me.picEditor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picEditor.Location = New System.Drawing.Point(0, 168)
        Me.picEditor.MenuManager = Me.RibbonControl
        Me.picEditor.Name = "picEditor"
        Me.picEditor.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picEditor.Properties.ShowEditMenuItem = DevExpress.Utils.DefaultBoolean.[True]
        Me.picEditor.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picEditor.Size = New System.Drawing.Size(1175, 542)
        Me.picEditor.TabIndex = 3
        '
        'frmImageEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1175, 732)
        Me.Controls.Add(Me.picEditor)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = CType(resources.GetObject("frmImageEdit.IconOptions.Image"), System.Drawing.Image)
        Me.MinimizeBox = False
        Me.Name = "frmImageEdit"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Image Viewer"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEditor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgDialog As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrDialog As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents picEditor As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents btnSaveAndClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiaCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEditImage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrEdit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
End Class
