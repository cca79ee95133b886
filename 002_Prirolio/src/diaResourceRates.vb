' Lets the user review and change the rates, vendors and notes of the resources used on one
' project, limited to one resource type. On load, the grid options are set and the grouped rate
' rows are read into dtResourceRates and bound to the grid. The columns are then styled and
' locked, except NewRate, Vendor and NewNote. Save and Close commits the pending cell edit and
' walks the rows. For each row it passes the rates, note and id list to UpdateCmoResRate, calls
' UpdateVendor when the vendor changed, and adds an event history entry. Cancel closes the form
' without writing anything.
Imports DevExpress.Data.TreeList.FilterEditor
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler.Drawing
Imports MySqlConnector
Imports CaltaBex.modPrirolio
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraWizard
Imports System.Data.Common
Public Class diaResourceRates
    ' Data Variables
    Private dtResourceRates As DataTable = New DataTable()
    ''' <summary>
    ''' Replaced in LoadResourceRateData by an adapter built around the select command.
    ''' </summary>
    Private taResourceRates As MySqlDataAdapter = New MySqlDataAdapter()
    Private ProjectId As Integer
    Private EstimateId As Integer
    ''' <summary>
    ''' Holds the string passed to the constructor and is used as the LIKE pattern in the select, so
    ''' any wildcard characters in it widen the match.
    ''' </summary>
    Private ResourceType
    Public Sub New(p_Project As Integer, p_Estimate As Integer, p_ResourceType As String)
        InitializeComponent()
        ProjectId = p_Project
        EstimateId = p_Estimate
        ResourceType = p_ResourceType
    End Sub
    ''' <summary>
    ''' Grid options are set before the data is bound; column setup runs inside LoadResourceRateData
    ''' after binding.
    ''' </summary>
    Private Sub ModelDevelopment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConfigureGrid()
        LoadResourceRateData()
    End Sub
    Private Sub ConfigureGrid()
        ' Enable editing
        dgvResourceRates.OptionsBehavior.Editable = True
        ' Grid-level editing must be on for the per-column AllowEdit settings in ConfigureColumns
        ' to take effect.
        dgvResourceRates.OptionsView.ShowGroupPanel = False
    End Sub
    ''' <summary>
    ''' NewRate and CurrentRate both start from the same stored rate. Only NewRate is editable, so
    ''' CurrentRate keeps the loaded value for the history's old value. Rows are grouped per
    ''' resource, rate and vendor, and TimesUsed counts the cmoresma rows in each group, which
    ''' CmoResMaIds lists for the update. NewNote always starts empty.
    ''' </summary>
    Private Sub LoadResourceRateData()
        ' Query to get current resource rates for the project
        Dim sql As String = "SELECT pr.CmoResLiId," &
                                     "rl.CmoResLiDe," &
                                     "rt.CmoResTyDe 'Type'," &
                                     "pr.VendorId 'Vendor'," &
                                     "pr.CmoResRate 'NewRate'," &
                                     "pr.CmoResRate 'CurrentRate'," &
                                     "rl.CmoResLiBr," &
                                     "COUNT(*) 'TimesUsed'," &
                                     "GROUP_CONCAT(pr.CmoResMaId) 'CmoResMaIds'," &
                                     "'' AS NewNote " &
                     "FROM cmoresma pr JOIN cmoresli rl ON rl.CmoResLiUi = pr.CmoResLiId JOIN cmoresty rt ON rt.CmoResTyId = rl.CmoResLiTy " &
                     "WHERE rl.CmoResLiTy LIKE @ResourceType AND pr.PrjMaId = @PrjMaId " &
                     "GROUP BY pr.CmoResLiId, rl.CmoResLiDe, pr.CmoResRate, rl.CmoResLiBr,pr.VendorId"
        ' Example of the grouping: three cmoresma rows for one resource at 45.00 with the same
        ' vendor, plus one at 50.00, give two grid rows with TimesUsed 3 and 1. GROUP_CONCAT lists
        ' their ids comma-separated, for example "12,15,20".
        Dim cmdDetails As MySqlCommand = New MySqlCommand(sql)
        cmdDetails.Parameters.Add("@PrjMaId", MySqlDbType.Int32).Value = ProjectId
        cmdDetails.Parameters.Add("@ResourceType", MySqlDbType.String).Value = ResourceType
        taResourceRates = New MySqlDataAdapter(cmdDetails)

        Dim taResourceRatesUpdate = New MySqlCommand("UPDATE cmoresma SET CmoResRate = @CmoResRate,CmoResMaNotes = @CmoResMaNotes WHERE PrjMaId = @PrjMaId AND CmoResLiId = @Original_CmoResLiId AND CmoResRate = @Original_CmoResRate", New MySqlConnection(csPrirolio))
        taResourceRatesUpdate.Parameters.Add("@CmoResRate", MySqlDbType.Decimal)
        taResourceRatesUpdate.Parameters.Add("@CmoResMaNotes", MySqlDbType.Text, 255)
        taResourceRatesUpdate.Parameters.Add("@PrjMaId", MySqlDbType.Int32).Value = ProjectId
        Dim Original_CmoResLiId As MySqlParameter = taResourceRatesUpdate.Parameters.Add("@Original_CmoResLiId", MySqlDbType.Int32)
        Original_CmoResLiId.SourceVersion = DataRowVersion.Original
        Dim Original_CmoResRate As MySqlParameter = taResourceRatesUpdate.Parameters.Add("@Original_CmoResRate", MySqlDbType.Decimal)
        Original_CmoResRate.SourceVersion = DataRowVersion.Original
        Original_CmoResRate.SourceVersion = DataRowVersion.Original

        dtResourceRates = New DataTable("ResourceRates")
        FillDatatable(dtResourceRates, taResourceRates, False)

        ' Binding creates the grid columns from the DataTable, so ConfigureColumns must run after
        ' this line.
        grcResourceRates.DataSource = dtResourceRates
        ConfigureColumns()
    End Sub
    Private Sub ConfigureColumns()
        ' Configure columns
        Dim repositoryRate As New RepositoryItemTextEdit()
        ' The same editor is shared by NewRate and CurrentRate. It shows currency with two
        ' decimals and edits with four, so stored precision beyond cents stays visible while
        ' editing.
        With repositoryRate
            .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            .DisplayFormat.FormatString = "c2"
            .EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            .EditFormat.FormatString = "n4"
        End With
        ' Every column is locked first. Only NewRate, Vendor and NewNote are unlocked below, so
        ' CurrentRate keeps the loaded value even though it shares the rate editor.
        For Each col As GridColumn In dgvResourceRates.Columns
            col.OptionsColumn.AllowEdit = False

        Next
        If dgvResourceRates.Columns("CmoResLiId") IsNot Nothing Then
            With dgvResourceRates.Columns("CmoResLiId")
                .Caption = "Resource Id"
                .Visible = False
            End With
        End If
        If dgvResourceRates.Columns("CmoResMaIds") IsNot Nothing Then
            dgvResourceRates.Columns("CmoResMaIds").Visible = False
        End If
        If dgvResourceRates.Columns("CmoResLiDe") IsNot Nothing Then
            With dgvResourceRates.Columns("CmoResLiDe")
                .Caption = "Description"
                ' Rows sort by description, then by current rate, as set with SortIndex 1 below.
                .SortIndex = 0
            End With
        End If
        If dgvResourceRates.Columns("NewRate") IsNot Nothing Then
            With dgvResourceRates.Columns("NewRate")
                .Caption = "New Rate"
                .OptionsColumn.AllowEdit = True
                .OptionsColumn.ReadOnly = False
                .AppearanceHeader.Font = New Font(dgvResourceRates.Appearance.HeaderPanel.Font, FontStyle.Bold)
                .AppearanceCell.Font = New Font(dgvResourceRates.Appearance.Row.Font, FontStyle.Bold)
                .ColumnEdit = repositoryRate
            End With
        End If
        If dgvResourceRates.Columns("CurrentRate") IsNot Nothing Then
            With dgvResourceRates.Columns("CurrentRate")
                .Caption = "Current Rate"
                .ColumnEdit = repositoryRate
                .SortIndex = 1
            End With
        End If
        If dgvResourceRates.Columns("Vendor") IsNot Nothing Then
            With dgvResourceRates.Columns("Vendor")
                .Caption = "Vendor"
                .OptionsColumn.AllowEdit = True
                .OptionsColumn.ReadOnly = False
                ' Vendor is editable, and UpdateProjectRates compares the row's current and
                ' original Vendor values to decide whether to call UpdateVendor.
                .ColumnEdit = DropDowns.rilAddCompany
            End With
        End If
        If dgvResourceRates.Columns("CmoResLiBr") IsNot Nothing Then
            With dgvResourceRates.Columns("CmoResLiBr")
                .Caption = "Library Rate"
                .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                .DisplayFormat.FormatString = "c2"
            End With
        End If
        If dgvResourceRates.Columns("TimesUsed") IsNot Nothing Then
            With dgvResourceRates.Columns("TimesUsed")
                .Caption = "Times Used"
            End With
        End If
        Dim repositoryNote As New RepositoryItemMemoEdit()
        ' NewNote comes from the select's empty-string alias, so this column is not checked for
        ' Nothing like the others.
        With dgvResourceRates.Columns("NewNote")
            .ColumnEdit = repositoryNote
            .Caption = "New Note"
            .MinWidth = 300
            .OptionsColumn.ReadOnly = False
            .OptionsColumn.AllowEdit = True
        End With
        ' Runs last so the widths reflect the captions, editors and the 300 minimum on NewNote.
        dgvResourceRates.BestFitColumns()
    End Sub
    Private Sub UpdateProjectRates()
        ' Rows are not filtered by RowState, so unchanged rows go through the same calls.
        For Each row In dtResourceRates.Rows
            Dim ResLibId As Integer = Convert.ToInt32(row("CmoResLiId"))
            Dim NewRate As Decimal = Convert.ToDecimal(row("NewRate"))
            Dim CurrentRate As Decimal = Convert.ToDecimal(row("CurrentRate"))
            Dim description As String = row("CmoResLiDe").ToString()
            Dim note As String = row("NewNote").ToString()
            ' Set from this row's rates, formatted as currency with four decimals, before the
            ' update and history calls for that row.
            EventNewValue = NewRate.ToString("c4")
            EventOldValue = CurrentRate.ToString("c4")
            Try
                ' Receives both rates, the note and the group's comma-separated id list, whether
                ' or not the rate was edited.
                UpdateCmoResRate(ResLibId, ProjectId, EstimateId, NewRate, CurrentRate, note, row("CmoResMaIds"))
                Dim dr As DataRow = CType(row, DataRow)
                ' Object.Equals compares the boxed values, so equal vendor ids or two DBNull
                ' values count as unchanged and skip the vendor update.
                If Not Equals(dr("Vendor"), dr("Vendor", DataRowVersion.Original)) Then
                    UpdateVendor(ResLibId, NewRate, dr("Vendor", DataRowVersion.Original), dr("Vendor"), dr("CmoResMaIds"))
                End If
                ' Written for each row that got this far without an exception, including rows
                ' whose values did not change.
                AddEventHistory("Data Update", $"{description} Rate Update", "Resource", ResLibId, ProjectId, "", "", False)
            Catch ex As Exception
                ' A failing row only shows this message and the loop moves on to the next row.
                ' Rows already processed are not undone here.
                XtraMessageBox.Show("An error occurred while updating resource rates: " & ex.Message, "Error",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Next
    End Sub
    Private Sub UpdateVendor(ResLibId As Integer, Rate As Decimal, OldVendor As Object, NewVendor As Object, CmoResMaIds As String)
        Using conn As New MySqlConnection(csPrirolio)
            ' VendorId <=> @OldVendorId is MySQL's null-safe comparison, so rows whose old vendor
            ' is NULL still match. FIND_IN_SET limits the update to the grouped ids, for example
            ' 15 in "12,15,20". The rate passed in is NewRate, so only rows whose stored rate
            ' equals NewRate at this point are matched.
            Using cmd As New MySqlCommand("UPDATE cmoresma SET VendorId = @VendorId WHERE PrjMaId = @PrjMaId AND CorMaId = @CorMaId AND CmoResLiId = @CmoResLiId AND CmoResRate = @CmoResRate AND VendorId <=> @OldVendorId AND FIND_IN_SET(CmoResMaId, @CmoResMaIds)", conn)
                cmd.Parameters.AddWithValue("@VendorId", NewVendor)
                cmd.Parameters.AddWithValue("@PrjMaId", ProjectId)
                cmd.Parameters.AddWithValue("@CorMaId", EstimateId)
                cmd.Parameters.AddWithValue("@CmoResLiId", ResLibId)
                cmd.Parameters.AddWithValue("@CmoResRate", Rate)
                cmd.Parameters.AddWithValue("@OldVendorId", OldVendor)
                cmd.Parameters.AddWithValue("@CmoResMaIds", CmoResMaIds)
                ' The connection is opened only for this one statement and closed by the Using
                ' blocks.
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
    Private Sub btnSaveAndClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSaveAndClose.ItemClick
        ' Commit any pending edits
        CommitCellChanges(dgvResourceRates)
        ' Update the project rates in the database
        Try
            ' Row-level failures are caught inside UpdateProjectRates, so this catch mainly sees
            ' errors raised outside that inner Try, such as a failed conversion of CmoResLiId or a
            ' rate.
            UpdateProjectRates()
            ' OK is returned even when some rows showed an error message inside the loop.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            Me.DialogResult = DialogResult.Cancel
            XtraMessageBox.Show("An error occurred while updating resource rates: " & ex.Message, "Error",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Close the form
        Me.Close()
    End Sub
    Private Sub btnCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancel.ItemClick
        ' Close the form without saving changes
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub dgvResourceRates_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvResourceRates.CellValueChanged
    End Sub
    Private Sub dgvResourceRates_DetailTabStyle(sender As Object, e As DetailTabStyleEventArgs) Handles dgvResourceRates.DetailTabStyle
    End Sub
    Private Sub dgvResourceRates_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles dgvResourceRates.ValidatingEditor
        ' Get the GridView that raised the event
        Dim view As GridView = TryCast(sender, GridView)

        ' Get the underlying data row being edited
        Dim dr As DataRow = view.GetDataRow(view.FocusedRowHandle)
        ' GetDataRow returns Nothing when the focused handle is not a data row, for example a
        ' group row.
        If dr Is Nothing Then Return

        ' Get the column being edited
        ' In EditForm mode the column comes from e, otherwise fall back to FocusedColumn

        Dim col As GridColumn = TryCast(e, EditFormValidateEditorEventArgs)?.Column
        ' FocusedColumn is used as the fallback when the event did not come from an edit form.
        If col Is Nothing Then col = view.FocusedColumn
        If col Is Nothing Then Return
    End Sub
End Class
