' Declares the form's designer-managed members (grid columns, one grid view, ribbon bar buttons
' and a ribbon page group) plus one untyped field, all shared across this partial class.
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAddressBook
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so Handles clauses anywhere in this partial class can attach to these
    ''' controls' events; each field stays Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents colLocationNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocationAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocationInactive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dgvResources As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResUm As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These ribbon buttons are also WithEvents, so their ItemClick events can be handled the same
    ''' way as the grid members.
    ''' </summary>
    Friend WithEvents btnAddLocation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colParentId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnMapLink As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPasteCoordinates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnShowLocations As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colLocationCoordinates As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGetCoordinates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrLocation As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' Dim at class level makes this field Private; typed Object, it accepts any value and is
    ''' Nothing until set.
    ''' </summary>
    Dim GridLayoutId As Object
End Class
