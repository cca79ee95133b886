' Lists one project's resource audit rows in a grid. Loading fills the form's table through its
' adapter and binds the grid; the refresh button refills that same table through the same adapter,
' and the shared ActiveGridView follows whichever grid view has focus.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports MySqlConnector
Imports CaltaBex.modPrirolio
Imports CaltaBex.devart_mysql
Public Class frmResourceAudit
    ''' <summary>
    ''' Must be set before the form loads, because its value is put into the query then; if it is
    ''' never set, the query filters on 0.
    ''' </summary>
    Public ProjectId As Integer
    Dim dtResourceAudit As New DataTable
    Dim taResourceAudit As New MySqlDataAdapter
    Dim sqlResourceAudit As String

    ''' <summary>
    ''' Despite its name, this handles the refresh button.
    ''' </summary>
    Private Sub btnShowInconsistentPricing_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        FillDatatable(dtResourceAudit, taResourceAudit, True)
    End Sub

    Private Sub frmResourceAudit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using cn As New MySqlConnection(csPrirolio)
            cn.Open()
            sqlResourceAudit = "SELECT * FROM vwresourceaudit WHERE PrjMaId=" & ProjectId
            LoadDataTableCmd(taResourceAudit, New MySqlCommand(sqlResourceAudit, cn), dtResourceAudit, True)
            grcResourceAudit.DataSource = dtResourceAudit
            ActiveGridView = dgvResourceAudit

            ' Shows resource type values through the shared lookup editor.
            colCmoResMaTy.ColumnEdit = DropDowns.rilResType
        End Using
    End Sub

    Private Sub grcResourceAudit_FocusedViewChanged(sender As Object, e As DevExpress.XtraGrid.ViewFocusEventArgs) Handles grcResourceAudit.FocusedViewChanged
        ' TryCast gives Nothing when the focused view is not a ColumnView, so ActiveGridView is
        ' then set to Nothing.
        Dim activeview As GridView = TryCast(grcResourceAudit.FocusedView, ColumnView)
        ActiveGridView = activeview
    End Sub


End Class
