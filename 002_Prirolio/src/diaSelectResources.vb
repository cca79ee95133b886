' Shows the resource library in one grid and lets the user pick, manage or swap resources, with
' formType deciding the mode. The Load handler picks the data source (the shared dtResourceLibrary
' table or this instance's own query result), the selection mode, which handlers save edits, and
' whether the saved layout is restored. OkDialog and the closing handlers then hand results back
' through dtSelectedResources, dr_selected or DialogResult and save the layout. Ribbon buttons
' open further instances of this same form in other modes to find unused resources, pick
' replacements or import. They also repoint usages in cmoresma, edit trades and rates, and export
' a rate template.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports PlanSwift9

''' <summary>
''' Several instances can be open at once, one per mode, and all share the module-level
''' dtResourceLibrary, so changes made in one mode are seen by the others only after that table is
''' reloaded.
''' </summary>
Public Class diaSelectResources
    ''' <summary>
    ''' Read once in the Load handler, so callers must set it before ShowDialog. Unknown values get
    ''' no data source or handlers but still receive the common column setup.
    ''' </summary>
    Public formType As String = "Library"
    ''' <summary>
    ''' Filled only by OkDialog in Library and Replace modes, from the focused row.
    ''' </summary>
    Public dr_selected As DataRow
    ''' <summary>
    ''' One layout file is shared by Select and Library modes, so a column arrangement saved in one
    ''' is restored in the other.
    ''' </summary>
    Dim fileLayout As String = pathLayouts & "\Resources.xml"
    ''' <summary>
    ''' Boolean column behind the grid's check boxes. It is added in Select and ProjectUtilization
    ''' modes and must be taken off the shared table again before the next Select instance adds one
    ''' with the same name.
    ''' </summary>
    Dim dcSelected As DataColumn
    ''' <summary>
    ''' Row source for the Utilization and ProjectUtilization modes. It belongs to this instance,
    ''' unlike dtResourceLibrary.
    ''' </summary>
    Dim ds_resutilization As New DataSet
    Dim dt_resutilization As New DataTable
    ''' <summary>
    ''' Keeps the adapter used to load dt_resutilization, so UpdateLibResourcesUtilization can write
    ''' edits back through the same adapter.
    ''' </summary>
    Dim ta_resutilization As New MySqlDataAdapter
    ''' <summary>
    ''' Non-empty values are applied as the grid's filter string at the end of Load, and the filter
    ''' panel is then hidden.
    ''' </summary>
    Public DialogFilter As String = ""
    ''' <summary>
    ''' SQL LIKE pattern, used only by ProjectUtilization. The default "%" matches every resource
    ''' type.
    ''' </summary>
    Public ResourceType As String = "%"
    ''' <summary>
    ''' LastTradeId and LastTradeDesc survive between wizard runs on this instance, so each new
    ''' resource starts with the trade chosen for the previous one.
    ''' </summary>
    Dim LastTradeId As Integer
    Dim LastTradeDesc As String
    ''' <summary>
    ''' Passed unchanged to SystemGridLayout and SaveGridLayout.
    ''' </summary>
    Dim GridLayoutId
    ''' <summary>
    ''' Used only in the ProjectUtilization query and must be set before the form is shown.
    ''' </summary>
    Public ProjectId As Integer

    ''' <summary>
    ''' Runs the mode-specific setup first, then the setup common to all modes. The common part
    ''' needs to come after, because SystemGridLayout and the filter must act on the data source
    ''' chosen by the mode.
    ''' </summary>
    Private Sub diaSelectResources_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Set trade edit to dropdown
        colCmoResLiTde.ColumnEdit = rilTrades
        'setup drop downs
        DropDowns.SetupResourceLibrary()
        ' The layout file is saved on closing; its folder is otherwise made only on the Projects start.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(fileLayout))

        'Setup resources to gridview
        Select Case formType
            ' Check-box picking from the shared library for adding resources to a job. Ticking a
            ' box writes True into the added Selected column, and OkDialog reads it back from
            ' there.
            Case "Select"
                'Setup resources to choose from library
                'setup drop downs
                DropDowns.SetupDropDownResType()
                'Create Selected column and process select
                dgvSelectResources.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
                ' The column is added to the shared dtResourceLibrary itself. Adding a second
                ' column named Selected throws, which is why FormClosing removes this exact column
                ' object in Select mode.
                dcSelected = New DataColumn("Selected", Type.GetType("System.Boolean"))
                dcSelected.DefaultValue = False
                dcSelected.AllowDBNull = False
                'Add selected column
                dtResourceLibrary.Columns.Add(dcSelected)
                'Add grid check box
                dgvSelectResources.OptionsSelection.CheckBoxSelectorField = "Selected"
                Me.AcceptButton = btnOK
                pnlBottom.Visible = True

                'Fill resource library
                grcSelectResources.DataSource = dtResourceLibrary
                ' The handlers take no parameters; VB relaxed delegate conversion lets them be
                ' attached to events that pass arguments.
                AddHandler dgvSelectResources.RowUpdated, AddressOf DropDowns.UpdateLibResources
                AddHandler dgvSelectResources.RowDeleted, AddressOf DeleteLibResources
                AddHandler dgvSelectResources.KeyDown, AddressOf devGridDeleteKey

                ' AddNewColumns keeps columns missing from an older saved layout, such as the
                ' Selected column, in the view after the restore.
                Dim optlayout As New OptionsLayoutGrid()
                optlayout.Columns.AddNewColumns = True
                ' A missing or unreadable layout file, as on the very first open, is ignored and
                ' the designer layout stays.
                Try
                    grcSelectResources.MainView.RestoreLayoutFromXml(fileLayout, optlayout)
                Catch ex As Exception
                End Try
                colResUtilizationCount.Visible = False
                colCmoResLiTde.ColumnEdit = rilTrades
                colTdeIdCode.ColumnEdit = rilTradesCode
                dgvSelectResources.ViewCaption = "Resources - Select"
                pgrHomeDialog.Visible = True
                'setup ribbon commands
                SetupPrirolioCommands(MyBase.Name, ribResource)
            ' Shows every library row with how many cmoresma rows point to it, and saves edits
            ' straight back through this instance's adapter.
            Case "Utilization"
                'Setup resource library utilization
                Dim sql = "SELECT *,IfNULL((SELECT COUNT(*)CmoResLiid FROM cmoresma WHERE cmoresma.CmoResLiId=cmoresli.CmoResLiUi GROUP BY CmoResLiId),0) AS UtilizationCount FROM cmoresli"
                ' The correlated count returns no row at all for a resource nobody uses, so IfNULL
                ' turns that into 0. For example, a library id referenced by three cmoresma rows
                ' gets UtilizationCount 3, and an unreferenced one gets 0.
                LoadDataTable(dt_resutilization, ta_resutilization, sql, True)
                grcSelectResources.DataSource = dt_resutilization
                AddHandler dgvSelectResources.RowUpdated, AddressOf UpdateLibResourcesUtilization
                AddHandler dgvSelectResources.RowDeleted, AddressOf UpdateLibResourcesUtilization
                AddHandler dgvSelectResources.KeyDown, AddressOf devGridDeleteKey

                dgvSelectResources.OptionsSelection.MultiSelect = True
                'Update Added Columns for the utilization and tradeid code
                colResUtilizationCount.Visible = True
                colCmoResLiTde.ColumnEdit = rilTrades
                colTdeIdCode.ColumnEdit = rilTradesCode
                'Update View Caption 
                dgvSelectResources.ViewCaption = "Resources - Utilization"
            ' Lists only the library resources that project ProjectId uses, filtered by
            ' ResourceType, and lets the user tick some to return.
            Case "ProjectUtilization"
                'Setup Project Resource Utilization
                Dim sql = "SELECT l.* FROM cmoresli l WHERE l.CmoResLiTy LIKE '" & ResourceType & "' AND l.CmoResLiUi IN (SELECT r.CmoResLiId FROM cmoresma r WHERE r.PrjMaId=" & ProjectId & " GROUP BY r.CmoResLiId)"
                LoadDataTable(dt_resutilization, ta_resutilization, sql, True)
                grcSelectResources.DataSource = dt_resutilization
                AddHandler dgvSelectResources.RowUpdated, AddressOf UpdateLibResourcesUtilization
                AddHandler dgvSelectResources.RowDeleted, AddressOf UpdateLibResourcesUtilization
                AddHandler dgvSelectResources.KeyDown, AddressOf devGridDeleteKey

                dgvSelectResources.OptionsSelection.MultiSelect = True
                'Update Added Columns for the utilization and tradeid code
                colResUtilizationCount.Visible = True
                colCmoResLiTde.ColumnEdit = rilTrades
                colTdeIdCode.ColumnEdit = rilTradesCode
                'Update View Caption 
                dgvSelectResources.ViewCaption = "Resources - Project Utilization"
                'Create Selected column and process select
                dgvSelectResources.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
                ' This Selected column is added to this instance's own table, so it is not removed
                ' again on closing.
                dcSelected = New DataColumn("Selected", Type.GetType("System.Boolean"))
                dcSelected.DefaultValue = False
                dcSelected.AllowDBNull = False
                'Add selected column
                dt_resutilization.Columns.Add(dcSelected)
                'Add grid check box
                dgvSelectResources.OptionsSelection.CheckBoxSelectorField = "Selected"
                ' Enter triggers OkDialog through btnOK, the same path as a click.
                Me.AcceptButton = btnOK
                pnlBottom.Visible = True
                pgrHomeDialog.Visible = True
            ' Read-only picker used by btnReplaceResource. No save handlers are attached, and
            ' OkDialog only closes the form, with the focused row as the answer.
            Case "Replace"
                grcSelectResources.DataSource = dtResourceLibrary
                pnlBottom.Visible = True
                colCmoResLiTde.ColumnEdit = rilTrades
                colTdeIdCode.ColumnEdit = rilTradesCode
                dgvSelectResources.ViewCaption = "Resources"
                pgrHomeDialog.Visible = True

            ' Full library manager: multi-row selection, and edits and deletes written back
            ' through the shared library handlers.
            Case "Library"
                'setup resource library manager
                'setup drop downs
                DropDowns.SetupDropDownResType()
                'Fill resource library
                grcSelectResources.DataSource = dtResourceLibrary
                AddHandler dgvSelectResources.RowUpdated, AddressOf DropDowns.UpdateLibResources
                AddHandler dgvSelectResources.RowDeleted, AddressOf DeleteLibResources
                AddHandler dgvSelectResources.KeyDown, AddressOf devGridDeleteKey
                dgvSelectResources.OptionsSelection.MultiSelect = True
                colResUtilizationCount.Visible = False
                colCmoResLiTde.ColumnEdit = rilTrades
                colTdeIdCode.ColumnEdit = rilTradesCode
                ' Restore failures are swallowed here for the same reason as in Select mode.
                Dim optlayout As New OptionsLayoutGrid()
                optlayout.Columns.AddNewColumns = True
                Try
                    grcSelectResources.MainView.RestoreLayoutFromXml(fileLayout, optlayout)
                Catch ex As Exception
                End Try
                dgvSelectResources.ViewCaption = "Resources - Library"
                SetupPrirolioCommands(MyBase.Name, ribResource)

            ' Nothing is bound for this mode in Load, so only the common column setup below
            ' applies.
            Case "Global"
                'Prirolio Global resources
        End Select

        ' Applied after the mode's layout restore and ahead of the column editors, so the editor
        ' assignments below are not undone by it.
        SystemGridLayout(dgvSelectResources, GridLayoutId)

        'Set Columns to Custom Drop downs
        colCmoResLiTy.ColumnEdit = rilResType
        ' Each lookup editor shows display text for a stored id; without them the grid would show
        ' raw ids for units, suppliers and users.
        colCmoResLiUm.ColumnEdit = rilUm
        colCmoResLiSupplier.ColumnEdit = rilAddCompany
        dgvSelectResources.ExpandAllGroups()

        'Add Alvaria User Drop Down
        colAlvariaCrBy.ColumnEdit = rilAddUsers
        colAlvariaMoBy.ColumnEdit = rilAddUsers
        'Set Tde Id FilterMode Display Text
        colCmoResLiTde.FilterMode = ColumnFilterMode.DisplayText
        colCmoResLiTde.OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
        'Add Tde Id LookUp
        colAsset.ColumnEdit = rilAssets
        colResourceBasis.ColumnEdit = rilResLibCodeDesc
        colContact.ColumnEdit = rilAddFnLnCo
        'Add ALVARIA Date and time columns
        FormatAlvariaDateColumns(dgvSelectResources)

        'Clear Filter
        dgvSelectResources.ActiveFilter.Clear()
        ' With no DialogFilter the user gets the normal filter panel. A caller-supplied filter is
        ' instead enforced with the panel hidden, so it cannot be seen or cleared from the grid.
        If DialogFilter = "" Then
            dgvSelectResources.OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Default
        Else
            dgvSelectResources.ActiveFilterString = DialogFilter
            dgvSelectResources.OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
        End If
    End Sub
    ''' <summary>
    ''' Sets both date columns to the general date-time pattern "G", which shows date and time in
    ''' the current culture.
    ''' </summary>
    Sub FormatAlvariaDateColumns(ByVal dgv As GridView)
        colAlvariaCrByDa.DisplayFormat.FormatType = FormatType.DateTime
        colAlvariaCrByDa.DisplayFormat.FormatString = "G"
        Dim col = dgv.Columns("AlvariaCrByDa")
        col = Nothing
        col = dgv.Columns("AlvariaMoByDa")
        col = Nothing
        colAlvariaMoByDa.DisplayFormat.FormatType = FormatType.DateTime
        colAlvariaMoByDa.DisplayFormat.FormatString = "G"
    End Sub

    ''' <summary>
    ''' Same action as the ribbon OK button and the form's AcceptButton.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        OkDialog()
    End Sub
    ''' <summary>
    ''' Collects the result for the current mode, sets DialogResult and closes. Because the form is
    ''' modal, setting DialogResult alone also ends it, and the value set last wins.
    ''' </summary>
    Private Sub OkDialog()
        ' The wait form opened here is closed by StopWaitForm at the end of every branch,
        ' including the empty-selection message.
        StartWaitForm("Adding Resources", "Loading...")
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Dim myGridView As DevExpress.XtraGrid.Views.Grid.GridView = dgvSelectResources
        ' Pushes an open cell editor and the current row into the DataTable first. Without this, a
        ' check box ticked just before pressing OK would not yet read True in the Select calls
        ' below.
        If myGridView.PostEditor() Then myGridView.UpdateCurrentRow()
        Select Case formType
            Case "Select"
                'Resources for Job
                Dim dr = dtResourceLibrary.Select("Selected=True")
                ' CopyToDataTable throws on an empty set, so an empty selection has to be caught
                ' here. The dialog then ends with Cancel, and dtSelectedResources keeps its
                ' earlier contents.
                If dr.Count = 0 Then
                    XtraMessageBox.Show("No Resources were selected.", "Add Resources")
                    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Else
                    Dim selectedRows = dtResourceLibrary.Select("Selected=True")
                    ' The copy contains every column of the source rows, including Selected, and
                    ' replaces whatever dtSelectedResources held before.
                    dtSelectedResources = selectedRows.CopyToDataTable()
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    'Clear Filter from current datatable
                    dgvSelectResources.ActiveFilter.Clear()
                    'Save Layout
                    grcSelectResources.MainView.SaveLayoutToXml(fileLayout)
                    ' Closing runs FormClosing next, which removes the Selected column from the
                    ' shared table and saves the layout again.
                    Me.Close()
                End If
            Case "ProjectUtilization"
                ' Same flow as Select, but it reads the selected rows from this instance's own
                ' project table.
                Dim dr = dt_resutilization.Select("Selected=True")
                If dr.Count = 0 Then
                    XtraMessageBox.Show("No Resources were selected.", "Add Resources")
                    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Else
                    Dim selectedRows = dt_resutilization.Select("Selected=True")
                    dtSelectedResources = selectedRows.CopyToDataTable()
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    'Clear Filter from current datatable
                    dgvSelectResources.ActiveFilter.Clear()
                    'Save Layout
                    grcSelectResources.MainView.SaveLayoutToXml(fileLayout)
                    Me.Close()
                End If
            Case "Library"
                'Resource Library Manager
                dr_selected = dgvSelectResources.GetFocusedDataRow()
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                'Clear Filter from datatable
                dgvSelectResources.ActiveFilter.Clear()
                'Save Layout
                grcSelectResources.MainView.SaveLayoutToXml(fileLayout)
                Me.Close()
            ' Replace mode does not save the layout, since it never restored one.
            Case "Replace"
                'Replace Resource Manager
                dr_selected = dgvSelectResources.GetFocusedDataRow()
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            ' No result is set for Global, so the DialogResult OK set at the top still ends the
            ' dialog as OK.
            Case "Global"
                'Resources for Global
        End Select
        StopWaitForm()
    End Sub
    ''' <summary>
    ''' Attached to RowDeleted in Select and Library modes, so a deletion that passes the
    ''' RowDeleting check is written back through UpdateLibResources.
    ''' </summary>
    Sub DeleteLibResources()
        UpdateLibResources()
    End Sub
    ''' <summary>
    ''' Shared by RowUpdated and RowDeleted in the two utilization modes. It sends all pending
    ''' changes of dt_resutilization through the adapter that loaded it.
    ''' </summary>
    Sub UpdateLibResourcesUtilization()
        UpdateDatatable(dt_resutilization, ta_resutilization, "")
    End Sub

    ''' <summary>
    ''' Closes with Cancel and then disposes the form, so callers must not read controls or fields
    ''' after this path.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the equipment editor for the focused library row and reloads the library when it
    ''' returns OK.
    ''' </summary>
    Private Sub btnEditEqpOp_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditEqpOp.ItemClick
        If Not ValidateGridRow(dgvSelectResources, e.Item.Caption, True) Then
            XtraMessageBox.Show("Please select a valid row.", "Equipment Rates")
            Exit Sub
        End If
        'Get Equipment Id
        Dim dr = dgvSelectResources.GetFocusedDataRow()
        Dim EqpId As Integer
        ' Only rows with CmoResLiTy 200 go on to the equipment editor. Every other type gets the
        ' message and stops here.
        If dr("CmoResLiTy") = 200 Then
        Else
            XtraMessageBox.Show("Not an Operated Equipment Row.", "Equipment Rates")
            Exit Sub
        End If
        ' The library id doubles as the equipment id passed to diaEditEquipment.
        EqpId = dr("CmoResLiUi")
        'Launch Edit Equipment form and redoing Resource-Library
        Dim editEquipment = New diaEditEquipment With {.equipmentId = EqpId, .FormType = "Library"}

        ' After an OK, RefreshResourceLibrary(False) reloads the shared table, so the grid shows
        ' the rates that the equipment form changed.
        editEquipment.ShowDialog()
        If editEquipment.DialogResult = DialogResult.OK Then
            RefreshResourceLibrary(False)
        End If

    End Sub

    ''' <summary>
    ''' Runs the new-resource wizard, then focuses the row whose description matches the one just
    ''' entered.
    ''' </summary>
    Private Sub btnNewResource_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNewResource.ItemClick
        'open wizards to setup a new resource.
        Dim newResource As String
        Dim newResourceRow As Integer
        Using wizardNewLibResource As New wizNewLibResource With {.resourceFormType = formType}
            With wizardNewLibResource
                ' The previous trade is prefilled only after a first successful run on this form,
                ' so the first wizard opens with its own default trade.
                If LastTradeDesc Is Nothing Then
                Else
                    .txtTrade.Tag = LastTradeId
                    .txtTrade.Text = LastTradeDesc
                End If
                .ShowDialog()
                If .DialogResult = DialogResult.OK Then
                    ' The trade is remembered only when the wizard returns OK. A cancelled run
                    ' keeps the trade from the previous successful run.
                    LastTradeId = .txtTrade.Tag
                    LastTradeDesc = .txtTrade.Text
                    newResource = .txtResDesc.Text
                End If
            End With
        End Using

        ' Searches from row 0 for the first row with this description. If another resource already
        ' has the same description, focus lands on that earlier row instead.
        newResourceRow = dgvSelectResources.LocateByValue(0, dgvSelectResources.Columns(colCmoResLiDe.FieldName), newResource)

        ' A negative handle means no match was found, and focus is left unchanged.
        If Not newResourceRow < 0 Then
            dgvSelectResources.FocusedRowHandle = newResourceRow
            ' In check-box mode SelectRow also ticks the row's Selected field, so a resource
            ' created during a pick is already chosen for OK.
            If formType = "Select" Then
                dgvSelectResources.SelectRow(newResourceRow)
            Else
            End If
        Else
        End If
    End Sub

    Private Sub btnResHyperlink_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResHyperlink.ItemClick
        'open the hyperlink for selected row
        'Validate a gridRow is selected
        If Not ValidateGridRow(dgvSelectResources, e.Item.Caption, True) Then
            ' ValidateGridRow is called with the button caption and True; when it fails, this
            ' method shows no message of its own.
            Exit Sub
        End If
        'Get selected row
        Dim dr = dgvSelectResources.GetFocusedDataRow
        'Validate Hyperlink is not empty
        If IsDBNull(dr("CmoResLiHypLink")) Then
            ' Only DBNull is treated as no link. An empty string is passed on to WebsiteLink and
            ' ends in the catch below if that call throws.
            XtraMessageBox.Show("No Link for Resource.", "Resource Link")
        Else
            'Open link in browser
            Try
                Dim url = CStr(dr("CmoResLiHypLink"))
                WebsiteLink(url)
            Catch ex As Exception
                ' Any exception from the conversion or from opening the link is reported as an
                ' invalid link.
                XtraMessageBox.Show("Not a valid link.", "Resource Link")
            End Try
        End If
    End Sub

    Private Sub btnResQuoteHistory_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResQuoteHistory.ItemClick
        'Open a dashboard of the resource quote history
        'Validate a gridRow is selected
        If Not ValidateGridRow(dgvSelectResources, e.Item.Caption, True) Then
            Exit Sub
        End If
        'Get selected row
        Dim dr = dgvSelectResources.GetFocusedDataRow
        ' The focused row's library id is the key passed to ResourceQuoteHistory.
        Dim resId As Integer = dr("CmoResLiUi")
        ResourceQuoteHistory(resId)
    End Sub

    ''' <summary>
    ''' Undoes the Select-mode changes to the shared table and saves the layout for the modes that
    ''' restored one. It then reloads the library in every mode.
    ''' </summary>
    Private Sub diaSelectResources_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Select Case formType
            ' Removing the same dcSelected object that Load added leaves dtResourceLibrary with
            ' its original columns for the other forms and the next Select instance.
            Case "Select"
                'Get final copy of library for utilization
                dtResourceLibrary.Columns.Remove(dcSelected)
                'Clear Filter from current datatable
                dgvSelectResources.ActiveFilter.Clear()
                'Save Layout
                grcSelectResources.MainView.SaveLayoutToXml(fileLayout)
            Case "Library"
                'Clear Filter from current datatable
                dgvSelectResources.ActiveFilter.Clear()
                'Save Layout
                grcSelectResources.MainView.SaveLayoutToXml(fileLayout)
            ' Replace and Global modes restored no layout, so they save none.
            Case "Replace"
            Case "Global"
        End Select
        ' Runs on every close, whatever the mode or DialogResult, so the shared library always
        ' reflects the database after this form ends.
        RefreshResourceLibrary(False)
    End Sub

    ''' <summary>
    ''' Opens a second instance in Utilization mode with its replace button shown. Edits there go to
    ''' that instance's own table, so the shared library is reloaded afterwards.
    ''' </summary>
    Private Sub btnResUnused_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResUnused.ItemClick
        Dim formUtilization As New diaSelectResources
        formUtilization.btnReplaceResource.Visibility = BarItemVisibility.Always
        formUtilization.formType = "Utilization"
        formUtilization.ShowDialog()
        'Update dtResourceLibrary
        dtResourceLibrary.Clear()
        ' Clearing first stops FillDatatable from merging stale rows with the reloaded ones.
        FillDatatable(dtResourceLibrary, taResourceLibrary, False)
    End Sub

    ''' <summary>
    ''' Blocks deleting a library resource that still has rows in cmoresma. It runs once per row,
    ''' including rows deleted through btnDelete and btnReplaceResource.
    ''' </summary>
    Private Sub dgvSelectResources_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles dgvSelectResources.RowDeleting
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim ResLibUi As Integer
        ResLibUi = view.GetRowCellValue(e.RowHandle, "CmoResLiUi")
        'Check if Resource Library Id has been used in Resource Master
        Dim UseCount As Integer = GetRecordCountByValue("cmoresma", "CmoResLiId", ResLibUi)
        If UseCount = 0 Then
            'Resource not in use can be deleted
        Else
            'Resource is in use cancel delete
            XtraMessageBox.Show("Resource was used " & UseCount & " times, you have to replace it before deleting it.", "Resource Delete", MessageBoxButtons.OK)
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Moves every use of the focused resource onto a replacement picked in a Replace-mode dialog,
    ''' then deletes the now unused resource.
    ''' </summary>
    Private Sub btnReplaceResource_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnReplaceResource.ItemClick
        'Open a resource list allow to select a resource to replace
        Dim formResource As New diaSelectResources
        formResource.formType = "Replace"
        formResource.ShowDialog()
        ' Closing the picker through its cancel path stops here, before anything is written.
        If formResource.DialogResult = DialogResult.Cancel Then Exit Sub
        'Replacement Resource
        StartWaitForm("Prirolio", "Loading...")
        ' Reads the replacement from the picker's grid, which can still be read because that form
        ' was closed but not disposed.
        Dim ResReplacementId As Integer = formResource.dgvSelectResources.GetFocusedDataRow()("CmoResLiUi")

        'Get Resource Id from current library gridview row
        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = CType(grcSelectResources.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
        ' The resource being replaced is the focused row of this form, so it must be focused
        ' before the button is clicked.
        Dim ResId As Integer = CType(dgv.GetRowCellValue(dgv.FocusedRowHandle, "CmoResLiUi"), Integer)

        ' Both tables that can hold the old id are repointed. For example, replacing 15 with 22
        ' turns every CmoResLiId 15 in cmoresma and cmoresma_lib into 22.
        Dim sql2 As String = "UPDATE cmoresma SET CmoResLiId=" & ResReplacementId & " WHERE CmoResLiId=" & ResId
        Dim sql3 As String = "UPDATE cmoresma_lib SET CmoResLiId=" & ResReplacementId & " WHERE CmoResLiId=" & ResId
        ' Both updates run on one connection, one after the other, with no transaction around
        ' them.
        Using cnprjix As New MySqlConnection(csPrirolio)
            cnprjix.Open()
            Dim cmd2 As New MySqlCommand(sql2, cnprjix)
            ' The updates have to run before DeleteRow. Otherwise RowDeleting would still count
            ' the old uses and cancel the delete.
            cmd2.ExecuteScalar()
            Dim cmd3 As New MySqlCommand(sql3, cnprjix)
            cmd3.ExecuteScalar()
        End Using
        'delete row from resource library manager
        dgv.DeleteRow(dgv.FocusedRowHandle)
    End Sub

    ''' <summary>
    ''' Passes True to RefreshResourceLibrary, where the closing and equipment paths pass False.
    ''' </summary>
    Private Sub btnResRefresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResRefresh.ItemClick
        RefreshResourceLibrary(True)
    End Sub

    ''' <summary>
    ''' Saves the grid layout through SaveGridLayout on every close, separately from the XML layout
    ''' file that FormClosing writes.
    ''' </summary>
    Private Sub diaSelectResources_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        SaveGridLayout(Me.dgvSelectResources, GridLayoutId, True)
    End Sub

    Private Sub diaSelectResources_FontChanged(sender As Object, e As EventArgs) Handles Me.FontChanged
    End Sub

    ''' <summary>
    ''' Keeps the grid's own column-header menu and replaces every other grid context menu with the
    ''' resource popup at the mouse position.
    ''' </summary>
    Private Sub dgvSelectResources_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvSelectResources.PopupMenuShowing
        If e.MenuType = GridMenuType.Column Then
            Exit Sub
        End If
        popResources.ShowPopup(Control.MousePosition)
    End Sub

    ''' <summary>
    ''' Each selected row goes through RowDeleting, so rows still in use are kept while unused ones
    ''' are removed.
    ''' </summary>
    Private Sub btnDelete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDelete.ItemClick
        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = CType(grcSelectResources.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
        dgv.DeleteSelectedRows()
    End Sub

    ''' <summary>
    ''' Opens a Global-mode instance and imports the rows ticked there into the local library,
    ''' creating any trade they need on the way.
    ''' </summary>
    Private Sub btnImport_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImport.ItemClick
        Using formPriroLioResources As New diaSelectResources
            formPriroLioResources.formType = "Global"
            formPriroLioResources.ShowDialog()
            If formPriroLioResources.DialogResult = DialogResult.OK Then
                'Add new resources to library, trades and resources, populate Job Bank Resource Id
                'Setup selected Resources
                Dim selectedRows = dtPriroLioResources.Select("Selected=True")
                ' CopyToDataTable throws if no row is ticked, and nothing here checks for that
                ' first.
                dtSelectedResources = selectedRows.CopyToDataTable()

                'Determine if trade has already been added if not add it. this will duplicate trades but trades are easy to remove.
                For Each dr In dtSelectedResources.Rows
                    Dim ReslibUi As Integer = dr("CmoResLiUi")
                    'Check if resource has already been added
                    Dim LibSelectedRows = dtResourceLibrary.Select("CmoResJetBidId=" & ReslibUi)
                    ' CmoResJetBidId holds the source id of each imported row. Exactly one match
                    ' means this source row was imported earlier, so it is skipped with a message.
                    If LibSelectedRows.Count = 1 Then
                        XtraMessageBox.Show("Resource already in Library!", "Import PriroLio Resources")
                    Else
                        ' The source row's trade id is used to look up a local trade through
                        ' TdePriroLioId.
                        Dim ResPrjId As Integer = dr("CmoResLiTde")
                        'Check if trade Id exists
                        Dim TdeId As Integer
                        Dim TradeRows = dtTrades.Select("TdePriroLioId=" & ResPrjId)
                        ' For example, source trade 12 with no local row whose TdePriroLioId is 12
                        ' creates a new trade. A second resource from trade 12 then finds that row
                        ' and reuses its TdeId.
                        If TradeRows.Count = 0 Then
                            'insert into trades and resources libraries
                            Dim newTradeRow = dtTrades.NewRow
                            ' Rows.Find needs dtPriroLioTrades to have a primary key on the trade
                            ' id, and returns Nothing when no row has it.
                            Dim drPriroLioTrade = dtPriroLioTrades.Rows.Find(ResPrjId)
                            ' The source trade row is copied, then given a local TdeId. The source
                            ' id is kept in TdePriroLioId so later imports find this trade instead of
                            ' adding it again.
                            newTradeRow.ItemArray = drPriroLioTrade.ItemArray
                            ' The new local id comes from GetMaxValue on the trade table, with
                            ' 10000 passed as its third argument.
                            TdeId = GetMaxValue("trade", "TdeId", 10000)
                            newTradeRow("TdeId") = TdeId
                            newTradeRow("TdePriroLioId") = ResPrjId
                            dtTrades.Rows.Add(newTradeRow)
                            UpdateTrades()
                        Else
                            ' When several local trades share this source id, the first one
                            ' returned by Select is used.
                            TdeId = TradeRows(0)("TdeId")
                        End If
                        'Add Resources to resourcelibrary
                        Dim newResRow = dtResourceLibrary.NewRow
                        ' Copying ItemArray assumes the source rows have the same columns in the
                        ' same order as dtResourceLibrary. The id, source id and trade fields are
                        ' overwritten afterwards.
                        newResRow.ItemArray = dr.ItemArray
                        newResRow("CmoResJetBidId") = ReslibUi
                        ' The new library id comes from GetMaxValue on cmoresli, in the same way
                        ' as the trade id above.
                        newResRow("CmoResLiUi") = GetMaxValue("cmoresli", "CmoResLiUi", 10000)
                        newResRow("CmoResLiTde") = TdeId
                        ' Passing True here, where the cell-change handler passes False, marks
                        ' this as a new row for that helper.
                        ALVARIAValues(newResRow, True)
                        dtResourceLibrary.Rows.Add(newResRow)
                        UpdateLibResources()
                    End If
                Next
                dtPriroLioResources.Columns.Remove(formPriroLioResources.dcSelected)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Lets the user pick a trade in the trade setup dialog and writes its TdeId into every
    ''' selected library row.
    ''' </summary>
    Private Sub btnUpdateTrade_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateTrade.ItemClick

        'Open Trade Setup as a replacement for a trade link box for selection
        Using formTrade As New frmTdeSetup
            With formTrade
                .Text = "Trade Setup"
                .Height = 800
                .formType = "Dialog"
                .ShowDialog()
            End With
            'Update selected resource with new trade Id
            Dim myGridview = dgvSelectResources
            ' Only OK changes rows. Any other result leaves the selection untouched.
            If formTrade.DialogResult = DialogResult.OK Then
                Dim tdeRow = formTrade.tlsTrades.GetFocusedDataRow
                Dim newTdeId As Integer = tdeRow("TdeId")
                Try
                    ' The selected handles are turned into DataRow references before any value
                    ' changes. Changing the trade can regroup or re-sort the view and move
                    ' handles, while the DataRow references stay valid.
                    Dim rowList = New ArrayList
                    ' Negative handles are group rows, which have no data row and are skipped.
                    For Each rowHandle As Integer In myGridview.GetSelectedRows()
                        If rowHandle >= 0 Then
                            rowList.Add(myGridview.GetDataRow(rowHandle))
                        End If
                    Next rowHandle
                    Try
                        ' BeginUpdate holds the redraw until all rows are changed. The Finally
                        ' makes sure EndUpdate always runs, even if a row assignment throws.
                        myGridview.BeginUpdate()
                        For i = 0 To rowList.Count - 1
                            Dim row = CType(rowList(i), DataRow)
                            row(colResLiTde.FieldName) = newTdeId
                        Next i
                    Finally
                        myGridview.EndUpdate()
                    End Try
                    'update resource library
                    UpdateLibResources()
                Catch ex As Exception
                    ' Any failure while collecting, changing or saving the rows ends here with the
                    ' full exception text.
                    XtraMessageBox.Show("Could Not update rows" & ex.ToString, "Trade Update")
                End Try
            Else
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Runs after every cell edit and passes the edited row to the same row helper the import uses.
    ''' </summary>
    Private Sub dgvSelectResources_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvSelectResources.CellValueChanged
        Dim myGridView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim myRow As DataRow
        Select Case e.Column.FieldName
            Case colResLiTde.FieldName
        End Select

        ' GetDataRow returns Nothing for handles that have no data row.
        myRow = myGridView.GetDataRow(e.RowHandle)
        'Update ALVARIA values to match last user modification
        ALVARIAValues(myRow, False)
    End Sub

    Private Sub btnResetLayout_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResetLayout.ItemClick

    End Sub

    ''' <summary>
    ''' Hands the grid to the shared find-and-replace routine.
    ''' </summary>
    Private Sub btnFindReplace_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFindReplace.ItemClick
        Dim myGridView As DevExpress.XtraGrid.Views.Grid.GridView = dgvSelectResources
        dgvFindReplace(myGridView)
    End Sub

    ''' <summary>
    ''' Switches the grid's selection style with the ribbon page, so check-box modes keep their
    ''' check boxes everywhere except on the Editing page.
    ''' </summary>
    Private Sub RibbonControl_SelectedPageChanged(sender As Object, e As EventArgs) Handles ribResource.SelectedPageChanged
        ' Cell selection on the Editing page lets the user select single cells instead of whole
        ' rows.
        If ribResource.SelectedPage.Text = "Editing" Then
            dgvSelectResources.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CellSelect
        ElseIf formType = "Select" OrElse formType = "ProjectUtilization" Then
            ' Puts the check boxes back when the mode depends on them for OkDialog.
            dgvSelectResources.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
        Else
            ' The other modes return to plain row selection.
            dgvSelectResources.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Adds the focused resource as an area item to a takeoff template folder, named after the
    ''' resource description, and sets its properties.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles btnAddtoPlanswift.ItemClick

        Dim dr = dgvSelectResources.GetFocusedDataRow()
        Dim ps As New PlanSwift9.PlanSwift
        Dim it As PlanSwift9.IItem
        ' The item is created under the root's template path, and its name is the focused row's
        ' CmoResLiDe.
        it = ps.NewItem(ps.Root.FullPath & "\Storages\Local\Templates\ALVARIA", "Area", CStr(dr("CmoResLiDe")))

        ' The row's CmoResLiId, not its numeric CmoResLiUi, is written as the resource code
        ' property.
        it.SetPropertyFormula("JetBid Resource Code", CStr(dr("CmoResLiId")))
        it.SetPropertyFormula("Zone", "Pay Item")

        'Expose JetBid Properties
        it.SetPropertyFormula("Color", "16776960")  ' teal
        it.SetPropertyFormula("JetBid UM", "SY")
        it.SetPropertyFormula("JetBid Qty", "[Takeoff]/9")
        Dim propObject As PropertyObject
        ' The item is looked up again by its full path, which is built from the same description
        ' as its name, to set the Qty formula and input units on the property object.
        propObject = ps.GetProperty(ps.Root.FullPath & "\Storages\Local\Templates\ALVARIA\" & dr("CmoResLiDe"), "Qty")
        propObject.Formula = "[Takeoff]/9"
        propObject.InputUnits = "SY"
    End Sub

    ''' <summary>
    ''' Writes the clipboard text into the focused row's link cell and commits it at once.
    ''' </summary>
    Private Sub btnPasteHyperlink_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPasteHyperlink.ItemClick
        Dim clip As String = My.Computer.Clipboard.GetText()
        dgvSelectResources.SetFocusedRowCellValue(colCmoResLiHypLink, clip)
        ' Committing the row raises RowUpdated, so the handler attached for the current mode saves
        ' the new link.
        dgvSelectResources.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Lists every cmoresma row that uses the focused resource in a separate read-only form.
    ''' </summary>
    Private Sub btnResourceUtilization_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResourceUtilization.ItemClick
        Dim myGridView = dgvSelectResources
        Dim rowHandle = myGridView.FocusedRowHandle

        ' Group and filter rows have no resource id, so they are turned away before the id is
        ' read.
        If myGridView.IsGroupRow(rowHandle) Then
            XtraMessageBox.Show("Please select a valid row And try again.", "Resource Utilization")
        ElseIf myGridView.IsFilterRow(rowHandle) Then
            XtraMessageBox.Show("Please select a valid row And try again.", "Resource Utilization")
        Else
            Dim ResLiUi = CType(myGridView.GetFocusedRowCellValue(colCmoResLiUi), Integer)
            'Get datatablefor resource
            Dim dt As New DataTable
            Dim ta As New MySqlDataAdapter
            ' For example, focused library id 37 loads every cmoresma row with CmoResLiId 37 into
            ' a new table used only by this view.
            Dim sql = "SELECT * FROM cmoresma WHERE CmoResLiId=" & ResLiUi
            LoadDataTable(dt, ta, sql, True)
            'Launch Resource Utilization View
            Dim formResourceUtilization = New frmResourceUtilization
            formResourceUtilization.grcResourceUtilization.DataSource = dt
            formResourceUtilization.ShowDialog()

        End If
    End Sub

    Private Sub btnCollapse_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCollapse.ItemClick
        dgvSelectResources.CollapseAllGroups()
    End Sub

    ''' <summary>
    ''' Hands off to ExcelUpdateResourceRates.
    ''' </summary>
    Private Sub btnUpdateRatesFromExcel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateRatesFromExcel.ItemClick
        ExcelUpdateResourceRates()
    End Sub

    ''' <summary>
    ''' Exports a two-column spreadsheet of descriptions and rates for rate updates, then puts the
    ''' system layout back.
    ''' </summary>
    Private Sub btnRateUpdateTemplate_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRateUpdateTemplate.ItemClick
        'open a gridview with resource library id then trade code and code
        'Clear Resource Library views
        Select Case formType
            ' The user's layout is saved before the columns are hidden, so the saved file does not
            ' pick up the export-only view.
            Case "Select"
                'Clear Filter from current datatable
                dgvSelectResources.ActiveFilter.Clear()
                'Save Layout
                grcSelectResources.MainView.SaveLayoutToXml(fileLayout)
            Case "Library"
                'Clear Filter from current datatable
                dgvSelectResources.ActiveFilter.Clear()
                'Save Layout
                grcSelectResources.MainView.SaveLayoutToXml(fileLayout)
            Case "Replace"
        End Select

        'Setup columns
        For Each col As GridColumn In dgvSelectResources.Columns
            ' Every column is hidden, so the export contains only the two columns shown again
            ' below.
            col.Visible = False
        Next

        'Description and rate columns
        colCmoResLiDe.Visible = True
        ' Only CmoResLiDe and CmoResLiBr are exported, in that order.
        colCmoResLiBr.Visible = True
        colCmoResLiDe.VisibleIndex = 0
        colCmoResLiBr.VisibleIndex = 2
        Try
            ' The file always has the same name in the Documents folder, so each export overwrites
            ' the previous one.
            Dim filePath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\PriroLio Resource Rate Update Template.xlsx"
            ' The export writes what the view currently shows, including any active filter, so
            ' only visible rows end up in the file.
            dgvSelectResources.ExportToXlsx(filePath)
            OpenExcelFile(filePath)
        Catch ex As Exception
            XtraMessageBox.Show("Could Not export file sucessfully, please try again.", "Create Update Rate Tempalate")
        End Try

        ' Brings the hidden columns back after the export.
        SystemGridLayout(dgvSelectResources, GridLayoutId)
    End Sub

    ''' <summary>
    ''' Rewrites each library code from its trade code and reloads the shared library.
    ''' </summary>
    Private Sub btnUpdateResourceCode_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateResourceCode.ItemClick
        ' For example, trade code 03 and CmoResLiId 100 set both CmoResLibCode and CmoResLiId to
        ' 03-100. CONCAT_WS skips NULL parts, and the inner join leaves rows whose trade no longer
        ' exists unchanged.
        Dim sql As String = "UPDATE cmoresli rl INNER JOIN trade t ON t.TdeId=rl.CmoResLiTde SET rl.CmoResLibCode = CONCAT_WS('-',t.TdeCode , rl.CmoResLiId),rl.CmoResLiId = CONCAT_WS('-',t.TdeCode , rl.CmoResLiId)"
        Using cnPriroLio As New MySqlConnection(csPrirolio)
            cnPriroLio.Open()
            Dim cmdFuel As New MySqlCommand(sql, cnPriroLio)
            cmdFuel.ExecuteNonQuery()
        End Using
        'Update dtResourceLibrary
        dtResourceLibrary.Clear()
        ' The update went straight to the database, so the shared table is emptied and filled
        ' again to show the new codes.
        FillDatatable(dtResourceLibrary, taResourceLibrary, False)
    End Sub

    ''' <summary>
    ''' Enforces edit rules by resource type when a cell editor is about to commit. Setting e.Valid
    ''' to False keeps the old value and the editor stays open.
    ''' </summary>
    Private Sub dgvSelectResources_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles dgvSelectResources.ValidatingEditor
        Dim myGridView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' The type is read from the focused row, so each rule applies to the row being edited.
        Dim myResType = myGridView.GetRowCellValue(myGridView.FocusedRowHandle, colCmoResLiTy)
        Select Case myResType
            Case 100
                'Labor Rules on units and rates
                Select Case myGridView.FocusedColumn.Name
                    Case colCmoResLiUm.Name
                        XtraMessageBox.Show("Labor and Equipment Resource Um can not be changed.", "Update Resource")
                        e.Valid = False
                End Select
            Case 200
                'Equipment Rules
                Select Case myGridView.FocusedColumn.Name
                    Case colCmoResLiBr.Name
                        XtraMessageBox.Show("Equipment Resouces must be edited with Equipment edit form.", "Update Rate")
                        ' A rate edit on an equipment row opens the equipment editor for that row
                        ' instead of accepting the typed value.
                        Dim EquipForm As New diaEditEquipment With {.equipmentId = CInt(myGridView.GetRowCellValue(myGridView.FocusedRowHandle, colCmoResLiUi)), .FormType = "Library"}
                        ' The data row is captured before the editor opens, so its rate can be
                        ' read once the editor is closed.
                        Dim Drow = CType(myGridView.GetDataRow(myGridView.FocusedRowHandle), DataRow)
                        EquipForm.ShowDialog()
                        If EquipForm.DialogResult = DialogResult.OK Then
                            ' The value the user typed is replaced by the rate the row holds after
                            ' the equipment editor, and that is what gets committed.
                            e.Value = Drow("CmoResLiBr")
                            'update Resource Library
                            UpdateLibResources()
                        Else
                            e.Valid = False
                        End If
                    Case colCmoResLiUm.Name
                        XtraMessageBox.Show("Labor and Equipment Resource Um can not be changed.", "Update Resource")
                        e.Valid = False
                End Select
            ' For type 210 only the unit is locked, and the rate can still be edited.
            Case 210
                Select Case myGridView.FocusedColumn.Name
                    Case colCmoResLiUm.Name
                        XtraMessageBox.Show("Labor and Equipment Resource Um can not be changed.", "Update Resource")
                        e.Valid = False
                        ' This also throws away every other edit still pending on the focused row,
                        ' not just the unit.
                        myGridView.CancelUpdateCurrentRow()
                End Select
        End Select
    End Sub

    Private Sub dgvSelectResources_ShowingEditor(sender As Object, e As CancelEventArgs) Handles dgvSelectResources.ShowingEditor
    End Sub

    Private Sub btnOkDialog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnOkDialog.ItemClick
        OkDialog()
    End Sub

    Private Sub btnCancelDialog_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCancelDialog.ItemClick
        CancelDialog()
    End Sub

    Private Sub btnCancel_Click_1(sender As Object, e As EventArgs) Handles btnCancel.Click

    End Sub

    ''' <summary>
    ''' Commits a pending cell edit before cancelling, so edits already typed still reach the table
    ''' and its save handlers.
    ''' </summary>
    Private Sub CancelDialog()
        Dim myGridView As DevExpress.XtraGrid.Views.Grid.GridView = dgvSelectResources
        If myGridView.PostEditor() Then myGridView.UpdateCurrentRow()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

        ' The form is disposed right after closing, so callers must not read its fields or
        ' controls on this path.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the fuel rate setup modally and disposes it on return.
    ''' </summary>
    Private Sub btnUpdateFuelRates_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUpdateFuelRates.ItemClick
        Using formSetupFuelRates = New diaCostDBFuel
            formSetupFuelRates.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Stores the library id of the focused data row in _selectedId.
    ''' </summary>
    Private Sub dgvSelectResources_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles dgvSelectResources.FocusedRowChanged
        Dim view = CType(sender, GridView)
        ' Negative handles are group, filter or new-item rows. They leave the last stored id in
        ' place.
        If view.FocusedRowHandle < 0 Then Return
        Dim value = view.GetFocusedRowCellValue(colCmoResLiUi.FieldName)
        ' A row with no id also keeps the previous value.
        If value Is Nothing OrElse value Is DBNull.Value Then Return
        _selectedId = Convert.ToInt32(value)
    End Sub

    ''' <summary>
    ''' Rebuilds _selectedIds from scratch on every selection change, so it always matches the
    ''' current selection.
    ''' </summary>
    Private Sub dgvSelectResources_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles dgvSelectResources.SelectionChanged
        Dim gv = CType(sender, GridView)
        _selectedIds.Clear()
        For Each rowHandle In gv.GetSelectedRows()
            ' Group rows and rows without an id are left out, so the list can hold fewer ids than
            ' there are selected rows.
            If rowHandle < 0 Then Continue For
            Dim value = gv.GetRowCellValue(rowHandle, colCmoResLiUi.FieldName)
            If value Is Nothing OrElse value Is DBNull.Value Then Continue For
            _selectedIds.Add(Convert.ToInt32(value))
        Next
    End Sub
End Class
