Imports Prirolio

' In the vendor's own instance (company 1092) the Address Book shows the Prirolio Admin page, where its admin
' registers a company as a new client (Create New Client) and makes a contact a user (Add User to Instance). The
' session opens the vendor's instance (the log-in's instance choice).
Public Class VendorAdminTests
    Private ReadOnly vendorDb As String = DbFixture.ConnectionString.Replace("Database=prirolio_demo", "Database=prirolio_1092")

    Public Sub New()
        ProgramSession.Instance = "prirolio_1092"
    End Sub

    Private Shared Function Wait(condition As Func(Of Boolean)) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(30)
        Do
            If condition() Then Return True
            ProgramSession.Pump()
        Loop While DateTime.Now < deadline
        Return condition()
    End Function

    <Fact>
    Public Sub PrirolioAdmin_CreateNewClientAndAddUser_LeaveAClientItsUserMayOpen()
        Dim main = ProgramSession.Main
        Dim tag = "AB5 " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim login = tag.Replace(" ", ".").ToLower() & "@client.example"
        Dim system = CaltaBex.modPrirolio.csPrirolioSystem
        Dim company = CInt(DbFixture.ScalarOn(vendorDb, "INSERT INTO addcoma (AddCoNm, Inactive) VALUES (@p0, 0); SELECT LAST_INSERT_ID()", tag))
        DbFixture.ScalarOn(vendorDb, "INSERT INTO addcocn (AddCoNu, AddCnFn, AddCnLn, AddCnEm, AddCnInAct) VALUES (@p0, 'Cleo', @p1, @p2, 0)", company, tag, login)
        Dim instance = "prirolio_" & company
        Dim f As frmAddressBook = Nothing
        Try
            Dim item = CType(GetType(frmMaster).GetProperty("btnAddressBook", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(main), DevExpress.XtraBars.BarItem)
            ProgramSession.Ui(Sub() item.PerformClick())
            f = ProgramSession.Find(Of frmAddressBook)()
            ProgramSession.Ui(Sub() f.btnRefreshAddBook.PerformClick())
            ClickCell(f.dgvCompany, ProgramSession.Ui(Function() f.dgvCompany.LocateByValue("AddCoNm", tag)), "AddCoNm")
            Dim before = ProgramSession.Messages.Count
            ProgramSession.Ui(Sub() f.btnCreateNewClient.PerformClick())
            Assert.Equal({instance}, ProgramSession.Messages.Skip(before))
            Assert.Equal(1092, CInt(DbFixture.ScalarOn(system, "SELECT CompanyId FROM userinstance WHERE UserId = @p0 AND InstanceId = @p1", ProgramSession.LoginName, instance)))

            ClickCell(f.dgvContacts, ProgramSession.Ui(Function() f.dgvContacts.LocateByValue("AddCnLn", tag)), "AddCnLn")
            main.BeginInvoke(Sub() f.btnAddUserToInstance.PerformClick())
            Dim list As frmAlvariaUserList = Nothing
            Assert.True(Wait(Function() ProgramSession.Ui(Function()
                                                                list = Application.OpenForms.OfType(Of frmAlvariaUserList)().FirstOrDefault(Function(x) x.Visible)
                                                                Return list IsNot Nothing
                                                            End Function)), "no user list: " & String.Join(" | ", ProgramSession.Messages.Skip(before)))
            ClickCell(list.dgvUsers, ProgramSession.Ui(Function() list.dgvUsers.LocateByValue("UserId", ProgramSession.LoginName)), "UserId") ' the template user
            ProgramSession.Ui(Sub() list.btnDiaOK.PerformClick())
            Assert.True(Wait(Function() ProgramSession.Messages.Contains("User added successfully.")), String.Join(" | ", ProgramSession.Messages.Skip(before)))
            Assert.Equal("prirolio_1092|" & company, CStr(DbFixture.ScalarOn(system, "SELECT CONCAT_WS('|', InstanceId, CompanyId) FROM userinstance WHERE UserId = @p0", login)))
            Assert.Equal(1L, CLng(DbFixture.ScalarOn(vendorDb, "SELECT COUNT(*) FROM usersettings u JOIN addcocn c ON c.AddCoCnId = u.ContactId WHERE u.UserId = @p0 AND c.AddCnLn = @p1", login, tag)))
        Finally
            ProgramSession.Ui(Sub() f?.Close())
            DbFixture.ScalarOn(vendorDb, "DELETE FROM settings_user WHERE UserId = @p0; DELETE FROM usersettings WHERE UserId = @p0; " &
                               "DELETE FROM addcocn WHERE AddCoNu = @p1; DELETE FROM addcoma WHERE AddCoNu = @p1", login, company)
            DbFixture.ScalarOn(system, "DELETE FROM userinstance WHERE UserId = @p0 OR InstanceId = @p1; DELETE FROM `User` WHERE UserId = @p0; " &
                               "DELETE FROM Instance WHERE InstanceId = @p1", login, instance)
        End Try
    End Sub
End Class
