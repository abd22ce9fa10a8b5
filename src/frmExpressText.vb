' Sends one short message to a chosen set of members through a single SMTP send, reaching each
' member by SMS gateway address, e-mail or both. On load, the mail settings and member rows are
' read through OleDb into the form's fields and into MemberListBox, whose entries carry the paging
' group after "$" and the address after "#". SelectGroup filters those entries by the chosen group
' into the checked RecipiantListBox, and SendMessage later reads each checked entry's address back
' by the same "#" marker. Sending starts on a background thread that at once marshals back onto
' the UI thread, reloads settings, checks lengths and puts every accepted address on Bcc.
Imports System.Data.OleDb
Imports MailBee
Imports MailBee.Mime
Imports MailBee.SmtpMail
Imports System.IO

Public Class frmExpressText
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' The MailBee license is set only when this DLL sits beside the executable; otherwise the form
    ''' shows an error and closes.
    ''' </summary>
    Friend MailBeePath As String = ApplicationPath & "\MailBee.NET.dll"
    Friend smtpServerName As String = ""
    Friend MyEmailAddress As String = ""
    Friend MyEmailPassword As String = ""
    ''' <summary>
    ''' Kept at 25 only when the settings table returns no rows; otherwise each read replaces it.
    ''' </summary>
    Friend smtpPortNumber As Integer = 25
    ''' <summary>
    ''' Holds the most recent send thread; each click of the send button replaces it.
    ''' </summary>
    Friend Thread3 As System.Threading.Thread

    Private Sub ExpressText_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try
            ' Turns off the WinForms check that throws when a control is touched from a thread
            ' other than the one that created it.
            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

            ' Load order matters: settings first, then the member list, which SelectGroup needs to
            ' build the recipients. Any exception in this block is swallowed silently.
            If File.Exists(MailBeePath) = True Then
                MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
                RecipiantListBox.Items.Clear()
                LoadMailSettings()
                GetMembersList()
                SelectGroup()

                frmMainMenu.Cursor = Cursors.Default
            Else
                MessageBox.Show("File MailBee.NET.dll is missing.  Contact DraviZa", "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End If

        Catch
        End Try
    End Sub
    Private Sub GroupComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles GroupComboBox.SelectedIndexChanged

        Call SelectGroup()

    End Sub
    ''' <summary>
    ''' Rebuilds the recipient list from MemberListBox for the group in the combo box, then checks
    ''' every row. With an entry such as "7    Doe, Jo  A    $Red  #x", "$" is at 20, so iPos1 = 21;
    ''' "#" is at 26, so iPos2 = 26 - 21 - 1 = 4 and the group is "Red". The name is the first 19
    ''' characters, trimmed to "7    Doe, Jo  A".
    ''' </summary>
    Private Sub SelectGroup()

        Dim sText As String = ""
        Dim sName As String = ""
        Dim sGroup As String = ""
        Dim iPos1 As Integer = 0
        Dim iPos2 As Integer = 0
        Dim iPos3 As Integer = 0

        Try
            RecipiantListBox.Items.Clear()

            For X As Integer = 0 To MemberListBox.Items.Count - 1
                sText = MemberListBox.Items(X)
                iPos1 = InStr(sText, "$") + 1
                iPos2 = InStr(sText, "#") - iPos1 - 1
                sGroup = Trim$(Mid(sText, iPos1, iPos2)).Trim
                iPos3 = InStr(sText, "#")
                sName = Trim$(Mid(sText, 1, iPos1 - 2)).Trim
                ' The tab count pads the address into a column: one tab at 30 or more characters,
                ' two at 25 to 29, three at 19 to 24, four below 19. The 15-character name above
                ' gets four.
                Dim zName As Integer = sName.Length
                ' The display keeps "#" and everything after it, and SendMessage finds
                ' the address again by that "#".
                sName = Trim$(Mid(sText, 1, iPos1 - 2)).Trim & vbTab & Trim$(Mid(sText, iPos3)).Trim
                If zName < 30 Then
                    sName = Trim$(Mid(sText, 1, iPos1 - 2)).Trim & vbTab & vbTab & Trim$(Mid(sText, iPos3)).Trim
                End If
                If zName < 25 Then
                    sName = Trim$(Mid(sText, 1, iPos1 - 2)).Trim & vbTab & vbTab & vbTab & Trim$(Mid(sText, iPos3)).Trim
                End If
                If zName < 19 Then
                    sName = Trim$(Mid(sText, 1, iPos1 - 2)).Trim & vbTab & vbTab & vbTab & vbTab & Trim$(Mid(sText, iPos3)).Trim
                End If

                ' "All Members" admits every entry whatever its group.
                If GroupComboBox.Text = sGroup Or GroupComboBox.Text = "All Members" Then

                    RecipiantListBox.Items.Add(sName)
                End If
            Next

            For X As Integer = 0 To RecipiantListBox.Items.Count - 1
                RecipiantListBox.SetItemChecked(X, True)
            Next

            Me.Refresh()
        Catch ex As MailBeeException

        End Try
    End Sub
    Private Sub SendTextButton_Click(sender As System.Object, e As System.EventArgs) Handles SendTextButton.Click

        Try
            ' The send is started on a separate thread, which hands the work to the UI thread. As
            ' a background thread, it does not keep the process alive on exit.
            SendTextButton.Enabled = False
            Thread3 = New System.Threading.Thread(AddressOf SendMessage)
            Thread3.IsBackground = True
            Thread3.Start()
        Catch
        End Try

    End Sub
    Private Sub SendMessage()

        ' Invoke blocks the background thread until this same method has run on the UI thread.
        ' Because the whole send runs there, the labels update only through the explicit Refresh
        ' and DoEvents calls.
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf SendMessage))
            Exit Sub
        End If

        Try
            lblSentCount.Text = "Sent (0)"
            lblFailedCount.Text = "Failed (0)"
            lblSentCount.Refresh()
            lblFailedCount.Refresh()

            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Reloading here means a settings change made since the form opened is used for this
            ' send.
            Call LoadMailSettings()

            Dim iHead As Integer = Len(HeaderTextBox.Text)
            If iHead < 1 Then
                MessageBox.Show("Subject can not be left blank", "Express Text", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim iText As Integer = Len(BodyTextBox.Text)
            If iText < 1 Then
                MessageBox.Show("Message can not be left blank", "Express Text", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Subject and body share one limit, the same sum shown by the character-count label.
            ' For example, a 40-character subject with a 111-character body totals 151 and is
            ' rejected.
            If iText + iHead > 150 Then
                MessageBox.Show("Message must be less than 150 characters", "Express Text", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim oSmtp As New SmtpMail.Smtp()
            Dim serverSMTP As New SmtpServer(smtpServerName, MyEmailAddress, MyEmailPassword) With {.Port = smtpPortNumber}

            oSmtp.SmtpServers.Add(serverSMTP)

            ' If authentication fails, MailBee goes on with the session instead of raising an
            ' error.
            oSmtp.SmtpServers.Item(0).IgnoreLoginFailure = True
            If smtpServerName = "smtp.live.com" Or smtpServerName = "smtp.office365.com" Or smtpServerName = "smtp-mail.outlook.com" Then
                ' For these three server names, the SMTP CHUNKING (BDAT) extension is not used.
                oSmtp.SmtpServers.Item(0).SmtpOptions = ExtendedSmtpOptions.NoChunking
            End If
            oSmtp.Message.From.AsString = MyEmailAddress
            oSmtp.Message.To.AsString = MyEmailAddress
            oSmtp.Message.Subject = HeaderTextBox.Text
            oSmtp.BodyPlainText = BodyTextBox.Text
            oSmtp.Message.Priority = MailPriority.High

            ' The log goes to the Data folder under the startup path and is cleared before each
            ' send, so it records only this attempt.
            Dim smtpPath = Application.StartupPath & "\Data\SMTP_log.txt"
            oSmtp.Log.Enabled = True
            oSmtp.Log.Filename = smtpPath
            oSmtp.Log.Format = LogFormatOptions.Extended
            oSmtp.Log.DisableOnException = True
            oSmtp.Log.Clear()

            Me.Cursor = Cursors.WaitCursor
            Dim iSent As Integer = 0
            Dim iFailed As Integer = 0
            Dim iLen As Integer = 0
            Dim iPos As Integer = 0
            Dim zAcct As String = ""

            For X As Integer = 0 To RecipiantListBox.Items.Count - 1
                Try

                    If RecipiantListBox.GetItemCheckState(X) = CheckState.Checked Then
                        Dim Dest As String = RecipiantListBox.Items(X)
                        iLen = Len(Dest)

                        iPos = InStr(Dest, "#")
                        ' Takes everything after "#", which is the address SelectGroup kept in the
                        ' display text.
                        zAcct = Mid(Dest, iPos + 1, iLen - iPos)

                        ' Addresses of 16 characters or fewer count as Failed. A ten-digit cell
                        ' number with no SMS value, as the right join allows, is one such case.
                        ' "Sent" counts addresses queued on Bcc before Send is called.
                        If zAcct.Length > 16 Then
                            ' Every recipient goes on the one Bcc list and To is the station's own
                            ' address, so a single Send delivers to all of them.
                            oSmtp.Bcc.Add(zAcct)

                            iSent += 1
                            lblSentCount.Text = "Sent (" & iSent & ")"
                            lblSentCount.Refresh()
                        Else
                            iFailed += 1
                            lblFailedCount.Text = "Failed (" & iFailed & ")"
                            lblFailedCount.Refresh()
                        End If
                    End If
                Catch
                    iFailed += 1
                    lblFailedCount.Text = "Failed (" & iFailed & ")"
                    lblFailedCount.Refresh()
                    ' Five exceptions across the loop end the whole run before Send, so nothing is
                    ' delivered.
                    If iFailed >= 5 Then
                        Me.Cursor = Cursors.Default
                        MessageBox.Show("Send cancelled due to errors", "Express Text", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    Else
                        Application.DoEvents()
                    End If

                End Try
            Next

            Try
                ' One Send carries every queued Bcc address, so a failure here loses the whole
                ' message. Both branches of the handler then leave the method, and the Finally
                ' block turns the button back on.
                oSmtp.Send()
            Catch
                iFailed += 1
                lblFailedCount.Text = "Failed (" & iFailed & ")"
                lblFailedCount.Refresh()
                If iFailed >= 5 Then
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Send cancelled due to errors", "Express Text", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Else
                    Application.DoEvents()
                End If
                Me.Cursor = Cursors.Default
                MessageBox.Show("Text message was not sent", "Express Text", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            Me.Cursor = Cursors.Default
            MessageBox.Show("Text message sent", "Express Text", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As MailBeeException

            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "SMTP ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        Finally
            SendTextButton.Enabled = True
        End Try

    End Sub
    ''' <summary>
    ''' Copies the SMTP settings from tblFireStation into the form's fields. Each row overwrites the
    ''' last, so the final row read wins. If a field is missing, a database error appears in a
    ''' message box and the fields keep their earlier values.
    ''' </summary>
    Private Sub LoadMailSettings()

        Dim conString As New OleDbConnection()
        Dim mbReader As OleDbDataReader = Nothing
        Try
            conString.ConnectionString = frmMainMenu.pathString
            conString.Open()
            Dim selectQuery As String = "SELECT* FROM tblFireStation"
            Dim selCMD As OleDbCommand = New OleDbCommand(selectQuery, conString)
            mbReader = selCMD.ExecuteReader(CommandBehavior.CloseConnection)
            If mbReader.HasRows Then
                While mbReader.Read

                    smtpServerName = mbReader("smtpServerName").ToString
                    MyEmailAddress = mbReader("MyEmailAddress").ToString
                    MyEmailPassword = mbReader("MyEmailPassword").ToString
                    ' Converted implicitly from the reader value. A null port raises a conversion
                    ' error, which lands in the Catch below.
                    smtpPortNumber = mbReader("smtpPortNumber")

                End While
            End If
            mbReader.Close()
            conString.Close()
            selCMD.Dispose()
            conString.Dispose()
        Catch msg As Exception
            MessageBox.Show(msg.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If mbReader IsNot Nothing Then mbReader.Close()
            conString.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills MemberListBox with one entry per wanted channel, sorted by last name and then first
    ''' name. A member marked "Both" gets two entries: a text entry and an e-mail entry.
    ''' </summary>
    Private Sub GetMembersList()

        Dim conString As New OleDbConnection()
        Dim mbReader As OleDbDataReader = Nothing
        Try

            conString.ConnectionString = frmMainMenu.pathString
            conString.Open()
            ' The right join on Carrier keeps members with no matching carrier row, so those who
            ' only want e-mail stay in the list.
            Dim selectQuery As String = "SELECT* FROM tblCarrierList RIGHT JOIN tblEmployeeInformation ON tblCarrierList.Carrier = tblEmployeeInformation.Carrier " +
                "WHERE tblEmployeeInformation.Notification = 'Text Message' Or tblEmployeeInformation.Notification ='Email' Or tblEmployeeInformation.Notification ='Both' ORDER BY tblEmployeeInformation.[Last Name], tblEmployeeInformation.[First Name]"
            Dim selCMD As OleDbCommand = New OleDbCommand(selectQuery, conString)
            mbReader = selCMD.ExecuteReader(CommandBehavior.CloseConnection)

            If mbReader.HasRows Then
                While mbReader.Read

                    Dim sNotice As String = mbReader("Notification").ToString
                    Dim sCell As String = mbReader("Cell Phone").ToString
                    ' Removes parentheses, hyphens and spaces so the digits join straight onto the
                    ' SMS value to form the gateway address.
                    sCell = sCell.Replace("(", "").Replace(")", "").Replace("-", "").Replace(" ", "")

                    If sNotice = "Text Message" Or sNotice = "Both" Then
                        MemberListBox.Items.Add(mbReader("ID Number").ToString & "    " & mbReader("Last Name").ToString & ", " & mbReader("First Name").ToString & "  " & mbReader("MI").ToString _
                                                    & "  " & mbReader("Suffix").ToString & "  $" & mbReader("Paging Group").ToString & "  #" & sCell & mbReader("SMS").ToString)
                    End If

                    If sNotice = "Email" Or sNotice = "Both" Then
                        MemberListBox.Items.Add(mbReader("ID Number").ToString & "    " & mbReader("Last Name").ToString & ", " & mbReader("First Name").ToString & "  " & mbReader("MI").ToString _
                                                    & "  " & mbReader("Suffix").ToString & "  $" & mbReader("Paging Group").ToString & "  #" & mbReader("Email Address").ToString)
                    End If

                End While
            End If
            mbReader.Close()
            conString.Close()
            selCMD.Dispose()
            conString.Dispose()
        Catch msg As Exception
            MessageBox.Show(msg.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If mbReader IsNot Nothing Then mbReader.Close()
            conString.Dispose()
        End Try

        Try
            For X As Integer = 0 To RecipiantListBox.Items.Count - 1
                RecipiantListBox.SetItemChecked(X, True)
            Next
            Me.Refresh()

            ' Loads the settings again after the member query, so the fields match the database
            ' whether or not the first load succeeded.
            LoadMailSettings()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub SelectAllButton_Click(sender As System.Object, e As System.EventArgs) Handles SelectAllButton.Click
        For X As Integer = 0 To RecipiantListBox.Items.Count - 1
            RecipiantListBox.SetItemChecked(X, True)
        Next
    End Sub
    Private Sub SelectNoneButton_Click(sender As System.Object, e As System.EventArgs) Handles SelectNoneButton.Click
        For X As Integer = 0 To RecipiantListBox.Items.Count - 1
            RecipiantListBox.SetItemChecked(X, False)
        Next
    End Sub
    Private Sub HeaderTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles HeaderTextBox.TextChanged

        ' Same sum as the 150-character check in SendMessage, refreshed whenever either box
        ' changes.
        lblCharCount.Text = "Character Count (" & Len(BodyTextBox.Text) + Len(HeaderTextBox.Text) & ")"

    End Sub
    Private Sub BodyTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles BodyTextBox.TextChanged

        lblCharCount.Text = "Character Count (" & Len(BodyTextBox.Text) + Len(HeaderTextBox.Text) & ")"
    End Sub
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed

        ' Frees the form's resources once it has closed.
        Me.Dispose()

    End Sub

End Class
