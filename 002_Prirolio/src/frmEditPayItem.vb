' Declares the designer-generated part of a DevExpress ribbon form for editing a pay item: its
' ribbon buttons, scope grid, split container, vertical-grid cost row and calc editor. It also
' holds the form's state: public pay item and change order ids, a private project id and markup,
' cached DataRows for project, change order and pay item, and a MySqlCommand for each table kind.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraRichEdit.API.Native
Imports Prirolio.PrjItems
Imports Prirolio.TableData
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports MySqlConnector
Imports Prirolio.frmAddEditQuote
Imports Prirolio.frmSelectFilter
Imports Prirolio.frmAddEditQuoteResource
Imports Prirolio.frmSmartQuoteDeCo
Imports Prirolio.frmResources
Imports DevExpress.XtraVerticalGrid
Imports Prirolio.GridHelper

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEditPayItem
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared Friend WithEvents, other parts of this partial class can
    ''' handle their events with Handles clauses.
    ''' </summary>
    Friend WithEvents btnDeleteWorkTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tabScope As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grcScope As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvScope As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colScope As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddResource As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrResource As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents splCostData As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents btnWorkTaskTakeoff As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSendToLibrary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rowInstallCosts As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents repCalcEdit As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit

    ''' <summary>
    ''' Public, unlike ProjectId, so code outside the form can assign it.
    ''' </summary>
    Public PayItemId As Integer

    Private ProjectId As Integer
    ''' <summary>
    ''' Decimal stores exact base-10 values, so markup arithmetic carries no binary rounding error.
    ''' </summary>
    Private Markup As Decimal

    Public ChangeOrderId As Integer

    Private drPrjInfo As DataRow
    Private drChangeOrder As DataRow
    Private drPayItem As DataRow

    ''' <summary>
    ''' Each cached row above has its own command, and cost items and resources have commands but no
    ''' cached row.
    ''' </summary>
    Private cmdProject As MySqlCommand
    Private cmdChangeOrder As MySqlCommand
    Private cmdPayItem As MySqlCommand
    Private cmdCostItem As MySqlCommand
    Private cmdResource As MySqlCommand

    ''' <summary>
    ''' Typed Object rather than Integer, so it can also hold Nothing.
    ''' </summary>
    Private GridLayoutId As Object

End Class
