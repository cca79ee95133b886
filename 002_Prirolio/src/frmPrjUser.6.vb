' Handles the actions on the user projects form: bulk state changes, a status-update dialog,
' editing, opening tasks, pasting coordinates and geocoding an address. Commands that change rows
' either set DataRow fields and then call UpdateProjects and RefreshProjects, or pass the grid to
' helpers such as UpdatePrjectColumn. Several handlers post pending grid edits and validate the
' focused row before they read its PrjMaId. The formLoading flag is cleared in Shown, which keeps
' Activated from refreshing before the form is first displayed. The geocoding path builds an
' address from three focused-row cells, queries the Google Geocoding API through a shared
' HttpClient and shows the first result's latitude and longitude.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports CaltaBex
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraMap
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Net.Http
Imports System.Net.Http.Json
Imports System.Text.Json

Partial Public Class frmPrjUser
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Sets PrjStateId to newId on every selected row, then saves through UpdateProjects and
    ''' reloads with RefreshProjects(True) while a wait form is shown.
    ''' </summary>
    Private Sub UpdatePrjectState(dgv As GridView, newId As Integer)
        Dim selectedRows As List(Of DataRow)

        bidcrm.StartWaitForm("Prirolio", "Loading...")

        selectedRows = modDevGrid.GetSelectedGridRows(dgv)
        Try
            ' BeginUpdate stops the grid repainting during the loop; EndUpdate sits in Finally so
            ' painting resumes even if a field assignment throws.
            dgv.BeginUpdate()
            For i As Integer = 0 To selectedRows.Count - 1
                Dim sRow As DataRow = selectedRows(i)
                sRow("PrjStateId") = newId
            Next
        Finally
            dgv.EndUpdate()
        End Try
        UpdateProjects()
        RefreshProjects(True)
        bidcrm.StopWaitForm()
    End Sub

    ''' <summary>
    ''' Shows a status picker bound to DT_PrjStPh and passes the chosen PrjStPhId to
    ''' UpdatePrjectColumn for the grid, unless the dialog leaves newStatus at 0.
    ''' </summary>
    Private Sub UpdateStatus(dgv As GridView)
        Using frm As New diaStatusUpdate
            frm.Text = "Update Project Status"

            With frm.gluStatus.Properties
                .DataSource = DropDowns.DT_PrjStPh
                .ValueMember = "PrjStPhId"
                .DisplayMember = "PrjStPhDe"
            End With
            DefaultGridItemLookup(frm.gluStatus, False)

            With frm.gluStatus.Properties.View
                With .Columns("PrjStPhDe")
                    .Caption = "Status"
                    .Visible = True
                End With
            End With

            frm.gluStatus.Properties.NullText = 0
            frm.ShowDialog()
            ' A newStatus of 0 counts as no choice, so nothing is written.
            If frm.newStatus = 0 Then
                Exit Sub
            Else
                UpdatePrjectColumn(dgv, frm.newStatus, "PrjStPhId")
            End If
        End Using
    End Sub
    Private Sub dgvProjects_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles dgvProjects.FocusedRowChanged
        Dim dgv As GridView, drow As DataRow
        dgv = grcProjects.MainView
        drow = dgv.GetFocusedDataRow()
        ' Negative handles belong to group or new-item rows, which carry no project id.
        If dgv.FocusedRowHandle < 0 Then Exit Sub
        If drow IsNot Nothing Then
            focusedPrjNu = drow.Field(Of Integer)("PrjMaId")
        End If
    End Sub

    Private Sub EditSelectedProject()
        Dim dgv As GridView

        dgv = dgvProjects
        If ValidateGridRow(dgv, "Edit Project", True) Then
            Dim PrjMaId As Integer
            Dim drow As DataRow
            drow = dgvProjects.GetFocusedDataRow()
            PrjMaId = drow("PrjMaId")
            OpenProjectEditDialog(PrjMaId)
        End If
    End Sub

    Private Sub btnPrjTasks_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrjTasks.ItemClick
        ' Commits any cell edit still in progress, so the focused row holds what the user typed.
        modDevGrid.PostGridChanges(dgvProjects)
        Dim dgv As GridView

        dgv = grcProjects.FocusedView
        If ValidateGridRow(dgv, e.Item.Caption, True) Then
            Dim PrjMaId As Integer
            PrjMaId = dgvProjects.GetFocusedDataRow()("PrjMaId")
            OpenProjectTasks(PrjMaId, 0, 0)
        End If
    End Sub

    Private Sub btnEditProject_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnEditProject.ItemClick
        EditSelectedProject()
        ' Reloads the grid after the edit dialog closes, whether or not a row passed validation.
        RefreshProjects(True)
    End Sub

    Private Sub btnPasteCoordinates_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPasteCoordinates.ItemClick
        Dim RowChange As DataRow
        Dim ErrorMessage As String = ""
        Dim NewCoordinates As String
        Dim dgv As GridView

        modDevGrid.PostGridChanges(dgvProjects)

        dgv = grcProjects.FocusedView
        If ValidateGridRow(dgv, e.Item.Caption, True) Then
            NewCoordinates = PasteCoordinatesFromClipboard(ErrorMessage)
            RowChange = dgv.GetFocusedDataRow
            ' An empty string marks a failed paste, which keeps the saved coordinates and shows
            ' ErrorMessage.
            If NewCoordinates <> "" Then RowChange("LocationCoordinates") = NewCoordinates
            If NewCoordinates = "" Then XtraMessageBox.Show(ErrorMessage)
            ' Saving runs even after a failed paste, and the row then keeps its earlier
            ' coordinates.
            UpdateProjects()
        End If
    End Sub

    Private Sub frmPrjUser_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated can fire before Shown during startup, so skipping it until Shown clears
        ' formLoading avoids a refresh while the form is still loading.
        If formLoading = True Then Exit Sub
        RefreshProjects(False)
        NavBarCounts()

    End Sub

    Private Sub frmPrjUser_BackgroundImageLayoutChanged(sender As Object, e As EventArgs) Handles Me.BackgroundImageLayoutChanged
    End Sub

    Private Sub frmPrjUser_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        formLoading = False
    End Sub

    Private Sub btnViewOnMap_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnViewOnMap.ItemClick
        Dim frm As New frmProjectsMap
        frm.MdiParent = mainForm
        frm.Show()
    End Sub
    Private Async Function ShowProjectCoordinatesAsync() As Task

        Dim dgv As GridView
        dgv = dgvProjects
        Dim Address As String
        ' Joins street, city and state with single spaces, so "12 Main St", "Springfield" and "IL"
        ' give "12 Main St Springfield IL"; three empty cells give two spaces, which the
        ' whitespace check rejects.
        Address = ($"{dgv.GetFocusedRowCellValue(colPrjMaLoc)} " +
                    $"{dgv.GetFocusedRowCellValue(colPrjMaLocCity)} " +
                    $"{dgv.GetFocusedRowCellValue(colPrjMaLocState)}")

        If String.IsNullOrWhiteSpace(Address) Then
            XtraMessageBox.Show("Address is empty.")
            Exit Function
        End If

        Dim apiKey As String = "YOUR_GOOGLE_MAPS_API_KEY"
        ' Escaping turns spaces and reserved characters into percent codes, so the example becomes
        ' 12%20Main%20St%20Springfield%20IL in the query string.
        Dim encodedAddress As String = Uri.EscapeDataString(Address)
        Dim url As String =
            $"{googleMapsBaseUrl}maps/api/geocode/json?address={encodedAddress}&key={apiKey}"

        ' The first Catch covers transport errors and failed HTTP status codes; the second catches
        ' the rest, such as malformed JSON or a property that GetProperty cannot find.
        Try
            Using response As HttpResponseMessage = Await _httpClient.GetAsync(url)
                response.EnsureSuccessStatusCode()

                Dim json As String = Await response.Content.ReadAsStringAsync()

                Using doc As JsonDocument = JsonDocument.Parse(json)
                    Dim root As JsonElement = doc.RootElement

                    Dim status As String = root.GetProperty("status").GetString()

                    ' The geocoding service reports problems through status values other than OK,
                    ' not through the HTTP code.
                    If status <> "OK" Then
                        XtraMessageBox.Show($"Geocoding failed. Status: {status}")
                        Exit Function
                    End If

                    Dim results As JsonElement = root.GetProperty("results")

                    If results.GetArrayLength() = 0 Then
                        XtraMessageBox.Show("No coordinates found for that address.")
                        Exit Function
                    End If

                    Dim firstResult As JsonElement = results(0)
                    Dim locationObj As JsonElement =
                    firstResult.GetProperty("geometry").GetProperty("location")

                    Dim lat As Double = locationObj.GetProperty("lat").GetDouble()
                    Dim lng As Double = locationObj.GetProperty("lng").GetDouble()

                    XtraMessageBox.Show($"{lat}, {lng}")
                End Using
            End Using

        Catch ex As HttpRequestException
            XtraMessageBox.Show($"Network/API error: {ex.Message}")

        Catch ex As Exception
            XtraMessageBox.Show($"Unexpected error: {ex.Message}")

        End Try

    End Function

    ''' <summary>
    ''' Async Sub lets the click handler await the request without blocking the UI thread; errors
    ''' are handled inside ShowProjectCoordinatesAsync, because an Async Sub cannot pass them back
    ''' to its caller.
    ''' </summary>
    Private Async Sub btnMap_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMap.ItemClick
        Await ShowProjectCoordinatesAsync()

    End Sub

End Class
