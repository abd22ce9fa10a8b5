Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports Data_Demon

'What the users and SCBA tests share: the main menu's tiles and the modal forms they open, driven as a user would.
Public MustInherit Class UsersScbaScreens
    Implements IDisposable

    'Each test starts with fresh forms.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit builds a new instance of the test class for each test and disposes it afterwards,
        ' so every test ends by closing its forms and dropping their default instances; the login
        ' form is the only one kept between tests.
        CloseAllForms()
    End Sub

    ''' <summary>
    ''' Reading a form from this collection, as Forms.frmMainMenu does, gives that form's default
    ''' instance and builds a new one when none is held, which is what CloseAllForms relies on.
    ''' </summary>
    Friend Shared ReadOnly Property Forms As Data_Demon.My.MyProject.MyForms
        Get
            Return Data_Demon.My.MyProject.Forms
        End Get
    End Property

    'Raises a control's Click as a mouse click does, so its Handles clause decides what runs.
    Protected Shared Sub ClickOn(c As Control)
        ' OnClick is protected, so it is reached through reflection; it raises Click, and DoEvents
        ' then lets any work queued by the handlers run before the test goes on.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Protected Shared Sub DoubleClickOn(c As Control)
        ' Same as ClickOn, for the DoubleClick event that the contacts form's web and mail fields
        ' answer.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    'A double-click on a grid row, as the maintenance grids open their editors.
    Protected Shared Sub DoubleClickRow(grid As DataGridView, row As Integer)
        ' The row is made current first, through its first visible cell, because the grid refuses
        ' a hidden cell as CurrentCell; First throws when the row has no visible cell.
        grid.CurrentCell = grid.Rows(row).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        ' The event gets the current cell's column and the given row, so the handler reads the
        ' same row the grid now shows as current.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(grid.CurrentCell.ColumnIndex, row)})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Keeps the message loop running for ms milliseconds, pumping every 20 ms, so timers and
    ''' queued work can run meanwhile; with ms of zero or less the loop never runs.
    ''' </summary>
    Protected Shared Sub Pump(ms As Integer)
        Dim t = Date.Now.AddMilliseconds(ms)
        While Date.Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    'What a user's typing or click does: the visible field takes the value.
    Protected Shared Sub Type(c As Control, value As Object)
        ' A check box is set through Checked and a date picker through Value, so their change
        ' events fire; any other control gets CStr(value) as its Text, and CBool or CDate throw
        ' when value can't convert.
        If TypeOf c Is CheckBox Then
            CType(c, CheckBox).Checked = CBool(value)
        ElseIf TypeOf c Is DateTimePicker Then
            CType(c, DateTimePicker).Value = CDate(value)
        Else
            c.Text = CStr(value)
        End If
        ' Lets the change handlers' queued work run before the next step reads the form.
        Application.DoEvents()
    End Sub

    'The main menu as the login shows it.
    Protected Shared Function ShowMenu() As Data_Demon.frmMainMenu
        ' After CloseAllForms this is a newly built menu.
        Dim menu = Forms.frmMainMenu
        menu.Show()
        ' Thread2 is checked for Nothing first because it may not exist yet right after Show; the
        ' menu is returned only once that thread has started and finished.
        DialogWatcher.PumpUntil(Function() menu.Thread2 IsNot Nothing AndAlso Not menu.Thread2.IsAlive)
        Return menu
    End Function

    'Clicks the control; once a form of type T shows (modal or not), runs job on it, then closes it.
    'A failure inside the job is thrown here, after the form is closed.
    Protected Shared Sub Opens(Of T As Form)(clicked As Control, job As Action(Of T))
        ' failure, ran and stopAt are shared with the Tick handler below, which writes them while
        ' the click is still running.
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim ran = False
        ' With no visible T by this deadline the timer gives up, ran stays False and the assertion
        ' at the end fails with the form's name.
        Dim stopAt = Date.Now.AddSeconds(30)
        ' A Windows Forms timer ticks on the UI thread, including inside the message loop a modal
        ' ShowDialog runs, so the job can reach a modal form while ClickOn has not yet returned.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Only a visible form counts, so an instance that is built but not shown yet
                    ' does not start the job.
                    Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                    ' Keeps polling every 100 ms until the form shows or the deadline passes.
                    If f Is Nothing AndAlso Date.Now < stopAt Then Return
                    ' Stopped before the job runs, because the job's own clicks pump messages; a
                    ' running timer would then tick again and start the job a second time, nested
                    ' Opens calls included.
                    timer.Stop()
                    If f Is Nothing Then Return
                    ' Set before the job, so a job that throws still counts as shown and its own
                    ' exception is reported instead.
                    ran = True
                    Try
                        job(f)
                    Catch ex As Exception
                        ' Captured rather than thrown, since an exception leaving a Tick handler
                        ' would go to the UI thread's handler instead of the test; Capture keeps
                        ' the original stack trace for the rethrow.
                        failure = ExceptionDispatchInfo.Capture(ex)
                    End Try
                    ' The job may already have closed and disposed the form, and Close on a
                    ' disposed form throws.
                    If Not f.IsDisposed Then
                        ' Setting DialogResult ends a modal ShowDialog; Close also raises the
                        ' form's closing events, so work done on closing, such as the contacts
                        ' form's save, runs here.
                        f.DialogResult = DialogResult.Cancel
                        f.Close()
                    End If
                End Sub
            ' Started before the click, so a modal form is found from inside ClickOn's call.
            timer.Start()
            ClickOn(clicked)
            'a form opened with Show (not modal) comes back at once: wait for the job
            DialogWatcher.PumpUntil(Function() Not timer.Enabled, 60)
        End Using
        ' Rethrown only after the form is closed and the timer disposed, so a failing job leaves
        ' no form open.
        If failure IsNot Nothing Then failure.Throw()
        Assert.True(ran, GetType(T).Name & " did not show")
    End Sub

    'Each test starts with fresh forms: the open ones are closed and the default instances dropped.
    Protected Shared Sub CloseAllForms()
        ' ToList takes a copy, since each Close removes the form from OpenForms and enumerating
        ' the live collection would then throw.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' The login form holds the current user and the rights the other forms read, so it is
            ' left open.
            If TypeOf f Is frmLogin Then Continue For
            ' Cancel ends a modal form's ShowDialog loop as well as closing it.
            f.DialogResult = DialogResult.Cancel
            f.Close()
        Next
        ' Lets the close messages be handled before the instances are disposed.
        Application.DoEvents()
        ' Each Form-typed field of MyForms holds a default instance; disposing it and setting the
        ' field to Nothing makes the next read through Forms build a new form.
        For Each field In GetType(Data_Demon.My.MyProject.MyForms).GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
            ' m_frmLogin is skipped so the same login instance, with the rights a test set on it,
            ' stays in use.
            If GetType(Form).IsAssignableFrom(field.FieldType) AndAlso field.Name <> "m_frmLogin" Then
                Dim f = CType(field.GetValue(Forms), Form)
                If f IsNot Nothing Then
                    f.Dispose()
                    field.SetValue(Forms, Nothing)
                End If
            End If
        Next
    End Sub


    Protected Shared Function Count(sql As String, ParamArray args() As Object) As Long
        Return CLng(Db.Scalar(sql, args))
    End Function
