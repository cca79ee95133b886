Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports Newtonsoft.Json
Imports System.Globalization
Imports System.IO
Imports System.Net.Http
Imports System.Windows.Forms
''' <summary>
''' Holds session-wide state shared by the rest of the program: connection strings, the current
''' user, and DataTable/adapter pairs that stay loaded between forms. It also provides helpers that
''' load those tables, write changes back with the current user stamped on the connection, look up
''' Google Maps distances, copy grid rows to the clipboard, and create, copy and rename project
''' folders.
''' </summary>
Public Module modPrirolio

#Region "Schemas"
    ''' <summary>
    ''' Most loaders, fills and updates in this module open connections with this string. It has no
    ''' initial value, so it must be assigned before any of them runs.
    ''' </summary>
    Public csPrirolio As String
    ''' <summary>
    ''' Only RunPrirolioSqlScript uses this string.
    ''' </summary>
    Public csPrirolioMySqlAdmin As String
    ''' <summary>
    ''' The If operator falls back to the inline string only when the app setting is missing, which
    ''' is when AppSettings returns Nothing. A setting that is present but empty is kept as it is.
    ''' </summary>
    Public csPrirolioOperations As String = If(Configuration.ConfigurationManager.AppSettings("csPrirolioOperations"), "Server=db.example;Port=3306;Database=mydatabase;Uid=myusername;Pwd=mypassword;" & vbCrLf)
    Public csPrirolioSystem As String = If(Configuration.ConfigurationManager.AppSettings("csPrirolioSystem"), "Server=db.example;Port=3306;Database=mydatabase;Uid=myusername;Pwd=mypassword;" & vbCrLf)
    Public csPrirolioGlobal As String
#End Region

    Public SessionId As Integer
    Public MinimumVersion As String


    Public parPrjFillStatus, parPrjFillState As MySqlParameter
    Public defMarkup As Decimal

#Region "Users"
    Public CurUserId As Integer
    Public CurUserName As String

    Public drUserCompany() As DataRow
    Public drPrirolioUser As DataRow
    ''' <summary>
    ''' GoToFolder passes this row to SetUserDirectory, which writes UserDirectory into it.
    ''' </summary>
    Public drUser As DataRow

#End Region

    ''' <summary>
    ''' Set by SetUserDirectory with a trailing backslash. GoToFolder checks that it exists before
    ''' it creates a missing project folder.
    ''' </summary>
    Public defDirectory As String


    Public TimeTrackingModule As String
    Public UserTimeTracking As String


#Region "Projects"

    Public dsProjects As DataSet = New DataSet()
    ''' <summary>
    ''' UpdateProjects saves dtProjects through this adapter, using sqlPrjFill as the statement the
    ''' command builder reads.
    ''' </summary>
    Public taProjects As MySqlDataAdapter = New MySqlDataAdapter()
    Public dtProjects As DataTable = New DataTable()

    Public dtMyProjects As DataTable = New DataTable
    Public taTemplateProjects As MySqlDataAdapter = New MySqlDataAdapter()
    Public dtTemplateProjects As DataTable = New DataTable()

    Public dtPrjStatusCount As DataTable = New DataTable()
    Public taPrjStatusCount As MySqlDataAdapter = New MySqlDataAdapter()

    Public dtPrirolioUser As DataTable = New DataTable
    Public taPrirolioUser As MySqlDataAdapter = New MySqlDataAdapter

    Public dtUser As DataTable = New DataTable
    Public taUser As MySqlDataAdapter = New MySqlDataAdapter

    Public UserProjectSecurity As Integer = 1

    ''' <summary>
    ''' LoadDefScopes loads this table with the filter PrjMaId=0. ImportScopesToPrj then uses its
    ''' schema and adapter as the target for new project scope rows.
    ''' </summary>
    Public dtPrjScopesImport As DataTable = New DataTable()
    Public taPrjScopesImport As MySqlDataAdapter = New MySqlDataAdapter()

    ''' <summary>
    ''' An empty Columns collection marks the table as not yet loaded. LoadDefScopes does a full
    ''' load in that case and otherwise only refills.
    ''' </summary>
    Public dtDefScopes As DataTable = New DataTable()
    Public taDefScopes As MySqlDataAdapter = New MySqlDataAdapter()


    Public dtScopeGroup As DataTable = New DataTable()
    Public taScopeGroup As MySqlDataAdapter = New MySqlDataAdapter()

    ''' <summary>
    ''' LoadDefScopes binds this editor to dtScopeGroup through SetupEntity.
    ''' </summary>
    Public rilScopeGroup As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit = New RepositoryItemGridLookUpEdit
    Public dtProjectFolders As DataTable = New DataTable()
    Public taProjectFolders As MySqlDataAdapter = New MySqlDataAdapter()
    Public rilProjectSoftCostType As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit = New RepositoryItemGridLookUpEdit
    Public dtProjectSoftCostType As DataTable = New DataTable()
    Public taProjectSoftCostType As MySqlDataAdapter = New MySqlDataAdapter()
    Public rilProjectSoftCostCalcType As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit = New RepositoryItemGridLookUpEdit
    Public dtProjectSoftCostCalcType As DataTable = New DataTable()
    Public taProjectSoftCostCalcType As MySqlDataAdapter = New MySqlDataAdapter()
    Public rilProjectSoftCostItem As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit = New RepositoryItemGridLookUpEdit
    Public dtProjectSoftCostItem As DataTable = New DataTable()
    Public taProjectSoftCostItem As MySqlDataAdapter = New MySqlDataAdapter()

#End Region

#Region "Entity"
    Public dsEntity As DataSet = New DataSet()
    Public dtEntity As DataTable = New DataTable()
    Public taEntity As MySqlDataAdapter = New MySqlDataAdapter()

    Public dtEntityItems As DataTable = New DataTable()
    Public taEntityItems As MySqlDataAdapter = New MySqlDataAdapter()

#End Region

#Region "Settings"
    Public dtInstanceSettings As DataTable = New DataTable()
    Public taInstanceSettings As MySqlDataAdapter = New MySqlDataAdapter()
    Public sqlInstanceSettings As String = "SELECT * FROM settings_instance"

    Public dtProjectSettings As DataTable = New DataTable()
    Public taProjectSettings As MySqlDataAdapter = New MySqlDataAdapter()
    Public sqlProjectSettings As String = "SELECT * FROM settings_project"
#End Region

#Region "Estimate"

    ''' <summary>
    ''' Used as the update statement in UpdateProjects. When it is empty, UpdateDatatable falls back
    ''' to the adapter's select text.
    ''' </summary>
    Public sqlPrjFill As String
    Public directoryDefEstimateTemplate As String

#End Region

