' Declares part of a designer-generated DevExpress ribbon form that adds only fields and no
' methods, two of them public and the rest visible only inside the class.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports MySqlConnector
Imports System.IO.File
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.Internal
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPrjCosAcc
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    Private LayoutId As Integer
    ''' <summary>
    ''' Dim at class level makes this field Private, the same access as LayoutId.
    ''' </summary>
    Dim drPrj As DataRow
    Public prjNu As Integer





    ''' <summary>
    ''' Declared without WithEvents, so Handles clauses cannot attach to this grid's events, and
    ''' handlers would need AddHandler.
    ''' </summary>
    Public grcPrjCmo As GridControl

    Dim LastTrade As Integer



End Class
