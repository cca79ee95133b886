<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAddressBookTree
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
        RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        pgrAddressBook = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        TreeList1 = New DevExpress.XtraTreeList.TreeList()
        CType(RibbonControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(TreeList1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' RibbonControl
        ' 
        RibbonControl.ExpandCollapseItem.Id = 0
        RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {RibbonControl.ExpandCollapseItem})
        RibbonControl.Location = New Point(0, 0)
        RibbonControl.MaxItemId = 1
        RibbonControl.Name = "RibbonControl"
        RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {rpgHome})
        RibbonControl.Size = New Size(1539, 209)
        RibbonControl.StatusBar = RibbonStatusBar
        ' 
        ' rpgHome
        ' 
        rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {pgrAddressBook})
        rpgHome.Name = "rpgHome"
        rpgHome.Text = "Home"
        ' 
        ' pgrAddressBook
        ' 
        pgrAddressBook.Name = "pgrAddressBook"
        pgrAddressBook.Text = "Address Book"
        ' 
        ' RibbonStatusBar
        ' 
        RibbonStatusBar.Location = New Point(0, 757)
        RibbonStatusBar.Name = "RibbonStatusBar"
        RibbonStatusBar.Ribbon = RibbonControl
        RibbonStatusBar.Size = New Size(1539, 39)
        ' 
        ' TreeList1
        ' 
        TreeList1.Dock = DockStyle.Fill
        TreeList1.Location = New Point(0, 209)
        TreeList1.MenuManager = RibbonControl
        TreeList1.Name = "TreeList1"
        TreeList1.Size = New Size(1539, 548)
        TreeList1.TabIndex = 2
        ' 
        ' frmAddressBookTree
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1539, 796)
        Controls.Add(TreeList1)
        Controls.Add(RibbonControl)
        Controls.Add(RibbonStatusBar)
        Name = "frmAddressBookTree"
        Ribbon = RibbonControl
        StatusBar = RibbonStatusBar
        Text = "frmAddressBookTree"
        CType(RibbonControl, ComponentModel.ISupportInitialize).EndInit()
        CType(TreeList1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrAddressBook As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList

End Class
