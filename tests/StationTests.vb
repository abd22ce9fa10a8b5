Imports System.IO
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

'Station settings, mail setup, LOSAP setup and the NERIS department entity.
Public Module StationUi
    'Raises a control's Click as the user's click does (the Save pictures have no PerformClick).
    Public Sub Click(c As Control)
        ' Calls the protected OnClick through reflection, which raises Click straight to its
        ' handlers with no mouse event, focus change or hit test involved.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    'Types into a field the user sees.
    Public Sub Type(c As Control, text As String)
        ' Fails the test when the field is hidden, so a value is only set where a user could type
        ' it.
        Assert.True(c.Visible, c.Name & " is not visible")
        c.Text = text
    End Sub

    ''' <summary>
    ''' Follows the same visibility rule as Type; the NumericUpDown Value setter throws
    ''' ArgumentOutOfRangeException outside Minimum to Maximum, so an out-of-range value fails the
    ''' test here instead of being clamped.
    ''' </summary>
    Public Sub SetValue(c As NumericUpDown, value As Decimal)
        Assert.True(c.Visible, c.Name & " is not visible")
        c.Value = value
    End Sub

    ''' <summary>
    ''' Makes the row current through its first visible column, because a DataGridView refuses a
    ''' hidden cell as CurrentCell. It then raises CellDoubleClick for column 0 of that row through
    ''' the protected OnCellDoubleClick, so the form's double-click handler runs as it would for a
    ''' user.
    ''' </summary>
    Public Sub DoubleClickRow(grid As DataGridView, row As Integer)
        grid.CurrentCell = grid.Item(grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index, row)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    'Keeps the message loop running while a form's test thread works.
    Public Sub WaitFor(t As Thread)
        ' Pumps the message loop every 20 ms until the thread ends or 60 seconds pass, so the form
        ' stays responsive and work the thread hands to the UI thread gets run; a thread still
        ' alive at the deadline does not fail here, the caller's assertions do.
        Dim until = Date.Now.AddSeconds(60)
        While t.IsAlive AndAlso Date.Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        ' Ten more pumps, about 200 ms, let messages queued just before the thread ended run
        ' before the test reads the form.
        For i = 1 To 10
            Application.DoEvents()
            Thread.Sleep(20)
        Next
    End Sub

    ''' <summary>
    ''' Joins the items with "|" so a test can match by substring: items "Number of messages = 1"
    ''' and "POP CONNECTION TEST SUCCESSFUL!" give "Number of messages = 1|POP CONNECTION TEST
    ''' SUCCESSFUL!", where the bar marks the end of the first item and a count of 10 would not
    ''' match "= 1|".
    ''' </summary>
    Public Function Items(list As ListBox) As String
        Return String.Join("|", list.Items.Cast(Of Object).Select(Function(o) o.ToString))
    End Function

    'The replacement for MailBee.NET sits where frmMailSetup looks for MailBee.NET.dll.
    Public Sub InstallMailBee()
        ' Copies the assembly that holds the Smtp type only when no file of that name is there
        ' yet, so later calls leave the first copy in place; CreateDirectory does nothing when the
        ' Data folder already exists.
        Dim target = Path.Combine(Application.StartupPath, "MailBee.NET.dll")
        If Not File.Exists(target) Then File.Copy(GetType(MailBee.SmtpMail.Smtp).Assembly.Location, target)
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Data"))
    End Sub
End Module

'Runs an action once, on the UI thread, as soon as a form of the given type shows (for the forms a
'button opens with ShowDialog).
Public Class WhenShown
    Implements IDisposable
    ''' <summary>
    ''' The Windows Forms timer ticks on the UI thread and only while a message loop runs; the modal
    ''' loop of ShowDialog pumps it, which is how the action runs while the click that opened the
    ''' dialog is still blocked.
    ''' </summary>
    Private WithEvents tick As New System.Windows.Forms.Timer With {.Interval = 100}
    Private ReadOnly formName As String
    Private ReadOnly action As Action(Of Form)
    ''' <summary>
    ''' Turns true once a matching form was found; it stays false if none showed before disposal.
    ''' </summary>
    Public Done As Boolean
    ''' <summary>
    ''' Holds the exception the action threw, so the test can assert on it after the blocking call
    ''' returns.
    ''' </summary>
    Public Failure As Exception

    Public Sub New(formName As String, action As Action(Of Form))
        Me.formName = formName
        Me.action = action
        tick.Start()
    End Sub

    ''' <summary>
    ''' Each tick looks for a visible open form whose type name matches; hidden instances are
    ''' skipped.
    ''' </summary>
    Private Sub Poll(sender As Object, e As EventArgs) Handles tick.Tick
        If Done Then Exit Sub
        Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = formName AndAlso x.Visible)
        If f Is Nothing Then Exit Sub
        ' Done is set and the timer stopped before the action runs, because the action may open
        ' its own dialog whose loop keeps ticking, and the action must not start a second time.
        Done = True
        tick.Stop()
        Try
            action(f)
        Catch ex As Exception
            Failure = ex
            ' Closing the form after a failure lets its ShowDialog return, so the test is not left
            ' waiting on a dialog nobody will answer.
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Ends polling whether or not the form ever showed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        tick.Stop()
        tick.Dispose()
    End Sub
End Class

'A local SMTP server (python3-aiosmtpd, delivering into a Maildir) and a POP3/IMAP server (dovecot,
'serving that Maildir to user tester/secret) on 127.0.0.1 and ::1, started for a test and stopped after it.
Public Class MailServers
    Implements IDisposable
    ''' <summary>
    ''' These ports are shared by the server processes and the tests; the failure cases point at
    ''' 9598 and 9599, where nothing listens.
    ''' </summary>
    Public Const SmtpPort As Integer = 9525
    Public Const PopPort As Integer = 9510
    Public Const ImapPort As Integer = 9543
    ''' <summary>
    ''' Each instance gets its own folder from the first 8 hex digits of a new GUID, so maildirs and
    ''' server state from different tests do not mix.
    ''' </summary>
    Public ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "dd_mail_" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly conf As String
    Private ReadOnly smtpd As Process

    Public Sub New()
        ' A maildir needs cur, new and tmp folders; a file in new counts as unseen mail, and this
        ' one file is the single message the POP and IMAP tests expect to count.
        Dim maildir = Path.Combine(Dir, "home", "Maildir")
        For Each d In {"cur", "new", "tmp"}
            Directory.CreateDirectory(Path.Combine(maildir, d))
        Next
        File.WriteAllText(Path.Combine(maildir, "new", "1.local"), "From: dispatch@example.org" & vbLf & "To: tester@example.org" & vbLf & "Subject: waiting" & vbLf & vbLf & "one message" & vbLf)
        ' One passwd-file line giving the mail user, its plain password, ids and home folder; both
        ' passdb and userdb below read this same file.
        File.WriteAllText(Path.Combine(Dir, "passwd"), "tester:{PLAIN}secret:65534:65534::" & Path.Combine(Dir, "home") & "::" & vbLf)
        conf = Path.Combine(Dir, "dovecot.conf")
        ' The config listens on both loopback addresses with SSL off and plain logins allowed;
        ' setting the secure listeners' ports to 0 leaves only the plain IMAP and POP3 ports, and
        ' run, state and log files stay inside Dir.
        File.WriteAllText(conf, String.Join(vbLf, {
            "protocols = pop3 imap", "listen = 127.0.0.1, ::1", "base_dir = " & Dir & "/run", "state_dir = " & Dir & "/state",
            "log_path = " & Dir & "/dovecot.log", "ssl = no", "disable_plaintext_auth = no", "auth_mechanisms = plain login",
            "mail_location = maildir:~/Maildir", "pop3_uidl_format = %08Xu%08Xv",
            "passdb {", "  driver = passwd-file", "  args = " & Dir & "/passwd", "}",
            "userdb {", "  driver = passwd-file", "  args = " & Dir & "/passwd", "}",
            "service imap-login {", "  inet_listener imap {", "    port = " & ImapPort, "  }", "  inet_listener imaps {", "    port = 0", "  }", "}",
            "service pop3-login {", "  inet_listener pop3 {", "    port = " & PopPort, "  }", "  inet_listener pop3s {", "    port = 0", "  }", "}", ""}))
        ' Opens the temp folder for traversal and hands the mail home to the account the server
        ' reads mail as, so it can list and move the message files.
        Run("chmod", "755 " & Dir)
        Run("chown", "-R nobody:nogroup " & Path.Combine(Dir, "home"))
        ' Run waits for this command to exit while the server keeps serving afterwards, which is
        ' why Dispose stops it with a separate stop command rather than a process handle.
        Run("/usr/sbin/dovecot", "-c " & conf)
        ' The SMTP server is kept as a Process so Dispose can kill it; its Mailbox handler writes
        ' each received message into the same maildir the POP and IMAP side serves.
        smtpd = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m aiosmtpd -n -l 127.0.0.1:" & SmtpPort & " -c aiosmtpd.handlers.Mailbox " & maildir) With {.UseShellExecute = False})
        ' Both servers start in the background, so the constructor blocks until each port accepts
        ' a connection, or throws.
        For Each port In {SmtpPort, PopPort, ImapPort}
            WaitForPort(port)
        Next
    End Sub

    ''' <summary>
    ''' Counts new and cur together because a message moves from new to cur once a POP or IMAP
    ''' client has seen it; after one test mail the count is 1 seeded + 1 sent = 2.
    ''' </summary>
    Public Function Delivered() As Integer
        Return Directory.GetFiles(Path.Combine(Dir, "home", "Maildir", "new")).Length + Directory.GetFiles(Path.Combine(Dir, "home", "Maildir", "cur")).Length
    End Function

    ''' <summary>
    ''' Starts the command without the shell and waits for it to end; its exit code is not checked.
    ''' </summary>
    Private Shared Sub Run(file As String, args As String)
        Using p = Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
    End Sub

    ''' <summary>
    ''' Retries a TCP connect to the IPv4 loopback every 100 ms; the first success returns, and a
    ''' SocketException after 15 seconds becomes an error naming the port.
    ''' </summary>
    Private Shared Sub WaitForPort(port As Integer)
        Dim until = Date.Now.AddSeconds(15)
        Do
            Try
                Using c As New TcpClient("127.0.0.1", port)
                    Exit Sub
                End Using
            Catch ex As SocketException
                If Date.Now > until Then Throw New Exception("Mail server on port " & port & " did not start")
                Thread.Sleep(100)
            End Try
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill throws when the process has already exited, so errors here are ignored and cleanup
        ' goes on.
        Try
            smtpd.Kill()
            smtpd.WaitForExit()
        Catch
        End Try
        Run("/usr/sbin/dovecot", "-c " & conf & " stop")
        ' Gives the mail server a moment to shut down before its folder is deleted; a failed
        ' delete is ignored so a leftover temp folder never fails the test.
        Thread.Sleep(300)
        Try
            Directory.Delete(Dir, True)
        Catch
        End Try
    End Sub