#Region "Copy Paste Items"
    Public sqlCopiedPayItems As String
    ''' <summary>
    ''' Copy buffer: AddCopiedPayItems adds rows to it and PastePayItems reads each row back into a
    ''' project.
    ''' </summary>
    Public DT_CopiedPayItems As DataTable = New DataTable()
    ''' <summary>
    ''' AddCopiedPayItems writes into this adapter's SelectCommand.CommandText. A SelectCommand
    ''' therefore has to be assigned before the first copy.
    ''' </summary>
    Public TA_CopiedPayItems As MySqlDataAdapter = New MySqlDataAdapter()

    Public sqlCopiedCostItems As String
    Public DT_CopiedCostItems As DataTable = New DataTable()
    Public TA_CopiedCostItems As MySqlDataAdapter = New MySqlDataAdapter()

    Public sqlCopiedResItems As String
    Public DT_CopiedResItems As DataTable = New DataTable()
    Public TA_CopiedResItems As MySqlDataAdapter = New MySqlDataAdapter()

    Public copiedPayItemPrj As Integer
    Public copiedCostItemPrj As Integer

    ''' <summary>
    ''' Passed as the increment to each pay item copy in PastePayItems.
    ''' </summary>
    Public UserPayItemIncrement As Integer = 1

#End Region



    Public googlePrirolioAlvariaKey As String = "YOUR_GOOGLE_API_KEY"
    Public googlePrirolioKeyAlvariaSecret As String = "YOUR_GOOGLE_CLIENT_SECRET"

    ''' <summary>
    ''' GetGoogleMapsDistanceAndDuration fails with "Google API key is required." when this is
    ''' blank.
    ''' </summary>
    Public googleMapsApiKey As String = "YOUR_GOOGLE_MAPS_API_KEY"
    ''' <summary>
    ''' Request paths such as "maps/api/geocode/json" are appended directly to this value, so a
    ''' configured base URL must end with "/".
    ''' </summary>
    Public googleMapsBaseUrl As String = If(Configuration.ConfigurationManager.AppSettings("GoogleMapsBaseUrl"), "https://maps.googleapis.com/")
    ''' <summary>
    ''' Sets the splitter to topSize percent of the control height. For example, a height of 600
    ''' with topSize 25 gives 600 × 0.25 = 150.
    ''' </summary>
    Public Sub SetSplitWidth(spl As DevExpress.XtraEditors.SplitContainerControl, topSize As Integer)
        Dim ySplit As Double
        ySplit = spl.Height * (topSize / 100)
        ' The Double is converted implicitly to the Integer position, so 601 × 0.25 = 150.25
        ' becomes 150.
        spl.SplitterPosition = ySplit
    End Sub
    ''' <summary>
    ''' Runs the stored procedure for one item id. Any failure is shown in a message box and not
    ''' rethrown, so callers carry on as if the sync succeeded.
    ''' </summary>
    Public Sub SyncProjectSettings(ItemId As Integer)
        Try
            Using connection As New MySqlConnection(csPrirolio)
                connection.Open()
                Dim CommandText As String = "CALL Prirolio_SyncProjectSettings(" & ItemId & ")"
                Dim command As New MySqlCommand(CommandText, connection)
                command.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Sync Error: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads audit events for one object name, or for all names when objectName is blank, newest
    ''' first. The result goes into a new DataTable that is bound to the grid, and then the view's
    ''' captions, date format and widths are set.
    ''' </summary>
    Public Sub LoadEventHistory(grid As DevExpress.XtraGrid.GridControl, view As DevExpress.XtraGrid.Views.Grid.GridView, objectName As String)

        Dim sql As String =
            "SELECT  " &
                "EventId, " &
                "EventDescription, " &
                "EventDate, " &
                "UserId, " &
                "UserName, " &
                "EventType,  " &
                "ObjectName, " &
                "ObjectId, " &
                "OldValue, " &
                "NewValue, " &
                "SessionId, " &
                "EventNote " &
            "FROM event_history " &
            "WHERE (@ObjectName = '' OR ObjectName = @ObjectName) " &
            "ORDER BY EventDate DESC;"

        Dim dt As New DataTable()

        Using connection As New MySqlConnection(csPrirolio)
            Using command As New MySqlCommand(sql, connection)
                ' Blank or whitespace input becomes "", which makes the "@ObjectName = ''" branch
                ' of the WHERE clause true for every row. Other input is trimmed and must equal
                ' ObjectName.
                command.Parameters.Add(
                "@ObjectName",
                MySqlDbType.VarChar,
                255
            ).Value =
                If(String.IsNullOrWhiteSpace(objectName), "", objectName.Trim())

                Using da As New MySqlDataAdapter(command)
                    da.Fill(dt)
                End Using
            End Using
        End Using

        ' A new DataTable is bound on every call, so the grid never shows rows from an earlier
        ' filter.
        grid.DataSource = dt

        ' Indexing a missing column by name returns Nothing, so the formatting is skipped when the
        ' view has produced no columns.
        If view.Columns.Count > 0 Then
            view.Columns("EventId").Caption = "Event ID"

            view.Columns("EventDate").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            view.Columns("EventDate").DisplayFormat.FormatString = "yyyy-MM-dd HH:mm:ss"
            view.Columns("EventDate").SortOrder = DevExpress.Data.ColumnSortOrder.Descending

            view.Columns("EventDescription").Width = 220
            view.Columns("UserName").Width = 180
            view.Columns("EventType").Width = 120
            view.Columns("ObjectName").Width = 140
            view.Columns("OldValue").Width = 200
            view.Columns("NewValue").Width = 200
            view.Columns("EventNote").Width = 280
        End If

        view.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Returns True and fills miles and minutes for the first origin/destination pair of a Distance
    ''' Matrix request. On any failure it returns False with errorMessage set. Each endpoint may be
    ''' coordinates, an address or an http(s) Maps link, and ResolveLocationForDistanceMatrix turns
    ''' it into something the API accepts.
    ''' </summary>
    Public Function GetGoogleMapsDistanceAndDuration(originInput As String,
                                                 destinationInput As String,
                                                 ByRef miles As Decimal,
                                                 ByRef minutes As Decimal,
                                                 Optional ByRef errorMessage As String = "") As Boolean

        ' The outputs are reset first, so every False return leaves miles and minutes at 0.
        miles = 0
        minutes = 0
        errorMessage = ""

        If String.IsNullOrWhiteSpace(originInput) Then
            errorMessage = "Origin is required."
            Return False
        End If

        If String.IsNullOrWhiteSpace(destinationInput) Then
            errorMessage = "Destination is required."
            Return False
        End If

        If String.IsNullOrWhiteSpace(googleMapsApiKey) Then
            errorMessage = "Google API key is required."
            Return False
        End If

        Try
            ' errorMessage is shared ByRef with the resolver. A resolver that falls back to raw
            ' text clears it, and a hard failure leaves its own message, which is kept here
            ' instead of the generic one.
            Dim originLookup As String = ResolveLocationForDistanceMatrix(originInput, googleMapsApiKey, errorMessage)
            If String.IsNullOrWhiteSpace(originLookup) Then
                If String.IsNullOrWhiteSpace(errorMessage) Then
                    errorMessage = "Could not resolve origin."
                End If
                Return False
            End If

            ' The same errorMessage variable is reused for the destination. Because the origin
            ' step succeeded, any text in it at this point comes from the destination lookup.
            Dim destinationLookup As String = ResolveLocationForDistanceMatrix(destinationInput, googleMapsApiKey, errorMessage)
            If String.IsNullOrWhiteSpace(destinationLookup) Then
                If String.IsNullOrWhiteSpace(errorMessage) Then
                    errorMessage = "Could not resolve destination."
                End If
                Return False
            End If

            ' Both endpoints are escaped because coordinates contain commas and addresses contain
            ' spaces. For example, "40.7,-74.0" becomes "40.7%2C-74.0".
            Dim url As String =
                googleMapsBaseUrl & "maps/api/distancematrix/json?" &
                "units=imperial" &
                "&origins=" & Uri.EscapeDataString(originLookup) &
                "&destinations=" & Uri.EscapeDataString(destinationLookup) &
                "&key=" & googleMapsApiKey.Trim()

            Using client As New HttpClient()
                client.Timeout = TimeSpan.FromSeconds(30)

                ' Blocks the calling thread until the response arrives or the 30-second timeout
                ' expires. Timeouts, HTTP errors and JSON parse errors all reach the Catch block
                ' and become errorMessage.
                Dim json As String = client.GetStringAsync(url).GetAwaiter().GetResult()
                Dim result = Newtonsoft.Json.Linq.JObject.Parse(json)

                ' The top-level status covers the request as a whole. Each element has its own
                ' status, which is checked below.
                Dim topStatus As String = CStr(result("status"))
                If Not String.Equals(topStatus, "OK", StringComparison.OrdinalIgnoreCase) Then
                    errorMessage = "Google Maps request failed. Status: " & topStatus
                    Return False
                End If

                Dim rows = result("rows")
                If rows Is Nothing OrElse rows.Count() = 0 Then
                    errorMessage = "No rows were returned by Google Maps."
                    Return False
                End If

                ' Only rows(0) and elements(0) are read, because one origin and one destination
                ' were sent.
                Dim elements = rows(0)("elements")
                If elements Is Nothing OrElse elements.Count() = 0 Then
                    errorMessage = "No distance results were returned by Google Maps."
                    Return False
                End If

                Dim element = elements(0)
                If element Is Nothing Then
                    errorMessage = "No distance element was returned by Google Maps."
                    Return False
                End If

                Dim elementStatus As String = CStr(element("status"))
                If Not String.Equals(elementStatus, "OK", StringComparison.OrdinalIgnoreCase) Then
                    errorMessage = "Google Maps could not calculate the route. Element status: " & elementStatus
                    Return False
                End If

                ' In the Distance Matrix response, the value fields are in metres and seconds.
                ' units=imperial changes only the text fields.
                Dim distanceMeters As Decimal = Convert.ToDecimal(element("distance")("value"))
                Dim durationSeconds As Decimal = Convert.ToDecimal(element("duration")("value"))

                ' Converts at 1609.344 metres per mile to 2 decimals and seconds to minutes at 1
                ' decimal, with halves rounded away from zero. For example, 16093.44 m gives 10.00
                ' miles, and 1530 s gives 25.5 minutes.
                miles = Math.Round(distanceMeters / 1609.344D, 2, MidpointRounding.AwayFromZero)
                minutes = Math.Round(durationSeconds / 60D, 1, MidpointRounding.AwayFromZero)

                Return True
            End Using

        Catch ex As Exception
            errorMessage = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns "lat,lng", "place_id:ID" or plain search text usable as a Distance Matrix origin or
    ''' destination. It returns "" only when the input is blank or a link yields nothing usable. The
    ''' order is: coordinates in the text; geocoding of non-links; then, for links, redirects,
    ''' coordinates, a place id, q/query and ll.
    ''' </summary>
    Private Function ResolveLocationForDistanceMatrix(input As String,
                                                  apiKey As String,
                                                  ByRef errorMessage As String) As String

        If String.IsNullOrWhiteSpace(input) Then
            errorMessage = "Location input is blank."
            Return ""
        End If

        Dim rawInput As String = input.Trim()

        ' Coordinates already in the input skip any network call. For example, "40.7128, -74.0060"
        ' returns "40.7128,-74.0060".
        Dim directLatLng As String = ExtractLatLng(rawInput)
        If Not String.IsNullOrWhiteSpace(directLatLng) Then
            Return directLatLng
        End If

        ' Non-link text is geocoded. If geocoding fails, the raw text is returned and errorMessage
        ' is cleared, so the Distance Matrix request can still try to match the text itself.
        If Not IsHttpUrl(rawInput) Then
            Dim geocoded As String = GeocodeToLatLng(rawInput, apiKey, errorMessage)
            If Not String.IsNullOrWhiteSpace(geocoded) Then
                Return geocoded
            End If

            errorMessage = ""
            Return rawInput
        End If

        ' Short share links redirect to the full Maps URL that carries the coordinates or
        ' parameters, so the link is followed first. On failure the original URL comes back.
        Dim finalUrl As String = ResolveFinalUrl(rawInput)

        ' Full Maps URLs often carry coordinates in the path, for example ".../@40.7,-74.0,15z",
        ' and the regex finds the pair there.
        directLatLng = ExtractLatLng(finalUrl)
        If Not String.IsNullOrWhiteSpace(directLatLng) Then
            Return directLatLng
        End If

        ' query_place_id is checked before place_id. The first non-blank value wins.
        Dim queryPlaceId As String = ExtractQueryParameter(finalUrl, "query_place_id")
        If String.IsNullOrWhiteSpace(queryPlaceId) Then
            queryPlaceId = ExtractQueryParameter(finalUrl, "place_id")
        End If

        If Not String.IsNullOrWhiteSpace(queryPlaceId) Then
            Dim placeGeocoded As String = GeocodePlaceIdToLatLng(queryPlaceId, apiKey, errorMessage)
            If Not String.IsNullOrWhiteSpace(placeGeocoded) Then
                Return placeGeocoded
            End If

            errorMessage = ""
            ' The Distance Matrix API accepts "place_id:" followed by the id as a location, so an
            ' unresolvable place id still gives a usable value.
            Return "place_id:" & queryPlaceId
        End If

        Dim searchText As String = ExtractQueryParameter(finalUrl, "q")
        If String.IsNullOrWhiteSpace(searchText) Then
            searchText = ExtractQueryParameter(finalUrl, "query")
        End If

        If Not String.IsNullOrWhiteSpace(searchText) Then
            ' ExtractQueryParameter returns the raw query value, so percent escapes are decoded
            ' here before coordinate matching and geocoding. For example, "Main%20St" becomes
            ' "Main St".
            searchText = Uri.UnescapeDataString(searchText)

            directLatLng = ExtractLatLng(searchText)
            If Not String.IsNullOrWhiteSpace(directLatLng) Then
                Return directLatLng
            End If

            Dim geocoded As String = GeocodeToLatLng(searchText, apiKey, errorMessage)
            If Not String.IsNullOrWhiteSpace(geocoded) Then
                Return geocoded
            End If

            errorMessage = ""
            Return searchText
        End If

        ' ll is tried last, and only as coordinates. It is never geocoded.
        Dim llValue As String = ExtractQueryParameter(finalUrl, "ll")
        directLatLng = ExtractLatLng(llValue)
        If Not String.IsNullOrWhiteSpace(directLatLng) Then
            Return directLatLng
        End If

        errorMessage = "Could not extract a usable location from the shared Google Maps link."
        Return ""
    End Function

    ''' <summary>
    ''' Geocodes free text through the geocode endpoint and returns the first result as "lat,lng".
    ''' On failure it returns "" and sets errorMessage. Exceptions are caught and never propagate.
    ''' </summary>
    Public Function GeocodeToLatLng(addressOrPlace As String,
                                 apiKey As String,
                                 ByRef errorMessage As String) As String
        Try
            Dim url As String =
                googleMapsBaseUrl & "maps/api/geocode/json?" &
                "address=" & Uri.EscapeDataString(addressOrPlace) &
                "&key=" & apiKey.Trim()

            Using client As New HttpClient()
                client.Timeout = TimeSpan.FromSeconds(30)

                Dim json As String = client.GetStringAsync(url).GetAwaiter().GetResult()
                Dim result = Newtonsoft.Json.Linq.JObject.Parse(json)

                Dim status As String = CStr(result("status"))
                If Not String.Equals(status, "OK", StringComparison.OrdinalIgnoreCase) Then
                    errorMessage = "Geocoding failed. Status: " & status
                    Return ""
                End If

                ' TryCast gives Nothing when "results" is missing or is not an array, and that
                ' case is handled as "no results".
                Dim results = TryCast(result("results"), Newtonsoft.Json.Linq.JArray)
                If results Is Nothing OrElse results.Count = 0 Then
                    errorMessage = "Geocoding returned no results."
                    Return ""
                End If

                ' If the first result has no "geometry" object, indexing Nothing throws. The Catch
                ' block reports that as "Geocoding error:".
                Dim location = results(0)("geometry")("location")
                If location Is Nothing Then
                    errorMessage = "Geocoding returned no coordinates."
                    Return ""
                End If

                ' Invariant culture keeps "." as the decimal separator on any machine locale,
                ' because a comma would break the "lat,lng" form.
                Dim lat = Convert.ToString(location("lat"), CultureInfo.InvariantCulture)
                Dim lng = Convert.ToString(location("lng"), CultureInfo.InvariantCulture)

                Return lat & "," & lng
            End Using
        Catch ex As Exception
            errorMessage = "Geocoding error: " & ex.Message
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Same request and parsing as GeocodeToLatLng, except that the geocode endpoint is queried by
    ''' place_id instead of address.
    ''' </summary>
    Private Function GeocodePlaceIdToLatLng(placeId As String,
                                        apiKey As String,
                                        ByRef errorMessage As String) As String
        Try
            Dim url As String =
                googleMapsBaseUrl & "maps/api/geocode/json?" &
                "place_id=" & Uri.EscapeDataString(placeId) &
                "&key=" & apiKey.Trim()

            Using client As New HttpClient()
                client.Timeout = TimeSpan.FromSeconds(30)

                Dim json As String = client.GetStringAsync(url).GetAwaiter().GetResult()
                Dim result = Newtonsoft.Json.Linq.JObject.Parse(json)

                Dim status As String = CStr(result("status"))
                If Not String.Equals(status, "OK", StringComparison.OrdinalIgnoreCase) Then
                    errorMessage = "Place ID lookup failed. Status: " & status
                    Return ""
                End If

                Dim results = TryCast(result("results"), Newtonsoft.Json.Linq.JArray)
                If results Is Nothing OrElse results.Count = 0 Then
                    errorMessage = "Place ID lookup returned no results."
                    Return ""
                End If

                Dim location = results(0)("geometry")("location")
                If location Is Nothing Then
                    errorMessage = "Place ID lookup returned no coordinates."
                    Return ""
                End If

                Dim lat = Convert.ToString(location("lat"), CultureInfo.InvariantCulture)
                Dim lng = Convert.ToString(location("lng"), CultureInfo.InvariantCulture)

                Return lat & "," & lng
            End Using
        Catch ex As Exception
            errorMessage = "Place ID geocoding error: " & ex.Message
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Returns the URL reached after any redirects, or the input itself when the request fails or
    ''' yields no request URI. A short share link therefore becomes the full Maps URL.
    ''' </summary>
    Private Function ResolveFinalUrl(url As String) As String
        Try
            ' With automatic redirects, response.RequestMessage describes the last request sent,
            ' so its RequestUri is the final address.
            Dim handler As New System.Net.Http.HttpClientHandler()
            handler.AllowAutoRedirect = True

            Using client As New HttpClient(handler)
                client.Timeout = TimeSpan.FromSeconds(15)
                Dim response = client.GetAsync(url).GetAwaiter().GetResult()

                If response IsNot Nothing AndAlso response.RequestMessage IsNot Nothing AndAlso response.RequestMessage.RequestUri IsNot Nothing Then
                    Return response.RequestMessage.RequestUri.ToString()
                End If
            End Using
        Catch
            ' ignore and return original URL
        End Try

        Return url
    End Function

    ''' <summary>
    ''' Finds the first "lat,lng" pair in the text and returns it without whitespace, or returns ""
    ''' when there is none. Both numbers need 1 to 3 integer digits and a fractional part. For
    ''' example, "40,-74" does not match, while "40.0,-74.0" does.
    ''' </summary>
    Private Function ExtractLatLng(text As String) As String
        If String.IsNullOrWhiteSpace(text) Then Return ""

        Dim latLngMatch As Text.RegularExpressions.Match

        latLngMatch = System.Text.RegularExpressions.Regex.Match(
        text,
        "(-?\d{1,3}\.\d+)\s*,\s*(-?\d{1,3}\.\d+)"
    )
        If latLngMatch.Success Then
            Return latLngMatch.Groups(1).Value & "," & latLngMatch.Groups(2).Value
        End If

        latLngMatch = System.Text.RegularExpressions.Regex.Match(
        text,
        "@(-?\d{1,3}\.\d+),(-?\d{1,3}\.\d+)"
    )
        If latLngMatch.Success Then
            Return latLngMatch.Groups(1).Value & "," & latLngMatch.Groups(2).Value
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Returns the raw, still-encoded value of the first query parameter whose name matches
    ''' case-insensitively. It returns "" when the parameter is missing, has no "=" sign or the URL
    ''' cannot be parsed. For example, "?q=Main%20St&amp;z=3" with "q" gives "Main%20St".
    ''' </summary>
    Private Function ExtractQueryParameter(url As String, parameterName As String) As String
        Try
            Dim parsedUri As New Uri(url)
            Dim query As String = parsedUri.Query.TrimStart("?"c)

            If String.IsNullOrWhiteSpace(query) Then Return ""

            Dim parts = query.Split({"&"c}, StringSplitOptions.None)

            For Each part In parts
                ' A limit of 2 keeps any further "=" signs inside the value. For example, "a=b=c"
                ' gives the value "b=c".
                Dim pair = part.Split(New Char() {"="c}, 2)

                If pair.Length > 0 AndAlso String.Equals(pair(0), parameterName, StringComparison.OrdinalIgnoreCase) Then
                    If pair.Length > 1 Then
                        Return pair(1)
                    End If
                    Return ""
                End If
            Next
        Catch
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' True only for absolute http or https URIs. Plain addresses and other schemes are handled as
    ''' text.
    ''' </summary>
    Private Function IsHttpUrl(value As String) As Boolean
        If String.IsNullOrWhiteSpace(value) Then Return False

        Dim result As Uri = Nothing
        If Uri.TryCreate(value, UriKind.Absolute, result) Then
            Return result.Scheme = Uri.UriSchemeHttp OrElse result.Scheme = Uri.UriSchemeHttps
        End If

        Return False
    End Function


    ''' <summary>
    ''' Puts tab-separated text on the clipboard: a header of visible column captions, then one line
    ''' per row, ready to paste into a spreadsheet. Selected rows are used when any are selected,
    ''' otherwise all data rows. Any failure, including an empty result, ends in a message box
    ''' instead of an exception.
    ''' </summary>
    Public Sub CopyGridToExcel(ByVal gridView As DevExpress.XtraGrid.Views.Grid.GridView)
        Try
            If gridView Is Nothing Then
                XtraMessageBox.Show("No grid view specified.", "Copy to Excel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' Create a StringBuilder to build our clipboard data
            Dim sb As New System.Text.StringBuilder()

            ' Add column headers
            Dim visibleColumns As New List(Of DevExpress.XtraGrid.Columns.GridColumn)
            ' Columns are read in the order of the Columns collection, and only those with Visible
            ' set are kept.
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
                If column.Visible Then
                    visibleColumns.Add(column)
                End If
            Next

            If visibleColumns.Count = 0 Then
                XtraMessageBox.Show("No visible columns to copy.", "Copy to Excel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' Add header row
            For i As Integer = 0 To visibleColumns.Count - 1

                sb.Append(visibleColumns(i).Caption)
                If i < visibleColumns.Count - 1 Then
                    sb.Append(vbTab)  ' Tab separator for Excel
                End If
            Next
            sb.AppendLine()

            ' Add data rows - check for selected rows first
            Dim selectedRows As Integer() = gridView.GetSelectedRows()
            Dim rowsToProcess As New List(Of Integer)

            ' Determine which rows to process
            If selectedRows.Length > 0 Then
                ' Use selected rows
                For Each rowHandle As Integer In selectedRows
                    ' Group rows in the grid have negative handles, so only selected data rows are
                    ' copied.
                    If rowHandle >= 0 Then  ' Valid row handle (exclude group rows, etc.)
                        rowsToProcess.Add(rowHandle)
                    End If
                Next
            Else
                ' No rows selected, use all data rows
                For rowHandle As Integer = 0 To gridView.DataRowCount - 1
                    ' Data row handles run from 0 to DataRowCount - 1 in the view's current sort
                    ' and filter order.
                    rowsToProcess.Add(rowHandle)
                Next
            End If

            If rowsToProcess.Count = 0 Then
                XtraMessageBox.Show("No data rows to copy.", "Copy to Excel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' Process the selected rows
            For Each rowHandle As Integer In rowsToProcess
                For i As Integer = 0 To visibleColumns.Count - 1
                    Dim value As Object = gridView.GetRowCellValue(rowHandle, visibleColumns(i))
                    Dim displayText As String = String.Empty

                    ' Get the display text for the cell
                    If value IsNot Nothing AndAlso Not IsDBNull(value) Then
                        ' Display text is used so that formatted values, such as lookup text or
                        ' date formats, are copied as the grid shows them. Null and DBNull cells
                        ' stay empty.
                        displayText = gridView.GetRowCellDisplayText(rowHandle, visibleColumns(i))
                    End If

                    ' Clean up any tab or newline characters in the data
                    displayText = displayText.Replace(vbTab, " ").Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ")

                    ' Add the value
                    sb.Append(displayText)

                    ' Add tab separator except for the last column
                    If i < visibleColumns.Count - 1 Then
                        sb.Append(vbTab)
                    End If
                Next
                sb.AppendLine()
            Next

            ' Copy to clipboard
            Clipboard.SetText(sb.ToString())

            Dim rowCount As Integer = rowsToProcess.Count
            Dim message As String = If(selectedRows.Length > 0,
            $"Copied {rowCount} selected row(s) to clipboard.",
            $"Copied {rowCount} row(s) to clipboard.")


        Catch ex As Exception
            XtraMessageBox.Show($"Error copying data: {ex.Message}", "Copy to Excel",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a new adapter against the operations database for sqlcmd and replaces the caller's
    ''' adapter through ByRef. It loads the schema, and the rows too unless FillData is False. The
    ''' attached command builder lets later Update calls generate INSERT, UPDATE and DELETE
    ''' statements from the same SELECT.
    ''' </summary>
    Public Sub LoadDataTableOperations(ByRef dt As DataTable, ByRef ta As MySqlDataAdapter, ByRef sqlcmd As String, Optional FillData As Boolean = True)
        Using connection As New MySqlConnection(csPrirolioOperations)
            connection.Open()
            Dim command As New MySqlCommand(sqlcmd, connection)

            ta = New MySqlDataAdapter(command)
            Dim cb As New MySqlCommandBuilder(ta)
            ' OverwriteChanges makes the generated UPDATE and DELETE statements match rows by
            ' primary key only. A row changed by someone else is therefore overwritten instead of
            ' raising a concurrency error.
            cb.ConflictOption = ConflictOption.OverwriteChanges
            ' FillSchema brings over the primary key and column types from the source. Later fills
            ' then merge rows by key instead of adding duplicates.
            ta.FillSchema(dt, SchemaType.Source)
            If FillData Then ta.Fill(dt)
        End Using
    End Sub
    ''' <summary>
    ''' Same as LoadDataTableOperations, but against the system database.
    ''' </summary>
    Public Sub LoadDataTableSystem(ByRef dt As DataTable, ByRef ta As MySqlDataAdapter, ByRef sqlcmd As String, Optional FillData As Boolean = True)
        Using connection As New MySqlConnection(csPrirolioSystem)
            connection.Open()
            Dim command As New MySqlCommand(sqlcmd, connection)
            ta = New MySqlDataAdapter(command)
            Dim cb As New MySqlCommandBuilder(ta)
            cb.ConflictOption = ConflictOption.OverwriteChanges
            ta.FillSchema(dt, SchemaType.Source)
            If FillData Then ta.Fill(dt)
        End Using
    End Sub
    ''' <summary>
    ''' Main loader for the primary database. It replaces the caller's adapter, loads schema and
    ''' optionally data, and leaves the adapter ready for FillDatatable and UpdateDatatable calls.
    ''' </summary>
    Public Sub LoadDataTable(ByRef dt As DataTable, ByRef ta As MySqlDataAdapter, ByRef sql As String, Optional FillData As Boolean = True)
        Using connection As New MySqlConnection(csPrirolio)
            connection.Open()
            Dim command As New MySqlCommand(sql, connection)
            ta = New MySqlDataAdapter(command)
            Dim cb As New MySqlCommandBuilder(ta)
            cb.ConflictOption = ConflictOption.OverwriteChanges
            ta.FillSchema(dt, SchemaType.Source)
            If FillData Then ta.Fill(dt)
            ' connection is disposed at End Using: later updates go through a connection of the adapter's own.
            ta.SelectCommand.Connection = New MySqlConnection(csPrirolio)
        End Using
    End Sub

    ''' <summary>
    ''' Builds the adapter around an already prepared command, keeping its parameters and
    ''' connection, and loads only the schema unless FillData is True. No connection is opened here.
    ''' The adapter opens and closes the command's connection when it is closed.
    ''' </summary>
    Public Sub LoadDataTableCmdPar(ByRef dt As DataTable, ByRef ta As MySqlDataAdapter, ByRef cmd As MySqlCommand, Optional FillData As Boolean = False)
        ta = New MySqlDataAdapter(cmd)
        Dim cb As New MySqlCommandBuilder(ta)
        cb.ConflictOption = ConflictOption.OverwriteChanges
        ' The insert command is taken from the builder explicitly so that its UpdatedRowSource can
        ' be changed.
        ta.InsertCommand = cb.GetInsertCommand
        ' Both output parameters and the first returned row are copied back into the DataRow after
        ' each insert.
        ta.InsertCommand.UpdatedRowSource = UpdateRowSource.Both
        ta.FillSchema(dt, SchemaType.Source)
        If FillData Then ta.Fill(dt)
    End Sub
    ''' <summary>
    ''' Fills DS under the given table name and sets a primary key from keyColumns. When
    ''' CreateUpdateStatement is True, it also assigns a hand-built UpdateCommand. That command sets
    ''' every column from its current value and matches the row on the original key values, and
    ''' UpdateDatatableSql is the helper that runs it.
    ''' </summary>
    Public Sub LoadDataMulKeys(ByRef DS As DataSet, ByRef DT As DataTable, ByRef TA As MySqlDataAdapter, sql As String, table As String, connection As MySqlConnection, keyColumns() As String, Optional ByRef CreateUpdateStatement As Boolean = False)
        Dim Command As MySqlCommand = New MySqlCommand(sql, connection)
        TA.SelectCommand = Command
        ' Fill creates the named table in DS on first use, so DT is read back from the dataset
        ' afterwards.
        TA.Fill(DS, table)
        DT = DS.Tables(table)

        Dim pk(keyColumns.Count) As DataColumn
        Dim index As Integer = 0
        For Each column As String In keyColumns
            pk(index) = DT.Columns(column)
            index += 1
        Next
        DT.PrimaryKey = pk

        Dim Sb As System.Text.StringBuilder
        Dim col As DataColumn
        Dim c As Integer

        If CreateUpdateStatement Then
            Sb = New System.Text.StringBuilder()
            Sb.Append("UPDATE " & table & " SET ")
            c = 0

            For Each col In DT.Columns
                c += 1
                Sb.Append(col.ColumnName & "=?" & col.ColumnName)
                If c < DT.Columns.Count Then
                    Sb.Append(",")
                End If
            Next
            Sb.Append(" WHERE " & pk(0).ColumnName & "=?old" & pk(0).ColumnName)

            ' Each column gets a parameter named "?" followed by the column name, bound to the
            ' row's current value. These fill the SET list built above.
            Dim IDCommand As MySqlCommand = New MySqlCommand("", connection)
            For Each col In DT.Columns
                IDCommand.Parameters.Add(New MySqlParameter() With {.ParameterName = "?" & col.ColumnName, .SourceColumn = col.ColumnName})
            Next

            Dim par As New MySqlParameter
            par.ParameterName = "?old" & pk(0).ColumnName
            par.DbType = DbType.Int32
            par.Value = 11
            par.SourceColumn = pk(0).ColumnName
            IDCommand.Parameters.Add(par)

            ' The first key is already in the WHERE clause. Any further keys are added as Int32
            ' comparisons against their original row values.
            For Each ColumnName As String In keyColumns
                If ColumnName = pk(0).ColumnName Then Continue For
                Sb.Append(" AND " & ColumnName & "=?old" & ColumnName)
                IDCommand.Parameters.Add(New MySqlParameter() With {.ParameterName = "?old" & ColumnName, .MySqlDbType = MySqlDbType.Int32, .SourceColumn = ColumnName, .SourceVersion = DataRowVersion.Original})
            Next
            Dim UpdateStatement As String = Sb.ToString

            IDCommand.CommandText = UpdateStatement
            IDCommand.CommandTimeout = 1920
            Dim builder As MySqlCommandBuilder = New MySqlCommandBuilder(TA)
            ' Original version makes the WHERE clause use the key as it was loaded. A row whose
            ' key itself was edited can therefore still be found.
            par.SourceVersion = DataRowVersion.Original
            TA.UpdateCommand = IDCommand
        End If
    End Sub
    ''' <summary>
    ''' Converts a nullable database value to Integer, with Nothing and DBNull becoming 0. Other
    ''' values go through Convert.ToInt32. A Double 2.5 becomes 2 by banker's rounding, and
    ''' non-numeric text throws.
    ''' </summary>
    Public Function NzInt(value As Object) As Integer
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return 0
        End If
        Return Convert.ToInt32(value)
    End Function
    ''' <summary>
    ''' On the first call it loads scope groups, standard scopes with their defaults, and the scope
    ''' import table. On later calls it refills the first two, which merges by primary key.
    ''' ImportScopesToPrj depends on the tables loaded here.
    ''' </summary>
    Public Sub LoadDefScopes()

        If dtDefScopes.Columns.Count = 0 Then
            ' SetupEntity looks up entity 4 in dtEntity, so LoadPrirolioEntities must have run
            ' first.
            SetupEntity(4, dtScopeGroup, taScopeGroup, rilScopeGroup, "")

            Dim sqlcmd As String = "SELECT * FROM prjproscopesstd "
            LoadDataTable(dtDefScopes, taDefScopes, sqlcmd)
            DefPrirolioCreateModifyValues(dtDefScopes)
            With dtDefScopes
                .Columns.Item("PrjProScopeStdDe").DefaultValue = "New Scope"
                .Columns.Item("PrjProScopeStdDefault").DefaultValue = 1
                .Columns.Item("PrjProScopeStdType").DefaultValue = 12
            End With

            ' Only the schema and adapter of this table matter here. ImportScopesToPrj clears and
            ' refills it before adding rows.
            Dim sqlcmd2 As String = "SELECT * FROM prjproscopes WHERE PrjMaId=0"
            LoadDataTable(dtPrjScopesImport, taPrjScopesImport, sqlcmd2)

        Else
            ' Without clearing, Fill updates rows that match on primary key and adds new ones.
            ' Rows deleted in the database stay in the table.
            FillDatatable(dtDefScopes, taDefScopes)
            FillDatatable(dtScopeGroup, taScopeGroup)
        End If

    End Sub
    ''' <summary>
    ''' Runs the billing procedure for one project. Errors propagate to the caller.
    ''' </summary>
    Public Sub ExecuteCalcProjectBilling(ProjectId As Integer)


        Using connection As New MySqlConnection(csPrirolio)
            connection.Open()
            Dim CommandText As String = "CALL Prirolio_CalcProjectBilling(" & ProjectId & ")"
            Dim command As New MySqlCommand(CommandText, connection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Runs the cost account procedure for one project. Errors propagate to the caller.
    ''' </summary>
    Public Sub ExecuteCalcProjectCostAccounts(ProjectId As Integer)


        Using connection As New MySqlConnection(csPrirolio)
            connection.Open()
            Dim CommandText As String = "CALL Prirolio_CalcCostAccounts(" & ProjectId & ")"
            Dim command As New MySqlCommand(CommandText, connection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Calls LoadSoftCostLibrary, then runs the import procedure once for each row of
    ''' dtSoftCostLibrary on one open connection. Each call passes the project id and that row's
    ''' ProjectSoftCostLibId.
    ''' </summary>
    Public Sub ImportSoftCosts(ProjectId As Integer)

        LoadSoftCostLibrary()

        Using connection As New MySqlConnection(csPrirolio)

            connection.Open()

            Dim command As New MySqlCommand("CALL PriroLioImportSoftCost(@parProjectId, @parProjectLibSoftCostId);", connection)

            command.Parameters.AddWithValue("@parProjectId", ProjectId)
            command.Parameters("@parProjectId").Direction = ParameterDirection.Input

            ' AddWithValue needs an initial value to create the parameter. The loop sets the real
            ' library id before every execution.
            command.Parameters.AddWithValue("@parProjectLibSoftCostId", ProjectId)
            command.Parameters("@parProjectLibSoftCostId").Direction = ParameterDirection.Input

            ' One command is reused for every row, and only the library id parameter changes
            ' between executions.
            For Each row In dtSoftCostLibrary.Rows()
                Dim rowdata As Integer = row("ProjectSoftCostLibId")
                command.Parameters("@parProjectLibSoftCostId").Value = rowdata
                command.ExecuteNonQuery()
            Next row

        End Using
    End Sub
    ''' <summary>
    ''' Stamps audit columns with CurUserId and the local time. A new row gets both the creation and
    ''' modification pairs, and an existing row gets only the modification pair.
    ''' </summary>
    Public Sub PrirolioCreateModifyValues(ByRef dr As DataRow, Optional newRow As Boolean = False)
        If newRow Then
            dr.Item("AlvariaCrBy") = CurUserId
            dr.Item("AlvariaCrByDa") = Date.Now
            dr.Item("AlvariaMoBy") = CurUserId
            dr.Item("AlvariaMoByDa") = Date.Now
        Else
            dr.Item("AlvariaMoBy") = CurUserId
            dr.Item("AlvariaMoByDa") = Date.Now
        End If
    End Sub
    ''' <summary>
    ''' Default values are fixed when this runs. Every row added afterwards gets the same
    ''' AlvariaCrByDa and AlvariaMoByDa timestamp, not its own creation time, until this is called
    ''' again.
    ''' </summary>
    Public Sub DefPrirolioCreateModifyValues(ByRef dt As DataTable)
        With dt
            .Columns.Item("AlvariaCrBy").DefaultValue() = CurUserId
            .Columns.Item("AlvariaCrByDa").DefaultValue() = Date.Now
            .Columns.Item("AlvariaMoBy").DefaultValue() = CurUserId
            .Columns.Item("AlvariaMoByDa").DefaultValue() = Date.Now
        End With
    End Sub

    ''' <summary>
    ''' Copies every standard scope flagged as default into the given project, under CorMaId, and
    ''' saves each new row. It requires LoadDefScopes to have filled dtDefScopes and set up the
    ''' import adapter.
    ''' </summary>
    Public Sub ImportScopesToPrj(prjNu As Integer, Optional CorMaId As Integer = 0)
        dtPrjScopesImport.Clear()
        FillDatatable(dtPrjScopesImport, taPrjScopesImport)

        For Each row In dtDefScopes.Rows
            ' The late-bound comparison is True only for a flag value of 1. Non-default scopes are
            ' skipped.
            If row("PrjProScopeStdDefault") = 1 Then
                Dim drScopes As DataRow = dtPrjScopesImport.NewRow()
                drScopes("PrjProScopeType") = row("PrjProScopeStdType")
                drScopes("PrjProScopeNu") = row("PrjProScopeStdNu")
                drScopes("PrjProScopeDe") = row("PrjProScopeStdDe")
                drScopes("PrjProScopeStdId") = row("PrjProScopeStdId")
                drScopes("PrjMaId") = prjNu
                drScopes("CorMaId") = CorMaId
                PrirolioCreateModifyValues(drScopes, True)
                dtPrjScopesImport.Rows.Add(drScopes)
                ' Saving after each add sends only the newly added row, because earlier rows were
                ' accepted by the previous Update. Each save stands on its own, and a failure on
                ' one row does not roll back the earlier ones.
                UpdateDatatable(dtPrjScopesImport, taPrjScopesImport)
            End If

        Next

    End Sub
    ''' <summary>
    ''' Runs the fuel rate procedure for a new project number. The command is prepared before
    ''' execution, and errors propagate.
    ''' </summary>
    Public Sub CreateFuelRates(newPrjNu As Integer)
        Using Connection As New MySqlConnection(csPrirolio)
            Dim cmdtext As String
            Connection.Open()
            cmdtext = "CALL PriroLioCreateFuelRates (" & newPrjNu & ")"
            Dim Command As New MySqlCommand(cmdtext, Connection)
            Command.Prepare()
            Command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Saves dtProjects through UpdateDatatable. The builder reads sqlPrjFill, or taProjects'
    ''' select text when sqlPrjFill is empty.
    ''' </summary>
    Public Sub UpdateProjects()
        UpdateDatatable(dtProjects, taProjects, sqlPrjFill)
    End Sub
    ''' <summary>
    ''' Deletes , # ? / \ % and " from the text but keeps periods. For example, "A/B, 5%" becomes
    ''' "AB 5".
    ''' </summary>
    Public Function RemoveSpecialCharactersPlanswift(ByVal str As String)
        str = str.Replace(",", "")
        str = str.Replace("#", "")
        str = str.Replace("?", "")
        str = str.Replace("/", "")
        str = str.Replace("\", "")
        str = str.Replace("%", "")
        str = str.Replace("""", "")
        str = str.Replace("""", "")
        Return str
    End Function
    ''' <summary>
    ''' Same as RemoveSpecialCharactersPlanswift, but also deletes periods. For example, "12.5%"
    ''' becomes "125".
    ''' </summary>
    Public Function RemoveSpecialCharacters(ByVal str As String)
        str = str.Replace(",", "")
        str = str.Replace(".", "")
        str = str.Replace("#", "")
        str = str.Replace("?", "")
        str = str.Replace("/", "")
        str = str.Replace("\", "")
        str = str.Replace("%", "")
        str = str.Replace("""", "")
        str = str.Replace("""", "")
        Return str
    End Function

    ''' <summary>
    ''' Unlike the other two cleaners, this one turns slashes into "-" instead of deleting them. For
    ''' example, "Phase 1/2 #3" becomes "Phase 1-2 3".
    ''' </summary>
    Public Function RemoveSpecialCharactersForFilePath(ByVal str As String)
        ' Replace characters that are not allowed in file paths with safer alternatives
        str = str.Replace(",", "")  ' Commas are often not an issue, but you can leave them removed for safety.
        str = str.Replace("#", "")  ' Removing anchor symbols that might interfere with paths.
        str = str.Replace("/", "-") ' Replacing "/" with "-" to avoid path separator errors.
        str = str.Replace("\", "-") ' Replacing "\" with "-" for the same reason.
        str = str.Replace("?", "")  ' Removing query string marker as it has special meaning in URLs and can break paths.
        str = str.Replace("%", "")  ' Removing percentage symbol as it may be interpreted as a URL encoding character.
        str = str.Replace("""", "") ' Removing double quotes which can cause file path issues.
        str = str.Replace("'", "")  ' Removing single quotes.

        ' Removing line breaks and tabs which can also interfere with file paths.
        str = str.Replace(vbCr, "").Replace(vbLf, "")

        Return str
    End Function

    ''' <summary>
    ''' Gives every Decimal column a default of 0, so new rows start at zero instead of DBNull. The
    ''' Integer 0 is converted to the column's type.
    ''' </summary>
    Public Sub SetDecimalDefaultValues(ByRef dt As DataTable)
        Dim col As DataColumn
        For Each col In dt.Columns
            If col.DataType = System.Type.GetType("System.Decimal") Then
                col.DefaultValue() = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' The field must exist in dt. Columns.Item returns Nothing for an unknown name.
    ''' </summary>
    Public Sub SetDefaultValue(ByRef dt As DataTable, field As String, defValue As Object)
        dt.Columns.Item(field).DefaultValue() = defValue
    End Sub
    ''' <summary>
    ''' Attaches a RowUpdated handler that copies the server-generated key into each inserted
    ''' DataRow. Each call adds one more handler, so it is meant for adapters created fresh per
    ''' save, as UpdateDatatable does.
    ''' </summary>
    Public Sub SetupAutoIncrement(ta As MySqlDataAdapter, AutoIncField As String)
        ta.UpdateBatchSize = 1   ' one RowUpdated per inserted row (MySqlConnector batches by default)
        ' The command builder leaves an auto-increment key out of its INSERT. A backticked key
        ' name missing from the command text therefore marks that case. Rows whose INSERT sent the
        ' key, or whose update failed, are left alone.
        AddHandler ta.RowUpdated, Sub(sender, e)
                                      ' The key is the database's own when the insert left it out (an auto-increment column).
                                      If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert AndAlso
                                          e.Command.CommandText.IndexOf("`" & AutoIncField & "`", StringComparison.OrdinalIgnoreCase) < 0 Then
                                          ' LAST_INSERT_ID is tracked per connection, so it is
                                          ' read on the same connection that ran the INSERT. For
                                          ' example, a new row holding -1 receives 57 when the
                                          ' server assigned 57.
                                          Dim cmd As MySqlCommand = New MySqlCommand("SELECT LAST_INSERT_ID();", e.Command.Connection)
                                          Dim insertId As Long = CLng(cmd.ExecuteScalar)
                                          e.Row.Item(AutoIncField) = insertId
                                      End If
                                  End Sub
    End Sub

    ''' <summary>
    ''' Refills dt from the system database using the adapter's existing SELECT on a fresh
    ''' connection. The schema is loaded only when dt has no columns. Without clearData, rows merge
    ''' by primary key.
    ''' </summary>
    Public Sub FillSystemDatatable(dt As DataTable, ta As MySqlDataAdapter, Optional clearData As Boolean = False)
        Using connection As New MySqlConnection(csPrirolioSystem)
            connection.Open()
            Dim SelectCommand As MySqlCommand
            SelectCommand = ta.SelectCommand
            SelectCommand.Connection = connection

            ' Loading the schema only once keeps existing columns, defaults and bindings on later
            ' refills.
            If (dt.Columns.Count = 0) Then ta.FillSchema(dt, SchemaType.Source)

            If clearData Then dt.Clear()
            ta.Fill(dt)
        End Using
    End Sub
    ''' <summary>
    ''' Runs an ad hoc SELECT into dt on the primary database. The schema is loaded only on the
    ''' first call, and with its primary key in place later calls merge rows instead of duplicating
    ''' them.
    ''' </summary>
    Public Sub FillDatatableSql(dt As DataTable, sql As String)
        Using connection As New MySqlConnection(csPrirolio)
            connection.Open()
            Dim ta As New MySqlDataAdapter(sql, connection)
            Dim SelectCommand As MySqlCommand
            SelectCommand = ta.SelectCommand
            SelectCommand.Connection = connection

            If (dt.Columns.Count = 0) Then ta.FillSchema(dt, SchemaType.Source)

            ta.Fill(dt)
        End Using
    End Sub
    ''' <summary>
    ''' Standard refill for adapters created by LoadDataTable. ta.SelectCommand must already exist,
    ''' and it is pointed at a new open connection for this call only.
    ''' </summary>
    Public Sub FillDatatable(dt As DataTable, ta As MySqlDataAdapter, Optional clearData As Boolean = False)
        Using connection As New MySqlConnection(csPrirolio)
            connection.Open()
            Dim SelectCommand As MySqlCommand
            SelectCommand = ta.SelectCommand
            SelectCommand.Connection = connection

            ' Each call moves the select command onto this call's connection, so an earlier
            ' disposed connection on the adapter does no harm.
            If (dt.Columns.Count = 0) Then ta.FillSchema(dt, SchemaType.Source)

            If clearData Then dt.Clear()
            ' With clearData False, existing rows are updated by key and new ones added. With
            ' True, the table is emptied first, so rows deleted in the database disappear too.
            ta.Fill(dt)
        End Using
    End Sub

    Public Sub UpdateDirectSql(cmdUpdate As MySqlCommand)
        Try

            Using connection As New MySqlConnection(csPrirolio)
                connection.Open()

                ' Set session variables
                Using cmdSession As New MySqlCommand()
                    cmdSession.Connection = connection
                    ' MySQL user variables last only for their connection, so they are set on the
                    ' same connection that runs the command. MySqlConnector treats @app_userid as
                    ' an undefined parameter unless the connection string enables
                    ' AllowUserVariables.
                    cmdSession.CommandText = "
            SET @app_userid = @userid;
            SET @app_username = @username;
        "
                    cmdSession.Parameters.AddWithValue("@userid", CurUserId)
                    cmdSession.Parameters.AddWithValue("@username", CurUserName)
                    cmdSession.ExecuteNonQuery()
                End Using

                ' Execute update
                cmdUpdate.Connection = connection
                ' The caller's command is rebound to this connection. After the Using block ends,
                ' it still refers to the disposed connection.
                cmdUpdate.ExecuteNonQuery()

            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Could not update database, please try again. Message: " & ex.Message, "Update")
        End Try


    End Sub
    ''' <summary>
    ''' Saves all pending changes in dt and returns True on success. A fresh adapter and command
    ''' builder are built from updateSql, or from ta's select text, on a connection carrying the
    ''' user session variables. ta itself is read only for that text. dt must have a primary key.
    ''' </summary>
    Public Function UpdateDatatable(dt As DataTable, ta As MySqlDataAdapter, Optional updateSql As String = "") As Boolean
        Using connection As New MySqlConnection(csPrirolio)
            connection.Open()

            ' Set session variables
            Using cmdSession As New MySqlCommand()
                cmdSession.Connection = connection
                cmdSession.CommandText = "
                        SET @app_userid = @userid;
                        SET @app_username = @username;
        "
                cmdSession.Parameters.AddWithValue("@userid", CurUserId)
                cmdSession.Parameters.AddWithValue("@username", CurUserName)
                cmdSession.ExecuteNonQuery()
            End Using

            ' Fallback: if updateSql is empty, use the SelectCommand's CommandText
            If updateSql = "" Then updateSql = ta.SelectCommand.CommandText

            ' Build DataAdapter using updateSql
            Using updateAdapter As New MySqlDataAdapter(updateSql, connection)
                ' The builder derives INSERT, UPDATE and DELETE statements from the schema of this
                ' SELECT. The SELECT must therefore read one table and include its primary key.
                Dim cb As New MySqlCommandBuilder(updateAdapter)
                cb.ConflictOption = ConflictOption.OverwriteChanges

                ' Optional: handle autoincrement column
                Dim PK As DataColumn = dt.PrimaryKey(0)
                ' The hook is added regardless of PK.AutoIncrement. It acts only when a generated
                ' INSERT leaves the key column out.
                SetupAutoIncrement(updateAdapter, PK.ColumnName)

                ' Execute update
                Try
                    ' Update sends added, modified and deleted rows and accepts each row that
                    ' succeeds. If a row fails, the rows after it stay pending.
                    updateAdapter.Update(dt)
                    Return True
                Catch ex As MySqlException
                    ' MySqlException only. Other exceptions, such as a connection failure,
                    ' propagate to the caller.
                    Select Case ex.Number
                        Case 1451
                            XtraMessageBox.Show("Cannot delete this row because related records exist.")
                            ' Error 1451 is a foreign-key restriction. All pending changes in dt
                            ' are rejected, which restores the deleted row and also undoes any
                            ' other unsaved edits.
                            dt.RejectChanges()
                        Case 1062
                            ' Error 1062 is a duplicate key. Here the pending changes stay in dt,
                            ' so the user can correct them and save again.
                            XtraMessageBox.Show("Duplicate record exists.")
                        Case Else
                            XtraMessageBox.Show(ex.Message)
                    End Select
                    Return False
                End Try
            End Using
        End Using
    End Function

#Region "Entities"


    ''' <summary>
    ''' Saves dt through the adapter's own commands, for example the hand-built UpdateCommand from
    ''' LoadDataMulKeys, with the user session variables set first. Only UpdateCommand is moved onto
    ''' this connection, so ta must already have one. Failures show a generic message and are not
    ''' rethrown.
    ''' </summary>
    Public Sub UpdateDatatableSql(dt As DataTable, ta As MySqlDataAdapter)
        Try
            Using connection As New MySqlConnection(csPrirolio)
                connection.Open()

                ' Set user session variables
                Using cmdSession As New MySqlCommand()
                    cmdSession.Connection = connection
                    cmdSession.CommandText = "
            SET @app_userid = @userid;
            SET @app_username = @username;
        "
                    cmdSession.Parameters.AddWithValue("@userid", CurUserId)
                    cmdSession.Parameters.AddWithValue("@username", CurUserName)
                    cmdSession.ExecuteNonQuery()
                End Using

                ' Update
                ta.UpdateCommand.Connection = connection
                ' Only rows whose command is bound to this connection see @app_userid and
                ' @app_username.
                ta.Update(dt)

            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Could not update database, please try again.", "Update")
        End Try
    End Sub
    ''' <summary>
    ''' Saves dt to the system database through a fresh builder-based adapter, like UpdateDatatable
    ''' but without session variables. dt needs a primary key, and failures show a generic message.
    ''' </summary>
    Public Sub UpdateSystemDatatable(dt As DataTable, ta As MySqlDataAdapter, Optional updateSql As String = "")

        Try
            Using connection As New MySqlConnection(csPrirolioSystem)
                connection.Open()
                If (updateSql = "") Then updateSql = ta.SelectCommand.CommandText
                Using da As New MySqlDataAdapter(updateSql, connection)
                    Dim cb As New MySqlCommandBuilder(da)
                    cb.ConflictOption = ConflictOption.OverwriteChanges
                    Dim PK As DataColumn = dt.PrimaryKey(0)
                    ' The key is written back only when the local column is marked AutoIncrement.
                    If PK.AutoIncrement Then
                        SetupAutoIncrement(da, PK.ColumnName)
                    End If
                    da.Update(dt)
                End Using
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Could not update database, please try again.", "Update")
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Runs the given SQL text as a single command on the admin connection. Errors show a generic
    ''' message.
    ''' </summary>
    Public Sub RunPrirolioSqlScript(sql As String)

        Try
            Using connection As New MySqlConnection(csPrirolioMySqlAdmin)
                connection.Open()
                Dim command As New MySqlCommand(sql, connection)
                command.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show("Could not update database, please try again.", "Update")
        End Try
    End Sub


    ''' <summary>
    ''' Prefixes every matching file under rootFolder and all its subfolders with the project
    ''' number. It throws DirectoryNotFoundException when the root is missing.
    ''' </summary>
    Public Sub PrependProjectNumberToFiles(rootFolder As String, projectNumber As String, Optional searchPattern As String = "*.*")
        If Not IO.Directory.Exists(rootFolder) Then
            Throw New IO.DirectoryNotFoundException("Folder not found: " & rootFolder)
        End If

        RenameFilesInFolder(rootFolder, projectNumber, searchPattern)
    End Sub
    ''' <summary>
    ''' For example, with project number "1024", "report.pdf" becomes "1024_report.pdf" in the same
    ''' folder. searchPattern applies in every folder level.
    ''' </summary>
    Private Sub RenameFilesInFolder(folderPath As String, projectNumber As String, searchPattern As String)
        ' Rename files in current folder
        For Each filePath In IO.Directory.GetFiles(folderPath, searchPattern)
            Dim fileName = IO.Path.GetFileName(filePath)
            ' A file already named with the prefix, in any letter case, is skipped, so running
            ' this twice does not give "1024_1024_report.pdf".
            If fileName.StartsWith(projectNumber & "_", StringComparison.OrdinalIgnoreCase) Then
                Continue For ' Already prefixed
            End If

            Dim newName = $"{projectNumber}_{fileName}"
            Dim newPath = IO.Path.Combine(folderPath, newName)

            ' Avoid overwrite
            If Not IO.File.Exists(newPath) Then
                ' The file is moved only when the target name is free. A file whose prefixed name
                ' already exists keeps its old name.
                IO.File.Move(filePath, newPath)
            End If
        Next

        ' Recurse into subfolders
        For Each subfolder In IO.Directory.GetDirectories(folderPath)
            ' GetDirectories returns folder names only, and renaming changes only files, so
            ' recursing after the renames still finds every subfolder.
            RenameFilesInFolder(subfolder, projectNumber, searchPattern)
        Next

    End Sub
    ''' <summary>
    ''' Reads the current user's value for SettingId. A NULL value becomes "" in SQL, and any error
    ''' returns "". When no row matches, ExecuteScalar returns Nothing, which VB's string "=" treats
    ''' as equal to "", as AddFolders relies on.
    ''' </summary>
    Public Function GetUserSetting(SettingId As String)
        Dim SettingValue As String = ""
        Try
            Dim sqlcmd As String
            sqlcmd = "SELECT IFNULL(SettingValue,'')  FROM settings_user WHERE  SettingId= @pValue AND UserId=@pUser LIMIT 1"
            Using connection As New MySqlConnection(csPrirolio)
                connection.Open()
                Using cmd As New MySqlCommand(sqlcmd, connection)
                    cmd.Parameters.AddWithValue("@pValue", SettingId)
                    ' The UserId column is matched against CurUserName here.
                    cmd.Parameters.AddWithValue("@pUser", CurUserName)
                    Return cmd.ExecuteScalar()
                End Using
            End Using
        Catch ex As Exception
            ' Log error if needed
        End Try

        Return SettingValue
    End Function
    ''' <summary>
    ''' Changes only an existing settings_user row for this user and returns False when none
    ''' matched. No row is inserted, and errors also return False.
    ''' </summary>
    Public Function UpdateUserSetting(SettingId As String, SettingValue As Object) As Boolean
        Try
            Using connection As New MySqlConnection(csPrirolio)
                connection.Open()

                Using cmd As New MySqlCommand("UPDATE settings_user SET SettingValue = @pSettingValue WHERE SettingId = @pSettingId AND UserId = @pUser", connection)
                    ' DBNull.Value if SettingValue is Nothing
                    cmd.Parameters.AddWithValue("@pSettingValue", If(SettingValue Is Nothing, DBNull.Value, SettingValue))
                    cmd.Parameters.AddWithValue("@pSettingId", SettingId)
                    cmd.Parameters.AddWithValue("@pUser", CurUserName)

                    ' Returns True when at least one row matched, even if the stored value was
                    ' already equal.
                    Dim affectedRows As Integer = cmd.ExecuteNonQuery()
                    Return affectedRows > 0
                End Using
            End Using
        Catch ex As Exception
            ' Log error if desired
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Same lookup as GetUserSetting, but against settings_instance with no user filter.
    ''' </summary>
    Public Function GetInstanceSetting(SettingId As String)
        Dim SettingValue As String = ""
        Try
            Dim sqlcmd As String
            sqlcmd = "SELECT IFNULL(SettingValue,'')  FROM settings_instance WHERE  SettingId= @pValue LIMIT 1"
            Using connection As New MySqlConnection(csPrirolio)
                connection.Open()
                Using cmd As New MySqlCommand(sqlcmd, connection)
                    cmd.Parameters.AddWithValue("@pValue", SettingId)
                    Return cmd.ExecuteScalar()
                End Using
            End Using
        Catch ex As Exception
            ' Log error if needed
        End Try

        Return SettingValue
    End Function
    ''' <summary>
    ''' Recursively copies every file and subfolder from sourceDir into destinationDir, creating
    ''' folders as needed. Existing files are replaced unless overwrite is False, in which case
    ''' File.Copy throws on the first clash.
    ''' </summary>
    Public Sub CopyDirectory(sourceDir As String, destinationDir As String, Optional overwrite As Boolean = True)
        ' Ensure source directory exists
        If Not IO.Directory.Exists(sourceDir) Then
            Throw New IO.DirectoryNotFoundException("Source directory does Not exist: " & sourceDir)
        End If

        ' Create destination directory if it doesn't exist
        If Not IO.Directory.Exists(destinationDir) Then
            IO.Directory.CreateDirectory(destinationDir)
        End If

        ' Copy all files
        For Each filePath In IO.Directory.GetFiles(sourceDir)
            Dim fileName = IO.Path.GetFileName(filePath)
            Dim destPath = IO.Path.Combine(destinationDir, fileName)
            IO.File.Copy(filePath, destPath, overwrite)
        Next

        ' Recursively copy subdirectories
        For Each subDir In IO.Directory.GetDirectories(sourceDir)
            Dim subDirName = IO.Path.GetFileName(subDir)
            Dim destSubDir = IO.Path.Combine(destinationDir, subDirName)
            CopyDirectory(subDir, destSubDir, overwrite)
        Next

    End Sub
    ''' <summary>
    ''' Lets the user pick a folder, then stores it with a trailing backslash in the row's
    ''' UserDirectory and in defDirectory. Cancelling changes neither. The row is not saved here,
    ''' and UpdateUserProfile does that separately.
    ''' </summary>
    Public Sub SetUserDirectory(dr As DataRow)
        With New XtraFolderBrowserDialog
            If .ShowDialog() = DialogResult.OK Then
                Dim seldirectory As String = .SelectedPath
                dr.Item("UserDirectory") = seldirectory & "\"
                defDirectory = seldirectory & "\"
            Else
                'Do Nothing
            End If
        End With
    End Sub
    ''' <summary>
    ''' Saves the current user's profile row, for example a UserDirectory set by SetUserDirectory,
    ''' through UpdateDatatable.
    ''' </summary>
    Public Sub UpdateUserProfile()
        UpdateDatatable(dtUser, taUser)
    End Sub
    ''' <summary>
    ''' Pastes every buffered pay item into the target project and change order. Each row's CmoPayId
    ''' and CmoPayQt are passed to clsCostModel.ExecuteCopyPayItem along with UserPayItemIncrement,
    ''' and an empty buffer does nothing.
    ''' </summary>
    Public Sub PastePayItems(ProjectId As Integer, ChangeOrderId As Integer, Optional ToCostDb As Boolean = False)
        If DT_CopiedPayItems.Rows.Count = 0 Then
            Exit Sub
        End If

        For Each row In DT_CopiedPayItems.Rows
            Dim CmoPayId As Integer = row("CmoPayId")

            clsCostModel.ExecuteCopyPayItem(CmoPayId, ProjectId, ChangeOrderId, UserPayItemIncrement, row("CmoPayQt"))


        Next
    End Sub
    ''' <summary>
    ''' Adds one pay item to the copy buffer. With clearData True the buffer starts over, and
    ''' otherwise the item is appended.
    ''' </summary>
    Public Sub AddCopiedPayItems(cmoPayItemId As Integer, clearData As Boolean)
        If clearData Then DT_CopiedPayItems.Clear()
        sqlCopiedPayItems = "SELECT * FROM cmopayma WHERE CmoPayId=" & cmoPayItemId

        TA_CopiedPayItems.SelectCommand.CommandText = sqlCopiedPayItems

        ' Once the buffer has its key from FillSchema, copying the same item twice refreshes its
        ' row instead of adding a second one.
        FillDatatable(DT_CopiedPayItems, TA_CopiedPayItems)
    End Sub

    ''' <summary>
    ''' Creates the project folder and fills it. Without a template folder setting, it makes one
    ''' subfolder per dtProjectFolders row. With one, it copies the template tree and prefixes the
    ''' copied files with the project id. Errors are shown, not rethrown.
    ''' </summary>
    Public Sub AddFolders(prjDirectory As String, ProjectId As Integer)
        Try
            If My.Computer.FileSystem.DirectoryExists(prjDirectory) Then
            Else
                MkDir(prjDirectory)
            End If

            ' No row, a NULL value or a lookup error all give "" or Nothing, and either selects
            ' the plain-subfolder branch below.
            Dim UserTemplateFolder As String = GetUserSetting("Project Template Folder")

            If UserTemplateFolder = "" Then
                For Each row In dtProjectFolders.Rows()
                    Dim FolderDesc As String = row("ProjectFolderDesc")
                    Dim newFolder = prjDirectory & "\" & FolderDesc
                    If My.Computer.FileSystem.DirectoryExists(newFolder) Then
                    Else
                        MkDir(newFolder)
                    End If
                Next
            Else
                ' Template files replace same-named files already in the project folder. The
                ' prefixing pass then skips names that already start with the project id.
                CopyDirectory(UserTemplateFolder, prjDirectory, True)
                PrependProjectNumberToFiles(prjDirectory, ProjectId.ToString)

            End If
        Catch ex As Exception
            XtraMessageBox.Show("Could not create project folders. Message: " & ex.Message, "Project Folders", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    ''' <summary>
    ''' Opens FolderDirectory in Explorer when it exists. Otherwise it offers to create
    ''' ObjectDirectory through AddFolders, first asking for a default directory if defDirectory
    ''' does not exist, and opens the new folder when creation succeeded.
    ''' </summary>
    Public Sub GoToFolder(FolderDirectory As String, ObjectDirectory As String, ProjectId As Integer)

        If Directory.Exists(FolderDirectory) Then
            ' The trailing backslash is trimmed so the quoted argument does not end in \" when
            ' passed to Explorer.
            Process.Start("explorer.exe", """" & FolderDirectory.TrimEnd("\"c) & """")
        Else
            If XtraMessageBox.Show("Could not locate Directory, Do you want to create it?.", "Go To Folder", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' This branch only checks that a default directory is available. The folder
                ' actually created is ObjectDirectory.
                If Directory.Exists(defDirectory) Then

                Else
                    If XtraMessageBox.Show("No default directory set, would you like to set it now?", "Default Directory", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                        SetUserDirectory(drUser)

                    Else
                        XtraMessageBox.Show("Default directory is required to create project folders, Contact your administrator.", "Default Directory", MessageBoxButtons.OK)
                        Exit Sub
                    End If

                End If
                ' ObjectDirectory is created as given and is not combined with defDirectory here.
                Dim newDirectory As String = ObjectDirectory
                AddFolders(newDirectory, ProjectId)
                If Directory.Exists(newDirectory) Then
                    Process.Start("explorer.exe", """" & newDirectory.TrimEnd("\"c) & """")
                Else
                    XtraMessageBox.Show("Could not locate Directory, Contact your administrator.", "Go To Folder", MessageBoxButtons.OK)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns DialogResult.Yes after creating the project folders and DialogResult.No when the
    ''' user declines. When FolderDirectory already exists, the result is never assigned, so it
    ''' returns None (0).
    ''' </summary>
    Public Function CheckDirectory(FolderDirectory As String, ProjectDirectory As String, ProjectId As Integer)
        Dim results As DialogResult
        If Directory.Exists(FolderDirectory) Then
        Else
            If XtraMessageBox.Show("Could not locate Directory, Do you want to create it?.", "Go To Folder", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                AddFolders(ProjectDirectory, ProjectId)
                results = DialogResult.Yes
            Else
                results = DialogResult.No
            End If
        End If
        Return results
    End Function
    ''' <summary>
    ''' Fetches the first row whose keyField equals keyValue, or Nothing when none matches. The
    ''' value is a parameter, while the table and field names go into the text as given. Fill opens
    ''' and closes the connection itself.
    ''' </summary>
    Public Function GetDataRowById(connectionString As String, tableName As String, keyField As String, keyValue As Object) As DataRow
        Dim dt As New DataTable()

        Using conn As New MySqlConnection(connectionString)
            ' The returned row still belongs to this local DataTable, so changes to it are not
            ' tracked by any module adapter.
            Using cmd As New MySqlCommand($"SELECT * FROM {tableName} WHERE {keyField} = @id LIMIT 1", conn)
                cmd.Parameters.AddWithValue("@id", keyValue)
                Using da As New MySqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
            End Using
        End Using

        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns one field of the first matching row. It returns Nothing when no row matches or on
    ''' any error, and DBNull when the stored value is NULL.
    ''' </summary>
    Public Function GetDatabaseValue(tableName As String, fieldName As String, whereField As String, whereValue As Object) As Object
        Try
            ' The identifiers are wrapped in backticks so that names with spaces or reserved words
            ' work. Only the values are parameters.
            Dim sql As String = $"SELECT `{fieldName}` FROM `{tableName}` WHERE `{whereField}` = @value LIMIT 1"

            Using connection As New MySqlConnection(csPrirolio)
                connection.Open()
                Using cmd As New MySqlCommand(sql, connection)
                    cmd.Parameters.AddWithValue("@value", whereValue)
                    Return cmd.ExecuteScalar()
                End Using
            End Using

        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sets one field on every row whose whereField equals whereValue. It returns the affected row
    ''' count, boxed as Object, or Nothing on error.
    ''' </summary>
    Public Function UpdateDatabaseValue(tableName As String, fieldName As String, newValue As Object, whereField As String, whereValue As Object) As Object
        Try
            Dim sql As String = $"UPDATE `{tableName}` " &
                            $"SET `{fieldName}` = @newValue " &
                            $"WHERE `{whereField}` = @whereValue"

            Using connection As New MySqlConnection(csPrirolio)
                connection.Open()

                Using cmd As New MySqlCommand(sql, connection)
                    cmd.Parameters.AddWithValue("@newValue", newValue)
                    cmd.Parameters.AddWithValue("@whereValue", whereValue)

                    Return cmd.ExecuteNonQuery()
                End Using
            End Using

        Catch ex As Exception
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' On the first call, it loads the items of one entity, ordered by sequence then description,
    ''' into dt and binds them to the lookup editor. The editor stores EntityItemId and shows only
    ''' EntityItemDesc. On later calls it clears and refills dt.
    ''' </summary>
    Public Sub SetupPrirolioEntity(EntityId As Integer, ByRef dt As DataTable, ByRef ta As MySqlDataAdapter, ByRef ril As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit, Optional tableName As String = "")
        Dim rowEntity As DataRow = dtEntity.Rows.Find(EntityId)

        If dt.Columns.Count = 0 Then
            Dim sqlcmd As String = "SELECT * FROM entityitems WHERE EntityId=" & EntityId & " ORDER BY EntityItemSequence, EntityItemDesc"

            ' LoadPrirolioEntities must have run first. Rows.Find needs dtEntity's primary key and
            ' a row for EntityId, because the result is dereferenced directly.
            If tableName = "" Then tableName = dtEntity.Rows.Find(EntityId).Item("EntityCode")
            LoadDataTable(dt, ta, sqlcmd)
            With ril
                .DataSource = dt
                SetupRepGridItemLookup(ril)
                .ValueMember = "EntityItemId"
                .DisplayMember = "EntityItemDesc"
                .View.OptionsView.ShowColumnHeaders = False
                Dim gLWhere As GridColumn = .View.Columns.Item("EntityItemDesc")
                gLWhere.Visible = True
            End With

        Else
            dt.Clear()
            ' Clearing first means items removed from the database also leave the lookup.
            FillDatatable(dt, ta)

        End If

    End Sub

    ''' <summary>
    ''' Loads the entity table on the first call and adds it to dsEntity. Later calls clear and
    ''' refill it.
    ''' </summary>
    Public Sub LoadPrirolioEntities()

        If dtEntity.Columns.Count = 0 Then
            Dim sqlcmd As String = "SELECT * FROM entity "

            LoadDataTable(dtEntity, taEntity, sqlcmd)
            ' A table can belong to only one DataSet, and adding it again throws, so this happens
            ' only on the first load.
            dsEntity.Tables.Add(dtEntity)
        Else
            dtEntity.Clear()
            FillDatatable(dtEntity, taEntity)

        End If

    End Sub
    ''' <summary>
    ''' On the first call it loads all entity items and links them to dtEntity through EntityId with
    ''' a foreign-key constraint, which requires LoadPrirolioEntities first. Later calls reload both
    ''' tables.
    ''' </summary>
    Public Sub LoadPrirolioEntityItems()
        If dtEntityItems.Columns.Count = 0 Then
            Dim sqlcmd As String

            sqlcmd = "SELECT * FROM entityitems"

            LoadDataTable(dtEntityItems, taEntityItems, sqlcmd)
            dsEntity.Tables.Add(dtEntityItems)

            Dim relManager As DataRelation
            ' The final True creates a constraint, so every item's EntityId must exist in dtEntity
            ' while constraints are enforced.
            relManager = New DataRelation("EntityItems", dtEntity.Columns("EntityId"), dtEntityItems.Columns("EntityId"), True)
            dsEntity.Relations.Add(relManager)
            ' With the Cascade rule, deleting an entity row in memory also deletes its item rows.
            relManager.ChildKeyConstraint.DeleteRule = Rule.Cascade
            dtEntityItems.Columns.Item("EntityInActive").DefaultValue = 0
        Else
            dtEntityItems.Clear()
            ' Children are cleared before their parents and parents are filled before their
            ' children, so the constraint always finds a parent row for each item.
            dtEntity.Clear()
            FillDatatable(dtEntity, taEntity)
            FillDatatable(dtEntityItems, taEntityItems)
        End If
    End Sub
    ''' <summary>
    ''' Same loading as SetupPrirolioEntity, but it formats the editor with
    ''' DefaultRepGridItemLookup. On refresh it clears and refills in one FillDatatable call.
    ''' </summary>
    Public Sub SetupEntity(EntityId As Integer, ByRef dt As DataTable, ByRef ta As MySqlDataAdapter, ByRef ril As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit, Optional tableName As String = "")
        Dim rowEntity As DataRow = dtEntity.Rows.Find(EntityId)

        If dt.Columns.Count = 0 Then
            Dim sqlcmd As String = "SELECT * FROM entityitems WHERE EntityId=" & EntityId & " ORDER BY EntityItemSequence, EntityItemDesc"

            If tableName = "" Then tableName = dtEntity.Rows.Find(EntityId).Item("EntityCode")
            LoadDataTable(dt, ta, sqlcmd)
            With ril
                .DataSource = dt
                DefaultRepGridItemLookup(ril)
                .ValueMember = "EntityItemId"
                .DisplayMember = "EntityItemDesc"
                .View.OptionsView.ShowColumnHeaders = False
                Dim gLWhere As GridColumn = .View.Columns.Item("EntityItemDesc")
                gLWhere.Visible = True
            End With

        Else
            ' A clearing refill, so deleted items drop out of the lookup.
            FillDatatable(dt, ta, True)

        End If

    End Sub
    ''' <summary>
    ''' Builds the lookup's columns from its current data source, so DataSource must be set before
    ''' this runs. It turns on the auto filter row, shows empty text for no value, disallows null
    ''' input and hides every column. The caller then shows the columns it wants.
    ''' </summary>
    Public Sub DefaultRepGridItemLookup(ByRef riLookup As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit)
        With riLookup
            ' PopulateViewColumns creates one column per data source field. Without a data source,
            ' the loop below has nothing to hide.
            .PopulateViewColumns()
            .View.OptionsView.ShowAutoFilterRow = True
            .NullText = ""
            .NullValuePrompt = ""
            .AllowNullInput = False
            .View.OptionsLayout.StoreDataSettings = False
        End With
        Dim column As GridColumn
        For Each column In riLookup.View.Columns
            ' Every column starts hidden. SetupEntity then makes only EntityItemDesc visible.
            column.Visible = False
        Next
    End Sub

    ''' <summary>
    ''' Same setup as DefaultRepGridItemLookup, applied to a standalone lookup editor's properties.
    ''' The auto filter row is always turned on.
    ''' </summary>
    Public Sub DefaultGridItemLookup(ByRef glkLookup As DevExpress.XtraEditors.GridLookUpEdit, Optional ShowAutoFilter As Boolean = False)
        With glkLookup.Properties
            .PopulateViewColumns()
            .View.OptionsView.ShowAutoFilterRow = True
            .NullText = ""
            .NullValuePrompt = ""
            .AllowNullInput = False
        End With
        Dim column As GridColumn
        For Each column In glkLookup.Properties.View.Columns
            column.Visible = False
        Next
    End Sub

End Module
