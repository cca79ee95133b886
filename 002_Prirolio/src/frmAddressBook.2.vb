' Binds the company master table to a master-detail grid whose contacts, trades and license views
' show child rows, and gives the views shared delete-key, row-updated and row-deleted handlers.
' RefreshAddressBook empties the child tables before DT_AddCoMa and refills DT_AddCoMa before
' them, so parent rows exist whenever children are loaded. Each view's new row gets its id from
' GetMaxValue, and a company cannot be deleted while contact, project or trade child rows remain.
' Ribbon buttons act on whichever view has focus: delete, email, refresh and the contact-list
' report, which copies filtered rows into its own table.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports CaltaBex

Partial Public Class frmAddressBook
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub frmAddressBook_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only the company table is bound here; the detail views are reached through DataRelations
        ' on it, such as the ones dgvCompany_RowDeleting walks by name.
        grcAddressBook.DataSource = DT_AddCoMa

        ' One delete-key handler is shared by all four views, so key handling stays the same in
        ' each.
        AddHandler dgvCompany.KeyDown, AddressOf devGridDeleteKey
        AddHandler dgvAddBookTrades.KeyDown, AddressOf devGridDeleteKey
        AddHandler dgvLicense.KeyDown, AddressOf devGridDeleteKey

        ' RowUpdated and RowDeleted from every view route to the same UpdateAddressBookTables, so
        ' an edit and a removal both reach one handler.
        AddHandler dgvCompany.RowUpdated, AddressOf UpdateAddressBookTables
        AddHandler dgvAddBookTrades.RowUpdated, AddressOf UpdateAddressBookTables
        AddHandler dgvLicense.RowUpdated, AddressOf UpdateAddressBookTables

        ' Company deletions get here only after dgvCompany_RowDeleting has let them through.
        AddHandler dgvCompany.RowDeleted, AddressOf UpdateAddressBookTables

        AddHandler dgvContacts.KeyDown, AddressOf devGridDeleteKey
        AddHandler dgvContacts.RowUpdated, AddressOf UpdateAddressBookTables

        AddHandler dgvContacts.RowDeleted, AddressOf UpdateAddressBookTables
        AddHandler dgvAddBookTrades.RowDeleted, AddressOf UpdateAddressBookTables
        AddHandler dgvLicense.RowDeleted, AddressOf UpdateAddressBookTables

        modDevGrid.SystemGridLayout(dgvCompany, GridLayoutId)

        colAddCoLiAgency.ColumnEdit = DropDowns.rilAddCompany

        ' The pgrAlvaria page and the column's show/hide option are turned on only when curCompany
        ' is 1092; otherwise they keep their designer settings.
        If curCompany = 1092 Then
            pgrAlvaria.Visible = True
            colAlvariaUser.OptionsColumn.AllowShowHide = True

        Else

        End If

        '' Fills the drop down fields of the add contacts information
        colAddPrjOwn_PrjStPhId.ColumnEdit = DropDowns.gluPrjStPh
        colAddPrjOwn_PrjMaEstId.ColumnEdit = DropDowns.rilEmployees               ' contacts bounded to Employees 
        colAddPrjPro_PrjStPhId.ColumnEdit = DropDowns.gluPrjStPh

        ' Runs before rilResLibCodeDesc is assigned, so the column gets the editor after setup.
        DropDowns.SetupResourceLibrary()                                              ' Sets up the Resource Type dropdown fields
        colResourceId.ColumnEdit = DropDowns.rilResLibCodeDesc


        ' Control visability of User ID on the Contacts page.
        If UserAdmin = False Then

        Else
            ' Only administrators may show or hide the employee id and inactive columns; for
            ' others the designer setting stays.
            colAddEmpId.OptionsColumn.AllowShowHide = True
            colAddCnInAct.OptionsColumn.AllowShowHide = True

        End If

        AddHandler dgvCompany.GotFocus, AddressOf modGridView.dgv_GotFocus

        ' The admin page needs both conditions: company 1092 and an administrator user.
        If curCompany = 1092 Then
            If UserAdmin = True Then

                pgrPrirolioAdmin.Visible = True
            Else

            End If
        Else

        End If

        ' Adds the Company Type dropdown
        colAddCoTy.ColumnEdit = DropDowns.rilAddCoTy
        colParentId.ColumnEdit = DropDowns.rilAddCompany
        ' Puts the new-item row at the top of the company grid, where dgvCompany_CellValueChanged
        ' looks for it by IsNewItemRow.
        dgvCompany.OptionsView.NewItemRowPosition = NewItemRowPosition.Top

    End Sub

    '****************************************************************************************
    Public Sub RefreshAddressBook()

        '   clear the datatable
        dtVendorResources.Clear()
        ' Child tables are cleared before DT_AddCoMa, so no child row is left pointing at a
        ' removed parent.
        dtVendorLocations.Clear()
        DT_AddCoLi.Clear()
        DT_AddCoCn.Clear()
        DT_addCoTde.Clear()
        DT_AddCoPrjOwn.Clear()
        DT_AddCoMa.Clear()


        '   must fill the parent table first.


        FillDatatable(DT_AddCoMa, TA_AddCoMa, False)
        ' Each child fill follows the DT_AddCoMa fill, so its company numbers already have parent
        ' rows.
        FillDatatable(DT_AddCoCn, TA_AddCoCn, False)
        FillDatatable(DT_addCoTde, TA_addCoTde, False)
        FillDatatable(DT_AddCoPrjOwn, TA_AddCoPrjOwn, False)

        FillDatatable(DT_AddCoLi, TA_AddCoLi, False)

        FillDatatable(DropDowns.DT_AddCoTy, DropDowns.TA_AddCoTy, True)

        ' Rebuilds the employee, info and user dropdown lists after the tables reload.
        DropDowns.SetupDropDownEmployee()

        DropDowns.SetupDropAddInfo()
        DropDowns.SetupDropDownAddUsers()

    End Sub

    ''' <summary>
    ''' The Cancel result is set before Close, so a caller that opened the form with ShowDialog
    ''' reads Cancel.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs)

        DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub btnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick

        ' Deletes in whichever view has focus; company rows pass through dgvCompany_RowDeleting,
        ' which can cancel.
        Dim cView As GridView = CType(grcAddressBook.FocusedView, GridView)
        cView.DeleteSelectedRows()

    End Sub

    Private Sub btnEmailContact_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEmailContact.ItemClick

        EmailAddContact()

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs)


        DialogResult = DialogResult.OK
        Me.Close()


    End Sub


    Private Sub btnRefreshAddBook_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefreshAddBook.ItemClick

        RefreshAddressBook()

    End Sub

    Private Sub btnRefreshBidDist_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefreshBidDist.ItemClick

    End Sub

    Private Sub btnRptContactList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRptContactList.ItemClick

        ' Check that company is selected.

        Select Case grcAddressBook.FocusedView.Name


            ' The report is built only from the company view, using the focused company's AddCoNu;
            ' any other focused view shows the warning instead.
            Case "dgvCompany"
                Dim iCompanyId As Integer = dgvCompany.GetFocusedDataRow().Item("AddCoNu")
                ContactList(iCompanyId)
            Case Else
                DevExpress.XtraEditors.XtraMessageBox.Show("Please Select a Contact to Email", "Email", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select


    End Sub
    ''' <summary>
    ''' Builds and previews a contact list for one company from DropDowns.dtAddCoCnInfo, binding
    ''' each label to a column of the copied table.
    ''' </summary>
    Private Sub ContactList(companyId As Integer)

        Dim cTable As String = "addcocn"
        Dim cPrimaryKeyFieldName As String = "AddCoCnId"             ' Key Field Name
        Dim cNameFieldName As String = "AddCoNm"                 ' Name Field Name

        '' make a data table
        Dim DtCon As New DataTable
        ' CopyToDataTable throws when no row matches, so a company with no contacts in
        ' dtAddCoCnInfo gets an empty table with the same columns and shows an empty report. The copy also
        ' keeps the report from touching the dropdown table.
        Dim foundRows() As DataRow = DropDowns.dtAddCoCnInfo.Select("AddCoNu=" & companyId)
        If foundRows.Length > 0 Then DtCon = foundRows.CopyToDataTable Else DtCon = DropDowns.dtAddCoCnInfo.Clone()

        '' make the report

        Dim rptContacts As New rptAddList
        rptContacts.DataSource = DtCon


        ''  comany group
        Dim compHdr As New GroupField
        compHdr.FieldName = "AddCoNm"
        rptContacts.hdrCompany.GroupFields.Add(compHdr)
        rptContacts.hdrCompany.SortingSummary.FieldName = "AddCoNm"

        ''  company Number group
        Dim cHdr1 As New GroupField
        cHdr1.FieldName = "AddCoNu"
        rptContacts.hdrCompany.GroupFields.Add(cHdr1)

        rptContacts.hdrCompany.BackColor = Color.LightGray
        ' The standard Prirolio header report fills the header subreport.
        rptContacts.rptCydeTroHdr.ReportSource = GetPrirolioHeaderReport()


        With rptContacts

            .lblAddCnEm.DataBindings.Add("Text", DtCon, "AddCnEm")                ' Contact Email address
            .lblAddCnFnLn.DataBindings.Add("Text", DtCon, "AddCnFnLn")            ' Contact First and Last Name
            ' The custom numeric format turns a stored number such as 1234567890 into "(123)
            ' 456-7890".
            .lblAddCoPh.DataBindings.Add("Text", DtCon, "AddCoPh", "{0:(###) ###-####}")

            .lblAddCnTi.DataBindings.Add("Text", DtCon, "AddCnTi")              ' Contact Title
            .lblAddCoAddCiStZi.DataBindings.Add("Text", DtCon, "AddCoCiStZi")               ' Company's Address
            .lblAddCoFa.DataBindings.Add("Text", DtCon, "AddCoFa")              ' Company's Fax Number
            .lblAddCoNm.DataBindings.Add("Text", DtCon, "AddCoNm")              ' Company Name
            .lblAddCnPhNu.DataBindings.Add("Text", DtCon, "AddCnPhNu", "{0:(###) ###-####}")
        End With

        ' Nothing is shown until the labels and groups are all set up.
        PreviewReport(rptContacts)

    End Sub

    ''' <summary>
    ''' The new trade row gets its id from GetMaxValue for table addcotde, column AddCoTdeId.
    ''' </summary>
    Private Sub dgvAddBookTrades_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvAddBookTrades.InitNewRow
        '    addding next increment number to column "AddCoTdeId"

        Dim nextNumber As Integer = GetMaxValue("addcotde", "AddCoTdeId", 10000)
        ' A detail row lives in the focused clone of the pattern view, so it is read from
        ' grcAddressBook.FocusedView rather than from dgvAddBookTrades itself.
        Dim cView As GridView = grcAddressBook.FocusedView
        Dim row As DataRow = cView.GetDataRow(e.RowHandle)

        row("AddCoTdeId") = nextNumber

    End Sub

    Private Sub dgvAddBookTrades_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvAddBookTrades.PopupMenuShowing
        ' The built-in column header menu is kept; right-clicks elsewhere open popAddressBook at
        ' the cursor.
        If e.MenuType = GridMenuType.Column Then Return
        popAddressBook.ShowPopup(Control.MousePosition)
    End Sub

    Private Sub dgvCompany_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles dgvCompany.CellValueChanged

        Dim pView As GridView = sender                                   ' check current focused row 

        ' Only a name typed into the new-item row sets AddCoAbb, from the name passed through
        ' RemoveSpecialCharacters; renaming an existing company leaves its abbreviation alone.
        If e.Column.Name = Me.colAddCoNm.Name Then

            If pView.IsNewItemRow(e.RowHandle) Then                     ' if new row 

                Dim cCellValue As String = e.Value
                Dim newValue As String = RemoveSpecialCharacters(cCellValue)
                ' While the new-item row is being edited it is the focused row, so its DataRow is
                ' the one written.
                Dim row As DataRow = pView.GetFocusedDataRow()

                row.Item("AddCoAbb") = newValue

            End If
        End If

    End Sub

    ''' <summary>
    ''' The company view is the main view, not a clone, so the row is read straight from dgvCompany.
    ''' </summary>
    Private Sub dgvCompany_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvCompany.InitNewRow
        '    addding next increment number to column "AddCoNu"

        Dim nextNumber As Integer = GetMaxValue("addcoma", "AddCoNu", 10000)

        Dim row As DataRow = dgvCompany.GetDataRow(e.RowHandle)
        row("AddCoNu") = nextNumber

    End Sub

    Private Sub dgvCompany_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvCompany.PopupMenuShowing
        If e.MenuType = GridMenuType.Column Then Return
        popAddressBook.ShowPopup(Control.MousePosition)
    End Sub

    ''' <summary>
    ''' All three checks run and each one found sets e.Cancel, so a company with both contacts and
    ''' trades gets two messages before the delete is stopped.
    ''' </summary>
    Private Sub dgvCompany_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles dgvCompany.RowDeleting
        ' check for child rows
        Dim cView As GridView = CType(grcAddressBook.FocusedView, GridView)
        Dim parentRow As DataRow                 ' Current Company Row
        ' The focused row is taken as the row being deleted, not a row found through e.
        parentRow = cView.GetFocusedDataRow()

        '' addcomaaddcocn check for contacts
        Dim childRows() As DataRow
        childRows = parentRow.GetChildRows("addcomaaddcocn")                             ' get child rows
        If childRows.Count > 0 Then                                         ' there are contacts
            DevExpress.XtraEditors.XtraMessageBox.Show("Must Delete Contacts prior to deleting Company.", "Delete Company")
            e.Cancel = True
        End If

        '' addcoprjown
        childRows = parentRow.GetChildRows("addcoprjown")                             ' get child rows
        If childRows.Count > 0 Then                                         ' there are project records
            DevExpress.XtraEditors.XtraMessageBox.Show("Must Delete Projects prior to deleting Company.", "Delete Company")
            e.Cancel = True
        End If

        '' addcomaaddcotde
        childRows = parentRow.GetChildRows("addcomaaddcotde")                             ' get child rows
        If childRows.Count > 0 Then                                         ' there are trade assignments
            DevExpress.XtraEditors.XtraMessageBox.Show("Must Delete Trade Assignments prior to deleting Company.", "Delete Company")
            e.Cancel = True
        End If

    End Sub

    Private Sub dgvContacts_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvContacts.InitNewRow
        '    addding next increment number to column "AddCoCnId"

        Dim nextNumber As Integer = GetMaxValue("addcocn", "AddCoCnId", 10000)
        Dim cView As GridView = grcAddressBook.FocusedView
        Dim row As DataRow = cView.GetDataRow(e.RowHandle)

        row("AddCoCnId") = nextNumber

    End Sub

    Private Sub dgvContacts_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvContacts.PopupMenuShowing
        If e.MenuType = GridMenuType.Column Then Return
        popAddressBook.ShowPopup(Control.MousePosition)
    End Sub

    Private Sub dgvContacts_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles dgvContacts.RowUpdated

        ' Only runs when googleApps is 1; a missing first name, last name or email ends the
        ' handler early.
        If googleApps = 1 Then


            Dim pView As System.Data.DataRowView = TryCast(e.Row, System.Data.DataRowView)
            Dim row As System.Data.DataRow = pView.Row


            If IsDBNull(dgvContacts.GetRowCellValue(e.RowHandle, Me.colAddCnFn)) Then
                Exit Sub
            End If


            Dim cFirstName As String
            Dim cLastName As String
            Dim cEmail As String


            If IsDBNull(row.Item("AddCnFn")) Then
                Exit Sub
            End If

            If IsDBNull(row.Item("AddCnLn")) Then
                Exit Sub
            End If

            If IsDBNull(row.Item("AddCnEm")) Then

                Exit Sub
            End If

        End If
    End Sub

    ''' <summary>
    ''' The new license row gets its id from GetMaxValue for table addcoli, column AddCoLiId,
    ''' through the focused detail clone as for trades.
    ''' </summary>
    Private Sub dgvLicense_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles dgvLicense.InitNewRow
        '    addding next increment number to column "AddCoLiId"

        Dim nextNumber As Integer = GetMaxValue("addcoli", "AddCoLiId", 10000)

        Dim cView As GridView = grcAddressBook.FocusedView
        Dim row As DataRow = cView.GetDataRow(e.RowHandle)

        row("AddCoLiId") = nextNumber

    End Sub

    ''' <summary>
    ''' Same menu rule as the other views: column headers keep the default menu.
    ''' </summary>
    Private Sub dgvLicense_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles dgvLicense.PopupMenuShowing
        If e.MenuType = GridMenuType.Column Then Return
        popAddressBook.ShowPopup(Control.MousePosition)
    End Sub


    ''' <summary>
    ''' Sends email only when the contacts view has focus, passing that view and an empty string to
    ''' EmailContact; otherwise it shows the select-contact message.
    ''' </summary>
    Private Sub EmailAddContact()

        ' check send email based on what grid view is active
        Select Case grcAddressBook.FocusedView.Name
            Case "dgvContacts"
                Dim cView As GridView = grcAddressBook.FocusedView
                EmailContact(cView, "")
            Case Else
                modMessageBoxes.xmbSelectContactToEmail()
        End Select

    End Sub


End Class
