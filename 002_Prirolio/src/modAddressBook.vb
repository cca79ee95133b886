' Works with the address book's companies and contacts: it loads the company, contact and related
' tables into DS_AddMaster, saves them back, and serves lookups, map links, email and project-team
' assignment. LoadAddBookData must run before the lookups, because GetCompanyName,
' GetCompanyNameFromContact and drUserContact all read tables it fills or the relations it sets
' up. CompanyMapLink and GetAddressString work as a pair: the address string is only built once a
' street value is known to exist. Project assignment opens a selection dialog and writes each
' picked row straight to the database, so a failing row does not undo earlier saved ones.
Imports TeltaZa.TeltaZa
Imports CaltaBex
Imports MySqlConnector
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Text

Module modAddressBook

    ''' <summary>
    ''' Set by LoadAddBookData to the contact row whose key equals curUser, or Nothing when that
    ''' user has no contact row.
    ''' </summary>
    Public drUserContact As DataRow

    Public Function GetCompanyLocation(drCompany As DataRow) As String
        '***************************************************************************************
        ' DATE:07/10//2021
        '
        ' PURPOSE:
        ' Gets: Address from Coordinates if coordinates exist else company address
        ' PARAMETERS:drCompany: Company DataRow
        ' Returns: String Address String
        '
        ' RETURNS:
        ' Company Address String
        '
        ' HISTORY:
        '***************************************************************************************
        GetCompanyLocation = ""

        ' Coordinates win over the postal address. Without them, a missing street gives "".
        ' Otherwise the parts are joined, e.g. street "12 Main", city "Springfield", state "IL",
        ' zip "62701" give "12 Main, Springfield, IL 62701". The zip is always added after a plain
        ' space, never a comma.
        If drCompany("LocationCoordinates") Is DBNull.Value OrElse String.IsNullOrEmpty(drCompany("LocationCoordinates").ToString) Then
            If drCompany("AddCoAdd") Is DBNull.Value OrElse String.IsNullOrEmpty(drCompany("AddCoAdd").ToString) Then
                Exit Function
            Else
                GetCompanyLocation &= drCompany("AddCoAdd").ToString
                If Not drCompany("AddCoCi") Is DBNull.Value Then GetCompanyLocation &= If(GetCompanyLocation = "", "", ", ") & drCompany("AddCoCi").ToString
                If Not drCompany("AddCoSt") Is DBNull.Value Then GetCompanyLocation &= If(GetCompanyLocation = "", "", ", ") & drCompany("AddCoSt").ToString
                If Not drCompany("AddCoZi") Is DBNull.Value Then GetCompanyLocation &= " " & drCompany("AddCoZi").ToString
            End If
        Else
            Return drCompany("LocationCoordinates").ToString
        End If

        Return GetCompanyLocation

    End Function

    ''' <summary>
    ''' Picks the first usable source in this order: coordinates, then a stored LocationLink, then a
    ''' map search built from the address. With none of these it can take a link from the clipboard.
    ''' Every failure ends in a message box, not an exception.
    ''' </summary>
    Public Sub CompanyMapLink(dr As DataRow)
        Try
            ' Ensure dr is not Nothing
            If dr Is Nothing Then Return

            Dim link As String = String.Empty

            ' Both the column check and the DBNull check are needed, because rows from different
            ' tables may lack the column. A whitespace-only value falls through to the next
            ' source.
            Dim hasCoordinates As Boolean =
                dr.Table.Columns.Contains("LocationCoordinates") AndAlso
                Not dr("LocationCoordinates") Is DBNull.Value


            ' ----------------------------------------------------------------------
            ' 1. Check Coordinates (Preferred link if present)
            ' ----------------------------------------------------------------------
            If hasCoordinates Then
                Dim latLng As String = dr("LocationCoordinates").ToString().Trim()

                If Not String.IsNullOrWhiteSpace(latLng) Then
                    OpenGoogleMaps(latLng)
                    Return
                End If
            End If

            ' ----------------------------------------------------------------------
            ' 2. Check LocationLink (Column Must Exist)
            ' ----------------------------------------------------------------------
            Dim hasLinkColumn As Boolean =
                dr.Table.Columns.Contains("LocationLink") AndAlso
                Not dr("LocationLink") Is DBNull.Value


            If Not hasLinkColumn Then

                Dim hasAddress As Boolean =
                    dr.Table.Columns.Contains("AddCoAdd") AndAlso
                    Not dr("AddCoAdd") Is DBNull.Value AndAlso
                    Not String.IsNullOrWhiteSpace(dr("AddCoAdd").ToString())

                If Not hasAddress Then

                    ' Reached only with no coordinates, link or street. If the clipboard has no
                    ' text at all, the method returns silently without a message.
                    Dim clipText As String = String.Empty

                    ' Check Clipboard for pasted link
                    If My.Computer.Clipboard.ContainsText() Then
                        clipText = My.Computer.Clipboard.GetText().Trim()

                        If String.IsNullOrWhiteSpace(clipText) Then
                            XtraMessageBox.Show(
                            "No Map Link has been entered.",
                                "Map Link",
                                MessageBoxButtons.OK
                            )

                            Return

                        End If


                        Dim userChoice As DialogResult = XtraMessageBox.Show(
                            "No Map Link has been entered, Do you want To paste current clipboard value?.",
                            "Map Link",
                            MessageBoxButtons.YesNo,
                            MessageBoxIcon.Question
                        )

                        If userChoice = DialogResult.Yes Then
                            ' Only write if column exists, which we already know
                            If dr.Table.Columns.Contains("LocationLink") Then
                                ' The pasted text is stored as the row's LocationLink and
                                ' UpdateProjects is called, but no browser is opened in this call.
                                dr("LocationLink") = clipText
                                UpdateProjects()
                            End If

                        End If

                    End If

                    Return
                Else
                    Dim address = GetAddressString(dr)
                    ' EscapeDataString turns spaces and commas into escape sequences, so the whole
                    ' address becomes a single query value.
                    link = "https://maps.google.com/?q=" & Uri.EscapeDataString(address)
                End If
            Else
                link = dr("LocationLink").ToString().Trim()
            End If

            ' ----------------------------------------------------------------------
            ' 3. Check Null, Empty, whitespace strings
            ' ----------------------------------------------------------------------
            If String.IsNullOrWhiteSpace(link) Then

                XtraMessageBox.Show(
                    "No Map Link has been entered.",
                    "Map Link",
                    MessageBoxButtons.OK
                )

                Return

            End If

            ' ----------------------------------------------------------------------
            ' 4. Ensure it is a proper web link
            ' ----------------------------------------------------------------------
            If Not Uri.TryCreate(link, UriKind.Absolute, Nothing) Then
                link = "https://" & link
            End If

            ' ----------------------------------------------------------------------
            ' 5. Launch
            ' ----------------------------------------------------------------------
            Try
                ' The inner Try gives launch failures their own browser message, separate from the
                ' outer catch for data errors.
                WebsiteLink(link)
            Catch ex As Exception
                XtraMessageBox.Show(
                    "Browser Error, please check map link And try again.",
                    "Map Link",
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Warning
                )
            End Try

        Catch ex As Exception
            XtraMessageBox.Show(
                "Error opening map link, please check map link And try again.",
                "Map Link",
                MessageBoxButtons.OK,
                MessageBoxIcon.Warning
            )
        End Try
    End Sub

    ''' <summary>
    ''' Callers must make sure AddCoAdd exists and is non-null, since it is read without checks.
    ''' Missing optional parts become "", e.g. "12 Main", "Springfield", "IL", "62701" give "12 Main
    ''' Springfield, IL 62701".
    ''' </summary>
    Public Function GetAddressString(dr As DataRow) As String

        ' Required (You already require AddCoAdd)
        Dim addCoAdd = dr("AddCoAdd").ToString().Trim()

        ' Optional columns — must check existence + DBNull
        Dim addCoCi As String =
        If(dr.Table.Columns.Contains("AddCoCi") AndAlso
           Not IsDBNull(dr("AddCoCi")), dr("AddCoCi").ToString().Trim(), String.Empty)

        Dim addCoSt As String =
        If(dr.Table.Columns.Contains("AddCoSt") AndAlso
           Not IsDBNull(dr("AddCoSt")), dr("AddCoSt").ToString().Trim(), String.Empty)

        Dim addCoZi As String =
        If(dr.Table.Columns.Contains("AddCoZi") AndAlso
           Not IsDBNull(dr("AddCoZi")), dr("AddCoZi").ToString().Trim(), String.Empty)

        ' Build string (adjusted spacing so city/state/zip aren't glued)
        Dim fullAddress As String =
        (addCoAdd & " " & addCoCi & ", " & addCoSt & " " & addCoZi).Trim()

        Return fullAddress

    End Function

    Public Sub OpenContacts()

        Dim formTitle = "Contacts"
        ' A True result from CheckForForm stops before a second form instance is created.
        If CheckForForm(formTitle) = True Then Exit Sub

        Dim frmContact As New frmContacts
        OpenForm(frmContact, formTitle)

    End Sub

    Public Sub OpenAddressBook()

        Dim formTitle = "Address Book"
        If CheckForForm(formTitle) = True Then Exit Sub

        Dim frmAddress As New frmAddressBook
        OpenForm(frmAddress, frmAddress.Text)

    End Sub

    ''' <summary>
    ''' Adds the contacts ticked in the selection dialog to the project's team. Each row is saved on
    ''' its own, so earlier rows stay saved if a later one fails.
    ''' </summary>
    Public Sub AddPrjContacts(prjNu As Integer)

        Dim DT_PrjCn As New DataTable ' Project Contacts
        Dim TA_PrjCn As New MySqlDataAdapter
        Dim strSQL_PrjCn As String = "SELECT * FROM project_team WHERE ProjectId =" & prjNu
        ' The schema is loaded with the rows so that NewRow has the project_team columns to fill.
        LoadDataTable(DT_PrjCn, TA_PrjCn, strSQL_PrjCn, True) '* Load Project Contacts with schema in order for "Add New " button to work

        Using frmAdd As New diaSelectContacts


            ' The subquery leaves out contacts already on this project, so the dialog offers only
            ' new ones.
            Dim strSql = "SELECT * FROM vwaddcocninfo WHERE AddCoCnId Not IN (SELECT ContactId FROM project_team WHERE ProjectId =" & prjNu & ") ORDER BY AddCoNm, AddCnLn, AddCnFn"
            Dim dt As New DataTable
            Dim ta As New MySqlDataAdapter
            LoadDataSimple(dt, ta, strSql, "selectcontacts")

            With frmAdd
                .dtSelectContacts = dt
                .taSelectContacts = ta
            End With

            frmAdd.ShowDialog()

            If frmAdd.DialogResult = DialogResult.Cancel Then
                Exit Sub
            End If

            ' Rows without a contact id are skipped through Exit Try, before any row is added. On
            ' a failed save, RejectChanges drops only the rows that are still unsaved.
            For Each dc In frmAdd.dtSelectContacts.Rows

                If dc("Selected") = True Then

                    Try

                        Dim dr As DataRow
                        dr = DT_PrjCn.NewRow
                        dr("ProjectId") = prjNu
                        dr("CompanyId") = dc("AddCoNu")
                        If IsDBNull(dc("AddCoCnId")) Then
                            Exit Try
                        Else
                            dr("ContactId") = dc("AddCoCnId")
                        End If

                        CreatedAndModifiedValues(dr, True)
                        DT_PrjCn.Rows.Add(dr)
                        If Not UpdateDatatable(DT_PrjCn, TA_PrjCn, "") Then DT_PrjCn.RejectChanges()


                    Catch ex As Exception

                        ' Any exception in this block gets the already-assigned message, whatever
                        ' its actual cause.
                        XtraMessageBox.Show("Contact Is already assigned To project.", "Add Contacts")
                        DT_PrjCn.RejectChanges()

                    End Try

                End If

            Next


        End Using


    End Sub

    ''' <summary>
    ''' Uses the address book in dialog mode and links the company focused on close to the project,
    ''' with no contact. The table and adapter are the caller's own, so on failure the table is
    ''' cleared and refilled to match the database again.
    ''' </summary>
    Public Sub AddPrjCompany(ByRef dt_PrjCn As DataTable, ta_Prjcn As MySqlDataAdapter, prjNu As Integer)

        Using frmAdd As New frmAddressBook

            With frmAdd
                .pgrDialog.Visible = True
            End With
            frmAdd.ShowDialog()

            If frmAdd.DialogResult = DialogResult.Cancel Then
                Exit Sub
            End If

            Dim drSelectedCompany As DataRow = frmAdd.dgvCompany.GetFocusedDataRow

            Try
                Dim dr As DataRow
                dr = dt_PrjCn.NewRow
                dr("ProjectId") = prjNu
                dr("CompanyId") = drSelectedCompany("AddCoNu")

                CreatedAndModifiedValues(dr, True)
                dt_PrjCn.Rows.Add(dr)
                UpdateDatatable(dt_PrjCn, ta_Prjcn, "")

            Catch ex As Exception

                XtraMessageBox.Show("Contact Is already assigned To project.", "Add Contacts")
                dt_PrjCn.Clear()
                FillDatatable(dt_PrjCn, ta_Prjcn, False)

            End Try


        End Using


    End Sub

    ''' <summary>
    ''' In LoadAddBookData, addcoma is the parent of the other three tables, and it is saved first
    ''' here. The dropdown table is refreshed afterwards so that it reflects the saved rows.
    ''' </summary>
    Public Sub UpdateAddressBookTables()
        Try

            UpdateDatatable(DT_AddCoMa, TA_AddCoMa, "")
            UpdateDatatable(DT_AddCoCn, TA_AddCoCn, "")
            UpdateDatatable(DT_AddCoLi, TA_AddCoLi, "")
            UpdateDatatable(DT_addCoTde, TA_addCoTde, "")

            UpdateAddDrp()
            FillDatatable(DropDowns.dtAddCoCnInfo, DropDowns.taAddCoCnInfo, False)

        Catch ex As Exception
            XtraMessageBox.Show(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Each table has to be loaded before a relation can name its columns. Adding the same tables
    ''' or relation names to DS_AddMaster a second time throws, so this runs once for a given
    ''' DS_AddMaster.
    ''' </summary>
    Public Sub LoadAddBookData()
        ' Address Book SQL and load
        Dim strSql_AddCoTy = "Select * FROM addcoty"
        LoadData(DS_AddMaster, DropDowns.DT_AddCoTy, DropDowns.TA_AddCoTy, strSql_AddCoTy, "addcoty", True)

        Dim strSql_AddCoLiCl = "Select AddCoLiClId, AddCoLiClCo,AddCoLiClDe, CONCAT(AddCoLiClCo,'-',AddCoLiClDe) AS AddCoLiClCoDe FROM addcolicl"
        LoadData(DS_AddMaster, DropDowns.DT_AddCoLiCl, DropDowns.TA_AddCoLiCl, strSql_AddCoLiCl, "addcolicl", True)

        Dim strSql_AddCoMa = "SELECT * FROM addcoma "
        LoadData(DS_AddMaster, DT_AddCoMa, TA_AddCoMa, strSql_AddCoMa, "addcoma", True)

        Dim strSql_AddCoCn = "SELECT * FROM addcocn "
        LoadData(DS_AddMaster, DT_AddCoCn, TA_AddCoCn, strSql_AddCoCn, "addcocn", True)

        ' The fourth argument True makes the relation create constraints, so each contact's
        ' AddCoNu must match a company row. The three-argument relations that follow also create
        ' constraints by default.
        Dim drmCn As New DataRelation("addcomaaddcocn", DS_AddMaster.Tables("addcoma").Columns("AddCoNu"), DS_AddMaster.Tables("addcocn").Columns("AddCoNu"), True)
        DS_AddMaster.Relations.Add(drmCn)

        Dim strSql_AddCoLi = "SELECT * FROM addcoli "
        LoadData(DS_AddMaster, DT_AddCoLi, TA_AddCoLi, strSql_AddCoLi, "addcoli", True)

        Dim drmLi As New DataRelation("addcomaaddcoli", DS_AddMaster.Tables("addcoma").Columns("AddCoNu"), DS_AddMaster.Tables("addcoli").Columns("AddCoNu"))
        DS_AddMaster.Relations.Add(drmLi)


        Dim strSql_AddCoTde = "SELECT * FROM addcotde"
        LoadData(DS_AddMaster, DT_addCoTde, TA_addCoTde, strSql_AddCoTde, "addcotde", True)

        Dim drmNte As New DataRelation("addcomaaddcotde", DS_AddMaster.Tables("addcoma").Columns("AddCoNu"), DS_AddMaster.Tables("addcotde").Columns("AddCoNu"))
        DS_AddMaster.Relations.Add(drmNte)


        Dim strSql_AddCoPrjOwn = "SELECT PrjMaId, PrjMaDe, PrjMaOwn,PrjStPhId,PrjMaContPrice,PrjMaBidDate,PrjMaEstId FROM prjma WHERE PrjMaOwn IS NOT NULL"
        LoadData(DS_AddMaster, DT_AddCoPrjOwn, TA_AddCoPrjOwn, strSql_AddCoPrjOwn, "addprjown", False)

        ' False means no constraints are created, so projects whose owner has no company row still
        ' load.
        Dim drmOwnPrj As New DataRelation("addcoprjown", DS_AddMaster.Tables("addcoma").Columns("AddCoNu"), DS_AddMaster.Tables("addprjown").Columns("PrjMaOwn"), False)
        DS_AddMaster.Relations.Add(drmOwnPrj)


        ' UDF  - Automatically add user inactive value to new contacts
        DT_AddCoCn.Columns("AddCnInAct").DefaultValue = 0

        ' Called with 0 to give both vendor tables their columns before they join the DataSet. The
        ' locations table is then emptied, while its schema is kept for the relation below.
        FillVendorResources(0)
        dtVendorResources.TableName = "vendorresources"
        DS_AddMaster.Tables.Add(dtVendorResources)

        FillVendorLocations(0)
        dtVendorLocations.Clear()
        dtVendorLocations.TableName = "vendorlocations"
        DS_AddMaster.Tables.Add(dtVendorLocations)

        DS_AddMaster.Relations.Add("locations", DS_AddMaster.Tables("addcoma").Columns("AddCoNu"), DS_AddMaster.Tables("vendorlocations").Columns("ParentId"))


        DS_AddMaster.Relations.Add("resources", DS_AddMaster.Tables("addcoma").Columns("AddCoNu"), DS_AddMaster.Tables("vendorresources").Columns("AddCoNu"))

        ' Find needs a primary key on DT_AddCoCn. curUserPhone stays as it was when there is no
        ' matching contact or no mobile number.
        drUserContact = DT_AddCoCn.Rows.Find(curUser)

        If IsNothing(drUserContact) Then
            Exit Sub
        End If

        If IsDBNull(drUserContact("AddCnPhMob")) Then
            Exit Sub
        Else
            curUserPhone = drUserContact("AddCnPhMob")
        End If

    End Sub

    ''' <summary>
    ''' The rows are filled into the same dtVendorLocations object after clearing it. This keeps its
    ''' DataSet membership and relations, while taVendorLocations is replaced by a fresh adapter on
    ''' each call.
    ''' </summary>
    Public Sub FillVendorLocations(VendorId As Integer)

        dtVendorLocations.Clear()

        Dim strsql As String =
            "SELECT * FROM addcoma WHERE ParentId=@VendorId;"

        Using conn As New MySqlConnection(csPrirolio)
            conn.Open()
            Dim cmd As New MySqlCommand(strsql, conn)
            cmd.Parameters.AddWithValue("@VendorId", VendorId)

            taVendorLocations = New MySqlDataAdapter(cmd)
            taVendorLocations.Fill(dtVendorLocations)
        End Using

    End Sub

    Public Sub FillVendorResources(VendorId As Integer)

        dtVendorResources.Clear()

        Dim strsql As String =
            "

" & _
            "WITH RECURSIVE hierarchy AS (
    -- Root nodes
    SELECT
        a.AddCoNu,
        a.AddCoNm,
        IFNULL(a.ParentId,a.AddCoNu) 'ParentId',
        0 AS Level,
        CAST(a.AddCoNu AS CHAR(200)) AS Path
    FROM addcoma a
    WHERE a.ParentId IS NULL OR a.ParentId = 0

    UNION ALL

    -- Child nodes
    SELECT
        a.AddCoNu,
        a.AddCoNm,
        a.ParentId,
        h.Level + 1,
        CONCAT(h.Path, ',', a.AddCoNu)
    FROM addcoma a
    INNER JOIN hierarchy h
        ON a.ParentId = h.AddCoNu
)

SELECT
h.AddCoNu,
h.AddCoNm,
    h.ParentId,
    h.Level,
    h.Path,
    c.*
FROM hierarchy h

LEFT JOIN cmoresli c
    ON c.CmoResLiSupplier = h.AddCoNu

WHERE c.CmoResLiUi IS NOT NULL AND h.AddCoNu = @VendorId

ORDER BY h.Path;"

        Using conn As New MySqlConnection(csPrirolio)
            conn.Open()
            Dim cmd As New MySqlCommand(strsql, conn)
            cmd.Parameters.AddWithValue("@VendorId", VendorId)

            taVendorResources = New MySqlDataAdapter(cmd)
            taVendorResources.Fill(dtVendorResources)
        End Using


    End Sub

    Public Function GetCompanyNameFromContact(contactId As Integer) As String

        ' Find needs a primary key on dtAddCoCnInfo, and callers must pass an id that exists
        ' there, since the result is read without a check.
        Dim dr As DataRow = dtAddCoCnInfo.Rows.Find(contactId)

        Return dr("AddCoNm")

    End Function

    Public Function GetCompanyName(companyId As Integer) As String

        ' Callers must pass a company id that exists in DT_AddCoMa. The name is returned through
        ' an implicit conversion to String.
        Dim dr As DataRow = DT_AddCoMa.Rows.Find(companyId)

        Return dr("AddCoNm")

    End Function

    ''' <summary>
    ''' The form is disposed by hand, because ShowDialog does not dispose it. The dropdowns are
    ''' refreshed before disposal so that a company or contact added in the dialog shows up at once.
    ''' </summary>
    Public Sub AddNewContact()
        Dim frm As New frmAddressBook
        frm.Text = "Add New Company-Contact"
        frm.pgrDialog.Visible = True
        frm.ShowDialog()
        RefreshAddBookDropdowns()
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' emailApplication picks the path. Values 2 and anything not listed do nothing. In both
    ''' working paths each selected grid row is mapped to its contact through AddCoCnId in
    ''' dtAddCoCnInfo.
    ''' </summary>
    Public Sub EmailContact(dgv As GridView, emailSubject As String)
        Dim arrSelected() As Integer
        arrSelected = dgv.GetSelectedRows

        Select Case emailApplication
            Case 1  ' Outlook

                ' The selected contacts with an address are the draft's recipients.
                For Each h In arrSelected
                    ' Contacts without an email address are skipped silently here, whereas case 3
                    ' warns about each one.
                    Dim drAddCoCnInfo = dtAddCoCnInfo.Rows.Find(dgv.GetDataRow(h)("AddCoCnId"))
                    If Not IsDBNull(drAddCoCnInfo("AddCnEm")) Then dtEmailTo.Rows.Add(drAddCoCnInfo("AddCnFnLn"), drAddCoCnInfo("AddCnEm"))
                Next
                SendOutlookEmail(emailSubject, "")

            Case 2

            Case 3

                Dim arrEmailAddresses As StringBuilder = New StringBuilder()
                Dim strAys As String = ""
                ' Each address is followed by ";", so two contacts with addresses give both of
                ' them joined, ending in ";". A warning appears once for every selected contact
                ' without an address.
                For i = 0 To dgv.GetSelectedRows.Count - 1 Step 1

                    Dim dr = dgv.GetDataRow(arrSelected(i))
                    Dim drAddCoCnInfo = dtAddCoCnInfo.Rows.Find(dr("AddCoCnId"))

                    If IsDBNull(drAddCoCnInfo("AddCnEm")) Then
                        XtraMessageBox.Show("Contact has no email address!", "Email Contact", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        If Not IsDBNull(drAddCoCnInfo("AddCnEm")) Then
                            strAys &= drAddCoCnInfo("AddCnEm").ToString & ";"
                        End If

                    End If

                Next

                CreateNewOutlookEmail(strAys, emailSubject, "", Nothing, Nothing, Nothing)

            Case Else

        End Select

    End Sub

End Module
