' Declares the pay-item editing form's shared state: each DataTable is paired on one line with its
' own MySqlDataAdapter, plus binding sources and a public grid lookup repository item. The
' constructor builds the designer controls, and Dispose releases them.
Imports DevExpress.DataProcessing.InMemoryDataProcessor
Imports MySqlConnector
Imports DevExpress.XtraEditors.Repository
Partial Public Class frmEditPayItem
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Dim ShiftHours As Decimal = 8

    'Project Combobox
    Dim dsPayItem As New DataSet
    Dim dtProject As New DataTable, taProject As New MySqlDataAdapter
    Dim dtChangeOrder As New DataTable, taChangeOrder As New MySqlDataAdapter

    Dim dtPayItem As New DataTable, taPayItem As New MySqlDataAdapter
    Dim dtCostItem As New DataTable, taCostItem As New MySqlDataAdapter
    Dim dtResource As New DataTable, taResource As New MySqlDataAdapter
    Dim bsCostItem As New BindingSource
    Dim bsResource As New BindingSource
    Public dtPrjQuantity As New DataTable
    Public taPrjQuantity As New MySqlDataAdapter


    ''' <summary>
    ''' Public, so code outside this form can reach this editor.
    ''' </summary>
    Public rilPrjQuantity As New RepositoryItemGridLookUpEdit

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True and the designer created the
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, whatever the flag.
        MyBase.Dispose(disposing)
    End Sub
End Class
