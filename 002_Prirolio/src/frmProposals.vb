' Declares the fields of a DevExpress ribbon form: public fields that outside code can set or
' read, plus private fields for a project directory path, a grid view, a saved value of any type
' and an SQL string.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraTab
Imports MySqlConnector
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmProposals
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private components As System.ComponentModel.IContainer

    Public clsCostModel As ClsPrjCmo
    Public costModelType As Integer
    Public woId As Integer, prjNu As Integer, prjDesc As String
    Public drPrj As DataRow
    Public drWo As DataRow


    Dim prjDirectory As String
    Public ProposalDirectory As String

    ''' <summary>
    ''' Typed Object, so it can hold a value of any type, including Nothing.
    ''' </summary>
    Dim oldcellvalue As Object
    Dim actGrid As GridView
    Dim sqlProposalItems As String

End Class
