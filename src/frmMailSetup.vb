' Edits one customer's mail settings in the FireStation table, saves them back to the database,
' and tests the outgoing (SMTP) and incoming (POP or IMAP) servers with the MailBee library. The
' data path is Load filling the dataset, the bound text boxes and port fields, then Save pushing
' edits through the binding source and TableAdapterManager. Each test button starts a background
' thread whose only job is to Invoke the test on the form's thread. Progress lines go into
' ConnectionListBox, and failures offer to open a per-protocol log file under the Data folder.
' Closing discards pending edits and shows frmStation again.
Imports System.IO
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Rebar
Imports MailBee
Imports MailBee.Outlook
Imports MailBee.Mime
Imports MailBee.Smime
Imports MailBee.SmtpMail
Imports MailBee.ImapMail
Imports MailBee.Pop3Mail
Imports iTextSharp.text.pdf


Public Class frmMailSetup
    ''' <summary>
    ''' These values are copied from frmLogin when the form is constructed, so the login form must
    ''' have set them before this form is created.
    ''' </summary>
    Friend MySqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Load checks this path; when the file is absent, the form closes before any MailBee object is
    ''' created.
    ''' </summary>
    Friend MailBeePath As String = ApplicationPath + "\MailBee.NET.dll"
    ''' <summary>
    ''' Holds the most recently started SMTP test thread; each click replaces the reference, and
    ''' Thread2 does the same for the incoming test.
    ''' </summary>
    Friend Thread1 As Thread
    Friend Thread2 As Thread

    Private Sub frmMailSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Turns off the WinForms check that throws when a control is touched from a thread
            ' other than the one that created it.
            Control.CheckForIllegalCrossThreadCalls = False
            If File.Exists(MailBeePath) Then
                ' The key is set here, before either test constructs a Smtp, Pop3 or Imap object.
                MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
                ' The adapter query is filtered by GlobalCustomerID, so the bound controls show
                ' only this customer's station rows.
                Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, GlobalCustomerID)
                txtPassword.PasswordChar = "*"
                txtMyIncommingPassword.PasswordChar = "*"
            Else
                MessageBox.Show("File MailBee.NET.dll is missing.  Contact DraviZa", "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Normalises the passwords and port fields, then commits and writes every pending dataset
    ''' change; any failure cancels the current edit and reports the message.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' Replace removes every space, not only those at the ends, and Trim then strips other
            ' leading or trailing whitespace; for example "ab c " becomes "abc".
            txtPassword.Text = txtPassword.Text.Replace(" ", "").Trim()
            txtMyIncommingPassword.Text = txtMyIncommingPassword.Text.Replace(" ", "").Trim()
            ' Text typed into a NumericUpDown is not committed to Value until validation, so it is
            ' assigned here; text that is not a number, or is outside the control's range, throws
            ' and is handled by the Catch below.
            SmtpPortNumber.Value = SmtpPortNumber.Text
            popPortNumber.Value = popPortNumber.Text

            ' The order matters: Validate commits the focused control's binding, EndEdit moves the
            ' edit into the DataRow, and only then does UpdateAll have a changed row to write.
            Validate()
            Me.FireStationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The beep is the only success signal the user gets.
            Beep()
        Catch ex As Exception
            Try
                ' Any failure inside this recovery block is dropped silently, and if CancelEdit
                ' throws, the message box is skipped.
                Me.FireStationBindingSource.CancelEdit()
                Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub



    ''' <summary>
    ''' Cancelling here means closing without pressing Save throws away unsaved changes to the
    ''' current row.
    ''' </summary>
    Private Sub frmMailSetup_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            FireStationBindingSource.CancelEdit()
            frmStation.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The test is started from its own thread and passed to the form's thread, which owns the
    ''' controls. Me.Refresh repaints the form during the network calls.
    ''' </summary>
    Private Sub TestSmtpConnectionButton_Click(sender As Object, e As EventArgs) Handles TestSmtpConnectionButton.Click
        Try
            ' The thread blocks inside Invoke until the test finishes on the form's thread, so the
            ' network work itself does not run on this thread.
            Thread1 = New Thread(Sub() RunOnFormThread(AddressOf TestSmtpConnection))
            Thread1.IsBackground = True
            Thread1.Start()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Invoke runs the delegate synchronously on the thread that owns the form; errors from the
    ''' marshalling call, for example after the form handle is gone, are swallowed.
    ''' </summary>
    Private Sub RunOnFormThread(test As MethodInvoker)
        Try
            Me.Invoke(test)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sends one high-priority plain-text message through the entered server, port and credentials
    ''' and reports the outcome; MailBee errors also offer the SMTP log, while other errors show
    ''' only a message box.
    ''' </summary>
    Private Sub TestSmtpConnection()
        Try
            ConnectionListBox.Items.Clear()
            ' With no network the test ends here; the cursor was not changed yet, so nothing needs
            ' restoring.
            If My.Computer.Network.IsAvailable = False Then
                ConnectionListBox.Items.Add("NETWORK CONNECTION FAILURE")
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else
                Me.Cursor = Cursors.WaitCursor
                Dim oSmtp As Smtp = New Smtp
                Dim smtpServerName = txtSmtpServerName.Text
                Dim smtpEmailAddress = txtMyEmailAddress.Text
                Dim smtpEmailPassword = txtPassword.Text
                ' Convert.ToInt32 rounds the Decimal value to the nearest whole number.
                Dim smtpPort = Convert.ToInt32(SmtpPortNumber.Value)

                Dim smtpSubject = "DATA DEMON SMTP Connection Test"
                Dim smtpTo = "mailtest@mail.example"
                Dim smtpBody = "This test was sent by DraviZa"

                'OPEN SMPT LOG FILE
                Dim logfile As String
                logfile = Application.StartupPath + "\Data\SMTP_log.txt"
                oSmtp.Log.Enabled = True
                oSmtp.Log.Filename = logfile
                oSmtp.Log.Format = LogFormatOptions.Extended
                ' With this set, an error while writing the log turns logging off instead of
                ' failing the test.
                oSmtp.Log.DisableOnException = True
                ' Clearing the log leaves it holding only this attempt, which is what OpenSmtpLog
                ' later shows.
                oSmtp.Log.Clear()

                'CONNECT & AUTHENTICATE TO SERVER
                Dim sserver As SmtpServer = New SmtpServer(smtpServerName, smtpEmailAddress, smtpEmailPassword)
                sserver.Port = smtpPort
                oSmtp.SmtpServers.Add(sserver)
                ConnectionListBox.Items.Add("Checking SMTP connection........")
                Me.Refresh()
                ' A rejected login does not end the test by itself; sending continues and fails
                ' only if the server then refuses the message.
                oSmtp.SmtpServers(0).IgnoreLoginFailure = True
                ' Turns off the chunking extension so the message is not sent in chunks, even if
                ' the server offers that.
                oSmtp.SmtpServers(0).SmtpOptions = MailBee.SmtpMail.ExtendedSmtpOptions.NoChunking
                ConnectionListBox.Items.Add("Sending test email........")
                Me.Refresh()

                'SEND EMAIL MESSAGE
                oSmtp.Message.From.AsString = smtpEmailAddress
                oSmtp.Message.To.AsString = smtpTo
                oSmtp.Message.Subject = smtpSubject
                oSmtp.BodyPlainText = smtpBody
                oSmtp.Message.Priority = MailPriority.High
                ' No Connect call comes first, so Send opens the connection itself; any protocol
                ' or authentication refusal surfaces as a MailBeeException in the first Catch.
                oSmtp.Send()

                'DISPLAY LOG MESSAGES
                ConnectionListBox.Items.Add("")
                ConnectionListBox.Items.Add("SMTP CONNECTION TEST SUCCESSFUL!")
                Me.Refresh()
                ConnectionListBox.Items.Add("")
                ConnectionListBox.Items.Add("")
                ConnectionListBox.Items.Add("")
                Me.Cursor = Cursors.Default
            End If
        Catch ex As MailBeeException
            Me.Cursor = Cursors.Default
            ConnectionListBox.Items.Add("")
            ConnectionListBox.Items.Add("SMTP CONNECTION TEST FAILED!")
            ConnectionListBox.Items.Add(ex.Message)
            Me.Refresh()
            ConnectionListBox.Items.Add("")
            ConnectionListBox.Items.Add("")
            ConnectionListBox.Items.Add("")
            MessageBox.Show(ex.Message, "SMTP ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OpenSmtpLog()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try
    End Sub

    Private Sub TestPopConnectionButton_Click(sender As Object, e As EventArgs) Handles TestPopConnectionButton.Click
        Try
            Thread2 = New Thread(Sub() RunOnFormThread(AddressOf TestPopConnection))
            Thread2.IsBackground = True
            Thread2.Start()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Logs in to the incoming server with the entered credentials and reports the inbox message
    ''' count; POP or IMAP is chosen from the server name, and both share one log file and one port
    ''' field.
    ''' </summary>
    Private Sub TestPopConnection()
        Try
            ConnectionListBox.Items.Clear()
            If My.Computer.Network.IsAvailable = False Then
                ConnectionListBox.Items.Add("NETWORK CONNECTION FAILURE")
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else
                Dim popUserName As String = txtMyIncommingEmailAddress.Text
                Dim popPassword As String = txtMyIncommingPassword.Text
                Dim oPop3 As New Pop3()
                Dim oImap As New Imap()
                Dim popServerName As String = txtPopServerName.Text
                Dim popEmailAddress As String = txtMyIncommingEmailAddress.Text
                Dim popEmailPasword As String = txtMyIncommingPassword.Text
                Dim popPort As Integer = Convert.ToInt32(popPortNumber.Value)
                Dim messageCount As Integer = 0
                Dim logfile As String
                ' Both protocols write to this file, so OpenPopLog shows the IMAP log too.
                logfile = Application.StartupPath + "\Data\POP_log.txt"

                'SET INCOMMING SERVER TYPE 
                Dim mailType As String = "POP"
                ' The match ignores case: "imap.mail.example" selects IMAP, while
                ' "pop.mail.example" stays POP.
                If popServerName.ToUpper.Contains("IMAP") Then mailType = "IMAP"
                If mailType = "POP" Then
                    ' With an empty password the branch is skipped entirely: the list stays
                    ' cleared and no message appears.
                    If Not popPassword = "" Then
                        Me.Cursor = Cursors.WaitCursor
                        'OPEN POP LOG FILE
                        oPop3.Log.Enabled = True
                        oPop3.Log.Filename = logfile
                        oPop3.Log.DisableOnException = True
                        oPop3.Log.Clear()

                        'CONNECT & AUTHENTICATE TO SERVER
                        oPop3.Connect(popServerName, popPort, False)
                        ' Once connected, the inner Try makes sure any later failure disconnects
                        ' first, then rethrows so the outer Catch reports it.
                        Try
                        ConnectionListBox.Items.Add("Connection established")
                        Me.Refresh()
                        oPop3.Login(popEmailAddress, popEmailPasword, AuthenticationMethods.Auto)
                        ConnectionListBox.Items.Add("Authentication complete")

                        'CONFIRM MESSAGE COUNT
                        messageCount = oPop3.InboxMessageCount
                        ConnectionListBox.Items.Add("Reading inbox..........")
                        Me.Refresh()
                        ConnectionListBox.Items.Add("Number of messages = " & messageCount)
                        Me.Refresh()
                        ConnectionListBox.Items.Add("")
                        ConnectionListBox.Items.Add("POP CONNECTION TEST SUCCESSFUL!")
                        Me.Refresh()
                        ConnectionListBox.Items.Add("")
                        ConnectionListBox.Items.Add("")
                        ConnectionListBox.Items.Add("")
                        Me.Cursor = Cursors.Default

                        'CLOSE CONNECTION
                        oPop3.Disconnect()
                        Me.Cursor = Cursors.Default
                        Catch
                            Try
                                oPop3.Disconnect()
                            Catch
                            End Try
                            ' The bare Throw keeps the original exception, so its message is what
                            ' the outer Catch lists and shows.
                            Throw
                        End Try
                    End If

                Else
                    ' The IMAP branch follows the same empty-password rule as POP.
                    If Not popPassword = "" Then
                        Me.Cursor = Cursors.WaitCursor

                        'OPEN IMAP LOG FILE
                        oImap.Log.Enabled = True
                        oImap.Log.Filename = logfile
                        oImap.Log.DisableOnException = True
                        oImap.Log.Clear()

                        'CONNECT & AUTHENTICATE TO SERVER
                        oImap.Connect(popServerName, popPort)
                        Try
                        ConnectionListBox.Items.Add("Connection established")
                        Me.Refresh()
                        oImap.Login(popEmailAddress, popEmailPasword, AuthenticationMethods.Auto)
                        ConnectionListBox.Items.Add("Authentication complete")

                        'CONFIRM MESSAGE COUNT
                        oImap.SelectFolder("Inbox")
                        messageCount = oImap.MessageCount
                        ConnectionListBox.Items.Add("Reading inbox..........")
                        Me.Refresh()
                        ConnectionListBox.Items.Add("Number of messages = " & messageCount)
                        Me.Refresh()
                        ConnectionListBox.Items.Add("")
                        ConnectionListBox.Items.Add("IMAP CONNECTION TEST SUCCESSFUL!")
                        Me.Refresh()
                        ConnectionListBox.Items.Add("")
                        ConnectionListBox.Items.Add("")
                        ConnectionListBox.Items.Add("")
                        Me.Cursor = Cursors.Default

                        'CLOSE CONNECTION
                        oImap.Close()
                        oImap.Disconnect()
                        Me.Cursor = Cursors.Default
                        Catch
                            Try
                                oImap.Disconnect()
                            Catch
                            End Try
                            Throw
                        End Try
                    End If
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ConnectionListBox.Items.Add("")
            ConnectionListBox.Items.Add("CONNECTION TEST FAILED!")
            ConnectionListBox.Items.Add(ex.Message)
            Me.Refresh()
            ConnectionListBox.Items.Add("")
            ConnectionListBox.Items.Add("")
            ConnectionListBox.Items.Add("")
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            OpenPopLog()
        End Try
    End Sub
    ''' <summary>
    ''' Asks whether to show the SMTP log and opens it with the shell's default program for .txt
    ''' files; a missing file or any error leads to nothing happening.
    ''' </summary>
    Private Sub OpenSmtpLog()
        Try
            Dim logFile As String = Application.StartupPath + "\Data\SMTP_log.txt"
            Dim result As DialogResult = MessageBox.Show("Would you like view the SMTP error log ?", "ERROR", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                If File.Exists(logFile) Then
                    System.Diagnostics.Process.Start(logFile)
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as OpenSmtpLog, but for the log shared by the POP and IMAP tests.
    ''' </summary>
    Private Sub OpenPopLog()
        Try
            Dim logFile As String = Application.StartupPath + "\Data\POP_log.txt"
            Dim result As DialogResult = MessageBox.Show("Would you like view the POP error log ?", "ERROR", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                If File.Exists(logFile) Then
                    System.Diagnostics.Process.Start(logFile)
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The border appears while the pointer is over the save picture and is removed on MouseLeave.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            PicSave.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unmasks the outgoing password while the button is held down, since ChrW(0) means no masking
    ''' character; if the server name or address contains certain substrings, masking stays on.
    ''' </summary>
    Private Sub PicShowSmtpPassword_MouseDown(sender As Object, e As EventArgs) Handles PicShowSmtpPassword.MouseDown
        If txtSmtpServerName.Text.Contains("aws") Or txtMyEmailAddress.Text.Contains("draviza.net") Then
            txtPassword.PasswordChar = "*"
        Else
            txtPassword.PasswordChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Releasing the button always masks the password again, whatever MouseDown did.
    ''' </summary>
    Private Sub PicShowSmtpPassword_MouseUp(sender As Object, e As EventArgs) Handles PicShowSmtpPassword.MouseUp
        txtPassword.PasswordChar = "*"
    End Sub

    ''' <summary>
    ''' Same rule as the SMTP reveal, but checked against the incoming server name and address.
    ''' </summary>
    Private Sub PicShowPopPassword_MouseDown(sender As Object, e As EventArgs) Handles PicShowPopPassword.MouseDown
        If txtPopServerName.Text.Contains("aws") Or txtMyIncommingEmailAddress.Text.Contains("draviza.net") Then
            txtMyIncommingPassword.PasswordChar = "*"
        Else
            txtMyIncommingPassword.PasswordChar = ChrW(0)
        End If
    End Sub
    Private Sub PicShowPopPassword_MouseUp(sender As Object, e As EventArgs) Handles PicShowPopPassword.MouseUp
        txtMyIncommingPassword.PasswordChar = "*"
    End Sub

    ''' <summary>
    ''' Runs after FormClosing has already discarded edits and shown frmStation, and releases this
    ''' form's resources.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

End Class
