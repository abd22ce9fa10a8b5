Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

'Main menu tiles: current alerts, search, download updates, tech support, express text, driven from
'the main menu's own tiles.
Public Class MainMenuTilesTests

    'Raises a control's Click as a mouse click does, so its Handles clause decides what runs.
    Private Shared Sub ClickOn(c As Control)
        ' OnClick is protected, so it is invoked by reflection. This works on picture-box tiles,
        ' which have no PerformClick, and runs every handler attached to Click.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    'Once a dialog of that type is up and ready(f) holds, runs act(f), which closes it; after 20 s it only closes it.
    Private Shared Sub WhenShown(name As String, ready As Func(Of Form, Boolean), act As Action(Of Form))
        ' done stops any tick that was already queued before Stop from running act a second time.
        Dim done = False
        Dim stopAt = DateTime.Now.AddSeconds(20)
        ' The timer ticks on the UI thread, so it keeps polling while the code that opened a modal
        ' dialog waits inside it. This is how act can drive that dialog. It also means the test's
        ' asserts after the click see act's results.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                If done Then Return
                ' The list is copied first, because act or Close can change OpenForms during the
                ' loop.
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = name AndAlso f.Visible Then
                        ' If the form is found but not yet ready and time remains, nothing happens
                        ' and the next tick looks again.
                        If ready(f) Then
                            done = True : t.Stop() : act(f)
                        ElseIf DateTime.Now > stopAt Then
                            ' On timeout the dialog is closed without act, so the captured values
                            ' stay Nothing and the test's asserts fail rather than hang.
                            done = True : t.Stop() : f.Close()
                        End If
                        ' Only the first visible form of that type name is examined on each tick.
                        Exit For
                    End If
                Next
            End Sub
        t.Start()
    End Sub

    'The main menu as the login shows it; Load counts the alerts on Thread2.
    Private Shared Function ShowMenu() As Data_Demon.frmMainMenu
        Dim menu = Data_Demon.My.MyProject.Forms.frmMainMenu
        menu.Show()
        ' Thread2 is Nothing until Load creates it, so both conditions are needed. The alert icon
        ' and label are read only after the thread ends.
        Assert.True(DialogWatcher.PumpUntil(Function() menu.Thread2 IsNot Nothing AndAlso Not menu.Thread2.IsAlive))
        Return menu
    End Function

    <Fact>
    Public Sub AlertIconCountsWhatExpiresWithinTheLookAheadAndOpensTheListAndItsReport()
        Dim c = Db.NewCustomer()
        Db.BehindLicence(c)
        Dim member = "INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status, PhysicalExpDate, DisablePhysicalAlert, CPRExpDate) VALUES (@p0, @p1, @p2, 'A', @p3, @p4, @p5, @p6)"
        ' This row is counted: an active member whose physical falls due in 10 days. The expected
        ' count of 1 shows that the CPR date, 100 days out, lies beyond the look-ahead.
        Db.Exec(member, c, "7", "ADAMS", "ACTIVE", Today.AddDays(10), 0, Today.AddDays(100))
        ' This row is not counted even though the physical is overdue, because the status is
        ' INACTIVE.
        Db.Exec(member, c, "8", "BAKER", "INACTIVE", Today.AddDays(-5), 0, DBNull.Value)
        ' This row is active and overdue, but DisablePhysicalAlert is set, so it is expected to be
        ' left out.
        Db.Exec(member, c, "9", "CLARK", "ACTIVE", Today.AddDays(-5), 1, DBNull.Value)
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Assert.True(menu.PicCurrentAlarmsRed.Visible)
            Assert.False(menu.PicCurrentAlarmsGreen.Visible)
            Assert.Equal("Current Alerts (1)", menu.lblCurrentAlarms.Text)

            Dim listed As String() = Nothing, printed As String() = Nothing
            ' Acting only once the grid has rows keeps listed from being read while it is still
            ' empty.
            WhenShown("frmCurrentAlerts", Function(f) CType(f, Data_Demon.frmCurrentAlerts).CurrentAlarmsDataGridView.Rows.Count > 0,
                Sub(f)
                    Dim alerts = CType(f, Data_Demon.frmCurrentAlerts)
                    ' The first three cells of each row are joined with '|': the alert, the ID
                    ' number and the name, as 'Physical Exam needed|7|ADAMS  A' shows.
                    listed = alerts.CurrentAlarmsDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", {0, 1, 2}.Select(Function(i) Convert.ToString(r.Cells(i).Value)))).ToArray()
                    ' This is registered before the print click, because that click does not
                    ' return until the report viewer closes.
                    WhenShown("frmCurrentAlarmsReportViewer", Function(v) True,
                        Sub(v)
                            printed = CType(v, Data_Demon.frmCurrentAlarmsReportViewer).ReportViewer1.RenderedLines
                            v.Close()
                        End Sub)
                    ' Printing from the list opens the report viewer. The handler registered above
                    ' captures the viewer's lines and closes it, and only then does the list
                    ' close.
                    ClickOn(alerts.PicPrint)
                    alerts.Close()
                End Sub)
            ' The red icon is the visible one, so it is the one clicked. By the time the asserts
            ' below run, every nested dialog has closed.
            ClickOn(menu.PicCurrentAlarmsRed)
            Assert.Equal({"Physical Exam needed|7|ADAMS  A"}, listed)
            Assert.Contains(printed, Function(l) l.Contains("Physical Exam needed"))
            menu.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WithNothingDueTheIconIsGreenAndRefreshCountsWhatCameDue()
        Dim c = Db.NewCustomer()
        Db.BehindLicence(c)
        ' A pack that retires in 60 days is expected to fall outside the look-ahead, which leaves
        ' the icon green.
        Db.Exec("INSERT INTO ScbaPackInventory (Customers_CustomerID, PackNumber, ScheduledRetireDate) VALUES (@p0, '1', @p1)", c, Today.AddDays(60))
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Assert.True(menu.PicCurrentAlarmsGreen.Visible)
            Assert.False(menu.PicCurrentAlarmsRed.Visible)

            ' One cylinder has both its retire date and its hydro test due in 5 days. The expected
            ' count of 2 shows that each due date counts as its own alert.
            Db.Exec("INSERT INTO ScbaCylinderInventory (Customers_CustomerID, CylinderNumber, ScheduledRetireDate, HydroDueDate) VALUES (@p0, '2', @p1, @p1)", c, Today.AddDays(5))
            menu.RefreshAlertsButton.PerformClick()
            ' Refresh recounts on Thread3, and the icon and label are read only after that thread
            ' ends.
            Assert.True(DialogWatcher.PumpUntil(Function() Not menu.Thread3.IsAlive))
            Assert.True(menu.PicCurrentAlarmsRed.Visible)
            Assert.Equal("Current Alerts (2)", menu.lblCurrentAlarms.Text)
            menu.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SearchTileFindsAnItemBySerialNumberOrScannedBarcodeAndShowsWhereItIs()
        Dim c = Db.NewCustomer()
        Db.BehindLicence(c)
        Data_Demon.My.MyProject.Forms.frmLogin.EducationButtonEnabled = True
        ' One pack whose serial number and barcode are each searched for below. Loacation is the
        ' column name as the table spells it.
        Db.Exec("INSERT INTO ScbaPackInventory (Customers_CustomerID, PackNumber, Barcode, Manufacturer, Model, SerialNumber, Loacation, InserviceDate, ScheduledRetireDate) VALUES (@p0, '12', 'BC-0012', 'MSA', 'G1', 'SN-778', 'ENGINE 1', '2020-01-01', '2035-01-01')", c)
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Dim bySerial As String = Nothing, byScan As String = Nothing, missing As String = Nothing
            WhenShown("frmFindInventoryItem", Function(f) True,
                Sub(f)
                    Dim find = CType(f, Data_Demon.frmFindInventoryItem)
                    find.SearchTextBox.Text = "SN-778"
                    ' The button search finds the pack by its serial number and fills the item,
                    ' location and inventory number boxes.
                    find.SearchButton.PerformClick()
                    bySerial = find.ItemTextBox.Text & "|" & find.LocationTextBox.Text & "|" & find.InventoryNumberTextBox.Text
                    ' A text that ends in CR LF acts as a scanner's Enter: setting Text alone,
                    ' with no button click, is expected to run the search.
                    find.SearchTextBox.Text = "BC-0012" & vbCrLf
                    byScan = find.ItemTextBox.Text & "|" & find.SerialNumberTextBox.Text
                    ' A scan that matches nothing is expected to show ITEM NOT FOUND in the
                    ' inventory number box.
                    find.SearchTextBox.Text = "NO-SUCH" & vbCrLf
                    missing = find.InventoryNumberTextBox.Text
                    find.Close()
                End Sub)
            ClickOn(menu.PicSearch)
            ' The inventory number box is expected to show the pack's barcode.
            Assert.Equal("SCBA Pack Number  12|ENGINE 1|BC-0012", bySerial)
            Assert.Equal("SCBA Pack Number  12|SN-778", byScan)
            Assert.Equal("ITEM NOT FOUND", missing)
            menu.Close()
        End Using
    End Sub

    'vsftpd on 127.0.0.1 with explicit TLS (AUTH TLS), anonymous logins, its root in a temporary folder.
    Private Class FtpsServer
        Implements IDisposable
        Public ReadOnly Root As String
        Public ReadOnly Port As Integer
        Public ReadOnly CertificateHash As String
        ''' <summary>
        ''' Each instance gets a new folder, so runs never share certificate, configuration or
        ''' served files.
        ''' </summary>
        Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "dd-ftps-" & Guid.NewGuid().ToString("N"))
        Private ReadOnly server As Process
        Private ReadOnly trusted As System.Net.Security.RemoteCertificateValidationCallback

        Public Sub New()
            Root = Path.Combine(dir, "root")
            Directory.CreateDirectory(Path.Combine(Root, "apps"))
            ' vsftpd needs an empty folder for secure_chroot_dir.
            Directory.CreateDirectory(Path.Combine(dir, "empty"))
            Run("openssl", "req -x509 -newkey rsa:2048 -nodes -days 1 -subj /CN=127.0.0.1 -keyout " & dir & "/key.pem -out " & dir & "/cert.pem")
            ' The hash is kept for the validation callback to compare against.
            CertificateHash = New System.Security.Cryptography.X509Certificates.X509Certificate(dir & "/cert.pem").GetCertHashString()
            Port = FreePort()
            ' Anonymous, read-only logins with TLS forced on both control and data.
            ' require_ssl_reuse=NO lets data connections start their own TLS session.
            ' background=NO keeps vsftpd in the foreground, so the started process is the server
            ' and Kill stops it.
            File.WriteAllLines(dir & "/vsftpd.conf", {
                "listen=YES", "listen_address=127.0.0.1", "listen_port=" & Port, "background=NO",
                "anonymous_enable=YES", "local_enable=NO", "write_enable=NO", "no_anon_password=YES", "anon_root=" & Root,
                "ssl_enable=YES", "allow_anon_ssl=YES", "force_anon_logins_ssl=YES", "force_anon_data_ssl=YES", "require_ssl_reuse=NO",
                "rsa_cert_file=" & dir & "/cert.pem", "rsa_private_key_file=" & dir & "/key.pem",
                "pasv_enable=YES", "secure_chroot_dir=" & dir & "/empty", "seccomp_sandbox=NO", "xferlog_enable=NO"})
            server = Process.Start(New ProcessStartInfo("vsftpd", dir & "/vsftpd.conf") With {.UseShellExecute = False})
            ' This polls for up to 10 seconds until a TCP connection to the port succeeds.
            Assert.True(DialogWatcher.PumpUntil(Function() Listening(Port), 10), "vsftpd did not start")
            'The test's own certificate is the one trusted.
            trusted = ServicePointManager.ServerCertificateValidationCallback
            ServicePointManager.ServerCertificateValidationCallback = Function(s, cert, chain, errors) cert IsNot Nothing AndAlso cert.GetCertHashString() = CertificateHash
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ServicePointManager.ServerCertificateValidationCallback = trusted
            ' The server is killed and waited on before its folder, which it serves from, is
            ' deleted.
            If Not server.HasExited Then server.Kill()
            server.WaitForExit()
            Directory.Delete(dir, True)
        End Sub
    End Class

    Private Shared Sub Run(file As String, args As String)
        ' Standard error is redirected so the tool's messages do not mix into the test output.
        Using p = Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardError = True})
            ' Standard error is read to the end before waiting, so a tool that writes a lot of
            ' errors cannot fill the pipe and block.
            p.StandardError.ReadToEnd()
            p.WaitForExit()
            ' On failure the assert message gives the full command line.
            Assert.True(p.ExitCode = 0, file & " " & args)
        End Using
    End Sub

    Private Shared Function FreePort() As Integer
        ' Port 0 asks the system for an unused loopback port. It is read and then released for
        ' vsftpd to bind.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    Private Shared Function Listening(port As Integer) As Boolean
        Try
            ' A successful connection means something accepts on the port.
            Using client As New TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch
            ' Any connection failure, such as a refusal while vsftpd is still starting, counts as
            ' not listening yet.
            Return False
        End Try
    End Function

    Private Shared Sub ServedBy(port As Integer)
        ' This inserts the message row that the menu reads for updates: the local server's
        ' address, the given port and anonymous credentials.
        Db.Exec("INSERT INTO Global_Messages (Message, SoftwareVersionDD3, ftpUrl, ftpPort, ftpUser, ftpPW) VALUES ('Update ready', '0.0.0.1', '127.0.0.1', @p0, 'anonymous', 'guest')", port)
    End Sub

    <Fact>
    Public Sub DownloadUpdatesFetchesTheUpdateOverFtpsStartsItAndCloses()
        Dim c = Db.NewCustomer()
        Db.BehindLicence(c)
        Data_Demon.My.MyProject.Forms.frmLogin.UpdateSoftwareButtonEnabled = True
        Using ftps As New FtpsServer()
            'The update: a small program that leaves started.txt beside itself when it runs.
            File.WriteAllText(ftps.Root & "/update.cs", "class U { static void Main() { System.IO.File.WriteAllText(System.AppDomain.CurrentDomain.BaseDirectory + ""started.txt"", ""started""); } }")
            ' The update is compiled into apps/DD3update.exe. The byte comparison below shows that
            ' this is the file the menu downloads.
            Run("mcs", "-out:" & ftps.Root & "/apps/DD3update.exe " & ftps.Root & "/update.cs")
            ServedBy(ftps.Port)
            Dim downloads = Path.Combine(Path.GetTempPath(), "dd-downloads-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(downloads)
            ' Every dialog the watcher sees during the download is answered Yes.
            Using watcher As New DialogWatcher() With {.Answer = DialogResult.Yes}
                Dim menu = ShowMenu()
                ' The download goes into a temporary folder, so started.txt appears there when the
                ' downloaded program runs.
                menu.DDupdatePath = Path.Combine(downloads, "DD3update.exe")
                ClickOn(menu.PicDownloadUpdates)
                ' started.txt shows that the downloaded program was started. On failure the
                ' message gives the server used and the dialogs seen.
                Assert.True(DialogWatcher.PumpUntil(Function() File.Exists(Path.Combine(downloads, "started.txt"))), menu.ftpUrl & ":" & menu.ftpPort & " " & String.Join(" / ", watcher.Seen))
                ' The saved file must match the served file byte for byte.
                Assert.Equal(File.ReadAllBytes(ftps.Root & "/apps/DD3update.exe"), File.ReadAllBytes(menu.DDupdatePath))
                ' After starting the update, the menu is expected to close.
                Assert.True(DialogWatcher.PumpUntil(Function() Not menu.Visible))
                Assert.Contains(watcher.Seen, Function(s) s.Contains("Download Updates."))
            End Using
            Directory.Delete(downloads, True)
        End Using
    End Sub

    <Fact>
    Public Sub AFailedDownloadShowsItsMessageAndKeepsTheMenu()
        Dim c = Db.NewCustomer()
        Db.BehindLicence(c)
        Data_Demon.My.MyProject.Forms.frmLogin.UpdateSoftwareButtonEnabled = True
        Using ftps As New FtpsServer()
            ' Nothing is put in apps, so the download has no file to fetch and fails.
            ServedBy(ftps.Port)
            Using watcher As New DialogWatcher() With {.Answer = DialogResult.Yes}
                Dim menu = ShowMenu()
                ' A path that does not exist, so no earlier download can be found there.
                menu.DDupdatePath = Path.Combine(Path.GetTempPath(), "dd-missing-" & Guid.NewGuid().ToString("N") & ".exe")
                ClickOn(menu.PicDownloadUpdates)
                Assert.True(DialogWatcher.PumpUntil(Function() watcher.Seen.Any(Function(s) s.StartsWith("Update Error"))))
                Assert.Contains(watcher.Seen, Function(s) s.StartsWith("Update Error: Check your Internet connection"))
                ' After the failure the progress bar is hidden again and the menu stays open.
                Assert.False(menu.ProgressBar1.Visible)
                Assert.True(menu.Visible)
                menu.Close()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub TechSupportOpensFromItsTileWithItsWebsiteLinkAndSaysWhatIsMissing()
        Dim c = Db.NewCustomer()
        Db.BehindLicence(c)
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Dim site As Form = Nothing
            WhenShown("frmTechSupport", Function(f) True,
                Sub(f)
                    Dim support = CType(f, Data_Demon.frmTechSupport)
                    ' OnLinkClicked is protected, so reflection raises LinkClicked with the
                    ' label's first link, as a user's click would.
                    GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(support.lblWebAddress, {New LinkLabelLinkClickedEventArgs(support.lblWebAddress.Links(0))})
                    ' The website form is looked for by name right after the click, so the click
                    ' is expected to have opened it by then.
                    site = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.Name = "frmDataDemonWebsite")
                    site?.Close()
                    ' Both buttons are expected to fail in the test folder, and each failure shows
                    ' a message that the watcher records.
                    support.RequestRemoteAssistanceButton.PerformClick()
                    support.ViewLicenseAgreementButton.PerformClick()
                    support.Close()
                End Sub)
            ClickOn(menu.picTechSupport)
            Assert.NotNull(site)
            Assert.Contains(watcher.Seen, Function(s) s = "ERROR: TeamViewerQS_en.exe not found")
            Assert.Contains(watcher.Seen, Function(s) s.StartsWith("Error Opening License Agreement"))
            menu.Close()
        End Using
    End Sub

    'The tile shows with the right; without the mail library the form says so and closes.
    <Fact>
    Public Sub ExpressTextTileShowsForUsersWithTheRightAndOpensExpressText()
        Dim c = Db.NewCustomer()
        Db.BehindLicence(c)
        Using watcher As New DialogWatcher()
            ' The login's flag is set before the menu is shown, and with it off the tile is
            ' expected to stay hidden.
            Data_Demon.My.MyProject.Forms.frmLogin.ExpressTextButtonEnabled = False
            Dim menu = ShowMenu()
            Assert.False(menu.PicExpressText.Visible)
            menu.Close()

            'Closing the menu closes the login too: log in again, now with the right.
            Db.BehindLicence(c)
            Data_Demon.My.MyProject.Forms.frmLogin.ExpressTextButtonEnabled = True
            menu = ShowMenu()
            Assert.True(menu.PicExpressText.Visible)
            ' This points at a file that does not exist, so loading the mail library fails.
            Data_Demon.My.MyProject.Forms.frmExpressText.MailBeePath = Path.Combine(Path.GetTempPath(), "no-such-dir", "MailBee.NET.dll")
            ClickOn(menu.PicExpressText)
            Assert.Contains(watcher.Seen, Function(s) s.StartsWith("Load Error: File MailBee.NET.dll is missing"))
            ' The tile's label is expected to stay 'Express Text' after the failed open.
            Assert.Equal("Express Text", menu.lblExpressText.Text)
            menu.Close()
            ' The flag is reset so that later tests start without the right.
            Data_Demon.My.MyProject.Forms.frmLogin.ExpressTextButtonEnabled = False
        End Using
    End Sub

    'Express Text reads its mail settings and members from the Access file Data\DataDemon.mdb (the test writes it for
    'the program's OLE DB stand-in) and sends one message: a member by text message through the carrier's SMS
    'gateway, a member by e-mail, and one who wants e-mail only and has no carrier at the whole of a long address. The
    'message names no recipient to the others.
    <Fact>
    Public Sub ExpressTextSendsTheMessageToEachMembersPhoneGatewayOrMailAddress()
        Dim c = Db.NewCustomer()
        Db.BehindLicence(c)
        StationUi.InstallMailBee()
        ' ADAMS wants texts through the carrier, BAKER wants e-mail although a carrier is set, and
        ' CARTER wants e-mail and has no carrier.
        WriteExpressTextData(MailServers.SmtpPort,
            "('7', 'ADAMS', 'Amy', '', '', 'Chief', '(555) 123-4567', '', 'Text Message', 'Verizon'), " &
            "('8', 'BAKER', 'Bob', '', '', 'EMS', '', 'bob.baker@example.org', 'Email', 'Verizon'), " &
            "('9', 'CARTER', 'Cal', '', '', 'EMS', '', 'cal.carter@northriver-volunteer-fire.example', 'Email', '')")
        Data_Demon.My.MyProject.Forms.frmLogin.ExpressTextButtonEnabled = True
        Using servers As New MailServers(), watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            Dim listed As String() = Nothing
            WhenShown("frmExpressText", Function(f) CType(f, Data_Demon.frmExpressText).RecipiantListBox.Items.Count > 0,
                Sub(f)
                    Dim express = CType(f, Data_Demon.frmExpressText)
                    listed = express.RecipiantListBox.CheckedItems.Cast(Of Object).Select(Function(o) o.ToString().Split("#"c)(1)).ToArray()
                    express.HeaderTextBox.Text = "Drill"
                    express.BodyTextBox.Text = "Tonight at 7"
                    ClickOn(express.SendTextButton)
                    ' The form is closed only after the sent message is shown and at least two
                    ' deliveries have arrived.
                    DialogWatcher.PumpUntil(Function() watcher.Seen.Contains("Express Text: Text message sent") AndAlso servers.Delivered() >= 2)
                    express.Close()
                End Sub)
            ClickOn(menu.PicExpressText)
            ' All three members are expected checked, each with the address that matches their
            ' Notification.
            Assert.Equal({"5551234567@vtext.example", "bob.baker@example.org", "cal.carter@northriver-volunteer-fire.example"}, listed)
            Assert.Contains("Express Text: Text message sent", watcher.Seen)
            ' Exactly one delivered file has the subject Drill, so all three recipients came in
            ' that one message.
            Dim mail = Directory.GetFiles(Path.Combine(servers.Dir, "home", "Maildir", "new")).Select(Function(n) File.ReadAllText(n)).Single(Function(t) t.Contains("Subject: Drill"))
            Assert.Matches("X-RcptTo: .*5551234567@vtext.example", mail)
            Assert.Matches("X-RcptTo: .*bob.baker@example.org", mail)
            Assert.Matches("X-RcptTo: .*cal.carter@northriver-volunteer-fire.example", mail)
            ' (?mi) makes ^ match at the start of each line and ignores case, so no Cc or Bcc
            ' header line may appear anywhere.
            Assert.DoesNotMatch("(?mi)^b?cc:", mail)
            Assert.Contains("Tonight at 7", mail)
            menu.Close()
            Data_Demon.My.MyProject.Forms.frmLogin.ExpressTextButtonEnabled = False
        End Using
    End Sub

    'When the mail server can't be reached, Express Text says the message was not sent.
    <Fact>
    Public Sub ExpressTextSaysSoWhenTheMessageIsNotSent()
        Dim c = Db.NewCustomer()
        Db.BehindLicence(c)
        StationUi.InstallMailBee()
        ' No mail server is started in this test, so the connection to this port is expected to
        ' fail.
        WriteExpressTextData(9599, "('7', 'ADAMS', 'Amy', '', '', 'Chief', '(555) 123-4567', '', 'Text Message', 'Verizon')")
        Data_Demon.My.MyProject.Forms.frmLogin.ExpressTextButtonEnabled = True
        Using watcher As New DialogWatcher()
            Dim menu = ShowMenu()
            WhenShown("frmExpressText", Function(f) CType(f, Data_Demon.frmExpressText).RecipiantListBox.Items.Count > 0,
                Sub(f)
                    Dim express = CType(f, Data_Demon.frmExpressText)
                    express.HeaderTextBox.Text = "Drill"
                    express.BodyTextBox.Text = "Tonight at 7"
                    ClickOn(express.SendTextButton)
                    ' This waits for either outcome, since both messages begin 'Express Text: Text
                    ' message'.
                    DialogWatcher.PumpUntil(Function() watcher.Seen.Any(Function(s) s.StartsWith("Express Text: Text message")))
                    express.Close()
                End Sub)
            ClickOn(menu.PicExpressText)
            Assert.Contains("Express Text: Text message was not sent", watcher.Seen)
            ' The failure message must be the only outcome shown, not alongside the sent message.
            Assert.DoesNotContain("Express Text: Text message sent", watcher.Seen)
            menu.Close()
            Data_Demon.My.MyProject.Forms.frmLogin.ExpressTextButtonEnabled = False
        End Using
    End Sub

    'Writes the Access file Express Text reads: the station's mail settings (SMTP on smtpPort), one carrier, and the
    'members given as VALUES rows.
    Private Shared Sub WriteExpressTextData(smtpPort As Integer, members As String)
        ' The file is written under the program's startup folder as Data\DataDemon.mdb. members is
        ' appended to a single INSERT, so each of its rows needs the ten columns in table order.
        AccessFile.Write(Path.Combine(Application.StartupPath, "Data", "DataDemon.mdb"),
            "CREATE TABLE tblFireStation (smtpServerName TEXT, MyEmailAddress TEXT, MyEmailPassword TEXT, smtpPortNumber INTEGER)",
            "INSERT INTO tblFireStation VALUES ('127.0.0.1', 'chief@station.example', 'pw', " & smtpPort & ")",
            "CREATE TABLE tblCarrierList (Carrier TEXT, SMS TEXT)",
            "INSERT INTO tblCarrierList VALUES ('Verizon', '@vtext.example')",
            "CREATE TABLE tblEmployeeInformation ([ID Number] TEXT, [Last Name] TEXT, [First Name] TEXT, MI TEXT, Suffix TEXT, [Paging Group] TEXT, " &
            "[Cell Phone] TEXT, [Email Address] TEXT, Notification TEXT, Carrier TEXT)",
            "INSERT INTO tblEmployeeInformation VALUES " & members)
    End Sub
End Class
