' A user control that edits one project record from the prjma table through a single DataRow. On
' load it fills dtNewProject with the row whose PrjMaId matches p_Project. For a new project it
' builds a fresh row with defaults; for an existing one it finds the stored row by key.
' BindProjectDataRow copies the row into the editors, and UpdateDataRow validates the editors and
' writes them back into the same row, storing blanks as DBNull. The row is changed only in memory;
' nothing in this control writes it to the database.
Imports System.Data.OleDb
Imports MySqlConnector
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports CaltaBex.modPrirolio


Public Class xucProjectEdit
    ''' <summary>
    ''' Receives the rows loaded for p_Project. For a new project it also serves as the schema the
    ''' new row is created from. taNewProject is the adapter handed to LoadDataTable together with
    ''' it.
    ''' </summary>
    Public dtNewProject As New DataTable
    Public taNewProject As New MySqlDataAdapter

    ''' <summary>
    ''' The row being edited. Both BindProjectDataRow and UpdateDataRow work on it. After binding
    ''' Nothing it is Nothing, and UpdateDataRow then returns without doing anything.
    ''' </summary>
    Public drProject As DataRow
    Public p_Project As Integer
    Public existingProject As Boolean
    ''' <summary>
    ''' When this is True before the control loads, the project number box and the PrjMaId column
    ''' become editable. UpdateDataRow then requires a number and writes it into the row.
    ''' </summary>
    Public newProjectExistingNumber As Boolean

    ''' <summary>
    ''' The Load handler reads both values, so they have to be in place before the control is shown.
    ''' </summary>
    Public Sub New(existingProject As Boolean, ProjectId As Integer)
        InitializeComponent()
        Me.existingProject = existingProject
        p_Project = ProjectId
    End Sub

    Public Sub FocusTextEdit()
        ' BeginInvoke needs a window handle, so the call is skipped until one exists.
        If Not IsHandleCreated Then Return
        ' BeginInvoke posts the work to the message queue, so focusing and selecting the name
        ' happen after the current event handler has returned.
        BeginInvoke(DirectCast(Sub()
                                   txtProjectName.Focus()
                                   txtProjectName.SelectAll()
                               End Sub, MethodInvoker))
    End Sub

    Private Sub xucProjectEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        '' Create Dataset
        Using New MySqlConnection(csPrirolio)
            ' p_Project is an Integer, so the concatenated filter contains only digits. The
            ' existing-project branch below uses Rows.Find, which needs a primary key on this
            ' table.
            LoadDataTable(dtNewProject, taNewProject, "SELECT * FROM prjma WHERE PrjMaId=" & p_Project, True)
        End Using


        ' New project: the control builds a row itself instead of reading one.
        If Not existingProject Then
            ' ProjectDefaultValues runs before NewRow, so any column defaults it places on the
            ' table appear in the new row.
            ProjectDefaultValues(dtNewProject)
            LoadDefScopes()
            '' CReate drProject
            drProject = dtNewProject.NewRow
            ' NewRow only creates a detached row; it is not added to dtNewProject.Rows here. The
            ' creator, the estimator and the modifier are all set to the current user.
            drProject("PrjStPhId") = defProjectStatus
            drProject("PrjMaEstId") = CurUserId
            drProject("AlvariaCrBy") = CurUserId
            drProject("AlvariaCrByDa") = DateTime.Now
            drProject("AlvariaMoBy") = CurUserId
            drProject("AlvariaMoByDa") = DateTime.Now
            drProject("PrjMaTarget") = defMarkup
            drProject("PrjMaPreBidMan") = False
            ' If MinimumVersion is Nothing, the coalescing If stores DBNull instead.
            drProject("PrjCostVersion") = If(MinimumVersion, DBNull.Value)
            drProject("PrjMaPreBidMan") = False
            ' Today's date at midnight plus 16 hours gives a default bid time of 4:00 PM today.
            drProject("PrjMaBidDate") = Date.Today.AddHours(16)
        Else
            ' Find looks up the primary key and returns Nothing when no row matches.
            ' BindProjectDataRow then clears the controls and leaves drProject as Nothing.
            drProject = dtNewProject.Rows.Find(p_Project)
            SyncProjectSettings(p_Project)
        End If

        ' Bind the current drProject to all controls
        BindProjectDataRow(drProject)

        ' Setup look up edits
        gluProjectStatus.Properties.Assign(DropDowns.gluPrjStPh)
        ' The owner and contracted-to pickers share the company list, and the three estimator and
        ' manager pickers below share the user list.
        gluOwner.Properties.Assign(DropDowns.rilAddCompany)
        gluContractedTo.Properties.Assign(DropDowns.rilAddCompany)
        gluProjectType.Properties.Assign(DropDowns.gluPrjType)
        gluLeadEstimator.Properties.Assign(DropDowns.rilAddUsers)
        gluSupportEstimator.Properties.Assign(DropDowns.rilAddUsers)
        gluProjectManager.Properties.Assign(DropDowns.rilAddUsers)

        ' ReadOnly and AutoIncrement are lifted on the PrjMaId column so that UpdateDataRow can
        ' assign a number typed by the user.
        If newProjectExistingNumber Then
            txtProjectId.Properties.ReadOnly = False
            dtNewProject.Columns("PrjMaId").ReadOnly = False
            dtNewProject.Columns("PrjMaId").AutoIncrement = False

        End If

    End Sub

    ''' <summary>
    ''' Each field is copied only if its column exists, so a row with fewer columns still binds.
    ''' DBNull becomes an empty string in text editors and Nothing in lookups and date editors.
    ''' </summary>
    Public Sub BindProjectDataRow(dataRow As DataRow)

        If dataRow Is Nothing Then
            ClearControls()
            drProject = Nothing
            Return
        End If
        ' Set the current drProject to the passed in drProject
        drProject = dataRow

        ' A DBNull id or an id of 0 is shown as an empty box. For example, a row with PrjMaId 0
        ' displays nothing rather than "0".
        If dataRow.Table.Columns.Contains("PrjMaId") Then txtProjectId.EditValue = If(Not IsDBNull(dataRow("PrjMaId")) AndAlso dataRow("PrjMaId").ToString <> "0", dataRow("PrjMaId"), String.Empty)
        If dataRow.Table.Columns.Contains("PrjMaDe") Then txtProjectName.EditValue = If(IsDBNull(dataRow("PrjMaDe")), String.Empty, dataRow("PrjMaDe"))
        If dataRow.Table.Columns.Contains("PrjStPhId") Then gluProjectStatus.EditValue = If(IsDBNull(dataRow("PrjStPhId")), Nothing, dataRow("PrjStPhId"))

        If dataRow.Table.Columns.Contains("PrjTyId") Then gluProjectType.EditValue = If(IsDBNull(dataRow("PrjTyId")), Nothing, dataRow("PrjTyId"))
        If dataRow.Table.Columns.Contains("PrjMaBidDate") Then dteBidDateTime.EditValue = If(IsDBNull(dataRow("PrjMaBidDate")), Nothing, dataRow("PrjMaBidDate"))
        If dataRow.Table.Columns.Contains("PrjMaPreBidDate") Then dtePreBidDateTime.EditValue = If(IsDBNull(dataRow("PrjMaPreBidDate")), Nothing, dataRow("PrjMaPreBidDate"))
        If dataRow.Table.Columns.Contains("PrjMaLoc") Then txtAddress.EditValue = If(IsDBNull(dataRow("PrjMaLoc")), String.Empty, dataRow("PrjMaLoc"))
        If dataRow.Table.Columns.Contains("PrjMaLocCity") Then txtCity.EditValue = If(IsDBNull(dataRow("PrjMaLocCity")), String.Empty, dataRow("PrjMaLocCity"))
        If dataRow.Table.Columns.Contains("PrjMaLocState") Then txtState.EditValue = If(IsDBNull(dataRow("PrjMaLocState")), String.Empty, dataRow("PrjMaLocState"))
        If dataRow.Table.Columns.Contains("PrjMaLocZip") Then txtZip.EditValue = If(IsDBNull(dataRow("PrjMaLocZip")), String.Empty, dataRow("PrjMaLocZip"))
        If dataRow.Table.Columns.Contains("PrjMaOwn") Then gluOwner.EditValue = If(IsDBNull(dataRow("PrjMaOwn")), Nothing, dataRow("PrjMaOwn"))
        If dataRow.Table.Columns.Contains("PrjMaEstId") Then gluLeadEstimator.EditValue = If(IsDBNull(dataRow("PrjMaEstId")), Nothing, dataRow("PrjMaEstId"))
        If dataRow.Table.Columns.Contains("PrjMaPrjManId") Then gluProjectManager.EditValue = If(IsDBNull(dataRow("PrjMaPrjManId")), Nothing, dataRow("PrjMaPrjManId"))
        If dataRow.Table.Columns.Contains("PrjMaEstAssId") Then gluSupportEstimator.EditValue = If(IsDBNull(dataRow("PrjMaEstAssId")), Nothing, dataRow("PrjMaEstAssId"))
        If dataRow.Table.Columns.Contains("PrjMaOwnNu") Then txtOwnNumber.EditValue = If(IsDBNull(dataRow("PrjMaOwnNu")), String.Empty, dataRow("PrjMaOwnNu"))
        If dataRow.Table.Columns.Contains("PrjMaContract") Then gluContractedTo.EditValue = If(IsDBNull(dataRow("PrjMaContract")), Nothing, dataRow("PrjMaContract"))
        If dataRow.Table.Columns.Contains("PrjMaContractDate") Then dteContractDate.EditValue = If(IsDBNull(dataRow("PrjMaContractDate")), Nothing, dataRow("PrjMaContractDate"))
        If dataRow.Table.Columns.Contains("PrjMaSco") Then memScope.EditValue = If(IsDBNull(dataRow("PrjMaSco")), String.Empty, dataRow("PrjMaSco"))
        If dataRow.Table.Columns.Contains("PrjMaNo") Then memNotes.EditValue = If(IsDBNull(dataRow("PrjMaNo")), String.Empty, dataRow("PrjMaNo"))
        If dataRow.Table.Columns.Contains("PrjMaLocParcel") Then txtParcel.EditValue = If(IsDBNull(dataRow("PrjMaLocParcel")), String.Empty, dataRow("PrjMaLocParcel"))
        If dataRow.Table.Columns.Contains("MapBookId") Then txtMapBookId.EditValue = If(IsDBNull(dataRow("MapBookId")), String.Empty, dataRow("MapBookId"))
        If dataRow.Table.Columns.Contains("LocationCoordinates") Then txtLocationCoordinates.EditValue = If(IsDBNull(dataRow("LocationCoordinates")), String.Empty, dataRow("LocationCoordinates"))


    End Sub

    ''' <summary>
    ''' updateResult is only ever set to False, when a check fails; success does not set it. All
    ''' checks (name, then status, then number when required) run before any field of the row is
    ''' written.
    ''' </summary>
    Public Sub UpdateDataRow(ByRef updateResult As Boolean)

        If drProject Is Nothing Then Return

        ' Validate required fields
        If String.IsNullOrEmpty(txtProjectName.Text) Then
            ' IsNullOrEmpty lets a name made only of spaces pass the check.
            XtraMessageBox.Show("Project Name cannot be empty.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            updateResult = False
            Return
        End If

        ' Only Nothing is rejected here. An empty-string status passes and is stored as DBNull in
        ' the line that writes PrjStPhId.
        If gluProjectStatus.EditValue Is Nothing Then
            XtraMessageBox.Show("Project Status cannot be empty.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            updateResult = False
            Return
        End If

        ' Only update if validations pass
        If newProjectExistingNumber Then
            If String.IsNullOrEmpty(txtProjectId.Text) Then
                XtraMessageBox.Show("Project Number cannot be empty.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                updateResult = False
                Return
            End If
            ' The text editor's value is assigned to the id column. If the DataRow cannot convert
            ' it to the column's type, the assignment throws.
            If drProject.Table.Columns.Contains("PrjMaId") Then drProject("PrjMaId") = txtProjectId.EditValue
        End If
        If drProject.Table.Columns.Contains("PrjMaDe") Then drProject("PrjMaDe") = txtProjectName.Text
        ' Lookup values that are Nothing or convert to an empty string are stored as DBNull;
        ' otherwise the selected key is stored as is.
        If drProject.Table.Columns.Contains("PrjStPhId") Then drProject("PrjStPhId") = If(gluProjectStatus.EditValue Is Nothing OrElse String.IsNullOrEmpty(gluProjectStatus.EditValue.ToString), DBNull.Value, gluProjectStatus.EditValue)
        ' A cleared date editor has Nothing as its value, which is written as DBNull.
        If drProject.Table.Columns.Contains("PrjMaBidDate") Then drProject("PrjMaBidDate") = If(dteBidDateTime.EditValue Is Nothing, DBNull.Value, dteBidDateTime.EditValue)
        If drProject.Table.Columns.Contains("PrjMaPreBidDate") Then drProject("PrjMaPreBidDate") = If(dtePreBidDateTime.EditValue Is Nothing, DBNull.Value, dtePreBidDateTime.EditValue)
        ' Empty text is stored as DBNull rather than as an empty string. This mirrors
        ' BindProjectDataRow, which turns DBNull back into an empty box.
        If drProject.Table.Columns.Contains("PrjMaLoc") Then drProject("PrjMaLoc") = If(Not String.IsNullOrEmpty(txtAddress.Text), txtAddress.Text, DBNull.Value)
        If drProject.Table.Columns.Contains("PrjMaLocCity") Then drProject("PrjMaLocCity") = If(Not String.IsNullOrEmpty(txtCity.Text), txtCity.Text, DBNull.Value)
        If drProject.Table.Columns.Contains("PrjMaLocState") Then drProject("PrjMaLocState") = If(Not String.IsNullOrEmpty(txtState.Text), txtState.Text, DBNull.Value)
        If drProject.Table.Columns.Contains("PrjMaLocZip") Then drProject("PrjMaLocZip") = If(Not String.IsNullOrEmpty(txtZip.Text), txtZip.Text, DBNull.Value)
        If drProject.Table.Columns.Contains("PrjMaOwn") Then drProject("PrjMaOwn") = If(gluOwner.EditValue Is Nothing OrElse String.IsNullOrEmpty(gluOwner.EditValue.ToString), DBNull.Value, gluOwner.EditValue)
        If drProject.Table.Columns.Contains("PrjMaEstId") Then drProject("PrjMaEstId") = If(gluLeadEstimator.EditValue Is Nothing OrElse String.IsNullOrEmpty(gluLeadEstimator.EditValue.ToString), DBNull.Value, gluLeadEstimator.EditValue)
        If drProject.Table.Columns.Contains("PrjMaEstAssId") Then drProject("PrjMaEstAssId") = If(gluSupportEstimator.EditValue Is Nothing OrElse String.IsNullOrEmpty(gluSupportEstimator.EditValue.ToString), DBNull.Value, gluSupportEstimator.EditValue)
        If drProject.Table.Columns.Contains("PrjMaPrjManId") Then drProject("PrjMaPrjManId") = If(gluProjectManager.EditValue Is Nothing OrElse String.IsNullOrEmpty(gluProjectManager.EditValue.ToString), DBNull.Value, gluProjectManager.EditValue)
        If drProject.Table.Columns.Contains("PrjMaOwnNu") Then drProject("PrjMaOwnNu") = If(Not String.IsNullOrEmpty(txtOwnNumber.Text), txtOwnNumber.Text, DBNull.Value)
        If drProject.Table.Columns.Contains("PrjMaContract") Then drProject("PrjMaContract") = If(gluContractedTo.EditValue Is Nothing OrElse String.IsNullOrEmpty(gluContractedTo.EditValue.ToString), DBNull.Value, gluContractedTo.EditValue)
        If drProject.Table.Columns.Contains("PrjTyId") Then drProject("PrjTyId") = If(gluProjectType.EditValue Is Nothing OrElse String.IsNullOrEmpty(gluProjectType.EditValue.ToString), DBNull.Value, gluProjectType.EditValue)
        If drProject.Table.Columns.Contains("PrjMaContractDate") Then drProject("PrjMaContractDate") = If(dteContractDate.EditValue Is Nothing, DBNull.Value, dteContractDate.EditValue)
        If drProject.Table.Columns.Contains("PrjMaSco") Then drProject("PrjMaSco") = If(Not String.IsNullOrEmpty(memScope.Text), memScope.Text, DBNull.Value)
        If drProject.Table.Columns.Contains("PrjMaNo") Then drProject("PrjMaNo") = If(Not String.IsNullOrEmpty(memNotes.Text), memNotes.Text, DBNull.Value)
        If drProject.Table.Columns.Contains("PrjMaLocParcel") Then drProject("PrjMaLocParcel") = If(Not String.IsNullOrEmpty(txtParcel.Text), txtParcel.Text, DBNull.Value)
        If drProject.Table.Columns.Contains("MapBookId") Then drProject("MapBookId") = If(Not String.IsNullOrEmpty(txtMapBookId.Text), txtMapBookId.Text, DBNull.Value)
        If drProject.Table.Columns.Contains("LocationCoordinates") Then drProject("LocationCoordinates") = If(Not String.IsNullOrEmpty(txtLocationCoordinates.Text), txtLocationCoordinates.Text, DBNull.Value)

    End Sub

    ''' <summary>
    ''' Text and memo editors get an empty string, and lookups and dates get Nothing, matching what
    ''' BindProjectDataRow shows for DBNull values. txtProjectId is left as it is.
    ''' </summary>
    Private Sub ClearControls()
        ' Clear out all controls
        txtProjectName.EditValue = String.Empty
        gluProjectStatus.EditValue = Nothing
        gluProjectType.EditValue = Nothing
        dteBidDateTime.EditValue = Nothing
        dtePreBidDateTime.EditValue = Nothing
        dteContractDate.EditValue = Nothing
        txtAddress.EditValue = String.Empty
        txtCity.EditValue = String.Empty
        txtState.EditValue = String.Empty
        txtZip.EditValue = String.Empty
        txtLocationCoordinates.EditValue = String.Empty
        gluOwner.EditValue = Nothing
        txtOwnNumber.EditValue = String.Empty
        gluContractedTo.EditValue = Nothing
        memScope.EditValue = String.Empty
        txtParcel.EditValue = String.Empty
        txtMapBookId.EditValue = String.Empty
        memNotes.EditValue = String.Empty
    End Sub

End Class
