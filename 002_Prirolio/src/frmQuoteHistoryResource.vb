' Shows resource quote history rows from a database view, filtered by a LIKE match on CmoResLiDe.
' Load builds one parameterized command and fills the table. The button changes only the shared
' parameter's value and passes the same adapter to FillDatatable, so Load must run first.
Imports DevExpress.XtraGrid.Columns
Imports MySqlConnector
Imports CaltaBex

Public Class frmQuoteHistoryResource
    Private dtQuoteHistory As New DataTable
    Private taQuoteHistory As New MySqlDataAdapter
    Private cmdQuoteHistory As MySqlCommand
    Private parDescription As MySqlParameter
    Private Sub frmQuoteHistoryResource_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetupResourceLibrary()
        Using cn = New MySqlConnection(csPrirolio)
            cn.Open()
            Dim str = "SELECT * FROM vwquotehistory_resource q" &
                " WHERE q.CmoResLiDe LIKE @Desc"

            cmdQuoteHistory = New MySqlCommand(str, cn)
            parDescription = New MySqlParameter("@Desc", MySqlDbType.VarChar)
            ' "%" matches any non-NULL description, so the first load shows every such row.
            parDescription.Value = "%"
            cmdQuoteHistory.Parameters.Add(parDescription)

            LoadDataTableCmd(taQuoteHistory, cmdQuoteHistory, dtQuoteHistory, False)
        End Using

        grcQuoteResource.DataSource = dtQuoteHistory

        colCompany.ColumnEdit = rilAddCompany
        colCmoResLiTde.ColumnEdit = rilTrades
        colCmoResLiUi.ColumnEdit = rilResLibCode
    End Sub
    Private Sub btnLoadCostItems_Click(sender As Object, e As EventArgs) Handles btnLoadCostItems.Click
        StartWaitForm("Loading Items", "Loading...")
        Dim descr As String = "%"
        ' Empty text keeps "%"; otherwise the text is wrapped, so "pipe" becomes "%pipe%" and
        ' matches anywhere in the description.
        Select Case Me.txtDescription.Text
            Case Is = ""
            Case Else
                descr = "%" & txtDescription.Text & "%"
        End Select

        ' Only the value of the parameter kept from Load changes; the command is not rebuilt.
        parDescription.Value = descr
        FillDatatable(dtQuoteHistory, taQuoteHistory, True)

        StopWaitForm()
    End Sub
End Class
