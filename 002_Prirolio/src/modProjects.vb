' Gathers project-level actions for the desktop UI. It reads prjma and corma rows by id, builds
' location text and map or route links for the browser, adds proposal rows for chosen contacts,
' opens project documents, and saves or restores grid layouts. Data moves between MySQL and
' module-level DataTables and adapters declared outside this module, such as dtProjects,
' dtMyProjects and dtGridLayout, which methods here fill or update in turn. Most document openers
' build a caption from the project id and description, return early when CheckForForm finds that
' caption, and then add a form to the main form's document manager. Links taken from stored fields
' get an https scheme when they lack one, and must parse as absolute http or https URIs before
' they are opened.
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.Dashboard.Win
Imports DevExpress.DashboardCommon
Imports CaltaBex.modPrirolio
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Security.Permissions
Imports System.Reflection
Imports System.Net.Http
Imports System.Text.Json
Imports System.Text.RegularExpressions

Module modProjects
    Public projectMask As String
    Private ReadOnly _httpClient As New HttpClient()
    ''' <summary>
    ''' Compile Project Location info from PrjMa Table From PrjMaLoc, PrjMaLocCity, PRjMaLocState, PrjMaLocZip
    ''' </summary>

    Function GetProjectLocation(p_TargetProject As Integer)

        ' Builds one display string for a project's location from its prjma row. A non-blank
        ' LocationCoordinates value wins and is returned unchanged. Otherwise the address parts
        ' are joined, but only when PrjMaLoc is non-blank, so a row with a city and no street
        ' yields an empty string. The project must exist, because a missing row comes back as
        ' Nothing and is indexed at once.
        Dim drTargetRow As DataRow = GetProjectDataRow(p_TargetProject)

        Dim prj_Location As String = ""

        If drTargetRow("LocationCoordinates") Is DBNull.Value OrElse
   String.IsNullOrEmpty(drTargetRow("LocationCoordinates").ToString()) Then
            ' Construct the location string from individual fields
            If drTargetRow("PrjMaLoc") Is DBNull.Value OrElse String.IsNullOrEmpty(drTargetRow("PrjMaLoc").ToString()) Then
            Else
                ' Example: PrjMaLoc "Lot 4", city "Elm", state "TX" and zip "100" give "Lot 4,
                ' Elm, TX 100"; the zip is joined with a space, not a comma. City and state are
                ' skipped only when DBNull, and prj_Location is already non-empty here, so an
                ' empty city string still adds its comma.
                prj_Location = prj_Location & drTargetRow("PrjMaLoc").ToString()

                If Not drTargetRow("PrjMaLocCity") Is DBNull.Value Then
                    prj_Location = prj_Location &
                       If(prj_Location = "", "", ", ") &
                       drTargetRow("PrjMaLocCity").ToString()
                End If

                If Not drTargetRow("PrjMaLocState") Is DBNull.Value Then
                    prj_Location = prj_Location &
                       If(prj_Location = "", "", ", ") &
                       drTargetRow("PrjMaLocState").ToString()
                End If

                If Not drTargetRow("PrjMaLocZip") Is DBNull.Value Then
                    prj_Location = prj_Location & " " & drTargetRow("PrjMaLocZip").ToString()
                End If
            End If
        Else

            ' Use the LocationCoordinates if they exist
            prj_Location = drTargetRow("LocationCoordinates").ToString()

        End If

        Return prj_Location

    End Function

    ''' <summary>
    ''' Lets the user pick contacts and adds one proposal row per selected contact to dtProposals,
    ''' saving and logging each row as it goes. woId 0 means a project proposal; any other value
    ''' names a change order whose CorMaDe becomes the proposal name. Nothing is added when the
    ''' dialog is cancelled.
    ''' </summary>
    Public Sub AddPrjBidders(ByVal p_ProjectId As Integer, _
                             dtProposals As DataTable, _
                             taProposals As MySqlConnector.MySqlDataAdapter, _
                             Optional woId As Integer = 0)

        Dim bidderName As String

        Using diaAddBidders As New diaSelectContacts

            ' The dialog works on a copy, so ticking Selected never touches the shared
            ' dtAddCoCnInfo, and the selection is read back from the dialog's own table.
            diaAddBidders.dtSelectContacts = dtAddCoCnInfo.Copy
            diaAddBidders.taSelectContacts = taAddCoCnInfo
            diaAddBidders.ShowDialog()

            If diaAddBidders.DialogResult = DialogResult.Cancel Then Exit Sub

            bidderName = "Proposal" ' Default name for the new proposal

            Dim gvSelectContacts As GridView = diaAddBidders.dgvSelectContacts

            'dtSelectContacts = Selected contacts
            Dim drSelectedAddCoCnInfo As DataRow() = diaAddBidders.dtSelectContacts.Select("Selected=True")

            Dim drPrj As DataRow = GetProjectDataRow(p_ProjectId)

            ' The project's current PrjStPhId is read once and stamped on every new proposal as
            ' PrjProStId.
            Dim PrjStPhId As Integer = drPrj("PrjStPhId")

            ' Loop thru Selected Contacts 
            For Each NewBidder As DataRow In drSelectedAddCoCnInfo

                Dim p_AddCoCnId As Integer = NewBidder("AddCoCnId")  ' From selected contacts list
                Dim p_CompanyId As Integer = NewBidder("AddCoNu")    ' From selected contacts list

                ' A contact that already has a row in dtProposals gets a "Revised" name. Example:
                ' contact 57 already listed with woId 0 gives "Revised Proposal"; with woId 12
                ' whose CorMaDe is "Roof" it gives "Revised Roof", while a first proposal gives
                ' just "Roof". New rows go into dtProposals inside this loop, so later iterations
                ' see them too.
                If dtProposals.Select("AddCoCnId=" & p_AddCoCnId).Count > 0 Then
                    If woId = 0 Then
                        bidderName = "Revised Proposal"
                    Else
                        Dim drChangeOrder As DataRow = GetChangeOrderDataRow(woId)
                        bidderName = "Revised " & drChangeOrder("CorMaDe")
                    End If
                Else
                    If woId = 0 Then
                        bidderName = "Proposal"
                    Else
                        Dim drChangeOrder As DataRow = GetChangeOrderDataRow(woId)
                        bidderName = drChangeOrder("CorMaDe")

                    End If
                End If

                'Setup New Bidder record
                Dim dr As DataRow = dtProposals.NewRow

                ' The key comes from GetMaxValue on prjprocn.PrjProCnId, with 10000 as its third
                ' argument, and is set before the row joins the table.
                dr("PrjProCnId") = MySqlConnections.GetMaxValue("prjprocn", "PrjProCnId", 10000)
                dr("PrjProStId") = PrjStPhId
                dr("prjProDe") = bidderName
                dr("PrjMaId") = p_ProjectId
                dr("CompanyId") = p_CompanyId
                dr("AddCoCnId") = p_AddCoCnId

                ALVARIAValues(dr, True)

                dtProposals.Rows.Add(dr)

                ' Save so the new bidder is logged in Project View/History.
                UpdateDatatable(dtProposals, taProposals, "")

                ' The id is read after the save, so the history entry points at the stored
                ' proposal. Saving happens once per contact, so a failure partway leaves the
                ' earlier contacts already saved.
                Dim rv As Integer = dr("PrjProCnId")

                AddEventHistory("Add Proposal", _
                           "Added Proposal for " & GetCompanyNameFromContact(p_AddCoCnId) & " to Project " & GetPrjDesc(p_ProjectId, False), _
                               "Proposal", rv, p_ProjectId, "", "", False)


            Next

        End Using

    End Sub

    ''' <summary>
    ''' Refills dtMyProjects for the signed-in user through the Prirolio_MyProjects stored
    ''' procedure, passing CurUserId. The table is cleared first so old rows do not linger. The
    ''' connection is never opened here because the adapter's Fill opens and closes a closed
    ''' connection itself.
    ''' </summary>
    Sub LoadMyProjects()
        dtMyProjects.Clear()

        Using csALVARIA As New MySqlConnector.MySqlConnection(csPrirolio)
            Using cmdALVARIA As New MySqlConnector.MySqlCommand("Prirolio_MyProjects", csALVARIA)
                cmdALVARIA.CommandType = CommandType.StoredProcedure
                cmdALVARIA.Parameters.Add("@pUserId", MySqlConnector.MySqlDbType.Int32).Value = CurUserId

                ' Fill MyProjects Table with my projects.
                Using dadALVARIA As New MySqlConnector.MySqlDataAdapter(cmdALVARIA)
                    dadALVARIA.Fill(dtMyProjects)
                End Using
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' The project filter is written into the shared taMyTasks select parameter before
    ''' FillDatatable runs, so the fill uses it. The value stays on the adapter for later fills.
    ''' </summary>
    Sub LoadMyTasks(Project As String)

        taMyTasks.SelectCommand.Parameters("@pProject").Value = Project
        FillDatatable(dtMyTasks, taMyTasks, True)

    End Sub

    ''' <summary>
    ''' Shows the new-project dialog modally. ProjectId is ByRef and is written only when the dialog
    ''' is not cancelled, so on cancel the caller's variable keeps its old value.
    ''' </summary>
    Sub AddProject(ByRef ProjectId As Integer)
        Using ProjectEdit As New frmEditProject(False)
            ProjectEdit.ShowDialog()

            If ProjectEdit.DialogResult = DialogResult.Cancel Then
                Exit Sub
            End If

            ProjectId = ProjectEdit.p_Project

        End Using

    End Sub

    ''' <summary>
    ''' Opens the same form as AddProject, but with True passed to its constructor. The project id
    ''' is set before ShowDialog, so it is in place when the form loads.
    ''' </summary>
    Sub OpenProjectEditDialog(ProjectId As Integer)
        Using ProjectEdit As New frmEditProject(True)
            With ProjectEdit
                .StartPosition = FormStartPosition.CenterParent
                .Text = "Edit Project"
                .p_Project = ProjectId
            End With

            ProjectEdit.ShowDialog()
        End Using

    End Sub


    ''' <summary>
    ''' Opens the focused grid row's PrjMaPlanRoomLink in the browser, so a row must be focused.
    ''' When the link is DBNull the user may store the clipboard text instead; it is saved through
    ''' UpdateProjects but not opened in this call.
    ''' </summary>
    Sub PrjPlanroomLink(dgv As GridView)

        Dim drPrj As DataRow = dgv.GetFocusedDataRow
        Dim URL As String

        If drPrj.IsNull("PrjMaPlanRoomLink") Then
            Dim ClipboardLink As String = ""
            If My.Computer.Clipboard.ContainsText Then
                ClipboardLink = My.Computer.Clipboard.GetText()
                If XtraMessageBox.Show("No Plan Room Link has been entered, Do you want To paste current clipboard value?.",
                                       "Plan Room Link", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                    ' The pasted text is stored as it is, without the scheme and URI checks that
                    ' run before opening.
                    drPrj("PrjMaPlanRoomLink") = ClipboardLink
                    UpdateProjects()

                End If
                Exit Sub
            Else
                XtraMessageBox.Show("No Plan Room Link has been entered.", "Plan Room Link", MessageBoxButtons.OK)
                Exit Sub
            End If

        End If

        URL = drPrj("PrjMaPlanRoomLink").ToString().Trim()

        If Not URL.StartsWith("http://", StringComparison.OrdinalIgnoreCase) AndAlso
           Not URL.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
            URL = "https://" & URL
        End If

        Dim urlUri As Uri = Nothing
        ' TryCreate rejects text that is not an absolute URI, and the scheme test keeps anything
        ' but http and https from reaching the shell.
        If Not Uri.TryCreate(URL, UriKind.Absolute, urlUri) OrElse
           (urlUri.Scheme <> Uri.UriSchemeHttp AndAlso urlUri.Scheme <> Uri.UriSchemeHttps) Then
            XtraMessageBox.Show("Plan Room link is not a valid web address.", "Plan Room Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Try
            ' UseShellExecute hands the URL to the system's handler for it; on .NET Core this
            ' setting defaults to False, so it is set explicitly.
            Dim psi As New ProcessStartInfo() With {
            .FileName = urlUri.AbsoluteUri,
            .UseShellExecute = True ' This ensures the default browser is used
        }
            Process.Start(psi)
        Catch When Environment.OSVersion.Platform = PlatformID.Unix
            ' Mono's shell start never reaches the desktop's handler, so the link goes to xdg-open itself.
            Process.Start("xdg-open", """" & urlUri.AbsoluteUri & """")
        Catch ex As Exception
            XtraMessageBox.Show("Browser Error, please check Plan Room link And Try again.", "Plan Room Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the shared dtProjects through taProjects, passing clearData straight through as
    ''' FillDatatable's third argument.
    ''' </summary>
    Public Sub RefreshProjects(Optional ByVal clearData As Boolean = True)
        FillDatatable(CaltaBex.modPrirolio.dtProjects,
                      CaltaBex.modPrirolio.taProjects,
                      clearData)
    End Sub

    ''' <summary>
    ''' Sets one project's PrjStPhId with a parameterized UPDATE. The command carries no connection
    ''' and is handed to UpdateDirectSql to run. An id with no matching row changes nothing.
    ''' </summary>
    Public Sub UpdateProjectPhaseStatus(ByVal projectId As Integer, ByVal prjPhStId As Integer)

        Using cmd As New MySqlConnector.MySqlCommand("UPDATE prjma SET PrjStPhId = @StatusPhase WHERE PrjMaId = @PrjMaId")
            cmd.Parameters.Add("@StatusPhase", MySqlConnector.MySqlDbType.Int32).Value = prjPhStId
            cmd.Parameters.Add("@PrjMaId", MySqlConnector.MySqlDbType.Int32).Value = projectId
            UpdateDirectSql(cmd)
        End Using

    End Sub

    ''' <summary>
    ''' Loads one prjma row by id into a fresh DataTable and returns it, or Nothing when no row
    ''' matches. The row belongs to that private table, so edits to it do not reach dtProjects or
    ''' the database unless a caller saves it. The id is an Integer, so the built SQL holds only
    ''' digits.
    ''' </summary>
    Public Function GetProjectDataRow(ByVal ProjectId As Integer) As DataRow

        Dim sSql As String
        Dim dtSql As New DataTable
        Dim dadSql As MySqlConnector.MySqlDataAdapter

        sSql = "Select * FROM prjma WHERE PrjMaId=" & ProjectId

        Using csALVARIA As New MySqlConnector.MySqlConnection(csPrirolio)
            csALVARIA.Open()
            Dim cmdALVARIA As New MySqlConnector.MySqlCommand(sSql, csALVARIA)
            dadSql = New MySqlConnector.MySqlDataAdapter(cmdALVARIA)
            dadSql.Fill(dtSql)
        End Using

        If dtSql.Rows.Count = 0 Then Return Nothing

        Dim dr As DataRow
        dr = dtSql.Rows.Item(0)
        Return dr

    End Function

    ''' <summary>
    ''' Follows the same pattern as GetProjectDataRow, for one corma row keyed by CorMaId;
    ''' AddPrjBidders reads its CorMaDe.
    ''' </summary>
    Public Function GetChangeOrderDataRow(ByVal ChangeOrderId As Integer) As DataRow

        Dim sSql As String
        Dim dtSql As New DataTable
        Dim dadSql As MySqlConnector.MySqlDataAdapter

        sSql = "Select * FROM corma WHERE CorMaId=" & ChangeOrderId

        Using csALVARIA As New MySqlConnector.MySqlConnection(csPrirolio)
            csALVARIA.Open()
            Dim cmdALVARIA As New MySqlConnector.MySqlCommand(sSql, csALVARIA)
            dadSql = New MySqlConnector.MySqlDataAdapter(cmdALVARIA)
            dadSql.Fill(dtSql)
        End Using

        If dtSql.Rows.Count = 0 Then Return Nothing

        Dim dr As DataRow
        dr = dtSql.Rows.Item(0)
        Return dr

    End Function

    ''' <summary>
    ''' Opens bid results as a document in the main form's document manager, one per project. The
    ''' caption "Bid Results &lt;id&gt; &lt;desc&gt;" is checked with CheckForForm first, and the
    ''' method returns if that caption is found. The user control is docked inside a borderless,
    ''' non-top-level host form before it is added.
    ''' </summary>
    Public Sub OpenBidResults(ProjectId As Integer)

        Dim pn As String = ProjectId & " " & GetPrjDesc(ProjectId, False)
        Dim formName As String = "Bid Results " & ProjectId & " " & GetPrjDesc(ProjectId, False)

        If CheckForForm(formName) = True Then
            Exit Sub
        End If

        Dim uc As New frmUserControl
        Dim ucPrjBids As New xucPrjBids

        With ucPrjBids
            .Parent = uc
            .Dock = DockStyle.Fill
            .prjNu = ProjectId
            .prjDesc = pn
            .Show()
        End With

        With uc
            .Text = formName
            .Tag = formName
            .TopLevel = False
            .FormBorderStyle = FormBorderStyle.None
            .Show()
        End With

        Dim upm As BaseDocument
        upm = mainForm.documentManager.View.AddDocument(uc)

    End Sub

    ''' <summary>
    ''' Opens a map for a project row, choosing in order: non-blank LocationCoordinates, then a
    ''' stored PrjMaLocGoogle link, then a search link built from the address parts. Each column's
    ''' existence is checked first, so rows from tables lacking some columns still work. With no
    ''' address at all, the user may store the clipboard text as PrjMaLocGoogle; it is saved but not
    ''' opened in this call.
    ''' </summary>
    Sub PrjMapLink(ByVal drPrjInfo As DataRow)

        If drPrjInfo Is Nothing Then
            Exit Sub
        End If

        ' Check for LocationCoordinates
        If drPrjInfo.Table.Columns.Contains("LocationCoordinates") AndAlso
           Not drPrjInfo("LocationCoordinates") Is DBNull.Value Then

            Dim LocationCoordinates As String = drPrjInfo("LocationCoordinates").ToString().Trim()
            If LocationCoordinates <> "" Then
                OpenGoogleMaps(LocationCoordinates)
                Exit Sub  ' Exit the subroutine if coordinates are used
            End If
        End If

        ' Check for an existing Google Maps link stored in the project table
        Dim prjMapLinkGoogle As String = ""
        If drPrjInfo.Table.Columns.Contains("PrjMaLocGoogle") AndAlso Not IsDBNull(drPrjInfo("PrjMaLocGoogle")) Then
            prjMapLinkGoogle = drPrjInfo("PrjMaLocGoogle").ToString().Trim()
        End If

        ' Use stored Google link if present, otherwise auto-generate from address
        If prjMapLinkGoogle = "" Then
            Dim prjMapLoc As String = If(drPrjInfo.Table.Columns.Contains("PrjMaLoc") AndAlso Not IsDBNull(drPrjInfo("PrjMaLoc")),
                                         drPrjInfo("PrjMaLoc").ToString().Trim(), "")

            If prjMapLoc = "" Then
                If My.Computer.Clipboard.ContainsText Then
                    Dim ClipboardLink As String = My.Computer.Clipboard.GetText().Trim()
                    If ClipboardLink <> "" Then
                        If XtraMessageBox.Show(
                        "No Map Link has been entered, Do you want To paste current clipboard value?.",
                        "Map Link", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                            drPrjInfo("PrjMaLocGoogle") = ClipboardLink
                            UpdateProjects()
                        End If
                    End If
                Else
                    XtraMessageBox.Show("No Map Link has been entered.", "Map Link", MessageBoxButtons.OK)
                End If

                Exit Sub
            End If

            Dim prjMapLocCity As String = If(drPrjInfo.Table.Columns.Contains("PrjMaLocCity") AndAlso Not IsDBNull(drPrjInfo("PrjMaLocCity")),
                                             drPrjInfo("PrjMaLocCity").ToString().Trim(), "")

            Dim prjMapLocState As String = If(drPrjInfo.Table.Columns.Contains("PrjMaLocState") AndAlso Not IsDBNull(drPrjInfo("PrjMaLocState")),
                                              drPrjInfo("PrjMaLocState").ToString().Trim(), "")

            Dim prjMapLocZip As String = If(drPrjInfo.Table.Columns.Contains("PrjMaLocZip") AndAlso Not IsDBNull(drPrjInfo("PrjMaLocZip")),
                                            drPrjInfo("PrjMaLocZip").ToString().Trim(), "")

            ' Example: PrjMaLoc "Lot 4", city "Elm", state "TX" and an empty zip format to "Lot 4
            ' Elm, TX ", and Trim drops the trailing space. EscapeDataString then turns the spaces
            ' into %20 and the comma into %2C, so the text fits safely into the q value.
            Dim addressText As String = String.Format("{0} {1}, {2} {3}", prjMapLoc, prjMapLocCity, prjMapLocState, prjMapLocZip).Trim()

            prjMapLinkGoogle = "https://maps.google.com/?q=" & Uri.EscapeDataString(addressText)
        End If

        ' Validate and ensure we have a usable URL
        If String.IsNullOrWhiteSpace(prjMapLinkGoogle) Then
            XtraMessageBox.Show("No Map Link has been entered.", "Map Link", MessageBoxButtons.OK)
            Exit Sub
        End If

        Dim candidateUrl As String = prjMapLinkGoogle
        If Not candidateUrl.StartsWith("http://", StringComparison.OrdinalIgnoreCase) AndAlso
           Not candidateUrl.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
            candidateUrl = "https://" & candidateUrl
        End If

        Dim urlUri As Uri = Nothing
        If Not Uri.TryCreate(candidateUrl, UriKind.Absolute, urlUri) OrElse
           (urlUri.Scheme <> Uri.UriSchemeHttp AndAlso urlUri.Scheme <> Uri.UriSchemeHttps) Then
            XtraMessageBox.Show("Map link is not a valid web address.", "Map Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Try
            WebsiteLink(urlUri.AbsoluteUri)
        Catch ex As Exception
            XtraMessageBox.Show("Browser Error, please check map link And try again.", "Map Link", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' The link opens through WebsiteLink, which reports a failed start itself.
    ''' </summary>
    Public Sub OpenGoogleMaps(ByVal coordinates As String)
        ' A blank value throws ArgumentException, so callers must check first; PrjMapLink only
        ' passes a trimmed, non-empty value. The coordinates are escaped, so "1.5,2.5" goes into
        ' the query as 1.5%2C2.5.
        If String.IsNullOrWhiteSpace(coordinates) Then
            ' Validate that the coordinate string is not empty
            Throw New ArgumentException("Coordinates cannot be blank.", NameOf(coordinates))
        End If

        ' Modify URL for Google Maps to focus on the coordinates
        Dim url As String = "https://www.google.com/maps?q=" & Uri.EscapeDataString(coordinates.Trim())

        ' Open the URL in the default web browser
        WebsiteLink(url)
    End Sub

    ''' <summary>
    ''' Reads a lat,lng pair from the clipboard and returns it, or returns an empty string with the
    ''' reason in errorMessage. Callers tell success from failure by the empty return. errorMessage
    ''' is cleared at the start, so a stale message never survives a success.
    ''' </summary>
    Public Function PasteCoordinatesFromClipboard(Optional ByRef errorMessage As String = "") As String
        ' Clear out any previous error message.
        errorMessage = ""
        Dim empty As String = ""

        Try
            ' Make sure the clipboard has text.
            If Not Clipboard.ContainsText() Then
                errorMessage = "Clipboard does not contain text."
                Return empty
            End If

            Dim clipboardText As String = Clipboard.GetText().Trim()
            If String.IsNullOrWhiteSpace(clipboardText) Then
                errorMessage = "Clipboard is empty."
                Return empty
            End If

            ' Remove any incidental spaces.
            clipboardText = clipboardText.Replace(" ", "")

            ' Use a regex to validate that the text is in the form of a lat,lng pair.
            ' Examples of valid values: "37.7749,-122.4194" or "-33.8688,151.2093"
            Dim pattern As String = "^-?\d{1,3}\.\d+,-?\d{1,3}\.\d+$"
            ' The pattern requires a decimal point in both numbers, so "37,-122" fails while
            ' "37.0,-122.0" passes. Spaces were removed first, so "37.7, -122.4" also passes. Up
            ' to three integer digits are allowed, which is why the ranges are checked again
            ' below.
            If Not System.Text.RegularExpressions.Regex.IsMatch(clipboardText, pattern) Then
                errorMessage = "Clipboard does not contain valid coordinates (lat,lng)."
                Return empty
            End If

            ' Split the text based on the comma.
            Dim parts() As String = clipboardText.Split(","c)
            ' InvariantCulture keeps "." as the decimal separator whatever the user's locale,
            ' matching the pattern above. Decimal keeps the digits as typed, so "1.50" is returned
            ' as "1.50".
            Dim lat As Decimal = Decimal.Parse(parts(0), Globalization.CultureInfo.InvariantCulture)
            Dim lng As Decimal = Decimal.Parse(parts(1), Globalization.CultureInfo.InvariantCulture)

            ' Perform additional validations on the coordinate ranges.
            If lat < -90 OrElse lat > 90 Then
                ' Example: "95.0,10.0" matches the pattern but stops here with the latitude
                ' message.
                errorMessage = "Latitude must be between -90 and 90."
                Return empty
            End If

            If lng < -180 OrElse lng > 180 Then
                errorMessage = "Longitude must be between -180 and 180."
                Return empty
            End If

            ' If all validations pass, return the coordinate string.
            Return lat.ToString(Globalization.CultureInfo.InvariantCulture) & "," & _
                   lng.ToString(Globalization.CultureInfo.InvariantCulture)

        Catch ex As Exception
            ' Any exception, including one from clipboard access, becomes the message, followed by
            ' the empty return below.
            errorMessage = ex.Message
        End Try

        Return empty
    End Function


    ''' <summary>
    ''' Opens one directions link per distinct destination, each starting from the same primary
    ''' location, and optionally a single page pinning all of them. Destinations are trimmed; blanks
    ''' and the primary itself are dropped, and duplicates are removed ignoring case while keeping
    ''' first-seen order. travelMode must not be Nothing, since it is trimmed for every link.
    ''' </summary>
    Public Sub ShowRoutesFromPrimaryLocation(ByVal primaryLocation As String, _
                                             ByVal locations As IEnumerable(Of String), _
                                             Optional ByVal travelMode As String = "driving", _
                                             Optional ByVal showPinsMap As Boolean = False)

        Dim primary As String = (If(primaryLocation, String.Empty)).Trim()
        If String.IsNullOrWhiteSpace(primary) Then
            Throw New ArgumentException("Primary location Is required.", NameOf(primaryLocation))
        End If

        If locations Is Nothing Then
            Throw New ArgumentNullException(NameOf(locations))
        End If

        Dim destinations As New List(Of String)
        Dim seen As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        ' Example: primary "Yard" with "Site A", " site a ", "", "yard" and "Site B" leaves the
        ' destinations "Site A" and "Site B", so two links open.
        For Each location In locations
            Dim trimmed As String = (If(location, String.Empty)).Trim()
            If String.IsNullOrWhiteSpace(trimmed) Then
                Continue For
            End If

            If String.Equals(trimmed, primary, StringComparison.OrdinalIgnoreCase) Then
                Continue For
            End If

            If seen.Contains(trimmed) Then
                Continue For
            End If

            seen.Add(trimmed)
            destinations.Add(trimmed)
        Next

        If destinations.Count = 0 Then
            Throw New ArgumentException("At least one destination location Is required.", NameOf(locations))
        End If

        For Each destination In destinations
            ' Uses the api=1 form of a Google Maps directions URL. Each value is escaped, and
            ' travelMode is lowercased, so "Driving" and "driving" give the same link.
            Dim mapLink As String = "https://www.google.com/maps/dir/?api=1" & _
                                    "&origin=" & Uri.EscapeDataString(primary) & _
                                    "&destination=" & Uri.EscapeDataString(destination) & _
                                    "&travelmode=" & Uri.EscapeDataString(travelMode.Trim().ToLowerInvariant())

            WebsiteLink(mapLink)
        Next

        If showPinsMap Then
            ' The pins page gets the filtered list, so it shows the same places the links did,
            ' plus the primary.
            ShowPinsOverviewMap(primary, destinations)
        End If

    End Sub

    ''' <summary>
    ''' Writes a standalone Leaflet page to a file in the temp folder, named with a 32-hex-digit
    ''' GUID so each call gets a new file, and opens it through WebsiteLink. Scripts, tiles and
    ''' marker icons load from public CDNs when the page opens. Each address is geocoded in the
    ''' browser through the Nominatim control, so nothing is looked up from this process.
    ''' </summary>
    Private Sub ShowPinsOverviewMap(ByVal primary As String, ByVal destinations As List(Of String))

        Dim htmlPath As String = IO.Path.Combine(IO.Path.GetTempPath(), "prirolio-map-pins-" & Guid.NewGuid().ToString("N") & ".html")

        Dim htmlBuilder As New Text.StringBuilder()
        htmlBuilder.AppendLine("<!doctype html>")
        htmlBuilder.AppendLine("<html><head><meta charset=""utf-8""><title>Project Locations</title>")
        htmlBuilder.AppendLine("<meta name=""viewport"" content=""width=device-width, initial-scale=1.0"">")
        htmlBuilder.AppendLine("<link rel=""stylesheet"" href=""https://unpkg.com/leaflet@1.9.4/dist/leaflet.css"" />")
        htmlBuilder.AppendLine("<style>html,body,#map{height:100%;margin:0;} .label-primary{font-weight:700;color:#1f6f2a;} .label-secondary{font-weight:600;color:#1e4ea8;}</style>")
        htmlBuilder.AppendLine("</head><body><div id=""map""></div>")
        htmlBuilder.AppendLine("<script src=""https://unpkg.com/leaflet@1.9.4/dist/leaflet.js""></script>")
        htmlBuilder.AppendLine("<script src=""https://unpkg.com/leaflet-control-geocoder@2.4.0/dist/Control.Geocoder.js""></script>")
        htmlBuilder.AppendLine("<script>")
        htmlBuilder.AppendLine("const map = L.map('map').setView([39.5,-98.35], 4);")
        htmlBuilder.AppendLine("L.tileLayer('https://{s}.tile.openstreetmap.org/{z}/{x}/{y}.png', {maxZoom: 19, attribution: '&copy; OpenStreetMap'}).addTo(map);")
        htmlBuilder.AppendLine("const primaryIcon = new L.Icon({iconUrl:'https://raw.githubusercontent.com/pointhi/leaflet-color-markers/master/img/marker-icon-green.png',shadowUrl:'https://cdnjs.cloudflare.com/ajax/libs/leaflet/1.9.4/images/marker-shadow.png',iconSize:[25,41],iconAnchor:[12,41],popupAnchor:[1,-34],shadowSize:[41,41]});")
        htmlBuilder.AppendLine("const secondaryIcon = new L.Icon({iconUrl:'https://raw.githubusercontent.com/pointhi/leaflet-color-markers/master/img/marker-icon-blue.png',shadowUrl:'https://cdnjs.cloudflare.com/ajax/libs/leaflet/1.9.4/images/marker-shadow.png',iconSize:[25,41],iconAnchor:[12,41],popupAnchor:[1,-34],shadowSize:[41,41]});")
        htmlBuilder.AppendLine("const geocoder = L.Control.Geocoder.nominatim();")
        htmlBuilder.AppendLine("const bounds = L.latLngBounds([]);")
        htmlBuilder.AppendLine("function addGeocodedMarker(address, isPrimary){")
        htmlBuilder.AppendLine("  geocoder.geocode(address, function(results){")
        htmlBuilder.AppendLine("    if(!results || results.length===0){ return; }")
        htmlBuilder.AppendLine("    const location = results[0].center;")
        htmlBuilder.AppendLine("    const cssClass = isPrimary ? 'label-primary' : 'label-secondary';")
        htmlBuilder.AppendLine("    const marker = L.marker(location, {icon: isPrimary ? primaryIcon : secondaryIcon}).addTo(map);")
        htmlBuilder.AppendLine("    marker.bindPopup('<span class=""'+cssClass+'"">'+address+'</span>');")
        htmlBuilder.AppendLine("    marker.bindTooltip(address, {permanent:true, direction:'top', offset:[0,-20], opacity:0.85});")
        htmlBuilder.AppendLine("    bounds.extend(location);")
        ' Geocoding replies can arrive in any order. Each marker widens the bounds and the view
        ' refits, so the map ends up framing every address that was found, while an address with
        ' no result is skipped without a message.
        htmlBuilder.AppendLine("    if(bounds.isValid()){ map.fitBounds(bounds.pad(0.25)); }")
        htmlBuilder.AppendLine("  });")
        htmlBuilder.AppendLine("}")
        ' Addresses go into double-quoted JavaScript strings, so they pass through EscapeJs first.
        htmlBuilder.AppendLine("addGeocodedMarker(""" & EscapeJs(primary) & """, true);")
        For Each destination In destinations
            htmlBuilder.AppendLine("addGeocodedMarker(""" & EscapeJs(destination) & """, false);")
        Next
        htmlBuilder.AppendLine("</script></body></html>")

        ' WriteAllText writes UTF-8, matching the page's meta charset, so non-ASCII addresses
        ' display as typed.
        IO.File.WriteAllText(htmlPath, htmlBuilder.ToString())

        WebsiteLink(htmlPath)

    End Sub

    ''' <summary>
    ''' Backslashes are doubled before quotes are escaped; in the other order, the backslash added
    ''' before each quote would be doubled too. Example: a"b\c becomes a\"b\\c.
    ''' </summary>
    Private Function EscapeJs(ByVal value As String) As String
        Return value.Replace("\", "\\").Replace("""", "\""")
    End Function


    ''' <summary>
    ''' Builds a text from the project id and description, adding PrjMaOwnNu in parentheses when it
    ''' is not DBNull, e.g. "105 Roof Job (A-7)", and passes it as NewPrjEmail's second argument.
    ''' </summary>
    Sub PrjEmail(drPrjInfo As DataRow)

        Dim PrjEmail As String = ""

        If IsDBNull(drPrjInfo("PrjMaOwnNu")) Then
            PrjEmail = drPrjInfo("PrjMaId") & " " & drPrjInfo("PrjMaDe")
        Else
            PrjEmail = drPrjInfo("PrjMaId") & " " & drPrjInfo("PrjMaDe") & " (" & drPrjInfo("PrjMaOwnNu") & ")"
        End If

        NewPrjEmail("", PrjEmail)

    End Sub


    ''' <summary>
    ''' Returns the project's folder under defDirectory. With NewDirectory the folder name becomes
    ''' "&lt;PrjMaId&gt; &lt;PrjMaDe&gt;" and is written to the row's ItDirId, but the row is not
    ''' saved here. Otherwise ItDirId is used, falling back to the id when it is DBNull or empty;
    ''' for example, id 105 with no ItDirId gives defDirectory &amp; "105\". Only the
    ''' existing-directory branches add a trailing backslash.
    ''' </summary>
    Public Function GetPrjDirectory(ByVal drPrj As DataRow,
                                    Optional ByVal NewDirectory As Boolean = False) As String

        Dim curDirectory As String = ""

        If NewDirectory Then
            ' if new directory, then update Project table with new directory name
            curDirectory = drPrj("PrjMaId") & " " & drPrj("PrjMaDe")
            drPrj("ItDirId") = curDirectory
        Else
            ' .. else use existing directory.
            If IsDBNull(drPrj("ItDirId")) Then
                curDirectory = drPrj("PrjMaId") & "\"
            ElseIf drPrj("ItDirId") = "" Then
                curDirectory = drPrj("PrjMaId") & "\"
            Else
                curDirectory = drPrj("ItDirId") & "\"
            End If
        End If

        Return defDirectory & curDirectory

    End Function

    ''' <summary>
    ''' Opens the proposals document for a project, or for one change order when woId is not 0. The
    ''' change order row comes from v_corma and names the document "&lt;WorkOrderTypeDesc&gt;
    ''' &lt;CorMaId&gt; &lt;CorMaDe&gt;". A woId with no row fails at Rows(0) and lands in the
    ''' Catch, which reports the error through SubmitException.
    ''' </summary>
    Public Sub LoadPrjProposals(prjId As Integer, woId As Integer)
        Try

            Dim proposalForm As New frmProposals
            Dim prjDesc As String = GetPrjDesc(prjId, True)
            Dim formName As String

            Dim dt_Wo As New DataTable
            Dim dad_Wo As New MySqlConnector.MySqlDataAdapter
            Dim sSql_Wo As String = "SELECT * FROM v_corma WHERE CorMaId=" & woId
            Dim dr_Wo As DataRow = Nothing

            If woId = 0 Then
                formName = "Proposals " & prjId & " " & prjDesc
            Else
                LoadDataSimple(dt_Wo, dad_Wo, sSql_Wo, "v_corma")
                dr_Wo = dt_Wo.Rows(0)
                formName = dr_Wo!WorkOrderTypeDesc & " " & dr_Wo!CorMaId & " " & dr_Wo!CorMaDe
                proposalForm.drWo = dr_Wo
            End If

            ' The form object already exists at this point, but nothing is shown when a document
            ' with this caption is already open.
            If CheckForForm(formName) = True Then
                Exit Sub
            End If

            With proposalForm
                .prjDesc = prjDesc
                .prjNu = prjId
                .drWo = dr_Wo
                .woId = woId
                .TopLevel = False
                .Dock = DockStyle.Fill
                .FormBorderStyle = FormBorderStyle.None
                .Text = formName
            End With

            OpenForm(proposalForm, formName)

        Catch ex As Exception
            SubmitException("Proposals",
                            ex,
                            "Could not load Project, please contact support.",
                            "Load Project")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the change order list for a project row as a document captioned "CO - &lt;id&gt;
    ''' &lt;desc&gt;". The duplicate check runs before StartWaitForm, so an early return leaves no
    ''' wait form. StopWaitForm is called on both the success path and the error path.
    ''' </summary>
    Public Sub OpenPrjChangeOrders(dr_prj As DataRow)

        Try
            Dim prjId As Integer = dr_prj("PrjMaId")
            Dim prjDesc As String = dr_prj("PrjMaDe")
            Dim prjNuDesc As String = prjId & " " & prjDesc
            Dim formName As String = "CO - " & prjId & " " & GetPrjDesc(prjId, True)

            If CheckForForm(formName) = True Then
                Exit Sub
            End If

            StartWaitForm(formName, "Loading...")

            Dim uc As New frmUserControl

            Dim xuc As New xucWorkOrders

            With xuc
                .Parent = uc
                .Dock = DockStyle.Fill
                .PrjMaId = prjId
                .prjNuDesc = prjNuDesc
                .prjDesc = prjDesc
                .drPrjInfo = dr_prj
                .changeorder = "%"
                .Show()
            End With

            With uc
                .Text = formName
                .Tag = formName
                .TopLevel = False
                .FormBorderStyle = FormBorderStyle.None
                .Show()
            End With

            Dim upm As BaseDocument
            upm = mainForm.documentManager.View.AddDocument(uc)
            StopWaitForm()
        Catch ex As Exception
            StopWaitForm()
            SubmitException("Change Orders",
                            ex, "Could not load Change Order, please contact support.", "Load Change Order")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the resource dashboard for one project, passing the id through the dashboard's
    ''' parProject parameter before the form shows it. TruncPrjDesc is called on the description
    ''' before it goes into the caption used for the duplicate check.
    ''' </summary>
    Public Sub PrjResources(dr_prj As DataRow)

        Dim prjId As Integer = dr_prj("PrjMaId")
        Dim prjDesc As String = dr_prj("PrjMaDe")

        TruncPrjDesc(prjDesc)

        Dim formName As String = "Resource Analysis - " & prjId & " " & prjDesc

        If CheckForForm(formName) = True Then
            Exit Sub
        End If

        Dim prjdb As Dashboard = New Win_Dashboards.dbPrjResources
        prjdb.Parameters("parProject").Value = prjId

        Dim dbFrm As New frmDashboard(1)

        Try
            With dbFrm
                .PrirolioDashboard = prjdb
                .Text = formName
                .Show()
            End With

            Dim upm As BaseDocument
            upm = mainForm.documentManager.View.AddDocument(dbFrm)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Restores the view's layout from a layout file embedded in this assembly, not from a layout
    ''' saved in the database.
    ''' </summary>
    Public Sub ResetPrjLayout(grc As GridControl,
                             dgv As GridView,
                             fileName As String)

        ' Desired layout to use
        Dim sPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        ' GetExecutingAssembly returns the assembly holding this module, so the layout file must
        ' be embedded in this project.
        Dim sAssembly As Assembly = System.Reflection.Assembly.GetExecutingAssembly
        ' The resource name must match the embedded resource name exactly, including the "Prirolio."
        ' prefix and the file extension. GetManifestResourceStream returns Nothing when no
        ' resource has that name.
        Using fileStream As Stream = sAssembly.GetManifestResourceStream("Prirolio." & fileName)

            dgv.RestoreLayoutFromStream(fileStream)
        End Using

        Try

        Catch ex As Exception

            Dim st As New System.Diagnostics.StackTrace(ex, True)

            SubmitException("modGridView", ex, "Layout could not be reset.  Please contact support.", "")

        End Try

    End Sub

    ''' <summary>
    ''' Adds a grid layout row and then stores the view's current layout in it. A system layout is
    ''' always shared and needs no input. A user layout asks for a description, stops on an empty
    ''' answer, and is shared only if the user says yes. The row records the view's Name as the
    ''' form, its ViewCaption as the grid name, and curUser as the owner.
    ''' </summary>
    Public Sub CreateDevGridLayout(ByRef dgv As GridView,
                                   ByRef layoutId As Integer,
                                   Optional ByRef SystemLayout As Boolean = False)

        Dim LayoutDescription As String = ""
        Dim GridForm As String
        Dim GridName As String
        Dim [shared] As Integer = 0

        If SystemLayout Then

            If IsDBNull(dgv.ViewCaption) Then
                LayoutDescription = dgv.Name
                GridForm = dgv.Name
                GridName = dgv.Name
            Else
                LayoutDescription = dgv.ViewCaption
                GridForm = dgv.Name
                GridName = dgv.ViewCaption
            End If

            [shared] = 1

        Else

            If IsDBNull(dgv.ViewCaption) Then
                LayoutDescription = dgv.Name
                GridForm = dgv.Name
                GridName = dgv.Name
            Else
                LayoutDescription = dgv.ViewCaption
                GridForm = dgv.Name
                GridName = dgv.ViewCaption
            End If

            LayoutDescription = XtraInputBox.Show("Enter Layout Description", "New Layout", "My New Layout")

            If LayoutDescription = String.Empty Then

                XtraMessageBox.Show("Please enter a description for the layout", "Save New Layout", MessageBoxButtons.OK)
                Exit Sub

            End If

            If XtraMessageBox.Show("Do you want to share this layout?", "Save New Layout", MessageBoxButtons.YesNo) = DialogResult.Yes Then [shared] = 1
        End If

        Dim dr As DataRow = dtGridLayout.NewRow

        dr("alvaria_grid_Form") = GridForm
        dr("AlvariaGridName") = GridName
        dr("alvaria_grid_Desc") = LayoutDescription
        dr("alvaria_grid_AddCoCnId") = curUser
        dr("alvaria_grid_Global") = [shared]
        dtGridLayout.Rows.Add(dr)

        UpdateGridLayout()

        ' layoutId is ByRef and is replaced with the key the new row holds after the save.
        ' SaveGridLayout then refetches that row and writes the layout text into it.
        layoutId = dr("alvaria_grid_Id")

        SaveGridLayout(dgv, layoutId)

    End Sub

    ''' <summary>
    ''' Writes every pending change in the shared dtGridLayout through taGridLayout.
    ''' </summary>
    Public Sub UpdateGridLayout()

        'UpDateGridLayout in db
        UpdateDatatable(dtGridLayout, taGridLayout, "")

    End Sub

    ''' <summary>
    ''' Serializes the view's layout as text into its alvaria_grid row. dtGridLayout is first
    ''' refilled with parGridId set to the id, and Rows.Find needs the table's primary key. When no
    ''' row matches, the user may create one; that goes through CreateDevGridLayout and back into
    ''' this method with the new id.
    ''' </summary>
    Public Sub SaveGridLayout(ByRef dgv As GridView,
                                  ByRef layoutId As Integer,
                                  Optional ByVal SystemLayout As Boolean = False)

        parGridId.Value = layoutId
        FillDatatable(dtGridLayout, taGridLayout, True)
        Dim drCurrent As DataRow = dtGridLayout.Rows.Find(layoutId)

        If IsNothing(drCurrent) Then
            If XtraMessageBox.Show("No Grid is selected, do you want to create a new Layout for this Grid?", "Save Grid",
                                   MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' The GetMaxValue result is only a starting value, since CreateDevGridLayout
                ' overwrites layoutId after its save.
                layoutId = CInt(GetMaxValue("alvaria_grid", "alvaria_grid_Id", 10000))
                CreateDevGridLayout(dgv, layoutId, False)
            Else
            End If
            Exit Sub
        End If

        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()

        'Save Layout to a temporary stream
        dgv.SaveLayoutToStream(stream)

        Dim reader As StreamReader = New StreamReader(stream)
        ' Writing into the MemoryStream moves the position past the data, so it is reset before
        ' reading. The reader's default UTF-8 matches the StreamWriter used when loading.
        stream.Seek(0, SeekOrigin.Begin)
        Dim layoutStr = reader.ReadToEnd()

        drCurrent("alvaria_grid_Layout") = layoutStr

        UpdateGridLayout()

    End Sub

    ''' <summary>
    ''' Restores a saved layout by writing its text into a memory stream and handing that stream to
    ''' the view. Flush is needed so the writer's buffer reaches the stream, and the position goes
    ''' back to 0 so the restore reads from the start. Any failure is reported through
    ''' SubmitException rather than thrown.
    ''' </summary>
    Public Sub LoadDevGridPrjLayout(gridLayoutId As Integer,
                                    ByRef dgv As GridView)

        Try
            Dim drLayout As DataRow

            drLayout = GetLayoutRow(gridLayoutId)

            ' A missing layout row leaves the view as it is.
            If IsNothing(drLayout) Then Exit Sub

            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim writer As StreamWriter = New StreamWriter(stream)
            Dim layout As Object = drLayout("alvaria_grid_Layout")

            writer.Write(layout)
            writer.Flush()
            stream.Position = 0

            dgv.RestoreLayoutFromStream(stream)

        Catch ex As Exception

            SubmitException("modGridView",
                            ex, "Layout could not be loaded.  Please contact support.", "")

        End Try

    End Sub

    ''' <summary>
    ''' Holds the outcome of one geocoding lookup. Latitude and Longitude are nullable, so a result
    ''' can carry no coordinates rather than zeros, while Success, Status and ErrorMessage describe
    ''' how the lookup went.
    ''' </summary>
    Public Class GeocodeResult
        Public Property Success As Boolean
        Public Property Status As String
        Public Property Latitude As Decimal?
        Public Property Longitude As Decimal?
        Public Property FormattedAddress As String
        Public Property ErrorMessage As String
    End Class


End Module