End Class

'Closes the area's forms that a failed test may have left open, so the next test gets new ones.
Public MustInherit Class AreaTest
    Implements IDisposable
    ''' <summary>
    ''' xUnit disposes the test class after each test, so this runs even when an assertion threw
    ''' partway through; the list is copied first because closing a form removes it from OpenForms
    ''' while it is being walked.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If {"frmStation", "frmMailSetup", "frmLosapSetup", "frmNERIS_Entity", "frmNERIS_EditUnits", "frmNERIS_SelectionList"}.Contains(f.GetType().Name) Then f.Close()
        Next
        ' Lets the close messages run before the default instances are dropped.
        Application.DoEvents()
        'A form shown while another closes (frmMailSetup shows frmStation) may still be around unseen.
        With Data_Demon.My.MyProject.Forms
            ' Assigning Nothing to a My.Forms default instance disposes it, so the next access
            ' builds and loads a new form instead of reusing one left in a changed state.
            .frmStation = Nothing
            .frmMailSetup = Nothing
            .frmLosapSetup = Nothing
            .frmNERIS_Entity = Nothing
            .frmNERIS_EditUnits = Nothing
            .frmNERIS_SelectionList = Nothing
        End With
    End Sub
End Class

Public Class StationTests
    Inherits AreaTest

    ''' <summary>
    ''' Creates a customer, sets the licence state for it and sets the Station edit right;
    ''' edit:=False gives a user without that right.
    ''' </summary>
    Private Shared Function Login(Optional edit As Boolean = True) As Integer
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        Data_Demon.My.MyProject.Forms.frmLogin.StationButtonEnabled = edit
        Return customer
    End Function

    'A user with the Station right opens the Station tile, types the settings and clicks Save at once.
    <Fact>
    Public Sub StationSettingsTypedAndSavedAreInFireStationAndComeBackWhenItOpensAgain()
        Dim customer = Db.NewCustomer()
        Dim shownAgain As String = Nothing
        Using watcher As New DialogWatcher()
            Dim menu = LoginTests.LogInAs(customer, "chief", "StationButtonEnabled")
            ' Everything happens inside the action because clicking the tile blocks until the
            ' dialog closes; the first opening types three settings, saves and closes.
            Using shown As New WhenShown("frmStation",
                    Sub(f)
                        Dim station = CType(f, Data_Demon.frmStation)
                        station.PhoneNumberTextBox.Text = "555-0142"
                        station.TownTextBox.Text = "Elmira"
                        station.AutoLogoutTimeTextBox.Text = "15"
                        Click(station.PicSave)
                        station.Close()
                    End Sub)
                Click(menu.PicStation)
                Assert.Null(shown.Failure)
            End Using
            ' A second opening reads the three fields back, showing the form loads them from the
            ' saved row rather than from the earlier instance.
            Using shown As New WhenShown("frmStation",
                    Sub(f)
                        Dim station = CType(f, Data_Demon.frmStation)
                        shownAgain = station.PhoneNumberTextBox.Text & "|" & station.TownTextBox.Text & "|" & station.AutoLogoutTimeTextBox.Text
                        station.Close()
                    End Sub)
                Click(menu.PicStation)
            End Using
            menu.Close()
            ' Seen holds "title: text" for each message box, so any box mentioning Error fails the
            ' test.
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Error"))
        End Using
        ' CONCAT_WS joins the three columns with "|", the same shape as shownAgain, so the
        ' database and the reopened form are checked against one expected string.
        Assert.Equal("555-0142|Elmira|15", Db.Scalar("SELECT CONCAT_WS('|', PhoneNumber, Town, AutoLogoutTime) FROM FireStation WHERE Customers_CustomerID = @p0", customer))
        Assert.Equal("555-0142|Elmira|15", shownAgain)
    End Sub

    <Fact>
    Public Sub StationOpensTheLosapAndNerisFormsAndIsReadOnlyWithoutTheEditRight()
        Login()
        Dim station = Data_Demon.My.MyProject.Forms.frmStation
        ' The watcher closes the three named child forms as soon as they show, which both records
        ' them and lets each PerformClick return.
        Using watcher As New DialogWatcher("frmMailSetup", "frmLosapSetup", "frmNERIS_Entity")
            station.Show()
            Application.DoEvents()
            station.LosapSetupButton.PerformClick()
            station.NerisEntityButton.PerformClick()
            ' Distinct drops repeated sightings of the same form while keeping the order they
            ' first showed in.
            Assert.Equal({"frmLosapSetup", "frmNERIS_Entity"}, watcher.Seen.Distinct.ToArray)
            station.Close()
        End Using

        Login(edit:=False)
        ' The default instance is dropped so a new form loads under the read-only login; the
        ' earlier instance would keep its editable state.
        Data_Demon.My.MyProject.Forms.frmStation = Nothing
        station = Data_Demon.My.MyProject.Forms.frmStation
        station.Show()
        Application.DoEvents()
        Assert.Equal("Station (Read Only)", station.StationLabel.Text)
        Assert.False(station.PicSave.Visible)
        Assert.False(station.MailSetupButton.Visible)
        station.Close()
    End Sub

    <Fact>
    Public Sub StationOpensTheMailSetupAndGetsControlBackWhenItCloses()
        Dim customer = Login()
        InstallMailBee()
        Dim station = Data_Demon.My.MyProject.Forms.frmStation
        Dim server As String = Nothing
        ' The action records how many FireStation rows the mail setup form has bound; NewCustomer
        ' inserted exactly one for this customer, so "1" shows the form loaded this customer's
        ' row.
        Using watcher As New DialogWatcher(), shown As New WhenShown("frmMailSetup",
                Sub(f)
                    server = CType(f, Data_Demon.frmMailSetup).FireStationBindingSource.Count.ToString
                    f.Close()
                End Sub)
            station.Show()
            Application.DoEvents()
            station.MailSetupButton.PerformClick()
            ' Done confirms the mail setup form showed, and an empty Seen means no message box
            ' came up on the way there or back.
            Assert.True(shown.Done)
            Assert.Null(shown.Failure)
            Assert.Equal("1", server)
            Assert.Empty(watcher.Seen)
            station.Close()
        End Using
    End Sub
