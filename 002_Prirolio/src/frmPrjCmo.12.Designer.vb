Partial Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnLayoutSaveNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLayoutReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLayoutDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLayoutColChooser As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCosImportPS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents btnQuotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCalcProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjClean As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grcPrjCmo As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvCmoPayMa As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgvCmoCosMa As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCmoCosMaId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLibId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaDe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ1Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ2Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMaQ3Um As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyDay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQtyMH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosMHQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosDay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosPlugUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosPlug As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQuoteUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosQuote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResTot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosLabCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosEqpCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoCosResOth As DevExpress.XtraGrid.Columns.GridColumn
End Class
