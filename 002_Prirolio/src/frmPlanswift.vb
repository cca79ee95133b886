' Shows a MySQL table of PlanSwift template items in a grid and keeps that table in step with
' PlanSwift and the pay-item library. The data table and adapter fields are filled in the
' constructor, and every handler then works on them. Importing replaces all stored rows with the
' items of one named PlanSwift tab. Renaming pushes a grid row's name to its PlanSwift item and
' patches the stored path. Adding to the library finds a trade for each selected row before
' creating a pay item.
Imports MySqlConnector
Imports devart
Imports CaltaBex
Imports bidcrm
Imports PlanSwift9

Public Class frmPlanswift
    Dim dtPlanswiftTemplate As New DataTable
    Dim taPlanswiftTemplate As New MySqlDataAdapter
    Dim sqlPlanswoftTempalte As String = "SELECT * FROM planswifttemplate"

    Sub New()
        InitializeComponent()

        ' The connection closes at End Using, but the filled table stays bound to the grid.
        Using connection = New MySqlConnection(csPrirolio)
            connection.Open()
            Dim command = New MySqlCommand(sqlPlanswoftTempalte, connection)

            LoadDataTableCmd(taPlanswiftTemplate, command, dtPlanswiftTemplate, True)
        End Using
        grcPlanswift.DataSource = dtPlanswiftTemplate
    End Sub


    Private Sub btnGetItems_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGetItems.ItemClick
        Dim psToFind As String
        psToFind = DevExpress.XtraEditors.XtraInputBox.Show("Planswift Tab", "Import Template", "PriroLio")
        ' An empty entry stops here, before any stored rows are deleted.
        If String.IsNullOrEmpty(psToFind) Then Exit Sub
        ' Every existing row is marked deleted and saved, so the table then holds only the new
        ' tab's items.
        For Each dr In dtPlanswiftTemplate.Rows
            dr.Delete()
        Next
        UpdateDatatable(dtPlanswiftTemplate, taPlanswiftTemplate, "")

        Dim ps As New PlanSwift9.PlanSwift
        ' Rows added during import take the tab name in their Template column through this
        ' default.
        dtPlanswiftTemplate.Columns("Template").DefaultValue = psToFind

        Call StartWaitForm("Importing Planswift Items", "Loading...")
        ' Finally closes the wait form even if the import or the save throws.
        Try
            Call ImportTemplateItemsFromPS(ps, psToFind, dtPlanswiftTemplate, "Template")
            UpdatePlanswiftTable()
        Finally
            Call StopWaitForm()
        End Try
    End Sub

    Private Sub UpdatePlanswiftTable()
        UpdateDatatable(dtPlanswiftTemplate, taPlanswiftTemplate, "")
    End Sub

    Private Sub btnUpdatePsItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUpdatePsItem.ItemClick
        Dim ps As New PlanSwift9.PlanSwift
        Dim dr As DataRow = dgvPlanswift.GetFocusedDataRow
        ' ItemPath is stored relative to the PlanSwift root, so the root path is prefixed to
        ' locate the item.
        Dim originalPath As String = ps.Root.FullPath & dr.Item("ItemPath")
        Dim psItem As PlanSwift9.IItem = ps.GetItem(originalPath)
        Dim originalName As String = "\" & psItem.Name
        Dim newName As String = "\" & dr.Item("Name")
        Dim newPath As String
        Dim itemPath As String = dr.Item("ItemPath")
        ' Example: ItemPath "\Tab\Walls\Old", PlanSwift name "Old" and grid Name "New" turn the
        ' last "\Old" into "\New", giving "\Tab\Walls\New". If the old name is not found, the path
        ' stays unchanged.
        Dim namePos As Integer = itemPath.LastIndexOf(originalName)
        If namePos >= 0 Then
            newPath = itemPath.Remove(namePos, originalName.Length).Insert(namePos, newName)
        Else
            newPath = itemPath
        End If
        ' The item is updated before the new path is stored, because psItem was found through the
        ' old path.
        UpdatePlanswiftItem(dr, psItem)
        dr.Item("ItemPath") = newPath
        UpdatePlanswiftTable()

    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        dgvPlanswift.DeleteSelectedRows
        UpdatePlanswiftTable()
    End Sub

    Private Sub btnAddToPayItemLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddToPayItemLibrary.ItemClick
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = dgvPlanswift
        Dim selRows As List(Of DataRow) = GetSelectedGridRows(gridView)
        Dim trId As Integer
        Dim dr As DataRow
        Dim drNew As DataRow
        Try
            ' Repaints are suspended while dialogs may open, and Finally restores them.
            gridView.BeginUpdate()
            For i = 0 To selRows.Count - 1
                dr = selRows.Item(i)
                Dim div As String = dr("Division")
                Dim subDiv As String = div & "-" & dr("SubDivision")
                ' Example: Division "03", SubDivision "30" and Phase "10" give tdeCode
                ' "03-30-10.00".
                Dim tdeCode As String = subDiv & "-" & dr("Phase") & ".00"
                Dim formula As String = dr.Item("QtyFormula")
                Dim task As String = dr.Item("Name")
                Dim uM As String = dr.Item("QtyUm")
                Dim drTrade() As DataRow
                drTrade = dtTrades.Select("TdeCode='" & tdeCode & "'")

                ' The trade is searched in order: existing trades, then the master format list,
                ' then a picker dialog. Cancelling the dialog skips the row.
                If drTrade.Count = 0 Then
                    Dim drMaster() As DataRow = dtMasterFormat.Select("MasterFormatCode='" & tdeCode & "'")
                    If drMaster.Count = 0 Then
                        Using frmTrades As New frmTdeSetup()
                            frmTrades.FindFilter = subDiv
                            ' The subdivision is also copied to the clipboard while the trade
                            ' picker is open.
                            Clipboard.SetText(subDiv)
                            frmTrades.formType = "Dialog"
                            frmTrades.tlsTrades.OptionsSelection.MultiSelect = False
                            frmTrades.Text = "Trade: " & tdeCode
                            frmTrades.ShowDialog()
                            If frmTrades.DialogResult = DialogResult.OK Then
                                trId = frmTrades.tlsTrades.GetFocusedRowCellValue(frmTrades.tlcTradeId)
                            Else : Continue For
                            End If
                        End Using
                    Else
                        Dim drMasterRow As DataRow = drMaster(0)
                        ImportTradeFromMasterFormat(drMasterRow, trId)
                    End If
                Else
                    trId = drTrade(0)("TdeId")
                End If
                ' Each pay item is added and saved on its own, so rows finished before a failure
                ' stay saved.
                drNew = clsEstLibCostModel.DT_CmoPayMa.NewRow
                drNew("CmoPayDe") = task
                drNew("CmoPayUm") = uM
                drNew("TdeId") = trId
                drNew("CmoPayPlanswiftFormula") = formula
                drNew("PrjMaId") = clsEstLibCostModel.curProject
                clsEstLibCostModel.DT_CmoPayMa.Rows.Add(drNew)
                UpdatePayLibrary()
            Next
        Finally
            gridView.EndUpdate()
        End Try
    End Sub

    Private Sub frmPlanswift_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadMasterFormat()
        SetupDropDownTrades()
    End Sub

End Class
