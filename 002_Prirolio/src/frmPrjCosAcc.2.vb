' Declares the form's MySQL parameters and its DataTable and MySqlDataAdapter fields, each created
' empty along with the form, plus a constructor that builds the designer controls and a Dispose
' override that releases them.
Imports MySqlConnector

Partial Public Class frmPrjCosAcc
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Public parCostAccId As New MySqlParameter
    Public parResType As New MySqlParameter
    Public parPrj As New MySqlParameter
    Dim dtPrj As New DataTable
    Dim taPrj As New MySqlDataAdapter
    ''' <summary>
    ''' Starts False, so the form is treated as a non-dialog unless a caller sets it.
    ''' </summary>
    Public dialogForm As Boolean = False
    Public dsCostAccounts As New DataSet
    Public dtCostAccounts As New DataTable
    Public taCostAccounts As New MySqlDataAdapter
    Public dtPayItems As New DataTable
    Public taPayItems As New MySqlDataAdapter
    Public dtCostItems As New DataTable
    Public taCostItems As New MySqlDataAdapter
    Public dtResources As New DataTable
    Public taResources As New MySqlDataAdapter
    Public dtPayItemsUnAssigned As New DataTable
    Public taPayItemsUnAssigned As New MySqlDataAdapter
    Public dtCostItemsUnAssigned As New DataTable
    Public taCostItemsUnAssigned As New MySqlDataAdapter
    Public dtResourcesUnAssigned As New DataTable
    Public taResourcesUnAssigned As New MySqlDataAdapter
    Public dtResourcesAct As New DataTable
    Public taResourcesAct As New MySqlDataAdapter

    Dim dtPrjResAssginment As New DataTable
    Dim taPrjResAssignment As New MySqlDataAdapter
    Dim dtPrjEstVsAct As New DataTable
    Dim taPrjEstVsAct As New MySqlDataAdapter

    ''' <summary>
    ''' InitializeComponent must run before any control on the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' list throws.
        Try
            ' The component list is released only when disposing is True and only if it was ever
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
