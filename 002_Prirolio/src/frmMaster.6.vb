' Ribbon command handlers for the main form, mostly acting on the shared ActiveGridView and
' ActiveGridControl fields. Some apply an option to the focused view only; others apply it to
' every view of its grid control, and several reassign those fields as a side effect. Most buttons
' that open a tool use the item caption as a key: CheckForForm is asked first, and a new form or
' user control goes to OpenForm or OpenAdminUserControl only when it returns False. Document
' activation and ribbon merge events keep the cost model, the takeoff panel and the selected
' ribbon page in step with the active document. The SharePoint button collects inputs, locates a
' PowerShell script and starts it in a separate process.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Net.Http
Imports System.Text.Json
Imports System.Text.Json.Serialization
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports CaltaBex

Partial Public Class frmMaster
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Turns on row multi-selection for the whole grid control, not just the focused view, so
    ''' master and detail views of the same grid all accept multi-row selection.
    ''' </summary>
    Private Sub btnMultiSelectOn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMultiSelectOn.ItemClick
        If IsNothing(ActiveGridView) Then
            Exit Sub
        End If

        ' Overwrites the shared ActiveGridControl with the control that owns the focused view;
        ' other handlers in this form read that field later.
        ActiveGridControl = ActiveGridView.GridControl
        For Each GridView As GridView In ActiveGridControl.Views
            GridView.OptionsSelection.MultiSelect = True
            GridView.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect

        Next GridView

    End Sub

    ''' <summary>
    ''' Only clears MultiSelect; MultiSelectMode keeps whatever value it had, so turning the option
    ''' on again restores row selection.
    ''' </summary>
    Private Sub btnMultiSelectOff_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMultiSelectOff.ItemClick
        If IsNothing(ActiveGridView) Then
            Exit Sub
        End If

        ActiveGridControl = ActiveGridView.GridControl
        For Each GridView As GridView In ActiveGridControl.Views
            GridView.OptionsSelection.MultiSelect = False

        Next GridView
    End Sub

    ''' <summary>
    ''' Shows grouped columns in every view of the active grid control. No handler here sets the
    ''' option back to False.
    ''' </summary>
    Private Sub btnShowGroupByColumns_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnShowGroupByColumns.ItemClick
        If IsNothing(ActiveGridView) Then
            Exit Sub
        End If

        ActiveGridControl = ActiveGridView.GridControl

        For Each GridView As GridView In ActiveGridControl.Views
            GridView.OptionsView.ShowGroupedColumns = True
        Next GridView

    End Sub

    ''' <summary>
    ''' Runs each time a child ribbon is merged into this form's ribbon.
    ''' </summary>
    Private Sub RibbonControl1_Merge(sender As Object, e As DevExpress.XtraBars.Ribbon.RibbonMergeEventArgs) Handles RibbonControl1.Merge
        Dim Parent As DevExpress.XtraBars.Ribbon.RibbonControl = TryCast(sender, DevExpress.XtraBars.Ribbon.RibbonControl)

        ' Check if the merged child is not Nothing and set its AutoUpdateMergedRibbons to True
        Dim ChildRibbonControl = e.MergedChild
        ' AutoUpdateMergedRibbons makes later changes to the child ribbon show up in the merged
        ' parent without another merge.
        If Not IsNothing(ChildRibbonControl) Then
            ChildRibbonControl.AutoUpdateMergedRibbons = DevExpress.Utils.DefaultBoolean.True
        End If

        ' Check if the parent is not Nothing and rpgHome is also not Nothing before setting the SelectedPage
        If Not IsNothing(Parent) AndAlso Not IsNothing(rpgHome) Then
            ' Selects rpgHome after every merge, so activating a document that merges its own
            ' ribbon still lands the user on the home page.
            Parent.SelectedPage = rpgHome
        End If

        Exit Sub
    End Sub

    Private Sub btnHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        WebsiteLink("https://support.vendor.example/")
    End Sub

    Private Sub btnSupportTicket_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSupportTicket.ItemClick
        WebsiteLink("https://support.vendor.example/")
    End Sub

    Private Sub btnSoftCostLibrary_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSoftCostLibrary.ItemClick
        Dim objForm As Object
        Dim key As String

        ' The caption is both the lookup key for an open instance and the key handed to OpenForm,
        ' so two items with the same caption would share one form slot.
        key = e.Item.Caption

        ' A True result means a form for this caption already exists, so no second instance is
        ' created.
        If CheckForForm(key) = True Then
            Exit Sub
        End If

        objForm = New frmProjectSoftCostLibrary

        OpenForm(objForm, e.Item.Caption)
    End Sub

    Private Sub btnMap_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMap.ItemClick
        Exit Sub
    End Sub

    Private Sub btnPlanswift_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPlanswift.ItemClick
        Dim objForm As Object
        Dim key As String

        key = e.Item.Caption

        If CheckForForm(key) = True Then
            Exit Sub
        End If

        objForm = New frmPlanswift

        OpenForm(objForm, e.Item.Caption)
    End Sub

    Private Sub btnContacts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnContacts.ItemClick
        OpenContacts()
    End Sub


    Private Sub btnCostItemHistory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCostItemHistory.ItemClick
        LoadCostItemHistory()
    End Sub

    Private Sub documentManager_DocumentActivate(sender As Object, e As DevExpress.XtraBars.Docking2010.Views.DocumentEventArgs) Handles documentManager.DocumentActivate
        Dim baseDocument As DevExpress.XtraBars.Docking2010.Views.BaseDocument

        baseDocument = e.Document

        If baseDocument Is Nothing Then
            Exit Sub
        Else

            ' The choice depends on the name of the hosted control. frmPrjUser clears the cost
            ' model but keeps the takeoff panel, and frmPrjCmo changes nothing.
            Select Case baseDocument.Control.Name
                Case Is = "frmPrjUser"
                    Me.ActiveClsCostModel = Nothing

                Case Is = "frmPrjCmo"

                Case Is = "frmProjectHome"
                    Dim homeForm As frmProjectHome = baseDocument.Control
                    ' The project home form re-merges the ribbon for whichever tab page is
                    ' selected, so the ribbon matches that tab again after the document returns to
                    ' focus.
                    homeForm.MergeRibbons(homeForm.TabPane1.SelectedPage)

                Case Else
                    Me.ActiveClsCostModel = Nothing

                    ' Any other document clears the cost model and hides the takeoff panel if one
                    ' was ever created; the Nothing check guards against a panel that was never
                    ' built.
                    If Me.PayItemTakeoffPanel Is Nothing Then
                        Exit Sub
                    Else
                        Me.PayItemTakeoffPanel.Hide()
                    End If
            End Select
        End If
    End Sub

    Private Sub btnLogout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLogout.ItemClick
        ' The form is closed first and Logout runs after the close request returns.
        Me.Close()
        Logout()
    End Sub

    Private Sub btnKeepFocusedRowOnSort_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFocusedRowOnSort.ItemClick
        If IsNothing(ActiveGridView) Then
            Exit Sub
        End If

        ' Toggles the option on the focused view only, unlike the multi-select buttons, which
        ' touch every view of the grid control.
        If ActiveGridView.OptionsBehavior.KeepFocusedRowOnUpdate = True Then
            ActiveGridView.OptionsBehavior.KeepFocusedRowOnUpdate = False
        Else : ActiveGridView.OptionsBehavior.KeepFocusedRowOnUpdate = True
        End If
    End Sub

    Private Sub btnZoomView_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZoomView.ItemClick
        If IsNothing(ActiveGridView) Then
            Exit Sub
        End If

        ' Flips AutoZoomDetail, which decides whether expanding a detail view zooms it to fill the
        ' grid.
        If ActiveGridView.OptionsDetail.AutoZoomDetail = True Then
            ActiveGridView.OptionsDetail.AutoZoomDetail = False
        Else
            ActiveGridView.OptionsDetail.AutoZoomDetail = True
        End If
    End Sub

    Private Sub btnSaveLayoutLocal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveLayoutLocal.ItemClick
        If ActiveGridView IsNot Nothing Then
            Dim saveFileDialog As New XtraSaveFileDialog
            saveFileDialog.InitialDirectory = defDirectoryNavigable
            saveFileDialog.Filter = "XML Files (*.xml)|*.xml"
            saveFileDialog.Title = $"Save Grid Layout {ActiveGridView.ViewCaption}"
            ' The suggested file name is built from the view caption; a view captioned Projects
            ' gives Projects_Layout.xml.
            saveFileDialog.FileName = $"{ActiveGridView.ViewCaption}_Layout.xml"

            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                ' Save the layout to XML file
                ActiveGridView.SaveLayoutToXml(saveFileDialog.FileName)
            End If
        Else
            XtraMessageBox.Show("No active view to save.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub btnPrirolioExceptions_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrirolioExceptions.ItemClick
        Dim key As String

        key = e.Item.Caption

        If CheckForForm(key) = True Then
            Exit Sub
        End If

        ' The string passed to xucExceptions is the only difference between this control and the
        ' one built by btnLocalExceptions_ItemClick.
        Dim exceptionsControl As New xucExceptions("Prirolio")
        With exceptionsControl
            ' The Enter-key handler is attached before the control is opened, so it is active as
            ' soon as the control is shown.
            AddHandler .dgvExceptions.KeyDown, AddressOf devSingleRowEnterKey
        End With
        OpenAdminUserControl(exceptionsControl, e.Item)

    End Sub

    Private Sub btnLocalExceptions_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLocalExceptions.ItemClick
        Dim key As String

        key = e.Item.Caption

        If CheckForForm(key) = True Then
            Exit Sub
        End If

        Dim exceptionsControl As New xucExceptions("Local")
        With exceptionsControl
            AddHandler .dgvExceptions.KeyDown, AddressOf devSingleRowEnterKey
        End With
        OpenAdminUserControl(exceptionsControl, e.Item)
    End Sub

    Private Sub btnClockout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClockout.ItemClick
        ClockOut()
    End Sub

    Private Sub btnClockIn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClockIn.ItemClick
        ' Clock-in works from the focused row of the projects grid on tabPrjUser, not from
        ' ActiveGridView.
        Dim dgvProjects As GridView = tabPrjUser.dgvProjects
        Dim PrjMaId As Integer

        ' ValidateGridRow must accept the focused row before its id is read; otherwise clock-in
        ' stops here without calling ClockIn.
        If ValidateGridRow(dgvProjects, "Clock In", True) = False Then
            Exit Sub
        Else
            PrjMaId = dgvProjects.GetFocusedRowCellValue(tabPrjUser.colPrjMaId.FieldName)
        End If

        ClockIn(PrjMaId, 0)

        ' CheckTimeClock runs after ClockIn returns, so it sees the state ClockIn left behind.
        CheckTimeClock()
    End Sub

    Private Sub btnCustomReportTemplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub btnHome_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHome.ItemClick
        ' Only the side effect of CheckForForm is used here; its Boolean result is ignored.
        CheckForForm("Home")
    End Sub

    Private Sub frmMaster_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Keys count toward the hidden sequence only while both Ctrl and Shift are held; releasing
        ' either starts the match over.
        If Not (e.Control AndAlso e.Shift) Then
            sequenceIndex = 0 ' Reset if keys are not pressed or not in order
            Return
        End If

        ' Each key must equal the next expected entry in targetSequence, and any mismatch resets
        ' the index to zero. With a three-key sequence, the third matching key raises the index to
        ' 3 (the length), which reveals the admin ribbon page and resets the index for the next
        ' attempt.
        If e.KeyCode = targetSequence(sequenceIndex) Then
            sequenceIndex += 1
            If sequenceIndex = targetSequence.Length Then
                rpgPrirolioAdmin.Visible = True
                sequenceIndex = 0
            End If
        Else
            sequenceIndex = 0
        End If
    End Sub

    Private Sub btnViewLogs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewLogs.ItemClick
        Dim objForm As Object

        ' No CheckForForm call comes first, so every click builds a new frmViewLogs.
        objForm = New frmViewLogs

        OpenForm(objForm, e.Item.Caption)
    End Sub

    Private Sub btnOpenPdf_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOpenPdf.ItemClick
        Dim objForm As Object

        objForm = New frmPdfToolSuite

        OpenForm(objForm, e.Item.Caption)
    End Sub

    Private Sub RibbonControl1_Click(sender As Object, e As EventArgs) Handles RibbonControl1.Click

    End Sub

    Private Sub btnSharePointUpload_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSharePointUpload.ItemClick
        Try
            ' The script must be found before any prompt is shown; without it the handler stops
            ' after a warning.
            Dim scriptPath As String = FindSharePointUploadScriptPath()
            If String.IsNullOrWhiteSpace(scriptPath) OrElse Not File.Exists(scriptPath) Then
                XtraMessageBox.Show("Unable to locate scripts/Copy-FolderToSharePoint.ps1.", "SharePoint Upload", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' An empty site URL or library name cancels the upload. The target folder may be left
            ' blank, and then no -TargetFolder argument is passed.
            Dim siteUrl As String = XtraInputBox.Show("SharePoint Site URL", "SharePoint Upload", "")
            If String.IsNullOrWhiteSpace(siteUrl) Then
                Exit Sub
            End If

            Dim libraryName As String = XtraInputBox.Show("Document Library Name", "SharePoint Upload", "Documents")
            If String.IsNullOrWhiteSpace(libraryName) Then
                Exit Sub
            End If

            Dim targetFolder As String = XtraInputBox.Show("Target Folder (optional)", "SharePoint Upload", "")

            Dim sourceFolder As String = SelectFolderPath()
            If String.IsNullOrWhiteSpace(sourceFolder) Then
                Exit Sub
            End If

            ' With UseShellExecute set to False, "pwsh" is resolved as an executable on the PATH.
            ' Running from the script's folder lets the script reach files next to it through
            ' relative paths.
            Dim startInfo As New ProcessStartInfo() With {
                .FileName = "pwsh",
                .WorkingDirectory = Path.GetDirectoryName(scriptPath),
                .UseShellExecute = False
            }

            ' Each value is passed as a separate, quoted argument, so a site URL or folder path
            ' that contains spaces needs no quoting.
            Dim argumentList As New List(Of String)
            argumentList.Add("-NoProfile")
            argumentList.Add("-ExecutionPolicy")
            argumentList.Add("Bypass")
            argumentList.Add("-File")
            argumentList.Add(scriptPath)
            argumentList.Add("-SiteUrl")
            argumentList.Add(siteUrl)
            argumentList.Add("-LocalFolderPath")
            argumentList.Add(sourceFolder)
            argumentList.Add("-DocumentLibrary")
            argumentList.Add(libraryName)

            If Not String.IsNullOrWhiteSpace(targetFolder) Then
                argumentList.Add("-TargetFolder")
                argumentList.Add(targetFolder)
            End If

            ' Each argument is wrapped in double quotes, and any inner double quote becomes \". A
            ' folder C:\My Docs is therefore passed as "C:\My Docs".
            startInfo.Arguments = String.Join(" ", argumentList.Select(Function(a) """" & a.Replace("""", "\""") & """"))
            ' The process is started but not waited on, so the next message reports only that the
            ' upload started, not that it finished. A failure to start, such as pwsh not being
            ' found, is caught below.
            Process.Start(startInfo)
            XtraMessageBox.Show("SharePoint upload started in PowerShell.", "SharePoint Upload", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "SharePoint Upload", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Searches upward from the application base folder. At each level it checks for
    ''' scripts\Copy-FolderToSharePoint.ps1, and it stops at the drive root when GetParent returns
    ''' Nothing.
    ''' </summary>
    Private Shared Function FindSharePointUploadScriptPath() As String
        Dim currentDirectory As String = AppDomain.CurrentDomain.BaseDirectory
        While Not String.IsNullOrWhiteSpace(currentDirectory)
            Dim scriptPath As String = Path.Combine(currentDirectory, "scripts", "Copy-FolderToSharePoint.ps1")
            If File.Exists(scriptPath) Then
                Return scriptPath
            End If

            Dim parent As DirectoryInfo = Directory.GetParent(currentDirectory)
            If parent Is Nothing Then
                Exit While
            End If
            currentDirectory = parent.FullName
        End While

        ' An empty string means the script was not found at any level; the caller treats this the
        ' same as a missing file.
        Return String.Empty
    End Function

    ''' <summary>
    ''' Returns an empty string when the dialog is cancelled, and the upload handler treats that as
    ''' a cancel. The Using block disposes the dialog either way.
    ''' </summary>
    Private Shared Function SelectFolderPath() As String
        Using dialog As New FolderBrowserDialog()
            dialog.Description = "Select the local folder to upload to SharePoint"
            dialog.ShowNewFolderButton = False
            If dialog.ShowDialog() = DialogResult.OK Then
                Return dialog.SelectedPath
            End If
        End Using

        Return String.Empty
    End Function

    Private Sub btnLoadLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLoadLayout.ItemClick
        If ActiveGridControl IsNot Nothing Then
            ' The layout is loaded into the grid's main view. ActiveGridView is reassigned to it,
            ' even if a detail view had focus before.
            ActiveGridView = ActiveGridControl.MainView
            Dim openFileDialog As New XtraOpenFileDialog
            openFileDialog.InitialDirectory = defDirectoryNavigable
            openFileDialog.Filter = "XML Files (*.xml)|*.xml"
            openFileDialog.Title = $"Load Grid Layout {ActiveGridView.ViewCaption}"

            If openFileDialog.ShowDialog() = DialogResult.OK Then
                ' Restore the layout from XML file
                ActiveGridView.RestoreLayoutFromXml(openFileDialog.FileName)
            End If
        Else
            XtraMessageBox.Show("No active view to save.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub


    ''' <summary>
    ''' Recomputes the scale factor from the form's current DPI once resizing or moving ends. For
    ''' example, 144 DPI gives 144 / 96 = 1.5.
    ''' </summary>
    Private Sub frmMaster_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        ' This event is raised only after the user finishes resizing
        Dim currentScreen As Screen = Screen.FromRectangle(Me.Bounds)
        ' Re-check if the form was moved to a new monitor or resized
        _lastMonitorScale = Me.DeviceDpi / 96.0F
    End Sub

    Private Sub CheckForDpiChange()
        Dim newScale As Single = Me.DeviceDpi / 96.0F
        ' The 0.001 tolerance keeps rounding noise in the Single division from counting as a DPI
        ' change.
        If Math.Abs(newScale - _lastMonitorScale) > 0.001 Then
            ' Detected a DPI change
            Dim oldScale As Double = _lastMonitorScale
            _lastMonitorScale = newScale
        End If
    End Sub

    Private Async Sub btnTestConnection_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTestConnection.ItemClick
        Try
            ' Each setting falls back to the literal beside it only when its key is absent,
            ' because If(a, b) tests for Nothing, not for an empty string.
            Dim settings = Configuration.ConfigurationManager.AppSettings
            Dim api As New PrirolioApiClient(If(settings("VendorApiBaseUrl"), "https://data.vendor.example/"))

            ' The steps run in order: health check, then login, then the current-user call. An
            ' exception at any step skips the remaining ones and shows its message in the Catch
            ' block.
            Dim health = Await api.GetHealthAsync()
            MessageBox.Show($"Health: {health}")

            Await api.LoginAsync(If(settings("VendorApiTenant"), "YOUR_TENANT_ID"), If(settings("VendorApiUser"), "YOUR_USER_NAME"), If(settings("VendorApiPassword"), "YOUR_PASSWORD"))

            Dim me1 = Await api.GetMeAsync()
            MessageBox.Show($"Me: {me1}")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
