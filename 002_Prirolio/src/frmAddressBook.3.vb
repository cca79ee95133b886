Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports MySqlConnector
Imports CaltaBex.modPrirolio

Partial Public Class frmAddressBook
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Function GetFocusedContactAddCoCnId() As Object
        Dim View = TryCast(grcAddressBook.FocusedView, GridView)
        ' Returns Nothing unless the focused view is the contacts grid (matched by Name) and a
        ' data row is focused; a negative FocusedRowHandle means no row or a non-data row, so it
        ' is rejected too.
        If View Is Nothing OrElse View.Name IsNot dgvContacts.Name OrElse View.FocusedRowHandle < 0 Then
            Return Nothing
        End If

        Return View.GetFocusedRowCellValue("AddCoCnId")
    End Function

    Private Sub grcAddressBook_Click(sender As Object, e As EventArgs) Handles grcAddressBook.Click

    End Sub

    Private Sub rbtnCancel_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtnCancel.ItemClick
        ' Setting DialogResult before Close lets the caller that opened this form with ShowDialog
        ' read which button ended it.
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub rbtnOk_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtnOk.ItemClick
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Links a user to the focused contact by copying a template user: the target id comes from the
    ''' contacts grid, the template id from a modal user list, and each step exits with a message if
    ''' its value is missing or not an integer.
    ''' </summary>
    Private Sub btnAddUserToInstance_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddUserToInstance.ItemClick

        Dim TargetAddCoCnIdValue = GetFocusedContactAddCoCnId()
        Dim TargetAddCoCnId As Integer
        Dim TemplateAddCoCnIdValue As Object
        Dim TemplateAddCoCnId As Integer

        If Not TryGetIntegerValue(TargetAddCoCnIdValue, TargetAddCoCnId) Then
            XtraMessageBox.Show("Select a valid contact before adding a user.", "Add User")
            Exit Sub
        End If

        Using ContactForm As New frmAlvariaUserList
            ' pgrDialog is made visible before the user list is shown modally, and only an OK
            ' result lets the flow continue.
            ContactForm.pgrDialog.Visible = True
            If ContactForm.ShowDialog(Me) <> DialogResult.OK Then
                Exit Sub
            End If

            If ContactForm.dgvUsers Is Nothing OrElse ContactForm.dgvUsers.FocusedRowHandle < 0 Then
                XtraMessageBox.Show("Select a template user before continuing.", "Add User")
                Exit Sub
            End If

            ' The template is read from the "ContactId" column of the user grid's focused row, not
            ' from an AddCoCnId column.
            TemplateAddCoCnIdValue = ContactForm.dgvUsers.GetFocusedRowCellValue("ContactId")
            If Not TryGetIntegerValue(TemplateAddCoCnIdValue, TemplateAddCoCnId) Then
                XtraMessageBox.Show("The selected template user does not have a valid Contact Id.", "Add User")
                Exit Sub
            End If

            ' The template id goes in as text because the stored procedure's parameter is VarChar,
            ' so an id of 42 is sent as "42".
            AddNewUser(TargetAddCoCnId, CStr(TemplateAddCoCnId))
        End Using
    End Sub

    ''' <summary>
    ''' Runs the Prirolio_AddNewUser stored procedure on the admin connection; nothing is caught
    ''' here, so a database error propagates to the caller and the success message appears only when
    ''' ExecuteNonQuery returns normally.
    ''' </summary>
    Private Sub AddNewUser(contactId As Integer, templateUserId As String)

        Using cnAdmin As New MySqlConnection(csPrirolioMySqlAdmin)
            cnAdmin.Open()

            Using cmdInsertUser As New MySqlCommand("Prirolio_AddNewUser", cnAdmin)
                cmdInsertUser.CommandType = CommandType.StoredProcedure
                cmdInsertUser.Parameters.Add("@p_ContactId", MySqlDbType.Int32).Value = contactId
                cmdInsertUser.Parameters.Add("@p_TemplateUserId", MySqlDbType.VarChar, 255).Value = templateUserId
                cmdInsertUser.ExecuteNonQuery()
            End Using
        End Using

        XtraMessageBox.Show("User added successfully.")
    End Sub

    Private Sub btnCreateNewClient_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCreateNewClient.ItemClick

        ' Any failure in opening the connection, running the procedure or reading its output ends
        ' up in the single generic message below.
        Try
            Const messagetitle As String = "Add New Client"
            Dim gv As GridView = grcAddressBook.FocusedView

            If ValidateGridRow(gv, messagetitle, True) Then

                ' The company number is taken from colAddCoNu of the focused row in whichever view
                ' has focus, after ValidateGridRow has accepted that view.
                Dim CompanyId As Integer = gv.GetFocusedRowCellValue(colAddCoNu)
                Dim Instance As String = ""

                Using cnSys As New MySqlConnection(csPrirolioSystem)
                    cnSys.Open()

                    Dim cmd As String = "Prirolio_CreateInstanceSettings"
                    Dim cmdSys As MySqlCommand = New MySqlCommand(cmd, cnSys)
                    cmdSys.CommandType = CommandType.StoredProcedure

                    cmdSys.Parameters.AddWithValue("@CompanyId", CompanyId)

                    ' Instance is an output parameter: its Value is only populated after
                    ' ExecuteNonQuery, and the returned text is shown to the user as-is.
                    Dim parameterInstance As MySqlParameter = New MySqlParameter("@Instance", MySqlDbType.String)
                    parameterInstance.Direction = ParameterDirection.Output

                    cmdSys.Parameters.Add(parameterInstance)

                    cmdSys.ExecuteNonQuery()

                    Instance = parameterInstance.Value
                    XtraMessageBox.Show(Instance)
                End Using
            End If
        Catch ex As Exception
            XtraMessageBox.Show("Could not create instance, check database and try again.", "Create new instance")
        End Try
    End Sub

    ''' <summary>
    ''' Fills a company's detail grid on demand when its master row is expanded; the detail view is
    ''' matched by Name, so only the resources and locations grids are loaded and any other relation
    ''' is ignored.
    ''' </summary>
    Private Sub dgvCompany_MasterRowExpanded(sender As Object, e As CustomMasterRowEventArgs) Handles dgvCompany.MasterRowExpanded

        Dim gv = DirectCast(dgvCompany.GetDetailView(e.RowHandle, e.RelationIndex), GridView)
        If gv Is Nothing Then Exit Sub

        Dim CompanyId As Integer = dgvCompany.GetRowCellValue(e.RowHandle, colAddCoNu)

        Select Case gv.Name
            Case dgvResources.Name : FillVendorResources(CompanyId)

            Case dgvLocations.Name : FillVendorLocations(CompanyId)
        End Select
    End Sub

    ''' <summary>
    ''' Attaches companies picked in frmSelectCompany as locations of the focused company by setting
    ''' each selected row's ParentId, saves through UpdateAddressBookTables, then reloads the
    ''' locations table.
    ''' </summary>
    Private Sub btnAddLocation_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAddLocation.ItemClick

        If ValidateGridRow(dgvCompany, "Add Location", True) Then

            Dim CompanyId As Integer = dgvCompany.GetFocusedRowCellValue(colAddCoNu)

            Using MyUserControl1 = New frmSelectCompany
                MyUserControl1.ShowDialog()
                ' Only Cancel aborts; any other result goes on to use the rows selected in the
                ' picker grid.
                If MyUserControl1.DialogResult = DialogResult.Cancel Then Exit Sub

                Dim dr As List(Of DataRow) = GetSelectedGridRows(MyUserControl1.dgvSelectCompany)

                For arow As Integer = 0 To dr.Count - 1
                    Dim drow As DataRow = dr(arow)
                    drow("ParentId") = CompanyId
                Next

                UpdateAddressBookTables()
            End Using

            ' The locations table is emptied before FillVendorLocations runs, so the reload starts
            ' from an empty table.
            dtVendorLocations.Clear()
            FillVendorLocations(CompanyId)

        End If
    End Sub

    Private Sub frmAddressBook_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' The company grid layout is saved under GridLayoutId every time the form closes,
        ' whichever button closed it.
        SaveGridLayout(dgvCompany, GridLayoutId, True)

    End Sub

    Private Sub btnMapLink_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMapLink.ItemClick
        Dim gv As GridView = dgvCompany

        If ValidateGridRow(gv, e.Item.Caption, True) Then
            Dim dr As DataRow = gv.GetFocusedDataRow
            CompanyMapLink(dr)
        End If

    End Sub

    Private Sub btnPasteCoordinates_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPasteCoordinates.ItemClick

        ' PostGridChanges runs before the row is validated and changed, ahead of reading the
        ' focused DataRow.
        PostGridChanges(dgvCompany)
        Dim gv As GridView = dgvCompany

        If ValidateGridRow(gv, e.Item.Caption, True) Then

            Dim ErrorMessage As String = ""
            Dim CoordinatesFromClipboard As String = PasteCoordinatesFromClipboard(ErrorMessage)

            ' An empty result means the clipboard text was not accepted; the reason comes back
            ' through ErrorMessage, which is passed in for the call to fill.
            If CoordinatesFromClipboard = "" Then
                XtraMessageBox.Show(ErrorMessage)
                Exit Sub
            End If

            Dim dr As DataRow = dgvCompany.GetFocusedDataRow
            dr("LocationCoordinates") = CoordinatesFromClipboard
            UpdateAddressBookTables()
        End If

    End Sub

    Private Sub btnShowLocations_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnShowLocations.ItemClick

        Using myFrmLocations As New frmLocations
            myFrmLocations.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Geocodes every selected company row one at a time, awaiting each request; an unsuccessful
    ''' status stops the whole loop, while an exception only skips that row, and the Finally block
    ''' always ends the grid update and closes the wait form.
    ''' </summary>
    Private Async Sub btnGetCoordinates_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGetCoordinates.ItemClick
        Dim gv As GridView
        Dim dr As List(Of DataRow)
        Dim dRow As DataRow

        Dim ParentId As Integer
        Dim Address As String
        Dim result As GeocodeResult

        StartWaitForm("Getting coordinates from Google...", "Loading...")

        gv = dgvCompany
        dr = GetSelectedGridRows(gv)

        Try
            gv.BeginUpdate()

            For i As Integer = 0 To dr.Count - 1
                dRow = dr(i)
                Try
                    ParentId = dRow("AddCoNu")
                    Address = GetAddressString(dRow)

                    result = Await GoogleGeocodingService.GetCoordinatesFromAddressAsync(Address)

                    If Not result.Success Then
                        MessageBox.Show($"Google geocoding failed: {result.Status} {result.ErrorMessage}")
                        Exit For
                    End If

                    If result.Success Then
                        ' Invariant culture keeps a dot as the decimal separator in any locale, so
                        ' latitude 45.5 and longitude -73.25 are stored as "45.5,-73.25".
                        dRow("LocationCoordinates") = $"{result.Latitude.Value.ToString(Globalization.CultureInfo.InvariantCulture)},{result.Longitude.Value.ToString(Globalization.CultureInfo.InvariantCulture)}"
                    End If

                    ' Saving after each row keeps the coordinates already written if a later row
                    ' fails or the loop stops early.
                    UpdateAddressBookTables()

                Catch ex As Exception
                    MessageBox.Show($"Could not get coordinates: {ex.Message}")
                End Try
            Next
        Finally
            gv.EndUpdate()
            StopWaitForm()
        End Try

    End Sub
End Class
