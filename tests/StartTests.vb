Imports System.IO

'Start and log in: the program's own frmLogin, as My.Application starts it.
Public Class StartTests

    <Fact>
    Public Sub WithoutLicenceFileTheImportDialogShows()
        Dim licence = Path.Combine(Application.StartupPath, "License.bdd")
        If File.Exists(licence) Then File.Delete(licence)
        ' The watcher is created before the form is shown, so a dialog that opens while the form
        ' loads is still recorded in Seen.
        Using watcher As New DialogWatcher("frmImportLicenseFile")
            Dim login = Data_Demon.My.MyProject.Forms.frmLogin
            login.Show()
            ' DoEvents runs queued window messages, so a dialog that the form opens after Show
            ' returns can appear before the assertion.
            Application.DoEvents()
            Assert.Contains("frmImportLicenseFile", watcher.Seen)
            login.Close()
        End Using
    End Sub
End Class

Public Class LoginTests

    <Fact>
    Public Sub LoginOpensTheMainMenuWithTheUsersRightsAndRefusesAWrongPassword()
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' The stored password differs from what login() compares against, so the first attempt
        ' with "Engine-7" must be refused.
        Db.Exec("INSERT INTO Users (Customers_CustomerID, UserName, Password, MembersButtonEnabled, MembersButtonEdit, ScbaButtonEnabled) VALUES (@p0, 'chief', 'not this one', 1, 1, 0)", customer)
        Dim login = Data_Demon.My.MyProject.Forms.frmLogin
        Using watcher As New DialogWatcher()
            login.UserNameComboBox.Text = "chief"
            login.txtPassword.Text = "Engine-7"
            login.login()
            ' The refusal is checked by its message text among the recorded dialogs, and the main
            ' menu must stay hidden.
            Assert.Contains(watcher.Seen, Function(s) s.Contains("Incorrect username or password"))
            Assert.False(Data_Demon.My.MyProject.Forms.frmMainMenu.Visible)

            'Store the password as login() compares it, then log in again.
            Db.Exec("UPDATE Users SET Password = @p0 WHERE Customers_CustomerID = @p1", login.myPassword, customer)
            ' The same input is entered again, so the second attempt differs from the first only
            ' in the stored password.
            login.txtPassword.Text = "Engine-7"
            login.login()
            Dim menu = Data_Demon.My.MyProject.Forms.frmMainMenu
            Assert.True(menu.Visible)
            ' The rights come from the Users row: MembersButtonEdit was inserted as 1 and
            ' ScbaButtonEnabled as 0.
            Assert.True(login.MembersButtonEdit)
            Assert.False(login.ScbaButtonEnabled)
            ' A successful login must also write LastLogin for the user.
            Assert.NotNull(Db.Scalar("SELECT LastLogin FROM Users WHERE Customers_CustomerID = @p0", customer))
            menu.Close()
        End Using
    End Sub

    'Logs in through login() as a new user whose Users row is written as the Users screen writes it (each right
    'given 1, every other 0) and returns the main menu. The first, refused try gives the password as login() stores it.
    Friend Shared Function LogInAs(customer As Integer, name As String, ParamArray rights() As String) As Data_Demon.frmMainMenu
        Db.BehindLicence(customer)
        Dim login = Data_Demon.My.MyProject.Forms.frmLogin
        login.UserNameComboBox.Text = name
        login.txtPassword.Text = "Engine-7"
        login.login()
        ' One value is appended per name in UsersTests.Rights, in that order; with Rights "A,B,C"
        ' and rights {"B"}, the suffix is ", 0, 1, 0".
        Db.Exec("INSERT INTO Users (Customers_CustomerID, UserName, Password, " & UsersTests.Rights & ") VALUES (@p0, @p1, @p2" & String.Concat(UsersTests.Rights.Split(","c).Select(Function(r) If(rights.Contains(r), ", 1", ", 0"))) & ")", customer, name, login.myPassword)
        login.txtPassword.Text = "Engine-7"
        login.login()
        Return Data_Demon.My.MyProject.Forms.frmMainMenu
    End Function

    <Fact>
    Public Sub TheMainMenuShowsTheMembersTileOnlyToAUserWithTheMembersRight()
        Dim customer = Db.NewCustomer()
        Using watcher As New DialogWatcher()
            ' Both cases share one customer but use different user names, so each pass inserts and
            ' logs in as its own user.
            For Each withMembers In {False, True}
                Dim rights = If(withMembers, {"MembersButtonEnabled", "MembersButtonEdit", "ContactsButtonEnabled"}, {"ContactsButtonEnabled"})
                Dim menu = LogInAs(customer, If(withMembers, "clerk", "driver"), rights)
                Assert.True(menu.Visible)
                ' The Members picture and label must both follow the Members right, hidden for
                ' driver and shown for clerk.
                Assert.Equal({withMembers, withMembers}, {menu.PicMembers.Visible, menu.lblMembers.Visible})
                Assert.True(menu.PicContacts.Visible AndAlso menu.lblContacts.Visible)
                ' Tiles for rights given to neither user stay hidden in both passes.
                Assert.False(menu.PicStation.Visible OrElse menu.PicUsers.Visible OrElse menu.lblReports.Visible)
                menu.Close()
            Next
        End Using
    End Sub
End Class
