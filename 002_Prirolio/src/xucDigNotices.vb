' A user control that lists dig notices from the bluma table, with their damage incidents from
' bludam shown as a detail level in one grid, and saves changes to the database. Load builds the
' select commands and fills both tables into a shared DataSet. The nav bar chooses which notice
' status is shown, through a parameter shared with the notice query. In "Project" mode both
' queries are limited to PrjMaId, so formType and PrjMaId must be set before the control loads.
Imports CaltaBex
Imports DevExpress.XtraBars
Imports MySqlConnector
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI

Public Class xucDigNotices
    Dim ds_blu As New DataSet
    ''' <summary>
    ''' "Project" limits both queries to PrjMaId. "Operations" has the new-notice button ask for a
    ''' project first.
    ''' </summary>
    Public formType As String = "Project"

    Dim dt_bluma As New DataTable
    Dim ta_bluma As New MySqlDataAdapter
    Dim sqlBluMa As String

    Dim dt_bludam As New DataTable
    Dim ta_bludam As New MySqlDataAdapter
    Dim sqlBluDam As String

    Public PrjMaId As String
    Public prjDesc As String
    ''' <summary>
    ''' This single parameter object is attached to ta_bluma's select command, so changing its Value
    ''' changes the status the next fill loads.
    ''' </summary>
    Public parStatus As New MySqlParameter
    Public curStatusId As String = "1"

    Public Sub New()
        InitializeComponent()
        AddHandler MyBase.Load, AddressOf frmBluestake_Load
    End Sub

    Public Sub UpdatePrjBluestakes()
        ' Notices are saved before damage incidents. This is called after grid edits and deletes
        ' and after a new notice is added.
        UpdateDatatable(dt_bluma, ta_bluma, "")
        UpdateDatatable(dt_bludam, ta_bludam, "")
    End Sub

    Private Sub dgvPrjBluestake_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles dgvPrjBluestake.InitNewRow
        ' Uses the same key source as the new-notice button, so rows added in the grid and rows
        ' added by the button get keys the same way.
        Dim maxval As Integer = GetMaxValue(dt_bluma.TableName, colBluMaId.FieldName, 10000)
        Dim drtmp As DataRow = dgvPrjBluestake.GetDataRow(e.RowHandle)
        drtmp(colBluMaId.FieldName) = maxval
    End Sub

    Private Sub NavLinkClick()
        ' Each nav link's Tag holds a status id. Only the notice table is refilled, and the damage
        ' incidents already loaded stay as they are.
        curStatusId = CType(nbcStatus.SelectedLink.Item.Tag, String)
        parStatus.Value = curStatusId
        FillDatatable(dt_bluma, ta_bluma, True)
    End Sub

    Private Sub btnNewBluestake_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNewBluestake.ItemClick

        Select Case formType
            ' No prompt is needed here, because the PrjMaId set on the control is used.
            Case "Project"

            Case "Operations"
                Dim frmSel As New frmPrjUser
                bidcrm.FillPrjMa("1", "%")
                frmSel.diaPrjSelect = True
                frmSel.ShowDialog()
                If frmSel.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
                Dim gvSel As GridView = frmSel.dgvProjects
                ' Starts at "0", so it stays "0" unless a valid focused row supplies a project.
                PrjMaId = "0"
                If ValidateGridRow(gvSel, "Select Valid Project", True) Then
                    Dim drSel As DataRow = gvSel.GetFocusedDataRow
                    PrjMaId = drSel.Item("PrjMaId")
                End If
                If PrjMaId = 0 Then
                    XtraMessageBox.Show("Please Select a Valid Project and try again.", "New Bluestake")
                    Exit Sub
                End If
        End Select

        Dim bluDesc As String = DevExpress.XtraEditors.XtraInputBox.Show("New Bluestake", "New Bluestake", "")
        ' An empty description stops the action before any row is created.
        If bluDesc = "" Then
            XtraMessageBox.Show("Please enter a Bluestake Description and try again.", "New Bluestake")
            Exit Sub
        End If

        Dim maxval As Integer = GetMaxValue(dt_bluma.TableName, colBluMaId.FieldName, 10000)
        Dim drtmp As DataRow = dt_bluma.NewRow
        drtmp("BluMaId") = maxval
        drtmp("PrjMaId") = PrjMaId
        drtmp("BluMaDe") = bluDesc
        ' The new row gets BluMaStatus from the column default set in Load, so it belongs to the
        ' status currently selected.
        dt_bluma.Rows.Add(drtmp)
        UpdatePrjBluestakes()
    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDelete.ItemClick
        Dim gv_blu As GridView = grcPrjBluestake.FocusedView
        ' Works on whichever grid level has focus, so it can delete notices or damage incidents.
        ' The RowDeleted handlers then save the change.
        gv_blu.DeleteSelectedRows()
    End Sub

    Private Sub btnPreviewLog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPreviewLog.ItemClick
        Dim rptBluLog As New rptBluLog
        ' Both values are escaped before being joined into the SQL text. The report shows the same
        ' project and status as the grid.
        Dim sqlLog As String = "SELECT * FROM vwrptbluestakelog WHERE PrjMaId LIKE '" & MySqlHelper.EscapeString(If(PrjMaId, "")) & "' AND BluMaStatus LIKE '" & MySqlHelper.EscapeString(If(curStatusId, "")) & "'"
        Dim dt_rpt As New DataTable
        Dim ta_rpt As New MySqlDataAdapter
        LoadDataSimple(dt_rpt, ta_rpt, sqlLog, "RptBluestakeLog")
        rptBluLog.DataSource = dt_rpt
        rptBluLog.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()
        rptBluLog.ShowPreviewDialog()
    End Sub

    ''' <summary>
    ''' Loads the dig notices (bluma) of the status picked in the nav bar, only PrjMaId's in
    ''' "Project" mode, with their damage incidents (bludam) as the blumabludam detail. Grid edits
    ''' and deletes are saved at once.
    ''' </summary>
    Private Sub frmBluestake_Load(sender As Object, e As EventArgs)
        ' Damage incidents are limited only by project, not by status, so some of them can have no
        ' loaded parent notice.
        Dim prjFilter As String = If(formType = "Project", " WHERE BluMaId IN (SELECT BluMaId FROM bluma WHERE PrjMaId = @PrjMaId)", "")
        sqlBluMa = "SELECT * FROM bluma WHERE BluMaStatus LIKE @StatusId" & If(formType = "Project", " AND PrjMaId = @PrjMaId", "")
        sqlBluDam = "SELECT * FROM bludam" & prjFilter
        ParSetup(parStatus, "@StatusId", MySqlDbType.VarChar, curStatusId)
        ' The schema is read without the filters, whose parameters are added to the commands below.
        LoadData(ds_blu, dt_bluma, ta_bluma, "SELECT * FROM bluma", "bluma", False)
        LoadData(ds_blu, dt_bludam, ta_bludam, "SELECT * FROM bludam", "bludam", False)
        ' The filtered SQL replaces the schema queries only after the tables' columns exist.
        ta_bluma.SelectCommand.CommandText = sqlBluMa
        ta_bludam.SelectCommand.CommandText = sqlBluDam
        ta_bluma.SelectCommand.Parameters.Add(parStatus)
        If formType = "Project" Then
            ta_bluma.SelectCommand.Parameters.AddWithValue("@PrjMaId", PrjMaId)
            ta_bludam.SelectCommand.Parameters.AddWithValue("@PrjMaId", PrjMaId)
            dt_bluma.Columns("PrjMaId").DefaultValue = PrjMaId
        End If
        dt_bluma.Columns("BluMaStatus").DefaultValue = curStatusId
        DefALVARIAValues(dt_bluma)
        DefALVARIAValues(dt_bludam)
        ' createConstraints is False, so damage incidents whose notice is filtered out by status
        ' do not raise constraint errors.
        ds_blu.Relations.Add("blumabludam", dt_bluma.Columns("BluMaId"), dt_bludam.Columns("BluMaId"), False)
        FillDatatable(dt_bluma, ta_bluma, False)
        FillDatatable(dt_bludam, ta_bludam, False)
        grcPrjBluestake.DataSource = ds_blu

        SetupBluestakeStatus()
        colBluMaStatus.ColumnEdit = rilBluStatus
        SetupNavBar(nbcStatus, dt_blustatus, "EntityItemId", "EntityItemDesc", curStatusId)
        AddHandler nbcStatus.LinkClicked, AddressOf NavLinkClick
        ' These lambdas ignore the event arguments, and any row change saves both tables.
        AddHandler dgvPrjBluestake.RowUpdated, Sub() UpdatePrjBluestakes()
        AddHandler dgvPrjBluestake.RowDeleted, Sub() UpdatePrjBluestakes()
        AddHandler dgvBluDam.RowUpdated, Sub() UpdatePrjBluestakes()
        AddHandler dgvBluDam.RowDeleted, Sub() UpdatePrjBluestakes()
    End Sub
End Class