End Class

'Users, officers and contacts, reached from their main-menu tiles.
Public Class UsersTests
    Inherits UsersScbaScreens

    ''' <summary>
    ''' Each name is a column of Users, and a user's right; the same names appear as check boxes on
    ''' frmUsers and as members of frmLogin.
    ''' </summary>
    Friend Const Rights = "StationButtonEnabled,MembersButtonEnabled,MembersButtonEdit,OfficersButtonEnabled,OfficersButtonEdit,AttendanceButtonEnabled,AttendanceButtonEdit,IncidentsButtonEnabled,IncidentsButtonEdit,InventoryButtonEnabled,InventoryButtonEdit,CalendarButtonEnabled,CalendarButtonEdit,ScbaButtonEnabled,ScbaButtonEdit,EquipmentMaintButtonEnabled,EquipmentMaintButtonEdit,FuelUseageLogButtonEnabled,FuelUseageLogButtonEdit,AdminButtonEnabled,UpdateSoftwareButtonEnabled,ReportWizardButtonEnabled,SendIncidentReports,ApparatusButtonEnabled,ApparatusButtonEdit,ContactsButtonEnabled,ContactsButtonEdit,EducationButtonEnabled,EducationButtonEdit,ExpressTextButtonEnabled,BackupButtonEnabled"

    'Behind the licence check, logged in as "admin" with every right.
    Private Shared Function NewDepartment() As Integer
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' One ", 1" is appended per right, so the values match the columns; with three rights the
        ' tail would read 'seed', 1, 1, 1). The admin row is saved with password 'x' and UpdatedBy
        ' 'seed', which a test later checks are kept.
        Db.Exec("INSERT INTO Users (UserName, Password, Customers_CustomerID, LastUpdated, UpdatedBy, " & Rights & ") VALUES ('admin', 'x', @p0, NOW(), 'seed'" & String.Concat(Rights.Split(","c).Select(Function(r) ", 1")) & ")", customer)
        ' The login's default instance is given the user name and rights directly instead of
        ' logging in, so the menu and forms find an admin with edit rights on officers and
        ' contacts.
        Dim login = Forms.frmLogin
        login.CurrentUser = "admin"
        login.UserNameComboBox.Text = "admin"
        login.OfficersButtonEdit = True
        login.ContactsButtonEdit = True
        login.AdminButtonEnabled = True
        login.OfficersButtonEnabled = True
        login.ContactsButtonEnabled = True
        ' Every query in these tests filters on this customer ID, so rows from other tests are not
        ' counted.
        Return customer
    End Function


    'Add: the shown user is saved, a new row is started and its name typed.
    Private Shared Sub AddUser(f As frmUsers, name As String)
        ClickOn(f.PicAdd)
        Type(f.txtUser, name)
    End Sub

    <Fact>
    Public Sub AddAUserWithAPasswordAndRightsWhoThenLogsInWithThoseRights()
        Dim customer = NewDepartment()
        ' The watcher collects every message shown while it lives as text in Seen, which the
        ' assertions below read.
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Opens(Of frmUsers)(menu.PicUsers,
                Sub(f)
                    AddUser(f, "jdoe")
                    Type(f.MembersButtonEnabled, True)
                    Type(f.OfficersButtonEdit, True)
                    Type(f.ContactsButtonEnabled, True)
                    f.txtPassword.Text = "Abcdefg1!"
                    ClickOn(f.PicSave)
                End Sub)
            ' On failure the collected messages are joined into the assertion text, so a refused
            ' save shows its reason.
            Assert.True(1L = Count("SELECT COUNT(*) FROM Users WHERE Customers_CustomerID = @p0 AND UserName = 'jdoe'", customer), String.Join(" / ", watcher.Seen))
            'the user shown before Add is as it was
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM Users WHERE Customers_CustomerID = @p0 AND UserName = 'admin' AND Password = 'x' AND UpdatedBy = 'seed' AND IncidentsButtonEnabled AND ScbaButtonEnabled", customer))
            ' Two users in all: Add left no empty row behind.
            Assert.Equal(2L, Count("SELECT COUNT(*) FROM Users WHERE Customers_CustomerID = @p0", customer))
            ' Only the edit right for officers was ticked, yet OfficersButtonEnabled is stored
            ' too, because an edit right brings its view right; UpdatedBy comes from the login's
            ' CurrentUser.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM Users WHERE Customers_CustomerID = @p0 AND UserName = 'jdoe' AND MembersButtonEnabled AND OfficersButtonEnabled AND OfficersButtonEdit AND ContactsButtonEnabled AND NOT IncidentsButtonEnabled AND NOT ScbaButtonEnabled AND UpdatedBy = 'admin'", customer))
            Dim stored = CStr(Db.Scalar("SELECT Password FROM Users WHERE Customers_CustomerID = @p0 AND UserName = 'jdoe'", customer))
            ' The stored password is not the typed text; the login below must turn the typed text
            ' into the same stored value.
            Assert.NotEqual("Abcdefg1!", stored)

            'the login screen: the name and the password as typed
            Dim login = Forms.frmLogin
            ' These are set to the opposite of jdoe's rights first, so the assertions after login
            ' prove login() loaded them from the row.
            login.MembersButtonEnabled = False : login.OfficersButtonEdit = False : login.ContactsButtonEnabled = False : login.IncidentsButtonEnabled = True
            login.UserNameComboBox.Text = "jdoe"
            login.txtPassword.Text = "Abcdefg1!"
            login.login()
            Assert.Equal(stored, login.Password)
            Assert.True(login.MembersButtonEnabled AndAlso login.OfficersButtonEdit AndAlso login.ContactsButtonEnabled)
            Assert.False(login.IncidentsButtonEnabled OrElse login.ScbaButtonEnabled OrElse login.AdminButtonEnabled)
            ' A non-null LastLogin shows login() wrote the time of this login back to the user's
            ' row.
            Assert.NotNull(Db.Scalar("SELECT LastLogin FROM Users WHERE Customers_CustomerID = @p0 AND UserName = 'jdoe'", customer))
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Incorrect") OrElse s.Contains("Error"))

            'a wrong password is refused
            login.Password = ""
            login.UserNameComboBox.Text = "jdoe"
            ' Differs from the saved password only in its last character.
            login.txtPassword.Text = "Abcdefg1?"
            login.login()
            Assert.Contains("Login Failed: Incorrect username or password", watcher.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteAUser()
        Dim customer = NewDepartment()
        ' jdoe is inserted with only a name and a password, so the form must list a row whose
        ' rights are left unset.
        Db.Exec("INSERT INTO Users (UserName, Password, Customers_CustomerID) VALUES ('jdoe', 'x', @p0)", customer)
        Using watcher As New DialogWatcher()
            ' Yes answers each delete confirmation.
            watcher.Answer = DialogResult.Yes
            Dim menu = ShowMenu()
            Opens(Of frmUsers)(menu.PicUsers,
                Sub(f)
                    ClickRow(f.UsersDataGridView, "jdoe")
                    ' The editor shows the clicked row before Delete acts on it.
                    Assert.Equal("jdoe", f.txtUser.Text)
                    ClickOn(f.PicDelete)
                    Assert.Equal(0L, Count("SELECT COUNT(*) FROM Users WHERE Customers_CustomerID = @p0 AND UserName = 'jdoe'", customer))
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM Users WHERE Customers_CustomerID = @p0 AND UserName = 'admin'", customer))
                    'the last user too: the deletion is saved at once, without an error
                    ClickOn(f.PicDelete)
                    Assert.Equal(0L, Count("SELECT COUNT(*) FROM Users WHERE Customers_CustomerID = @p0", customer))
                End Sub)
            ' Exactly two confirmations, in order, named after the user being deleted each time.
            Assert.Equal({"DELETE USER: Would you like to delete jdoe?", "DELETE USER: Would you like to delete admin?"}, watcher.Seen.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub APasswordBreakingTheShownRulesOrABlankNameIsRefused()
        Dim customer = NewDepartment()
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Opens(Of frmUsers)(menu.PicUsers,
                Sub(f)
                    AddUser(f, "jdoe")
                    ' Cleared so only the password messages are compared.
                    watcher.Seen.Clear()
                    ' Each password breaks one rule, in the order of the messages below: the first
                    ' has 7 characters, then no digit, no upper case letter, no lower case letter,
                    ' and no special character.
                    For Each pass In {"Abc1!de", "Abcdefg!!", "abcdefg1!", "ABCDEFG1!", "Abcdefg12"}
                        f.txtPassword.Text = pass
                        ClickOn(f.PicSave)
                    Next
                    Assert.Equal({"PASSWORD: The password must be a minimum of 8 characters",
                                  "PASSWORD: The password must contain a minimum of 1 number",
                                  "PASSWORD: The password must contain a minimum of 1 upper case letter",
                                  "PASSWORD: The password must contain a minimum of 1 lower case letter",
                                  "PASSWORD: The password must contain a minimum of 1 special character"}, watcher.Seen.ToArray())
                    ' No refused save stored a password for jdoe.
                    Assert.Equal(0L, Count("SELECT COUNT(*) FROM Users WHERE Customers_CustomerID = @p0 AND UserName = 'jdoe' AND Password IS NOT NULL", customer))
                    watcher.Seen.Clear()
                    ' A blank name with a valid password gives the name message alone.
                    Type(f.txtUser, "")
                    f.txtPassword.Text = "Abcdefg1!"
                    ClickOn(f.PicSave)
                    Assert.Equal({"USER: The user can not be blank"}, watcher.Seen.ToArray())
                    ClickOn(f.ViewPasswordRequirementsButton)
                    Assert.Contains("8 characters", watcher.Seen.Last())
                End Sub)
            ' Checked after the form is closed, so closing saved no refused user either.
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM Users WHERE Customers_CustomerID = @p0 AND Password IS NOT NULL AND UserName <> 'admin'", customer))
        End Using
    End Sub

    <Fact>
    Public Sub AnEditRightBringsItsViewRightAndDroppingTheViewRightDropsEdit()
        NewDepartment()
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Opens(Of frmUsers)(menu.PicUsers,
                Sub(f)
                    ' Check None starts from a form with every box cleared.
                    ClickOn(f.CheckNoneButton)
                    ' Checked is set directly; the CheckedChanged handlers run at once, so the
                    ' next assertion sees their effect without pumping.
                    f.ScbaButtonEdit.Checked = True
                    Assert.True(f.ScbaButtonEnabled.Checked)
                    ' Sending incident reports needs both the incidents view and edit rights, so
                    ' both are ticked.
                    f.SendIncidentReports.Checked = True
                    Assert.True(f.IncidentsButtonEnabled.Checked AndAlso f.IncidentsButtonEdit.Checked)
                    ' Clearing the view right clears both rights that depend on it.
                    f.IncidentsButtonEnabled.Checked = False
                    Assert.False(f.IncidentsButtonEdit.Checked OrElse f.SendIncidentReports.Checked)
                    f.ScbaButtonEnabled.Checked = False
                    Assert.False(f.ScbaButtonEdit.Checked)
                    ClickOn(f.CheckAllButton)
                    ' Check All ticks even the admin and log rights.
                    Assert.True(f.AdminButtonEnabled.Checked AndAlso f.ContactsButtonEdit.Checked AndAlso f.LogsButtonEdit.Checked)
                End Sub)
        End Using
    End Sub

    '--- Officers

    Private Shared Function Members(customer As Integer) As Integer
        ' Members 101 Smith and 102 Jones, and positions Chief and Captain; the customer is
        ' returned so calls nest as Members(NewDepartment()).
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, MI, Suffix, Status) VALUES (@p0, '101', 'Smith', 'John', 'A', '', 'ACTIVE'), (@p0, '102', 'Jones', 'Mary', 'B', '', 'ACTIVE')", customer)
        Db.Exec("INSERT INTO OfficerList (Customers_CustomerID, Position) VALUES (@p0, 'Chief'), (@p0, 'Captain')", customer)
        Return customer
    End Function

    'A member in a position, as the officers form stores it.
    Private Shared Sub Officer(customer As Integer, idNumber As String, position As String, elected As Date)
        ' INSERT … SELECT resolves the member and position IDs from the ID number and position
        ' within the customer; a name with no match leaves that ID NULL.
        Db.Exec("INSERT INTO OfficerCredit (Customers_CustomerID, MemberInformation_MemberID, OfficerList_PositionID, IDNumber, Position, ElectedDate) " &
                "SELECT @p0, (SELECT MemberID FROM MemberInformation WHERE IDNumber = @p1 AND Customers_CustomerID = @p0), (SELECT PositionID FROM OfficerList WHERE Position = @p2 AND Customers_CustomerID = @p0), @p1, @p2, @p3", customer, idNumber, position, elected)
    End Sub

    <Fact>
    Public Sub PickAYearAssignAMemberToAPositionAndCopyLastYearsOfficers()
        Dim customer = Members(NewDepartment())
        Dim year = Today.Year
        ' Jones is Captain both last year and this year, one row each.
        Officer(customer, "102", "Captain", New Date(year - 1, 1, 5))
        Officer(customer, "102", "Captain", New Date(year, 1, 5))
        Using watcher As New DialogWatcher()
            watcher.Answer = DialogResult.Yes
            Dim menu = ShowMenu()
            Opens(Of frmOfficers)(menu.PicOfficers,
                Sub(f)
                    ' The positions are listed sorted, Captain before Chief, although Chief was
                    ' inserted first.
                    Assert.Equal({"Captain", "Chief"}, f.PositionComboBox.Items.Cast(Of String).ToArray())
                    ' The form opens on the current year, which has one officer.
                    Assert.Equal(year.ToString, f.lblOfficerYear.Text)
                    Assert.Equal(1, f.TblOfficerLinkDataGridView.RowCount)
                    ' The copy button shows only for a year with no officers.
                    Assert.False(f.CopyPreviousYearButton.Visible)

                    'assign Smith as Chief for this year
                    ClickOn(f.PicAdd)
                    Type(f.PositionComboBox, "Chief")
                    Type(f.ID_NumberComboBox, "101")
                    ClickOn(f.PicSaveEdit)
                    ' The new officer is added to the year's list without closing the form.
                    Assert.Equal(2, f.TblOfficerLinkDataGridView.RowCount)

                    'last year: Jones was Captain
                    ClickOn(f.PreviousYearButton)
                    Assert.Equal((year - 1).ToString, f.lblOfficerYear.Text)
                    ' Last year holds only the Captain row dated the year before.
                    Assert.Equal(1, f.TblOfficerLinkDataGridView.RowCount)
                    Assert.False(f.CopyPreviousYearButton.Visible)

                    'next year is empty: copy this year's officers into it
                    ClickOn(f.NextYearButton)
                    ' Two clicks: last year to this year, then to next year, which has no
                    ' officers.
                    ClickOn(f.NextYearButton)
                    Assert.Equal((year + 1).ToString, f.lblOfficerYear.Text)
                    Assert.True(f.CopyPreviousYearButton.Visible)
                    ' The text names the year copied from and the year shown, such as Copy Y
                    ' Officers to Y+1.
                    Assert.Equal("Copy " & year & " Officers to " & (year + 1), f.CopyPreviousYearButton.Text)
                    ' The watcher's Yes answers the copy confirmation; both of this year's
                    ' officers are copied.
                    ClickOn(f.CopyPreviousYearButton)
                    Assert.Equal(2, f.TblOfficerLinkDataGridView.RowCount)
                    Assert.False(f.CopyPreviousYearButton.Visible)
                End Sub)
            Dim memberId = Db.Scalar("SELECT MemberID FROM MemberInformation WHERE IDNumber = '101' AND Customers_CustomerID = @p0", customer)
            Dim chiefId = Db.Scalar("SELECT PositionID FROM OfficerList WHERE Position = 'Chief' AND Customers_CustomerID = @p0", customer)
            ' An officer added on the form is dated today and stores the member and position IDs
            ' with its ID number and name.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM OfficerCredit WHERE Customers_CustomerID = @p0 AND IDNumber = '101' AND Position = 'Chief' AND ElectedDate = CURDATE() AND MemberInformation_MemberID = @p1 AND OfficerList_PositionID = @p2", customer, memberId, chiefId))
            'the officer shown before Add is as it was
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM OfficerCredit WHERE Customers_CustomerID = @p0 AND IDNumber = '102' AND Position = 'Captain' AND ElectedDate = @p1", customer, New Date(year, 1, 5)))
            ' The copy of Smith as Chief is dated one year after the row it was copied from.
            Assert.Equal(1L, Count("SELECT COUNT(*) FROM OfficerCredit WHERE Customers_CustomerID = @p0 AND IDNumber = '101' AND Position = 'Chief' AND ElectedDate = DATE_ADD(CURDATE(), INTERVAL 1 YEAR)", customer))
            ' Five rows: two seeded, one added and two copied.
            Assert.Equal(5L, Count("SELECT COUNT(*) FROM OfficerCredit WHERE Customers_CustomerID = @p0", customer))
            Assert.Contains("COPY: Are you sure you want to copy all the officers from last year?", watcher.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub EditAnOfficerAndDeleteOne()
        Dim customer = Members(NewDepartment())
        Officer(customer, "102", "Captain", Today)
        Using watcher As New DialogWatcher()
            watcher.Answer = DialogResult.Yes
            Dim menu = ShowMenu()
            Opens(Of frmOfficers)(menu.PicOfficers,
                Sub(f)
                    ' Double-clicking row 0 opens the edit panel filled from that officer.
                    DoubleClickRow(f.TblOfficerLinkDataGridView, 0)
                    Assert.True(f.EditOfficersPanel.Visible)
                    Assert.Equal("Captain", f.PositionComboBox.Text)
                    f.PositionComboBox.Text = "Chief"
                    ClickOn(f.PicSaveEdit)
                    ' Saving the edit changes both the position name and its ID.
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM OfficerCredit WHERE Customers_CustomerID = @p0 AND IDNumber = '102' AND Position = 'Chief' AND OfficerList_PositionID = (SELECT PositionID FROM OfficerList WHERE Position = 'Chief' AND Customers_CustomerID = @p0)", customer))
                    ClickOn(f.PicDelete)
                    Assert.Equal(0, f.TblOfficerLinkDataGridView.RowCount)
                    ' With the year's only officer deleted, the copy button shows again.
                    Assert.True(f.CopyPreviousYearButton.Visible)
                End Sub)
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM OfficerCredit WHERE Customers_CustomerID = @p0", customer))
        End Using
    End Sub

    <Fact>
    Public Sub EditThePositionListFromTheOfficersForm()
        Dim customer = Members(NewDepartment())
        Using watcher As New DialogWatcher()
            watcher.Answer = DialogResult.Yes
            Dim menu = ShowMenu()
            Opens(Of frmOfficers)(menu.PicOfficers,
                Sub(f)
                    ' The inner Opens runs inside the outer job; the outer timer is already
                    ' stopped, so only the inner one polls for the list form.
                    Opens(Of frmOfficerList)(f.PicEditOfficerList,
                        Sub(l)
                            'the list's fields are its grid's cells: the new row's position is typed there
                            ClickOn(l.PicAdd)
                            TypeInCell(l.TblOfficersDataGridView, "Lieutenant")
                            ClickOn(l.PicSave)
                            Assert.Equal(1L, Count("SELECT COUNT(*) FROM OfficerList WHERE Customers_CustomerID = @p0 AND Position = 'Lieutenant'", customer))
                            ' The list now holds the two seeded positions and the new one.
                            Assert.Equal(3L, Count("SELECT COUNT(*) FROM OfficerList WHERE Customers_CustomerID = @p0 AND Position IN ('Chief', 'Captain', 'Lieutenant')", customer))
                            ClickRow(l.TblOfficersDataGridView, "Captain")
                            ' The delete, confirmed by Yes, is not checked here; the comment below
                            ' says closing the list saves it.
                            ClickOn(l.PicDelete)
                        End Sub)
                    'closing the list saves the delete and reloads the positions here
                    Assert.Equal({"Chief", "Lieutenant"}, f.PositionComboBox.Items.Cast(Of String).ToArray())
                End Sub)
            ' Checked after both forms are closed.
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM OfficerList WHERE Customers_CustomerID = @p0 AND Position = 'Captain'", customer))
        End Using
    End Sub

    <Fact>
    Public Sub APickInThePositionListsGridIsSavedWithItsRow()
        Dim customer = Members(NewDepartment())
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Opens(Of frmOfficers)(menu.PicOfficers,
                Sub(f)
                    Opens(Of frmOfficerList)(f.PicEditOfficerList,
                        Sub(l)
                            Dim grid = l.TblOfficersDataGridView
                            ' Each array holds a position, its LOSAP points, term length and how
                            ' it is filled, in the grid's column order as the assertions below
                            ' show.
                            For Each position In {({"Lieutenant", "25", "1", "ELECTED"}), ({"Engineer", "15", "2", "APPOINTED"})}
                                'each cell of the new row clicked and typed in; the last is a pick in its combo box
                                ClickOn(l.PicAdd)
                                For i = 0 To 3
                                    ' Each cell is made current before it is typed in, as a click
                                    ' on it would.
                                    grid.CurrentCell = grid.CurrentRow.Cells(i)
                                    TypeInCell(grid, position(i))
                                Next
                            Next
                            ' One Save stores both new rows.
                            ClickOn(l.PicSave)
                            Assert.Equal(1L, Count("SELECT COUNT(*) FROM OfficerList WHERE Customers_CustomerID = @p0 AND Position = 'Lieutenant' AND LOSAPpoints = 25 AND TermLength = 1 AND ElectedApointed = 'ELECTED'", customer))
                            Assert.Equal(1L, Count("SELECT COUNT(*) FROM OfficerList WHERE Customers_CustomerID = @p0 AND Position = 'Engineer' AND LOSAPpoints = 15 AND TermLength = 2 AND ElectedApointed = 'APPOINTED'", customer))
                        End Sub)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TheSameMemberOrPositionPickedAgainAfterAddIsSaved()
        Dim customer = Members(NewDepartment())
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Opens(Of frmOfficers)(menu.PicOfficers,
                Sub(f)
                    'a pick in the combos' lists
                    Dim pick = Sub(c As ComboBox, item As String) c.SelectedIndex = c.FindStringExact(item)
                    'a member with no position is not saved; Add clears the member and it is picked again
                    ClickOn(f.PicAdd)
                    pick(f.ID_NumberComboBox, "101")
                    ' A member with no position is not saved.
                    ClickOn(f.PicSaveEdit)
                    ClickOn(f.PicAdd)
                    ' The same item as before is picked again after Add cleared the member, and
                    ' the next save must still see it.
                    pick(f.ID_NumberComboBox, "101")
                    pick(f.PositionComboBox, "Chief")
                    ClickOn(f.PicSaveEdit)
                    'a second officer in the position picked for the one before
                    ClickOn(f.PicAdd)
                    pick(f.ID_NumberComboBox, "102")
                    pick(f.PositionComboBox, "Chief")
                    ClickOn(f.PicSaveEdit)
                    'an ID number that is no member's: not saved as the member before
                    ClickOn(f.PicAdd)
                    ' Typed text rather than a list pick, matching no member.
                    Type(f.ID_NumberComboBox, "999")
                    pick(f.PositionComboBox, "Chief")
                    ClickOn(f.PicSaveEdit)
                End Sub)
            ' Two Chiefs: the position picked for one officer also works for the next.
            Assert.Equal(2L, Count("SELECT COUNT(*) FROM OfficerCredit WHERE Customers_CustomerID = @p0 AND Position = 'Chief' AND IDNumber IN ('101', '102')", customer))
            ' A row for 999, if any, carries no member ID from the earlier pick.
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM OfficerCredit WHERE Customers_CustomerID = @p0 AND IDNumber = '999' AND MemberInformation_MemberID IS NOT NULL", customer))
        End Using
    End Sub

    <Fact>
    Public Sub PrintTheSelectedYearsOfficerList()
        Dim customer = Members(NewDepartment())
        ' One officer per year, so the printed year decides which one appears.
        Officer(customer, "102", "Captain", New Date(Today.Year - 1, 3, 1))
        Officer(customer, "101", "Chief", Today)
        Dim printed As String() = Nothing
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Opens(Of frmOfficers)(menu.PicOfficers,
                Sub(f)
                    ' The year shown is last year when Print is clicked.
                    ClickOn(f.PreviousYearButton)
                    ' printed is assigned inside the nested job and read once all forms are
                    ' closed.
                    Opens(Of frmOfficerReportViewer)(f.PicPrint, Sub(v) printed = v.ReportViewer1.RenderedLines)
                End Sub)
        End Using
        ' The report is given the shown year as its YearParameter.
        Assert.Contains(printed, Function(l) l.Contains("YearParameter = " & (Today.Year - 1)))
        Assert.Contains(printed, Function(l) l.Contains("Captain") AndAlso l.Contains("Jones"))
        ' This year's Chief is left out of last year's list.
        Assert.DoesNotContain(printed, Function(l) l.Contains("Chief"))
    End Sub

    '--- Contacts

    <Fact>
    Public Sub AddEditSaveAndDeleteAContact()
        Dim customer = NewDepartment()
        Using watcher As New DialogWatcher()
            watcher.Answer = DialogResult.Yes
            Dim menu = ShowMenu()
            Opens(Of frmContacts)(menu.PicContacts,
                Sub(f)
                    'the first contact of an empty list
                    ClickOn(f.PicAdd)
                    Type(f.txtFirstName, "Ann")
                    Type(f.txtLastName, "Lee")
                    Type(f.txtCompanyName, "Acme Hose")
                    Type(f.txtEmailAddress, "ann@example.org")
                    Type(f.txtCompanyWebsite, "https://example.org")
                    ClickOn(f.PicSave)
                    ' Every field typed is saved to its own column.
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM Contacts WHERE Customers_CustomerID = @p0 AND ContactFirstName = 'Ann' AND ContactLastName = 'Lee' AND CompanyName = 'Acme Hose' AND ContactEmailAddress = 'ann@example.org' AND CompanyWebsite = 'https://example.org'", customer))

                    'a second one: the contact shown before Add is as it was
                    ClickOn(f.PicAdd)
                    Type(f.txtLastName, "Ross")
                    Type(f.txtCompanyName, "Ross Pumps")
                    ClickOn(f.PicSave)
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM Contacts WHERE Customers_CustomerID = @p0 AND ContactLastName = 'Ross' AND CompanyName = 'Ross Pumps'", customer))
                    ' The first contact keeps its fields and gets no Notes from the second Add.
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM Contacts WHERE Customers_CustomerID = @p0 AND ContactFirstName = 'Ann' AND ContactLastName = 'Lee' AND CompanyName = 'Acme Hose' AND Notes IS NULL", customer))

                    ClickRow(f.TblContactsDataGridView, "Lee")
                    Type(f.txtNotes, "Hose testing")
                    ClickOn(f.PicSave)
                    ' A note added to an existing contact is saved onto it.
                    Assert.Equal("Hose testing", Db.Scalar("SELECT Notes FROM Contacts WHERE Customers_CustomerID = @p0 AND ContactLastName = 'Lee'", customer))

                    ClickRow(f.TblContactsDataGridView, "Lee")
                    ClickOn(f.PicDelete)
                    Assert.Equal(0L, Count("SELECT COUNT(*) FROM Contacts WHERE Customers_CustomerID = @p0 AND ContactLastName = 'Lee'", customer))
                    ' Deleting Lee leaves only the Ross contact.
                    Assert.Equal(1L, Count("SELECT COUNT(*) FROM Contacts WHERE Customers_CustomerID = @p0", customer))
                End Sub)
            ' The confirmation names the contact by first and last name.
            Assert.Contains("DELETE CONTACT: Would you like to delete Ann Lee?", watcher.Seen)
        End Using
    End Sub

    'A note typed and the window closed without Save: closing saves it. When that save fails (the contact was
    'deleted at another computer meanwhile), the user is told so.
    <Fact>
    Public Sub ASaveOnClosingThatFailsIsReported()
        Dim customer = NewDepartment()
        ' The contact is inserted before the form opens, so it is listed.
        Db.Exec("INSERT INTO Contacts (Customers_CustomerID, ContactFirstName, ContactLastName) VALUES (@p0, 'Ann', 'Lee')", customer)
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Opens(Of frmContacts)(menu.PicContacts,
                Sub(f)
                    ClickRow(f.TblContactsDataGridView, "Lee")
                    Type(f.txtNotes, "Hose testing")
                    ' The row is deleted inside the job, so it is gone before Opens closes the
                    ' form and the closing save runs.
                    Db.Exec("DELETE FROM Contacts WHERE Customers_CustomerID = @p0", customer)
                End Sub)
            ' Only the start of the message is checked.
            Assert.Contains(watcher.Seen, Function(m) m.StartsWith("Save Error: "))
        End Using
    End Sub

    <Fact>
    Public Sub TheWebAndMailLinksHandTheAddressToTheDesktop()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO Contacts (Customers_CustomerID, ContactLastName, ContactEmailAddress, CompanyWebsite) VALUES (@p0, 'Lee', 'ann@example.org', 'https://example.org/hose')", customer)
        'Mono's Process.Start runs a program named like the address if one is on the PATH (before it looks for a desktop
        'handler, which this machine lacks); these write down the name they were started by. Windows opens the default
        'browser and mail program with the same string.
        Dim bin = IO.Path.Combine(IO.Path.GetTempPath(), "dd-open-" & Guid.NewGuid().ToString("N"))
        ' Each fake program appends the path it was started by to this file, one line per start.
        Dim opened = IO.Path.Combine(bin, "opened.txt")
        IO.Directory.CreateDirectory(IO.Path.Combine(bin, "https:", "example.org"))
        For Each name In {"https:/example.org/hose", "mailto:ann@example.org"}
            ' A shell script that appends $0, the path it was started by, to the record file.
            IO.File.WriteAllText(IO.Path.Combine(bin, name), "#!/bin/sh" & vbLf & "echo ""$0"" >> """ & opened & """" & vbLf)
            ' Made executable, and waited for, before the form can start it.
            Process.Start("chmod", "+x """ & IO.Path.Combine(bin, name) & """").WaitForExit()
        Next
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' bin goes first on PATH, with the POSIX colon separator, so its programs are found before
        ' any other.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & path)
        Try
            Using watcher As New DialogWatcher()
                Dim menu = ShowMenu()
                Opens(Of frmContacts)(menu.PicContacts,
                    Sub(f)
                        DoubleClickOn(f.txtCompanyWebsite)
                        ' The field holds the bare address; the record file below shows mailto:
                        ' was added before starting it.
                        DoubleClickOn(f.txtEmailAddress)
                        ' The programs run as separate processes, so the test waits until both
                        ' have written their line.
                        DialogWatcher.PumpUntil(Function() IO.File.Exists(opened) AndAlso IO.File.ReadAllLines(opened).Length >= 2, 10)
                        ' Cleared so only the messages for the invalid input below are counted.
                        watcher.Seen.Clear()
                        ' An address without a scheme is refused as a URL.
                        f.txtCompanyWebsite.Text = "example.org"
                        DoubleClickOn(f.txtCompanyWebsite)
                        f.txtEmailAddress.Text = "ann at example"
                        DoubleClickOn(f.txtEmailAddress)
                    End Sub)
                ' Two lines only: the invalid entries started nothing.
                Assert.Equal({bin & "/https://example.org/hose", bin & "/mailto:ann@example.org"}, IO.File.ReadAllLines(opened))
                Assert.Equal(2, watcher.Seen.Count)
                Assert.Equal("Error: Not a valid URL address", watcher.Seen(0))
                ' Only the start of the email message is checked.
                Assert.StartsWith("Email Error: ", watcher.Seen(1))
            End Using
        Finally
            ' Done in Finally so PATH is restored and the temporary folder removed even when an
            ' assertion fails.
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(bin, True)
        End Try
    End Sub

    <Fact>
    Public Sub WithoutEditRightsOfficersAndContactsAreReadOnly()
        NewDepartment()
        ' The rights are cleared on the login instance before the menu is shown, so the forms read
        ' the reduced rights when they open.
        Forms.frmLogin.OfficersButtonEdit = False
        Forms.frmLogin.ContactsButtonEdit = False
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Opens(Of frmOfficers)(menu.PicOfficers,
                Sub(f)
                    Assert.Equal("Elected Officers (Read Only)", f.OfficersLabel.Text)
                    ' Without the edit right no editing control shows, the copy button included,
                    ' even for a year with no officers.
                    Assert.False(f.PicSave.Visible OrElse f.PicAdd.Visible OrElse f.PicDelete.Visible OrElse f.CopyPreviousYearButton.Visible)
                End Sub)
            Opens(Of frmContacts)(menu.PicContacts,
                Sub(f)
                    Assert.Equal("Contacts (Read Only)", f.ContactsLabel.Text)
                    Assert.False(f.PicSave.Visible OrElse f.PicAdd.Visible OrElse f.PicDelete.Visible)
                End Sub)
        End Using
    End Sub
End Class
