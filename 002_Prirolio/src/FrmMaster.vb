' Declares the designer-level fields of the frmMaster ribbon form: the ribbon control, its pages
' and page groups, its buttons, sub-menu and static items, a status bar, two editor repository
' items, and a few form-state fields (a current ribbon page, an admin user control, an active cost
' model form and object, and two docking panels). Because the control fields are WithEvents, any
' method of this partial class can attach to their events with a Handles clause. Assigning a new
' object to such a field moves those handlers to that object. The state fields start as Nothing
' and hold whatever the rest of the class stores in them.
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
''' <summary>
''' Main form providing navigation and MDI functionality
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMaster
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The generically numbered pages, from RibbonPage2 through RibbonPage5, are plain RibbonPage
    ''' fields like rpgHome and rpgAdmin. Nothing in their type sets them apart from the named
    ''' pages.
    ''' </summary>
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' Among the fields declared here, only this one is a RibbonControl, and only the field below
    ''' is a RibbonStatusBar.
    ''' </summary>
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' BarButtonItem fields raise ItemClick when pressed. A handler written with Handles
    ''' btnX.ItemClick stays bound only while the field refers to the same item instance.
    ''' </summary>
    Friend WithEvents btnAddressBook As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrJetBid As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnProjects As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrEnterprise As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pgrTimeEntry As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pgrAccounting As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnBluestake As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSubmittals As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWorkOrders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInvoices As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTimeEntry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgAdmin As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrSettings As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A BarStaticItem displays a caption and is not an editor, so the user cannot type into it.
    ''' </summary>
    Friend WithEvents lblVersion As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnIssue As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReleaseNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrLayoutAdmin As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnGridLayouts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUsers As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMySettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCompanySettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjFolders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjTypes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrjStages As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEntities As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrPrjDefaults As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpgLibraries As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnResources As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnJetBidResources As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCostItems As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWorkTaskGroups As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPhases As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' From here on, most fields are Private rather than Friend. Code elsewhere in the assembly can
    ''' reach the Friend fields above, but only code inside frmMaster can reach these Private ones.
    ''' </summary>
    Private WithEvents btnMasterFormat As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnSageItems As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem is a drop-down container, so it shows a menu of other bar items rather than
    ''' acting as a single click target.
    ''' </summary>
    Private WithEvents mnuLayoutOptions As DevExpress.XtraBars.BarSubItem
    Private WithEvents btnWrapHeaders As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnDontWrapHeaders As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnStopWaitForm As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnFuelLibrary As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnShowGroupColumns As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnHideGroupColumns As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnExpenses As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnMultiCellSelect As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnMultiSelectRow As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnMultiSelectOn As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnMultiSelectOff As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnShowGroupByColumns As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnHelp As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnSupportTicket As DevExpress.XtraBars.BarButtonItem
    Private WithEvents rpgHelp As DevExpress.XtraBars.Ribbon.RibbonPage
    Private WithEvents pgrHelp As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents btnSoftCostLibrary As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnMap As DevExpress.XtraBars.BarButtonItem
    Private WithEvents pgrGIS As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents btnPlanswift As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnContacts As DevExpress.XtraBars.BarButtonItem
    Private WithEvents lblUpdateLocation As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' A repository item holds settings for an editor and is not itself a visible control. It only
    ''' takes effect where an item such as a BarEditItem is set to use it.
    ''' </summary>
    Private WithEvents RepositoryItemHypertextLabel1 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Private WithEvents btnCostItemHistory As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnUpdateLocation As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnLogout As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnFocusedRowOnSort As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnZoomView As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnSaveLayoutLocal As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnPrirolioExceptions As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnLocalExceptions As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnClockout As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Unlike the buttons, this is a BarEditItem, which hosts an in-place editor supplied by a
    ''' repository item and exposes the editor's current value through EditValue.
    ''' </summary>
    Friend WithEvents btnClockInTime As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' The date-edit settings are kept here, apart from any item that displays them.
    ''' </summary>
    Private WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents btnClockIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtClockInProject As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' Despite its prefix, this field is a BarButtonItem, so it is clicked rather than edited and
    ''' has no EditValue. The field above, by contrast, is a BarStaticItem.
    ''' </summary>
    Friend WithEvents txtClockInAccount As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pgrClockInInfo As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents btnHome As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnViewLogs As DevExpress.XtraBars.BarButtonItem
    Private WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents btnOpenPdf As DevExpress.XtraBars.BarButtonItem
    Private WithEvents btnSharePointUpload As DevExpress.XtraBars.BarButtonItem
    Private WithEvents pgrDocuments As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents btnLoadLayout As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' This field holds a reference to one ribbon page and is Nothing until the class assigns it.
    ''' </summary>
    Private curRibPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Private adminUserControl As DevExpress.XtraEditors.XtraUserControl
    ''' <summary>
    ''' These four fields are Public, so any code holding the form can read or replace them. Each
    ''' starts as Nothing, so a read before assignment yields Nothing.
    ''' </summary>
    Public ActiveCostModel As frmPrjCmo
    Public ActiveClsCostModel As ClsPrjCmo
    ''' <summary>
    ''' Both dock panel fields are declared without WithEvents, so no Handles clause can bind to
    ''' their events. Each stays Nothing until something assigns a panel.
    ''' </summary>
    Public PayItemTakeoffPanel As DevExpress.XtraBars.Docking.DockPanel
    Public CostItemTakeoffPanel As DevExpress.XtraBars.Docking.DockPanel

End Class
