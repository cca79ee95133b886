' Declares the proposals ribbon form's shared data state: paired MySQL data tables and adapters,
' binding sources, and flags and layout ids that start at False or 0, along with the constructor
' and disposal logic.
Imports MySqlConnector

Partial Public Class frmProposals
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Public dtPrj As New DataTable
    Public taPrj As New MySqlDataAdapter
    Public dsProposals As New DataSet
    Public DT_PrjProCn As New DataTable
    Public TA_PrjProCn As New MySqlDataAdapter
    Public dtPrjProScopes As New DataTable
    Public taPrjProScopes As New MySqlDataAdapter
    Dim curScopeType As Integer = 0
    Public DT_PrjProDocs As New DataTable
    Public TA_PrjProDocs As New MySqlDataAdapter
    Public dt_PrjProCnInfo As New DataTable
    Public ta_PrjProCnInfo As New MySqlDataAdapter
    Public dt_docma As New DataTable
    Public ta_docma As New MySqlDataAdapter


    Private bsProposals As New BindingSource
    Private bsPropoalsItems As New BindingSource
    Private dtProposalItems As New DataTable
    Private taProposalItems As New MySqlDataAdapter

    Private cmdUpdateProposalItems As New MySqlCommand
    Private formLoaded As Boolean = False

    Private ProposalItemPricing As Boolean = False

    Private proposalLayoutId As Integer = 0
    Private itemLayoutId As Integer = 0

    ''' <summary>
    ''' InitializeComponent runs first so the designer-built controls exist before other code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on explicit disposal and only when it was
        ' created; the base call runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
