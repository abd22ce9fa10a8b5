Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.pdf.parser
Imports MailBee.Mime
Imports MailBee.Pop3Mail
Imports MySql.Data.MySqlClient

''' <summary>
''' Windows form that imports incident reports from a POP3 mailbox into the MySQL Incidents table.
''' Mail from one accepted sender has its PDF attachment turned into text rows. Mail from a second
''' sender has its body text used instead. Both paths load RawIncidentListBox, and a matching Parse
''' method fills the class-level incident fields. GetMaxIncidentNumber, LookupZipCode,
''' PopulateIncidentListBox, CheckForDuplicates and UpdateDatabase then read those fields in that
''' order. IncidentStoreFailed tells the mail loop whether the message may be deleted from the
''' server.
''' </summary>
Public Class frmGalnolix_Torlavex_Importer
    ''' <summary>
    ''' These values are read once, when the form instance is built. The three frmLogin values below
    ''' are copied the same way, so a later change on the login form is not seen by this instance.
    ''' </summary>
    Friend ApplicationPath As String = Application.StartupPath
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text

    ''' <summary>
    ''' Single scratch file for the current message body. Each accepted message overwrites it, and
    ''' ReadIncidentTorlavex reads it back, so only one message is handled at a time.
    ''' </summary>
    Friend MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Single scratch file for the current attachment. It is recreated empty for each Galnolix
    ''' message and read as a PDF by ReadIncidentGalnolix.
    ''' </summary>
    Friend AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.pdf"

    ''' <summary>
    ''' Number written to the IncidentNFIRS column: the two-character ReportYear followed by a
    ''' sequence, as set by GetMaxIncidentNumber. It is distinct from LocalIncidentNumber, which
    ''' comes from the report text.
    ''' </summary>
    Friend IncidentNumber As String = String.Empty
    Friend LocalIncidentNumber As String = String.Empty
    ''' <summary>
    ''' Two-character prefix for IncidentNumber. It stays empty when neither a dispatch date nor a
    ''' sequence number could be parsed.
    ''' </summary>
    Friend ReportYear As String = String.Empty
    ''' <summary>
    ''' Each milestone Date field holds only a date part. The matching time is kept separately as an
    ''' HH:MM string in the field that follows it.
    ''' </summary>
    Friend DispatchDate As Date

    ''' <summary>
    ''' ParseIncidentGalnolix compares these times as strings. That ordering holds for zero-padded
    ''' HH:MM values, for example "08:05" sorts before "08:30".
    ''' </summary>
    Friend DispatchTime As String = String.Empty
    Friend EnrouteDate As Date
    Friend EnrouteTime As String = String.Empty
    Friend OnsceneDate As Date
    Friend OnsceneTime As String = String.Empty
    Friend CloseDate As Date
    Friend CloseTime As String = String.Empty
    ''' <summary>
    ''' LookupZipCode queries only when this holds at least two characters, so an empty municipality
    ''' leaves State and ZipCode empty.
    ''' </summary>
    Friend Municipality As String
    Friend ZipCode As String = String.Empty
    Friend State As String = String.Empty
    Friend LocationName As String = String.Empty
    Friend StreetPrefix As String = String.Empty
    Friend StreetNumber As String = String.Empty
    Friend StreetName As String = String.Empty
    Friend StreetSuffix As String = String.Empty
    Friend StreetType As String = String.Empty

    ''' <summary>
    ''' Neither parser assigns Apt, so UpdateDatabase writes its initial empty string to the
    ''' Appartment column.
    ''' </summary>
    Friend Apt As String = String.Empty
    Friend Description As String = String.Empty
    Friend CrossStreet As String = String.Empty
    Friend CallerName As String = String.Empty
    Friend CallerPhone As String = String.Empty
    ''' <summary>
    ''' Holds the full raw report text, one trimmed row per line, and is stored in the RipAndRun
    ''' column.
    ''' </summary>
    Friend Naritive As String = String.Empty
    ''' <summary>
    ''' Set to "1" for a single street address and to "2" when the location is an intersection with
    ''' a cross street. It is written to the Direction column.
    ''' </summary>
    Friend Direction As String = String.Empty
    ''' <summary>
    ''' ParseIncidentTorlavex compares this with fixed values to filter reports and to preset
    ''' Municipality. It is also stored in MyFDIDNumber.
    ''' </summary>
    Friend FDID As String = frmLogin.DepartmentFDID

    ''' <summary>
    ''' Set by CheckForDuplicates and read by UpdateDatabase to skip the insert. CheckForDuplicates
    ''' resets it before each check.
    ''' </summary>
    Friend DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Each ReadIncident method clears this flag, and only a failed duplicate check or a failed
    ''' insert sets it. GetMailButton_Click deletes the server copy only while it is False. A report
    ''' rejected during parsing, or a duplicate, is therefore still deleted.
    ''' </summary>
    Friend IncidentStoreFailed As Boolean = False

    ''' <summary>
    ''' Clears the three list boxes and sets the mail library key. It then loads the FireStation
    ''' rows for the current customer and chooses between the normal and Admin button layouts. The
    ''' database probe runs last, so Get Mail is enabled only after a successful connection.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            Global.MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"


            ' CInt throws if GlobalCustomerID is not numeric. The Catch then shows the error and
            ' TestDatabaseConnection is skipped.
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CInt(GlobalCustomerID))
            Dim PopSubjectFilter As String = SubjectFilterTextBox3.Text

            ' Admin mode is chosen when SubjectFilterTextBox3 holds exactly "Admin". Mail
            ' retrieval is then hidden, and the two manual parse buttons that reprocess the
            ' scratch files are shown instead.
            If PopSubjectFilter = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
                ParseIncidentButton2.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
                ParseIncidentButton2.Visible = False
            End If

            ' This runs after the layout choice, so its enabling or disabling of GetMailButton is
            ' the final state after load.
            TestDatabaseConnection()

        Catch ex As Exception
            MessageBox.Show(ex.Message,
                            "Load Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Opens and closes one connection purely as a probe. The button is disabled before the attempt
    ''' and re-enabled only after Open succeeds, so a failed probe leaves Get Mail disabled.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim SQLconnection As New MySqlConnection(MysqlDatabaseConnectionString)

            SQLconnection.Open()
            SQLconnection.Close()
            SQLconnection.Dispose()
            ' The result is logged either way, so the user can see why Get Mail is or is not
            ' available.
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Me.Refresh()

        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message,
                                             "Database Connection Error",
                                             MessageBoxButtons.OK,
                                             MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Downloads up to 25 messages and routes each by sender: to the PDF-attachment reader, to the
    ''' body-text reader, or to outright deletion when the sender is unknown. A processed message is
    ''' deleted only while IncidentStoreFailed stays False, so one whose duplicate check or insert
    ''' failed stays on the server for the next run. The counters and the remaining-inbox box are
    ''' refreshed after each message. The Finally block re-enables the button and drops any open
    ''' connection.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim pop As Pop3 = Nothing


        Try
            ' Checked before anything is cleared, so the previous run's log stays visible when the
            ' network is down. The Finally block still runs on this Exit Sub.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure",
                                "ERROR",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            ' The integer zero is converted to the text "0" by VB's implicit conversion. During
            ' the loop these boxes are rewritten from the local counters.
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0

            LogListBox.Items.Add("Import Started")
            Me.Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            pop = New Pop3

            Dim InboxMessageCount As Integer = 1
            Dim PopHostName As String = PopHostTextBox.Text
            Dim PopUserName As String = UserNameTextBox.Text
            Dim PopPassword As String = PasswordTextBox.Text
            Dim PopAcceptEmailFrom As String = AcceptEmailFromTextBox.Text
            Dim PopSubjectFilter As String = SubjectFilterTextBox2.Text

            Dim PopAcceptEmailFromTorlavex As String = AcceptEmailFromTextBox3.Text
            Dim PopSubjectFilterTorlavex As String = SubjectFilterTextBox3.Text

            Dim popPortValue As Integer = popPortNumber.Value
            Dim pFrom As String = String.Empty
            Dim pSubject As String = String.Empty
            Dim CurrentDate As String = String.Empty

            Dim ProcessedEmailCount As Integer = 0
            Dim UnknownSenderCount As Integer = 0
            ' Cap on messages handled per click. With 40 messages waiting, only numbers 1 to 25
            ' are processed and the rest wait for the next click.
            Dim NumEmailsToProcess As Integer = 25

            Dim PopLogFilePath As String = ApplicationPath & "\Data\POP_log.txt"

            ' Configure logging
            pop.Log.Enabled = True
            ' The POP session is logged to a fixed file under Data. The log is cleared at the
            ' start of each run, so it only shows the latest session.
            pop.Log.Filename = PopLogFilePath
            pop.Log.DisableOnException = True
            pop.Log.Clear() ' comment this line to append log to the old one.

            Me.Cursor = Cursors.WaitCursor

            ' Connect and Login throw on failure. The outer Catch then logs the message and the
            ' Finally block tidies up, so no message is processed.
            pop.Connect(PopHostName, popPortValue, False)
            pop.Login(PopUserName, PopPassword, MailBee.AuthenticationMethods.Auto)
            ' Now need to retrieve number of message in inbox.
            InboxMessageCount = pop.InboxMessageCount
            ' The count read right after login is the total that both the loop bound and the
            ' remaining-count arithmetic below are based on.
            InboxCountTextBox.Text = InboxMessageCount.ToString

            LogListBox.Items.Add("Connection Successful")
            LogListBox.Items.Add("")
            Me.Refresh()

            If InboxMessageCount > 0 Then
                ' This makes NumEmailsToProcess the smaller of the inbox count and 25: 7 waiting
                ' gives 7 iterations, 60 waiting gives 25.
                If InboxMessageCount <= 25 Then NumEmailsToProcess = InboxMessageCount
                ' POP3 message numbers are 1-based. Under the protocol, a message marked with
                ' DeleteMessage keeps its number until the session ends, so deleting message i
                ' does not renumber i+1 within this loop.
                For i = 1 To NumEmailsToProcess
                    ' The sender and subject are logged. Routing below depends only on the sender
                    ' address, compared case-insensitively with the two accepted addresses.
                    pFrom = pop.DownloadMessageHeader(i).From.Email.Trim
                    pop.DownloadMessageHeader(i).To.AsString.Trim()
                    pSubject = (pop.DownloadMessageHeader(i).Subject.Trim())
                    LogListBox.Items.Add("From: " & pFrom)
                    LogListBox.Items.Add("Subject: " & pSubject)

                    ' The first accepted address is tested first, so if both boxes hold the same
                    ' address every match takes this PDF path.
                    If pFrom.ToLower = PopAcceptEmailFrom.ToLower Then

                        ' The whole message is downloaded only for accepted senders. A plain-text
                        ' body is built from the HTML part before its text is taken.
                        Dim objMsg As Object = pop.DownloadEntireMessage(i)
                        objMsg.MakePlainBodyFromHtmlBody()
                        Dim MessageBodyText As String = objMsg.bodyPlainText.ToString

                        Try
                            If (Not System.IO.File.Exists(MessageFilePath)) Then
                                System.IO.File.Create(MessageFilePath).Dispose()
                            End If
                            ' Legacy file number 3 in Output mode truncates the scratch file, so
                            ' it holds only this message's body. That file number must not be open
                            ' elsewhere while this block runs.
                            FileOpen(3, MessageFilePath, OpenMode.Output)
                            PrintLine(3, MessageBodyText)
                            FileClose(3)
                        Catch ex As Exception
                            LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                        End Try

                        Try
                            ' The attachment file is emptied first, so a previous message's PDF is
                            ' not parsed again. Each attachment is saved over the same path, and
                            ' the loop stops after the first one whose name ends in .pdf, so that
                            ' PDF is what remains. Without a PDF, the last attachment saved is
                            ' left there; without any attachment the file stays empty and the PDF
                            ' read fails.
                            System.IO.File.Create(AttachmentFilePath).Dispose()
                            If objMsg.HasAttachments Then
                                For Each attachment As MailBee.Mime.Attachment In objMsg.attachments
                                    attachment.Save(AttachmentFilePath, True)
                                    If attachment.Filename.ToLower.EndsWith(".pdf") Then Exit For
                                Next
                            End If
                        Catch ex As Exception
                            LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                        End Try


                        ' A failure to save the body or the attachment is only logged. Parsing
                        ' still runs on whatever the scratch files hold.
                        ReadIncidentGalnolix()
                        ' ReadIncidentGalnolix clears IncidentStoreFailed, and only the duplicate
                        ' check or the insert can set it. The message is therefore deleted unless
                        ' storing it failed.
                        If Not IncidentStoreFailed Then pop.DeleteMessage(i)

                        ' Increment the numeber of processed emails
                        ProcessedEmailCount = ProcessedEmailCount + 1
                        ' Counted as processed even when the report was rejected as not closed, or
                        ' skipped as a duplicate.
                        NumberOfProcessedTextBox.Text = ProcessedEmailCount.ToString
                        Me.Refresh()

                    ElseIf pFrom.ToLower = PopAcceptEmailFromTorlavex.ToLower Then

                        ' For the second accepted sender only the body text is needed; no
                        ' attachment is saved.
                        Dim objMsg = pop.DownloadEntireMessage(i)
                        objMsg.MakePlainBodyFromHtmlBody()
                        Dim MessageBodyText As String = objMsg.bodyPlainText.ToString

                        Try
                            If (Not System.IO.File.Exists(MessageFilePath)) Then
                                System.IO.File.Create(MessageFilePath).Dispose()
                            End If
                            FileOpen(3, MessageFilePath, OpenMode.Output)
                            PrintLine(3, MessageBodyText)
                            FileClose(3)
                        Catch ex As Exception
                            LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                            ' A failed body save skips this message entirely: it is neither
                            ' parsed, counted nor deleted, and stays on the server.
                            Continue For
                        End Try

                        ' The same flag rule as the PDF path decides whether this message is
                        ' deleted.
                        ReadIncidentTorlavex()
                        If Not IncidentStoreFailed Then pop.DeleteMessage(i)

                        ' Increment the numeber of processed emails
                        ProcessedEmailCount = ProcessedEmailCount + 1
                        NumberOfProcessedTextBox.Text = ProcessedEmailCount.ToString
                        Me.Refresh()


                    Else
                        'Message sender is unknown so delete email
                        pop.DeleteMessage(i)
                        ' The message was already marked for deletion just above. Unknown senders
                        ' are counted separately so the remaining figure stays accurate.
                        UnknownSenderCount = UnknownSenderCount + 1
                        LogListBox.Items.Add("Unknown Sender..Email Deleted")
                        LogListBox.Items.Add("")

                        UnknowSenderCountTextBox.Text = UnknownSenderCount.ToString
                        Me.Refresh()

                    End If

                    ' Remaining = total − unknown − processed. For example, 30 in the inbox after
                    ' 3 unknown and 5 processed shows 22.
                    InboxCountTextBox.Text = (InboxMessageCount - UnknownSenderCount - ProcessedEmailCount).ToString
                    ' Lets the form repaint and handle pending window messages between downloads,
                    ' since the whole import runs on the UI thread.
                    Application.DoEvents()

                Next

                ' Ending the session is what makes the POP3 deletions take effect. Errors here are
                ' ignored, and the Finally block tries again only if the session is still
                ' connected.
                Try
                    pop.Disconnect()
                Catch ex As Exception

                End Try

                ' The incident list on frmIncidents is reloaded only when that form's window
                ' handle already exists, so no window is created just to reload it.
                If frmIncidents.IsHandleCreated Then
                    frmIncidents.LoadIncidentList()
                End If

                LogListBox.Items.Add("")
                LogListBox.Items.Add("Import Complete")
                Me.Refresh()
                Me.Cursor = Cursors.Default
                MessageBox.Show(
                "Incident import complete",
                "Data Demon",
                MessageBoxButtons.OK,
                MessageBoxIcon.Information)
            Else
                LogListBox.Items.Add("Mailbox is empty")
                Me.Refresh()
                Me.Cursor = Cursors.Default
                MessageBox.Show(
                "Mailbox is empty",
                "Data Demon",
                MessageBoxButtons.OK,
                MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            ' Any failure in the mail session lands here. The Finally block below still runs after
            ' this Exit Sub.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub
        Finally
            GetMailButton.Enabled = True
            Try
                ' Covers the exception path, where the normal Disconnect after the loop was
                ' skipped.
                If pop IsNot Nothing AndAlso pop.IsConnected Then pop.Disconnect()
            Catch
            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Turns the PDF scratch file into text rows in RawIncidentListBox, one row per line feed on
    ''' each page, then hands them to ParseIncidentGalnolix. A read failure shows a message box and
    ''' leaves IncidentStoreFailed False, so the caller still deletes the message.
    ''' </summary>
    Private Sub ReadIncidentGalnolix()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()

            Dim reader As New PdfReader(AttachmentFilePath)
            Dim strategy As ITextExtractionStrategy
            Dim PageText As String
            Dim pageNo As Integer = 1
            Dim RowText As String = ""

            ' Pages are 1-based. A new strategy is created for each page so extracted text does
            ' not accumulate across pages.
            For i = 1 To reader.NumberOfPages
                strategy = New SimpleTextExtractionStrategy()
                PageText = PdfTextExtractor.GetTextFromPage(reader, i, strategy)
                pageNo = 1
                ' pageNo is a 1-based character position within PageText, not a page number, and
                ' the loop visits each character once. For "AB" + line feed + "C", the line feed
                ' emits row "AB" and the flush after the loop emits "C". Two consecutive line
                ' feeds emit an empty row.
                While pageNo <> Len(PageText) + 1
                    If Mid(PageText, pageNo, 1) = vbLf Then
                        RawIncidentListBox.Items.Add(RowText)
                        RowText = ""
                        pageNo = pageNo + 1
                    Else
                        RowText = RowText + Mid(PageText, pageNo, 1)
                        pageNo = pageNo + 1
                    End If
                End While
                ' Text after a page's last line feed becomes its own row, so it never merges with
                ' the first line of the next page.
                If RowText <> "" Then
                    RawIncidentListBox.Items.Add(RowText)
                    RowText = ""
                End If

            Next
            reader.Close()
            reader = Nothing

            ' Parsing runs inside this Try, so an exception that escapes the parse chain also ends
            ' in the message box below.
            ParseIncidentGalnolix()
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Loads the saved message body into RawIncidentListBox, one line per row, then runs
    ''' ParseIncidentTorlavex. Errors are reported the same way as in the PDF reader.
    ''' </summary>
    Private Sub ReadIncidentTorlavex()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()

            Dim myIncidentFile As IO.StreamReader

            ' Reads the file written by GetMailButton_Click for the current message. When started
            ' from the Admin parse button, it reads the last body saved.
            myIncidentFile = New IO.StreamReader(MessageFilePath)

            Do While Not myIncidentFile.EndOfStream
                RawIncidentListBox.Items.Add(myIncidentFile.ReadLine)
            Loop

            myIncidentFile.Close()
            myIncidentFile.Dispose()

            ParseIncidentTorlavex()
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Reads the PDF rows, where each label sits on one row and its value on the next. Reports not
    ''' in the closed state are rejected first. The incident fields are then filled section by
    ''' section, each with its own Try, so a missing or malformed field is logged and the remaining
    ''' fields still parse. The store chain at the end runs in a fixed order because each step reads
    ''' fields set by an earlier one.
    ''' </summary>
    Private Sub ParseIncidentGalnolix()
        Dim GetRowText As String = ""
        Dim TimeText As String = ""
        Dim ColIndex As Integer = 0
        Dim ColLength As Integer = 0
        Dim RowCount As Integer = RawIncidentListBox.Items.Count
        Dim RowIndex As Integer = 1

        IncidentNumber = String.Empty
        LocalIncidentNumber = String.Empty
        ReportYear = String.Empty
        Description = String.Empty
        LocationName = String.Empty
        StreetNumber = String.Empty
        StreetPrefix = String.Empty
        StreetName = String.Empty
        StreetSuffix = String.Empty
        StreetType = String.Empty
        Municipality = String.Empty
        ZipCode = String.Empty
        State = String.Empty
        CrossStreet = String.Empty
        ' Every field is reset so nothing from the previous message carries into this one.
        ' Direction starts as a single address.
        Direction = "1"
        DispatchDate = Nothing
        DispatchTime = String.Empty
        EnrouteDate = Nothing
        EnrouteTime = String.Empty
        OnsceneDate = Nothing
        OnsceneTime = String.Empty
        CloseDate = Nothing
        CloseTime = String.Empty
        CallerName = String.Empty
        CallerPhone = String.Empty
        Naritive = String.Empty

        DuplicateIncident = False
        Try
            'is this the close rage file for the incident
            RowIndex = 0
            GetRowText = ""
            ColLength = 0
            ColIndex = 0
            GetRowText = RawIncidentListBox.Items(RowIndex)
            ' Search pattern used throughout: the loop reads row RowIndex and then advances, so
            ' when it stops on the label row, RowIndex already points one past it. The read after
            ' the loop therefore takes the value row. For rows 0 "X", 1 "Incident State:", 2
            ' "CLOSED", the loop stops with RowIndex 2 and reads "CLOSED". If the label is
            ' missing, the loop stops at the last row, which is read instead.
            Do Until GetRowText.Contains("Incident State:") Or RowIndex >= RowCount - 1
                GetRowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            GetRowText = RawIncidentListBox.Items(RowIndex)
            ' Only a value row containing "CLOSED" lets the import continue. Anything else is
            ' logged and the report is dropped without an insert.
            If GetRowText.Contains("CLOSED") Then
                'Report contains the closing incident information
            Else
                'Report does not contain the closing incident information. Delete Incident
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                ' Adding 1 to the box's text is evaluated numerically through VB's implicit
                ' conversion, so "2" becomes 3. The mail loop overwrites this box from its own
                ' counter the next time it meets an unknown sender.
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            'Get Local Incident Number
            RowIndex = 0
            GetRowText = ""
            ColLength = 0
            ColIndex = 0
            GetRowText = RawIncidentListBox.Items(RowIndex)
            Do Until GetRowText.Contains("Incident Number:") Or RowIndex >= RowCount - 1
                GetRowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            GetRowText = RawIncidentListBox.Items(RowIndex)
            ' The whole value row, trimmed, becomes LocalIncidentNumber. CheckForDuplicates skips
            ' its check when this is shorter than two characters.
            LocalIncidentNumber = GetRowText.Trim
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            'Get Incident Description
            RowIndex = 0
            GetRowText = ""
            ColLength = 0
            ColIndex = 0
            GetRowText = RawIncidentListBox.Items(RowIndex)
            Do Until GetRowText.Contains("Event Type:") Or RowIndex >= RowCount - 1
                GetRowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            GetRowText = RawIncidentListBox.Items(RowIndex)
            ' This section has no Exit Sub, so a failure leaves Description empty and parsing
            ' continues.
            Description = GetRowText.Trim
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try
            'Get Dispatch Date and Time
            RowIndex = 0
            GetRowText = ""
            ColLength = 0
            ColIndex = 0
            GetRowText = RawIncidentListBox.Items(RowIndex)
            Do Until GetRowText.Contains("Run Date:") Or RowIndex >= RowCount - 1
                GetRowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            GetRowText = RawIncidentListBox.Items(RowIndex)
            ColLength = GetRowText.Length

            ' Rows of ten characters or fewer are treated as holding no date. The dates then keep
            ' their reset value and ReportYear stays empty for GetMaxIncidentNumber.
            If ColLength > 10 Then
                'May contain a date and time string
                ColIndex = GetRowText.IndexOf("/")
                ' IndexOf is 0-based and Mid is 1-based, so starting at ColIndex - 2 takes an
                ' 11-character window beginning one character before a two-digit month. For "Date
                ' MM/DD/YYYY" the slash is at index 7, so Mid starts at position 5 (the space) and
                ' returns " MM/DD/YYYY", which trims to the date. Assigning the string to a Date
                ' uses VB's implicit, culture-dependent conversion.
                DispatchDate = Trim(Mid(GetRowText, ColIndex - 2, 11)).Trim
                ' Round-tripping through the short date string drops any time-of-day part.
                DispatchDate = DispatchDate.ToShortDateString
                ' The last two digits of the dispatch year become the prefix of the generated
                ' incident number.
                ReportYear = DispatchDate.ToString("yy")
            End If


            ' The other milestone dates default to the dispatch date. The unit-time section below
            ' overwrites them when it finds status rows.
            EnrouteDate = DispatchDate
            OnsceneDate = DispatchDate
            CloseDate = DispatchDate

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING DISPATCH DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try
            'Get Incident Street Number
            RowIndex = 0
            GetRowText = ""
            ColLength = 0
            ColIndex = 0
            GetRowText = RawIncidentListBox.Items(RowIndex)
            Do Until GetRowText.Contains("Event Location:") Or RowIndex >= RowCount - 1
                GetRowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            ' Here a missing label yields an empty string rather than the last row, so the address
            ' stays empty instead of being parsed from unrelated text.
            If GetRowText.Contains("Event Location:") Then GetRowText = RawIncidentListBox.Items(RowIndex) Else GetRowText = ""
            ColLength = GetRowText.Length
            ' A value row of ten characters or fewer is treated as having no address, and
            ' StreetName stays empty.
            If ColLength > 10 Then
                'May contain a street number and name
                'Read CrossStreet
                If GetRowText.Contains("INTERSECTION:") Then
                    'Multiple street names. Save the first one only
                    If GetRowText.Contains(":") Then
                        ' For an intersection, the text after the first colon is split at " AND ".
                        ' ColIndex becomes the 1-based position of the space before AND. The
                        ' street is everything before that space, and the cross street starts four
                        ' positions later. "INTERSECTION: X ST AND Y AVE" gives StreetName "X ST"
                        ' and CrossStreet "Y AVE", cut to 25 characters.
                        ColIndex = GetRowText.IndexOf(":")
                        GetRowText = Trim(Mid(GetRowText, ColIndex + 2, 50)).Trim
                        If GetRowText.Contains(" AND ") Then
                            ColIndex = GetRowText.IndexOf(" AND ") + 1
                            StreetName = Trim(Mid(GetRowText, 1, ColIndex - 1)).Trim
                            CrossStreet = Trim(Mid(GetRowText, ColIndex + 4, 25)).Trim
                            StreetNumber = ""
                            ' An intersection keeps no house number, and Direction marks it as an
                            ' intersection.
                            Direction = "2"
                            ' Each Mid(s, 1, IndexOf(c)) keeps only the text before the first
                            ' occurrence of c. This drops whatever follows a hyphen, comma or
                            ' opening parenthesis.
                            If StreetName.Contains("-") Then
                                ColIndex = StreetName.IndexOf("-")
                                StreetName = Trim(Mid(StreetName, 1, ColIndex)).Trim
                            End If
                            If StreetName.Contains(",") Then
                                ColIndex = StreetName.IndexOf(",")
                                StreetName = Trim(Mid(StreetName, 1, ColIndex)).Trim
                            End If
                            If StreetName.Contains("(") Then
                                ColIndex = StreetName.IndexOf("(")
                                StreetName = Trim(Mid(StreetName, 1, ColIndex)).Trim
                            End If
                            If CrossStreet.Contains("-") Then
                                ColIndex = CrossStreet.IndexOf("-")
                                CrossStreet = Trim(Mid(CrossStreet, 1, ColIndex)).Trim
                            End If
                            If CrossStreet.Contains("(") Then
                                ColIndex = CrossStreet.IndexOf("(")
                                CrossStreet = Trim(Mid(CrossStreet, 1, ColIndex)).Trim
                            End If

                        End If
                    End If

                Else
                    'Better to read from the first comma.  Some streets may include " CI" in the name that is filter out below
                    Dim commaCount As Integer = 0
                    ' With three or more commas, everything through the first comma is dropped
                    ' before splitting. For example, "A, 12 X ST, B, C" becomes "12 X ST, B, C".
                    ColLength = GetRowText.Length
                    For i = 1 To ColLength
                        If Mid(GetRowText, i, 1) = "," Then
                            commaCount = commaCount + 1
                        End If
                    Next
                    If commaCount >= 3 Then
                        ColIndex = GetRowText.IndexOf(",")
                        GetRowText = Trim(Mid(GetRowText, ColIndex + 2, 50)).Trim
                    End If
                    ' Splits at the first space: the part before is the candidate number and the
                    ' rest is the name. Math.Max absorbs the -1 from IndexOf, so a value with no
                    ' space gives an empty number and the whole text as the name. If the candidate
                    ' has no digit at all (Like "*#*"), the whole text is the name, so "OLD X RD"
                    ' is not split. "12 X ST, B, C" ends as number "12" and name "X ST" after the
                    ' comma cut.
                    ColIndex = GetRowText.IndexOf(" ")
                    StreetNumber = Trim(Mid(GetRowText, 1, Math.Max(ColIndex, 0))).Trim
                    StreetName = Trim(Mid(GetRowText, Math.Max(ColIndex, 0) + 1, 50)).Trim
                    If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(GetRowText, 1, 50)).Trim
                    If StreetName.Contains("-") Then
                        ColIndex = StreetName.IndexOf("-")
                        StreetName = Trim(Mid(StreetName, 1, ColIndex)).Trim
                    End If
                    If StreetName.Contains(",") Then
                        ColIndex = StreetName.IndexOf(",")
                        StreetName = Trim(Mid(StreetName, 1, ColIndex)).Trim
                    End If
                    Direction = "1"
                    CrossStreet = ""
                    ' A candidate that contains a digit but is not numeric, such as "12A", is
                    ' discarded, while the name stays split after it.
                    If Not IsNumeric(StreetNumber) Then
                        StreetNumber = ""
                    End If
                End If

            End If

            'Check for pre directional
            If Mid(StreetName, 1, 2).Contains("N ") Then
                ' The prefix checks run in sequence on the already-shortened name. A two-character
                ' check only matches a lone letter followed by a space. "NE X ST" is therefore
                ' left to the three-character NE check, which sets prefix NE and leaves "X ST".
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
            'Check for post directional
            ColLength = StreetName.Length
            ' The suffix checks look at the last three or two characters, using the length
            ' measured before any of them run, and need a name of at least four characters. "X ST
            ' NE" (7 characters) ends in " NE", giving suffix NE and name "X ST".
            If ColLength >= 4 Then
                If Mid(StreetName, ColLength - 2, 3).Contains(" NE") Then
                    StreetSuffix = "NE"
                    StreetName = Mid(StreetName, 1, ColLength - 3).Trim
                End If
                If Mid(StreetName, ColLength - 2, 3).Contains(" NW") Then
                    StreetSuffix = "NW"
                    StreetName = Mid(StreetName, 1, ColLength - 3).Trim
                End If
                If Mid(StreetName, ColLength - 2, 3).Contains(" SE") Then
                    StreetSuffix = "SE"
                    StreetName = Mid(StreetName, 1, ColLength - 3).Trim
                End If
                If Mid(StreetName, ColLength - 2, 3).Contains(" SW") Then
                    StreetSuffix = "SW"
                    StreetName = Mid(StreetName, 1, ColLength - 3).Trim
                End If
                If Mid(StreetName, ColLength - 1, 2).Contains(" N") Then
                    StreetSuffix = "N"
                    StreetName = Mid(StreetName, 1, ColLength - 2).Trim
                End If
                If Mid(StreetName, ColLength - 1, 2).Contains(" S") Then
                    StreetSuffix = "S"
                    StreetName = Mid(StreetName, 1, ColLength - 2).Trim
                End If
                If Mid(StreetName, ColLength - 1, 2).Contains(" E") Then
                    StreetSuffix = "E"
                    StreetName = Mid(StreetName, 1, ColLength - 2).Trim
                End If
                If Mid(StreetName, ColLength - 1, 2).Contains(" W") Then
                    StreetSuffix = "W"
                    StreetName = Mid(StreetName, 1, ColLength - 2).Trim
                End If
                'Check for street type
                ColLength = StreetName.Length
                ' The street type is the last word when it is two to four characters long, found
                ' by a space three, four or five positions from the end. "X ST" has its space at
                ' position 2, giving type "ST" and name "X"; "ABCD AVE" gives type "AVE" and name
                ' "ABCD".
                If ColLength >= 4 Then
                    If Mid(StreetName, ColLength - 2, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, ColLength - 1, 2).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, ColLength - 3).Trim
                        End If
                    ElseIf Mid(StreetName, ColLength - 3, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, ColLength - 2, 3).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, ColLength - 4).Trim
                        End If
                    ElseIf ColLength >= 5 AndAlso Mid(StreetName, ColLength - 4, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, ColLength - 3, 4).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, ColLength - 5).Trim
                        End If
                    End If
                End If
                ' A numeric last word stays in the name and is not kept as a type. "ROUTE 12"
                ' keeps its full name, and StreetType is cleared.
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try
            'Get CallerName
            RowIndex = 0
            GetRowText = ""
            ColLength = 0
            ColIndex = 0
            GetRowText = RawIncidentListBox.Items(RowIndex)
            ' The whole value row after the label becomes the caller name. If the label is absent,
            ' the last row is used.
            Do Until GetRowText.Contains("Caller Name:") Or RowIndex >= RowCount - 1
                GetRowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop

            GetRowText = RawIncidentListBox.Items(RowIndex)

            CallerName = GetRowText.Trim
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NAME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try
            'Get CallerPhone
            RowIndex = 0
            GetRowText = ""
            ColLength = 0
            ColIndex = 0
            GetRowText = RawIncidentListBox.Items(RowIndex)
            ' Same pattern for the phone: the row after the label, trimmed, with no digit
            ' filtering.
            Do Until GetRowText.Contains("Phone Number:") Or RowIndex >= RowCount - 1
                GetRowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            GetRowText = RawIncidentListBox.Items(RowIndex)

            CallerPhone = GetRowText.Trim

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try


        Try
            'Get Municipality
            RowIndex = 0
            GetRowText = ""
            ColLength = 0
            ColIndex = 0
            GetRowText = RawIncidentListBox.Items(RowIndex)
            ' The location row is found again because the address section cut its own copy down.
            ' The municipality is read from the untouched row.
            Do Until GetRowText.Contains("Event Location:") Or RowIndex >= RowCount - 1
                GetRowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            If GetRowText.Contains("Event Location:") Then GetRowText = RawIncidentListBox.Items(RowIndex) Else GetRowText = ""
            ColLength = GetRowText.Length
            If ColLength > 10 Then
                'May contain municipality 

                'filter out any unhandled data
                If StreetName.Contains("(") Then
                    ' StreetName from the address section is also cut at an opening parenthesis
                    ' here; the single-address branch above only cut at hyphens and commas.
                    ColIndex = StreetName.IndexOf("(")
                    StreetName = Trim(Mid(StreetName, 1, ColIndex)).Trim
                End If

                ' Anything from an opening square bracket onward is dropped before the
                ' municipality is located.
                If GetRowText.Contains("[") Then
                    ColIndex = GetRowText.IndexOf("[")
                    GetRowText = Trim(Mid(GetRowText, 1, ColIndex)).Trim
                End If
                If GetRowText.Contains("INTERSECTION:") Then
                    'Multiple street names. Get municipality
                    ColIndex = GetRowText.IndexOf("(")
                    ' For an intersection, the municipality is the text just after the first
                    ' opening parenthesis, up to 20 characters, cut at the closing one. "...
                    ' (TOWN) ..." gives "TOWN".
                    Municipality = Trim(Mid(GetRowText, ColIndex + 2, 20)).Trim
                    If Municipality.Contains(")") Then
                        ColIndex = Municipality.IndexOf(")")
                        Municipality = Trim(Mid(Municipality, 1, ColIndex)).Trim
                    End If

                Else
                    ' Otherwise the municipality is the text after the first hyphen, up to 20
                    ' characters, cut at any opening parenthesis. "12 X ST - TOWN (NOTE)" gives
                    ' "TOWN". Without a hyphen, Municipality stays empty and LookupZipCode does
                    ' nothing.
                    If GetRowText.Contains("-") Then
                        ColIndex = GetRowText.IndexOf("-")
                        Municipality = Trim(Mid(GetRowText, ColIndex + 2, 20)).Trim
                    End If
                    If Municipality.Contains("(") Then
                        ColIndex = Municipality.IndexOf("(")
                        Municipality = Trim(Mid(Municipality, 1, ColIndex)).Trim
                    End If
                End If
                ' One known village name is replaced by its short form before the zip lookup.
                Municipality = Municipality.Replace("POLAND VILLAGE", "POLAND")

            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try
            'Get Local Unit Times
            Dim UnitArray As String()
            ' Units are listed comma-separated in ApparatusTextBox. Split does not trim the
            ' entries, so any spaces around commas stay part of each unit.
            UnitArray = Split(ApparatusTextBox.Text, ",")


            RowIndex = 0
            GetRowText = ""
            TimeText = ""
            ColLength = 0
            ColIndex = 0

            GetRowText = RawIncidentListBox.Items(RowIndex)
            ' Every row is tested against every unit, and on a match the next nine rows are
            ' scanned for status rows. When units match on nearby rows the windows overlap, but
            ' each time keeps its earliest or latest value, so rescanning a row does not change
            ' it.
            Do Until RowIndex >= RowCount
                GetRowText = RawIncidentListBox.Items(RowIndex)
                For Each unit In UnitArray
                    If LineHasUnit(GetRowText, unit) Then
                        'We've found an Unit Unit
                        'Search next 9 lines of text for report
                        Dim SearchLine As Integer = 1
                        Do
                            ' Stops at the end of the list, so a unit near the last row scans
                            ' fewer than nine rows.
                            If RowIndex + SearchLine >= RowCount Then Exit Do
                            TimeText = RawIncidentListBox.Items(RowIndex + SearchLine)
                            Try
                                If TimeText.Contains("DISPATCHED") Then
                                    ' Time extraction: Mid from ColIndex - 2 takes six characters
                                    ' starting one character before the two-digit hour.
                                    ' "DISPATCHED 08:30" gives " 08:30", trimmed to "08:30". The
                                    ' earliest dispatch time wins by string comparison. If Mid or
                                    ' the date conversion throws, the empty Catch skips this
                                    ' keyword for the row.
                                    ColIndex = TimeText.IndexOf(":")
                                    If DispatchTime > Trim(Mid(TimeText, ColIndex - 2, 6)).Trim Or DispatchTime = "" Then
                                        DispatchTime = Trim(Mid(TimeText, ColIndex - 2, 6)).Trim
                                    End If
                                    ColIndex = TimeText.IndexOf("/")
                                    ' Dates use the same 11-character window as the Run Date, and
                                    ' the last matching row sets the date. A dispatch row also
                                    ' resets the other three dates to the dispatch date.
                                    DispatchDate = Trim(Mid(TimeText, ColIndex - 2, 11)).Trim
                                    DispatchDate = DispatchDate.ToShortDateString
                                    EnrouteDate = DispatchDate
                                    OnsceneDate = DispatchDate
                                    CloseDate = DispatchDate
                                End If
                            Catch
                            End Try

                            Try
                                If TimeText.Contains("ENROUTE") Then
                                    ColIndex = TimeText.IndexOf(":")
                                    ' The earliest enroute time wins, and its date comes from the
                                    ' same row.
                                    If EnrouteTime > Trim(Mid(TimeText, ColIndex - 2, 6)).Trim Or EnrouteTime = "" Then
                                        EnrouteTime = Trim(Mid(TimeText, ColIndex - 2, 6)).Trim
                                    End If
                                    ColIndex = TimeText.IndexOf("/")
                                    EnrouteDate = Trim(Mid(TimeText, ColIndex - 2, 11)).Trim
                                    EnrouteDate = EnrouteDate.ToShortDateString
                                End If
                            Catch
                            End Try

                            Try
                                ' Either wording counts as arrival, and the earliest time is kept.
                                If TimeText.Contains("ON SCENE") Or TimeText.Contains("ARRIVED") Then
                                    ColIndex = TimeText.IndexOf(":")
                                    If OnsceneTime > Trim(Mid(TimeText, ColIndex - 2, 6)).Trim Or OnsceneTime = "" Then
                                        OnsceneTime = Trim(Mid(TimeText, ColIndex - 2, 6)).Trim
                                    End If
                                    ColIndex = TimeText.IndexOf("/")
                                    OnsceneDate = Trim(Mid(TimeText, ColIndex - 2, 11)).Trim
                                    OnsceneDate = OnsceneDate.ToShortDateString
                                End If
                            Catch
                            End Try

                            Try
                                If TimeText.Contains("CLEAR") Then
                                    ColIndex = TimeText.IndexOf(":")
                                    ' The clear time keeps the latest value, the reverse of the
                                    ' other three, so the close time comes from the last unit to
                                    ' clear.
                                    If CloseTime < Trim(Mid(TimeText, ColIndex - 2, 6)).Trim Or CloseTime = "" Then
                                        CloseTime = Trim(Mid(TimeText, ColIndex - 2, 6)).Trim
                                    End If
                                    ColIndex = TimeText.IndexOf("/")
                                    CloseDate = Trim(Mid(TimeText, ColIndex - 2, 11)).Trim
                                    CloseDate = CloseDate.ToShortDateString
                                End If
                            Catch
                            End Try
                            ' SearchLine runs from 1 to 9, the nine rows after the unit row.
                            SearchLine = SearchLine + 1
                        Loop Until SearchLine > 9

                    End If
                Next

                RowIndex = RowIndex + 1

            Loop
        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try
            'Read Naritive
            RowIndex = 0
            GetRowText = ""
            ColLength = 0
            ColIndex = 0
            GetRowText = RawIncidentListBox.Items(RowIndex)
            Do Until RowIndex >= RowCount
                GetRowText = RawIncidentListBox.Items(RowIndex)
                ' The narrative is every raw row, trimmed and newline-joined, labels included.
                Naritive = Naritive & Trim(GetRowText) & vbNewLine
                RowIndex = RowIndex + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' Order matters: the number needs ReportYear, the zip lookup needs Municipality, and the
        ' duplicate check needs both incident numbers. UpdateDatabase then reads the
        ' DuplicateIncident flag set just before it.
        GetMaxIncidentNumber()
        LookupZipCode()
        PopulateIncidentListBox()
        CheckForDuplicates()
        UpdateDatabase()


    End Sub

    ''' <summary>
    ''' Parses the e-mail body rows, where a label and its value mostly share one row. Reports
    ''' without the completed-report title are rejected, and for one FDID value reports are filtered
    ''' by department. It then reads the sequence number, the status times after the response
    ''' section, the description, the caller and the location, each section in its own Try that logs
    ''' its failure. The same store chain as the PDF parser runs at the end.
    ''' </summary>
    Private Sub ParseIncidentTorlavex()
        Dim RowText As String = ""
        Dim ColIndex As Integer = 0
        Dim ColLength As Integer = 0
        Dim RowCount As Integer = RawIncidentListBox.Items.Count
        Dim RowIndex As Integer = 1

        IncidentNumber = String.Empty
        LocalIncidentNumber = String.Empty
        ReportYear = String.Empty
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
        CrossStreet = String.Empty
        Direction = "1"
        DispatchDate = Nothing
        DispatchTime = String.Empty
        EnrouteDate = Nothing
        EnrouteTime = String.Empty
        OnsceneDate = Nothing
        OnsceneTime = String.Empty
        CloseDate = Nothing
        CloseTime = String.Empty
        CallerName = String.Empty
        CallerPhone = String.Empty
        Naritive = String.Empty

        Dim dummy As Integer = 0

        Try
            'is this the close rage file for the incident
            RowIndex = 0
            RowText = ""
            RowText = RawIncidentListBox.Items(RowIndex)
            ' The title row itself is tested here. A report without it is logged and dropped, and
            ' the unknown-sender box is left unchanged.
            Do Until RowText.Contains("Completed Incident Report") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            If RowText.Contains("Completed Incident Report") Then
                'Report contains the closing incident information
            Else
                'Report does not contain the closing incident information. Delete Incident
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING REPORT TITLE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            ' Only for this FDID value are reports filtered by the marker text. The marker must
            ' appear on one of the two rows after the CaseNumber label, or nothing is stored.
            If FDID = "33021" Then
                'what department do these incident belongs to
                RowIndex = 0
                RowText = ""
                RowText = RawIncidentListBox.Items(RowIndex)
                Do Until RowText.Contains("CaseNumber") Or RowIndex >= RowCount - 1
                    RowText = RawIncidentListBox.Items(RowIndex)
                    RowIndex = RowIndex + 1
                Loop
                RowText = RawIncidentListBox.Items(RowIndex)
                If RowText.Contains("NEHF") Then
                    'Report contained NEHF Fire ID
                Else
                    ' RowIndex already points one past the label, so this reads the second row
                    ' after it. If the label is missing, RowIndex is the last row and this index
                    ' is out of range; the Catch reports that and exits.
                    RowText = RawIncidentListBox.Items(RowIndex + 1)
                    If RowText.Contains("NEHF") Then
                        'Report contained NEHF Fire ID in next row
                    Else
                        'Report does not contain the incident for this department
                        LogListBox.Items.Add("Department was not assigned to this incident")
                        LogListBox.Items.Add("")
                        Exit Sub
                    End If

                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CASE NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        ' For this FDID value the municipality is preset. The location section below replaces it
        ' when the address row contains a comma.
        If FDID = "33033" Then
            Municipality = "REMSEN"
        End If

        Try
            'Get Local Sequence Number
            RowIndex = 0
            RowText = ""
            ColLength = 0
            ColIndex = 0
            RowText = RawIncidentListBox.Items(RowIndex)
            ' This loop has no row limit. A body without the label runs past the last row, and the
            ' Catch below logs the out-of-range error and leaves the number empty.
            Do Until RowText.Contains("SequenceNumber:")
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            ColLength = RowText.Length
            If ColLength > 10 Then
                If RowText.Contains("SequenceNumber:") Then
                    ColIndex = RowText.IndexOf("SequenceNumber:")
                    ' "SequenceNumber:" is 15 characters, so ColIndex + 17 starts one character
                    ' past the colon, skipping a single separator. Up to 12 characters are taken.
                    LocalIncidentNumber = Trim(Mid(RowText, ColIndex + 17, 12)).Trim
                    ' ReportYear is characters 6 and 7 of the sequence number, so "ABCDEyy12345"
                    ' gives "yy".
                    ReportYear = Trim(Mid(LocalIncidentNumber, 6, 2)).Trim
                Else
                    LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER")
                    LogListBox.Items.Add("")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try


        Dim LastRowIndex As Integer = 0
        Try
            ' Today's date is the fallback for every milestone date when no status row is found
            ' below.
            DispatchDate = Now.ToShortDateString
            EnrouteDate = Now.ToShortDateString
            OnsceneDate = Now.ToShortDateString
            CloseDate = Now.ToShortDateString
            RowText = ""
            ColLength = 0
            ColIndex = 0
            RowIndex = 0
            RowText = RawIncidentListBox.Items(RowIndex)
            ' Finds the start of the status section under any of three headings. LastRowIndex is
            ' then one past the heading, or the last row, and each status search below starts
            ' there, so earlier mentions of the same words are ignored.
            Do Until RowText.Contains("Response State Logs") Or RowText.Contains("Response Statuses") Or
                RowText.Contains("Handling Units") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            LastRowIndex = RowIndex
        Catch
        End Try

        Try
            ColLength = 0
            ColIndex = 0
            RowIndex = LastRowIndex
            RowText = RawIncidentListBox.Items(RowIndex)
            ' Two-step search: first the row containing the status word, then the first row from
            ' there containing a slash, which may be the status row itself. The time is taken
            ' around the first colon on that row.
            Do Until RowText.Contains("Dispatched") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            Do Until RowText.Contains("/") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            ColLength = RowText.Length
            ' Rows of 15 characters or fewer are treated as having no timestamp. With the slash at
            ' 0-based index p, Mid from p - 1 starts two characters before the slash, at the
            ' month's first digit, and ten characters cover "MM/DD/YYYY". Likewise the time is the
            ' five characters from the hour, "HH:MM".
            If ColLength > 15 Then
                ColIndex = RowText.IndexOf("/")
                DispatchDate = Trim(Mid(RowText, ColIndex - 1, 10)).Trim
                DispatchDate = DispatchDate.ToShortDateString
                ColIndex = RowText.IndexOf(":")
                DispatchTime = Trim(Mid(RowText, ColIndex - 1, 5)).Trim
                EnrouteDate = DispatchDate
                OnsceneDate = DispatchDate
                CloseDate = DispatchDate
            Else
                ' When no usable Dispatched row is found, a Req_Dispatch status is searched for
                ' from the same section start.
                ColLength = 0
                ColIndex = 0
                RowIndex = LastRowIndex

                RowText = RawIncidentListBox.Items(RowIndex)
                Do Until RowText.Contains("Req_Dispatch") Or RowIndex >= RowCount - 1
                    RowText = RawIncidentListBox.Items(RowIndex)
                    RowIndex = RowIndex + 1
                Loop
                Do Until RowText.Contains("/") Or RowIndex >= RowCount - 1
                    RowText = RawIncidentListBox.Items(RowIndex)
                    RowIndex = RowIndex + 1
                Loop
                ColLength = RowText.Length
                If ColLength > 15 Then
                    ColIndex = RowText.IndexOf("/")
                    DispatchDate = Trim(Mid(RowText, ColIndex - 1, 10)).Trim
                    DispatchDate = DispatchDate.ToShortDateString
                    ColIndex = RowText.IndexOf(":")
                    DispatchTime = Trim(Mid(RowText, ColIndex - 1, 5)).Trim
                    EnrouteDate = DispatchDate
                    OnsceneDate = DispatchDate
                    CloseDate = DispatchDate
                End If
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING DISPATCH DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            ColLength = 0
            ColIndex = 0
            RowIndex = LastRowIndex
            RowText = RawIncidentListBox.Items(RowIndex)
            ' Same search and extraction as dispatch, for the enroute status. When nothing is
            ' found, the date stays the dispatch date and the time stays empty.
            Do Until RowText.Contains("Enroute") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            Do Until RowText.Contains("/") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            ColLength = RowText.Length
            If ColLength > 15 Then
                ColIndex = RowText.IndexOf("/")
                EnrouteDate = Trim(Mid(RowText, ColIndex - 1, 10)).Trim
                EnrouteDate = EnrouteDate.ToShortDateString
                ColIndex = RowText.IndexOf(":")
                EnrouteTime = Trim(Mid(RowText, ColIndex - 1, 5)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING ENROUTE DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            ColLength = 0
            ColIndex = 0
            RowIndex = LastRowIndex
            RowText = RawIncidentListBox.Items(RowIndex)
            ' Same search and extraction for the on-scene status.
            Do Until RowText.Contains("On Scene") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            Do Until RowText.Contains("/") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            ColLength = RowText.Length
            If ColLength > 15 Then
                ColIndex = RowText.IndexOf("/")
                OnsceneDate = Trim(Mid(RowText, ColIndex - 1, 10)).Trim
                OnsceneDate = OnsceneDate.ToShortDateString
                ColIndex = RowText.IndexOf(":")
                OnsceneTime = Trim(Mid(RowText, ColIndex - 1, 5)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING ONSCENE DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            RowIndex = LastRowIndex
            RowText = RawIncidentListBox.Items(RowIndex)
            ' The Terminated status supplies the close date and time.
            Do Until RowText.Contains("Terminated") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            Do Until RowText.Contains("/") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            ColLength = RowText.Length
            If ColLength > 15 Then
                ColIndex = RowText.IndexOf("/")
                CloseDate = Trim(Mid(RowText, ColIndex - 1, 10)).Trim
                CloseDate = CloseDate.ToShortDateString
                ColIndex = RowText.IndexOf(":")
                CloseTime = Trim(Mid(RowText, ColIndex - 1, 5)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CLODE DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            'Get the Incident Description
            RowIndex = 0
            RowText = ""
            ColLength = 0
            ColIndex = 0
            RowText = RawIncidentListBox.Items(RowIndex)
            ' The description is read from the label row itself: the text after the first colon,
            ' up to 50 characters.
            Do Until RowText.Contains("Response Type:") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            ColLength = RowText.Length
            If ColLength > 10 Then
                ColIndex = RowText.IndexOf(":")
                Description = Trim(Mid(RowText, ColIndex + 2, 50)).Trim
                ' When the word "Creation" follows on the same row and the text is over ten
                ' characters, only the part before that word is kept.
                If Description.Contains("Creation") Then
                    ColLength = Description.Length
                    If ColLength > 10 Then
                        dummy = Description.IndexOf("Creation")
                        Description = Trim(Mid(Description, 1, dummy)).Trim
                    End If
                End If

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            'Get CallerName
            RowIndex = 0
            RowText = ""
            ColLength = 0
            ColIndex = 0
            dummy = 0
            RowText = RawIncidentListBox.Items(RowIndex)

            Do Until RowText.Contains("CallerName:") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            ColLength = RowText.Length
            If ColLength > 10 Then
                If RowText.Contains("CallerName:") Then
                    ColIndex = RowText.IndexOf("CallerName:")
                    ' "CallerName:" is 11 characters, so ColIndex + 13 skips the colon and one
                    ' separator. Up to 30 characters are taken, then cut before "PhoneNumber:",
                    ' which can follow on the same row.
                    CallerName = Trim(Mid(RowText, ColIndex + 13, 30)).Trim
                    If CallerName.Contains("PhoneNumber:") Then
                        dummy = CallerName.IndexOf("PhoneNumber:")
                        CallerName = Trim(Mid(CallerName, 1, dummy)).Trim
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NAME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            'Get CallerPhone
            RowIndex = 0
            RowText = ""
            ColLength = 0
            ColIndex = 0
            RowText = RawIncidentListBox.Items(RowIndex)

            Do Until RowText.Contains("PhoneNumber:") Or RowIndex >= RowCount - 1
                RowText = RawIncidentListBox.Items(RowIndex)
                RowIndex = RowIndex + 1
            Loop
            ColLength = RowText.Length
            If ColLength > 10 Then
                If RowText.Contains("PhoneNumber:") Then
                    ColIndex = RowText.IndexOf("PhoneNumber:")
                    ' "PhoneNumber:" is 12 characters, so ColIndex + 14 skips one separator after
                    ' the colon, and ten characters are taken. "PhoneNumber: NNNNNNNNNN X" gives
                    ' the ten N characters.
                    CallerPhone = Trim(Mid(RowText, ColIndex + 14, 10)).Trim
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            'Get the Incident Location
            'If it contains an  intersection (An &) then
            'Use the 1st street only(Ignore the intersection)
            RowIndex = 0
            RowText = ""
            ColLength = 0
            ColIndex = 0
            RowText = RawIncidentListBox.Items(RowIndex)
            ' RowIndex stops growing at RowCount, so without a "Location:" row the next read is
            ' out of range. The Catch logs that and the address stays empty.
            Do Until RowText.Contains("Location:")
                RowText = RawIncidentListBox.Items(RowIndex)
                If RowIndex < RowCount Then RowIndex = RowIndex + 1
            Loop

            ColLength = RowText.Length
            If ColLength > 10 Then
                If RowText.Contains(":") Then
                    ColIndex = RowText.IndexOf(":")
                    ' Keeps up to 90 characters after the first colon, then trims.
                    RowText = Trim(Mid(RowText, ColIndex + 2, 90)).Trim
                End If
            End If
            Dim MuniSplit As String = String.Empty

            ColLength = RowText.Length
            If ColLength > 10 Then
                ' Split at commas: the first part is the street address and the second the
                ' municipality; any further parts are ignored. "12 X ST, TOWN" gives address "12 X
                ' ST" and municipality "TOWN". Without a comma, Municipality keeps its earlier
                ' value.
                If RowText.Contains(",") Then
                    'Split the address and muni at first comma
                    Dim columns = RowText.Split(","c)
                    MuniSplit = Trim(columns(0))
                    Municipality = Trim(columns(1))
                Else
                    MuniSplit = RowText.Trim
                End If

            End If
            ' The word VILLAGE is removed and the rest trimmed, so "TOWN VILLAGE" becomes "TOWN".
            If Municipality.Contains("VILLAGE") Then
                Municipality = Trim(Municipality.Replace("VILLAGE", ""))
            End If
            ' A slash marks an intersection. The text before the first slash is the street, the
            ' text after it the cross street, and no house number is kept.
            If MuniSplit.Contains("/") Then
                'Split the streets at the street slash
                Dim columns = MuniSplit.Split("/"c)
                StreetName = Trim(columns(0))
                CrossStreet = Trim(columns(1))
                StreetNumber = ""
                Direction = "2"

            Else
                ' Otherwise the first word is the number and the rest the name, so "12 X ST" gives
                ' "12" and "X ST".
                If MuniSplit.Contains(" ") Then
                    ColIndex = MuniSplit.IndexOf(" ")
                    StreetNumber = Trim(Mid(MuniSplit, 1, ColIndex)).Trim
                    StreetName = Trim(Mid(MuniSplit, ColIndex + 2, 90)).Trim
                    CrossStreet = ""
                    Direction = "1"
                End If
                ' A non-numeric first word is dropped as a number. If it has no digit at all, the
                ' whole address becomes the name: "OLD X RD" stays whole, while "12A X RD" keeps
                ' "X RD" as the name. An address with no space ends up entirely as the name.
                If Not IsNumeric(StreetNumber) Then
                    If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(MuniSplit, 1, 90)).Trim
                    StreetNumber = ""
                End If
            End If

            'Check for pre directional
            If Mid(StreetName, 1, 2).Contains("N ") Then
                ' The directional and street-type steps follow ParseIncidentGalnolix, except that
                ' each Mid here keeps at most 50 characters.
                StreetPrefix = "N"
                StreetName = Mid(StreetName, 3, 50).Trim
            End If
            If Mid(StreetName, 1, 2).Contains("S ") Then
                StreetPrefix = "S"
                StreetName = Mid(StreetName, 3, 50).Trim
            End If
            If Mid(StreetName, 1, 2).Contains("E ") Then
                StreetPrefix = "E"
                StreetName = Mid(StreetName, 3, 50).Trim
            End If
            If Mid(StreetName, 1, 2).Contains("W ") Then
                StreetPrefix = "W"
                StreetName = Mid(StreetName, 3, 50).Trim
            End If
            If Mid(StreetName, 1, 3).Contains("NE ") Then
                StreetPrefix = "NE"
                StreetName = Mid(StreetName, 4, 50).Trim
            End If
            If Mid(StreetName, 1, 3).Contains("NW ") Then
                StreetPrefix = "NW"
                StreetName = Mid(StreetName, 4, 50).Trim
            End If
            If Mid(StreetName, 1, 3).Contains("SE ") Then
                StreetPrefix = "SE"
                StreetName = Mid(StreetName, 4, 50).Trim
            End If
            If Mid(StreetName, 1, 3).Contains("SW ") Then
                StreetPrefix = "SW"
                StreetName = Mid(StreetName, 4, 50).Trim
            End If
            'Check for post directional
            ColLength = StreetName.Length
            ' The suffix checks use the length measured before they run, and need at least four
            ' characters.
            If ColLength >= 4 Then
                If Mid(StreetName, ColLength - 2, 3).Contains(" NE") Then
                    StreetSuffix = "NE"
                    StreetName = Mid(StreetName, 1, ColLength - 3).Trim
                End If
                If Mid(StreetName, ColLength - 2, 3).Contains(" NW") Then
                    StreetSuffix = "NW"
                    StreetName = Mid(StreetName, 1, ColLength - 3).Trim
                End If
                If Mid(StreetName, ColLength - 2, 3).Contains(" SE") Then
                    StreetSuffix = "SE"
                    StreetName = Mid(StreetName, 1, ColLength - 3).Trim
                End If
                If Mid(StreetName, ColLength - 2, 3).Contains(" SW") Then
                    StreetSuffix = "SW"
                    StreetName = Mid(StreetName, 1, ColLength - 3).Trim
                End If
                If Mid(StreetName, ColLength - 1, 2).Contains(" N") Then
                    StreetSuffix = "N"
                    StreetName = Mid(StreetName, 1, ColLength - 2).Trim
                End If
                If Mid(StreetName, ColLength - 1, 2).Contains(" S") Then
                    StreetSuffix = "S"
                    StreetName = Mid(StreetName, 1, ColLength - 2).Trim
                End If
                If Mid(StreetName, ColLength - 1, 2).Contains(" E") Then
                    StreetSuffix = "E"
                    StreetName = Mid(StreetName, 1, ColLength - 2).Trim
                End If
                If Mid(StreetName, ColLength - 1, 2).Contains(" W") Then
                    StreetSuffix = "W"
                    StreetName = Mid(StreetName, 1, ColLength - 2).Trim
                End If
                'Check for street type
                ColLength = StreetName.Length
                ' The street type is a last word of two to four characters. A numeric last word
                ' stays in the name and is cleared as a type.
                If ColLength >= 4 Then
                    If Mid(StreetName, ColLength - 2, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, ColLength - 1, 2).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, ColLength - 3).Trim
                        End If
                    ElseIf Mid(StreetName, ColLength - 3, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, ColLength - 2, 3).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, ColLength - 4).Trim
                        End If
                    ElseIf ColLength >= 5 AndAlso Mid(StreetName, ColLength - 4, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, ColLength - 3, 4).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, ColLength - 5).Trim
                        End If
                    End If
                End If
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try
            'Read Naritive
            RowIndex = 0
            RowText = ""
            ColLength = 0
            ColIndex = 0
            RowText = RawIncidentListBox.Items(RowIndex)
            ' As in the PDF parser, the narrative is every raw row, trimmed and newline-joined.
            Do Until RowIndex >= RowCount
                RowText = RawIncidentListBox.Items(RowIndex)
                Naritive = Naritive & Trim(RowText) & vbNewLine
                RowIndex = RowIndex + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' Same fixed order as the PDF parser, because each step reads fields set by an earlier
        ' one.
        GetMaxIncidentNumber()
        LookupZipCode()
        PopulateIncidentListBox()
        CheckForDuplicates()
        UpdateDatabase()


    End Sub

    ''' <summary>
    ''' Fills State and ZipCode from City_ZipCodeList for the current customer and the parsed
    ''' Municipality. With no match both stay empty from the parse reset; if several rows match, the
    ''' last one read wins.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            ' Look up ZipCode
            If Municipality.Length >= 2 Then
                Dim SQLconnection As New MySqlConnection(MysqlDatabaseConnectionString)

                SQLconnection.Open()

                Dim sSQL As String = "SELECT State, ZipCode" &
                    " FROM City_ZipCodeList" &
                    " WHERE Customers_CustomerID = @CustomerID" &
                    " AND City_ZipCodeList.City = @City"

                Dim cmd As MySqlCommand = New MySqlCommand(sSQL, SQLconnection)
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                cmd.Parameters.AddWithValue("@City", Municipality)
                'Create datareader and execute sql command

                Dim ReadCityRecord As MySqlDataReader = cmd.ExecuteReader(Data.CommandBehavior.CloseConnection)
                ' The reader was opened with CloseConnection, so closing it also closes the
                ' connection.
                If ReadCityRecord.HasRows Then
                    While ReadCityRecord.Read
                        State = ReadCityRecord("State").ToString
                        ZipCode = ReadCityRecord("ZipCode").ToString
                    End While
                End If
                ReadCityRecord.Close()
                SQLconnection.Close()
                cmd.Dispose()
                SQLconnection.Dispose()
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the next incident number for ReportYear: one more than the highest stored
    ''' IncidentNFIRS whose first two characters equal the year. When none exist, it is the year
    ''' followed by 00001.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try
            ' An empty ReportYear matches no stored rows, so the result is just "00001".
            IncidentNumber = ReportYear & "00001"
            Dim SQLconnection As New MySqlConnection(MysqlDatabaseConnectionString)

            SQLconnection.Open()

            Dim sSQL As String = "SELECT MAX(IncidentNFIRS)" &
                " FROM Incidents" &
                " WHERE Left(IncidentNFIRS,2) = @ReportYear" &
                " AND Customers_CustomerID = @CustomerID"

            Dim cmd As MySqlCommand = New MySqlCommand(sSQL, SQLconnection)
            cmd.Parameters.AddWithValue("@ReportYear", ReportYear)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            ' A null MAX, when no rows match, fails IsNumeric and leaves the default number in
            ' place.
            If IsNumeric(cmd.ExecuteScalar) Then
                Dim MaxIncidentNumber As Integer = cmd.ExecuteScalar
                MaxIncidentNumber = MaxIncidentNumber + 1
                ' The incremented value is stored as its integer text, so a stored maximum of
                ' 3100041 gives "3100042", with no leading zeros.
                IncidentNumber = MaxIncidentNumber.ToString
            End If
            SQLconnection.Close()

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Sets DuplicateIncident when the customer already has an incident with the same local number,
    ''' or with the number just generated. A database error sets IncidentStoreFailed so the mail is
    ''' kept on the server; DuplicateIncident stays False, so UpdateDatabase still attempts the
    ''' insert.
    ''' </summary>
    Private Sub CheckForDuplicates()
        ' Fnd out if the Incident already exists
        Try
            DuplicateIncident = False

            ' A local number shorter than two characters skips the query and counts as not a
            ' duplicate.
            If LocalIncidentNumber.Length >= 2 Then
                Dim SQLcd As MySqlCommand
                Dim SQLdr As MySqlDataReader

                Dim SQLconnection As New MySqlConnection(MysqlDatabaseConnectionString)
                SQLconnection.Open()
                Dim sSQL As String = "SELECT LocalIncidentNumber, IncidentNFIRS " &
                    " FROM Incidents" &
                    " WHERE (LocalIncidentNumber = @LocalIncidentNumber" &
                    " OR IncidentNFIRS = @IncidentNFIRS)" &
                    " AND Customers_CustomerID = @CustomerID"
                'Connect to database and get existing row for update
                SQLcd = New MySqlCommand(sSQL, SQLconnection)
                SQLcd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
                SQLcd.Parameters.AddWithValue("@IncidentNFIRS", IncidentNumber)
                SQLcd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                SQLdr = SQLcd.ExecuteReader(Data.CommandBehavior.CloseConnection)
                ' Any returned row is enough; the values read are not examined.
                If SQLdr.HasRows Then
                    DuplicateIncident = True
                Else
                    DuplicateIncident = False
                End If
                SQLconnection.Close()
                SQLcd.Dispose()
                SQLconnection.Dispose()
            End If
        Catch ex As Exception
            IncidentStoreFailed = True
            MessageBox.Show(ex.Message,
                            "Error Checking for Duplicate Incidents",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Appends a readable summary of the parsed fields to IncidentListBox and logs the import. It
    ''' runs before the duplicate check, so a report later skipped as a duplicate is still listed
    ''' here.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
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
            'There may not be any imported data
        End Try


    End Sub

    ''' <summary>
    ''' Inserts one Incidents row from the parsed fields unless DuplicateIncident is set. A
    ''' duplicate is only logged and leaves IncidentStoreFailed False, so the caller deletes the
    ''' message. An insert error sets the flag, so the message stays for the next run.
    ''' </summary>
    Private Sub UpdateDatabase()
        ' Write Incident Report to the Database
        Try
            If DuplicateIncident Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim SQLconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' All values are bound as typed parameters: the four milestone dates as Date, the
            ' times and text as VarChar, and the narrative as LongText.
            Dim sSQL As String = "INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, LocalIncidentNumber," &
                " DispatchDateNFIRS, DispatchTimeNFIRS, EnrouteDateNFIRS, EnrouteTimeNFIRS, OnSceneDateNFIRS," &
                " OnsceneTimeNFIRS, CloseDateNFIRS, CloseTimeNFIRS, LocNumberPost, LocPrefix," &
                " LocStreetName, LocSuffix, LocStreetType, LocCrossStreet, IncidentDescription, Name, Phone," &
                " City, State, ZipCode, Appartment, RipAndRun, Direction, MyFDIDNumber, MyState)" &
                " VALUES  (@Customers_CustomerID, @IncidentNFIRS, @LocalIncidentNumber, @DispatchDate, @DispatchTime," &
                " @EnrouteDate, @EnrouteTime , @OnSceneDate, @OnsceneTime, @CloseDate, @CloseTime, @StreetNumber," &
                " @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @CrossStreet, @IncidentDescription," &
                " @CallerName, @CallerPhoneNumber, @City, @State, @ZipCode, @Appartment, @RipAndRun, @Direction," &
                " @MyFDIDNumber, @MyState)"

            Dim cmd As MySqlCommand = New MySqlCommand(sSQL, SQLconnection)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            cmd.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarChar).Value = IncidentNumber
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            cmd.Parameters.Add("@DispatchDate", MySqlDbType.Date).Value = DispatchDate
            cmd.Parameters.Add("@DispatchTime", MySqlDbType.VarChar).Value = DispatchTime
            cmd.Parameters.Add("@EnrouteDate", MySqlDbType.Date).Value = EnrouteDate
            cmd.Parameters.Add("@EnrouteTime", MySqlDbType.VarChar).Value = EnrouteTime
            cmd.Parameters.Add("@OnsceneDate", MySqlDbType.Date).Value = OnsceneDate
            cmd.Parameters.Add("@OnsceneTime", MySqlDbType.VarChar).Value = OnsceneTime
            cmd.Parameters.Add("@CloseDate", MySqlDbType.Date).Value = CloseDate
            cmd.Parameters.Add("@CloseTime", MySqlDbType.VarChar).Value = CloseTime
            cmd.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            cmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            cmd.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            cmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            cmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            cmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            cmd.Parameters.Add("@IncidentDescription", MySqlDbType.VarChar).Value = Description
            cmd.Parameters.Add("@CallerName", MySqlDbType.VarChar).Value = CallerName
            cmd.Parameters.Add("@CallerPhoneNumber", MySqlDbType.VarChar).Value = CallerPhone
            cmd.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality
            cmd.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            cmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            cmd.Parameters.Add("@Appartment", MySqlDbType.VarChar).Value = Apt
            cmd.Parameters.Add("@RipAndRun", MySqlDbType.LongText).Value = Naritive
            cmd.Parameters.Add("@Direction", MySqlDbType.VarChar).Value = Direction
            cmd.Parameters.Add("@MyFDIDNumber", MySqlDbType.VarChar).Value = FDID
            ' MyState is a fixed state code, not the State found by LookupZipCode.
            cmd.Parameters.Add("@MyState", MySqlDbType.VarChar).Value = "NY"

            SQLconnection.Open()

            ' The Finally closes the connection even when the insert throws; the exception then
            ' reaches the outer Catch.
            Try
                cmd.ExecuteNonQuery()
            Finally
                SQLconnection.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
        Catch ex As Exception
            IncidentStoreFailed = True
            LogListBox.Items.Add("DATABASE WRITE ERROR " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Commits pending edits on the fire-station binding, then writes every changed table in the
    ''' dataset back through the table adapter manager. A beep confirms success, and any error is
    ''' shown.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Validate()
            Me.FireStationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()

        Catch ex As Exception
            MessageBox.Show(ex.Message,
                            "Save Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)

            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Re-applies the Admin or normal button layout from the Load handler whenever this box's text
    ''' changes.
    ''' </summary>
    Private Sub SubjectFilterTextBox3_TextChanged(sender As Object, e As EventArgs) Handles SubjectFilterTextBox3.TextChanged
        Try
            Dim PopSubjectFilter As String = (SubjectFilterTextBox.Text)

            If PopSubjectFilter = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
                ParseIncidentButton2.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
                ParseIncidentButton2.Visible = False
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Reprocesses whatever is in the PDF scratch file without contacting the mail server. The
    ''' parse still numbers, checks and inserts the incident, then frmIncidents is refreshed if its
    ''' window exists.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click

        Try
            'test code
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()

            ReadIncidentGalnolix()
            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If
        Catch
            'Maybe an incident was not selected

        End Try
    End Sub
    ''' <summary>
    ''' Same as the PDF parse button, but for the saved message body.
    ''' </summary>
    Private Sub ParseIncidentButton2_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton2.Click

        Try
            'test code
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()

            ReadIncidentTorlavex()
            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If
        Catch
            'Maybe an incident was not selected

        End Try
    End Sub

    ''' <summary>
    ''' Re-enables and shows frmIncidents as this form closes, when that form's window exists.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            'test code
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Disposes the form once it is closed. The next use of the default instance then gets a new
    ''' form, which copies the login values afresh.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
