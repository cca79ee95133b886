''' <summary>
''' Shows one project's cost accounts in a grid and returns the one the user picks. The constructor
''' stores the project id, which the Load handler binds as the query parameter before filling the
''' shared table and binding it to the grid. OK copies the focused row's id into CostAccountId and
''' closes with OK, while Cancel closes at once.
''' </summary>
Public Class diaCostAccount


    Public dtCostAccounts As New DataTable
    Public taCostAccounts As MySqlConnector.MySqlDataAdapter

    Private ProjectId As Integer
    ''' <summary>
    ''' Meaningful only when the dialog returns OK; Cancel leaves it unassigned.
    ''' </summary>
    Public CostAccountId As Integer

    Public Sub New(Project As Integer)
        InitializeComponent()
        ' Load reads this value when it runs after construction, so it must be set here.
        ProjectId = Project

    End Sub

    Private Sub diaCostAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim sqlQuery As String = "SELECT * FROM cmocosacc WHERE PrjMaId = @PrjMaId"
        Using oCon As New MySqlConnector.MySqlConnection(CaltaBex.modPrirolio.csPrirolio)
            oCon.Open()
            Dim oCmd As New MySqlConnector.MySqlCommand(sqlQuery, oCon)
            oCmd.Parameters.AddWithValue("@PrjMaId", ProjectId)
            taCostAccounts = New MySqlConnector.MySqlDataAdapter(oCmd)
            ' The builder derives insert, update and delete commands for the adapter, which
            ' UpdateCostAccounts relies on.
            Dim cb2 As New MySqlConnector.MySqlCommandBuilder(taCostAccounts)
            devart_mysql.LoadDataTableCmd(taCostAccounts, oCmd, dtCostAccounts, True)
        End Using
        ' The table holds its rows after the connection closes, so the grid can bind once the
        ' Using block ends.
        grcCostAccount.DataSource = dtCostAccounts
    End Sub

    Private Sub UpdateCostAccounts()
        CaltaBex.modPrirolio.UpdateDatatable(dtCostAccounts, taCostAccounts, "")
    End Sub

    Private Sub btnOK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOK.ItemClick
        With dgvCostAccount
            If Not ValidateGridRow(dgvCostAccount, "Select Cost Account", True) Then Exit Sub
            ' On failed validation the dialog stays open.
            CostAccountId = .GetFocusedRowCellValue(colCostAccountId.FieldName)
            DialogResult = DialogResult.OK
        End With
    End Sub

    Private Sub btnCancel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCancel.ItemClick
        DialogResult = DialogResult.Cancel

    End Sub
End Class
