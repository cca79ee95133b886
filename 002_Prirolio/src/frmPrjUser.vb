' Declares the controls and state fields of a DevExpress ribbon form, which is a
' designer-generated partial class: a ribbon page and group, grid columns with in-place check and
' date editors, a popup menu with bar buttons, and a few public and private fields. No logic runs
' here. Each WithEvents field lets Handles clauses in the class attach to that control's events,
' and assigning a new instance to the field moves those handlers to it.
Imports System.IO
Imports System.Text.Json
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraNavBar


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrjUser
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access makes these controls reachable from any code in the same assembly, not only
    ''' from this form.
    ''' </summary>
    Friend WithEvents rpgZenroVanAdmin As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrProjectZenroVanAdmin As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Each GridColumn shows the data field named by its FieldName property; the variable name here
    ''' does not decide what the column displays.
    ''' </summary>
    Friend WithEvents colAlvariaCrByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlvariaMoByDa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaOhCostOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostLab As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostLabHr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostMat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostEqp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaEstCostOth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaContractDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjMaAccId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjPriority As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjSoftCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidLow As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidAvg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrjBidders As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItDirId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddenda As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that several columns can share, so changing its
    ''' settings affects every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' A PopupMenu shows only the bar items linked to it, so a BarButtonItem declared here appears
    ''' in the menu only after it is linked.
    ''' </summary>
    Friend WithEvents popProject As DevExpress.XtraBars.PopupMenu
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents repDateOnlyEdit As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents btnPrjTasks As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEditProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colMapBookId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPasteCoordinates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colLocationCoordinates As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnViewOnMap As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' These Public fields are plain variables with no change notification, so any code holding the
    ''' form can overwrite them and nothing reacts.
    ''' </summary>
    Public focusedPrjDirectory As String
    Public focusedPrjNu As Integer
    ''' <summary>
    ''' DataRow is a reference type, so this field points at a live row, and edits made through it
    ''' change that row's table.
    ''' </summary>
    Private dr_prjStatus As DataRow
    ''' <summary>
    ''' lastBtn stays Nothing until assigned, so code that uses it must check for that first.
    ''' </summary>
    Private lastBtn As Button
    ''' <summary>
    ''' Reading from this Stream starts at its current Position, so the position must be reset
    ''' before the same stream is read again.
    ''' </summary>
    Public strLayoutDefault As IO.Stream
    ''' <summary>
    ''' Color is a value type, so this field holds its own copy and does not follow later changes to
    ''' any control's BackColor.
    ''' </summary>
    Private btnPrjStBackColor As Color

End Class
