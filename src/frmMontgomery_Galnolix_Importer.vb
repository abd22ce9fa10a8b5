Imports System.IO
Imports MySql.Data.MySqlClient
Imports MailBee
Imports MailBee.Imap
Imports MailBee.Global
Imports MailBee.Pop3Mail

''' <summary>
''' Windows form that pulls incident emails from a POP3 mailbox, turns each one into one row of the
''' Incidents table, and shows the raw lines, the parsed fields and a running log in three list
''' boxes. Incident values are kept in the form's fields from parsing through storage, so only one
''' message is handled at a time.
''' </summary>
Public Class frmMontgomery_Galnolix_Importer

    ''' <summary>
    ''' Captured once, when the form instance is built, like the other frmLogin values here; later
    ''' changes on the login form are not seen by this form.
    ''' </summary>
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Each database method opens its own short-lived connection from this string.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Limits every query and insert to one customer: the station row, the incident number lookup,
    ''' the zip lookup, the duplicate check and the new Incidents row.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Fixed scratch file that is rewritten for each accepted message. ReadIncidentMontgomery reads
    ''' it back, and ParseIncidentButton2_Click re-parses whatever the last message left here.
    ''' </summary>
    Friend MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Fixed scratch path for the PDF that ReadIncidentGalnolix extracts text from. It is truncated
    ''' before each Galnolix message, so a message without a PDF cannot reuse an older one.
    ''' </summary>
    Friend AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.pdf"

    ''' <summary>
    ''' Generated by GetMaxIncidentNumber, not read from the message; LocalIncidentNumber holds the
    ''' number taken from the report.
    ''' </summary>
    Friend IncidentNumber As String = String.Empty
    Friend LocalIncidentNumber As String = String.Empty
    ''' <summary>
    ''' Two-digit year ("yy") of the dispatch date. It prefixes generated incident numbers and
    ''' selects which stored numbers GetMaxIncidentNumber compares against.
    ''' </summary>
    Friend ReportYear As String = String.Empty
    ''' <summary>
    ''' After parsing, the dates carry no time of day. The matching times are kept separately as
    ''' "HH:MM" text, so the earliest or latest can be picked by plain string comparison.
    ''' </summary>
    Friend DispatchDate As DateTime
    Friend DispatchTime As String = String.Empty
    Friend EnrouteDate As DateTime
    Friend EnrouteTime As String = String.Empty
    Friend OnsceneDate As DateTime
    Friend OnsceneTime As String = String.Empty
    Friend CloseDate As DateTime
    Friend CloseTime As String = String.Empty
    ''' <summary>
    ''' Starts as Nothing, unlike the other strings; both parsers reset it to String.Empty before
    ''' LookupZipCode reads its Length.
    ''' </summary>
    Friend Municipality As String
    Friend ZipCode As String = String.Empty
    ''' <summary>
    ''' Set only by LookupZipCode, together with ZipCode, from the City_ZipCodeList table.
    ''' </summary>
    Friend State As String = String.Empty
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
    ''' <summary>
    ''' Whole report text, one trimmed raw line per CRLF-ended line, stored in the RipAndRun column.
    ''' </summary>
    Friend Naritive As String = String.Empty
    ''' <summary>
    ''' Set to "1" for a numbered street address and to "2" when the location is an intersection
    ''' with a cross street; both parsers start from "1".
    ''' </summary>
    Friend Direction As String = String.Empty
    Friend FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Set only by CheckForDuplicates and read by UpdateDatabase, which skips the insert while it
    ''' is True.
    ''' </summary>
    Friend DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Cleared at the start of each Read method and set when the duplicate check or the insert
    ''' throws. GetMailButton_Click leaves the message on the server while it is True, so a later
    ''' run can retry it.
    ''' </summary>
    Friend IncidentStoreFailed As Boolean = False

    ''' <summary>
    ''' Clears the three list boxes, sets up MailBee, loads this customer's FireStation row and
    ''' chooses which buttons to show, then checks the database.
    ''' </summary>
    Private Sub frmMontgomery_Galnolix_Importer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            ' The license has to be set on the library's global settings before
            ' GetMailButton_Click creates any Pop3 object.
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            ' Loads only the current customer's station row into the typed dataset; PicSave_Click
            ' writes changes to it back.
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, GlobalCustomerID)

            ' Exactly "Admin" (case-sensitive) switches the form to manual mode. The mailbox fetch
            ' is hidden, and the two buttons that re-parse the saved scratch files are shown.
            If SubjectFilterTextBox3.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
                ParseIncidentButton2.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
                ParseIncidentButton2.Visible = False
            End If

            ' Runs last, so a failed connection leaves GetMailButton disabled even though it was
            ' just made visible.
            TestDatabaseConnection()

            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Opens and closes one throwaway connection. GetMailButton is enabled only after the open
    ''' succeeds, so an import cannot start against a database that cannot be reached.
    ''' </summary>
    Private Sub TestDatabaseConnection()

        Try
            GetMailButton.Enabled = False

            Dim TestConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            TestConnection.Open()
            TestConnection.Close()
            TestConnection.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Refresh()

            Exit Sub
        Catch ex As Exception
            ' The button is not enabled again here, so the import cannot be started from this form
            ' instance after a failed test.
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Main import loop. It connects, inspects at most the first 25 messages and routes each one by
    ''' exact sender address: the first address goes to the Galnolix parser (PDF attachment) and the
    ''' second to the Montgomery parser (plain body). Mail from anyone else is deleted. Handled
    ''' messages are deleted unless storing failed. At the end it refreshes frmIncidents if that
    ''' form's window exists.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        ' Declared outside the Try so the Finally block can still disconnect it after any
        ' exception.
        Dim pop As Pop3 = Nothing

        Try

            ' Checks only that some network interface is up, not that the mail host answers; a bad
            ' host fails later in Connect and ends in the Catch.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            ' Assigning the Integer 0 to Text relies on implicit conversion to "0".
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0

            LogListBox.Items.Add("Import Started")
            Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Refresh()

            pop = New Pop3
            Dim LastEmail As Integer = 1
            Dim popHost As String = PopHostTextBox.Text
            Dim userName As String = UserNameTextBox.Text
            Dim userPassword As String = PasswordTextBox.Text
            Dim acceptEmailFrom As String = AcceptEmailFromTextBox.Text
            Dim SubjectFilter = SubjectFilterTextBox2.Text
            Dim acceptEmailFrom2 As String = AcceptEmailFromTextBox3.Text
            Dim SubjectFilter2 = SubjectFilterTextBox3.Text
            ' The numeric control's decimal value is narrowed to Integer here.
            Dim popPort As Integer = popPortNumber.Value
            Dim senderAddress As String = String.Empty
            Dim receiver As String = String.Empty
            Dim subject As String = String.Empty
            Dim ProcessedCount As Integer = 0
            Dim UnknowSenderCount As Integer = 0
            ' Upper limit on the messages handled per click. With 40 waiting, messages 1 to 25 are
            ' processed; with 7 waiting, the check further down lowers the limit to 7.
            Dim LastEmailNumberProcessed As Integer = 25
            ' MailBee writes its session log to this file, and Clear empties the previous run's
            ' entries before connecting.
            Dim logfile As String = ApplicationPath & "\Data\POP_log.txt"

            pop.Log.Enabled = True
            pop.Log.Filename = logfile
            pop.Log.DisableOnException = True
            pop.Log.Clear()

            Cursor = Cursors.WaitCursor
            pop.Connect(popHost, popPort, False)
            pop.Login(userName, userPassword)
            ' Message count at login; message numbers 1 to N refer to this snapshot for the whole
            ' session.
            LastEmail = pop.InboxMessageCount
            InboxCountTextBox.Text = LastEmail.ToString()

            LogListBox.Items.Add("Connection Successful")
            LogListBox.Items.Add("")
            Refresh()

            ' An empty mailbox goes straight to the "Mailbox is empty" notice; the Finally block
            ' still closes the session.
            If LastEmail > 0 Then

                If LastEmail <= 25 Then
                    LastEmailNumberProcessed = LastEmail
                End If

                ' DeleteMessage inside the loop does not shift message numbers, because under POP3
                ' marked messages are removed only when the session ends, so i keeps pointing at
                ' the same message.
                For i As Integer = 1 To LastEmailNumberProcessed

                    ' Each of these three lines downloads the header again. The sender address is
                    ' trimmed so stray spaces do not break the comparison below.
                    senderAddress = pop.DownloadMessageHeader(i).From.Email.Trim
                    receiver = pop.DownloadMessageHeader(i).To.AsString.Trim
                    subject = pop.DownloadMessageHeader(i).Subject.Trim

                    LogListBox.Items.Add("From: " + senderAddress)
                    LogListBox.Items.Add("Subject: " + subject)

                    ' Routing matches the whole address and ignores only case; the subject is
                    ' logged but plays no part in routing.
                    If senderAddress.ToLower = acceptEmailFrom.ToLower Then

                        ' The full message is downloaded only for accepted senders.
                        ' MakePlainBodyFromHtmlBody fills the plain-text body from the HTML part,
                        ' so HTML-only mail still gives text for the scratch file.
                        Dim Msg = pop.DownloadEntireMessage(i)
                        Msg.MakePlainBodyFromHtmlBody()

                        Dim MessageBody As String = Msg.bodyPlainText.ToString()

                        'WRITE MESSAGE BODY TO TEXT FILE ON THE HARD DRIVE
                        Try
                            If System.IO.File.Exists(MessageFilePath) = False Then
                                System.IO.File.Create(MessageFilePath).Dispose()
                            End If
                            ' Output mode replaces the previous contents, so the file always holds
                            ' just the current message; file number 3 must not be open elsewhere
                            ' when this runs.
                            FileOpen(3, MessageFilePath, OpenMode.Output)
                            PrintLine(3, MessageBody)
                            FileClose(3)
                        Catch ex As Exception
                            LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" + vbCr + ex.Message)
                        End Try

                        'SAVE ATTACHEMENTS TO ATTACHMENTS FOLDER
                        Try
                            ' Create truncates any PDF left from an earlier message. A message
                            ' with no attachment therefore leaves an empty file, and
                            ' ReadIncidentGalnolix fails instead of importing the previous report.
                            System.IO.File.Create(AttachmentFilePath).Dispose()
                            If Msg.HasAttachments = True Then
                                ' Every attachment is saved to the same path with overwrite on,
                                ' and the loop stops after the first name ending in ".pdf". With
                                ' attachments a.png, b.pdf and c.txt, the PNG is written and then
                                ' replaced by the PDF, and c.txt is never saved. If no attachment
                                ' is a PDF, the last one is what remains.
                                For Each attachment As Mime.Attachment In Msg.attachments
                                    attachment.Save(AttachmentFilePath, True)
                                    If attachment.Filename.ToLower.EndsWith(".pdf") Then Exit For
                                Next
                            End If
                        Catch ex As Exception
                            LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" + vbCr + ex.Message)
                        End Try

                        ' Runs even when saving the body or the attachment failed.
                        ' ReadIncidentGalnolix clears IncidentStoreFailed first, and its own Catch
                        ' reports an unreadable file while the flag stays False.
                        ReadIncidentGalnolix()
                        ' DeleteMessage only marks the message, and only when the flag from this
                        ' message's parse is clear, so a failed duplicate check or insert keeps
                        ' the email for another try. A parse that stops early because the report
                        ' is not the closing one leaves the flag False, so that email is deleted.
                        If Not IncidentStoreFailed Then pop.DeleteMessage(i)
                        ' Counts every message from this sender, whether or not a row was
                        ' inserted.
                        ProcessedCount = ProcessedCount + 1
                        NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                        Refresh()

                    ElseIf senderAddress.ToLower = acceptEmailFrom2.ToLower Then

                        ' Same steps as for the first sender, but the incident text comes from the
                        ' plain body rather than from a PDF, so no attachment is saved.
                        Dim Msg = pop.DownloadEntireMessage(i)
                        Msg.MakePlainBodyFromHtmlBody()
                        Dim MessageBody As String = Msg.bodyPlainText.ToString()

                        'WRITE MESSAGE BODY TO TEXT FILE ON THE HARD DRIVE
                        Try
                            If System.IO.File.Exists(MessageFilePath) = False Then
                                System.IO.File.Create(MessageFilePath).Dispose()
                            End If
                            FileOpen(3, MessageFilePath, OpenMode.Output)
                            PrintLine(3, MessageBody)
                            FileClose(3)
                        Catch ex As Exception
                            LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" + vbCr + ex.Message)
                            ' When the body cannot be written, parsing, deletion and the counters
                            ' are skipped for this message, so the email stays on the server.
                            Continue For
                        End Try

                        ReadIncidentMontgomery()
                        If Not IncidentStoreFailed Then pop.DeleteMessage(i)
                        ProcessedCount = ProcessedCount + 1
                        NumberOfProcessedTextBox.Text = ProcessedCount.ToString
                        Refresh()

                    Else
                        ' Mail from any other sender is marked for deletion without downloading
                        ' the full message.
                        pop.DeleteMessage(i)
                        UnknowSenderCount = UnknowSenderCount + 1
                        LogListBox.Items.Add("Unknown Sender..Email Deleted")
                        LogListBox.Items.Add("")
                        UnknowSenderCountTextBox.Text = UnknowSenderCount.ToString
                        Refresh()
                    End If

                    ' Messages not yet handled in this run. With 30 in the inbox, after 10
                    ' iterations of which 2 were unknown senders, 30 - 2 - 8 = 20 is shown.
                    InboxCountTextBox.Text = (LastEmail - UnknowSenderCount - ProcessedCount).ToString
                    ' The whole loop runs on the UI thread, so this lets the form repaint and
                    ' respond between messages.
                    Application.DoEvents()

                Next i

                Try
                    ' Ending the session is what makes the server remove the messages marked by
                    ' DeleteMessage. Errors here are ignored so the completion steps still run.
                    pop.Disconnect()
                Catch : End Try
                ' IsHandleCreated is True only once the incidents form's window exists, so the
                ' list is refreshed only in that case.
                If frmIncidents.IsHandleCreated Then
                    frmIncidents.LoadIncidentList()
                End If

                LogListBox.Items.Add("")
                LogListBox.Items.Add("Import Complete")
                Refresh()
                Cursor = Cursors.Default
                MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                LogListBox.Items.Add("Mailbox is empty")
                Refresh()
                Cursor = Cursors.Default
                MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Exit Sub
        Catch ex As Exception
            ' Any exception from connect, login or a header download ends the whole run. Messages
            ' already handled stay counted, and the Finally block disconnects.
            LogListBox.Items.Add("ERROR" + vbCr + ex.Message)
            Cursor = Cursors.Default
            Exit Sub
        Finally
            ' Runs on every path, including the empty-mailbox and error exits. It enables the
            ' button again and closes a session that is still open.
            GetMailButton.Enabled = True
            Try
                If pop IsNot Nothing AndAlso pop.IsConnected Then pop.Disconnect()
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Turns the PDF at AttachmentFilePath into raw lines in RawIncidentListBox, one entry per line
    ''' of extracted text split on line feeds. It then calls ParseIncidentGalnolix, which reads only
    ''' that list box.
    ''' </summary>
    Private Sub ReadIncidentGalnolix()
        ' Reset before anything else, so a failure on an earlier message cannot block deletion of
        ' this one.
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()

            ' Opening fails on an empty or non-PDF file; the Catch then shows the error and
            ' nothing is parsed.
            Dim reader As New iTextSharp.text.pdf.PdfReader(AttachmentFilePath)
            ' One strategy instance is reused for every page.
            Dim strategy As iTextSharp.text.pdf.parser.SimpleTextExtractionStrategy = New iTextSharp.text.pdf.parser.SimpleTextExtractionStrategy()
            Dim currentText As String
            Dim myCounter As Integer = 1
            Dim mystring As String = ""

            For Page = 1 To reader.NumberOfPages
                currentText = iTextSharp.text.pdf.parser.PdfTextExtractor.GetTextFromPage(reader, Page, strategy)

                ' myCounter is 1-based for Mid and is not reset per page, so each page's text is
                ' read from where the previous page stopped, and a line cut at a page end
                ' continues in mystring. For the text "A", LF, "BC", the entries are "A" and then,
                ' after the loop, "BC".
                Do Until Len(currentText) + 1 = myCounter
                    If Mid(currentText, myCounter, 1) = vbLf Then
                        RawIncidentListBox.Items.Add(mystring)
                        mystring = ""
                        myCounter += 1
                    Else
                        mystring = mystring & Mid(currentText, myCounter, 1)
                        myCounter += 1
                    End If
                Loop

            Next
            ' Adds the last line when the text does not end with a line feed.
            If mystring <> "" Then RawIncidentListBox.Items.Add(mystring)
            reader.Close()
            reader = Nothing

            ' Called inside this Try, so errors the parser does not catch itself are shown in a
            ' message box instead of stopping GetMailButton_Click.
            ParseIncidentGalnolix()

            Exit Sub
        Catch ex As Exception
            ' The modal message box pauses the import loop until it is dismissed.
            MessageBox.Show("ERROR READING INCIDENT" + vbCr + ex.Message)
            Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Loads the saved plain-text body into RawIncidentListBox line by line, then calls
    ''' ParseIncidentMontgomery, which works only from that list box.
    ''' </summary>
    Private Sub ReadIncidentMontgomery()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()

            ' MessageFilePath was written by GetMailButton_Click just before this call; when
            ' called from ParseIncidentButton2_Click it holds whatever the last message left.
            Dim TextFileReader As New StreamReader(MessageFilePath)
            Do While TextFileReader.EndOfStream = False
                RawIncidentListBox.Items.Add(TextFileReader.ReadLine)
            Loop
            TextFileReader.Close()
            TextFileReader.Dispose()

            ParseIncidentMontgomery()

            Exit Sub
        Catch ex As Exception
            MessageBox.Show("ERROR READING INCIDENT" + vbCr + ex.Message)
            Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Extracts incident fields from the PDF lines in RawIncidentListBox by searching for labels,
    ''' and most values sit on the line after their label. It first checks that the report is a
    ''' closing report. It then collects the number, description, date, address, caller,
    ''' municipality and unit times, and finally numbers, shows, checks and stores the incident.
    ''' Each section has its own Try, so a missing or odd field is logged and the rest still run.
    ''' </summary>
    Private Sub ParseIncidentGalnolix()

        Dim myString As String = ""
        Dim secondString As String = ""
        Dim myCounter As Integer = 0
        Dim myLen As Integer = 0
        ' Upper bound for every label scan. An empty list box makes the first item access throw,
        ' which ends the method in the first section.
        Dim listboxcount As Integer = RawIncidentListBox.Items.Count
        ' The literals are written as decimals (1.0, 0.0), but Looper and the other counters are
        ' Integers and hold whole numbers only.
        Dim Looper As Integer = 1.0

        'RESET INCIDENT VARIABLES
        IncidentNumber = String.Empty
        ' Every incident field is reset so values from the previous message cannot carry into this
        ' one; Apt is not reset in this parser.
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
        ' Defaults to the address form; only the intersection branch changes it to "2".
        Direction = "1"
        ' Nothing for a DateTime is 1 January of year 1. It is replaced when a Run Date or a
        ' DISPATCHED line is found.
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

            'CHECK THAT THIS EMAIL IS AN INCIDENT REPORT
            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            ' This is the label scan used throughout: read a line, then step past it. When the
            ' label is found at index k above 0, the loop leaves Looper at k+1, so the read after
            ' the loop returns the line after the label, where the PDF text puts the value. If the
            ' label is on the first line, Looper stays 0 and the label line itself is read. If the
            ' label is absent, the scan stops at the last line.
            myString = RawIncidentListBox.Items.Item(Looper)
            Do Until myString.Contains("Incident State:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop

            myString = RawIncidentListBox.Items.Item(Looper)
            ' Only a report whose state line, the line after "Incident State:", includes "CLOSED"
            ' is imported. Anything else is logged and counted, and since IncidentStoreFailed
            ' stays False, the caller still deletes the email.
            If Not myString.Contains("CLOSED") Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                ' Text + 1 adds numerically through implicit conversion, so "2" becomes 3.
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            Do Until myString.Contains("Incident Number:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop

            myString = RawIncidentListBox.Items.Item(Looper)
            ' The whole trimmed line after "Incident Number:" becomes the local number that
            ' CheckForDuplicates compares.
            LocalIncidentNumber = myString.Trim

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            Do Until myString.Contains("Event Type:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop

            myString = RawIncidentListBox.Items.Item(Looper)
            ' From this section on, a failure only logs and parsing continues, so the incident can
            ' still be stored without this field.
            Description = myString.Trim

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            Do Until myString.Contains("Run Date:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop

            myString = RawIncidentListBox.Items.Item(Looper)
            ' A line of 10 characters or fewer is treated as holding no date, and DispatchDate and
            ' ReportYear keep their reset values.
            myLen = myString.Length

            If myLen > 10 Then

                myCounter = myString.IndexOf("/")
                ' Mid is 1-based while IndexOf is 0-based, so starting at index - 2 begins one
                ' character before the two-digit month. For " 03/15/2023 14:22" the slash is at
                ' index 3, so Mid starts at position 1 and takes " 03/15/2023". The trim leaves
                ' "03/15/2023", which is converted to a date by the current culture's rules.
                DispatchDate = Trim(Mid(myString, myCounter - 2, 11)).Trim
                ' Round-trips through the short date text so the stored value has no time of day.
                DispatchDate = DispatchDate.ToShortDateString
                ' A 2023 date gives "23", which GetMaxIncidentNumber uses.
                ReportYear = DispatchDate.ToString("yy")

            End If

            ' All stage dates start equal to the run date. The unit-time section later overwrites
            ' each stage date it finds on a unit line.
            EnrouteDate = DispatchDate
            OnsceneDate = DispatchDate
            CloseDate = DispatchDate

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING DISPATCH DATE & TIME" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            Do Until myString.Contains("Event Location:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop

            ' The last line scanned holds the label, so when it matches, the value is the next
            ' line, at Looper. When the label is missing, the location is treated as empty and no
            ' address is parsed.
            If myString.Contains("Event Location:") Then myString = RawIncidentListBox.Items.Item(Looper) Else myString = ""
            myLen = myString.Length

            If myLen > 10 Then

                ' Intersection form. For "INTERSECTION: MAIN ST AND ELM ST (TOWN)" the text after
                ' the first colon is "MAIN ST AND ELM ST (TOWN)". " AND " is at index 7, so
                ' StreetName is "MAIN ST", and CrossStreet starts at 1-based position 12, giving
                ' "ELM ST (TOWN)". The cuts below reduce that to "ELM ST". Text without " AND "
                ' leaves both streets empty.
                If myString.Contains("INTERSECTION:") Then

                    If myString.Contains(":") Then

                        myCounter = myString.IndexOf(":")
                        myString = Trim(Mid(myString, myCounter + 2, 50)).Trim

                        If myString.Contains(" AND ") Then

                            myCounter = myString.IndexOf(" AND ") + 1
                            StreetName = Trim(Mid(myString, 1, myCounter - 1)).Trim
                            CrossStreet = Trim(Mid(myString, myCounter + 4, 25)).Trim
                            StreetNumber = ""
                            ' Every intersection gets an empty street number and Direction "2".
                            Direction = "2"

                            ' Each street is cut at its first "-", "," or "(", which in these
                            ' lines separate the street from whatever follows it.
                            If StreetName.Contains("-") Then
                                myCounter = StreetName.IndexOf("-")
                                StreetName = Trim(Mid(StreetName, 1, myCounter)).Trim
                            End If

                            If StreetName.Contains(",") Then
                                myCounter = StreetName.IndexOf(",")
                                StreetName = Trim(Mid(StreetName, 1, myCounter)).Trim
                            End If

                            If StreetName.Contains("(") Then
                                myCounter = StreetName.IndexOf("(")
                                StreetName = Trim(Mid(StreetName, 1, myCounter)).Trim
                            End If

                            If CrossStreet.Contains("-") Then
                                myCounter = CrossStreet.IndexOf("-")
                                CrossStreet = Trim(Mid(CrossStreet, 1, myCounter)).Trim
                            End If

                            If CrossStreet.Contains("(") Then
                                myCounter = CrossStreet.IndexOf("(")
                                CrossStreet = Trim(Mid(CrossStreet, 1, myCounter)).Trim
                            End If

                        End If

                    End If

                Else

                    'SEE IF ADDRESS CONTAMINS LOCATION NAME
                    Dim comaCounter As Integer = 0
                    ' Three or more commas mean a place name comes before the address, so "TOWN
                    ' HALL, 12 MAIN ST, A, B" becomes "12 MAIN ST, A, B". With fewer commas the
                    ' text is used as it is.
                    myLen = myString.Length
                    For iProcessedChars As Integer = 1 To myLen
                        If Mid(myString, iProcessedChars, 1) = "," Then
                            comaCounter = comaCounter + 1
                        End If
                    Next
                    If comaCounter >= 3 Then
                        myCounter = myString.IndexOf(",")
                        myString = Trim(Mid(myString, myCounter + 2, 50)).Trim
                    End If

                    myCounter = myString.IndexOf(" ")

                    ' Splits at the first space. Math.Max covers the no-space case, where IndexOf
                    ' returns -1: the number is then empty and the whole text is the street name.
                    ' For "12 MAIN ST, A, B" the number is "12" and the name is "MAIN ST, A, B"
                    ' until the comma cut below leaves "MAIN ST".
                    StreetNumber = Trim(Mid(myString, 1, Math.Max(myCounter, 0))).Trim
                    StreetName = Trim(Mid(myString, Math.Max(myCounter, 0) + 1, 50)).Trim
                    ' If the first word has no digit, it was not a house number, so the street
                    ' name goes back to the full text.
                    If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(myString, 1, 50)).Trim
                    If StreetName.Contains("-") Then
                        myCounter = StreetName.IndexOf("-")
                        StreetName = Trim(Mid(StreetName, 1, myCounter)).Trim
                    End If
                    If StreetName.Contains(",") Then
                        myCounter = StreetName.IndexOf(",")
                        StreetName = Trim(Mid(StreetName, 1, myCounter)).Trim
                    End If
                    Direction = "1"
                    CrossStreet = ""

                    ' Keeps only fully numeric house numbers. For "12A MAIN ST" the name is still
                    ' "MAIN ST", but the number becomes empty.
                    If Not IsNumeric(StreetNumber) Then
                        StreetNumber = ""
                    End If

                End If

            End If

            ' Strips a leading direction prefix. A one-letter prefix needs the letter and a space
            ' in the first two characters, so "N MAIN ST" gives N and "MAIN ST". "NE ELM RD"
            ' passes the one-letter checks, because "NE" contains none of "N ", "S ", "E " or "W
            ' ", and is caught by the two-letter checks.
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

            ' Every suffix test below uses this length, taken before any suffix is removed.
            myLen = StreetName.Length

            ' Names shorter than 4 characters skip suffix and type detection, because the checks
            ' below look three or more positions back from the end.
            If myLen >= 4 Then

                ' Strips a trailing compass suffix that follows a space. For "MAIN ST NE" (length
                ' 10) the last three characters are " NE", so the suffix is NE and the name
                ' becomes the first 7 characters, "MAIN ST".
                If Mid(StreetName, myLen - 2, 3).Contains(" NE") Then
                    StreetSuffix = "NE"
                    StreetName = Mid(StreetName, 1, myLen - 3).Trim
                End If

                If Mid(StreetName, myLen - 2, 3).Contains(" NW") Then
                    StreetSuffix = "NW"
                    StreetName = Mid(StreetName, 1, myLen - 3).Trim
                End If

                If Mid(StreetName, myLen - 2, 3).Contains(" SE") Then
                    StreetSuffix = "SE"
                    StreetName = Mid(StreetName, 1, myLen - 3).Trim
                End If
                If Mid(StreetName, myLen - 2, 3).Contains(" SW") Then
                    StreetSuffix = "SW"
                    StreetName = Mid(StreetName, 1, myLen - 3).Trim
                End If

                If Mid(StreetName, myLen - 1, 2).Contains(" N") Then
                    StreetSuffix = "N"
                    StreetName = Mid(StreetName, 1, myLen - 2).Trim
                End If
                If Mid(StreetName, myLen - 1, 2).Contains(" S") Then
                    StreetSuffix = "S"
                    StreetName = Mid(StreetName, 1, myLen - 2).Trim
                End If
                If Mid(StreetName, myLen - 1, 2).Contains(" E") Then
                    StreetSuffix = "E"
                    StreetName = Mid(StreetName, 1, myLen - 2).Trim
                End If
                If Mid(StreetName, myLen - 1, 2).Contains(" W") Then
                    StreetSuffix = "W"
                    StreetName = Mid(StreetName, 1, myLen - 2).Trim
                End If

                ' The street type is the last word when it is 2 to 4 characters long, found by
                ' looking for a space 3, 4 or 5 positions from the end. "MAIN ST" gives ST and
                ' "MAIN", "ELM AVE" gives AVE and "ELM", and "OAK BLVD" gives BLVD and "OAK".
                myLen = StreetName.Length
                If myLen >= 4 Then
                    If Mid(StreetName, myLen - 2, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, myLen - 1, 2).Trim
                        ' A numeric last word, as in "ROUTE 20", stays part of the name.
                        ' StreetType holds "20" only until it is cleared after this block.
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, myLen - 3).Trim
                        End If
                    ElseIf Mid(StreetName, myLen - 3, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, myLen - 2, 3).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, myLen - 4).Trim
                        End If
                    ElseIf myLen >= 5 AndAlso Mid(StreetName, myLen - 4, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, myLen - 3, 4).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, myLen - 5).Trim
                        End If
                    End If
                End If

                ' A numeric trailing word never ends up as the street type.
                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If

            End If

        Catch ex As Exception
            ' Address failures only log; fields already set by that point are kept and stored.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            ' Caller name and phone follow the same next-line rule as the incident number: the
            ' whole trimmed line after the label is taken.
            Do Until myString.Contains("Caller Name:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop
            myString = RawIncidentListBox.Items.Item(Looper)
            CallerName = myString.Trim

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NAME" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            Do Until myString.Contains("Phone Number:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop
            myString = RawIncidentListBox.Items.Item(Looper)
            CallerPhone = myString.Trim

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALLER NUMBER" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            ' Repeats the location scan so the municipality is read from the same line as the
            ' address.
            Do Until myString.Contains("Event Location:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop

            If myString.Contains("Event Location:") Then myString = RawIncidentListBox.Items.Item(Looper) Else myString = ""
            myLen = myString.Length

            If myLen > 10 Then

                ' Also cuts the street name at "(", which matters for the address form, where the
                ' earlier cuts were only at "-" and ",".
                If StreetName.Contains("(") Then
                    myCounter = StreetName.IndexOf("(")
                    StreetName = Trim(Mid(StreetName, 1, myCounter)).Trim
                End If

                ' Everything from "[" on is dropped before the municipality is searched.
                If myString.Contains("[") Then
                    myCounter = myString.IndexOf("[")
                    myString = Trim(Mid(myString, 1, myCounter)).Trim
                End If

                ' For intersections the municipality is inside the first parentheses, so "(TOWN)"
                ' gives "TOWN". Mid at index + 2 starts just after "(" and takes up to 20
                ' characters, then the text is cut at ")".
                If myString.Contains("INTERSECTION:") Then

                    myCounter = myString.IndexOf("(")
                    Municipality = Trim(Mid(myString, myCounter + 2, 20)).Trim
                    If Municipality.Contains(")") Then
                        myCounter = Municipality.IndexOf(")")
                        Municipality = Trim(Mid(Municipality, 1, myCounter)).Trim
                    End If

                Else

                    ' For addresses the municipality follows the first "-". "12 MAIN ST - TOWN
                    ' (X)" gives "TOWN (X)", and the cut at "(" leaves "TOWN". With no "-", the
                    ' municipality stays empty.
                    If myString.Contains("-") Then
                        myCounter = myString.IndexOf("-")
                        Municipality = Trim(Mid(myString, myCounter + 2, 20)).Trim
                    End If

                    If Municipality.Contains("(") Then
                        myCounter = Municipality.IndexOf("(")
                        Municipality = Trim(Mid(Municipality, 1, myCounter)).Trim
                    End If

                End If

                ' Maps one long municipality name to its short form, so it is stored and looked up
                ' in that form.
                Municipality = Municipality.Replace("POLAND VILLAGE", "POLAND")

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        Try

            'PARSE THE APPARATUS LIST
            Dim myarray() As String = Split(ApparatusTextBox.Text, ",")

            ' Every raw line is checked against every unit listed, comma-separated, in
            ' ApparatusTextBox. Each line for which LineHasUnit returns True starts a look-ahead
            ' over the next nine lines.
            Looper = 0.0
            myString = ""
            secondString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            Do Until Looper >= listboxcount
                myString = RawIncidentListBox.Items.Item(Looper)

                For Each item As String In myarray
                    If LineHasUnit(myString, item) Then
                        For i2 As Integer = 1 To 9
                            ' Stops the look-ahead at the end of the list so the last lines of the
                            ' report are not read past the end.
                            If Looper + i2 >= listboxcount Then Exit For
                            secondString = RawIncidentListBox.Items.Item(Looper + i2)
                            Try
                                ' Stage lines are recognised by upper-case keywords. Each check
                                ' has its own Try, so one malformed line is ignored without losing
                                ' the other stages.
                                If secondString.Contains("DISPATCHED") Then
                                    myCounter = secondString.IndexOf(":")
                                    ' Times are compared as "HH:MM" text, which sorts correctly
                                    ' for zero-padded 24-hour times, and the earliest dispatch of
                                    ' all units is kept. The window starts one character before
                                    ' the hour digits: in "DISPATCHED 03/15/2023 14:22" the colon
                                    ' is at index 24, so Mid starts at position 22 and " 14:22"
                                    ' trims to "14:22".
                                    If DispatchTime > Trim(Mid(secondString, myCounter - 2, 6)).Trim Or DispatchTime = "" Then
                                        DispatchTime = Trim(Mid(secondString, myCounter - 2, 6)).Trim
                                    End If
                                    myCounter = secondString.IndexOf("/")
                                    ' The date is not compared like the time: each matching line
                                    ' overwrites it, so the last DISPATCHED line read decides the
                                    ' date.
                                    DispatchDate = Trim(Mid(secondString, myCounter - 2, 11)).Trim
                                    DispatchDate = DispatchDate.ToShortDateString

                                    ' Stage dates are set back to this dispatch date. Later
                                    ' ENROUTE, ON SCENE or CLEAR lines in the same look-ahead then
                                    ' set their own dates.
                                    EnrouteDate = DispatchDate
                                    OnsceneDate = DispatchDate
                                    CloseDate = DispatchDate
                                End If
                            Catch : End Try
                            Try
                                If secondString.Contains("ENROUTE") Then
                                    myCounter = secondString.IndexOf(":")
                                    If EnrouteTime > Trim(Mid(secondString, myCounter - 2, 6)).Trim Or EnrouteTime = "" Then
                                        EnrouteTime = Trim(Mid(secondString, myCounter - 2, 6)).Trim
                                    End If
                                    myCounter = secondString.IndexOf("/")
                                    EnrouteDate = Trim(Mid(secondString, myCounter - 2, 11)).Trim
                                    EnrouteDate = EnrouteDate.ToShortDateString
                                End If
                            Catch : End Try
                            Try
                                ' Either wording counts as arrival, and the earliest time is kept,
                                ' as for dispatch and en route.
                                If secondString.Contains("ON SCENE") Or secondString.Contains("ARRIVED") Then
                                    myCounter = secondString.IndexOf(":")
                                    If OnsceneTime > Trim(Mid(secondString, myCounter - 2, 6)).Trim Or OnsceneTime = "" Then
                                        OnsceneTime = Trim(Mid(secondString, myCounter - 2, 6)).Trim
                                    End If
                                    myCounter = secondString.IndexOf("/")
                                    OnsceneDate = Trim(Mid(secondString, myCounter - 2, 11)).Trim
                                    OnsceneDate = OnsceneDate.ToShortDateString
                                End If
                            Catch : End Try
                            Try
                                If secondString.Contains("CLEAR") Then
                                    myCounter = secondString.IndexOf(":")
                                    ' Clear uses the opposite comparison, so the latest clear time
                                    ' of all units becomes the close time.
                                    If CloseTime < Trim(Mid(secondString, myCounter - 2, 6)).Trim Or CloseTime = "" Then
                                        CloseTime = Trim(Mid(secondString, myCounter - 2, 6)).Trim
                                    End If
                                    myCounter = secondString.IndexOf("/")
                                    CloseDate = Trim(Mid(secondString, myCounter - 2, 11)).Trim
                                    CloseDate = CloseDate.ToShortDateString
                                End If
                            Catch : End Try
                        Next
                    End If
                Next

                ' Moves on one line; any later line that also names a unit starts a new look-ahead
                ' over its own following lines.
                Looper = Looper + 1

            Loop

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES " + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            ' The narrative is the full report: every raw line, trimmed and joined with CRLF,
            ' including the lines already parsed.
            Do Until Looper >= listboxcount

                myString = RawIncidentListBox.Items.Item(Looper)

                Naritive = Naritive + Trim(myString) + vbCrLf

                Looper = Looper + 1

            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' The order matters. The incident number has to exist before the duplicate check, which
        ' compares it, and the duplicate flag has to be set before UpdateDatabase reads it.
        ' LookupZipCode needs the final municipality.
        GetMaxIncidentNumber()

        LookupZipCode()

        PopulateIncidentListBox()

        CheckForDuplicates()

        UpdateDatabase()

    End Sub

    ''' <summary>
    ''' Extracts incident fields from the plain-text message lines, where each value is on the same
    ''' line as its label: call date, location, call type, and per-unit times under "Times:". It
    ''' fills neither the local number nor the caller fields, and it does not call
    ''' CheckForDuplicates, so DuplicateIncident stays False from the reset.
    ''' </summary>
    Private Sub ParseIncidentMontgomery()

        Dim myString As String = ""
        Dim myCounter As Integer = 0.0
        Dim myLen As Integer = 0.0
        Dim listboxcount As Integer = RawIncidentListBox.Items.Count
        Dim Looper As Integer = 1.0

        'RESET INCIDENT VARIABLES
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
        Apt = String.Empty
        CrossStreet = String.Empty
        Direction = "1"
        ' The dispatch date starts as today (formatted text converted back to a date), so an
        ' incident without a readable Date/Time line is stored under the import day, and
        ' ReportYear stays empty.
        DispatchDate = Format(Date.Now, "MM/dd/yyyy")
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


        'FIND CALL NUMBER AND DISPATCH DATE
        Try

            'CHECK THAT THIS EMAIL IS AN INCIDENT REPORT
            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            ' This scan steps first and then reads, so it ends on the label line itself. The check
            ' after it decides whether the message is a call report at all.
            Do Until myString.Contains("Call Report") Or Looper >= listboxcount - 1
                Looper = Looper + 1
                myString = RawIncidentListBox.Items.Item(Looper)
            Loop
            myLen = myString.Length

            ' Mail from the accepted sender without "Call Report" is only logged and counted.
            ' Nothing is stored, and because IncidentStoreFailed stays False, the email is
            ' deleted.
            If Not myString.Contains("Call Report") Then
                LogListBox.Items.Add("This email was not an incident")
                LogListBox.Items.Add("")
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING REPORT" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            ' The later scans read first and then step, but the value is taken from myString, the
            ' line holding the label, not from the next line.
            Do Until myString.Contains("Date/Time:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop
            myLen = myString.Length

            If myLen > 10 AndAlso myString.Contains("Date/Time:") Then

                ' "Time:" is five characters long, so 0-based index + 6 is the 1-based position
                ' just after its colon. For "Date/Time: 03/15/2023 14:22:05" the index is 5, so
                ' Mid starts at position 11 and takes " 03/15/2023 ", which trims to "03/15/2023".
                myCounter = myString.IndexOf("Time:")
                myString = Trim(Mid(myString, myCounter + 6, 12)).Trim

                If myString.Contains("/") Then
                    ' A four-digit year follows the last slash, so taking index + 5 characters
                    ' from the start keeps the whole date. "03/15/2023" has its last slash at 5,
                    ' which gives 10 characters.
                    myCounter = myString.LastIndexOf("/")
                    DispatchDate = Trim(Mid(myString, 1, myCounter + 5)).Trim
                    DispatchDate = DispatchDate.ToShortDateString
                    ReportYear = DispatchDate.ToString("yy")

                    ' Stage dates follow the call date until unit times are found.
                    EnrouteDate = DispatchDate
                    OnsceneDate = DispatchDate
                    CloseDate = DispatchDate
                End If

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING CALL DATE" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            Do Until myString.Contains("Location:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop
            myLen = myString.Length

            If myLen > 10 AndAlso myString.Contains("Location:") Then

                myCounter = myString.IndexOf(":")

                ' Takes up to 75 characters after the first colon of the Location line.
                myString = Trim(Mid(myString, myCounter + 2, 75)).Trim

                ' "@" separates the street from the cross street. "MAIN ST @ ELM ST, TOWN" gives
                ' StreetName "MAIN ST" and CrossStreet "ELM ST, TOWN"; the part after the comma
                ' then becomes the municipality.
                If myString.Contains("@") Then

                    myCounter = myString.IndexOf("@")
                    StreetName = Trim(Mid(myString, 1, myCounter)).Trim
                    CrossStreet = Trim(Mid(myString, myCounter + 2, 25)).Trim
                    Direction = "2"
                    StreetNumber = ""

                Else

                    myCounter = myString.IndexOf(" ")
                    ' Same first-space split as the Galnolix parser. A non-numeric first word is
                    ' cleared, and the whole text becomes the street name only when that word has
                    ' no digit, so "12A MAIN ST, TOWN" gives the name "MAIN ST, TOWN" and no
                    ' number.
                    StreetNumber = Trim(Mid(myString, 1, Math.Max(myCounter, 0))).Trim
                    StreetName = Trim(Mid(myString, Math.Max(myCounter, 0) + 1, 50)).Trim
                    Direction = "1"
                    CrossStreet = ""

                    If Not IsNumeric(StreetNumber) Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(myString, 1, 50)).Trim
                        StreetNumber = ""
                    End If

                End If


                ' Text after the comma becomes the municipality, so "MAIN ST, TOWN" gives "TOWN"
                ' and "MAIN ST". When both streets have a comma, the municipality from the cross
                ' street is the one kept.
                If StreetName.Contains(",") Then
                    myCounter = StreetName.IndexOf(",")
                    Municipality = Trim(Mid(StreetName, myCounter + 2, 20)).Trim
                    StreetName = Trim(Mid(StreetName, 1, myCounter)).Trim
                End If

                If CrossStreet.Contains(",") Then
                    myCounter = CrossStreet.IndexOf(",")
                    Municipality = Trim(Mid(CrossStreet, myCounter + 2, 20)).Trim
                    CrossStreet = Trim(Mid(CrossStreet, 1, myCounter)).Trim
                End If

                ' Prefix, suffix and street-type rules are the same as in ParseIncidentGalnolix,
                ' but here they run only when the location line was found.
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

                myLen = StreetName.Length

                If myLen >= 4 Then

                    If Mid(StreetName, myLen - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, myLen - 3).Trim
                    End If

                    If Mid(StreetName, myLen - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, myLen - 3).Trim
                    End If

                    If Mid(StreetName, myLen - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, myLen - 3).Trim
                    End If
                    If Mid(StreetName, myLen - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, myLen - 3).Trim
                    End If

                    If Mid(StreetName, myLen - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, myLen - 2).Trim
                    End If
                    If Mid(StreetName, myLen - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, myLen - 2).Trim
                    End If
                    If Mid(StreetName, myLen - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, myLen - 2).Trim
                    End If
                    If Mid(StreetName, myLen - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, myLen - 2).Trim
                    End If

                    myLen = StreetName.Length
                    If myLen >= 4 Then
                        If Mid(StreetName, myLen - 2, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, myLen - 1, 2).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, myLen - 3).Trim
                            End If
                        ElseIf Mid(StreetName, myLen - 3, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, myLen - 2, 3).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, myLen - 4).Trim
                            End If
                        ElseIf myLen >= 5 AndAlso Mid(StreetName, myLen - 4, 1).Contains(" ") Then
                            StreetType = Mid(StreetName, myLen - 3, 4).Trim
                            If Not IsNumeric(StreetType) Then
                                StreetName = Mid(StreetName, 1, myLen - 5).Trim
                            End If
                        End If
                    End If

                End If 'myLen >= 4

                If IsNumeric(StreetType) Then
                    StreetType = ""
                End If


            End If 'myLen > 10

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try

        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            ' The description is the call type text after the first colon, at most 50 characters,
            ' upper-cased.
            Do Until myString.Contains("Call Type:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop
            myLen = myString.Length

            If myLen > 10 Then
                myCounter = myString.IndexOf(":")
                Description = Trim(Mid(myString, myCounter + 2, 50)).Trim.ToUpper
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' Maps variant municipality spellings onto one form before the zip lookup. The village
        ' form is replaced before the general replacement adds a period; in the other order, the
        ' village form would already have gained the period and would no longer match. All the
        ' replacements leave a name already in its final form unchanged.
        Municipality = Municipality.Replace("MINDEN", "FT. PLAIN")
        Municipality = Municipality.Replace("FT.PLAIN", "FT. PLAIN")
        Municipality = Municipality.Replace("ST.JOHNSVILLE", "ST JOHNSVILLE")
        Municipality = Municipality.Replace("ST JOHNSVILLE VILLAGE", "ST. JOHNSVILLE")

        Municipality = Municipality.Replace("ST JOHNSVILLE", "ST. JOHNSVILLE")


        'FIND DISPATCH, ENROUTE, ONSCENE AND CLEAR DATES AND TIMES

        Try

            'PARSE THE APPARATUS LIST
            Dim myarray() As String = Split(MontgoneryApparatusTextBox.Text, ",")

            ' Scans to the "Times:" header and walks the lines after it. On each line, each unit
            ' from MontgoneryApparatusTextBox is checked by four blocks, and each block looks
            ' ahead for its own stage line.
            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            Do Until myString.Contains("Times:") Or Looper >= listboxcount - 1
                myString = RawIncidentListBox.Items.Item(Looper)
                Looper = Looper + 1
            Loop

            ' Stops one line before the last, so the last line never starts a look-ahead.
            Do Until Looper >= listboxcount - 1

                '_______DISPATCH TIME BLOCK_____________
                Try

                    For Each item As String In myarray
                        myString = RawIncidentListBox.Items.Item(Looper)
                        ' The unit is matched with "Unit: " in front of its name from the list.
                        If LineHasUnit(myString, "Unit: " + item) Then
                            ' Look-ahead: the current line and up to four following lines are
                            ' tried in turn, and the first containing "Dispatched" is kept.
                            ' Reading past the end throws into this block's Catch, which skips the
                            ' remaining units for this line.
                            If Not myString.Contains("Dispatched") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 1)
                            End If
                            If Not myString.Contains("Dispatched") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 2)
                            End If
                            If Not myString.Contains("Dispatched") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 3)
                            End If
                            If Not myString.Contains("Dispatched") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 4)
                            End If

                            ' Accepts both "Dispatched:" and "Dispatched at:". The text from the
                            ' keyword on is clipped to 30 or 33 characters, enough for the
                            ' keyword, a date and an "HH:MM:SS" time.
                            If myString.Length > 15 AndAlso (myString.Contains("Dispatched:") Or myString.Contains("Dispatched at:")) Then
                                If myString.Contains("Dispatched:") Then
                                    myCounter = myString.IndexOf("Dispatched:")
                                    myString = Trim(Mid(myString, myCounter + 1, 30)).Trim
                                ElseIf myString.Contains("Dispatched at:") Then
                                    myCounter = myString.IndexOf("Dispatched at:")
                                    myString = Trim(Mid(myString, myCounter + 1, 33)).Trim
                                End If

                                ' The last colon is the one before the seconds, so five positions
                                ' back lands one character before the hours. For "Dispatched:
                                ' 03/15/2023 14:22:05" the last colon is at index 28, so Mid
                                ' starts at 23 and takes " 14:22", which trims to "14:22". The
                                ' earliest such time is kept.
                                myCounter = myString.LastIndexOf(":")
                                If DispatchTime > Trim(Mid(myString, myCounter - 5, 6)).Trim Or DispatchTime = "" Then
                                    DispatchTime = Trim(Mid(myString, myCounter - 5, 6)).Trim
                                End If
                                ' The date starts one character before the first slash, since the
                                ' month has two digits. That slash is at 14, so positions 13 to 22
                                ' give "03/15/2023".
                                myCounter = myString.IndexOf("/")
                                DispatchDate = Trim(Mid(myString, myCounter - 1, 10)).Trim
                                DispatchDate = DispatchDate.ToShortDateString
                            End If
                        End If
                    Next

                    ' Stages with no time yet follow the dispatch date, so a dispatch date found
                    ' on a later line carries over to them.
                    If EnrouteTime = "" Then EnrouteDate = DispatchDate
                    If OnsceneTime = "" Then OnsceneDate = DispatchDate
                    If CloseTime = "" Then CloseDate = DispatchDate

                Catch
                End Try
                '_______DISPATCH TIME BLOCK_____________

                '_______ENROUTE TIME BLOCK_____________
                Try

                    For Each item As String In myarray

                        myString = RawIncidentListBox.Items.Item(Looper)
                        If LineHasUnit(myString, "Unit: " + item) Then
                            If Not myString.Contains("Enroute") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 1)
                            End If
                            If Not myString.Contains("Enroute") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 2)
                            End If
                            If Not myString.Contains("Enroute") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 3)
                            End If
                            If Not myString.Contains("Enroute") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 4)
                            End If
                            If Not myString.Contains("Enroute") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 5)
                            End If
                            If Not myString.Contains("Enroute") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 6)
                            End If

                            ' Enroute and Arrived look up to six lines ahead, and Cleared eight.
                            ' Each uses the same 30- or 33-character clip and the same time and
                            ' date arithmetic as the dispatch block.
                            If myString.Length > 15 AndAlso (myString.Contains("Enroute:") Or myString.Contains("Enroute at:")) Then
                                If myString.Contains("Enroute:") Then
                                    myCounter = myString.IndexOf("Enroute:")
                                    myString = Trim(Mid(myString, myCounter + 1, 30)).Trim
                                ElseIf myString.Contains("Enroute at:") Then
                                    myCounter = myString.IndexOf("Enroute at:")
                                    myString = Trim(Mid(myString, myCounter + 1, 33)).Trim
                                End If

                                myCounter = myString.LastIndexOf(":")
                                If EnrouteTime > Trim(Mid(myString, myCounter - 5, 6)).Trim Or EnrouteTime = "" Then
                                    EnrouteTime = Trim(Mid(myString, myCounter - 5, 6)).Trim
                                End If
                                myCounter = myString.IndexOf("/")
                                EnrouteDate = Trim(Mid(myString, myCounter - 1, 10)).Trim
                                EnrouteDate = EnrouteDate.ToShortDateString
                            End If

                        End If

                    Next

                Catch
                    ' If the look-ahead runs past the end or a line cannot be parsed, the en route
                    ' date becomes the dispatch date. The arrival and close Catches fall back to
                    ' the previous stage's date in the same way.
                    EnrouteDate = DispatchDate
                End Try
                '_______ENROUTE TIME BLOCK_____________

                '_______ARRIEVED TIME BLOCK_____________
                Try

                    For Each item As String In myarray

                        myString = RawIncidentListBox.Items.Item(Looper)
                        If LineHasUnit(myString, "Unit: " + item) Then
                            If Not myString.Contains("Arrived") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 1)
                            End If
                            If Not myString.Contains("Arrived") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 2)
                            End If
                            If Not myString.Contains("Arrived") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 3)
                            End If
                            If Not myString.Contains("Arrived") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 4)
                            End If
                            If Not myString.Contains("Arrived") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 5)
                            End If
                            If Not myString.Contains("Arrived") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 6)
                            End If

                            If myString.Length > 15 AndAlso (myString.Contains("Arrived:") Or myString.Contains("Arrived at:")) Then
                                If myString.Contains("Arrived:") Then
                                    myCounter = myString.IndexOf("Arrived:")
                                    myString = Trim(Mid(myString, myCounter + 1, 30)).Trim
                                ElseIf myString.Contains("Arrived at:") Then
                                    myCounter = myString.IndexOf("Arrived at:")
                                    myString = Trim(Mid(myString, myCounter + 1, 33)).Trim
                                End If

                                myCounter = myString.LastIndexOf(":")
                                If OnsceneTime > Trim(Mid(myString, myCounter - 5, 6)).Trim Or OnsceneTime = "" Then
                                    OnsceneTime = Trim(Mid(myString, myCounter - 5, 6)).Trim
                                End If
                                myCounter = myString.IndexOf("/")
                                OnsceneDate = Trim(Mid(myString, myCounter - 1, 10)).Trim
                                OnsceneDate = OnsceneDate.ToShortDateString
                            End If
                        End If
                    Next

                Catch
                    OnsceneDate = EnrouteDate
                End Try
                '_______ARRIEVED TIME BLOCK_____________

                '_______CLOSE TIME BLOCK_____________
                Try

                    ' Close keeps the latest clear time, the opposite of the other three stages.
                    For Each item As String In myarray
                        myString = RawIncidentListBox.Items.Item(Looper)

                        If LineHasUnit(myString, "Unit: " + item) Then
                            If Not myString.Contains("Cleared") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 1)
                            End If
                            If Not myString.Contains("Cleared") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 2)
                            End If
                            If Not myString.Contains("Cleared") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 3)
                            End If
                            If Not myString.Contains("Cleared") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 4)
                            End If
                            If Not myString.Contains("Cleared") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 5)
                            End If
                            If Not myString.Contains("Cleared") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 6)
                            End If
                            If Not myString.Contains("Cleared") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 7)
                            End If
                            If Not myString.Contains("Cleared") Then
                                myString = RawIncidentListBox.Items.Item(Looper + 8)
                            End If

                            If myString.Length > 15 AndAlso (myString.Contains("Cleared:") Or myString.Contains("Cleared at:")) Then
                                If myString.Contains("Cleared:") Then
                                    myCounter = myString.IndexOf("Cleared:")
                                    myString = Trim(Mid(myString, myCounter + 1, 30)).Trim
                                ElseIf myString.Contains("Cleared at:") Then
                                    myCounter = myString.IndexOf("Cleared at:")
                                    myString = Trim(Mid(myString, myCounter + 1, 33)).Trim
                                End If

                                myCounter = myString.LastIndexOf(":")
                                If CloseTime < Trim(Mid(myString, myCounter - 5, 6)).Trim Or CloseTime = "" Then
                                    CloseTime = Trim(Mid(myString, myCounter - 5, 6)).Trim
                                End If
                                myCounter = myString.IndexOf("/")
                                CloseDate = Trim(Mid(myString, myCounter - 1, 10)).Trim
                                CloseDate = CloseDate.ToShortDateString
                            End If
                        End If
                    Next

                Catch
                    CloseDate = OnsceneDate
                End Try
                '_______CLOSE TIME BLOCK_____________

                Looper = Looper + 1

            Loop

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try


        'COLLECT INCIDENT NOTES
        Try

            Looper = 0.0
            myString = ""
            myLen = 0.0
            myCounter = 0.0
            myString = RawIncidentListBox.Items.Item(Looper)
            ' Builds the narrative the same way as the Galnolix parser.
            Do Until Looper >= listboxcount
                myString = RawIncidentListBox.Items.Item(Looper)
                Naritive = Naritive + Trim(myString) + vbCrLf
                Looper = Looper + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try

        GetMaxIncidentNumber()

        LookupZipCode()

        ' DuplicateIncident was reset to False and nothing here sets it, so UpdateDatabase goes
        ' through to the insert.
        PopulateIncidentListBox()

        UpdateDatabase()

        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Builds the next generated incident number for ReportYear: the year followed by "00001", or
    ''' one more than the largest stored number for that year and customer.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()

        Try
            ' For ReportYear "23" with no rows yet the result is "2300001"; if the largest stored
            ' number is 2300041, the new one is 2300042. With an empty ReportYear the default is
            ' just "00001".
            Dim MaxIncidentNum As Integer = 0

            'SET DEFDAULT INCIDENT NUMBER
            IncidentNumber = ReportYear & "00001"

            'CHECK DATABASE FOR HIGHEST INCIDENT NUMBER
            Dim PopulateIncidentNumberDataConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            PopulateIncidentNumberDataConnection.Open()
            ' Left(IncidentNFIRS,2) compares the first two characters of each stored number with
            ' the year text.
            Dim PopulateIncidentNumberCmd As New MySqlCommand("SELECT MAX(IncidentNFIRS) FROM Incidents WHERE Left(IncidentNFIRS,2) = @ReportYear AND Customers_CustomerID = @CustomerID", PopulateIncidentNumberDataConnection)
            PopulateIncidentNumberCmd.Parameters.AddWithValue("@ReportYear", ReportYear)
            PopulateIncidentNumberCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' MAX over no rows returns NULL, which is not numeric, so the default stays. The query
            ' is run a second time to read the value.
            If IsNumeric(PopulateIncidentNumberCmd.ExecuteScalar) Then
                ' The value is assigned to an Integer, so the stored maximum has to fit in Int32;
                ' seven-digit numbers such as 2300041 do.
                MaxIncidentNum = PopulateIncidentNumberCmd.ExecuteScalar
                MaxIncidentNum = MaxIncidentNum + 1
                IncidentNumber = MaxIncidentNum.ToString
            End If
            PopulateIncidentNumberDataConnection.Close()

            Exit Sub

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Fills State and ZipCode for the parsed municipality from this customer's City_ZipCodeList
    ''' rows, using an exact city match.
    ''' </summary>
    Private Sub LookupZipCode()

        Try
            Dim LookupCityDataConnection As MySqlConnection
            Dim LookupCityCmd As MySqlCommand
            Dim LookupCityReader As MySqlDataReader

            ' Names shorter than two characters skip the query, so State and ZipCode keep the
            ' empty values the parser gave them.
            If Municipality.Length >= 2 Then
                LookupCityDataConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                LookupCityDataConnection.Open()
                LookupCityCmd = New MySqlCommand("SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.City = @City", LookupCityDataConnection)
                LookupCityCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                LookupCityCmd.Parameters.AddWithValue("@City", Municipality)
                ' CloseConnection ties the connection to the reader, so closing the reader also
                ' closes the connection.
                LookupCityReader = LookupCityCmd.ExecuteReader(CommandBehavior.CloseConnection)
                If LookupCityReader.HasRows Then
                    ' When several rows match, the last one read wins.
                    While LookupCityReader.Read()
                        State = LookupCityReader.Item("State").ToString
                        ZipCode = LookupCityReader.Item("ZipCode").ToString
                    End While
                End If
                LookupCityReader.Close()
                LookupCityDataConnection.Close()
                LookupCityCmd.Dispose()
                LookupCityDataConnection.Dispose()
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try

    End Sub

    ''' <summary>
    ''' Marks the incident as a duplicate when this customer already has a row with the same local
    ''' number or the same generated number.
    ''' </summary>
    Private Sub CheckForDuplicates()

        Try
            DuplicateIncident = False
            Dim CheckIncidentsDataConnection As MySqlConnection
            Dim CheckIncidentsCmd As MySqlCommand
            Dim CheckIncidentsReader As MySqlDataReader

            ' Local numbers shorter than two characters skip the query, and DuplicateIncident
            ' stays False.
            If LocalIncidentNumber.Length >= 2 Then
                CheckIncidentsDataConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                CheckIncidentsDataConnection.Open()
                CheckIncidentsCmd = New MySqlCommand("SELECT LocalIncidentNumber, IncidentNFIRS  FROM Incidents WHERE (LocalIncidentNumber = @LocalIncidentNumber OR IncidentNFIRS = @IncidentNFIRS) AND Customers_CustomerID = @CustomerID", CheckIncidentsDataConnection)
                CheckIncidentsCmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
                CheckIncidentsCmd.Parameters.AddWithValue("@IncidentNFIRS", IncidentNumber)
                CheckIncidentsCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                CheckIncidentsReader = CheckIncidentsCmd.ExecuteReader(CommandBehavior.CloseConnection)
                ' Only whether any row exists matters; the columns are not read.
                If CheckIncidentsReader.HasRows Then
                    DuplicateIncident = True
                Else
                    DuplicateIncident = False
                End If
                CheckIncidentsDataConnection.Close()
                CheckIncidentsCmd.Dispose()
                CheckIncidentsDataConnection.Dispose()
            End If

        Catch ex As Exception
            ' A failed check counts as a store failure, so GetMailButton_Click keeps the email.
            IncidentStoreFailed = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the parsed fields in IncidentListBox, one "label: value" entry each. A blank entry
    ''' separates incidents, because the list box is not cleared between messages in one run.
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
            ' Dates are joined with &, so they appear as the current culture's default date text.
            IncidentListBox.Items.Add("Dispatch: " & DispatchDate & "  " & DispatchTime)
            IncidentListBox.Items.Add("Enroute: " & EnrouteDate & "  " & EnrouteTime)
            IncidentListBox.Items.Add("Onscene: " & OnsceneDate & "  " & OnsceneTime)
            IncidentListBox.Items.Add("Close: " & CloseDate & "  " & CloseTime)
            IncidentListBox.Items.Add("")
            ' Logged before UpdateDatabase runs, so this line reports parsing, not storage.
            LogListBox.Items.Add("Incident " + LocalIncidentNumber + " Imported")
            Refresh()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Inserts one Incidents row from the form's fields unless CheckForDuplicates marked the
    ''' incident as a duplicate.
    ''' </summary>
    Private Sub UpdateDatabase()

        Try

            ' A duplicate returns without setting IncidentStoreFailed, so the caller deletes the
            ' email.
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim AddIncidentDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' Each column takes a named parameter: text values go in as VarChar, the four stage
            ' dates as Date and the narrative as MediumText.
            Dim cmdText As String = "INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, LocalIncidentNumber, DispatchDateNFIRS, DispatchTimeNFIRS, EnrouteDateNFIRS, EnrouteTimeNFIRS, OnSceneDateNFIRS, OnsceneTimeNFIRS, CloseDateNFIRS, CloseTimeNFIRS, LocNumberPost, LocPrefix, LocStreetName, LocSuffix, LocStreetType, LocCrossStreet, IncidentDescription, Name, Phone, City, State, ZipCode, Appartment, RipAndRun, Direction, MyFDIDNumber, MyState) VALUES  (@Customers_CustomerID, @IncidentNFIRS, @LocalIncidentNumber, @DispatchDate, @DispatchTime, @EnrouteDate, @EnrouteTime , @OnSceneDate, @OnsceneTime, @CloseDate, @CloseTime, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @CrossStreet, @IncidentDescription, @CallerName, @CallerPhoneNumber, @City, @State, @ZipCode, @Appartment, @RipAndRun, @Direction, @MyFDIDNumber, @MyState)"
            Dim AddIncidentDatabasecmd As New MySqlCommand(cmdText, AddIncidentDatabaseConnection)
            AddIncidentDatabasecmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            AddIncidentDatabasecmd.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarChar).Value = IncidentNumber
            AddIncidentDatabasecmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            ' DateTime values are sent as Date, so only the day is stored; the times go in their
            ' own text columns.
            AddIncidentDatabasecmd.Parameters.Add("@DispatchDate", MySqlDbType.Date).Value = DispatchDate
            AddIncidentDatabasecmd.Parameters.Add("@DispatchTime", MySqlDbType.VarChar).Value = DispatchTime
            AddIncidentDatabasecmd.Parameters.Add("@EnrouteDate", MySqlDbType.Date).Value = EnrouteDate
            AddIncidentDatabasecmd.Parameters.Add("@EnrouteTime", MySqlDbType.VarChar).Value = EnrouteTime
            AddIncidentDatabasecmd.Parameters.Add("@OnsceneDate", MySqlDbType.Date).Value = OnsceneDate
            AddIncidentDatabasecmd.Parameters.Add("@OnsceneTime", MySqlDbType.VarChar).Value = OnsceneTime
            AddIncidentDatabasecmd.Parameters.Add("@CloseDate", MySqlDbType.Date).Value = CloseDate
            AddIncidentDatabasecmd.Parameters.Add("@CloseTime", MySqlDbType.VarChar).Value = CloseTime
            AddIncidentDatabasecmd.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            AddIncidentDatabasecmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            AddIncidentDatabasecmd.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            AddIncidentDatabasecmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            AddIncidentDatabasecmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            AddIncidentDatabasecmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            AddIncidentDatabasecmd.Parameters.Add("@IncidentDescription", MySqlDbType.VarChar).Value = Description
            AddIncidentDatabasecmd.Parameters.Add("@CallerName", MySqlDbType.VarChar).Value = CallerName
            AddIncidentDatabasecmd.Parameters.Add("@CallerPhoneNumber", MySqlDbType.VarChar).Value = CallerPhone
            AddIncidentDatabasecmd.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality
            AddIncidentDatabasecmd.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            AddIncidentDatabasecmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            AddIncidentDatabasecmd.Parameters.Add("@Appartment", MySqlDbType.VarChar).Value = Apt
            AddIncidentDatabasecmd.Parameters.Add("@RipAndRun", MySqlDbType.MediumText).Value = Naritive
            AddIncidentDatabasecmd.Parameters.Add("@Direction", MySqlDbType.VarChar).Value = Direction
            AddIncidentDatabasecmd.Parameters.Add("@MyFDIDNumber", MySqlDbType.VarChar).Value = FDID
            ' MyState is always the fixed text "NY", while the incident's State column comes from
            ' the zip lookup.
            AddIncidentDatabasecmd.Parameters.Add("@MyState", MySqlDbType.VarChar).Value = "NY"

            ' Opened only after all parameters are set; the inner Finally closes the connection
            ' whether or not the insert succeeds.
            AddIncidentDatabaseConnection.Open()
            Try
                AddIncidentDatabasecmd.ExecuteNonQuery()
            Finally
                AddIncidentDatabaseConnection.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")

            Exit Sub
        Catch ex As Exception
            ' Any failure, including opening the connection, sets the flag, so GetMailButton_Click
            ' keeps the email for another attempt.
            IncidentStoreFailed = True
            LogListBox.Items.Add("DATABASE WRITE ERROR " + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Saves edits in the station fields back to the database.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click

        Try
            ' Validate commits the focused control's value, EndEdit pushes pending binding edits
            ' into the dataset, and UpdateAll then writes every changed table. Without the first
            ' two steps, the last edit can be left unsaved.
            Me.Validate()
            Me.FireStationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The beep is the only sign of success.
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Reapplies the "Admin" mode switch from load whenever the text changes, testing
    ''' SubjectFilterTextBox's text.
    ''' </summary>
    Private Sub SubjectFilterTextBox3_TextChanged(sender As Object, e As EventArgs) Handles SubjectFilterTextBox3.TextChanged

        Try
            If SubjectFilterTextBox.Text = "Admin" Then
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
    ''' Re-runs the PDF path on the attachment file already on disk. No mail is fetched, but the
    ''' incident is still numbered and inserted, so running it again on the same file relies on
    ''' CheckForDuplicates to skip the second row.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click

        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Refresh()
            ReadIncidentGalnolix()
            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Re-runs the plain-text path on MessageFilePath. ParseIncidentMontgomery has no duplicate
    ''' check, so each click goes through to the insert.
    ''' </summary>
    Private Sub ParseIncidentButton2_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton2.Click

        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Refresh()
            ReadIncidentMontgomery()
            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Runs on FormClosing despite its name, and enables and shows the incidents form again if its
    ''' window has been created.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing

        Try

            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If

        Catch
        End Try

    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Releases the form and its components as soon as it has closed.
        Dispose()
    End Sub

End Class
