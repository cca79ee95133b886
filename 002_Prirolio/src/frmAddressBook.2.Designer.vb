Partial Class frmAddressBook
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpgAddressBook As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents prgContacts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grcAddressBook As DevExpress.XtraGrid.GridControl


    Friend WithEvents dgvCompany As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvContacts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvLicense As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddCoAbb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoAdd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoCi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoFa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoNm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoPh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoSt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoTy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoWeb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoWebLog As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoWebPw As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoZi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnFn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnLn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnEm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnPhMob As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnPhDirect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddEmpId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCnNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvAddBookTrades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddCoLiNu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoLiDaEx As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoLiDaOb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoLiWeb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoLiShow As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnEmailContact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRptContactList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colAddCoId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoTdeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrBy_Tde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaCrByDa_Tde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy_Tde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa_Tde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tlcTradeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddCoLiAgency As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefreshAddBook As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents dgvAddCoPrjOwn As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAddPrjOwn_PrjMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddPrjOwn_PrjMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddPrjOwn_PrjStPhId As DevExpress.XtraGrid.Columns.GridColumn
End Class
