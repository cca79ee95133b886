' Ribbon click handlers for the main form. They open tool windows, admin user controls and entity
' lists, and run commands against whichever grid is currently active. Most window handlers take
' the clicked item's caption and pass it to bidcrm.CheckForForm. When that returns True nothing
' happens; otherwise a new form is built, configured and handed to bidcrm.OpenForm or to the
' document manager under that same caption, so the caption decides whether a window is treated as
' already open. The grid commands all read the shared Global.Prirolio.ActiveGridView and return
' early when it is Nothing. Some of them change every view in that grid's control, and some change
' only the active view.
Imports DevExpress.Utils
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraScheduler
Imports MySqlConnector
Imports System.Threading
Imports System.Windows.Forms

Partial Public Class frmMaster
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Passes the item's Tag and caption to OpenEntityItems with an empty third argument, so the
    ''' button's Tag decides which entity list appears.
    ''' </summary>
    Private Sub btnPrjStages_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrjStages.ItemClick
        bidcrm.OpenEntityItems(e.Item.Tag, e.Item.Caption, "")
    End Sub

    ''' <summary>
    ''' Admin controls go through OpenAdminUserControl with the whole bar item instead of a caption
    ''' check, so any duplicate handling belongs to that helper.
    ''' </summary>
    Private Sub btnEntities_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEntities.ItemClick
        Dim uc As New xucEntitySetup
        bidcrm.OpenAdminUserControl(uc, e.Item)
    End Sub

    ''' <summary>
    ''' Empty True branch: when CheckForForm reports the caption, the click does nothing and no
    ''' second window is built.
    ''' </summary>
    Private Sub btnResources_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnResources.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New diaSelectResources
            bidcrm.OpenForm(dd, e.Item.Caption)
        End If
    End Sub

    ''' <summary>
    ''' Same dialog as the Resources button, but formType is set to "Global" before opening; the two
    ''' windows differ only in that property and their captions.
    ''' </summary>
    Private Sub btnJetBidResources_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnJetBidResources.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New diaSelectResources
            dd.formType = "Global"
            bidcrm.OpenForm(dd, e.Item.Caption)
        End If
    End Sub

    Private Sub btnCostItems_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCostItems.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New frmWorkTasks
            bidcrm.OpenForm(dd, e.Item.Caption)
        End If
    End Sub
    ''' <summary>
    ''' Same as btnCostItemTrades_ItemClick_1 except that pnlBottom stays visible, because this
    ''' version does not touch it.
    ''' </summary>
    Private Sub btnCostItemTrades_ItemClick(sender As Object, e As ItemClickEventArgs)
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New frmTdeSetup
            bidcrm.OpenForm(dd, e.Item.Caption)
        End If
    End Sub

    ''' <summary>
    ''' Handles btnWorkTaskGroups and opens frmWorkTaskGroup, despite the PayItems method name.
    ''' </summary>
    Private Sub btnPayItems_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnWorkTaskGroups.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New frmWorkTaskGroup
            bidcrm.OpenForm(dd, e.Item.Caption)
        End If
    End Sub
    Private Sub btnUm_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUm.ItemClick
        Dim uc As New xucUmLibrary
        bidcrm.OpenAdminUserControl(uc, e.Item)
    End Sub
    ''' <summary>
    ''' Opens the pay item library with dorneniaPayItems set to True before OpenForm, so the form
    ''' starts in that mode.
    ''' </summary>
    Private Sub btnJetBidPayItems_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnJetBidPayItems.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New frmCmoPayLib
            dd.dorneniaPayItems = True
            bidcrm.OpenForm(dd, e.Item.Caption)
        End If
    End Sub
    Private Sub btnDashboards_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDashboards.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New frmDashBoardList
            bidcrm.OpenForm(dd, e.Item.Caption)
        End If
    End Sub

    Private Sub btnReports_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnReports.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim rm As New frmReportMaster
            bidcrm.OpenForm(rm, e.Item.Caption)
        End If
    End Sub

    ''' <summary>
    ''' PanelControl1 is hidden before the form is opened, so the phase definition dialog appears
    ''' without that panel when launched from the ribbon.
    ''' </summary>
    Private Sub btnPhases_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPhases.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New diaPhaseDef
            With dd
                .PanelControl1.Visible = False
            End With
            bidcrm.OpenForm(dd, e.Item.Caption)
        End If
    End Sub
    ''' <summary>
    ''' One handler serves five status and category buttons. Each button's Tag selects the entity
    ''' list, so adding another such button only needs a Tag and a Handles entry.
    ''' </summary>
    Private Sub btnEntityItem_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrjContactCategories.ItemClick, btnRfiStatus.ItemClick, btnTaskStatus.ItemClick, btnTaskTypes.ItemClick, btnPrjSubmittalStatus.ItemClick
        bidcrm.OpenEntityItems(e.Item.Tag, e.Item.Caption, "")
    End Sub

    ''' <summary>
    ''' Unlike most windows, this one is not passed to OpenForm. It is shown and then added straight
    ''' to mainForm's document manager view as a tab.
    ''' </summary>
    Private Sub btnRFI_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRFI.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim uc As New xucRFI
            uc.formType = "Operations"
            ' Text and Tag both hold the caption, which is the same string CheckForForm receives
            ' on the next click.
            With uc
                .Text = fm
                .Tag = fm
                .Show()
            End With
            Dim bd As BaseDocument = mainForm.documentManager.View.AddDocument(uc)
        End If
    End Sub

    ''' <summary>
    ''' The wait form covers construction and Show, so it stays up while the quote history loads.
    ''' This form is parented to Me, while the task window below uses mainForm.
    ''' </summary>
    Private Sub btnRfq_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRfqRes.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            bidcrm.StartWaitForm("Loading Resource Quote History...", "Loading...")
            Dim fm1 As New frmQuoteHistoryResource
            With fm1
                .MdiParent = Me
                .Text = fm
                .Tag = fm
                .Show()
            End With
            bidcrm.StopWaitForm()
        End If
    End Sub
    ''' <summary>
    ''' Delegates to LoadOperationsTasks so the task window can also be opened with a tab title
    ''' other than a button caption.
    ''' </summary>
    Private Sub btnTasks_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTasks.ItemClick
        Dim fm As String = e.Item.Caption
        LoadOperationsTasks(fm)
    End Sub
    ''' <summary>
    ''' The tab title is used both for the CheckForForm guard and as the window's Text and Tag, so
    ''' callers must pass the same title each time to avoid duplicate windows.
    ''' </summary>
    Private Sub LoadOperationsTasks(tabText As String)
        Dim returned = bidcrm.CheckForForm(tabText)
        If returned = True Then
        Else
            bidcrm.StartWaitForm("Loading Tasks", "Loading...")
            Dim fm As New frmTasks
            ' Configures an operations-wide task list. frmType is "Operations", projectId is "%"
            ' instead of one project, and btnMoveTask is hidden. All of this is set before Show so
            ' the form loads with these values.
            With fm
                .MdiParent = mainForm
                .frmType = "Operations"
                .Text = tabText
                .Tag = tabText
                .projectId = "%"
                .btnMoveTask.Visibility = BarItemVisibility.Never
                .Show()
            End With
            bidcrm.StopWaitForm()
        End If
    End Sub

    ''' <summary>
    ''' Opens the time sheet form in Admin mode with StatusId set to the string "20". Text is set
    ''' here as well as being passed to OpenForm.
    ''' </summary>
    Private Sub btnTimeSheetApproval_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTimeSheetAdmin.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim uc As New frmTimeSheet
            uc.FormType = "Admin"
            uc.StatusId = "20"
            uc.Text = fm
            bidcrm.OpenForm(uc, fm)
        End If
    End Sub

    ''' <summary>
    ''' The exceptions control is built with the argument "ALVARIA", and devSingleRowEnterKey is
    ''' attached to its grid's KeyDown before it is handed to OpenAdminUserControl. Each new
    ''' instance gets its own handler.
    ''' </summary>
    Private Sub btnExceptions_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExceptions.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim uc As New xucExceptions("ALVARIA")
            With uc
                AddHandler .dgvExceptions.KeyDown, AddressOf devSingleRowEnterKey
            End With
            bidcrm.OpenAdminUserControl(uc, e.Item)
        End If
    End Sub
    ''' <summary>
    ''' The RFQ quote window is configured as formType "Operations" with RfqType "Pay-Cost". It is
    ''' shown and then docked through the document manager instead of OpenForm.
    ''' </summary>
    Private Sub btnRfqCostItems_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRfqCostItems.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New frmRfqQuotes
            With dd
                .Text = fm
                .Tag = fm
                .formType = "Operations"
                .RfqType = "Pay-Cost"
                .Show()
            End With
            Dim bd As BaseDocument = mainForm.documentManager.View.AddDocument(dd)
        End If
    End Sub

    ''' <summary>
    ''' Project roles and the status button below reuse the entity-list pattern, with the item's Tag
    ''' choosing the list.
    ''' </summary>
    Private Sub btnPrjRoles_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrjRoles.ItemClick
        bidcrm.OpenEntityItems(e.Item.Tag, e.Item.Caption, "")
    End Sub

    Private Sub btnBlustakeStatus_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnBlustakeStatus.ItemClick
        bidcrm.OpenEntityItems(e.Item.Tag, e.Item.Caption, "")
    End Sub

    Private Sub btnForms_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnForms.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim uf As New frmForms
            bidcrm.OpenForm(uf, fm)
        End If
    End Sub

    Private Sub btnTesting_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTesting.ItemClick
    End Sub
    ''' <summary>
    ''' Employee, asset tree, work order status, document and SQL update windows all follow the same
    ''' caption-guarded OpenForm pattern, differing only in the form class.
    ''' </summary>
    Private Sub btnEmployees_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEmployees.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim fmEmp As New frmEmployees
            bidcrm.OpenForm(fmEmp, fm)
        End If
    End Sub
    Private Sub btnAssets_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAssets.ItemClick
    End Sub
    Private Sub btnAssetTree_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAssetTree.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim fmAsset As New frmAssetTree
            bidcrm.OpenForm(fmAsset, fm)
        End If
    End Sub

    Private Sub btnWorkOrderStatus_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnWorkOrderStatus.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim woStat As New frmWorkOrderStatus
            bidcrm.OpenForm(woStat, e.Item.Caption)
        End If
    End Sub

    Private Sub btnDocuments_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDocuments.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim doc As New frmDocuments
            bidcrm.OpenForm(doc, e.Item.Caption)
        End If
    End Sub

    Private Sub btnSqlUpdates_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSqlUpdates.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim doc As New frmSqlUpdates
            bidcrm.OpenForm(doc, e.Item.Caption)
        End If
    End Sub
    ''' <summary>
    ''' The company settings form is built with the argument "PriroLio" before being opened under
    ''' the item's caption.
    ''' </summary>
    Private Sub btnClientSettings_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnClientSettings.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim cs As New frmCompanySettings("PriroLio")
            bidcrm.OpenForm(cs, e.Item.Caption)
        End If
    End Sub
    Private Sub btnWeeklyScheduling_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnWeeklyScheduling.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim ws As New frmScheduling
            bidcrm.OpenForm(ws, e.Item.Caption)
        End If
    End Sub

    ''' <summary>
    ''' This is the variant actually wired to btnCostItemTrades. It hides pnlBottom before opening
    ''' the trade setup form.
    ''' </summary>
    Private Sub btnCostItemTrades_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles btnCostItemTrades.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New frmTdeSetup
            dd.pnlBottom.Visible = False
            bidcrm.OpenForm(dd, e.Item.Caption)
        End If
    End Sub

    Private Sub btnScopes_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnScopes.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim sc As New frmScopes
            bidcrm.OpenForm(sc, e.Item.Caption)
        End If
    End Sub

    Private Sub btnScopeGroups_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnScopeGroups.ItemClick
        bidcrm.OpenEntityItems(e.Item.Tag, e.Item.Caption, "")
    End Sub

    Private Sub btnDataConnections_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDataConnections.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim cs As New frmDataConnections
            bidcrm.OpenForm(cs, e.Item.Caption)
        End If
    End Sub
    ''' <summary>
    ''' Checks a MySQL connection with Ping and reports the outcome only on the console. On a failed
    ''' ping or any exception it closes the connection and does not rethrow, so the caller gets no
    ''' result and must inspect the connection state itself.
    ''' </summary>
    Sub PingMySql(ByVal myConnection As MySqlConnection)
        Try
            If myConnection.Ping() Then
                Console.WriteLine("Successfully executed")
            Else
                myConnection.Close()
                Console.WriteLine("Unable to ping the server")
            End If
        Catch
            myConnection.Close()
            Console.WriteLine("Error during query")
        End Try
    End Sub
    Private Sub btnPayItemHistory_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPayItemHistory.ItemClick
        OpenPayItemHistory()
    End Sub

    Private Sub btnCostAccLib_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCostAccLib.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim cs As New frmCostAccLibrary
            bidcrm.OpenForm(cs, e.Item.Caption)
        End If
    End Sub

    ''' <summary>
    ''' Opens the column chooser for the active grid. Any exception, including ActiveGridView being
    ''' Nothing, is turned into a message asking the user to close the form and retry.
    ''' </summary>
    Private Sub btnColumnChooser_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnColumnChooser.ItemClick
        Try
            ActiveGridView.ShowCustomization()
        Catch ex As Exception
            XtraMessageBox.Show("Could not load column chooser, close form and try again.", "Column Chooser")
        End Try
    End Sub
    ''' <summary>
    ''' When the main form loses focus, an open column chooser of the active grid is hidden. The
    ''' CustomizationForm check means HideCustomization runs only when that window exists.
    ''' </summary>
    Private Sub frmMaster_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        If IsNothing(Global.Prirolio.ActiveGridView.CustomizationForm) Then Exit Sub
        Global.Prirolio.ActiveGridView.HideCustomization()
    End Sub

    ''' <summary>
    ''' Same hiding step on tab activation by mouse, so the previous grid's column chooser does not
    ''' stay over the newly selected tab.
    ''' </summary>
    Private Sub tabbedView_TabMouseActivating(sender As Object, e As DocumentCancelEventArgs) Handles tabbedView.TabMouseActivating
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        If IsNothing(Global.Prirolio.ActiveGridView.CustomizationForm) Then Exit Sub
        Global.Prirolio.ActiveGridView.HideCustomization()
    End Sub

    ''' <summary>
    ''' Group panel, sorting, best fit and find panel commands act only on ActiveGridView itself,
    ''' not on its detail views.
    ''' </summary>
    Private Sub btnShowGroupPanel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnShowGroupPanel.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        Global.Prirolio.ActiveGridView.OptionsView.ShowGroupPanel = True
    End Sub
    Private Sub btnHideGroupPanel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnHideGroupPanel.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        Global.Prirolio.ActiveGridView.OptionsView.ShowGroupPanel = False
    End Sub
    Private Sub btnClearSorting_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnClearSorting.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        Global.Prirolio.ActiveGridView.ClearSorting()
    End Sub
    Private Sub btnBestFit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnBestFit.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        Global.Prirolio.ActiveGridView.BestFitColumns()
    End Sub
    Private Sub btnShowFindPanel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnShowFindPanel.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        Global.Prirolio.ActiveGridView.ShowFindPanel()
    End Sub
    Private Sub btnHideFindPanel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnHideFindPanel.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        Global.Prirolio.ActiveGridView.HideFindPanel()
    End Sub
    ''' <summary>
    ''' PrintDetails is set to True before preview so detail rows are printed along with master
    ''' rows. The setting stays on the view after the preview closes.
    ''' </summary>
    Private Sub btnPrintGrid_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintGrid.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        ActiveGridView.OptionsPrint.PrintDetails = True
        ActiveGridView.ShowRibbonPrintPreview()
    End Sub

    ''' <summary>
    ''' Permissions are reloaded before the drop-down data. StopWaitForm is then called even though
    ''' this handler starts no wait form itself.
    ''' </summary>
    Private Sub btnRefreshSystemData_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefreshSystemData.ItemClick
        SetModulePermissions()
        DropDowns.SetupDropDowns()
        bidcrm.StopWaitForm()
    End Sub

    ''' <summary>
    ''' Asks for a data connection before opening the Sage assembly form. frmDataConnections is
    ''' shown modally with pgrDialog visible. Only on OK is the ConnectionString cell of its focused
    ''' row read and wrapped in a SqlClient.SqlConnection, which is assigned to dcSage unopened. On
    ''' cancel the form built here is never opened.
    ''' </summary>
    Private Sub btnSageAssemblies_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSageAssemblies.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim fs As New frmSageDbAssy
            ' Using disposes the dialog once the connection string has been read, so nothing may
            ' reference the dialog after this block.
            Using dialog = New frmDataConnections
                dialog.pgrDialog.Visible = True
                dialog.ShowDialog()

                If dialog.DialogResult = DialogResult.OK Then
                    Dim oledbConnString As String = CStr(dialog.dgvDataConn.GetFocusedRowCellValue(dialog.dgvDataConn.Columns("ConnectionString")))
                    Dim nc As New SqlClient.SqlConnection(oledbConnString)
                    fs.dcSage = nc
                    bidcrm.OpenForm(fs, e.Item.Caption)
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Opens the product help site through WebsiteLink.
    ''' </summary>
    Private Sub btnPriroLioManuals_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPriroLioManuals.ItemClick
        WebsiteLink("https://help.vendor.example/kb/index.php")
    End Sub

    Private Sub btnMasterFormat_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMasterFormat.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim fmast As New frmMasterFormat
            bidcrm.OpenForm(fmast, e.Item.Caption)
        End If
    End Sub

    ''' <summary>
    ''' Same connection-picking flow as the Sage assemblies button, but for frmSageDbItems. The
    ''' chosen row's ConnectionString becomes its dcSage.
    ''' </summary>
    Private Sub btnSageItems_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSageItems.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim fs As New frmSageDbItems
            Using dialog = New frmDataConnections
                dialog.pgrDialog.Visible = True
                dialog.ShowDialog()

                If dialog.DialogResult = DialogResult.OK Then
                    Dim oledbConnString As String = CStr(dialog.dgvDataConn.GetFocusedRowCellValue(dialog.dgvDataConn.Columns("ConnectionString")))
                    Dim nc As New SqlClient.SqlConnection(oledbConnString)
                    fs.dcSage = nc
                    bidcrm.OpenForm(fs, e.Item.Caption)
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Also stores the active view's GridControl in the shared ActiveGridControl. It then turns on
    ''' header auto height for every view in that control, so detail views change as well as the
    ''' active one.
    ''' </summary>
    Private Sub btnWrapHeaders_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnWrapHeaders.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        ActiveGridControl = ActiveGridView.GridControl
        Dim view As GridView
        For Each view In ActiveGridControl.Views
            view.OptionsView.ColumnHeaderAutoHeight = DefaultBoolean.True
        Next

    End Sub
    ''' <summary>
    ''' Mirror of the wrap command. It sets ColumnHeaderAutoHeight to False on every view of the
    ''' active grid control.
    ''' </summary>
    Private Sub btnDontWrapHeaders_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDontWrapHeaders.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        ActiveGridControl = ActiveGridView.GridControl
        Dim view As GridView
        For Each view In ActiveGridControl.Views
            view.OptionsView.ColumnHeaderAutoHeight = DefaultBoolean.False
        Next
    End Sub

    ''' <summary>
    ''' Lets the user close a wait form by hand through bidcrm.StopWaitForm.
    ''' </summary>
    Private Sub btnStopWaitForm_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnStopWaitForm.ItemClick
        bidcrm.StopWaitForm()
    End Sub

    Private Sub btnFuelLibrary_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnFuelLibrary.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim cs As New frmFuelLibrary
            bidcrm.OpenForm(cs, e.Item.Caption)
        End If
    End Sub

    ''' <summary>
    ''' Shows grouped columns in every view of the active grid control, and updates
    ''' ActiveGridControl on the way.
    ''' </summary>
    Private Sub btnShowGroupColumns_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnShowGroupColumns.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        ActiveGridControl = ActiveGridView.GridControl
        Dim view As GridView
        For Each view In ActiveGridControl.Views
            view.OptionsView.ShowGroupedColumns = True
        Next
    End Sub
    ''' <summary>
    ''' Unlike the show command, this changes only ActiveGridView. It aligns group summaries into
    ''' the group row and hides grouped columns, so detail views keep their setting.
    ''' </summary>
    Private Sub btnHideGroupColumns_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnHideGroupColumns.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        ActiveGridControl = ActiveGridView.GridControl
        Dim view As GridView
        view = ActiveGridView
        view.OptionsBehavior.AlignGroupSummaryInGroupRow = DefaultBoolean.True
        view.OptionsView.ShowGroupedColumns = False
    End Sub

    ''' <summary>
    ''' The expenses window is shown and docked through the document manager, with Text and Tag set
    ''' to the caption for the CheckForForm guard.
    ''' </summary>
    Private Sub btnExpenses_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExpenses.ItemClick
        Dim fm As String = e.Item.Caption
        Dim returned = bidcrm.CheckForForm(fm)
        If returned = True Then
        Else
            Dim dd As New frmAccPayExpenses
            With dd
                .Text = fm
                .Tag = fm
                .Show()
            End With
            Dim bd As BaseDocument = mainForm.documentManager.View.AddDocument(dd)
        End If
    End Sub

    ''' <summary>
    ''' Turns on multi-select in cell mode for every view in the active grid control. Both
    ''' properties are set together, because MultiSelectMode has an effect only when MultiSelect is
    ''' True.
    ''' </summary>
    Private Sub btnMultiCellSelect_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMultiCellSelect.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        ActiveGridControl = ActiveGridView.GridControl
        Dim view As GridView
        For Each view In ActiveGridControl.Views
            view.OptionsSelection.MultiSelect = True
            view.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CellSelect
        Next
    End Sub
    ''' <summary>
    ''' Same as the cell mode command but selects whole rows. Choosing either mode replaces the
    ''' other on all views of the control.
    ''' </summary>
    Private Sub btnMultiSelectRow_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMultiSelectRow.ItemClick
        If IsNothing(Global.Prirolio.ActiveGridView) Then Exit Sub
        ActiveGridControl = ActiveGridView.GridControl
        Dim view As GridView
        For Each view In ActiveGridControl.Views
            view.OptionsSelection.MultiSelect = True
            view.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
        Next
    End Sub
End Class
