' Loads report definitions stored as layout XML in the rptmaster table, turns them into ribbon
' buttons and optional home-screen tiles, and opens them in viewers, dashboards, Excel exports or
' HTML email bodies. SetupReporting has to run first so dtReportMaster and its lookups are filled,
' and SetupReportDataSource has to fill connParReports before any layout runs, because
' database-bound layouts are repointed at that shared object. SetupCustomReports stores a
' type/module/id dictionary in each button or tile Tag, and the two click handlers route on that
' dictionary to RunReportById, RunCustomReportProject, RunCustomDashboardProject or the dashboard
' loader. Fixed project reports build typed report classes, attach a header subreport from
' GetPrirolioHeaderReport, and then preview the result or export it to PDF.
Imports System.Windows
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports System.Data
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports DevExpress.DataAccess
Imports DevExpress.DataAccess.ConnectionParameters
Imports System.IO
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraReports
Imports DevExpress.XtraPdfViewer
Imports MySqlConnector
Imports DevExpress.XtraGrid
Imports CaltaBex.modPrirolio
Imports System.Net.Mail
Imports DevExpress.DashboardCommon
Imports DevExpress.Utils.Svg
Imports DevExpress.Dashboard

Module modReports
    ''' <summary>
    ''' Shared connection parameters that RunReport, RunReportById, PrjHdrReport and
    ''' GetPrirolioHeaderReport hand to report data sources. They stay empty until
    ''' SetupReportDataSource copies the current instance, server, port and credentials into them.
    ''' </summary>
    Public connParReports As New MySqlConnectionParameters
    Public parReportId As MySqlParameter
    Public dt_rptdist As New DataTable
    Public ta_rptdist As New MySqlDataAdapter
    ''' <summary>
    ''' In-memory catalogue of report definitions. SetupReporting uses its column count as the
    ''' "already loaded" test, and SetupCustomReports reads Module, rptDescription and rptId from
    ''' it. The select leaves out rptFile, so every run fetches the layout again by id.
    ''' </summary>
    Public dtReportMaster As New DataTable
    Public taReportMaster As New MySqlDataAdapter
    Public sqlReportMaster As String = "SELECT   rptId,
                                          rptDescription,
                                          rptNotes,
                                          rptDataSourceType,
                                          AlvariaCrBy,
                                          AlvariaCrByDa,
                                          AlvariaMoBy,
                                          AlvariaMoByDa,
                                          Module
                                        FROM rptmaster"
    Public rilReport As New RepositoryItemGridLookUpEdit
    ''' <summary>
    ''' Lookup editors and their tables for data source type and module. SetupEntity fills them in
    ''' SetupReporting.
    ''' </summary>
    Public rilRptDataSourceType As New RepositoryItemGridLookUpEdit
    Public dtRptDataSourceType As New DataTable
    Public taRptDataSourceType As New MySqlDataAdapter
    Public rilRptModule As New RepositoryItemGridLookUpEdit
    Public dtRptModule As New DataTable
    Public taRptModule As New MySqlDataAdapter

    ''' <summary>
    ''' Receives the rptmaster row chosen through parReportId. Unlike the master list it selects
    ''' every column, rptFile included.
    ''' </summary>
    Public dtReportCurrent As New DataTable
    Public taReportCurrent As New MySqlDataAdapter
    Private sqlReportCurrent As String = "SELECT * FROM rptmaster WHERE rptId=@rptId"


    ''' <summary>
    ''' Project id that both click handlers pass to project-scoped reports and dashboards. It is
    ''' read when the click happens, not when the button is built, so it must hold the current
    ''' project before a "Projects" item is clicked.
    ''' </summary>
    Public RptProjectId As Integer


    ''' <summary>
    ''' Adds one large button to the "pgrReports" group of the "Home" page for each report row and
    ''' each dashboard row whose Module equals moduleId. The page and group must exist under those
    ''' names. Rows with a null Module are skipped. Home tiles are checked for an existing entry by
    ''' name, but buttons are added on every call. dtReportMaster and dtDashboard must already be
    ''' loaded.
    ''' </summary>
    Public Sub SetupCustomReports(Rib As DevExpress.XtraBars.Ribbon.RibbonControl, moduleId As String)

        Dim ph As DevExpress.XtraBars.Ribbon.RibbonPage = Rib.Pages("Home")
        Dim rg As DevExpress.XtraBars.Ribbon.RibbonPageGroup = ph.Groups("pgrReports")
        For Each objReport In dtReportMaster.Rows
            If IsDBNull(objReport("Module")) Then
                Continue For
            End If
            ' Only an exact match of the row's Module text with moduleId, such as "Home" or
            ' "Projects", produces a button.
            If objReport("Module") = moduleId Then
                Dim itmTitle As String = objReport("rptDescription")
                Dim item As BarButtonItem = Rib.Items.CreateButton(itmTitle)
                Dim rptId As Integer = objReport("rptId")

                ' Both click handlers read exactly these three keys, so a renamed key here must be
                ' renamed there as well. The button and the home tile below share this same
                ' dictionary instance.
                Dim definfo As New Dictionary(Of String, Object) From {{"TypeId", "Report"}, {"ModuleId", moduleId}, {"RptId", rptId}}

                With item
                    .Id = Rib.Manager.GetNewItemId()
                    .Name = rptId  ' Store the id in the item's Name
                    .RibbonStyle = RibbonItemStyles.SmallWithText
                    .Tag = definfo
                    ' Report buttons get the preview icon and dashboard buttons get the gauge
                    ' icon. The later Large assignment overrides SmallWithText.
                    .ImageOptions.SvgImage = My.Resources.preview
                    .RibbonStyle = RibbonItemStyles.Large
                End With

                AddHandler item.ItemClick, AddressOf ReportItemClick

                rg.ItemLinks.Add(item)
                item.RibbonStyle = RibbonItemStyles.Large

                ' Tiles are made only when the user setting equals "1" and the module is "Home".
                ' Tiles are never created for other modules.
                If GetUserSetting("Prirolio Home") = "1" Then
                    If moduleId = "Home" Then
                        ' For id 12 this gives "Report_12", while dashboards use "Dashboard_12". A
                        ' report and a dashboard that share an id therefore still get separate
                        ' tiles.
                        Dim itemName As String = "Report_" & rptId
                        Dim home_tile As TileItem = Nothing
                        ' Scans every tile group for the name so that repeated setup calls do not
                        ' add a second tile. The inner Exit For leaves only the item loop, so the
                        ' outer check is needed to stop the group loop as well.
                        For Each group As TileGroup In UserHome.tileReports.Groups
                            For Each tile As TileItem In group.Items
                                If tile.Name = itemName Then
                                    home_tile = tile
                                    Exit For
                                End If
                            Next
                            If home_tile IsNot Nothing Then Exit For
                        Next
                        If home_tile Is Nothing Then
                            ' Create a tile for the item
                            Dim homeTileItemReport As New TileItem
                            homeTileItemReport.Name = itemName
                            homeTileItemReport.ItemSize = TileItemSize.Wide

                            ' Assign the same tag to preserve the hardwired info
                            homeTileItemReport.Tag = definfo  ' Copy the tag object from the original item

                            ' Other customizations
                            homeTileItemReport.Elements.Clear()
                            Dim element As New TileItemElement()
                            element.Text = itmTitle
                            homeTileItemReport.Elements.Add(element)

                            ' New report tiles go into tgrReportItems, while dashboard tiles go
                            ' into tgrDashboardItems.
                            UserHome.tgrReportItems.Items.Add(homeTileItemReport)

                            ' Add a click handler to the new tile item
                            AddHandler homeTileItemReport.ItemClick, AddressOf ReportTileClick

                        End If
                    End If
                End If

            End If
        Next

        ' Runs the same button-and-tile steps for dashboard rows, reading DashboardDesc and
        ' DashboardId. TypeId "Dashboard" makes the shared click handlers open a dashboard instead
        ' of a report.
        For Each objDash In dtDashboard.Rows
            If IsDBNull(objDash("Module")) Then
                Continue For
            End If
            If objDash("Module") = moduleId Then
                Dim itmTitle As String = objDash("DashboardDesc")
                Dim rptId As Integer = objDash("DashboardId")
                Dim definfo As New Dictionary(Of String, Object) From {{"TypeId", "Dashboard"}, {"ModuleId", moduleId}, {"RptId", rptId}}
                Dim item As BarButtonItem = Rib.Items.CreateButton(itmTitle)
                With item
                    .Id = Rib.Manager.GetNewItemId()
                    .Name = rptId  ' Store the id in the item's Name
                    .RibbonStyle = RibbonItemStyles.SmallWithText
                    .Tag = definfo
                    .ImageOptions.SvgImage = My.Resources.gaugestylehalfcircular1
                    .RibbonStyle = RibbonItemStyles.Large
                End With
                AddHandler item.ItemClick, AddressOf ReportItemClick

                rg.ItemLinks.Add(item)
                If GetUserSetting("Prirolio Home") = "1" Then
                    If moduleId = "Home" Then
                        Dim itemName As String = "Dashboard_" & rptId
                        Dim home_tile As TileItem = Nothing
                        For Each group As TileGroup In UserHome.tileReports.Groups
                            For Each tile As TileItem In group.Items
                                If tile.Name = itemName Then
                                    home_tile = tile
                                    Exit For
                                End If
                            Next
                            If home_tile IsNot Nothing Then Exit For
                        Next
                        If home_tile Is Nothing Then
                            ' Create a tile for the item
                            Dim homeTileItemReport As New TileItem
                            homeTileItemReport.Name = itemName
                            homeTileItemReport.ItemSize = TileItemSize.Wide

                            ' Assign the same tag to preserve the hardwired info
                            homeTileItemReport.Tag = definfo  ' Copy the tag object from the original item

                            ' Other customizations
                            homeTileItemReport.Elements.Clear()
                            Dim element As New TileItemElement()
                            element.Text = itmTitle
                            homeTileItemReport.Elements.Add(element)

                            UserHome.tgrDashboardItems.Items.Add(homeTileItemReport)

                            ' Add a click handler to the new tile item
                            AddHandler homeTileItemReport.ItemClick, AddressOf ReportTileClick

                        End If
                    End If
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' Routes a ribbon click on the Tag dictionary. Report+Projects goes to RunCustomReportProject
    ''' with RptProjectId, and Report+Home goes to RunReportById. Dashboard+Projects goes to
    ''' RunCustomDashboardProject, and Dashboard+Home looks up the row and loads it. Any other
    ''' module id does nothing, and an item whose Tag is not such a dictionary is ignored.
    ''' </summary>
    Public Sub ReportItemClick(sender As Object, e As ItemClickEventArgs)
        ' Safely retrieve the dictionary from the Tag property
        Dim definfo As Dictionary(Of String, Object) = TryCast(e.Item.Tag, Dictionary(Of String, Object))

        If definfo IsNot Nothing Then
            ' TryCast turns a non-string TypeId into Nothing, so neither branch below matches.
            ' ModuleId and RptId are read by key, so a dictionary without those keys raises
            ' KeyNotFoundException.
            Dim TypeId As String = TryCast(definfo("TypeId"), String)
            Dim moduleId As String = definfo("ModuleId")
            Dim rptId As Integer = definfo("RptId")

            ' Process based on the Tag information

            If TypeId = "Report" Then
                If moduleId = "Projects" Then
                    RunCustomReportProject(rptId, RptProjectId)
                ElseIf moduleId = "Home" Then
                    RunReportById(rptId)
                End If

            ElseIf TypeId = "Dashboard" Then
                If moduleId = "Projects" Then
                    RunCustomDashboardProject(rptId, RptProjectId)
                ElseIf moduleId = "Home" Then
                    ' Rows.Find looks up the id by dtDashboard's primary key and returns Nothing
                    ' when no row matches. In that case nothing opens.
                    Dim DashboardRow As DataRow = dtDashboard.Rows.Find(rptId)
                    If DashboardRow IsNot Nothing Then
                        LoadDashboardFromDatabase(DashboardRow)
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Tile counterpart of ReportItemClick with the same routing. Tiles and buttons carry the same
    ''' dictionary, so the two handlers must be changed together.
    ''' </summary>
    Public Sub ReportTileClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
        ' Safely retrieve the dictionary from the Tag property
        Dim definfo As Dictionary(Of String, Object) = TryCast(e.Item.Tag, Dictionary(Of String, Object))

        If definfo IsNot Nothing Then
            Dim TypeId As String = TryCast(definfo("TypeId"), String)
            Dim moduleId As String = definfo("ModuleId")
            Dim rptId As Integer = definfo("RptId")

            ' Process based on the Tag information

            If TypeId = "Report" Then
                If moduleId = "Projects" Then
                    RunCustomReportProject(rptId, RptProjectId)
                ElseIf moduleId = "Home" Then
                    RunReportById(rptId)
                End If

            ElseIf TypeId = "Dashboard" Then
                If moduleId = "Projects" Then
                    RunCustomDashboardProject(rptId, RptProjectId)
                ElseIf moduleId = "Home" Then
                    Dim DashboardRow As DataRow = dtDashboard.Rows.Find(rptId)
                    If DashboardRow IsNot Nothing Then
                        LoadDashboardFromDatabase(DashboardRow)
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Passes the id, a new Dashboard and a flag to LoadDashboard, and continues only if the flag
    ''' is True afterwards. The dashboard's "Project" parameter is set to the project and hidden.
    ''' The result is hosted as a document in the main form's DocumentManager, activated, and
    ''' recorded in activeDocument. For project 1042 and "Labor Hours" the title is "1042 Labor
    ''' Hours".
    ''' </summary>
    Public Sub RunCustomDashboardProject(Id As Integer, Project As Integer)
        Dim rpt As New DevExpress.XtraReports.UI.XtraReport

        Dim Dash As New DevExpress.DashboardCommon.Dashboard
        Dim LoadDash As Boolean = False
        LoadDashboard(Id, Dash, LoadDash)
        If LoadDash = True Then
            Dim DashboardRow As DataRow = dtDashboard.Rows.Find(Id)
            ' The dashboard definition must contain a parameter named "Project". Hiding it keeps
            ' the project fixed to the one passed in.
            Dash.Parameters.Item("Project").Value = Project
            Dash.Parameters.Item("Project").Visible = False
            Dim docView As Docking2010.Views.BaseDocument
            Dim newItem As New frmDashboard(DashboardRow("DashboardDataSource"))
            Dim Title As String = Project & " " & DashboardRow("DashboardDesc")
            With newItem
                .PrirolioDashboard = Dash
                .Text = Title
                .Tag = Title
                ' A form can be added as a DocumentManager document only when it is not a
                ' top-level window.
                .TopLevel = False
                .Show()
            End With
            docView = mainForm.DocumentManager.View.AddDocument(newItem)
            mainForm.documentManager.View.ActivateDocument(newItem)
            activeDocument = newItem
            StopWaitForm()
        End If
    End Sub
    ''' <summary>
    ''' Fetches the full rptmaster row, layout bytes included, by id. RunReport then prepares it
    ''' with Preview False and InsertHeaderReport True, so the header subreport is added and no
    ''' dialog opens. The hidden Project parameter is set, and the report is shown in a frmRptViewer
    ''' docked in the main document manager. Project 1042 with description "Cost Summary" is titled
    ''' "1042 Cost Summary".
    ''' </summary>
    Public Sub RunCustomReportProject(ReportId As Integer, Project As Integer)
        StartWaitForm("Loading Report", "Loading...")
        Dim newReportDa As New MySqlDataAdapter
        Dim newReportDt As New DataTable
        With newReportDt
            Using cn As New MySqlConnection(csPrirolio)
                cn.Open()
                newReportDa = New MySqlDataAdapter("Select * FROM rptmaster WHERE rptId=@rptId", cn)
                newReportDa.SelectCommand.Parameters.AddWithValue("@rptId", ReportId)
                newReportDa.Fill(newReportDt)
            End Using
        End With

        Dim newReportRow As DataRow
        ' The row is assigned only when the fill returned data. With no rows it stays Nothing, and
        ' the "No report was found" message appears instead.
        If newReportDt.Rows.Count > 0 Then newReportRow = newReportDt.Rows(0)
        If newReportRow IsNot Nothing Then
            Dim Title As String = Project & " " & newReportRow("rptDescription")
            Try
                Dim newReport As New XtraReport
                ' The report object passed here is loaded in place. Its layout, header band and
                ' data source changes are all made on this same instance.
                RunReport(newReportRow, newReport, False, True)
                If newReport IsNot Nothing Then
                    Dim newRptForm As New frmRptViewer
                    newRptForm.dvwReport.DocumentSource = newReport
                    ' The stored layout must define a parameter named "Project". It is set to the
                    ' project id and hidden, so the viewer's parameter panel cannot change it.
                    newReport.Parameters("Project").Value = Project
                    newReport.Parameters("Project").Visible = False
                    newRptForm.Text = Title
                    newReport.Name = Title
                    mainForm.documentManager.View.AddDocument(newRptForm, Title)
                    newRptForm.Show()
                Else
                    StopWaitForm()
                    XtraMessageBox.Show("Could Not open report", Title)
                End If
            Catch ex As Exception
                StopWaitForm()
                XtraMessageBox.Show("Could Not open report", Title)
            End Try
        Else
            StopWaitForm()
            XtraMessageBox.Show("No report was found.", "Custom Reporting")
        End If
    End Sub
    ''' <summary>
    ''' Checks that the grid can print before showing its preview. If printing is not available, it
    ''' shows a message and returns instead.
    ''' </summary>
    Public Sub ShowGridPreview(grid As GridControl)
        If Not grid.IsPrintingAvailable Then
            MessageBox.Show("The 'DevExpress.XtraPrinting' library is not found", "Error")
            Return
        End If

        grid.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Loads the layout XML from the row's rptFile bytes into newReport, which is used late-bound.
    ''' It optionally adds the header subreport, repoints a type 1 data source, and optionally shows
    ''' a modal ribbon preview. Any exception becomes the "Could not load Report" message, and the
    ''' wait form is stopped on every path. The row must include rptFile, which dtReportMaster rows
    ''' do not.
    ''' </summary>
    Public Sub RunReport(drRpt As DataRow, ByRef newReport As Object, Optional Preview As Boolean = True, Optional InsertHeaderReport As Boolean = False)
        Try
            ' A null rptFile makes this conversion throw. The Catch below then reports that no
            ' layout has been saved.
            Dim rptFile() As Byte = CType(drRpt("rptFile"), Byte())
            Dim stream As New MemoryStream(rptFile)
            stream.Position = 0
            newReport.LoadLayoutFromXml(stream)

            If InsertHeaderReport = True Then
                ' The header subreport goes into the ReportHeader band. A layout without one is
                ' given a new band first.
                Dim rptHeader As ReportHeaderBand = newReport.Bands(BandKind.ReportHeader)
                If rptHeader Is Nothing Then
                    rptHeader = New ReportHeaderBand()
                    newReport.Bands.Add(rptHeader)
                End If
                ' The subreport source comes from GetPrirolioHeaderReport. That function returns
                ' either the built-in header class or a stored layout chosen by instance setting.
                Dim headerSubreport As New XRSubreport()
                headerSubreport.ReportSource = CType(GetPrirolioHeaderReport, XtraReport)
                rptHeader.Controls.Add(headerSubreport)
            End If
            ' Type 1 layouts get their SqlDataSource repointed at connParReports, so they query
            ' the current company database whatever connection the designer saved. Type 2 and any
            ' other value leave the data source as loaded.
            Select Case drRpt("rptDataSourceType")
                Case 1
                    Dim dataSource As SqlDataSource = newReport.DataSource
                    If IsNothing(dataSource) Then
                    Else
                        dataSource.ConnectionParameters = connParReports
                    End If


                Case 2

            End Select

            If Preview = True Then
                StopWaitForm()
                ' The wait form is stopped before the modal preview opens so it does not sit over
                ' the dialog. The print tool is disposed once the dialog closes.
                Using printTool As ReportPrintTool = New ReportPrintTool(newReport, False)

                    printTool.ShowRibbonPreviewDialog()

                End Using
            End If
            StopWaitForm()
        Catch ex As Exception
            StopWaitForm()
            XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Load Report")
        End Try
    End Sub
    ''' <summary>
    ''' Loads a report by id and can do any mix of three independent actions. It can preview in a
    ''' non-modal frmRptViewer, export to an .xlsx file opened afterwards, or send the HTML
    ''' rendering by email. The defaults give preview only. Unlike the project path, no header
    ''' subreport is added here.
    ''' </summary>
    Public Sub RunReportById(ReportId As Integer, Optional Preview As Boolean = True, Optional EmailReport As Boolean = False, Optional Export As Boolean = False)
        StartWaitForm("Loading Report", "Loading...")
        Try
            Dim newReportDa As New MySqlDataAdapter
            Dim newReportDt As New DataTable
            With newReportDt
                Using cn As New MySqlConnection(csPrirolio)
                    cn.Open()
                    newReportDa = New MySqlDataAdapter("SELECT * FROM rptmaster WHERE rptId=@rptId", cn)
                    newReportDa.SelectCommand.Parameters.AddWithValue("@rptId", ReportId)
                    newReportDa.Fill(newReportDt)
                End Using
            End With

            Dim newReportRow As DataRow
            ' Rows(0) on an empty result throws. An unknown id therefore ends in the Catch, which
            ' logs it and shows the load message.
            newReportRow = newReportDt.Rows(0)
            If newReportRow IsNot Nothing Then
                Dim newReport As New XtraReport
                Dim rptFile() As Byte = CType(newReportRow("rptFile"), Byte())
                Dim stream As New MemoryStream(rptFile)
                stream.Position = 0
                newReport.LoadLayoutFromXml(stream)
                Dim Title As String = newReportRow("rptDescription")

                Select Case newReportRow("rptDataSourceType")
                    Case 1
                        Dim dataSource As SqlDataSource = newReport.DataSource
                        ' DisableCustomQueryValidation is a Shared setting. Once this runs, custom
                        ' SQL validation stays off for every SqlDataSource in the process. That
                        ' includes layouts opened later through RunReport and
                        ' GetPrirolioHeaderReport, which never set it themselves.
                        SqlDataSource.DisableCustomQueryValidation = True
                        If IsNothing(dataSource) Then
                        Else
                            dataSource.ConnectionParameters = connParReports
                        End If

                    Case 2

                End Select

                If Preview = True Then
                    StopWaitForm()
                    Dim newRptForm As New frmRptViewer
                    newRptForm.Text = Title
                    ' DisplayName carries the description into the viewer and into any export
                    ' below.
                    newReport.DisplayName = Title
                    newRptForm.dvwReport.DocumentSource = newReport
                    newRptForm.Show()
                End If
                If Export = True Then
                    Dim folderPath As String = defDirectory & "Exports\"
                    ' Check if the folder exists
                    If Not Directory.Exists(folderPath) Then
                        ' Create the folder if it doesn't exist
                        Directory.CreateDirectory(folderPath)
                    End If
                    ' The file name is Exports folder & Title & "_" & current time as
                    ' yyyyMMdd_HHmmss & ".xlsx", for example "Open Items_<time>.xlsx". Two exports
                    ' of the same report in the same second produce the same name. A title with
                    ' characters not allowed in file names makes the export throw into the Catch.
                    Dim exportPath As String = folderPath & Title & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".xlsx"
                    newReport.ExportToXlsx(exportPath)
                    modExcel.OpenExcelFile(exportPath)
                End If
                If EmailReport = True Then
                    ' Single-file mode with embedded images keeps the whole report in one HTML
                    ' string that can serve as an email body. TableLayout lays the content out
                    ' with table markup.
                    Dim ExportMode As New DevExpress.XtraPrinting.HtmlExportOptions

                    ' Set the desired export options
                    With ExportMode
                        .EmbedImagesInHTML = True
                        .ExportMode = DevExpress.XtraPrinting.HtmlExportMode.SingleFile
                        .TableLayout = True
                        ' ExportAsFile refers to the same options object, not a copy. The
                        ' hyperlink and image settings therefore land on ExportMode too.
                        Dim ExportAsFile As DevExpress.XtraPrinting.HtmlExportOptions = ExportMode
                        With ExportAsFile
                            .UseHRefHyperlinks = True
                            .EmbedImagesInHTML = True
                        End With
                        ' Export the report to HTML as a string
                        Dim result As String
                        ' Writing leaves the stream at its end, so it is rewound before reading.
                        ' Otherwise ReadToEnd would return an empty string.
                        Using ms As New MemoryStream
                            newReport.ExportToHtml(ms, ExportAsFile)
                            ms.Position = 0
                            Using reader As New StreamReader(ms)
                                result = reader.ReadToEnd()
                            End Using
                        End Using

                        Dim TextBody As String = result
                        ' The report title becomes the subject and the exported HTML becomes the
                        ' body.
                        SendOutlookEmail(Title, TextBody)
                        StopWaitForm()
                    End With
                End If
            End If
            StopWaitForm()
        Catch ex As Exception
            Logger.Mark("Error loading report", ex)
            StopWaitForm()
            XtraMessageBox.Show("Could not load Report, Make sure one has been saved to Database and try again.", "Load Report")
        End Try
    End Sub
    ''' <summary>
    ''' Writes the report to PDF as prjNum_DisplayName_yyyyMMdd_HHmmss.pdf; project 1042 with "Pay
    ''' Items" gives "1042_Pay Items_&lt;time&gt;.pdf". filepath is concatenated directly, so it
    ''' must end with a separator, which callers add. The preview defaults are set as well, so
    ''' saving from a later preview proposes the same folder and name. Export errors show a message
    ''' and are not rethrown.
    ''' </summary>
    Public Sub ExportReport(drPrj As DataRow, rpt As DevExpress.XtraReports.UI.XtraReport, filepath As String)
        Dim prjNum As Integer = drPrj("PrjMaId")
        Dim filename As String = rpt.DisplayName

        Dim exportFileName As String = ""
        exportFileName = prjNum & "_" & filename & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".pdf"

        rpt.ExportOptions.PrintPreview.DefaultFileName = exportFileName
        rpt.ExportOptions.PrintPreview.DefaultDirectory = filepath
        Try
            rpt.ExportToPdf(filepath & exportFileName)
        Catch ex As Exception
            XtraMessageBox.Show("Could Not export report To Project Directory, check settings And connections And Try again.", "Export Report", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the hours report from v_rptpayitems for one project and attaches the system and
    ''' project header subreports. CostItems and Resources expand their drill-down group headers.
    ''' With preview, the dialog is shown and the user is asked about export afterwards. Without
    ''' preview, the PDF goes straight to the project's defFolderCmo subfolder.
    ''' </summary>
    Public Sub RunPayItemResourceHoursReport(drPrj As DataRow, CostItems As Boolean, Resources As Boolean, Optional preview As Boolean = False)
        Dim prjNum As Integer = drPrj("PrjMaId")
        Dim payItemsReport As New rptPayItemHours
        Dim payItemsDS As New DataSet
        Dim payItemsDt As New DataTable
        Dim payItemsDA As New MySqlDataAdapter
        ' The project id is appended as digits, e.g. 1042 gives "... WHERE PrjMaId=1042".
        LoadDataSimple(payItemsDt, payItemsDA, "Select * FROM v_rptpayitems WHERE PrjMaId=" & prjNum, "rptpayitems")

        payItemsReport.DataSource = payItemsDt

        payItemsReport.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()

        payItemsReport.rptPrjHdr.ReportSource = PrjHdrReport(prjNum)

        If CostItems = True Then
            payItemsReport.ghdCostItems.DrillDownExpanded = True
        End If
        If Resources = True Then
            payItemsReport.ghdResHeaders.DrillDownExpanded = True
        End If

        If preview = True Then
            ' The preview dialog is modal, so the export question appears only after the preview
            ' is closed.
            payItemsReport.ShowRibbonPreviewDialog

            If XtraMessageBox.Show("Do you want To export report To Project Directory?", "Pay Item Resource Report", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Dim PrjDir As String = GetPrjDirectory(drPrj, False)
                ' Builds the project directory plus defFolderCmo plus a trailing "\", which is the
                ' form ExportReport expects.
                Dim rptDir As String = PrjDir & defFolderCmo & "\"

                ExportReport(drPrj, payItemsReport, rptDir)
            End If
        Else
            Dim PrjDir As String = GetPrjDirectory(drPrj, False)
            Dim rptDir As String = PrjDir & defFolderCmo & "\"

            ExportReport(drPrj, payItemsReport, rptDir)
        End If
    End Sub
    ''' <summary>
    ''' Uses the same pay item rows as the hours report but with the LMESO layout. It also sets the
    ''' report's prjNu parameter and adds a pricing subreport carrying its own prjNu. Without
    ''' preview, CheckDirectory decides the outcome: No shows a non-modal preview instead of writing
    ''' a PDF, and any other answer exports.
    ''' </summary>
    Public Sub RunPayItemResourcsReport(drPrj As DataRow, CostItems As Boolean, Resources As Boolean, Optional preview As Boolean = False)
        Dim prjNum As Integer = drPrj("PrjMaId")
        Dim payItemsReport As New rptPayItemLMESO
        Dim payItemsDS As New DataSet
        Dim payItemsDt As New DataTable
        Dim payItemsDA As New MySqlDataAdapter
        LoadDataSimple(payItemsDt, payItemsDA, "Select * FROM v_rptpayitems WHERE PrjMaId=" & prjNum, "rptpayitems")

        payItemsReport.DataSource = payItemsDt

        payItemsReport.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()

        payItemsReport.rptPrjHdr.ReportSource = PrjHdrReport(prjNum)

        payItemsReport.prjNu.Value = prjNum
        If CostItems = True Then
            payItemsReport.ghdCostItems.DrillDownExpanded = True
        End If
        If Resources = True Then
            payItemsReport.ghdResHeaders.DrillDownExpanded = True
        End If

        Dim rptPrjPricing As New rptPrjPricing
        rptPrjPricing.prjNu.Value = prjNum
        payItemsReport.srtPrjPricing.ReportSource = rptPrjPricing
        If preview = True Then
            payItemsReport.ShowRibbonPreviewDialog
        Else
            Dim PrjDir As String = GetPrjDirectory(drPrj, False)
            Dim rptDir As String = PrjDir & defFolderCmo & "\"

            ' CheckDirectory receives the target folder, the project folder and the project
            ' number. Only a No result avoids writing the PDF.
            If CheckDirectory(rptDir, PrjDir, prjNum) = DialogResult.No Then
                payItemsReport.ShowRibbonPreview()
                Exit Sub
            Else

                ExportReport(drPrj, payItemsReport, rptDir)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the project header report with its data source set to connParReports and Project set
    ''' to prjNu. The report is not rendered here; it fills when the parent report builds its
    ''' document.
    ''' </summary>
    Public Function PrjHdrReport(prjNu As Integer) As rptPrjHdr
        Dim hdrscopecont As New rptPrjHdr

        hdrscopecont.rptDataSource.ConnectionParameters = connParReports
        hdrscopecont.Project.Value = prjNu

        Return hdrscopecont
    End Function
    ''' <summary>
    ''' The first call, made while dtReportMaster has no columns, loads the master list and applies
    ''' the column defaults. It then prepares the current-report command, loads the two lookups, and
    ''' builds the report drop-down. Later calls only refill the existing table through its adapter.
    ''' Both paths reload dashboards at the end.
    ''' </summary>
    Public Sub SetupReporting()

        If dtReportMaster.Columns.Count = 0 Then
            LoadData(DS_CompanyData, dtReportMaster, taReportMaster, sqlReportMaster, "rptmaster", True)

            DefALVARIAValues(dtReportMaster)
            ' New rows default to data source type 1. A layout saved without an explicit choice is
            ' therefore repointed at connParReports when run.
            dtReportMaster.Columns("rptDataSourceType").DefaultValue = 1

            ' The lookups and the current-report table are loaded while this connection is open.
            ' cmd is tied to CN, which is disposed at End Using.
            Using CN As New MySqlConnection(csPrirolio)
                CN.Open()

                Dim cmd As MySqlCommand
                cmd = New MySqlCommand(sqlReportCurrent, CN)

                parReportId = New MySqlParameter("@rptId", MySqlDbType.Int32)
                cmd.Parameters.Add(parReportId)

                SetupEntity(27, dtRptDataSourceType, taRptDataSourceType, rilRptDataSourceType, "")

                SetupEntity(36, dtRptModule, taRptModule, rilRptModule, "")

                LoadDataTableCmd(taReportCurrent, cmd, dtReportCurrent, False)


            End Using
            SetupReportDropDown()
        Else
            ' Refills through the adapter created on the first call. Columns, lookups and the
            ' drop-down are not rebuilt.
            FillDatatable(dtReportMaster, taReportMaster, True)

        End If

        LoadDashboards()

    End Sub
    Public Sub UpdateReportMaster()
        UpdateDatatable(dtReportMaster, taReportMaster, "")
    End Sub

    ''' <summary>
    ''' Copies the current instance, port, server and credentials into the shared connParReports. It
    ''' must run before any type 1 layout or header report is opened, and again whenever these
    ''' values change. The report methods assign this object rather than building their own
    ''' parameters.
    ''' </summary>
    Public Sub SetupReportDataSource()
        connParReports.DatabaseName = curInstance
        connParReports.PortNumber = curInstancePort
        connParReports.ServerName = curCompanyServer
        connParReports.UserName = CompanyDbUser
        connParReports.Password = CompanyDbUserPw
    End Sub
    ''' <summary>
    ''' Builds an empty report with a SqlDataSource that has its own fresh connection parameters,
    ''' separate from connParReports. On failure it shows the error and returns Nothing, which both
    ''' callers check.
    ''' </summary>
    Public Function CreateReportWithDataSource(ByVal reportName As String, Optional ByVal dataSourceName As String = "sqlDataSource") As DevExpress.XtraReports.UI.XtraReport
        Try
            ' Create a new report
            Dim report As New DevExpress.XtraReports.UI.XtraReport()
            report.Name = reportName
            report.DisplayName = reportName

            ' Create a SqlDataSource
            Dim sqlDataSource As New DevExpress.DataAccess.Sql.SqlDataSource()
            sqlDataSource.Name = dataSourceName

            ' Create MySQL connection parameters
            Dim mysqlConnection As New DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters()

            mysqlConnection.DatabaseName = curInstance
            mysqlConnection.PortNumber = curInstancePort
            mysqlConnection.ServerName = curCompanyServer
            mysqlConnection.UserName = CompanyDbUser
            mysqlConnection.Password = CompanyDbUserPw

            ' Assign connection to the SqlDataSource
            sqlDataSource.ConnectionParameters = mysqlConnection

            ' Add the data source to the report's storage
            report.ComponentStorage.Add(sqlDataSource)

            ' Set the report's data source
            report.DataSource = sqlDataSource

            Return report
        Catch ex As Exception
            XtraMessageBox.Show("Error creating report: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Starts from CreateReportWithDataSource and replaces any queries with one custom SQL query
    ''' named queryName. It fills that query immediately, so a bad statement or an unreachable
    ''' server fails here and returns Nothing after a message. DataMember is set to the query name
    ''' because the data source could hold several queries.
    ''' </summary>
    Public Function CreateReportWithQuery(ByVal reportName As String, ByVal sqlQuery As String, Optional ByVal queryName As String = "Query") As DevExpress.XtraReports.UI.XtraReport
        Try
            ' Create the base report with datasource
            Dim report As DevExpress.XtraReports.UI.XtraReport = CreateReportWithDataSource(reportName)
            If report Is Nothing Then
                Return Nothing
            End If

            ' Get the SqlDataSource
            Dim sqlDataSource As DevExpress.DataAccess.Sql.SqlDataSource = TryCast(report.DataSource, DevExpress.DataAccess.Sql.SqlDataSource)
            If sqlDataSource Is Nothing Then
                XtraMessageBox.Show("Failed to get SQL datasource from report.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return Nothing
            End If

            ' Create a custom SQL query
            Dim customQuery As New DevExpress.DataAccess.Sql.CustomSqlQuery()
            customQuery.Name = queryName
            customQuery.Sql = sqlQuery

            ' Clear existing queries and add the new one
            sqlDataSource.Queries.Clear()
            sqlDataSource.Queries.Add(customQuery)

            ' Refresh the datasource
            sqlDataSource.Fill()

            ' Set the report's data member to the query name
            report.DataSource = sqlDataSource
            report.DataMember = queryName

            Return report
        Catch ex As Exception
            XtraMessageBox.Show("Error creating report with query: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Opens a new data-bound report in a modal designer with rptType "New". The designer form is
    ''' disposed when it closes, and saving is left to the designer.
    ''' </summary>
    Public Sub CreateAndDesignNewReport(reportName As String)
        Try
            ' Create a new report with datasource
            Dim newReport As DevExpress.XtraReports.UI.XtraReport = CreateReportWithDataSource(reportName)
            If newReport Is Nothing Then
                Return
            End If


            ' Open the report in the designer
            Using designer As New frmRptDesigner
                designer.rptType = "New"
                designer.ReportDesigner1.OpenReport(newReport)
                designer.ShowDialog()
            End Using

        Catch ex As Exception
            XtraMessageBox.Show("Error opening report designer: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same as CreateAndDesignNewReport, but the report starts with the given SQL query already
    ''' filled and bound.
    ''' </summary>
    Public Sub CreateAndDesignReportWithQuery(reportName As String, sqlQuery As String)
        Try
            ' Create a new report with datasource and query
            Dim newReport As DevExpress.XtraReports.UI.XtraReport = CreateReportWithQuery(reportName, sqlQuery)
            If newReport Is Nothing Then
                Return
            End If


            ' Open the report in the designer
            Using designer As New frmRptDesigner
                designer.rptType = "New"
                designer.ReportDesigner1.OpenReport(newReport)
                designer.ShowDialog()
            End Using

        Catch ex As Exception
            XtraMessageBox.Show("Error opening report designer: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new parameter object from the current values on each call. Changing the returned
    ''' object does not touch connParReports.
    ''' </summary>
    Public Function GetReportConnectionParameters() As DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters
        ' Create MySQL connection parameters
        Dim mysqlConnection As New DevExpress.DataAccess.ConnectionParameters.MySqlConnectionParameters()

        mysqlConnection.DatabaseName = curInstance
        mysqlConnection.PortNumber = curInstancePort
        mysqlConnection.ServerName = curCompanyServer
        mysqlConnection.UserName = CompanyDbUser
        mysqlConnection.Password = CompanyDbUserPw

        Return mysqlConnection
    End Function
    ''' <summary>
    ''' Loads the rptdist rows whose RptDistReport is 0 into dt_rptdist, under the table name
    ''' "rpdist".
    ''' </summary>
    Public Sub SetupRptDist()
        Dim sql As String = "SELECT * FROM rptdist WHERE RptDistReport=0"
        LoadData(DS_CompanyData, dt_rptdist, ta_rptdist, sql, "rpdist", True)

    End Sub

    ''' <summary>
    ''' Fills the log from ticket rows whose BluMaStatus is not 2. Each ticket is joined to its
    ''' project, and the id and description are merged into PrjMaIdDesc, e.g. 1042 and "Storm Drain"
    ''' give "1042 Storm Drain". The header and footer subreports are attached. It shows a preview
    ''' only when preview is True; otherwise it just prepares the passed-in report.
    ''' </summary>
    Public Sub RunBluestakeLog(blulog As rptBluLog, preview As Boolean)

        Dim bluLogDT As New DataTable
        Dim bluLogDA As New MySqlDataAdapter
        Dim sql As String = "SELECT BluMaTic,BluMaDe,CONCAT(prjma.PrjMaId,' ',PrjMaDe) AS PrjMaIdDesc, BluMaDateExp,BluMaDateEff FROM bluma INNER JOIN prjma ON bluma.PrjMaId=prjma.PrjMaId WHERE BluMaStatus<>2"
        LoadDataSimple(bluLogDT, bluLogDA, sql, "blumalog")
        blulog.DataSource = bluLogDT

        blulog.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()

        Dim PrintedBy As New rptPrjStdFtr

        PrintedBy.lblFtrDocDesc.Text = "Bluestake Log"
        blulog.rptAlvariaFtr.ReportSource = PrintedBy

        ' Binds the two date labels with format {0:MM/dd/yy}, a two-digit month/day/year.
        blulog.lblBluMaDateEff.DataBindings.Add("Text", bluLogDT, "BluMaDateEff", "{0:MM/dd/yy}")
        blulog.lblBluMaDateExp.DataBindings.Add("Text", bluLogDT, "BluMaDateExp", "{0:MM/dd/yy}")

        If preview = True Then
            blulog.ShowPreview()
        End If
    End Sub
    Sub SendRptDist(dt_dist As DataTable, independent As Boolean, rpt As DevExpress.XtraReports.UI.XtraReport, emailSubject As String, emailBody As String, filepath As String, filename As String, Optional previewEmails As Boolean = False)
    End Sub
    Sub EmailSendAttachCollection(newEmail As frmEmailClient, previewEmails As Boolean, emailDialogText As String, emailBody As String, emailSubject As String, Optional HtmlBody As Boolean = False)
    End Sub
#Region "Ariba Format Reports"
    ''' <summary>
    ''' Builds the invoice worksheet from a contract items subreport and, when approved change
    ''' orders exist, a change order subreport. The summary labels come from the invoice row and the
    ''' project row, and the result opens through PreviewReport. The phase and type groups are added
    ''' in code, so the worksheet layout itself holds no grouping fields.
    ''' </summary>
    Public Sub BillingWorksheet(dr_RepInv As DataRow, dr_PrjInfo As DataRow, dt_PrjPh As DataTable, prjNu As Integer)
        Dim AriMaId As Integer = dr_RepInv("AriMaId")

        Dim billwkrpt As New rptPrjBill
        ' Hides the worksheet's report footer band.
        billwkrpt.ReportFooter.Visible = False

        billwkrpt.rptPrjHdr.ReportSource = PrjHdrReport(prjNu)

        '=======================================
        '= Contract Item For Current Invoice
        '=======================================
        Dim sqlRptContractItems As String = "SELECT cmopayma.CmoPayId,prjph.PrjPhId,PrjPhDe,PrjPhSort, CmoPayNo, CmoPayDe, CmoPayType, CmoPayTyDe, CmoPayQt, CmoPayUm, CmoPayUp, CmoPayTot, cmopayma.PrjMaId, CmoPayTotBilled, CmoPayTotRem, CmoPayRetTot, CmoPayQtyRem, CmoPayQtyBilled, SUM(CASE WHEN AriMaId=" & AriMaId & " THEN AriItemQty ELSE 0 END) As CmoPayQtyCur, SUM(CASE WHEN AriMaId=" & AriMaId & " THEN AriItemTot ELSE 0 END) As CmoPayTotCur FROM cmopayma LEFT JOIN ariitems On cmopayma.CmoPayId=ariitems.CmoPayId INNER JOIN cmopayty On cmopayma.CmoPayType=cmopayty.CmoPayTyId LEFT JOIN prjph ON cmopayma.CmoPaySuId=prjph.PrjPhId WHERE CmoPayType=1 And CmoPaySt=1 And cmopayma.PrjMaId=" & prjNu & " GROUP BY cmopayma.CmoPayId ORDER BY CmoPayNo"


        Dim dt_RptContractItems As New DataTable
        Dim ta_RptContractItems As New MySqlDataAdapter

        ' Selects type 1, status 1 pay items for the project, one row per CmoPayId ordered by
        ' CmoPayNo. The CASE sums count only lines of the current invoice: with 5 units on this
        ' invoice and 3 on an earlier one, CmoPayQtyCur is 5. The LEFT JOIN keeps items with no
        ' invoice lines, and they show 0.
        LoadDataSimple(dt_RptContractItems, ta_RptContractItems, sqlRptContractItems, "contractitems")

        Dim rptContractItems As New rptPrjBillWorksheet
        rptContractItems.DataSource = dt_RptContractItems

        billwkrpt.rptContractItems.ReportSource = rptContractItems

        '=======================================
        '=		AWO ITEMS FOR CUR INVOICE
        '=======================================
        Dim AwoItems As New rptPrjBillWorksheet
        ' The type group is added to hdrType below, after the phase setup. The phase group is used
        ' only for multi-phase projects.
        Dim groupHdr As New GroupField
        groupHdr.FieldName = "CmoPayType"
        Dim groupPhase As New GroupField
        groupPhase.FieldName = "PrjPhId"


        ' Phase header and footer appear only when the project has more than one phase row. The
        ' separate PrjPhSort group orders the phases; for single-phase projects both bands are
        ' hidden.
        If dt_PrjPh.Rows.Count > 1 Then
            rptContractItems.hdrPhase.GroupFields.Add(groupPhase)
            rptContractItems.hdrPhase.Visible = True
            rptContractItems.ftrPhase.Visible = True

            Dim grpSort As New DevExpress.XtraReports.UI.GroupField()
            grpSort.FieldName = "PrjPhSort"
            rptContractItems.grpSortPhase.GroupFields.Add(grpSort)
        Else
            rptContractItems.hdrPhase.Visible = False
            rptContractItems.ftrPhase.Visible = False
        End If


        ' The change order subreport is filled only when the project has at least one approved
        ' change order. Otherwise its control is hidden so no empty section prints.
        If GetApprovedCORCountByPrj(prjNu) > 0 Then

            LoadCORWorksheetItems(AwoItems, prjNu, AriMaId)
            billwkrpt.rptAWOItems.ReportSource = AwoItems
        Else
            billwkrpt.rptAWOItems.Visible = False
        End If

        rptContractItems.hdrType.GroupFields.Add(groupHdr)

        '*********************************************************************************
        '*        Totals And Amounts        *
        Dim InvoiceDate As Date = dr_RepInv("AriMaDateThru")
        Dim CurInvoice As Decimal = dr_RepInv("AriMaTot")
        Dim CurRetention As Decimal = dr_RepInv("AriMaRetTot")

        ' Project figures go through ValidateDecimal and ValidateText. The invoice's
        ' AriMaDateThru, AriMaTot and AriMaRetTot are converted directly, so they must not be
        ' null.
        Dim PrjOrig As Decimal = ValidateDecimal(dr_PrjInfo("PrjMaContPriceOriginal"))
        Dim PrjChgOrders As Decimal = ValidateDecimal(dr_PrjInfo("PrjMaChgPrice"))
        Dim PrjRevised As Decimal = ValidateDecimal(dr_PrjInfo("PrjMaContPrice"))
        Dim PrjBilledTot As Decimal = ValidateDecimal(dr_PrjInfo("PrjMaContBilled"))
        Dim PrjRem As Decimal = ValidateDecimal(dr_PrjInfo("PrjMaContRem"))
        Dim RetTot As Decimal = ValidateDecimal(dr_PrjInfo("PrjMaRetTotal"))
        Dim InvDesc As String = ValidateText(dr_RepInv("AriMaDesc"))
        Dim InvPayPeriod As String = ValidateText(dr_RepInv("AriMaPayPeriod"))

        billwkrpt.lblPrjTotal.Text = PrjRevised.ToString("c")        'Contract price
        billwkrpt.lblPrjTotCur.Text = CurInvoice.ToString("c")
        billwkrpt.lblPrjTotBilled.Text = PrjBilledTot.ToString("c")
        billwkrpt.lblPrjRem.Text = PrjRem.ToString("c")
        billwkrpt.lblInvNumber.Text = dr_RepInv("AriMaId")
        billwkrpt.lblInvDateThru.Text = InvoiceDate.ToShortDateString
        ' The invoice amount is the current invoice less retention, e.g. 10,000 minus 500 shows as
        ' $9,500.00 in currency format.
        billwkrpt.lblInvAmount.Text = (CurInvoice - CurRetention).ToString("c")
        billwkrpt.lblInvDesc.Text = InvDesc
        billwkrpt.lblFtrDocDesc.Text = InvDesc

        billwkrpt.rptAlvariaSysHdr.ReportSource = GetPrirolioHeaderReport()


        PreviewReport(billwkrpt)

    End Sub
    ''' <summary>
    ''' Loads type 2 pay items for the project. The inner join to corma keeps only items tied to a
    ''' change order. The current-invoice CASE sums work as in the contract items query. Rows are
    ''' grouped in hdrAWO by change order id and then by pay type, both fields on the same group
    ''' header.
    ''' </summary>
    Private Sub LoadCORWorksheetItems(ByRef AwoItems As rptPrjBillWorksheet, curProject As Integer, invId As Integer)
        Dim sqlRptContractItems As String = "Select cmopayma.CmoPayId,prjph.PrjPhId,PrjPhDe, CmoPayNo, CmoPayDe, cmopayma.CorMaId, CorMaNu, CorMaOwnNu, CorMaDe, CorMaDaApp, CmoPayType, CmoPayTyDe, CmoPayQt, CmoPayUm, CmoPayUp, CmoPayTot, cmopayma.PrjMaId, CmoPayTotBilled, CmoPayTotRem, CmoPayRetTot, CmoPayQtyRem, CmoPayQtyBilled, SUM(CASE WHEN AriMaId=" & invId & " THEN AriItemQty ELSE 0 END) As CmoPayQtyCur, SUM(CASE WHEN AriMaId=" & invId & " THEN AriItemTot ELSE 0 END) AS CmoPayTotCur FROM cmopayma LEFT JOIN ariitems ON cmopayma.CmoPayId=ariitems.CmoPayId INNER JOIN cmopayty ON cmopayma.CmoPayType=cmopayty.CmoPayTyId INNER JOIN corma ON cmopayma.CorMaId=corma.CorMaId LEFT JOIN prjph ON cmopayma.CmoPaySuId=prjph.PrjPhId WHERE CmoPayType=2 AND CmoPaySt=1 AND cmopayma.PrjMaId=" & curProject & " GROUP BY cmopayma.CmoPayId ORDER BY CmoPayNo"

        Dim dt_RptContractItems As New DataTable
        Dim ta_RptContractItems As New MySqlDataAdapter

        LoadDataSimple(dt_RptContractItems, ta_RptContractItems, sqlRptContractItems, "awoitems")

        AwoItems.DataSource = dt_RptContractItems
        AwoItems.hdrAWO.Visible = True
        '=======================================
        '=        Orders Items Grouping        =
        '=======================================

        Dim groupCorMa As New GroupField
        groupCorMa.FieldName = "CorMaId"
        AwoItems.hdrAWO.GroupFields.Add(groupCorMa)

        Dim groupType As New GroupField
        groupType.FieldName = "CmoPayType"
        AwoItems.hdrAWO.GroupFields.Add(groupType)

    End Sub
    ''' <summary>
    ''' Applies phase grouping when PrjPhaseCount returns more than 1, and binds the type and phase
    ''' total labels with {0:c0}, currency rounded to whole units. The table must contain
    ''' CmoPayPrevBilled and CmoPayRetTot, because those columns are bound too.
    ''' </summary>
    Private Sub SetupBillItemSummary(contractitems As rptPrjBillItemSummary, dt_RptContractItems As DataTable, prjNu As Integer)
        Dim groupHdr As New GroupField
        groupHdr.FieldName = "CmoPayType"

        Dim groupPhase As New GroupField
        groupPhase.FieldName = "PrjPhId"
        If PrjPhaseCount(prjNu) > 1 Then
            contractitems.hdrPhase.GroupFields.Add(groupPhase)
            contractitems.hdrPhase.Visible = True
            contractitems.ftrPhase.Visible = True

            Dim grpSort As New DevExpress.XtraReports.UI.GroupField()
            grpSort.FieldName = "PrjPhSort"
            contractitems.grpSortPhase.GroupFields.Add(grpSort)
        Else
            contractitems.hdrPhase.Visible = False
            contractitems.ftrPhase.Visible = False
        End If

        contractitems.hdrType.GroupFields.Add(groupHdr)
        contractitems.lblCmoPayTypeTot.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTot", "{0:c0}")
        contractitems.lblCmoPayTyTotCur.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotCur", "{0:c0}")
        contractitems.lblCmoPayTyTotBilled.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotBilled", "{0:c0}")
        contractitems.lblCmoPayTyRem.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotRem", "{0:c0}")

        'Phase Summary 
        contractitems.lblPhaseTypeTot.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTot", "{0:c0}")
        contractitems.lblPhaseTyTotCur.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotCur", "{0:c0}")
        contractitems.lblPhaseTyTotBilled.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotBilled", "{0:c0}")
        contractitems.lblPhaseTyRem.DataBindings.Add("Text", dt_RptContractItems, "CmoPayTotRem", "{0:c0}")

        'Prev and RetCod
        contractitems.lblCmoPayPhasePrev.DataBindings.Add("Text", dt_RptContractItems, "CmoPayPrevBilled", "{0:c0}")
        contractitems.lblCmoPayPhaseRet.DataBindings.Add("Text", dt_RptContractItems, "CmoPayRetTot", "{0:c0}")
        contractitems.lblCmoPayTypePrev.DataBindings.Add("Text", dt_RptContractItems, "CmoPayPrevBilled", "{0:c0}")
        contractitems.lblCmoPayTypeRet.DataBindings.Add("Text", dt_RptContractItems, "CmoPayRetTot", "{0:c0}")


    End Sub

    ''' <summary>
    ''' Returns the header report. An empty "Header Report" instance setting gives the built-in
    ''' header class with connParReports and the current company. Otherwise the setting is read as
    ''' an rptId, converted with CInt, and that stored layout is loaded. If no row matches, a
    ''' message appears and an empty XtraReport is returned, so callers still receive a report
    ''' object.
    ''' </summary>
    Public Function GetPrirolioHeaderReport()
        Dim reportheader As New XtraReport
        Dim headerreport As Object = GetInstanceSetting("Header Report")
        If headerreport = "" Then
            Dim prjhdrrpt As New rptPrirolioHeader
            prjhdrrpt.rptDataSource.ConnectionParameters = connParReports
            prjhdrrpt.Company.Value = curCompany
            Return prjhdrrpt
        Else
            Dim newReportDa As New MySqlDataAdapter
            Dim newReportDt As New DataTable
            With newReportDt
                Using cn As New MySqlConnection(csPrirolio)
                    cn.Open()
                    newReportDa = New MySqlDataAdapter("SELECT * FROM rptmaster WHERE rptId=@rptId", cn)
                    ' CInt requires the setting to be numeric. Non-numeric text throws here, and
                    ' this function has no Catch of its own.
                    newReportDa.SelectCommand.Parameters.AddWithValue("@rptId", CInt(headerreport))
                    newReportDa.Fill(newReportDt)
                End Using
            End With

            Dim newReportRow As DataRow
            If newReportDt.Rows.Count > 0 Then newReportRow = newReportDt.Rows(0)
            If newReportRow IsNot Nothing Then
                Dim newReport As New XtraReport
                Dim rptFile As Object = newReportRow("rptFile")
                Dim rptFileBytes() As Byte = DirectCast(rptFile, Byte())
                Dim stream As New MemoryStream(rptFileBytes)

                ' FromXmlStream creates a new report from the layout bytes, replacing the instance
                ' made just above.
                newReport = XtraReport.FromXmlStream(stream, True)
                ' Type 1 layouts are repointed at connParReports, as in RunReport. Other types
                ' keep their saved data source.
                Select Case newReportRow("rptDataSourceType")
                    Case 1
                        Dim dataSource As SqlDataSource = newReport.DataSource
                        If IsNothing(dataSource) Then
                        Else
                            dataSource.ConnectionParameters = connParReports
                        End If

                    Case 2

                End Select
                reportheader = newReport
            Else
                XtraMessageBox.Show("Could not load Header Report, please check company settings and try again.", "Reporting")
            End If

        End If

        Return reportheader

    End Function

#End Region

End Module
