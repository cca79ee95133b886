Imports DevExpress.XtraEditors.Repository
Imports MySqlConnector

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class xucInvoice
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the designer-managed parts of a DevExpress user control: ribbon buttons and page
    ''' groups, two grid views with their columns, and a multi-line text editor item. Each is a
    ''' WithEvents field, so methods elsewhere in the partial class can attach to its events with
    ''' Handles clauses. After the controls come a few plain fields that hold the invoice state the
    ''' rest of the class shares.
    ''' </summary>
    Friend WithEvents colAriMaPrjTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRefreshWorkOrders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAriMaDateBegin As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item defines an in-place editor once so that grid columns can point to it, and
    ''' this one edits multi-line text.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colCmoPayPerBilled As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSubmitInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInvPayment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colAriMaDatePaid As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The columns below come in two parallel sets, prefixed Cur and His, with matching suffixes,
    ''' so a field added to one set usually needs its twin in the other.
    ''' </summary>
    Friend WithEvents dgvCurBilling As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvBillingHistory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCurAriItemId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAriItemQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAriItemNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAriItemDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAriItemTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAriItemTotStoredMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAriItemRetTotStoredMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurAriItemRetTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAriItemId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAriItemQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAriItemDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAriItemTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAriItemTotStoredMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAriItemRetTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAriItemRetTotStoredMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAriItemNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAlvariaCrBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHisAriMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSendInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnShowUnbilled As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A ribbon page group only arranges bar button items visually on a ribbon page and holds no
    ''' data of its own.
    ''' </summary>
    Friend WithEvents pgrItems As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnShowAllItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnShowCurrentBilling As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRejectInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBillRemaining As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Like pgrItems, this group only lays out the buttons assigned to it.
    ''' </summary>
    Friend WithEvents pgrQuickBill As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' Being Public, invId and drPrj can be set by code outside the control, so they may already
    ''' hold values before the control's own methods run.
    ''' </summary>
    Public invId As Integer
    Public drPrj As DataRow 'active Project record during invoice
    Dim dr_Inv As DataRow 'active invoice during invoice
    ''' <summary>
    ''' Dim at class level makes these fields private, so only this class's own methods can change
    ''' them, unlike the two Public fields above.
    ''' </summary>
    Dim invStatus As Integer
    Dim InvoiceCompany As Integer
End Class
