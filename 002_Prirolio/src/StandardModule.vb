' Holds the process-wide state that the program's forms share and the helper routines that act on
' it. The state lives in public module fields: DataTable and MySqlDataAdapter pairs, query
' parameters, mail and folder settings, and the current user, company and project context. The
' routines fall into four groups. They load and refresh library tables. They stamp audit columns
' with curUser and the current time. They open documents, projects, task lists and cost models as
' tabs in mainForm, reusing an open window when one matches. They write unhandled exceptions to an
' exceptions table. Pay item status is pushed down the pay, cost and resource child relations, and
' several small functions produce next ids, trimmed descriptions and formatted phone numbers. Some
' fields must be ready before the routines that read them: mainForm before any routine that opens
' a window, and parDocBlobId, which OpenDoc sets itself just before filling dtDocBlob.
Imports System.Data.OleDb
Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Docking
Imports MySqlConnector
Imports CaltaBex
Imports CaltaBex.modLibraries
Imports System.Reflection
Imports DevExpress.XtraBars.Docking2010.Views
Imports System.Net.Mail
Imports System.Text
Imports System.Data.SqlClient

''' <summary>
''' Every Public field below is one shared value for the whole process, so a form that assigns one
''' changes what every other form reads; nothing here resets them except code that assigns them
''' again.
''' </summary>
Module StandardModule
#Region "Variables"
    ''' <summary>
    ''' OpenDoc, OpenProject, OpenProjectTasks, OpenCostModel and LoadCostItemHistory all reach
    ''' through this form (its documentManager, tabbedView or MDI parenting), so it must be assigned
    ''' before any of them runs or they fail with a NullReferenceException.
    ''' </summary>
    Public mainForm As frmMaster
    Public UserHome As frmUserHome

    Public remoteChecked As Boolean

    'Company Data/Infrequently used
    Public DT_Company As New DataTable
    Public TA_Company As New MySqlDataAdapter


    'Globals
    Public alvariaEmail As String = "support@vendor.example"
    ''' <summary>
    ''' SubmitException copies this value into the Instance column of every exception row it
    ''' records.
    ''' </summary>
    Public curInstance As String
    Public curInstancePort As String
    Public whereClause As String
    ''' <summary>
    ''' SmtpSetup uses this, together with curUserEmail, as the credential when it has to rebuild
    ''' smtpServer.
    ''' </summary>
    Public curUserPw As String
    Public curUserPhone As String
    Public curCompanyServer As String
    Public CompanyDbUser As String
    Public CompanyDbUserPw As String
    Public curCompanyEmailDomain As String

    ''' <summary>
    ''' Filled by SetupCompanyDefaults from the "Company Abbreviation" instance setting.
    ''' </summary>
    Public curCompanyAbb As String

    Public curCompanyName As String
    Public curCompanyPhone As String
    Public curCompanyFax As String
    Public curCompanyAddress As String
    Public DeviceHostIp As String

    ''' <summary>
    ''' AddtoPrjContacts rewrites this adapter's SelectCommand text for the project it is given
    ''' before every fill, so after a call the pair holds only the contact links of the last project
    ''' asked for.
    ''' </summary>
    Public TA_PrjCnAdd As New MySqlDataAdapter
    Public DT_PrjCnAdd As New DataTable

    Public dt_sys_grid As New DataTable
    Public ta_sys_grid As New MySqlDataAdapter

    Public dt_alvaria_grid As New DataTable
    Public ta_alvaria_grid As New MySqlDataAdapter

    Public DS_CompanyData As New DataSet
    Public ds_Alvaria As New DataSet
    Public ds_CopiedData As New DataSet

    Public resLibLoaded As Boolean = False

    Public autoSaveInterval As Integer = 300000

    Public defNewPrjNu As Integer = 10000
    Public defLeadsPrj As Integer = 10000

    Public activeChgReq As Integer = 0

    Public imgLogo As Bitmap
    Public logo As Integer
    Public logoPath As String

    Public imgWatermark As Bitmap
    Public watermarkPath As String
    Public watermarkTrans As Integer

    Public ftpDir As String
    Public ftpDomain As String
    Public ftpLogin As String
    Public ftpPw As String
    Public ftpPath As String

    Public dtCostItemLibrary As New DataTable
    Public taCostItemLibrary As New MySqlDataAdapter
    Public parCostItemLibraryId As New MySqlParameter
    'Resource Library Work Task Selector and Linking
    Public parCostItemResourceLibraryId As New MySqlParameter
    Public dtWorkTaskResource As New DataTable
    Public taWorkTaskResource As New MySqlDataAdapter

    Public specHost As String = "http://www.vendor.example/MagDetails/"

    Public curModule As String

    'Email
    Public smtpServerHost As String
    Public smtpServerPort As String
    Public smtpServerCpanel As Boolean
    Public smtpServerSsl As Boolean
    Public googleApps As Boolean
    Public contactSync As Boolean
    Public contactSyncLogin As String
    Public contactSyncPw As String

    ''' <summary>
    ''' This field is created with New at startup, so the rebuild branch in SmtpSetup runs only if
    ''' the field has since been set to Nothing.
    ''' </summary>
    Public smtpServer As New SmtpClient
    ''' <summary>
    ''' SmtpSetupDefLeadEmail configures this second client with the lead mailbox credentials
    ''' (defLeadEmail and defLeadEmailPw) and the shared host, port and SSL settings.
    ''' </summary>
    Public smtpServerDefLeadEmail As New SmtpClient

    'Document Templates
    Public defTemplate As Integer

    'Items
    Public actPrjStatus As String
    Public activeProjectDesc As String
    Public activeSpec As String
    Public activeModuleDesc As String
    Public activeFormTaskDesc As String
    Public activeFormId As Integer
    Public activeResId As Integer

    'UserHome Seima Tab
    Public dr_seima As DataRow
    Public alvariaBuildWo As Integer

    'User Window Dock
    Public curFormPermType As Integer

    'Users DataBase
    Public userSetupUser As Integer
    Public userSetupUserName As String

    Public defDirectoryNavigable As String
    Public defNewWO As Integer
    Public defPrjBillingReport As Integer

    Public defLeadEmail As String
    Public defLeadEmailPw As String

    Public userDefModule As Integer
    Public userDefHome As Boolean
    Public userDefUM As String

    'Whenever User opens a window it is the Session Id foreign Key on WindowPanel
    Public sessionId As Integer

    Public watermark As Boolean = False
    Public invitees As New System.Data.DataTable

    'Resource Library and Copy/paste
    Public copiedResources() As Integer
    Public clsEstLibCostModel As ClsPrjCmo
    Public sqlLibCos As String
    Public sqlWorkTaskResource As String
    Public cmdWorkTaskResource As MySqlCommand
    Public selectedResources() As Integer

    Public dtResourceLibrary As New DataTable
    Public taResourceLibrary As New MySqlDataAdapter

    'TokenIx
    Public dtDocBlob As New DataTable
    Public taDocBlob As New MySqlDataAdapter
    ''' <summary>
    ''' OpenDoc writes the requested document id here immediately before it fills dtDocBlob through
    ''' taDocBlob, so after that call dtDocBlob holds whatever the fill returned for that id.
    ''' </summary>
    Public parDocBlobId As New MySqlParameter

    Public dtAssociatedDocuments As New DataTable
    Public taAssociatedDocuments As New MySqlDataAdapter
    Public parAssociatedDocumentsParentTable As New MySqlParameter
    Public parAssociatedDocumentsParentId As New MySqlParameter

    Public touchMode As Boolean = False

    Public LocalHostaddress As String

    Public chtBacklogTable As New System.Data.DataTable

    'Menu Row Colors
    Public clrDue As Color
    Public clrOverdue As Color

    'TimerControls
    Public alvariaStopwatch As Stopwatch = Stopwatch.StartNew()
    ''' <summary>
    ''' Timer_Tick raises this by one on each tick; nothing in this module resets it.
    ''' </summary>
    Public alvariaCounter As Decimal

    'Touch mode screens
    Public touchModeTabHeight As Integer
    Public touchModeRowHeight As Integer

    'MouseDown and Double Click stuff
    Public mouseLeftClickDown As Boolean
    Public mouseDownClicks As Integer

    Public host As String
    Public ds_System As New DataSet

    ''' <summary>
    ''' SubmitException stores this value in the AddCoNu column of each exception row.
    ''' </summary>
    Public curCompany As String = ""
    Public winDomain As Boolean = False

