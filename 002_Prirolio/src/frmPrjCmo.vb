' Holds the state for a ribbon form about one project. The constructor sets the project number,
' cost model type and work order id, and builds a display label from the project number and
' GetPrjDesc. Public DataTable and MySqlDataAdapter fields are declared in pairs with matching
' suffixes, and one DataSet sits alongside them; all of them start empty when the form is built.
' ReportItemClick reads curProject, so it uses the project given to the constructor. Private flags
' and previous-value fields start at fixed defaults.
Option Explicit On
Imports MySqlConnector
Imports MySqlX.XDevAPI.Common
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraPdfViewer
Imports DevExpress.Pdf
Imports CaltaBex

Partial Public Class frmPrjCmo
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Private components As System.ComponentModel.IContainer

    Friend WithEvents colCmoPayCostMatUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostSubUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmoPayCostOthUp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnEditProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colInstallUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnShowRoute As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colLocationId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnBestFitcolumns As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCalcRoute As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProjectFuel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colFuelRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnResourcePricing As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnLaborPricing As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMaterials As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSubcontractors As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOther As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEquipment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAllResources As DevExpress.XtraBars.BarButtonItem

    ' Variables and Classes for resources View
    Dim formLoading As Boolean = True
    Dim EditForm As Boolean = False
    ''' <summary>
    ''' Public, so a caller can replace the "Estimating" default after constructing the form and
    ''' before showing it.
    ''' </summary>
    Public formType As String = "Estimating"
    Public rilPrjRfqItem As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Public rilPrjRfqResource As New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Private SoftCostGrid As New xucSoftCosts
    'Variables and classes for receipts view
    Public defCmoPaySt As Integer = 1
    ''' <summary>
    ''' Starts at 1 but the constructor always overwrites it with newCostModelType.
    ''' </summary>
    Public costModelType As Integer = 1
    ''' <summary>
    ''' Set only by the constructor in the shown code. The report and dashboard handlers use it, so
    ''' every report run from this form targets that project.
    ''' </summary>
    Public curProject As Integer
    Dim curProjectDesc As String
    Dim payItemUnlockPw As String = ""
    Dim oldPayQty As Decimal = 0
    Dim oldCostQty As Decimal = 0
    Dim oldResQty As Decimal = 0
    Dim oldResUm As String = ""
    Dim oldHours As Decimal = 0
    Dim oldQtyHr As Decimal = 0
    Dim oldDay As Decimal = 0
    Dim oldQtyDay As Decimal = 0
    Dim prodUpdateMode As Boolean = False
    Dim deleteMode As Boolean = False
    Dim upgradeMode As Boolean = False
    Dim resEnterMode As Boolean = False
    Dim startUpMode As Boolean = True

    ''' <summary>
    ''' Each DataTable is paired with the MySqlDataAdapter of the same suffix, for example
    ''' DT_PrjProCn with TA_PrjProCn. All of them are created empty here.
    ''' </summary>
    Public DT_PrjProCn As New DataTable
    Public TA_PrjProCn As New MySqlDataAdapter
    Public DT_PrjProDocs As New DataTable
    Public TA_PrjProDocs As New MySqlDataAdapter
    Public dt_PrjProCnInfo As New DataTable
    Public ta_PrjProCnInfo As New MySqlDataAdapter
    Public DT_PrjProCond As New DataTable
    Public TA_PrjProCond As New MySqlDataAdapter
    Public DT_PrjProExc As New DataTable
    Public TA_PrjProExc As New MySqlDataAdapter
    Public dt_docma As New DataTable
    Public ta_docma As New MySqlDataAdapter
    Public ds_prj As New DataSet
    Public woId As Integer

    ''' <summary>
    ''' Same pairing pattern: DT_CmoPayMaCor with TA_CmoPayMaCor, DT_CmoCosMaCor with
    ''' TA_CmoCosMaCor, and DT_CmoResMaCor with TA_CmoResMaCor.
    ''' </summary>
    Public DT_CmoPayMaCor As New DataTable
    Public TA_CmoPayMaCor As New MySqlDataAdapter
    Public DT_CmoCosMaCor As New DataTable
    Public TA_CmoCosMaCor As New MySqlDataAdapter
    Public DT_CmoResMaCor As New DataTable
    Public TA_CmoResMaCor As New MySqlDataAdapter

    Private HideAssignedCostAccounts As Boolean = False
    Private syncing As Boolean = False
    Private dtQuoteRequest As New DataTable
    Private taQuoteRequest As New MySqlDataAdapter
    Private sqlQuoteRequest As String
    ''' <summary>
    ''' InitializeComponent runs first, so the designer controls exist before any project fields are
    ''' assigned.
    ''' </summary>
    Public Sub New(newPrjNu As Integer, newCostModelType As Integer, newWoId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        curProject = newPrjNu
        ' The label is the number, a space, then the description. For project 1042 it reads "1042
        ' " followed by whatever GetPrjDesc returns.
        curProjectDesc = CStr(curProject) & " " & GetPrjDesc(curProject, False)
        costModelType = newCostModelType

        woId = newWoId

    End Sub
    ''' <summary>
    ''' There is no Handles clause, so this runs only for bar items attached to it at run time. The
    ''' clicked item's Name is the report key (a dashboard's, when its Tag's TypeId says so), so renaming
    ''' an item changes which custom report runs for the current project.
    ''' </summary>
    Private Sub ReportItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Each attached item's Tag must be a Dictionary(Of String, Object) holding a "TypeId" key.
        ' A Tag of Nothing, or one without that key, throws before either report call runs. Exit
        ' Sub stops a dashboard item from also running as a report.
        If CType(e.Item.Tag, Dictionary(Of String, Object))("TypeId") = "Dashboard" Then RunCustomDashboardProject(e.Item.Name, curProject) : Exit Sub
        RunCustomReportProject(e.Item.Name, curProject)

    End Sub

End Class
