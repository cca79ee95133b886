' Shows bluma rows with their bludam detail rows in one master-detail grid, filtered by the status
' picked in a nav bar and, in "Project" mode, by the PrjMaId set before the form loads. Load
' builds parameterised select commands, reads each table's schema, links the two tables on BluMaId
' and fills them. The shared parStatus parameter lets a nav click refill bluma without rebuilding
' its command. Every grid row update or delete, and every bluma row added by the button, is
' written back at once through UpdatePrjBluestakes.
Imports System.Data.OleDb
Imports MySqlConnector
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports CaltaBex

Public Class frmBluestake

    Dim ds_blu As New DataSet
    ''' <summary>
    ''' Read by Load and by the new-bluestake button, so it must be set before the form is shown.
    ''' </summary>
    Public formType As String = "Project" '<- Change this to Operations for Ops > Bluestake
    Dim dt_bluma As New DataTable, ta_bluma As New MySqlDataAdapter, sqlBluMa As String
    Dim dt_bludam As New DataTable, ta_bludam As New MySqlDataAdapter, sqlBluDam As String
    ''' <summary>
    ''' In "Project" mode PrjMaId is bound into both select commands at load time, so changing it
    ''' later does not refilter the grid.
    ''' </summary>
    Public PrjMaId, prjDesc As String

    'Status Filters
    Public parStatus As New MySqlParameter
    ''' <summary>
    ''' Also used as the default BluMaStatus of new rows and as the nav bar's initial selection.
    ''' </summary>
    Public curStatusId As String = "1"

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf frmBluestake_Load
    End Sub

    ''' <summary>
    ''' The bluma table is written before its detail table.
    ''' </summary>
    Public Sub UpdatePrjBluestakes()
        Call UpdateDatatable(dt_bluma, ta_bluma, "")
        Call UpdateDatatable(dt_bludam, ta_bludam, "")
    End Sub

    Private Sub dgvPrjBluestake_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvPrjBluestake.InitNewRow
        Dim RowView As DataRow
        Dim nxtBluId As Integer = GetMaxValue(dt_bluma.TableName, colBluMaId.FieldName, 10000)

        RowView = dgvPrjBluestake.GetDataRow(e.RowHandle)
        RowView(colBluMaId.FieldName) = nxtBluId
    End Sub

    Private Sub NavLinkClick()
        ' The clicked link's Tag carries the status id.
        curStatusId = nbcStatus.SelectedLink.Item.Tag
        parStatus.Value = curStatusId

        ' Only bluma is refilled; bludam keeps its rows, and the relation shows the ones that
        ' match.
        Call FillDatatable(dt_bluma, ta_bluma, True)
    End Sub

    Private Sub btnNewBluestake_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNewBluestake.ItemClick
        ' "Project" needs no picker because PrjMaId was already fixed at load.
        Select Case formType
            Case "Project"
            Case "Operations"
                Dim fPrjUser As New frmPrjUser
                Call FillPrjMa("1", "%")
                fPrjUser.diaPrjSelect = True
                fPrjUser.ShowDialog()
                If fPrjUser.DialogResult = DialogResult.Cancel Then Exit Sub
                With fPrjUser.dgvProjects
                    ' If no valid project row is focused, PrjMaId becomes "0", which the check
                    ' below rejects.
                    If ValidateGridRow(fPrjUser.dgvProjects, "Select Valid Project", True) Then
                        Dim curRow = .GetFocusedDataRow
                        PrjMaId = curRow("PrjMaId")
                    Else
                        PrjMaId = "0"
                    End If
                End With

                If PrjMaId = 0 Then
                    XtraMessageBox.Show("Please Select a Valid Project and try again.", "New Bluestake")
                    Exit Sub
                End If
        End Select

        Dim newBluDe = XtraInputBox.Show("New Bluestake", "New Bluestake", "")
        ' An empty description adds no row.
        If newBluDe = "" Then
            XtraMessageBox.Show("Please enter a Bluestake Description and try again.", "New Bluestake")
        Else
            ' The row is added and then saved at once, so its BluMaId is taken from the table
            ' before any save.
            Dim BluId As Integer = GetMaxValue(dt_bluma.TableName, colBluMaId.FieldName, 10000)
            Dim newBlu As DataRow = dt_bluma.NewRow
            newBlu("BluMaId") = BluId
            newBlu("PrjMaId") = PrjMaId
            newBlu("BluMaDe") = newBluDe
            dt_bluma.Rows.Add(newBlu)
            UpdatePrjBluestakes()
        End If
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDelete.ItemClick
        ' The view that has focus may be the master or the detail view, so the delete acts on
        ' whichever grid level the user is in. The RowDeleted handlers then save it.
        Dim dgvFocused As GridView = grcPrjBluestake.FocusedView
        dgvFocused.DeleteSelectedRows()
    End Sub

    Private Sub btnPreviewLog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPreviewLog.ItemClick
        Dim rptBluestakeLog As New rptBluLog
        ' Both values are escaped, and a Nothing value becomes an empty string.
        Dim sql As String = "SELECT * FROM vwrptbluestakelog WHERE PrjMaId LIKE '" & MySqlHelper.EscapeString(If(PrjMaId, "")) & "' AND BluMaStatus LIKE '" & MySqlHelper.EscapeString(If(curStatusId, "")) & "'"
        Dim dt As New DataTable
        Dim ta As New MySqlDataAdapter
        LoadDataSimple(dt, ta, sql, "RptBluestakeLog")
        rptBluestakeLog.DataSource = dt
        rptBluestakeLog.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
        rptBluestakeLog.ShowPreviewDialog()
    End Sub


    ''' <summary>
    ''' Loads the dig notices (bluma) of the status picked in the nav bar, only PrjMaId's in
    ''' "Project" mode, with their damage incidents (bludam) as the blumabludam detail. Grid edits
    ''' and deletes are saved at once.
    ''' </summary>
    Private Sub frmBluestake_Load(sender As Object, e As EventArgs)
        ' Limits bludam to rows whose BluMaId belongs to this project's bluma rows. In
        ' "Operations" mode every bludam row is loaded.
        Dim prjFilter As String = If(formType = "Project", " WHERE BluMaId IN (SELECT BluMaId FROM bluma WHERE PrjMaId = @PrjMaId)", "")
        sqlBluMa = "SELECT * FROM bluma WHERE BluMaStatus LIKE @StatusId" & If(formType = "Project", " AND PrjMaId = @PrjMaId", "")
        sqlBluDam = "SELECT * FROM bludam" & prjFilter
        ParSetup(parStatus, "@StatusId", MySqlDbType.VarChar, curStatusId)
        ' The schema is read without the filters, whose parameters are added to the commands below.
        LoadData(ds_blu, dt_bluma, ta_bluma, "SELECT * FROM bluma", "bluma", False)
        LoadData(ds_blu, dt_bludam, ta_bludam, "SELECT * FROM bludam", "bludam", False)
        ' The command text is swapped only after the schema load, so the filters apply from the
        ' fills below onward.
        ta_bluma.SelectCommand.CommandText = sqlBluMa
        ta_bludam.SelectCommand.CommandText = sqlBluDam
        ta_bluma.SelectCommand.Parameters.Add(parStatus)
        If formType = "Project" Then
            ta_bluma.SelectCommand.Parameters.AddWithValue("@PrjMaId", PrjMaId)
            ta_bludam.SelectCommand.Parameters.AddWithValue("@PrjMaId", PrjMaId)
            ' Rows added in the grid inherit the project and the current status.
            dt_bluma.Columns("PrjMaId").DefaultValue = PrjMaId
        End If
        dt_bluma.Columns("BluMaStatus").DefaultValue = curStatusId
        DefALVARIAValues(dt_bluma)
        DefALVARIAValues(dt_bludam)
        ' Passing False creates no constraints, so bludam rows whose bluma parent was filtered out
        ' by status can still load.
        ds_blu.Relations.Add("blumabludam", dt_bluma.Columns("BluMaId"), dt_bludam.Columns("BluMaId"), False)
        FillDatatable(dt_bluma, ta_bluma, False)
        FillDatatable(dt_bludam, ta_bludam, False)
        grcPrjBluestake.DataSource = ds_blu

        SetupBluestakeStatus()
        colBluMaStatus.ColumnEdit = rilBluStatus
        SetupNavBar(nbcStatus, dt_blustatus, "EntityItemId", "EntityItemDesc", curStatusId)
        AddHandler nbcStatus.LinkClicked, AddressOf NavLinkClick
        ' The lambdas ignore the event arguments and save both tables on any change.
        AddHandler dgvPrjBluestake.RowUpdated, Sub() UpdatePrjBluestakes()
        AddHandler dgvPrjBluestake.RowDeleted, Sub() UpdatePrjBluestakes()
        AddHandler dgvBluDam.RowUpdated, Sub() UpdatePrjBluestakes()
        AddHandler dgvBluDam.RowDeleted, Sub() UpdatePrjBluestakes()
    End Sub
End Class