End Class

Public Class MailSetupTests
    Inherits AreaTest

    ''' <summary>
    ''' Sets the licence state and the library file, then shows the form modelessly so the test can
    ''' drive it; DoEvents lets queued messages run before its fields are touched.
    ''' </summary>
    Private Shared Function OpenMailSetup(customer As Integer) As Data_Demon.frmMailSetup
        Db.BehindLicence(customer)
        InstallMailBee()
        Dim mail = Data_Demon.My.MyProject.Forms.frmMailSetup
        mail.Show()
        Application.DoEvents()
        Return mail
    End Function

    <Fact>
    Public Sub SmtpSettingsAreSavedAndTestedAgainstAServerThatIsThereAndOneThatIsNot()
        Dim customer = Db.NewCustomer()
        Using servers As New MailServers(), watcher As New DialogWatcher()
            Dim mail = OpenMailSetup(customer)
            Type(mail.txtSmtpServerName, "127.0.0.1")
            SetValue(mail.SmtpPortNumber, MailServers.SmtpPort)
            Type(mail.txtMyEmailAddress, "station@example.org")
            Type(mail.txtPassword, "pass word")
            ' The Save click writes to FireStation at once; the port column comes back as text,
            ' hence the CStr comparison.
            Click(mail.PicSave)
            Assert.Equal("127.0.0.1", Db.Scalar("SELECT smtpServerName FROM FireStation WHERE Customers_CustomerID = @p0", customer))
            Assert.Equal(CStr(MailServers.SmtpPort), Db.Scalar("SELECT smtpPortNumber FROM FireStation WHERE Customers_CustomerID = @p0", customer))
            ' The typed password comes back without its space, so the form is expected to strip
            ' spaces on save.
            Assert.Equal("password", mail.txtPassword.Text)

            ' The connection test runs on the form's Thread1; WaitFor pumps the UI until it ends
            ' before the list is read.
            mail.TestSmtpConnectionButton.PerformClick()
            WaitFor(mail.Thread1)
            Assert.Contains("SMTP CONNECTION TEST SUCCESSFUL!", Items(mail.ConnectionListBox))
            ' A real delivery shows up as a second file in the maildir next to the seeded one.
            Assert.Equal(2, servers.Delivered())

            ' Nothing listens on 9599, so the same test must fail and show message boxes, which
            ' the watcher records by title and text.
            SetValue(mail.SmtpPortNumber, 9599)
            mail.TestSmtpConnectionButton.PerformClick()
            WaitFor(mail.Thread1)
            Assert.Contains("SMTP CONNECTION TEST FAILED!", Items(mail.ConnectionListBox))
            Assert.Contains(watcher.Seen, Function(s) s.StartsWith("SMTP ERROR"))
            Assert.Contains(watcher.Seen, Function(s) s.Contains("view the SMTP error log"))
            mail.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PopAndImapSettingsAreTestedAgainstAServerThatIsThereAndOneThatIsNot()
        Dim customer = Db.NewCustomer()
        Using servers As New MailServers(), watcher As New DialogWatcher()
            Dim mail = OpenMailSetup(customer)
            ' Incoming settings point at the POP3 port of the local server, whose seeded message
            ' makes it report one message.
            Type(mail.txtPopServerName, "127.0.0.1")
            SetValue(mail.popPortNumber, MailServers.PopPort)
            Type(mail.txtMyIncommingEmailAddress, "tester")
            Type(mail.txtMyIncommingPassword, "secret")
            mail.TestPopConnectionButton.PerformClick()
            WaitFor(mail.Thread2)
            Assert.Contains("Number of messages = 1|", Items(mail.ConnectionListBox))
            Assert.Contains("POP CONNECTION TEST SUCCESSFUL!", Items(mail.ConnectionListBox))

            'A server name with "imap" in it is tested over IMAP (::1 with the zone "imap" is this machine).
            Type(mail.txtPopServerName, "::1%imap")
            SetValue(mail.popPortNumber, MailServers.ImapPort)
            mail.TestPopConnectionButton.PerformClick()
            WaitFor(mail.Thread2)
            Assert.Contains("IMAP CONNECTION TEST SUCCESSFUL!", Items(mail.ConnectionListBox))
            Assert.Contains("Number of messages = 1|", Items(mail.ConnectionListBox))
            Assert.Empty(watcher.Seen)

            ' The server name still carries the imap zone, so this wrong password is tried over
            ' IMAP; "CONNECTION TEST FAILED!" is matched because both protocol messages contain
            ' it.
            Type(mail.txtMyIncommingPassword, "wrong")
            mail.TestPopConnectionButton.PerformClick()
            WaitFor(mail.Thread2)
            Assert.Contains("CONNECTION TEST FAILED!", Items(mail.ConnectionListBox))

            ' A plain POP address on a port with no listener makes the failure a connection error,
            ' which brings up the POP error log message box.
            Type(mail.txtPopServerName, "127.0.0.1")
            SetValue(mail.popPortNumber, 9598)
            mail.TestPopConnectionButton.PerformClick()
            WaitFor(mail.Thread2)
            Assert.Contains("CONNECTION TEST FAILED!", Items(mail.ConnectionListBox))
            Assert.Contains(watcher.Seen, Function(s) s.Contains("view the POP error log"))
            mail.Close()
        End Using
    End Sub