#End Region

    ''' <summary>
    ''' The column count of dtSoftCostLibrary serves as the "already loaded" test. While the table
    ''' has no columns, the first call loads schema and rows with a SELECT, sets column defaults for
    ''' new rows and prepares the three lookup entities. Each later call refills through the same
    ''' adapter, and the defaults set on the first call remain on the columns.
    ''' </summary>
    Public Sub LoadSoftCostLibrary()
        ' If data not yet loaded open form for initial load otherwise refresh
        If dtSoftCostLibrary.Columns.Count = 0 Then
            LoadDataTable(dtSoftCostLibrary, taSoftCostLibrary, "SELECT * FROM projectsoftcostlibrary")
            ' Set Defaults
            dtSoftCostLibrary.Columns("ProjectSoftCostDefault").DefaultValue = 0
            dtSoftCostLibrary.Columns("ProjectSoftCostValue").DefaultValue = 0
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcBasisLabor").DefaultValue = True
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcBasisEquip").DefaultValue = True
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcBasisMaterial").DefaultValue = True
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcBasisSubcontract").DefaultValue = True
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcBasisOther").DefaultValue = True


            dtSoftCostLibrary.Columns("ProjectSoftCostCalcItem").DefaultValue = 1
            dtSoftCostLibrary.Columns("ProjectSoftCostType").DefaultValue = 1
            dtSoftCostLibrary.Columns("ProjectSoftCostCalcType").DefaultValue = 2

            ' The three lookup tables are prepared only on the first load, with the entity numbers
            ' 30, 31 and 32 passed as they stand; later refreshes do not touch them.
            SetupPrirolioEntity(30, dtProjectSoftCostType, taProjectSoftCostType, rilProjectSoftCostType)
            SetupPrirolioEntity(31, dtProjectSoftCostCalcType, taProjectSoftCostCalcType, rilProjectSoftCostCalcType)
            SetupPrirolioEntity(32, dtProjectSoftCostItem, taProjectSoftCostItem, rilProjectSoftCostItem)

        Else
            FillDatatable(dtSoftCostLibrary, taSoftCostLibrary)
        End If
    End Sub

    ''' <summary>
    ''' Each checkpoint restarts the stopwatch, so the time shown is the time since the previous
    ''' checkpoint. Example: 2500 ms is shown as 2.5. alvariaStopwatch must be assigned before the
    ''' first call. The wait form is closed around the message box and then reopened.
    ''' </summary>
    Public Sub TimerCheckpoint(alvariaLocation As String, Optional showMessageBox As Boolean = False)
        alvariaStopwatch.Stop()
        If showMessageBox Then
            StopWaitForm()
            Dim Elapsed As Decimal = alvariaStopwatch.ElapsedMilliseconds / 1000
            XtraMessageBox.Show(alvariaLocation & " - " & Elapsed)
            StartWaitForm("Prirolio", "Loading...")
        End If
        alvariaStopwatch.Reset()
        alvariaStopwatch.Start()
    End Sub

    ''' <summary>
    ''' The signature matches EventHandler, so this can be attached with AddHandler to a timer's
    ''' Tick event; each tick adds exactly one to alvariaCounter.
    ''' </summary>
    Public Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        alvariaCounter = alvariaCounter + 1
    End Sub

    ''' <summary>
    ''' Copies two instance settings into module state. Logging Days is assigned to
    ''' Logger.loggingDays through implicit conversion, so that setting must hold a value
    ''' convertible to that field's type.
    ''' </summary>
    Public Sub SetupCompanyDefaults()
        curCompanyAbb = GetInstanceSetting("Company Abbreviation")
        Logger.loggingDays = GetInstanceSetting("Logging Days")
    End Sub

    ''' <summary>
    ''' Gives each Windows user a private copy of a file that ships beside the executable. The
    ''' method creates a JetBid folder under LocalApplicationData if needed, copies
    ''' StartupPath\filename into it the first time, and returns the path of the copy. For example,
    ''' "layout.xml" returns LocalApplicationData\JetBid\layout.xml. The return type is undeclared,
    ''' so the path comes back as Object.
    ''' </summary>
    Public Function LoadLocalData(filename As String)

        'Load Local Files
        Dim LocalAppDataFolder As String = Environment.GetFolderPath(
    Environment.SpecialFolder.LocalApplicationData)

        'Make a JetBid folder in the local app data folder to store  local data
        Dim JetBidFolder As String = IO.Path.Combine(LocalAppDataFolder, "JetBid")
        If Not IO.Directory.Exists(JetBidFolder) Then
            IO.Directory.CreateDirectory(JetBidFolder)
        End If

        'Path where settings will be stored
        Dim appFolderPath As String = Application.StartupPath
        Dim userAppFolderPath As String = IO.Path.Combine(appFolderPath, filename)
        Dim jetbidpath As String = IO.Path.Combine(JetBidFolder, filename)

        ' An existing copy is never overwritten, so later changes to the shipped file do not reach
        ' users who already have a copy. If the shipped file is missing and there is no copy yet,
        ' File.Copy throws FileNotFoundException to the caller.
        If Not System.IO.File.Exists(jetbidpath) Then System.IO.File.Copy(userAppFolderPath, jetbidpath)

        Return jetbidpath
    End Function

    ''' <summary>
    ''' The signature matches AppDomain.UnhandledException. The exception object is passed to
    ''' SubmitException, and the empty Catch keeps the handler itself from throwing while the
    ''' process is already failing.
    ''' </summary>
    Public Sub AlvariaExceptionHandler(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)

        Dim ex As Exception = e.ExceptionObject
        Try
            SubmitException("Unhandled Exception Thread", e.ExceptionObject, "Exception ocurred, data will be sent to ALVARIA for evaluation.", "")
        Catch inner As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The signature matches Application.ThreadException. The stack trace goes to the console
    ''' first. The empty exceptionMessage makes SubmitException show its default text, and
    ''' SubmitException catches its own failures, so no Try is needed here.
    ''' </summary>
    Public Sub AlvariaThreadExceptionHandler(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        Console.WriteLine(e.Exception.StackTrace)
        SubmitException("Unhandled Exception Thread", e.Exception, "", "")
    End Sub

    ''' <summary>
    ''' Logger.Mark runs before the Try, so the log entry is written even when the database insert
    ''' later fails. The method then builds one row in dtAlvariaExceptions and saves it through
    ''' UpdateSystemDatatable. It closes the wait form so the message box is not hidden behind it,
    ''' and shows either the caller's text or the default text. Any failure after Logger.Mark is
    ''' caught and reported with a fixed message, so no exception leaves this method from that part.
    ''' </summary>
    Public Sub SubmitException(frm As String, exception As Exception, Optional exceptionMessage As String = "", Optional exNotes As String = "")
        Logger.Mark(frm, exception)
        Try
            Dim dr As DataRow = dtAlvariaExceptions.NewRow
            dr("AlvariaExceptionsForm") = frm
            Dim st As New StackTrace(exception, True)
            ' Frame 0 is where the exception was thrown, and frame 1 is its caller. The method
            ' name comes from frame 1, falling back to frame 0 when the trace has a single frame.
            ' The line number always comes from frame 0 and reads 0 when no symbol file is
            ' present. For a trace [Inner, Outer], the stored text is "Outer Line n", where n is
            ' Inner's line. An exception that was never thrown has no frames, GetFrame(0) returns
            ' Nothing, and the error lands in the Catch.
            Dim sf As StackFrame = st.GetFrame(1)
            If sf Is Nothing Then sf = st.GetFrame(0)
            Dim myMethodBase As MethodBase = sf.GetMethod()
            Dim lineNumber As String = st.GetFrame(0).GetFileLineNumber().ToString()
            Dim sub_procedure As String = myMethodBase.Name & " Line " & lineNumber.ToString
            dr("AlvariaExceptionsProcedure") = sub_procedure
            dr("AlvariaExceptionsUser") = curUserEmail
            dr("AlvariaExceptionsPcName") = My.Computer.Name
            dr("AlvariaExceptionsDetail") = exception.ToString
            dr("AddCoNu") = curCompany
            dr("AlvariaExceptionsDate") = Now()
            dr("AlvariaExceptionsVersion") = CurrentVersion
            dr("AlvariaExceptionsStatusId") = 1
            dr("AlvariaExceptionsNotes") = exNotes
            dr("Instance") = curInstance
            dtAlvariaExceptions.Rows.Add(dr)
            UpdateSystemDatatable(dtAlvariaExceptions, taAlvariaExceptions, "")
            StopWaitForm()
            ' An empty exceptionMessage selects the default text; any other value is shown exactly
            ' as passed.
            If exceptionMessage = "" Then
                XtraMessageBox.Show("Exception ocurred, data will be sent to ALVARIA for evaluation.")
            Else
                XtraMessageBox.Show(exceptionMessage)
            End If
        Catch ex As Exception
            XtraMessageBox.Show("Exception ocurred, Prirolio needs to Close.")
        End Try
    End Sub

    ''' <summary>
    ''' Sums CmoPayCostTot over the rows whose CmoPaySt is 1 and whose CmoPayType is 3; every other
    ''' row is ignored. For example, the rows (1, 3, 100), (1, 2, 50) and (2, 3, 30) give 100. Val
    ''' turns each cell into a number before adding, and the Decimal total comes back as Object
    ''' because the function declares no return type.
    ''' </summary>
    Public Function CalcPrjOverHead(ByRef DT_CmoPayMa As DataTable)
        Dim PayMa_OverHead As Decimal = 0
        Dim dr As DataRow
        For Each dr In DT_CmoPayMa.Rows
            If dr("CmoPaySt") = 1 Then
                If dr("CmoPayType") = 3 Then
                    PayMa_OverHead += Val(dr("CmoPayCostTot"))
                End If
            End If
        Next
        Return PayMa_OverHead
    End Function

    ''' <summary>
    ''' Delegates to ShowReport, so both names open the same maximised ribbon preview.
    ''' </summary>
    Public Sub PreviewReport(rpt)
        ShowReport(rpt)
    End Sub

    ''' <summary>
    ''' The preview form is maximised before ShowRibbonPreview displays it, so it opens at full size
    ''' instead of resizing after it appears.
    ''' </summary>
    Public Sub ShowReport(rpt)
        Dim xrp As New ReportPrintTool(rpt, False)
        CType(xrp.PreviewRibbonForm, Form).WindowState = FormWindowState.Maximized
        xrp.ShowRibbonPreview()
    End Sub

    ''' <summary>
    ''' Opens a stored document as a tab in mainForm's document manager. The method fills dtDocBlob
    ''' for the id and builds the title "id description". It then returns early in three cases: when
    ''' CheckForForm reports True for that title, when the row is missing, or when the blob is null
    ''' or empty. Otherwise it chooses a viewer from DocumentFileExtension. With InSecondPanel set,
    ''' the new tab is then moved into a separate document group.
    ''' </summary>
    Public Sub OpenDoc(DocMaId As Integer, Optional InSecondPanel As Boolean = False)
        parDocBlobId.Value = DocMaId
        FillDatatable(dtDocBlob, taDocBlob, True)
        If dtDocBlob.Rows.Count = 0 Then
            StopWaitForm()
            DevExpress.XtraEditors.XtraMessageBox.Show("Could not locate document, check document table and try again.")
            Exit Sub
        End If

        Dim dr As DataRow = dtDocBlob.Rows(0)
        Dim DocumentTitle As String = DocMaId & " " & dr("DocMaDe")

        ' The check uses the full title, so a document whose description changed between calls
        ' gets a new title and opens again.
        If CheckForForm(DocumentTitle) = True Then Exit Sub
        If IsDBNull(dr("DocMaBlob")) Then
            StopWaitForm()
            XtraMessageBox.Show("No Doc attached.")
            Exit Sub
        Else
            ' A zero-length blob gets the same "No Doc attached." handling as a DBNull one,
            ' because neither can be shown.
            If dr("DocMaBlob").Length = 0 Then
                StopWaitForm()
                XtraMessageBox.Show("No Doc attached.")
                Exit Sub
            End If
        End If
        Dim docBlob = dr("DocMaBlob")

        'Return the value of obj as an array of Byte
        Dim b As Byte() = DirectCast(docBlob, Byte())

        Dim ms As New MemoryStream(b)
        Dim DocMaPar As BaseDocument

        Try
            ' The extensions are matched exactly under the default binary compare, so ".PDF" or
            ' ".JPG" in upper case falls to Case Else and shows "File type not supported.".
            Select Case dr("DocumentFileExtension")
                Case ".pdf"
                    Dim docPdf As New frmDocPdf(ms)
                    docPdf.Tag = DocumentTitle
                    docPdf.Text = DocumentTitle
                    docPdf.WindowState = FormWindowState.Maximized
                    docPdf.TopLevel = False
                    ' TopLevel is set False before AddDocument because the document manager hosts
                    ' the form as a child control and cannot host a top-level window.
                    DocMaPar = mainForm.documentManager.View.AddDocument(docPdf)
                    docPdf.Show()
                Case ".jpg", ".jpeg", ".png", ".bmp", ".gif", ".tif", ".tiff"
                    Dim docImage As New frmImageEdit
                    docImage.dr = dr
                    docImage.TopLevel = False
                    Dim imgStream() As Byte = DirectCast(dr("DocMaBlob"), Byte())
                    ' The image gets its own stream over the blob bytes, and the stream is not
                    ' closed here. GDI+ needs the source stream of Image.FromStream to stay open
                    ' for as long as the image is in use.
                    Dim dbms As New MemoryStream(imgStream)
                    docImage.picEditor.Image = Image.FromStream(dbms)
                    docImage.Text = DocumentTitle
                    docImage.Tag = DocumentTitle
                    docImage.WindowState = FormWindowState.Maximized
                    DocMaPar = mainForm.documentManager.View.AddDocument(docImage)
                    docImage.Show()
                Case Else
                    XtraMessageBox.Show("File type not supported.")
                    Exit Sub
            End Select
        Catch ex As Exception
            ' Handle the error of the file being opened by multiple users at the same time
            XtraMessageBox.Show("File could not be opened.")
        End Try

        ' When the tabbed view already has more than one group, the new tab is moved into the next
        ' group. Otherwise a new vertical group is created around it, which splits the view side
        ' by side.
        If InSecondPanel Then
            Dim tabbedView1 As DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView = CType(mainForm.documentManager.View, DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView)
            Dim XtraDoc2 As DevExpress.XtraBars.Docking2010.Views.Tabbed.DocumentGroup
            Dim DocGroupNumber As Integer = tabbedView1.DocumentGroups.Count

            If DocGroupNumber > 1 Then
                XtraDoc2 = tabbedView1.DocumentGroups(1)
                tabbedView1.Controller.MoveToDocumentGroup(DocMaPar, True)
            Else
                tabbedView1.Controller.CreateNewDocumentGroup(DocMaPar, System.Windows.Forms.Orientation.Vertical)
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Shows a byte array as a standalone maximised PDF window, not a docked tab. Anything other
    ''' than Byte(), including DBNull, makes DirectCast throw InvalidCastException.
    ''' </summary>
    Public Sub OpenPdf(file As Object, title As String)

        Dim docBlob = file

        'Return the value of obj as an array of Byte
        Dim b As Byte() = DirectCast(docBlob, Byte())

        Dim ms As New MemoryStream(b)

        Dim docPdf As New frmPdfToolSuite(ms)
        docPdf.Text = title
        docPdf.WindowState = FormWindowState.Maximized
        docPdf.Show()

    End Sub

    ''' <summary>
    ''' Maps a change request status to pay item status and lock state. Codes 10, 15 and 20 give pay
    ''' status 2, code 31 gives 3, and both are unlocked. Codes 30 and 40 give 1 and locked. Any
    ''' other code leaves the table untouched. "Unlocked" only means the lock flag is not written,
    ''' so a CmoPayUpLock already set to 1 stays 1.
    ''' </summary>
    Public Sub UpdateCorStatusPayItems(corStatus As Integer, ByRef dt_PayItems As DataTable)
        Select Case corStatus
            Case 10 'Pending, unlocked
                UpdateCmoPaySt(dt_PayItems, 2, False)

            Case 15 'Reviewing, unlocked
                UpdateCmoPaySt(dt_PayItems, 2, False)

            Case 20 'Estimating, unlocked
                UpdateCmoPaySt(dt_PayItems, 2, False)

            Case 30 'issued, locked
                UpdateCmoPaySt(dt_PayItems, 1, True)

            Case 31 'Denied, unlocked
                UpdateCmoPaySt(dt_PayItems, 3, False)

            Case 40 'Archived, locked
                UpdateCmoPaySt(dt_PayItems, 1, True)
        End Select
    End Sub

    ''' <summary>
    ''' For each pay row, the method writes the new status (0 means keep the current one) and
    ''' optionally the lock. It then copies the pay row's status down the "cmopayma_cmocosma" and
    ''' "cmocosma_cmoresma" relations. Both relations must exist on the tables' DataSet, or
    ''' GetChildRows throws ArgumentException. The children are copied even when CmoPaySt is 0, so a
    ''' call with 0 resyncs them. Example: one pay row set to 2 with three cost rows of two
    ''' resources each sets ten rows to 2.
    ''' </summary>
    Public Sub UpdateCmoPaySt(CmoPayTable As DataTable, Optional CmoPaySt As Integer = 0, Optional lockPayItem As Boolean = True)
        For Each dr As DataRow In CmoPayTable.Rows 'each payment item
            If CmoPaySt = 0 Then
            Else
                dr.Item("CmoPaySt") = CmoPaySt
                If lockPayItem = True Then
                    dr.Item("CmoPayUpLock") = 1
                End If
            End If


            Dim costRows() As DataRow = dr.GetChildRows("cmopayma_cmocosma")
            For Each dr2 As DataRow In costRows
                dr2("CmoPaySt") = dr.Item("CmoPaySt")

                Dim resRows() As DataRow = dr2.GetChildRows("cmocosma_cmoresma")
                For Each dr3 As DataRow In resRows
                    dr3("CmoPaySt") = dr2.Item("CmoPaySt")
                Next
            Next

        Next
    End Sub

    ''' <summary>
    ''' Each call opens a new history window as an MDI child of mainForm; unlike the Open routines,
    ''' it does not look for one that is already open.
    ''' </summary>
    Public Sub LoadCostItemHistory()
        StartWaitForm("Loading Work Tasks", "Loading...")

        Dim wtHistory As New frmCostItemHistory
        With wtHistory
            .MdiParent = mainForm
            .Text = "Work Task History"
            .WindowState = FormWindowState.Maximized
            .Show()
        End With
        StopWaitForm()
    End Sub

    ''' <summary>
    ''' A primary key set here is what DataRowCollection.Find needs. Find throws
    ''' MissingPrimaryKeyException on a table without one, and ClientEmail and CleanForeignKeys both
    ''' look rows up with Find. A column name that is not in the table gives Nothing from Columns.
    ''' </summary>
    Public Sub SetPrimaryKeys(dt As DataTable, keyColumn1 As String, Optional ByVal keyColumn2 As String = "")
        Dim prmKey(1) As DataColumn
        Dim prmKey1 As DataColumn
        If keyColumn2 = "" Then
            prmKey1 = dt.Columns(keyColumn1)
            prmKey(0) = prmKey1
        Else
            ReDim prmKey(2)
            prmKey1 = dt.Columns(keyColumn1)
            prmKey(0) = prmKey1
            Dim prmKey2 As DataColumn = dt.Columns(keyColumn2)
            prmKey(1) = prmKey2
        End If
        dt.PrimaryKey = prmKey
    End Sub

    ''' <summary>
    ''' Accepts exactly ten digits grouped 3-3-4. Each paren around the first group is optional on
    ''' its own, and at most one '-', '.' or space may sit between groups; the anchors reject extra
    ''' text. "(555) 123-4567", "555.123.4567" and "5551234567" pass, while "+1 555 123 4567" and
    ''' "555-1234" fail. Nothing returns False.
    ''' </summary>
    Public Function CheckPhoneNumber(strPhoneNumber As String) As Boolean

        ' A regular expression pattern for validating phone
        ' number input.
        Dim pattern As String = "^\(?([0-9]{3})\)?[-. ]?([0-9]{3})[-. ]?([0-9]{4})$"

        ' Evaluate input on regular expression.
        If strPhoneNumber IsNot Nothing Then
            Return Regex.IsMatch(strPhoneNumber, pattern)
        Else
            Return False
        End If

    End Function


#Region "Date Time extensions"
    ''' <summary>
    ''' The Extension attribute lets these be called on any date, as in someDate.FirstDayOfMonth().
    ''' Each one builds a fresh date from year, month and day, so the result is always at midnight
    ''' and any time of day in the source is dropped.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function FirstDayOfYear(ByVal sourceDate As DateTime) As Date
        Return New Date(sourceDate.Year, 1, 1)
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FirstDayOfMonth(ByVal sourceDate As DateTime) As Date
        Return New DateTime(sourceDate.Year, sourceDate.Month, 1)
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function LastDayOfMonth(ByVal sourceDate As DateTime) As Date
        ' Goes to the first of the month, adds a month and steps back one day, so month length and
        ' leap years are handled for free; for a February in a leap year this yields the 29th.
        Return New DateTime(sourceDate.Year, sourceDate.Month, 1).AddMonths(1).AddDays(-1)
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function FirstDayOfLastMonth(ByVal sourceDate As DateTime) As Date
        ' AddMonths(-1) rolls the year back when needed, so a January source gives the first of
        ' December of the previous year.
        Return New DateTime((sourceDate.Year), sourceDate.Month, 1).AddMonths(-1)
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function LastDayOfLastMonth(ByVal sourceDate As DateTime) As Date
        ' The day before the first of the source month is always the last day of the previous
        ' month, whatever that month's length.
        Return New DateTime((sourceDate.Year), sourceDate.Month, 1).AddDays(-1)
    End Function
#End Region


    ''' <summary>
    ''' Sets column defaults on a proposal table so that rows added later are pre-filled. The
    ''' estimator is the project's PrjMaEstId, or curUser when that is null. The expiry is the bid
    ''' date, or now when there is none, plus the configured number of days; a setting of 45 gives
    ''' 45 days after the bid date. The defaults hold the values of this call, so rows added much
    ''' later still carry this call's date and expiry.
    ''' </summary>
    Public Sub DefaultValuesProposals(dt As DataTable, dr_prj As DataRow, woId As Integer)
        Dim estimator As Integer
        If IsDBNull(dr_prj("PrjMaEstId")) Then
            estimator = curUser
        Else
            estimator = dr_prj("PrjMaEstId")
        End If

        Dim propDesc As String = "Proposal"

        'Default values
        DefALVARIAValues(dt)

        Dim proposalExpDays As Integer = 30

        ' If reading the setting or converting it to Integer throws, the error is swallowed and
        ' the 30-day default stays.
        Try
            proposalExpDays = GetInstanceSetting("Proposal Expiration Days")
        Catch ex As Exception

        End Try

        Dim bidDate As Date
        If dr_prj.IsNull("PrjMaBidDate") Then
            bidDate = Now()
        Else
            bidDate = dr_prj("PrjMaBidDate")
        End If


        With dt
            .Columns("prjProId").DefaultValue = 0
            .Columns("prjProDe").DefaultValue = propDesc
            .Columns("PrjMaId").DefaultValue = dr_prj("PrjMaId")
            .Columns("PrjProUnitPrices").DefaultValue = False
            .Columns("PrjProHideTotals").DefaultValue = 0
            .Columns("PrjProCostPrices").DefaultValue = 0
            .Columns("prjProSubBy").DefaultValue = estimator
            .Columns("PrjProDa").DefaultValue = DateTimeMySqlFormat(Now())
            ' These assignments replace the False and 0 set a few lines above, so new rows take
            ' the user's proposal preferences for unit prices and hidden totals.
            .Columns("PrjProUnitPrices").DefaultValue = UserProposalUnitPrice
            .Columns("PrjProHideTotals").DefaultValue = UserProposalHideTotals
            .Columns("ProposalExpiration").DefaultValue = bidDate.AddDays(proposalExpDays)

            .Columns("prjProId").DefaultValue = 0
            .Columns("CorMaId").DefaultValue = woId

            .Columns("AllPayItems").DefaultValue = 1

        End With
    End Sub

    ''' <summary>
    ''' Returns "" when the clipboard holds no image. Otherwise it saves the image as PNG to a fixed
    ''' path, reads the bytes back and returns them, so callers get either a Byte() or a String and
    ''' must check which. The folder of that fixed path must already exist for the save to succeed.
    ''' </summary>
    Public Function UploadImageClipboard()
        Dim img As Image = Nothing
        If System.Windows.Forms.Clipboard.ContainsImage Then
            img = Clipboard.GetImage
        End If
        If img Is Nothing Then Return ""

        img.Save("C:\New folder\Temp.png", System.Drawing.Imaging.ImageFormat.Png)
        Dim picLen As UInt32
        Dim imageByte() As Byte = System.IO.File.ReadAllBytes("C:\New folder\Temp.png")
        Try
            Dim myFileStream As New System.IO.FileStream("C:\New folder\Temp.png", System.IO.FileMode.Open, IO.FileAccess.Read)
            picLen = myFileStream.Length
            ReDim imageByte(picLen)
            myFileStream.Read(imageByte, 0, picLen)
            myFileStream.Close()
            Return imageByte
        Catch ex As Exception
            XtraMessageBox.Show("There was an error: " & ex.Message, "Error",
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' File.ReadAllBytes sits outside the Try, so a missing or locked file throws to the caller
    ''' instead of showing the message box. Inside the Try, the buffer is resized to the stream
    ''' length and filled again from the file, and a failure there returns "".
    ''' </summary>
    Public Function UploadImage(fileName As String)

        Dim picLen As UInt32
        Dim imageByte() As Byte = System.IO.File.ReadAllBytes(fileName)
        Try
            Dim myFileStream As New System.IO.FileStream(fileName, System.IO.FileMode.Open, IO.FileAccess.Read)
            picLen = myFileStream.Length
            ReDim imageByte(picLen - 1)
            myFileStream.Read(imageByte, 0, picLen)
            myFileStream.Close()
            Return imageByte
        Catch ex As Exception
            XtraMessageBox.Show("There was an error: " & ex.Message, "Error",
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' The stream must support Length (be seekable) and is closed before returning, so the caller
    ''' cannot reuse it afterwards. On failure a message is shown and "" is returned in place of the
    ''' bytes.
    ''' </summary>
    Public Function UploadImageStream(fs As IO.Stream)

        Try
            Dim picLen As UInt32 = fs.Length
            Dim imageByte(picLen) As Byte
            fs.Read(imageByte, 0, picLen)
            fs.Close()

            Return imageByte
        Catch ex As Exception
            XtraMessageBox.Show("There was an error: " & ex.Message, "Error",
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Adds one pay item to a project and saves it right away. The method loads the project's pay
    ''' items through a new ClsPrjCmo, takes the next id from GetMaxValue with a floor of 10000, and
    ''' fills a new row. The quantity goes into the quantity, takeoff total and remaining columns,
    ''' and every money and billed field is 0. The status is 1, the row is unlocked, no change
    ''' request is linked, and the audit fields name curUser. UpdatePayItems then writes the row.
    ''' </summary>
    Public Sub AddPayItem(prjNu As Integer, payItemType As Integer, payItemNo As Integer, payItemDesc As String, payItemQty As Decimal, payItemUm As String)

        Dim clsCmoPrj As New ClsPrjCmo(prjNu, 1, 0)

        Dim dr As DataRow = clsCmoPrj.DT_CmoPayMa.NewRow
        dr("CmoPayId") = GetMaxValue("cmopayma", "CmoPayId", 10000)
        dr("CmoPayNo") = payItemNo
        dr("CmoPayDe") = payItemDesc
        dr("CmoPayQt") = payItemQty
        dr("CmoPayTakTot") = payItemQty
        dr("CmoPayUm") = payItemUm
        dr("PrjMaId") = prjNu
        dr("CmoPayCostUp") = 0
        dr("CmoPayCostTot") = 0
        dr("CmoPayQtyBilled") = 0
        dr("CmoPayQtyRem") = payItemQty
        dr("CmoPayTot") = 0
        dr("CmoPayTotBilled") = 0
        dr("PayItemType") = payItemType
        dr("CmoPayUp") = 0
        dr("CmoPayUpLock") = 0
        dr("CmoPayRetTot") = 0
        dr("CmoPayCostMargin") = 0
        dr("CmoPaySt") = 1
        dr("CmoPayUnitBal") = 0
        dr("CmoPayTotRem") = 0
        dr("CorMaId") = 0
        dr("AlvariaCrBy") = curUser
        dr("AlvariaCrByDa") = Now()
        dr("AlvariaMoBy") = curUser
        dr("AlvariaMoByDa") = Now()
        clsCmoPrj.DT_CmoPayMa.Rows.Add(dr)

        clsCmoPrj.UpdatePayItems()

    End Sub
    ''' <summary>
    ''' Links a contact to a project only once. The method reloads the project's existing links into
    ''' DT_PrjCnAdd and returns as soon as it finds contactId among them. Otherwise it adds a row
    ''' with a new id, floor 10000, and creation audit values, and saves it. For a project already
    ''' linked to contacts 12 and 15, adding 15 does nothing, while adding 20 inserts one row.
    ''' </summary>
    Public Sub AddtoPrjContacts(prjNu As Integer, contactId As Integer)

        DT_PrjCnAdd.Clear()
        Dim SQL As String = "SELECT * FROM prjcn WHERE PrjMaId=" & prjNu
        TA_PrjCnAdd.SelectCommand.CommandText = SQL
        FillDatatable(DT_PrjCnAdd, TA_PrjCnAdd, False)

        If DT_PrjCnAdd.Rows.Count = 0 Then
        Else
            For Each row In DT_PrjCnAdd.Rows
                Dim dt_conId As Integer = row("AddCoCnId")
                If contactId = dt_conId Then Exit Sub
            Next
        End If

        Dim DR As DataRow = DT_PrjCnAdd.NewRow
        DR("PrjMaId") = prjNu
        DR("AddCoCnId") = contactId
        ALVARIAValues(DR, True)

        DR("PrjCnId") = GetMaxValue("prjcn", "PrjCnId", 10000)

        DT_PrjCnAdd.Rows.Add(DR)
        UpdateDatatable(DT_PrjCnAdd, TA_PrjCnAdd, "")

    End Sub

    ''' <summary>
    ''' Returns the text between the first "[" and the next "]", which suits the text form of a
    ''' Color: "Color [Red]" gives "Red". Without a "[", the cut starts at index 0. Without a
    ''' closing "]", the computed length is negative and Substring throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Function ConvertGridviewColor(gridColor As String)

        Dim cutindex As Integer = gridColor.IndexOf("[")
        Dim result As String = gridColor.Substring(cutindex + 1, gridColor.IndexOf("]", cutindex + 1) - cutindex - 1)
        Return result

    End Function

    ''' <summary>
    ''' The timestamps are computed once, when this runs, so every row that later takes these
    ''' defaults shares the same creation and modification time.
    ''' </summary>
    Public Sub DefALVARIAValues(ByRef dt As DataTable)
        With dt
            .Columns("AlvariaCrBy").DefaultValue = curUser
            .Columns("AlvariaCrByDa").DefaultValue = DateTimeMySqlFormat(Now())
            .Columns("AlvariaMoBy").DefaultValue = curUser
            .Columns("AlvariaMoByDa").DefaultValue = DateTimeMySqlFormat(Now())
        End With
    End Sub

    ''' <summary>
    ''' With newRow True, both the creator and the modifier are written. Otherwise only the modifier
    ''' is updated, so the original creator and creation time stay as loaded.
    ''' </summary>
    Public Sub ALVARIAValues(ByRef dr As DataRow, Optional newRow As Boolean = False)
        If newRow Then
            dr("AlvariaCrBy") = curUser
            dr("AlvariaCrByDa") = DateTimeMySqlFormat(Now())
            dr("AlvariaMoBy") = curUser
            dr("AlvariaMoByDa") = DateTimeMySqlFormat(Now())
        Else
            dr("AlvariaMoBy") = curUser
            dr("AlvariaMoByDa") = DateTimeMySqlFormat(Now())
        End If

    End Sub

    ''' <summary>
    ''' This is the same rule as ALVARIAValues, for tables whose audit columns are named Created and
    ''' Modified; a table without them throws ArgumentException on the first assignment.
    ''' </summary>
    Public Sub CreatedAndModifiedValues(ByRef dr As DataRow, Optional newRow As Boolean = False)
        If newRow Then
            dr("CreatedBy") = curUser
            dr("Created") = DateTimeMySqlFormat(Now())
            dr("ModifiedBy") = curUser
            dr("Modified") = DateTimeMySqlFormat(Now())
        Else
            dr("ModifiedBy") = curUser
            dr("Modified") = DateTimeMySqlFormat(Now())
        End If

    End Sub

    ''' <summary>
    ''' This is the same rule again, for tables whose date columns are CreatedDate and ModifiedDate;
    ''' pick the variant whose column names match the table.
    ''' </summary>
    Public Sub CreatedAndModifiedByValues(ByRef dr As DataRow, Optional newRow As Boolean = False)
        If newRow Then
            dr("CreatedBy") = curUser
            dr("CreatedDate") = DateTimeMySqlFormat(Now())
            dr("ModifiedBy") = curUser
            dr("ModifiedDate") = DateTimeMySqlFormat(Now())
        Else
            dr("ModifiedBy") = curUser
            dr("ModifiedDate") = DateTimeMySqlFormat(Now())
        End If

    End Sub

    Public Sub WindowsDomainLogin(curCompany)
        Dim forceLowerCase As Boolean = True

        Dim d = Split(My.User.Name, "\")
        Dim netUser As String = d(1)
        Dim domain As String = d(0)

        If forceLowerCase Then
            If domain <> "CLIENTDOM" Then
            Else
                netUser = d(1) & "@clientdomain.example"
            End If
            DevExpress.XtraEditors.XtraMessageBox.Show(netUser)
        End If
    End Sub

    ''' <summary>
    ''' Loads the project row, its pay, cost and resource rows into a private DataSet, then deletes
    ''' child rows whose parent cannot be found and saves each table. Every query filters on this
    ''' PrjMaId, so the project-level checks delete rows only when the project row itself is gone;
    ''' in that case every pay, cost and resource row of the project goes.
    ''' </summary>
    Public Sub CleanPayItems(PrjMaId As Integer)
        Dim ds_cleanPay As New DataSet

        Dim dt_prjma As New DataTable
        Dim da_prjma As New MySqlDataAdapter

        Dim dt_pay As New DataTable
        Dim da_pay As New MySqlDataAdapter

        Dim dt_cos As New DataTable
        Dim da_cos As New MySqlDataAdapter

        Dim dt_res As New DataTable
        Dim da_res As New MySqlDataAdapter

        'Load datasets
        Dim SQL_prjma As String = "SELECT * FROM prjma WHERE PrjMaId=" & PrjMaId
        LoadData(ds_cleanPay, dt_prjma, da_prjma, SQL_prjma, "prjma", True)
        Dim SQL_cmopayma As String = "SELECT * FROM cmopayma WHERE PrjMaId=" & PrjMaId
        LoadData(ds_cleanPay, dt_pay, da_pay, SQL_cmopayma, "cmopayma", True)
        Dim SQL_cmocosma As String = "SELECT * FROM cmocosma WHERE PrjMaId=" & PrjMaId
        LoadData(ds_cleanPay, dt_cos, da_cos, SQL_cmocosma, "cmocosma", True)
        Dim SQL_resma As String = "SELECT * FROM cmoresma WHERE PrjMaId=" & PrjMaId
        LoadData(ds_cleanPay, dt_res, da_res, SQL_resma, "cmoresma", True)

        'Clean child to parent
        CleanForeignKeys(dt_cos, da_cos, "PrjMaId", dt_prjma, "PrjMaId")
        CleanForeignKeys(dt_res, da_res, "PrjMaId", dt_prjma, "PrjMaId")
        CleanForeignKeys(dt_pay, da_pay, "PrjMaId", dt_prjma, "PrjMaId")
        CleanForeignKeys(dt_cos, da_cos, "CmoPayId", dt_pay, "CmoPayId")
        CleanForeignKeys(dt_res, da_res, "CmoCosMaId", dt_cos, "CmoCosMaId")

    End Sub

    ''' <summary>
    ''' Each child row whose value in childColumn matches no parent primary key is marked deleted,
    ''' and UpdateDatatable then sends those deletes through TA_Child. The lookup goes through
    ''' parentTable's primary key, so parentKey is not read, and the parent table must have a key
    ''' set.
    ''' </summary>
    Public Sub CleanForeignKeys(ByRef DT_Child As DataTable, TA_Child As MySqlDataAdapter, childColumn As String, parentTable As DataTable, parentKey As String)

        For Each dr In DT_Child.Rows
            Dim parentRow As DataRow = parentTable.Rows.Find(dr(childColumn))
            If IsNothing(parentRow) Then
                dr.Delete()
            End If
        Next

        UpdateDatatable(DT_Child, TA_Child, "")
    End Sub

    ''' <summary>
    ''' The dropdowns are rebuilt before the contact info table is cleared and refilled, so both
    ''' reflect the current address book after the call.
    ''' </summary>
    Public Sub RefreshAddBookDropdowns()
        UpdateAddDrp()
        dtAddCoCnInfo.Clear()
        FillDatatable(dtAddCoCnInfo, taAddCoCnInfo, False)
    End Sub

    ''' <summary>
    ''' Copies every standard scope marked PrjProScopeStdDefault = 1 into a new scope row for the
    ''' project and change request. There is no duplicate check, so a second call imports the same
    ''' scopes again. The save runs after each added row, so a failure partway leaves the earlier
    ''' scopes saved.
    ''' </summary>
    Public Sub ImportScopesToPrj(prjNu As Integer, Optional ByVal CorMaId As Integer = 0)
        dtPrjScopesImport.Clear()
        FillDatatable(dtPrjScopesImport, taPrjScopesImport, False)

        For Each dr In dtDefScopes.Rows
            If dr("PrjProScopeStdDefault") = 1 Then
                Dim drPrjSc As DataRow = dtPrjScopesImport.NewRow
                drPrjSc("PrjProScopeType") = dr("PrjProScopeStdType")
                drPrjSc("PrjProScopeNu") = dr("PrjProScopeStdNu")
                drPrjSc("PrjProScopeDe") = dr("PrjProScopeStdDe")
                drPrjSc("PrjProScopeStdId") = dr("PrjProScopeStdId")
                drPrjSc("PrjMaId") = prjNu
                drPrjSc("CorMaId") = CorMaId
                ALVARIAValues(drPrjSc, True)
                dtPrjScopesImport.Rows.Add(drPrjSc)
                UpdateDatatable(dtPrjScopesImport, taPrjScopesImport, "")
            End If
        Next
    End Sub

    ''' <summary>
    ''' CONCAT_WS joins code and description with one space and skips a NULL part, so the code
    ''' "01-100" with the description "Concrete" gives "01-100 Concrete". Each call opens and closes
    ''' its own connection. When no row matches, ExecuteScalar returns Nothing.
    ''' </summary>
    Public Function GetCostAccountCodeDesc(Id As Integer, Optional truncate As Boolean = False) As String
        Dim accountCodeDesc As String = ""
        Dim sqlPrjDesc As String = "SELECT CONCAT_WS(' ',CmoCosAccCode,CmoCosAccDesc) 'CostAccountCodeDesc' FROM cmocosacc WHERE CmoCosAccId=" & Id

        Using sqlConn As New MySqlConnection(csPrirolio)
            sqlConn.Open()
            Dim cmd As New MySqlCommand(sqlPrjDesc, sqlConn)
            accountCodeDesc = cmd.ExecuteScalar
        End Using

        If truncate = True Then
            TruncPrjDesc(accountCodeDesc)
        End If

        Return accountCodeDesc

    End Function

    ''' <summary>
    ''' Reads the project description with a short-lived connection. With truncate set, TruncPrjDesc
    ''' shortens the local variable in place through ByRef, which is why its return value can be
    ''' ignored.
    ''' </summary>
    Public Function GetPrjDesc(prjNu As Integer, Optional truncate As Boolean = False) As String
        Dim prjDesc As String = ""
        Dim sqlPrjDesc As String = "SELECT PrjMaDe from prjma WHERE PrjMaId=" & prjNu

        Using sqlConn As New MySqlConnection(csPrirolio)
            sqlConn.Open()
            Dim cmd As New MySqlCommand(sqlPrjDesc, sqlConn)
            prjDesc = cmd.ExecuteScalar
        End Using

        If truncate = True Then
            TruncPrjDesc(prjDesc)
        End If

        Return prjDesc

    End Function

    ''' <summary>
    ''' Works like GetPrjDesc, but reads the description of a change request from corma.
    ''' </summary>
    Public Function GetWoDesc(CorMaId As Integer, Optional truncate As Boolean = False) As String
        Dim prjDesc As String

        Using sqlConn As New MySqlConnection(csPrirolio)
            sqlConn.Open()
            Dim sqlPrjDesc As String = "SELECT CorMaDe from corma WHERE CorMaId=" & CorMaId
            Dim cmd As New MySqlCommand(sqlPrjDesc, sqlConn)
            prjDesc = cmd.ExecuteScalar
        End Using

        If truncate = True Then
            TruncPrjDesc(prjDesc)
        End If

        Return prjDesc

    End Function

    ''' <summary>
    ''' prjDesc is ByRef, so the caller's variable is also cut; a 55-character description leaves
    ''' the first 40 characters both in the variable and in the result. Text of 40 characters or
    ''' fewer is returned unchanged.
    ''' </summary>
    Public Function TruncPrjDesc(ByRef prjDesc As String)
        'Truncates a project description to 40 characters
        If prjDesc.Length > 40 Then
            prjDesc = prjDesc.Substring(0, 40)
        Else

        End If
        Return prjDesc
    End Function

    ''' <summary>
    ''' Like TruncPrjDesc, but with a caller-chosen length. The caller's variable is also shortened
    ''' through ByRef.
    ''' </summary>
    Public Function TruncateString(ByRef StringText As String, TruncLength As Integer)
        If StringText.Length > TruncLength Then
            StringText = StringText.Substring(0, TruncLength)
        Else

        End If
        Return StringText
    End Function


    Public Sub OpenProjectTasks(prjNu As Integer, Optional ByVal PayItemId As Integer = 0, Optional ByVal CostItemId As Integer = 0)

        Try

            ' The description in the title is cut to 40 characters, so long project names fit on
            ' the tab.
            Dim docTitle As String = "Tasks - " & prjNu & " " & GetPrjDesc(prjNu, True)

            ' Floating windows are searched before docked ones. The first tasks window whose Tag
            ' matches the project number is activated.
            For Each xDoc As BaseDocument In mainForm.tabbedView.FloatDocuments
                If TypeOf xDoc.Control Is frmTasks AndAlso xDoc.Control.Tag = prjNu.ToString Then
                    mainForm.tabbedView.ActivateDocument(xDoc.Control)
                    Exit Sub
                End If
            Next

            For Each xDoc As BaseDocument In mainForm.tabbedView.Documents
                If TypeOf xDoc.Control Is frmTasks AndAlso xDoc.Control.Tag = prjNu.ToString Then
                    mainForm.tabbedView.ActivateDocument(xDoc.Control)
                    Exit Sub
                End If
            Next

            StartWaitForm(docTitle, "Loading...")

            ' A new window is built only after both searches miss. Its Tag holds the project
            ' number, so the next call for the same project finds and activates this window
            ' instead of opening another.
            Dim newTasks As New frmTasks
            newTasks.Text = docTitle
            newTasks.Tag = prjNu
            newTasks.MdiParent = mainForm
            newTasks.projectId = CStr(prjNu)
            newTasks.Show()
            StopWaitForm()
        Catch ex As Exception
            ' The inner exception is reported when one exists. This surfaces the real cause when a
            ' form's construction error arrives wrapped in another exception.
            SubmitException("Project Tasks", If(ex.InnerException, ex), "Could not load Project Tasks, please contact support.", "Load Project Tasks")
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same find-or-create pattern as OpenProjectTasks, for the project home form:
    ''' floating windows are searched first, then docked ones, matching on Tag against the project
    ''' number.
    ''' </summary>
    Public Sub OpenProject(prjNu As Integer, Optional ByVal PayItemId As Integer = 0, Optional ByVal CostItemId As Integer = 0)
        Try

            Dim projectMgmtTitle As String = "PM - " & prjNu & " " & GetPrjDesc(prjNu, True)

            For Each xDoc As BaseDocument In mainForm.tabbedView.FloatDocuments
                If TypeOf xDoc.Control Is frmProjectHome AndAlso xDoc.Control.Tag = prjNu.ToString Then
                    mainForm.tabbedView.ActivateDocument(xDoc.Control)
                    Exit Sub
                End If
            Next

            For Each xDoc As BaseDocument In mainForm.tabbedView.Documents
                If TypeOf xDoc.Control Is frmProjectHome AndAlso xDoc.Control.Tag = prjNu.ToString Then
                    mainForm.tabbedView.ActivateDocument(xDoc.Control)
                    Exit Sub
                End If
            Next

            StartWaitForm(projectMgmtTitle, "Loading...")

            Dim newPm As New frmProjectHome
            newPm.Text = projectMgmtTitle
            newPm.Tag = prjNu
            newPm.MdiParent = mainForm
            newPm.ProjectId = prjNu
            newPm.Show()

        Catch ex As Exception
            SubmitException("Project Management", If(ex.InnerException, ex), "Could not load Project, please contact support.", "Load Project")
        End Try

    End Sub

    ''' <summary>
    ''' Unlike OpenProject, existing windows are matched by Tag against the full title, which
    ''' includes the trimmed project description. If the project is renamed between calls, a second
    ''' cost model window opens. After the window is shown, a non-zero PayItemId or CostItemId
    ''' narrows the pay grid or the cost grid to that one item.
    ''' </summary>
    Public Sub OpenCostModel(prjNu As Integer, Optional ByVal PayItemId As Integer = 0, Optional ByVal CostItemId As Integer = 0)
        Try
            Dim CostModelTitle As String = "Cost Model " & prjNu & " " & GetPrjDesc(prjNu, True)

            StartWaitForm(CostModelTitle, "Loading...")


            For Each xDoc As BaseDocument In mainForm.tabbedView.FloatDocuments
                If Not xDoc.Control Is Nothing Then
                    If Convert.ToString(xDoc.Control.Tag) = CostModelTitle Then
                        mainForm.tabbedView.ActivateDocument(xDoc.Control)
                        Exit Sub
                    End If
                End If
            Next

            For Each xDoc As BaseDocument In mainForm.tabbedView.Documents
                If xDoc.Control.Tag Is Nothing Then
                Else
                    If xDoc.Control.Tag.ToString = CostModelTitle Then
                        mainForm.tabbedView.ActivateDocument(xDoc.Control)
                        StopWaitForm()
                        Exit Sub
                    End If
                End If

            Next

            Dim costModel As New frmPrjCmo(prjNu, 1, 0)
            costModel.Text = CostModelTitle
            costModel.Tag = CostModelTitle
            costModel.MdiParent = mainForm
            costModel.Show()


            If PayItemId = 0 Then
            Else
                ' For PayItemId 10025, the filter string is "[CmoPayId]=10025". The focused master
                ' row is then expanded so its detail rows are visible at once.
                costModel.dgvCmoPayMa.ActiveFilterString = "[CmoPayId]=" & PayItemId
                costModel.dgvCmoPayMa.ExpandMasterRow(costModel.dgvCmoPayMa.FocusedRowHandle)
            End If

            If CostItemId = 0 Then
            Else
                costModel.dgvCmoCosMa.ActiveFilterString = "[CmoCosMaId]=" & CostItemId
            End If

            StopWaitForm()

        Catch ex As Exception
            SubmitException("Cost Model", If(ex.InnerException, ex), "Could not load Cost Model, please contact support.", "Load Cost Model")
        End Try

    End Sub

    Public Sub Message()
        XtraMessageBox.Show("Works")
    End Sub

    ''' <summary>
    ''' Opens a folder in Windows Explorer, creating it when asked to or when the user agrees. The
    ''' path is quoted so that spaces survive as one argument, and trailing backslashes are removed
    ''' first: "C:\Jobs\" is passed as "C:\Jobs" in quotes. With NewDirectory True, MkDir throws an
    ''' IOException if the folder already exists.
    ''' </summary>
    Public Sub GoToDirectoryFolder(FolderDirectory As String, Optional NewDirectory As Boolean = False)
        If NewDirectory Then
            MkDir(FolderDirectory)
            System.Diagnostics.Process.Start("explorer.exe", """" & FolderDirectory.TrimEnd("\"c) & """")
        Else
            If Directory.Exists(FolderDirectory) = True Then
                Process.Start("explorer.exe", """" & FolderDirectory.TrimEnd("\"c) & """")
            Else
                If XtraMessageBox.Show("Could not locate Directory, Do you want to create it?.", "Go To Folder", MessageBoxButtons.YesNo) = vbYes Then
                    MkDir(FolderDirectory)
                    System.Diagnostics.Process.Start("explorer.exe", """" & FolderDirectory.TrimEnd("\"c) & """")
                Else
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' A failed MkDir shows a message but does not stop the method, so the open step still runs.
    ''' The path goes to Explorer unquoted, unlike in GoToDirectoryFolder.
    ''' </summary>
    Public Sub CreateDirectoryFolder(FolderDirectory As String, Optional OpenDirectoryFolder As Boolean = False)
        Try
            MkDir(FolderDirectory)
        Catch ex As Exception
            XtraMessageBox.Show("Could not locate Directory, Check your settings and try again.", "Go To Folder", MessageBoxButtons.OK)
        End Try

        If OpenDirectoryFolder Then
            System.Diagnostics.Process.Start("explorer.exe", FolderDirectory)
        Else

        End If
    End Sub

    ''' <summary>
    ''' An empty "SMTP Host" setting returns before anything is set up. Otherwise port, user name
    ''' and secret are read, and the MailKit EmailClient connects with StartTls and authenticates. A
    ''' connection failure only shows a message and the method continues. The System.Net.Mail client
    ''' is configured separately, from the module's smtpServer fields and the user's own
    ''' credentials, and only when it is Nothing and a host is set.
    ''' </summary>
    Public Sub SmtpSetup()
        'get smtp server settings
        SmtpHost = GetInstanceSetting("SMTP Host")
        If SmtpHost = "" Then
            Exit Sub
        Else
            SmtpPort = GetInstanceSetting("SMTP Port")
            SmtpUserName = GetInstanceSetting("SMTP Username")
            SmtpUserPassword = GetInstanceSetting("SMTP Secret")

            Try
                EmailClient.Connect(SmtpHost, SmtpPort, MailKit.Security.SecureSocketOptions.StartTls)

                EmailClient.Authenticate(SmtpUserName, SmtpUserPassword)

            Catch ex As Exception
                XtraMessageBox.Show("Could not setup email due to connection issues, check your internect connection and try again.", "Setup Email Setting")
            End Try

            If smtpServer Is Nothing Then
                If smtpServerHost IsNot Nothing Then
                    smtpServer = New SmtpClient
                    smtpServer.DeliveryMethod = SmtpDeliveryMethod.Network
                    smtpServer.Credentials = New Net.NetworkCredential(curUserEmail, curUserPw)
                    smtpServer.Port = smtpServerPort
                    smtpServer.Host = smtpServerHost
                    smtpServer.EnableSsl = smtpServerSsl
                    smtpServer.Timeout = 1000000
                Else
                End If
            End If
        End If

        If smtpServerCpanel = True Then
            Dim removeAtSymbol As String = Replace(curUserEmail, "@", "+")
        Else
        End If

    End Sub

    ''' <summary>
    ''' Reconfigures the shared lead-email client every time it is called. The credentials come from
    ''' defLeadEmail and defLeadEmailPw, and the host, port and SSL setting are the same fields the
    ''' user client uses. SmtpClient.Timeout is in milliseconds, so 1000000 is 1000 seconds, about
    ''' 16.7 minutes.
    ''' </summary>
    Public Sub SmtpSetupDefLeadEmail()
        Dim emailName As String
        If smtpServerCpanel = True Then
            Dim removeAtSymbol As String = Replace(curUserEmail, "@", "+")
            emailName = removeAtSymbol
        Else
            emailName = curUserEmail
        End If
        smtpServerDefLeadEmail.DeliveryMethod = SmtpDeliveryMethod.Network
        smtpServerDefLeadEmail.Credentials = New Net.NetworkCredential(defLeadEmail, defLeadEmailPw)
        smtpServerDefLeadEmail.Port = smtpServerPort
        smtpServerDefLeadEmail.Host = smtpServerHost
        smtpServerDefLeadEmail.EnableSsl = smtpServerSsl
        smtpServerDefLeadEmail.Timeout = 1000000
    End Sub
    ''' <summary>
    ''' Returns the next id value for a column of a data table
    ''' </summary>
    Public Function GetMaxValDT(dataTable As DataTable, idField As String, Optional ByVal valIncrement As Integer = 1, Optional ByVal valStart As Integer = 1000) As Object
        ' Only rows already loaded into the table are considered, not the database. With ids 1000
        ' and 1005 and the default increment, the result is 1006. An empty table gives valStart. A
        ' column holding only nulls makes Compute return DBNull, which is not numeric, so it also
        ' gives valStart.
        If dataTable.Rows.Count = 0 Then
            Return valStart
        Else
            Dim maxVal As Object
            maxVal = dataTable.Compute("MAX(" & idField & ")", "")
            If IsNumeric(maxVal) Then
                Return maxVal + valIncrement
            Else
                Return valStart 'Instance start, change per customer.
            End If
        End If
    End Function


    ''' <summary>
    ''' Opens the pay item history form modally, set up as a single-selection picker for the
    ''' project. payRowId is written only when the dialog was not cancelled and a row has focus;
    ''' otherwise the caller's value is left as it was, so a value preset before the call tells the
    ''' caller that nothing was chosen.
    ''' </summary>
    Public Sub PayItemDialog(fromPrj As Integer, ByRef payRowId As Integer)
        Dim PayItemForm As New frmPayHist(2, fromPrj)
        PayItemForm.Text = "Work Task Move"
        PayItemForm.pgrEditing.Visible = False
        PayItemForm.pgrPayItemHistory.Visible = False
        PayItemForm.pgrPayItems.Visible = False
        PayItemForm.dgvPayItemHist.OptionsSelection.MultiSelect = False
        PayItemForm.prjNu = fromPrj
        PayItemForm.pgrDialog.Visible = True
        PayItemForm.ShowDialog()

        If PayItemForm.DialogResult = DialogResult.Cancel Then
        Else
            If PayItemForm.dgvPayItemHist.GetFocusedDataRow() Is Nothing Then
            Else
                payRowId = PayItemForm.dgvPayItemHist.GetFocusedDataRow()("CmoPayId")
            End If
        End If

    End Sub

    Public Sub QuoteHistory(resLibId As Integer, resSelQty As Decimal)
    End Sub

    ''' <summary>
    ''' Strings shorter than 10 characters give "". Otherwise the result is built from the first
    ''' three characters, characters four to six, and the last four: "5551234567" becomes "(555)
    ''' 123-4567". Separators count as characters, so the input should be digits only. Nothing
    ''' throws a NullReferenceException on .Length.
    ''' </summary>
    Public Function FormatPhoneNumber(phoneNumber As String)
        Dim frmtPhoneNumber As String = ""
        Dim ph1 As String
        Dim ph2 As String
        Dim ph3 As String
        Dim LenPhNumber As Integer = phoneNumber.Length

        If LenPhNumber < 10 Then
        Else
            ph1 = Left(phoneNumber, 3)
            ph2 = Mid(phoneNumber, 4, 3)
            ph3 = Right(phoneNumber, 4)

            frmtPhoneNumber = "(" & ph1 & ") " & ph2 & "-" & ph3
        End If
        Return frmtPhoneNumber
    End Function

    ''' <summary>
    ''' The creation fields are filled only when AlvariaCrBy is still DBNull, so an existing
    ''' creator is kept.
    ''' </summary>
    Public Sub AlvariaMoByValuesDataRow(ByRef dr As DataRow)
        If IsDBNull(dr("AlvariaCrBy")) Then
            dr("AlvariaCrBy") = curUser
            dr("AlvariaCrByDa") = DateTimeMySqlFormat(Now())
        End If
        dr("AlvariaMoBy") = curUser
        dr("AlvariaMoByDa") = DateTimeMySqlFormat(Now())
    End Sub

    ''' <summary>
    ''' Opens a new mail message to a contact
    ''' </summary>
    ''' <param name="contactId"></param>
    ''' <param name="emailSubject"></param>
    Public Sub ClientEmail(contactId As Integer, emailSubject As String)
        ' Looks the contact up by primary key in dtAddCoCnInfo and builds a mailto URI whose body
        ' starts with the contact's full name and a comma. The URI is started through the shell,
        ' so the system's default mail handler opens it. A missing contact, where Find returns
        ' Nothing, or a null email cell ends in the "No Email Address" message.
        Try
            Dim dt_fullName As String = dtAddCoCnInfo.Rows.Find(contactId)("AddCnFnLn")
            Dim dt_emailAdress As String = dtAddCoCnInfo.Rows.Find(contactId)("AddCnEm")

            Dim emailText As String = dt_fullName & ","

            Dim sb As New System.Text.StringBuilder
            sb.Append("mailto:" & dt_emailAdress & "?")
            sb.Append("&subject=" & emailSubject)
            sb.Append("&body=" & emailText)
            sb.Append("&Attach=c:\mailattach.txt")
            Process.Start(New ProcessStartInfo(sb.ToString) With {.UseShellExecute = True})

        Catch ex As Exception
            XtraMessageBox.Show("No Email Address", "Email Contact", MessageBoxButtons.OK)
        End Try
    End Sub

    Public Sub NewPrjEmail(emailMessage As String, emailSubject As String)
        ' Only the Outlook setting sends anything. The Web and Cpanel cases, and any other value,
        ' return without action.
        Select Case emailApplication
            Case OfficeType.Outlook

                SendOutlookEmail(emailSubject, emailMessage)
            Case OfficeType.Web 'Web Mode


            Case OfficeType.Cpanel 'Cpanel Web Mode

        End Select

    End Sub

    Public Sub DeleteGoogleContacts(contactId As Integer, userEmail As String, userPw As String)
    End Sub

    Public Sub WebsiteLink(webAddress As String)
        Try
            ' UseShellExecute is set so the address is opened by whatever handler the system has
            ' registered for it, instead of being run as an executable. Any failure that is not
            ' handled by the Unix branch shows the warning.
            Dim linkInfo As New ProcessStartInfo With {.FileName = webAddress, .UseShellExecute = True}
            Try
                Process.Start(linkInfo)
            Catch When Environment.OSVersion.Platform = PlatformID.Unix
                ' Mono's shell start never reaches the desktop's handler, so the link or file goes to xdg-open itself,
                ' with the separators of a path here.
                Process.Start("xdg-open", """" & webAddress.Replace("\", "/") & """")
            End Try
        Catch ex As Exception
            XtraMessageBox.Show("Browser Error, please check map link and try again.", "Website Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' updates Contact phone fields based on phone table DetailIds.
    ''' </summary>
    Public Sub UpdateContactPhones()
        For Each dr As DataRow In DT_AddCoCn.Rows
            For Each dr2 In DT_AddCnPh.Rows
                If dr2("AddCoCnId") = dr("AddCoCnId") Then
                    If IsDBNull(dr2("AddCnPhNu")) Then
                        Continue For
                    Else
                        Select Case dr2("AddCnPhTy")
                            Case AddCnPhType.DirectLine
                                dr("AddCnPhDirect") = dr2("AddCnPhNu")
                            Case AddCnPhType.Mobile
                                dr("AddCnPhMob") = dr2("AddCnPhNu")
                            Case AddCnPhType.Fax
                                dr("AddCnPhFax") = dr2("AddCnPhNu")
                        End Select
                    End If
                End If
            Next
        Next
        UpdateDatatable(DT_AddCoCn, TA_AddCoCn, "")
    End Sub

    ''' <summary>
    ''' Returns the current maximum of the field plus 0.01, or 1 for an empty table. A maximum of
    ''' 3.07 gives 3.08, and 2.99 gives 3.00. Only rows already in the DataTable are considered.
    ''' </summary>
    Public Function GetLastCondExcNumber(dt As DataTable, field As String)
        Dim lastNumber As Decimal
        If dt.Rows.Count = 0 Then
            lastNumber = 1
        Else
            lastNumber = dt.Compute("Max(" & field & ")", Nothing) + 0.01
        End If
        Return lastNumber
    End Function


End Module
