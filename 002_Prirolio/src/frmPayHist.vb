' Declares the controls and form-level state of a DevExpress ribbon form: grid columns, a panel
' holding labels, a description text box and a load button, a ribbon bar button, and fields
' holding numbers, a string, a data column, a layout identifier and a stream.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting.BarCode.Encode2D
Imports MySqlConnector

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPayHist
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers in the class attach to these columns and controls through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents colCmoPayRentWeekQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayRentWeekTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayRentMonthQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayRentMonthTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayFiscal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoftCosts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayItemAddAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeadEstimator As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostDbId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayItemPriceAvg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayItemPriceMin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayItemPriceMax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnLoadPayItems As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUnassignCostDB As BarButtonItem

    ''' <summary>
    ''' Public Integer fields default to 0 until some caller assigns them.
    ''' </summary>
    Public prjNu As Integer
    ''' <summary>
    ''' Starts as the literal "None", so the field is never Nothing unless it is explicitly set to
    ''' it.
    ''' </summary>
    Public diaType As String = "None"

    Public fillType As Integer

    ''' <summary>
    ''' Dim at class level makes these fields Private.
    ''' </summary>
    Dim dcSelected As DataColumn

    ''' <summary>
    ''' Typed Object, so it can hold a value of any type and is Nothing until assigned.
    ''' </summary>
    Dim GridLayoutId As Object
    ''' <summary>
    ''' Starts as Nothing; this declaration neither opens nor disposes a stream.
    ''' </summary>
    Dim strLayoutDefaultPayItems As Stream

End Class