End Class

Public Class LosapSetupTests
    Inherits AreaTest

    <Fact>
    Public Sub LosapCapsAreSavedAndThePercentInputsShowOnlyOutsideStandardMode()
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' The row starts every cap at 5 with IncidentCreditSetup 0, the standard mode in which the
        ' percent input stays hidden.
        Db.Exec("INSERT INTO MaxLosapCredit (Customers_CustomerID, Officer, Drills, Meetings, IncidentCreditSetup) VALUES (@p0, 5, 5, 5, 0)", customer)
        Dim losap = Data_Demon.My.MyProject.Forms.frmLosapSetup
        Using watcher As New DialogWatcher()
            losap.Show()
            Application.DoEvents()
            Assert.False(losap.Fire_Percent_for_max_pointsNumericUpDown.Visible)
            SetValue(losap.OfficerNumericUpDown, 25)
            SetValue(losap.DrillsNumericUpDown, 20)
            ' IncidentCreditSetup 1 leaves standard mode, which must reveal the percent input
            ' before SetValue can reach it.
            SetValue(losap.IncidentCreditSetupNumericUpDown, 1)
            Assert.True(losap.Fire_Percent_for_max_pointsNumericUpDown.Visible)
            SetValue(losap.Fire_Percent_for_max_pointsNumericUpDown, 40)
            Click(losap.PicSave)
            Assert.Empty(watcher.Seen)
            losap.Close()
        End Using
        Dim row = Db.Scalar("SELECT CONCAT_WS(',', Officer, Drills, Meetings, IncidentCreditSetup, FirePercentForMaxPoints) FROM MaxLosapCredit WHERE Customers_CustomerID = @p0", customer)
        ' Meetings was never changed and keeps the inserted 5, so the row reads 25,20,5,1,40.
        Assert.Equal("25,20,5,1,40", row)
    End Sub
