<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectCompany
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectCompany))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnOK = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrSelectCompany = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.grcSelectCompany = New DevExpress.XtraGrid.GridControl()
        Me.dgvSelectCompany = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAddCoNm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoPh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoFa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoAdd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoCi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoSt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoZi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoAbb = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoNu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoTy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoWeb = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoWebLog = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddCoWebPw = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaCrByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlvariaMoByDa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipPostalCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerSince = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountDays = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountingId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInactive = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcSelectCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSelectCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.btnOK, Me.btnCancel})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgHome})
        Me.RibbonControl.Size = New System.Drawing.Size(1116, 209)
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
        'rpgHome
        '
        Me.rpgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrSelectCompany})
        Me.rpgHome.Name = "rpgHome"
        Me.rpgHome.Text = "Home"
        '
        'pgrSelectCompany
        '
        Me.pgrSelectCompany.ItemLinks.Add(Me.btnOK)
        Me.pgrSelectCompany.ItemLinks.Add(Me.btnCancel)
        Me.pgrSelectCompany.Name = "pgrSelectCompany"
        Me.pgrSelectCompany.Text = "Select Company"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 770)
        Me.RibbonStatusBar.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1116, 39)
        '
        'grcSelectCompany
        '
        Me.grcSelectCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcSelectCompany.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcSelectCompany.Location = New System.Drawing.Point(0, 209)
        Me.grcSelectCompany.MainView = Me.dgvSelectCompany
        Me.grcSelectCompany.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.grcSelectCompany.MenuManager = Me.RibbonControl
        Me.grcSelectCompany.Name = "grcSelectCompany"
        Me.grcSelectCompany.Size = New System.Drawing.Size(1116, 561)
        Me.grcSelectCompany.TabIndex = 2
        Me.grcSelectCompany.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvSelectCompany})
        '
        'dgvSelectCompany
        '
        Me.dgvSelectCompany.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAddCoNm, Me.colAddCoPh, Me.colAddCoFa, Me.colAddCoAdd, Me.colAddCoCi, Me.colAddCoSt, Me.colAddCoZi, Me.colAddCoAbb, Me.colAddCoNu, Me.colAddCoTy, Me.colAddCoWeb, Me.colAddCoWebLog, Me.colAddCoWebPw, Me.colAlvariaCrBy, Me.colAlvariaCrByDa, Me.colAlvariaMoBy, Me.colAlvariaMoByDa, Me.colShipName, Me.colShipAddress1, Me.colShipAddress2, Me.colShipCity, Me.colShipState, Me.colShipPostalCode, Me.colCustomerSince, Me.colDiscountPercent, Me.colDiscountDays, Me.colAccountingId, Me.colCompanyNotes, Me.colVendorCode, Me.colInactive})
        Me.dgvSelectCompany.DetailHeight = 431
        Me.dgvSelectCompany.GridControl = Me.grcSelectCompany
        Me.dgvSelectCompany.Name = "dgvSelectCompany"
        Me.dgvSelectCompany.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvSelectCompany.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvSelectCompany.OptionsBehavior.ReadOnly = True
        Me.dgvSelectCompany.OptionsDetail.AllowExpandEmptyDetails = True
        Me.dgvSelectCompany.OptionsFind.AlwaysVisible = True
        Me.dgvSelectCompany.OptionsSelection.MultiSelect = True
        Me.dgvSelectCompany.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.dgvSelectCompany.OptionsView.ShowDetailButtons = False
        Me.dgvSelectCompany.OptionsView.ShowGroupPanel = False
        Me.dgvSelectCompany.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAddCoNm, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colAddCoNm
        '
        Me.colAddCoNm.Caption = "Company"
        Me.colAddCoNm.FieldName = "AddCoNm"
        Me.colAddCoNm.MinWidth = 23
        Me.colAddCoNm.Name = "colAddCoNm"
        Me.colAddCoNm.Visible = True
        Me.colAddCoNm.VisibleIndex = 0
        Me.colAddCoNm.Width = 350
        '
        'colAddCoPh
        '
        Me.colAddCoPh.AppearanceCell.Options.UseTextOptions = True
        Me.colAddCoPh.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAddCoPh.Caption = "Phone"
        Me.colAddCoPh.DisplayFormat.FormatString = "(###) ###-####"
        Me.colAddCoPh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAddCoPh.FieldName = "AddCoPh"
        Me.colAddCoPh.MinWidth = 23
        Me.colAddCoPh.Name = "colAddCoPh"
        Me.colAddCoPh.Width = 125
        '
        'colAddCoFa
        '
        Me.colAddCoFa.AppearanceCell.Options.UseTextOptions = True
        Me.colAddCoFa.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAddCoFa.Caption = "Fax"
        Me.colAddCoFa.DisplayFormat.FormatString = "(###) ###-####"
        Me.colAddCoFa.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAddCoFa.FieldName = "AddCoFa"
        Me.colAddCoFa.MinWidth = 23
        Me.colAddCoFa.Name = "colAddCoFa"
        Me.colAddCoFa.Width = 113
        '
        'colAddCoAdd
        '
        Me.colAddCoAdd.Caption = "Address"
        Me.colAddCoAdd.FieldName = "AddCoAdd"
        Me.colAddCoAdd.MinWidth = 23
        Me.colAddCoAdd.Name = "colAddCoAdd"
        Me.colAddCoAdd.Width = 418
        '
        'colAddCoCi
        '
        Me.colAddCoCi.Caption = "City"
        Me.colAddCoCi.FieldName = "AddCoCi"
        Me.colAddCoCi.MinWidth = 23
        Me.colAddCoCi.Name = "colAddCoCi"
        Me.colAddCoCi.Width = 195
        '
        'colAddCoSt
        '
        Me.colAddCoSt.Caption = "State"
        Me.colAddCoSt.FieldName = "AddCoSt"
        Me.colAddCoSt.MinWidth = 23
        Me.colAddCoSt.Name = "colAddCoSt"
        Me.colAddCoSt.Width = 57
        '
        'colAddCoZi
        '
        Me.colAddCoZi.AppearanceCell.Options.UseTextOptions = True
        Me.colAddCoZi.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAddCoZi.Caption = "Zip Code"
        Me.colAddCoZi.FieldName = "AddCoZi"
        Me.colAddCoZi.MinWidth = 23
        Me.colAddCoZi.Name = "colAddCoZi"
        Me.colAddCoZi.Width = 112
        '
        'colAddCoAbb
        '
        Me.colAddCoAbb.AppearanceCell.Options.UseTextOptions = True
        Me.colAddCoAbb.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAddCoAbb.Caption = "Abbreviation"
        Me.colAddCoAbb.FieldName = "AddCoAbb"
        Me.colAddCoAbb.MinWidth = 23
        Me.colAddCoAbb.Name = "colAddCoAbb"
        Me.colAddCoAbb.Width = 170
        '
        'colAddCoNu
        '
        Me.colAddCoNu.Caption = "Company Id"
        Me.colAddCoNu.FieldName = "AddCoNu"
        Me.colAddCoNu.MinWidth = 23
        Me.colAddCoNu.Name = "colAddCoNu"
        Me.colAddCoNu.OptionsColumn.ReadOnly = True
        Me.colAddCoNu.Width = 87
        '
        'colAddCoTy
        '
        Me.colAddCoTy.Caption = "Type"
        Me.colAddCoTy.FieldName = "AddCoTy"
        Me.colAddCoTy.MinWidth = 23
        Me.colAddCoTy.Name = "colAddCoTy"
        Me.colAddCoTy.Width = 87
        '
        'colAddCoWeb
        '
        Me.colAddCoWeb.Caption = "Website"
        Me.colAddCoWeb.FieldName = "AddCoWeb"
        Me.colAddCoWeb.MinWidth = 23
        Me.colAddCoWeb.Name = "colAddCoWeb"
        Me.colAddCoWeb.Width = 352
        '
        'colAddCoWebLog
        '
        Me.colAddCoWebLog.Caption = "Website Login"
        Me.colAddCoWebLog.FieldName = "AddCoWebLog"
        Me.colAddCoWebLog.MinWidth = 23
        Me.colAddCoWebLog.Name = "colAddCoWebLog"
        Me.colAddCoWebLog.Width = 87
        '
        'colAddCoWebPw
        '
        Me.colAddCoWebPw.Caption = "Website Password"
        Me.colAddCoWebPw.FieldName = "AddCoWebPw"
        Me.colAddCoWebPw.MinWidth = 23
        Me.colAddCoWebPw.Name = "colAddCoWebPw"
        Me.colAddCoWebPw.Width = 87
        '
        'colAlvariaCrBy
        '
        Me.colAlvariaCrBy.Caption = "Created By"
        Me.colAlvariaCrBy.FieldName = "AlvariaCrBy"
        Me.colAlvariaCrBy.MinWidth = 23
        Me.colAlvariaCrBy.Name = "colAlvariaCrBy"
        Me.colAlvariaCrBy.Width = 87
        '
        'colAlvariaCrByDa
        '
        Me.colAlvariaCrByDa.Caption = "Created"
        Me.colAlvariaCrByDa.FieldName = "AlvariaCrByDa"
        Me.colAlvariaCrByDa.MinWidth = 23
        Me.colAlvariaCrByDa.Name = "colAlvariaCrByDa"
        Me.colAlvariaCrByDa.Width = 87
        '
        'colAlvariaMoBy
        '
        Me.colAlvariaMoBy.Caption = "Modified By"
        Me.colAlvariaMoBy.FieldName = "AlvariaMoBy"
        Me.colAlvariaMoBy.MinWidth = 23
        Me.colAlvariaMoBy.Name = "colAlvariaMoBy"
        Me.colAlvariaMoBy.Width = 87
        '
        'colAlvariaMoByDa
        '
        Me.colAlvariaMoByDa.Caption = "Modified Date"
        Me.colAlvariaMoByDa.FieldName = "AlvariaMoByDa"
        Me.colAlvariaMoByDa.MinWidth = 23
        Me.colAlvariaMoByDa.Name = "colAlvariaMoByDa"
        Me.colAlvariaMoByDa.Width = 87
        '
        'colShipName
        '
        Me.colShipName.Caption = "Shipping Name"
        Me.colShipName.FieldName = "ShipName"
        Me.colShipName.Name = "colShipName"
        '
        'colShipAddress1
        '
        Me.colShipAddress1.Caption = "Shipping Address"
        Me.colShipAddress1.FieldName = "ShipAddress1"
        Me.colShipAddress1.Name = "colShipAddress1"
        '
        'colShipAddress2
        '
        Me.colShipAddress2.Caption = "Shipping Address 2"
        Me.colShipAddress2.FieldName = "ShipAddress2"
        Me.colShipAddress2.Name = "colShipAddress2"
        '
        'colShipCity
        '
        Me.colShipCity.Caption = "Shipping City"
        Me.colShipCity.FieldName = "ShippingCity"
        Me.colShipCity.Name = "colShipCity"
        '
        'colShipState
        '
        Me.colShipState.Caption = "Shipping State"
        Me.colShipState.FieldName = "ShipState"
        Me.colShipState.Name = "colShipState"
        '
        'colShipPostalCode
        '
        Me.colShipPostalCode.Caption = "Shipping Postal Code"
        Me.colShipPostalCode.FieldName = "ShipPostalCode"
        Me.colShipPostalCode.Name = "colShipPostalCode"
        '
        'colCustomerSince
        '
        Me.colCustomerSince.Caption = "Customer Since"
        Me.colCustomerSince.DisplayFormat.FormatString = "d"
        Me.colCustomerSince.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCustomerSince.FieldName = "CustomerSince"
        Me.colCustomerSince.Name = "colCustomerSince"
        '
        'colDiscountPercent
        '
        Me.colDiscountPercent.Caption = "Discount Percent"
        Me.colDiscountPercent.DisplayFormat.FormatString = "p"
        Me.colDiscountPercent.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscountPercent.FieldName = "DiscountPercent"
        Me.colDiscountPercent.Name = "colDiscountPercent"
        '
        'colDiscountDays
        '
        Me.colDiscountDays.Caption = "Discount Days"
        Me.colDiscountDays.FieldName = "DiscountDays"
        Me.colDiscountDays.Name = "colDiscountDays"
        '
        'colAccountingId
        '
        Me.colAccountingId.Caption = "Accounting Id"
        Me.colAccountingId.FieldName = "AccountingId"
        Me.colAccountingId.Name = "colAccountingId"
        '
        'colCompanyNotes
        '
        Me.colCompanyNotes.Caption = "Company Notes"
        Me.colCompanyNotes.FieldName = "CompanyNotes"
        Me.colCompanyNotes.Name = "colCompanyNotes"
        '
        'colVendorCode
        '
        Me.colVendorCode.Caption = "Vendor Code"
        Me.colVendorCode.FieldName = "VendorCode"
        Me.colVendorCode.Name = "colVendorCode"
        '
        'colInactive
        '
        Me.colInactive.Caption = "Inactive"
        Me.colInactive.FieldName = "Inactive"
        Me.colInactive.Name = "colInactive"
        '
        'frmSelectCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1116, 809)
        Me.Controls.Add(Me.grcSelectCompany)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.IconOptions.Image = My.Resources.Resources.PriroLio_Logo_P
        Me.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Name = "frmSelectCompany"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Select Company"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcSelectCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSelectCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrSelectCompany As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents btnOK As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcSelectCompany As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvSelectCompany As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddCoNm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoPh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoFa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoAdd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoCi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoSt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoZi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoAbb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoTy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoWeb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoWebLog As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoWebPw As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipPostalCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCustomerSince As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscountPercent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscountDays As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountingId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompanyNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInactive As DevExpress.XtraGrid.Columns.GridColumn
End Class
