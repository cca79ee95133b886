' Keeps one shared pay-item history table, its adapter and its last query text at module level, so
' the history form and these routines all work on the same data. LoadPayItemHistory gives the
' table its columns once, FillPayItemHistory picks a query by fill type and then refills the table
' through the shared adapter, and OpenPayItemHistory shows the history window inside the main MDI
' form.
Imports CaltaBex

Module modHistoricalData

	Public sqlBidRes_Items As String
	Public dsHistoricalData As New DataSet
Public sqlPayItemHist As String

	Public dt_bidres_items As New DataTable
	Public ta_bidres_items As New MySqlConnector.MySqlDataAdapter
	Public dtPayItemHist As New DataTable
	Public taPayItemHist As New MySqlConnector.MySqlDataAdapter

	Sub LoadPayItemHistory()
		' Load bid result information
		If dtPayItemHist.Columns.Count = 0 Then
			sqlPayItemHist = "SELECT * FROM cmopayma"
			Using cn As New MySqlConnector.MySqlConnection(csPrirolio)
				cn.Open()
				Dim cmd As New MySqlConnector.MySqlCommand(sqlPayItemHist, cn)
				taPayItemHist = New MySqlConnector.MySqlDataAdapter(cmd)
				' The command builder is bound to the adapter so it can generate insert, update
				' and delete commands from the select.
				Dim cb As New MySqlConnector.MySqlCommandBuilder(taPayItemHist)
				taPayItemHist.FillSchema(dtPayItemHist, SchemaType.Source)
			End Using

		Else
			' Already loaded - ready to view
		End If

	End Sub

	Sub OpenPayItemHistory()
		StartWaitForm("Loading Pay Items", "Loading...")
		Dim payHistory As New frmPayHist(1, 0)	 ' All
		payHistory.MdiParent = mainForm
		payHistory.diaType = "Historical"
		payHistory.Text = "Pay Item History"
		payHistory.WindowState = FormWindowState.Maximized
		payHistory.Show()
	End Sub

	Sub SetQtyToZero(ByVal dt As DataTable, ByVal FieldName As String)
		' Every row gets 0 in the named field; an empty table is left unchanged.
		dt.AsEnumerable.ToList().ForEach(Sub(row)
											 row.Item(FieldName) = 0
		 End Sub)
	End Sub

	Sub FillPayItemHistory(ByVal FillType As Integer, Optional ProjectId As Integer = 0, Optional parDescValue As String = "")
		StartWaitForm("Loading Pay Item History...", "Loading...")
		Using cn As New MySqlConnector.MySqlConnection(csPrirolio)
			cn.Open()
			Select Case FillType
				Case 1
					' Load by Pay Item Description
					sqlPayItemHist = "SELECT p.*,CONCAT_WS(' ',prj.PrjMaId,prj.PrjMaDe) 'PrjMaIdDesc' FROM cmopayma p JOIN prjma prj ON p.PrjMaId=prj.PrjMaId WHERE CmoPaySt<>5 AND CmoPayDe LIKE @Desc"
					Dim cmd As New MySqlConnector.MySqlCommand(sqlPayItemHist, cn)
					' The value is used as a LIKE pattern, so callers supply any % wildcards; with
					' the default empty string only empty descriptions match.
					cmd.Parameters.AddWithValue("@Desc", parDescValue)
					taPayItemHist = New MySqlConnector.MySqlDataAdapter(cmd)

				Case 2
					' Load by Project
					sqlPayItemHist = "SELECT p.*,CONCAT_WS(' ',prj.PrjMaId,prj.PrjMaDe) 'PrjMaIdDesc'" &
						"FROM cmopayma p JOIN prjma prj ON p.PrjMaId=prj.PrjMaId WHERE  p.PrjMaId=" & ProjectId
					LoadDataTable(dtPayItemHist, taPayItemHist, sqlPayItemHist, True)
				Case 3
					' Load by Contract
				Case 4
					' Load all Forecasted Options
					sqlPayItemHist = "SELECT p.*,CONCAT_WS(' ',prj.PrjMaId,prj.PrjMaDe) 'PrjMaIdDesc' FROM cmopayma p JOIN prjma prj ON p.PrjMaId=prj.PrjMaId WHERE CmoPayType =3"
					LoadDataTable(dtPayItemHist, taPayItemHist, sqlPayItemHist, True)
			End Select
			' Old rows are cleared first, so a refill replaces the earlier result instead of
			' adding to it.
			dtPayItemHist.Clear()
			FillDatatable(dtPayItemHist, taPayItemHist, False)
		End Using
		StopWaitForm()
	End Sub
	Sub LoadPayItemHist(ByVal clsCostModel As ClsPrjCmo, ByVal payItemRow As DataRow, DialogDesc As String)

	End Sub

End Module