End Class

Public Class NerisEntityTests
    Inherits AreaTest

    ''' <summary>
    ''' Adds a type list entry only when that value and type are missing, since the list is not per
    ''' customer and repeated runs share the database.
    ''' </summary>
    Private Shared Sub TypeList(value As String, description As String, type As String)
        If CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_TypeList WHERE value = @p0 AND type = @p1", value, type)) = 0 Then
            Db.Exec("INSERT INTO NERIS_TypeList (active, value, description, type) VALUES ('TRUE', @p0, @p1, @p2)", value, description, type)
        End If
    End Sub

    <Fact>
    Public Sub DepartmentStationUnitsAndServicesAreEdited()
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' One entry per list the test picks from; each pick double-clicks row 0 and expects this
        ' value there.
        TypeList("ENGINE_STRUCT", "Engine (structural)", "Unit")
        TypeList("STRUCTURAL_FIRE", "Structural firefighting", "fd_serv")
        TypeList("ALS", "Advanced life support", "ems_serv")
        TypeList("ORIGIN_CAUSE", "Origin and cause", "invest_serv")
        Dim entity = Data_Demon.My.MyProject.Forms.frmNERIS_Entity
        Using watcher As New DialogWatcher()
            entity.Show()
            Application.DoEvents()

            'The department and a station.
            entity.EntityTabControl.SelectedTab = entity.DepartmentTabPage
            Type(entity.Neris_idTextBox, "FD99999999")
            Type(entity.Fd_nameTextBox, "Test Fire Department")
            entity.EntityTabControl.SelectedTab = entity.StationsTabPage
            ' AddStationButton starts a new station whose number and name are then typed; the
            ' single Save click stores department and station together.
            entity.AddStationButton.PerformClick()
            Type(entity.Station_numberTextBox, "1")
            Type(entity.Station_nameTextBox, "Headquarters")
            Click(entity.PicSave)
            ' The department's EntityID is the dept_nuid its stations and services must carry.
            Dim entityId = CInt(Db.Scalar("SELECT EntityID FROM NERIS_core_mod_entity_fd WHERE Customers_CustomerID = @p0 AND fd_neris_id = 'FD99999999' AND fd_name = 'Test Fire Department'", customer))
            Dim stationId = CInt(Db.Scalar("SELECT station_nuid FROM NERIS_station WHERE Customers_CustomerID = @p0 AND station_name = 'Headquarters' AND dept_nuid = @p1 AND neris_id = 'FD99999999'", customer, entityId))
            ' StationId is compared as text with the new station's key, showing the form tracks
            ' the station just saved.
            Assert.Equal(CStr(stationId), entity.StationId)

            'Add the station's first unit and a second one, each with its type picked from the list.
            For Each unit In {"E1", "E2"}
                ' Each unit form opens with ShowDialog from AddUnitButton, and its SelectButton
                ' opens the selection list with ShowDialog too, so a nested watcher is needed
                ' whose timer ticks in the inner modal loop.
                Using unitForm As New WhenShown("frmNERIS_EditUnits",
                        Sub(f)
                            Dim units = DirectCast(f, Data_Demon.frmNERIS_EditUnits)
                            Type(units.Unit_nameTextBox, unit)
                            Type(units.Cad_designation_1TextBox, "CAD " & unit)
                            Using pick As New WhenShown("frmNERIS_SelectionList", Sub(l) DoubleClickRow(DirectCast(l, Data_Demon.frmNERIS_SelectionList).NERIS_TypeListDataGridView, 0))
                                units.SelectButton.PerformClick()
                                ' A failure in the inner pick is rethrown so the outer watcher
                                ' records it as its own Failure and closes the unit form.
                                If pick.Failure IsNot Nothing Then Throw New Exception("pick", pick.Failure)
                            End Using
                            Click(units.PicSave)
                        End Sub)
                    entity.AddUnitButton.PerformClick()
                    Assert.Null(unitForm.Failure)
                End Using
            Next
            ' GROUP_CONCAT joins rows with its default comma after ordering by unit name, so both
            ' units and their picked type are checked in one string.
            Assert.Equal("E1|CAD E1|ENGINE_STRUCT,E2|CAD E2|ENGINE_STRUCT", Db.Scalar("SELECT GROUP_CONCAT(CONCAT_WS('|', unit_name, cad_designation_1, unit_type) ORDER BY unit_name) FROM NERIS_Unit WHERE Customers_CustomerID = @p0 AND station_nuid = @p1", customer, stationId))
            Assert.Equal(2, entity.NERIS_UnitDataGridView.Rows.Count)

            'Edit the first.
            Using unitForm As New WhenShown("frmNERIS_EditUnits",
                    Sub(f)
                        Dim units = DirectCast(f, Data_Demon.frmNERIS_EditUnits)
                        Type(units.Unit_nameTextBox, "Engine 1")
                        Click(units.PicSave)
                    End Sub)
                ' Finds the row by its second cell, where the unit name shows, and double-clicks
                ' it to open that unit for editing.
                DoubleClickRow(entity.NERIS_UnitDataGridView, entity.NERIS_UnitDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "E1").Index)
            End Using
            ' Sorted by name, "E2" comes before "Engine 1" because '2' sorts before 'n'.
            Assert.Equal("E2,Engine 1", Db.Scalar("SELECT GROUP_CONCAT(unit_name ORDER BY unit_name) FROM NERIS_Unit WHERE Customers_CustomerID = @p0", customer))

            'Services picked from the lists carry the department's ids.
            entity.EntityTabControl.SelectedTab = entity.ServicesTabPage
            ' Each add button opens the selection list for its service kind; the pick
            ' double-clicks the one entry of that kind and closes the list so the button's
            ' ShowDialog returns.
            For Each add In {entity.AddFireButton, entity.AddEMSButton, entity.AddInvestigationButton}
                Using pick As New WhenShown("frmNERIS_SelectionList",
                        Sub(l)
                            DoubleClickRow(DirectCast(l, Data_Demon.frmNERIS_SelectionList).NERIS_TypeListDataGridView, 0)
                            l.Close()
                        End Sub)
                    add.PerformClick()
                End Using
            Next
            ' Fire and EMS services must carry the department's EntityID as dept_nuid; the
            ' investigation row is checked by customer and type only.
            Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_rel_dept_fd_serv WHERE Customers_CustomerID = @p0 AND type_fd_serv = 'STRUCTURAL_FIRE' AND dept_nuid = @p1 AND neris_id = 'FD99999999'", customer, entityId)))
            Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_rel_dept_ems_serv WHERE Customers_CustomerID = @p0 AND type_ems_serv = 'ALS' AND dept_nuid = @p1", customer, entityId)))
            Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_rev_dept_invest_serv WHERE Customers_CustomerID = @p0 AND type_invest_serv = 'ORIGIN_CAUSE'", customer)))
            Assert.Equal(1, entity.FIRE_servDataGridView.Rows.Count)

            'Remove a service and delete the unit (answering Yes).
            entity.RemoveFireButton.PerformClick()
            ' The one fire service was the row the fire grid showed, so removing it leaves none
            ' for this customer.
            Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_rel_dept_fd_serv WHERE Customers_CustomerID = @p0", customer)))
            ' Answer Yes makes the watcher accept the delete confirmation box, whose text is kept
            ' in Seen and checked below.
            watcher.Answer = DialogResult.Yes
            entity.EntityTabControl.SelectedTab = entity.StationsTabPage
            Dim grid = entity.NERIS_UnitDataGridView
            ' Selects the renamed unit through its name cell so DeleteUnitButton acts on that row.
            grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "Engine 1").Cells(1)
            entity.DeleteUnitButton.PerformClick()
            Assert.Equal("E2", Db.Scalar("SELECT GROUP_CONCAT(unit_name) FROM NERIS_Unit WHERE Customers_CustomerID = @p0", customer))
            Assert.Equal(1, entity.NERIS_UnitDataGridView.Rows.Count)
            Assert.Contains(watcher.Seen, Function(s) s.Contains("delete unit Engine 1"))

            'A second station leaves the first as it was.
            entity.AddStationButton.PerformClick()
            Type(entity.Station_numberTextBox, "2")
            Type(entity.Station_nameTextBox, "North")
            Click(entity.PicSave)
            ' Ordered by station_number, the two stored stations read "1 Headquarters,2 North",
            ' showing the second save added a row and left the first unchanged.
            Assert.Equal("1 Headquarters,2 North", Db.Scalar("SELECT GROUP_CONCAT(CONCAT_WS(' ', station_number, station_name) ORDER BY station_number) FROM NERIS_station WHERE Customers_CustomerID = @p0", customer))
            entity.Close()
        End Using
    End Sub
End Class
