' Declares the shared state fields of the frmPrjUser ribbon form, plus its constructor and
' disposal: the constructor builds the designer controls, and Dispose releases the component
' container before the base form.
Imports System.ComponentModel
Imports System.Net.Http
Imports System.Text.Json
Imports DevExpress.CodeParser
Imports DevExpress.Utils.DirectXPaint
Imports DevExpress.Utils.Extensions
Imports DevExpress.Utils.Html.Internal
Imports DevExpress.Utils.Layout
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraDiagram.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPivotGrid.Customization
Imports DevExpress.XtraPivotGrid.OlapDataAccess
Imports DevExpress.XtraTreeList.Menu
Imports Newtonsoft.Json

Partial Public Class frmPrjUser
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Dim formLoading As Boolean = True
    Public diaPrjSelect As Boolean = False
    Public gridType As Integer = 1
    Public prjLookupStatus As Integer = 1
    Public StateId As Object = "%"
    Public StatusId As Object = "%"
    Private defRetainage As Decimal = 10
    Private StatusUpdated As Boolean = False
    ''' <summary>
    ''' Declared Shared, so one HttpClient instance serves every frmPrjUser form and is not released
    ''' by Dispose.
    ''' </summary>
    Private Shared ReadOnly _httpClient As New HttpClient()

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            ' Sitting in Finally, base disposal still runs even when releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
