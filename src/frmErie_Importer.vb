' Imports dispatch e-mails from a POP3 mailbox into the MySQL Incidents table for the logged-in
' customer. GetMailButton_Click downloads up to 25 messages, drops those failing the sender or
' subject filter, and writes each accepted plain-text body to MessageFilePath. ReadIncident loads
' that file line by line into RawIncidentListBox, and ParseIncident pulls fields from those lines
' into the form-level fields. It then calls GetMaxIncidentNumber, LookupZipCode,
' PopulateIncidentListBox, CheckForDuplicates and UpdateDatabase in that order. Data passes
' between these methods only through the shared fields and list boxes, and IncidentStoreFailed
' tells the mail loop whether to delete the message it just handled.
Option Strict Off
Option Explicit On

Imports MailBee
Imports MailBee.Pop3Mail
Imports MailBee.Mime
Imports MySql.Data.MySqlClient
Imports System.IO

Public Class frmErie_Importer

    ''' <summary>
    ''' Field initializers run when this form instance is constructed, so the connection string,
    ''' customer ID, user name and FDID are copied from frmLogin at that moment; later changes on
    ''' frmLogin are not seen here.
    ''' </summary>
    Friend ApplicationPath As String = Application.StartupPath
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Scratch file shared by the mail loop, which overwrites it for each accepted message, and by
    ''' ReadIncident, which reads it back; the admin parse button re-reads whatever body was saved
    ''' last.
    ''' </summary>
    Friend MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of every message is saved to this one path.
    ''' </summary>
    Friend AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    ''' <summary>
    ''' Set by GetMaxIncidentNumber and then read by CheckForDuplicates and UpdateDatabase, so it
    ''' must be computed before either runs.
    ''' </summary>
    Friend IncidentNumber As String = String.Empty
    Friend LocalIncidentNumber As String = String.Empty
    '
    Friend DispatchDate As Date
    ''' <summary>
    ''' Times are kept as "HH:mm" strings; only DispatchTime is ever filled by ParseIncident, so the
    ''' other three are stored empty.
    ''' </summary>
    Friend DispatchTime As String = String.Empty
    Friend EnrouteDate As Date
    Friend EnrouteTime As String = String.Empty
    Friend OnsceneDate As Date
    Friend OnsceneTime As String = String.Empty
    Friend CloseDate As Date
    Friend CloseTime As String = String.Empty
    ''' <summary>
    ''' Has no initializer and is Nothing until the first parse; ParseIncident resets it to an empty
    ''' string before LookupZipCode reads its Length.
    ''' </summary>
    Friend Municipality As String
    Friend State As String
    Friend ZipCode As String = String.Empty
    Friend LocationName As String = String.Empty
    Friend StreetPrefix As String = String.Empty
    Friend StreetNumber As String = String.Empty
    Friend StreetName As String = String.Empty
    Friend StreetSuffix As String = String.Empty
    Friend StreetType As String = String.Empty
    Friend Apt As String = String.Empty
    Friend Description As String = String.Empty
    Friend CrossStreet As String = String.Empty
    Friend CallerName As String = String.Empty
    Friend CallerPhone As String = String.Empty
    Friend Naritive As String = String.Empty
    ''' <summary>
    ''' "1" for a numbered street address and "2" when the location is an intersection written with
    ''' "&amp;".
    ''' </summary>
    Friend Direction As String = String.Empty
    ''' <summary>
    ''' Set from each message header in the mail loop and read by ParseIncident; in the admin parse
    ''' path it holds the last mail read this session, or Date.MinValue if none was read.
    ''' </summary>
    Friend MailReceivedDate As Date
    Friend FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Written by CheckForDuplicates and read by UpdateDatabase to skip the insert.
    ''' </summary>
    Friend DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Cleared by ReadIncident, set by a failed duplicate check or insert, and read by the mail
    ''' loop to leave the message on the server.
    ''' </summary>
    Friend IncidentStoreFailed As Boolean = False

    Private Sub frmErie_Importer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try

            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

            ' Loads this customer's fire station rows, which PicSave_Click writes back through
            ' TableAdapterManager.
            FireStationTableAdapter.Fill(DataDemonDataSet.FireStation, GlobalCustomerID)

            ' A subject filter of exactly "Admin" swaps the mail button for the parse-only button,
            ' which re-parses the saved message file without contacting the mail server.
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If

            ' Runs last so that GetMailButton ends up enabled only when the database can actually
            ' be opened.
            TestDatabaseConnection()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' TEST DATABASE CONNECTION
    Private Sub TestDatabaseConnection()

        Try

            ' Disabled before the attempt so that a failed open leaves importing disabled.
            GetMailButton.Enabled = False

            Dim TestDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)

            TestDatabaseConnection.Open()
            TestDatabaseConnection.Close()
            TestDatabaseConnection.Dispose()

            LogListBox.Items.Add("Database Connection Successful")

            GetMailButton.Enabled = True

            Me.Refresh()

        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Processes at most 25 messages per run. Every message read is deleted, whether it was
    ''' imported, skipped as a duplicate or rejected by the filters, unless its body could not be
    ''' saved or its duplicate check or insert failed.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim Pop As Pop3 = Nothing
        Try
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0

            LogListBox.Items.Add("Import Started")
            Me.Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()
            Pop = New Pop3
            ' Example: an inbox of 40 keeps MaxMessageCount at 25 and processes messages 1 to 25;
            ' an inbox of 7 lowers it to 7.
            Dim NumberOfMessages As Integer = 1
            Dim POP_host As String = PopHostTextBox.Text
            Dim UserName As String = UserNameTextBox.Text
            Dim Password As String = PasswordTextBox.Text
            Dim EmailFilter As String = AcceptEmailFromTextBox.Text
            Dim SubjectFilter As String = SubjectFilterTextBox.Text
            Dim POP_port_int As Integer = Convert.ToInt32(popPortNumber.Value)
            Dim SendersEmailAddress As String = String.Empty
            Dim SendersTo As String = String.Empty
            Dim SendersSubject As String = String.Empty
            Dim IncidentMailBoxCount As Integer = 0
            Dim DeletedEmailsCount As Integer = 0
            Dim MaxMessageCount As Integer = 25
            Dim LogFilePath As String = ApplicationPath & "\Data\POP_log.txt"
            Pop.Log.Enabled = True
            Pop.Log.Filename = LogFilePath
            Pop.Log.DisableOnException = True
            Pop.Log.Clear()

            Me.Cursor = Cursors.WaitCursor
            ' Only the POP3 session is opened here; no database work happens until a message
            ' passes both filters.
            Pop.Connect(POP_host, POP_port_int, False)
            Pop.Login(UserName, Password, AuthenticationMethods.All)

            NumberOfMessages = Pop.InboxMessageCount
            InboxCountTextBox.Text = NumberOfMessages.ToString
            LogListBox.Items.Add("Connection Successful")
            LogListBox.Items.Add("")
            Me.Refresh()

            If 0 < NumberOfMessages Then
                ' Limit to read no more than 25 emails at a time
                If NumberOfMessages <= 25 Then
                    MaxMessageCount = NumberOfMessages
                End If
                ' Message numbers stay valid while looping because POP3 only marks deletions
                ' during a session and applies them when the session ends.
                For x As Integer = 1 To MaxMessageCount
                    SendersEmailAddress = Pop.DownloadMessageHeader(x).From.Email.Trim
                    SendersTo = Pop.DownloadMessageHeader(x).To.AsString.Trim
                    SendersSubject = Pop.DownloadMessageHeader(x).Subject.Trim
                    ' Stored in the shared field so ParseIncident can use it as the dispatch date
                    ' and time.
                    MailReceivedDate = Pop.DownloadMessageHeader(x).DateReceived
                    LogListBox.Items.Add("From: " & SendersEmailAddress)
                    LogListBox.Items.Add("Subject: " & SendersSubject)
                    ' The sender must equal the filter exactly, compared case-sensitively; an
                    ' empty filter accepts every sender.
                    If SendersEmailAddress = EmailFilter Or EmailFilter = "" Then
                        ' The subject only has to contain the filter text, case-sensitively; an
                        ' empty filter accepts every subject.
                        If SendersSubject.Contains(SubjectFilter) Or SubjectFilter = "" Then
                            ' Declared As Object, so the calls below are late-bound and resolved
                            ' at run time, which Option Strict Off allows.
                            Dim msg As Object = Pop.DownloadEntireMessage(x)
                            msg.MakePlainBodyFromHtmlBody()
                            Dim EmailMessage As String = msg.bodyPlainText.ToString

                            Try
                                If File.Exists(MessageFilePath) = False Then
                                    File.Create(MessageFilePath).Dispose()
                                End If
                                ' Output mode truncates the file, so it holds only this message's
                                ' body when ReadIncident reads it.
                                FileOpen(3, MessageFilePath, OpenMode.Output)
                                PrintLine(3, EmailMessage)
                                FileClose(3)

                            Catch ex As Exception
                                LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                ' A message whose body cannot be saved is not parsed, not deleted
                                ' and not counted, so it stays in the mailbox for the next run.
                                Continue For
                            End Try

                            Try
                                ' An attachment failure is only logged; the message is still
                                ' parsed and can still be deleted.
                                If File.Exists(AttachmentFilePath) = False Then
                                    File.Create(AttachmentFilePath).Dispose()
                                End If
                                If msg.HasAttachments Then
                                    For Each Attachment As MailBee.Mime.Attachment In msg.attachments
                                        Attachment.Save(AttachmentFilePath, True)
                                    Next Attachment
                                End If

                            Catch ex As Exception
                                LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                            End Try

                            ' ReadIncident handles its own errors, so the message is deleted below
                            ' even when parsing fails, but not when its duplicate check or insert
                            ' failed.
                            ReadIncident()

                            If Not IncidentStoreFailed Then Pop.DeleteMessage(x)

                            ' Counted as processed even when ParseIncident rejected it or storing
                            ' failed.
                            IncidentMailBoxCount += 1
                            NumberOfProcessedTextBox.Text = IncidentMailBoxCount.ToString
                            Me.Refresh()
                        Else
                            ' Rejected messages are deleted without downloading their bodies.
                            Pop.DeleteMessage(x)
                            DeletedEmailsCount += 1
                            LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = DeletedEmailsCount.ToString
                            Me.Refresh()
                        End If
                    Else
                        Pop.DeleteMessage(x)
                        DeletedEmailsCount += 1
                        LogListBox.Items.Add("Unknown Sender..Email Deleted")
                        LogListBox.Items.Add("")
                        UnknowSenderCountTextBox.Text = DeletedEmailsCount.ToString
                        Me.Refresh()
                    End If
                    ' Example: 10 messages, 3 rejected and 7 processed shows 0 remaining.
                    InboxCountTextBox.Text = (NumberOfMessages - DeletedEmailsCount - IncidentMailBoxCount).ToString
                    ' Lets the form repaint and handle input between messages; GetMailButton stays
                    ' disabled, so this handler cannot be entered again mid-run.
                    Application.DoEvents()
                Next

                Try
                    ' Deletions marked during the loop take effect when the session ends. An
                    ' exception inside the loop skips this call; the Finally ends the session.
                    Pop.Disconnect()
                Catch
                End Try

                ' Refreshes the incident list only when that form's window already exists.
                If frmIncidents.IsHandleCreated Then
                    frmIncidents.LoadIncidentList()
                End If

                LogListBox.Items.Add("")
                LogListBox.Items.Add("Import Complete")
                Me.Refresh()
                Me.Cursor = Cursors.Default
                MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                LogListBox.Items.Add("Mailbox is empty")
                Me.Refresh()
                Me.Cursor = Cursors.Default
                MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' An exception ends the loop, and any later messages stay in the mailbox; no message
            ' box is shown on this path.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            ' Re-enabled on every path, including an empty mailbox and errors.
            GetMailButton.Enabled = True
            Try
                If Pop IsNot Nothing AndAlso Pop.IsConnected Then Pop.Disconnect()
            Catch
            End Try
        End Try

    End Sub
    Private Sub ReadIncident()
        ' Cleared first so a store failure on the previous message does not keep this one on the
        ' server.
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            ' When called from the mail loop, this is the body just written for the current
            ' message.
            Dim RawIncidents As New StreamReader(MessageFilePath)

            While Not RawIncidents.EndOfStream
                RawIncidentListBox.Items.Add(RawIncidents.ReadLine)
            End While

            RawIncidents.Close()
            RawIncidents.Dispose()

            ' ParseIncident works only from the list box, so the whole file must be loaded before
            ' it runs.
            ParseIncident()

        Catch ex As Exception
            ' The message box blocks the mail loop until it is dismissed, after which the message
            ' is deleted because the flag is still False.
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub ParseIncident()
        Dim Lin As String = ""
        Dim Pos1 As Integer = 0
        Dim Pos2 As Integer = 0
        Dim SubPos As Integer = 0
        ' Captured once; every scan below is bounded by this count.
        Dim TotalLines As Integer = RawIncidentListBox.Items.Count
        Dim p As Integer = 1
        '
        '------------------------------------------------------------------------------
        '   RESET VALUES
        '------------------------------------------------------------------------------
        IncidentNumber = String.Empty
        LocalIncidentNumber = String.Empty
        Description = String.Empty
        LocationName = String.Empty
        StreetNumber = String.Empty
        StreetPrefix = String.Empty
        StreetName = String.Empty
        StreetSuffix = String.Empty
        StreetType = String.Empty
        Municipality = String.Empty
        State = String.Empty
        ZipCode = String.Empty
        Apt = String.Empty
        CrossStreet = String.Empty
        ' Direction defaults to a numbered address until an "&" is found.
        Direction = "1"

        ' Format yields a string that is converted back to Date, so this is today's date with no
        ' time; it is replaced by the received date when that date passes the check in the times
        ' section.
        DispatchDate = Format(Date.Now, "MM/dd/yyyy")
        DispatchTime = String.Empty

        ' Nothing for a Date gives Date.MinValue; the times section later copies DispatchDate over
        ' it.
        EnrouteDate = Nothing
        EnrouteTime = String.Empty

        OnsceneDate = Nothing
        OnsceneTime = String.Empty

        CloseDate = Nothing
        CloseTime = String.Empty

        CallerName = String.Empty
        CallerPhone = String.Empty
        Naritive = String.Empty
        '
        '------------------------------------------------------------------------------
        '   ASSURE THIS IS AN INCIDENT
        '------------------------------------------------------------------------------
        Try
            p = 0
            Lin = ""
            SubPos = 0
            Pos1 = 0
            ' An empty body makes Items(0) throw; the Catch logs it and ends parsing with no
            ' insert, and the message is then deleted because IncidentStoreFailed is still False.
            Lin = RawIncidentListBox.Items(p)
            Do Until Lin.Contains("Nature:") Or p >= TotalLines - 1
                Lin = RawIncidentListBox.Items(p)
                p += 1
            Loop
            SubPos = Lin.Length
            ' A body without "Nature:" gets no insert and no store failure, so the mail loop still
            ' deletes it.
            If Not Lin.Contains("Nature:") Then
                LogListBox.Items.Add("This is not an incident")
                ' The mail loop rewrites this box from its own counter at its next rejection,
                ' replacing this increment.
                UnknowSenderCountTextBox.Text += 1
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING NATURE:" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try
        '
        '------------------------------------------------------------------------------
        '   CHECK FOR 2ND ALERT
        '------------------------------------------------------------------------------
        Try
            p = 0
            Lin = ""
            SubPos = 0
            Pos1 = 0
            Lin = RawIncidentListBox.Items(p)
            ' "2ND ALERT" in any scanned line stops the import before anything is written.
            Do Until Lin.Contains("2ND ALERT") Or p >= TotalLines - 1
                Lin = RawIncidentListBox.Items(p)
                p += 1
            Loop
            SubPos = Lin.Length
            If Lin.Contains("2ND ALERT") Then
                LogListBox.Items.Add("2ND ALERT Skipping Import")
                LogListBox.Items.Add("")
                ' In the mail path the caller overwrites this box with its own count right after
                ' ReadIncident returns.
                NumberOfProcessedTextBox.Text += 1
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING 2ND ALERT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try
        '
        '----------------------------------------------------------------------------------------
        '   READ INCIDENT ADDRESS
        '----------------------------------------------------------------------------------------
        Try
            p = 0
            Lin = ""
            SubPos = 0
            Pos1 = 0
            Pos2 = 0
            Lin = RawIncidentListBox.Items(p)
            ' Takes the first line with "Location:" that does not also contain "Subject:"; the
            ' bound is TotalLines, so every line is examined, and when none matches the check
            ' below skips the whole address.
            Do Until (Lin.Contains("Location:") And Not Lin.Contains("Subject:")) Or p >= TotalLines
                Lin = RawIncidentListBox.Items(p)
                p += 1
            Loop
            SubPos = Lin.Length
            If SubPos > 10 AndAlso Lin.Contains("Location:") Then
                Pos1 = Lin.IndexOf("Location:")
                ' IndexOf is zero-based while Mid is one-based, so Pos1 + 10 is the first
                ' character after the nine-character "Location:"; up to 300 characters are kept.
                Lin = Trim(Mid(Lin, Pos1 + 10, 300)).Trim
                ' Removes the text from the first "<" through the first ">", keeping up to 50
                ' characters after the ">".
                If Lin.Contains("<http") And Lin.Contains(">") Then
                    Pos1 = Lin.IndexOf("<")
                    Pos2 = Lin.IndexOf(">")
                    Lin = Mid(Lin, 1, Pos1) & Mid(Lin, Pos2 + 2, 50)
                End If
                SubPos = Lin.Length
                ' Each trimming step below runs only while more than 10 characters remain, so a
                ' short address such as "5 ELM ST" (8 characters) skips the later steps.
                If SubPos > 10 Then
                    If Lin.Contains("Remark:") Then
                        Pos1 = Lin.LastIndexOf("Remark:")
                        Lin = Trim(Mid(Lin, 1, Pos1)).Trim
                    End If
                End If
                SubPos = Lin.Length
                If SubPos > 10 Then
                    ' Example: "123 N MAIN ST APT: 4B SPRINGFIELD TOWN" is cut before the last
                    ' "TOWN", the last word becomes Municipality "SPRINGFIELD", then "APT:" yields
                    ' Apt "4B" and leaves "123 N MAIN ST".
                    If Lin.Contains("TOWN") Then
                        Pos1 = Lin.LastIndexOf("TOWN")
                        Lin = Trim(Mid(Lin, 1, Pos1)).Trim
                    End If
                End If
                SubPos = Lin.Length
                If SubPos > 10 Then
                    If Lin.Contains(" ") Then
                        Pos1 = Lin.LastIndexOf(" ")
                        ' The last space-separated word, up to 20 characters, becomes the
                        ' municipality, and Lin keeps the text before it.
                        Municipality = Trim(Mid(Lin, Pos1 + 2, 20)).Trim
                        Lin = Trim(Mid(Lin, 1, Pos1)).Trim
                    End If
                End If
                SubPos = Lin.Length
                If SubPos > 10 Then
                    If Lin.Contains("APT:") Then
                        Pos1 = Lin.LastIndexOf("APT:")
                        ' Pos1 + 5 starts at the character just after the four-character "APT:";
                        ' up to 8 characters are kept.
                        Apt = Trim(Mid(Lin, Pos1 + 5, 8)).Trim
                        Lin = Trim(Mid(Lin, 1, Pos1)).Trim
                    End If
                End If
                ' An "&" marks an intersection: the text before it is the street, up to 25
                ' characters after it are the cross street, and no street number is kept.
                If Lin.Contains("&") Then
                    Pos1 = Lin.IndexOf("&")
                    StreetName = Trim(Mid(Lin, 1, Pos1)).Trim
                    CrossStreet = Trim(Mid(Lin, Pos1 + 2, 25)).Trim
                    StreetNumber = ""
                    Direction = "2"
                Else
                    ' With no space, IndexOf returns -1 and the whole text is the street name.
                    Pos1 = Lin.IndexOf(" ")
                    ' Continuing "123 N MAIN ST": the first space is at index 3, giving
                    ' StreetNumber "123" and StreetName "N MAIN ST".
                    StreetNumber = Trim(Mid(Lin, 1, Math.Max(Pos1, 0))).Trim
                    StreetName = Trim(Mid(Lin, Math.Max(Pos1, 0) + 1, 50)).Trim
                    CrossStreet = ""
                    Direction = "1"
                    ' If the first word holds no digit, as in "MAIN ST", the whole text is the
                    ' street name; if it holds a digit but is not numeric, as in "12A MAIN ST", it
                    ' is dropped and StreetName stays "MAIN ST".
                    If Not IsNumeric(StreetNumber) Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(Lin, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If
                '
                If Mid(StreetName, 1, 2).Contains("N ") Then
                    StreetPrefix = "N"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("S ") Then
                    StreetPrefix = "S"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("E ") Then
                    StreetPrefix = "E"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                If Mid(StreetName, 1, 2).Contains("W ") Then
                    StreetPrefix = "W"
                    StreetName = Mid(StreetName, 3).Trim
                End If
                ' Two-letter prefixes are tested on three characters; the one-letter checks above
                ' cannot match them, because "NE" does not contain "N ".
                If Mid(StreetName, 1, 3).Contains("NE ") Then
                    StreetPrefix = "NE"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("NW ") Then
                    StreetPrefix = "NW"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("SE ") Then
                    StreetPrefix = "SE"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                If Mid(StreetName, 1, 3).Contains("SW ") Then
                    StreetPrefix = "SW"
                    StreetName = Mid(StreetName, 4).Trim
                End If
                '
                SubPos = StreetName.Length
                ' SubPos is measured once before the suffix checks. Example: "MAIN ST N" (9
                ' characters) has " N" at positions 8 and 9, giving suffix "N" and name "MAIN ST".
                If SubPos >= 4 Then
                    If Mid(StreetName, SubPos - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, SubPos - 3).Trim
                    End If
                    If Mid(StreetName, SubPos - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, SubPos - 3).Trim
                    End If
                    If Mid(StreetName, SubPos - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, SubPos - 3).Trim
                    End If
                    If Mid(StreetName, SubPos - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, SubPos - 3).Trim
                    End If
                    If Mid(StreetName, SubPos - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, SubPos - 2).Trim
                    End If
                    If Mid(StreetName, SubPos - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, SubPos - 2).Trim
                    End If
                    If Mid(StreetName, SubPos - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, SubPos - 2).Trim
                    End If
                    If Mid(StreetName, SubPos - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, SubPos - 2).Trim
                    End If
                    SubPos = StreetName.Length
                    ' The street type is the last word of 2, 3 or 4 letters: "MAIN ST" gives "ST",
                    ' "MAIN AVE" gives "AVE" and "MAIN BLVD" gives "BLVD", and the name keeps the
                    ' text before it.
                    If SubPos >= 4 Then
                        If Mid(StreetName, SubPos - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, SubPos - 1, 2).Trim
                            ' A numeric last word, as in "ROUTE 20", stays part of the street
                            ' name.
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, SubPos - 3).Trim
                            End If
                        ElseIf Mid(StreetName, SubPos - 3, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, SubPos - 2, 3).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, SubPos - 4).Trim
                            End If
                        ElseIf SubPos >= 5 AndAlso Mid(StreetName, SubPos - 4, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, SubPos - 3, 4).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, SubPos - 5).Trim
                            End If
                        End If
                    End If
                End If
                ' Clears a numeric type such as "20" so that only word types are stored.
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
        '
        '----------------------------------------------------------------------------------------
        '   READ INCIDENT NATURE CODE
        '----------------------------------------------------------------------------------------
        Try
            p = 0
            Lin = ""
            SubPos = 0
            Pos1 = 0
            Lin = RawIncidentListBox.Items(p)
            ' Unlike the earlier "Nature:" scan, this bound reaches every line.
            Do Until Lin.Contains("Nature:") Or p >= TotalLines
                Lin = RawIncidentListBox.Items(p)
                p += 1
            Loop
            SubPos = Lin.Length
            If SubPos > 10 Then
                Pos1 = Lin.IndexOf("Nature:")
                ' Pos1 + 8 starts just after the seven-character "Nature:"; up to 50 characters
                ' are kept.
                Description = Trim(Mid(Lin, Pos1 + 8, 50)).Trim
            End If
            SubPos = Description.Length
            If SubPos > 10 Then
                ' The nature text can run into "Location:" or "Remark:" on the same line, so it is
                ' cut before either label when longer than 10 characters.
                If Description.Contains("Location:") Then
                    Pos1 = Description.IndexOf("Location:")
                    Description = Trim(Mid(Description, 1, Pos1)).Trim
                End If
            End If
            SubPos = Description.Length
            If SubPos > 10 Then
                If Description.Contains("Remark:") Then
                    Pos1 = Description.IndexOf("Remark:")
                    Description = Trim(Mid(Description, 1, Pos1)).Trim
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NATURE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
        '
        '------------------------------------------------------------------------------
        '   FIND REMARKS LINE
        '------------------------------------------------------------------------------
        Try
            p = 0
            Lin = ""
            SubPos = 0
            Pos1 = 0
            Lin = RawIncidentListBox.Items(p)
            Do Until Lin.Contains("Remark:") Or p >= TotalLines
                Lin = RawIncidentListBox.Items(p)
                p += 1
            Loop
            SubPos = Lin.Length
            If SubPos > 10 Then
                Pos1 = Lin.IndexOf(":")
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT REMARKS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
        '
        '----------------------------------------------------------------------------------------
        '   SET DATE AND TIMES
        '----------------------------------------------------------------------------------------
        Try
            ' Example: mail received at 3:07 PM gives DispatchTime "15:07"; a received date not
            ' after the cutoff leaves today's date and an empty time.
            If IsDate(MailReceivedDate) Then
                If MailReceivedDate > #1/1/2010# Then
                    DispatchDate = Format(MailReceivedDate, "MM/dd/yyyy")
                    DispatchTime = Format(MailReceivedDate, "HH:mm")
                End If
            End If
            ' The other three dates copy the dispatch date while their times stay empty.
            EnrouteDate = DispatchDate
            OnsceneDate = DispatchDate
            CloseDate = DispatchDate
        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
        '
        '----------------------------------------------------------------------------------------
        '   READ INCIDENT NOTES (COMPLETE UNFILTERED EMAIL MESSAGE)
        '----------------------------------------------------------------------------------------
        Try
            p = 0
            Lin = ""
            SubPos = 0
            Pos1 = 0
            Lin = RawIncidentListBox.Items(p)
            ' Every line of the body, headers included, is trimmed and joined with CRLF into the
            ' text stored as RipAndRun.
            Do Until p >= TotalLines
                Lin = RawIncidentListBox.Items(p)
                Naritive = Naritive & Trim(Lin) & vbCrLf
                p += 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' The order matters: the incident number and zip code must be set before they are
        ' displayed, checked and inserted, and CheckForDuplicates must set its flag before
        ' UpdateDatabase reads it.
        GetMaxIncidentNumber()
        LookupZipCode()
        PopulateIncidentListBox()
        CheckForDuplicates()
        UpdateDatabase()

    End Sub
    Private Sub GetMaxIncidentNumber()
        Try
            Dim ThisYear As String = Now.Date.ToString("yy")
            ' The default is the two-digit current year followed by 00001, and it is kept when no
            ' numeric maximum exists or the query fails.
            IncidentNumber = ThisYear & "00001"

            Dim GetMaxIncidentNumber As New MySqlConnection(MysqlDatabaseConnectionString)
            GetMaxIncidentNumber.Open()

            Dim MaxIncidentNumberQuery As String = "SELECT MAX(IncidentNFIRS) FROM Incidents WHERE Customers_CustomerID = @Customers_CustomerID"
            Dim MaxIncidentNumberCommand As New MySqlCommand(MaxIncidentNumberQuery, GetMaxIncidentNumber)
            MaxIncidentNumberCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            ' A customer with no incidents gets NULL from MAX, which fails IsNumeric; otherwise
            ' the maximum plus one is used, so 1200057 becomes 1200058.
            If IsNumeric(MaxIncidentNumberCommand.ExecuteScalar) Then
                Dim MaxIncidentNumber As Integer = MaxIncidentNumberCommand.ExecuteScalar
                MaxIncidentNumber = MaxIncidentNumber + 1
                IncidentNumber = MaxIncidentNumber.ToString
            End If
            GetMaxIncidentNumber.Close()


        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try
    End Sub

    Private Sub LookupZipCode()
        Try
            ' Skipped when parsing found no municipality of at least two characters, leaving State
            ' and ZipCode empty.
            If Municipality.Length >= 2 Then
                Dim LookupZipCodeConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                LookupZipCodeConnection.Open()
                Dim LookupZipCodeQuery As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @Customers_CustomerID AND City_ZipCodeList.City = @City"
                Dim GetIncidentsCommand As New MySqlCommand(LookupZipCodeQuery, LookupZipCodeConnection)
                GetIncidentsCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
                GetIncidentsCommand.Parameters.AddWithValue("@City", Municipality)
                Dim Reader As MySqlDataReader = GetIncidentsCommand.ExecuteReader(CommandBehavior.CloseConnection)
                ' The city must match exactly; if several rows match, the last one read wins.
                If Reader.HasRows Then
                    While Reader.Read()
                        State = Reader.Item("State").ToString()
                        ZipCode = Reader.Item("ZipCode").ToString()

                    End While
                End If
                Reader.Close()
                LookupZipCodeConnection.Close()
                GetIncidentsCommand.Dispose()
                LookupZipCodeConnection.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Sets DuplicateIncident when an incident for this customer already has the same local or
    ''' NFIRS number.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            ' The flag is cleared first, so when the local number is shorter than 2 characters
            ' it stays False instead of keeping the value from the previous message.
            DuplicateIncident = False
            ' The check runs only when the local incident number has at least two characters.
            If LocalIncidentNumber.Length >= 2 Then
                Dim CheckForDuplicates As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                CheckForDuplicates.Open()
                Dim CheckForDuplicatesQuery As String = "SELECT LocalIncidentNumber, IncidentNFIRS  FROM Incidents WHERE (LocalIncidentNumber = @LocalIncidentNumber OR IncidentNFIRS = @IncidentNFIRS) AND Customers_CustomerID = @Customers_CustomerID"
                Dim CheckForDuplicatesCommand As New MySql.Data.MySqlClient.MySqlCommand(CheckForDuplicatesQuery, CheckForDuplicates)
                CheckForDuplicatesCommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
                CheckForDuplicatesCommand.Parameters.AddWithValue("@IncidentNFIRS", IncidentNumber)
                CheckForDuplicatesCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
                Dim Reader As MySql.Data.MySqlClient.MySqlDataReader = CheckForDuplicatesCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If Reader.HasRows Then
                    DuplicateIncident = True
                Else
                    DuplicateIncident = False
                End If
                CheckForDuplicates.Close()
                CheckForDuplicatesCommand.Dispose()
                CheckForDuplicates.Dispose()

            End If
        Catch ex As Exception
            ' A failed check keeps the message on the server; DuplicateIncident stays False, so
            ' UpdateDatabase still attempts the insert.
            IncidentStoreFailed = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PopulateIncidentListBox()
        '------------------------------------------------------------------------------
        '   DUMP RESULT IN LIST BOX 
        '------------------------------------------------------------------------------
        Try
            ' The "Imported" log line below is written before the duplicate check and the insert,
            ' so it also appears for duplicates and for failed writes.
            IncidentListBox.Items.Add("Incident Number: " & IncidentNumber)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            IncidentListBox.Items.Add("Dispatch Description: " & Description)
            IncidentListBox.Items.Add("Street Number: " & StreetNumber)
            IncidentListBox.Items.Add("Street PreFix: " & StreetPrefix)
            IncidentListBox.Items.Add("Street Name: " & StreetName)
            IncidentListBox.Items.Add("Street Type: " & StreetType)
            IncidentListBox.Items.Add("Street Suffix: " & StreetSuffix)
            IncidentListBox.Items.Add("CrossStreet: " & CrossStreet)
            IncidentListBox.Items.Add("Municipality: " & Municipality)
            IncidentListBox.Items.Add("Zip Code: " & ZipCode)
            IncidentListBox.Items.Add("Caller Name: " & CallerName)
            IncidentListBox.Items.Add("Caller Phone Number: " & CallerPhone)
            IncidentListBox.Items.Add("Dispatch: " & DispatchDate & "  " & DispatchTime)
            IncidentListBox.Items.Add("Enroute: " & EnrouteDate & "  " & EnrouteTime)
            IncidentListBox.Items.Add("Onscene: " & OnsceneDate & "  " & OnsceneTime)
            IncidentListBox.Items.Add("Close: " & CloseDate & "  " & CloseTime)
            IncidentListBox.Items.Add("")
            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Imported")
            Me.Refresh()
        Catch
        End Try
    End Sub


    ' SAVE INCIDENT TO DATABASE
    Private Sub UpdateDatabase()
        Try
            ' A duplicate returns without setting IncidentStoreFailed, so the mail loop still
            ' deletes the message.
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If
            Dim ComputerUpdateDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)

            Dim AddNewIncidentQuery As String = "INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, LocalIncidentNumber, DispatchDateNFIRS, DispatchTimeNFIRS, EnrouteDateNFIRS, EnrouteTimeNFIRS, OnSceneDateNFIRS, OnsceneTimeNFIRS, CloseDateNFIRS, CloseTimeNFIRS, LocNumberPost, LocPrefix, LocStreetName, LocSuffix, LocStreetType, LocCrossStreet, IncidentDescription, Name, Phone, City, State, ZipCode, Appartment, RipAndRun, Direction, MyFDIDNumber, MyState) " &
                   "VALUES  (@Customers_CustomerID, @IncidentNFIRS, @LocalIncidentNumber, @DispatchDate, @DispatchTime, @EnrouteDate, @EnrouteTime , @OnSceneDate, @OnsceneTime, @CloseDate, @CloseTime, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @CrossStreet, @IncidentDescription, @CallerName, @CallerPhoneNumber, @City, @State, @ZipCode, @Appartment, @RipAndRun, @Direction, @MyFDIDNumber, @MyState)"

            Dim UpdateDatabaseCommand As New MySqlCommand(AddNewIncidentQuery, ComputerUpdateDatabaseConnection)
            ' Every value is passed as a typed parameter, so text from the e-mail is never joined
            ' into the SQL.
            UpdateDatabaseCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            UpdateDatabaseCommand.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarChar).Value = IncidentNumber
            UpdateDatabaseCommand.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            '
            UpdateDatabaseCommand.Parameters.Add("@DispatchDate", MySqlDbType.Date).Value = DispatchDate
            ' Dates are sent as MySQL DATE values, and times go separately as "HH:mm" text.
            UpdateDatabaseCommand.Parameters.Add("@DispatchTime", MySqlDbType.VarChar).Value = DispatchTime
            '
            UpdateDatabaseCommand.Parameters.Add("@EnrouteDate", MySqlDbType.Date).Value = EnrouteDate
            UpdateDatabaseCommand.Parameters.Add("@EnrouteTime", MySqlDbType.VarChar).Value = EnrouteTime
            '
            UpdateDatabaseCommand.Parameters.Add("@OnsceneDate", MySqlDbType.Date).Value = OnsceneDate
            UpdateDatabaseCommand.Parameters.Add("@OnsceneTime", MySqlDbType.VarChar).Value = OnsceneTime
            '
            UpdateDatabaseCommand.Parameters.Add("@CloseDate", MySqlDbType.Date).Value = CloseDate
            UpdateDatabaseCommand.Parameters.Add("@CloseTime", MySqlDbType.VarChar).Value = CloseTime
            '
            UpdateDatabaseCommand.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            UpdateDatabaseCommand.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            UpdateDatabaseCommand.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            UpdateDatabaseCommand.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            UpdateDatabaseCommand.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            UpdateDatabaseCommand.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            UpdateDatabaseCommand.Parameters.Add("@IncidentDescription", MySqlDbType.VarChar).Value = Description
            UpdateDatabaseCommand.Parameters.Add("@CallerName", MySqlDbType.VarChar).Value = CallerName
            UpdateDatabaseCommand.Parameters.Add("@CallerPhoneNumber", MySqlDbType.VarChar).Value = CallerPhone
            UpdateDatabaseCommand.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality
            UpdateDatabaseCommand.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            UpdateDatabaseCommand.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            UpdateDatabaseCommand.Parameters.Add("@Appartment", MySqlDbType.VarChar).Value = Apt
            UpdateDatabaseCommand.Parameters.Add("@RipAndRun", MySqlDbType.LongText).Value = Naritive
            UpdateDatabaseCommand.Parameters.Add("@Direction", MySqlDbType.VarChar).Value = Direction
            UpdateDatabaseCommand.Parameters.Add("@MyFDIDNumber", MySqlDbType.VarChar).Value = FDID
            ' The state of the submitting department is stored as the fixed value "NY".
            UpdateDatabaseCommand.Parameters.Add("@MyState", MySqlDbType.VarChar).Value = "NY"

            ComputerUpdateDatabaseConnection.Open()
            ' The inner Finally closes the connection even when the insert throws; the outer Catch
            ' then sets IncidentStoreFailed.
            Try
                UpdateDatabaseCommand.ExecuteNonQuery()
            Finally
                ComputerUpdateDatabaseConnection.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
        Catch ex As Exception
            IncidentStoreFailed = True
            LogListBox.Items.Add("DATABASE WRITE ERROR " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' Validate commits the focused control's edit, and EndEdit pushes pending
            ' binding-source changes into the dataset before UpdateAll writes them; the beep
            ' signals success.
            Me.Validate()
            FireStationBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SubjectFilterTextBox2_TextChanged(sender As Object, e As EventArgs)
        Try

            ' Same toggle as in the Load handler, keyed on the second filter box; errors are
            ' ignored.
            If SubjectFilterTextBox2.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Parses the last saved message body without contacting the mail server; the dispatch time
    ''' comes from MailReceivedDate, which may be from an earlier run or Date.MinValue.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try

            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()
            ' Runs the whole chain, insert included, so parsing the same file again inserts again
            ' unless the duplicate check finds the incident.
            ReadIncident()

            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Runs on FormClosing and re-enables and shows the incident form when its window exists.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
        Catch
        End Try
    End Sub
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' Disposes the form after it has closed.
        Me.Dispose()
    End Sub
End Class
