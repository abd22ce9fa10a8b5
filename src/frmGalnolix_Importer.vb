Imports System.IO
Imports MySql.Data.MySqlClient
Imports MailBee
Imports MailBee.ImapMail
Imports MailBee.Mime
Imports MailBee.Pop3Mail

Imports iTextSharp.text.pdf
Imports iTextSharp.text.pdf.parser

Public Class frmGalnolix_Importer

    ''' <summary>
    ''' These five values are copied from frmLogin when this form is constructed, so a later change
    ''' of customer, connection string or user on the login form is not seen until the form is
    ''' constructed again.
    ''' </summary>
    Private CustomerID As String = frmLogin.GlobalCustomerID
    Private MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Private ApplicationPath As String = Application.StartupPath
    Private CurrentUser As String = frmLogin.UserNameComboBox.Text
    Private FDID As String = frmLogin.DepartmentFDID

    ''' <summary>
    ''' Overwritten for every accepted message by the FileOpen/PrintLine block in
    ''' GetMailButton_Click; ReadIncident parses the attachment file, not this one.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Truncated to zero bytes before each accepted message's attachments are saved, so
    ''' ReadIncident never sees a PDF from an earlier message. When a message has no attachment the
    ''' empty file still exists, PdfReader throws on it, and ReadIncident's catch only resets the
    ''' cursor, so nothing is logged and the message is deleted as imported.
    ''' </summary>
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.pdf"

    Private NERISFilePath As String = ApplicationPath & "\NERIS"
    ''' <summary>
    ''' Two-digit year taken from the run date, then from the received date when that is read; it
    ''' prefixes incident_internal_id in GetMaxIncidentNumber and stays empty when neither date line
    ''' parses.
    ''' </summary>
    Private ReportYear As String = String.Empty

    Private neris_incident_id As String = String.Empty
    Private incident_internal_id As String = String.Empty
    Private Incident_Number As String = String.Empty
    Private LocalIncidentNumber As String = String.Empty
    Private incident_code As String = String.Empty
    ''' <summary>
    ''' Date fields set to Nothing hold Date's minimum value, not a null; ReadUnitTimes and
    ''' InsertUnitResponceTimes compare against Nothing to tell an unread time from a real one.
    ''' </summary>
    Private incident_create As Date = Nothing
    Private incident_clear As Date = Nothing
    Private myIncidentID As String = String.Empty
    ''' <summary>
    ''' Set by CheckForDuplicates and read by InsertNewIncident; a true value skips the insert but
    ''' does not by itself keep the e-mail in the mailbox.
    ''' </summary>
    Private DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Read by the mail loop after ReadIncident returns: true keeps the message in the mailbox for
    ''' the next run, false lets it be deleted.
    ''' </summary>
    Private IncidentStoreFailed As Boolean = False
    ''' <summary>
    ''' The received time plus 90 seconds; ReadUnitTimes gives this to every unit as its dispatch
    ''' time, so turnout intervals are measured from it.
    ''' </summary>
    Private StationDispatch As Date = Nothing

    Private incident_location As String = String.Empty
    Private Municipality As String = String.Empty
    Private County As String = String.Empty
    Private Country As String = String.Empty
    Private State As String = String.Empty
    Private ZipCode As String = String.Empty

    Private LocationName As String = String.Empty

    Private StreetPrefix As String = String.Empty
    Private StreetNumber As String = String.Empty
    Private StreetName As String = String.Empty
    Private StreetSuffix As String = String.Empty
    Private StreetType As String = String.Empty
    Private PlaceType As String = String.Empty
    Private StructureName As String = String.Empty
    ''' <summary>
    ''' Trimmed upper-case line after "Business Name:", or empty when that line is already the
    ''' "Phone Number:" label.
    ''' </summary>
    Private Site1 As String = String.Empty
    Private Subsite1 As String = String.Empty
    Private UnitPrefix As String = String.Empty
    Private UnitValue As String = String.Empty

    Private DirOfTravel As String = String.Empty
    Private DistanceMarker As String = String.Empty

    Private Description As String = String.Empty
    Private CrossStreet As String = String.Empty
    ''' <summary>
    ''' Every raw report line, trimmed and joined with CRLF; stored whole in the incident row.
    ''' </summary>
    Private IncidentCloseReport As String = String.Empty
    ''' <summary>
    ''' Text between the last pair of parentheses on the location line, kept only if it holds a
    ''' comma.
    ''' </summary>
    Private GpsPoint As String = String.Empty
    Private CommandEstablished As Date = Nothing
    Private CompletedSizeup As Date = Nothing


    Private ExtricationComplete As Date = Nothing
    Private SuppressionComplete As Date = Nothing
    Private WaterOnFire As Date = Nothing
    Private PriSearchBegin As Date = Nothing
    Private PriSearchCompleted As Date = Nothing
    Private FireUnderControl As Date = Nothing
    Private FireKnockedDown As Date = Nothing

    ''' <summary>
    ''' Per-unit values set by ReadUnitTimes for one apparatus name at a time and read by
    ''' InsertUnitResponceTimes before the next name overwrites them.
    ''' </summary>
    Private UnitID As String = String.Empty
    Private UnitNerisID As String = String.Empty
    Private UnitType As String = String.Empty

    Private ResponseMode As String = String.Empty
    Private UnitTransportMode As String = String.Empty
    Private UnitDispatch As Date = Nothing
    Private UnitEnroute As Date = Nothing
    Private UnitOnscene As Date = Nothing
    Private UnitClear As Date = Nothing
    Private UnitStaging As Date = Nothing
    Private UnitCanceled As Date = Nothing

    Private at_patient As Date = Nothing
    Private enroute_to_hospital As Date = Nothing
    Private arrived_at_hospital As Date = Nothing
    Private transfer_to_agency As Date = Nothing
    Private transfer_to_facility As Date = Nothing
    Private hospital_cleared As Date = Nothing

    Private hospital_destination As String = String.Empty

    ''' <summary>
    ''' Clears the three list boxes, fills the FireStation table for the logged-in customer, picks
    ''' which import button to show and tests the database; any failure shows one error box and
    ''' leaves the form open with whatever state was reached.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)


        Try
            Me.LogListBox.Items.Clear()
            Me.IncidentListBox.Items.Clear()
            Me.RawIncidentListBox.Items.Clear()

            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)


            ' Show ImportIncidents button while testing
            If Me.SubjectLineFilterTextBox.Text = "Admin" Then
                ' A subject filter of exactly "Admin" hides the mail button and shows the parse
                ' button, which reprocesses the attachment file already on disk without touching
                ' the mailbox.
                Me.GetMailButton.Visible = False
                Me.ParseIncidentButton.Visible = True
            Else
                Me.GetMailButton.Visible = True
                Me.ParseIncidentButton.Visible = False
            End If


            ' Runs last so a connection failure leaves GetMailButton disabled while the rest of
            ' the form has already loaded.
            TestDatabaseConnection()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Tests whether the link to the database can be established.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        ' Test the database connection
        Try
            ' The button is disabled before the open and re-enabled only after it succeeds, so a
            ' failed test leaves mail import unavailable; the connection is opened and closed
            ' purely as a probe.
            Me.GetMailButton.Enabled = False
            Dim dbcon As New MySqlConnection(MysqlDatabaseConnectionString)
            dbcon.Open()
            dbcon.Close()
            dbcon.Dispose()
            Me.LogListBox.Items.Add("Database Connection Successful")
            Me.GetMailButton.Enabled = True
            Me.Refresh()

        Catch ex As Exception
            Me.LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Downloads, filters and imports dispatch e-mails over POP or IMAP, then deletes every message
    ''' it examined except one whose duplicate check or insert failed.
    ''' </summary>
    Private Sub GetMailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetMailButton.Click
        ' Declared outside the Try so the Finally block can disconnect whichever client is still
        ' connected after an error.
        Dim objPOP As Pop3Mail.Pop3 = Nothing
        Dim imapClient As Imap = Nothing
        Try
            ' Checks only that some network is up; an unreachable mail host still fails later at
            ' Connect and lands in the outer catch.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor
            ' Disabled for the whole run because DoEvents inside the loop would otherwise let a
            ' second click start a nested import; the Finally re-enables it.
            GetMailButton.Enabled = False

            Me.LogListBox.Items.Clear()
            Me.IncidentListBox.Items.Clear()
            Me.RawIncidentListBox.Items.Clear()


            ' These counters restart at zero each run; ParseIncident also adds one to
            ' UnknowSenderCountTextBox for each report that is not closed.
            Me.NumberOfProcessedTextBox.Text = 0
            Me.UnknowSenderCountTextBox.Text = 0
            Me.LogListBox.Items.Add("Import Started")
            Me.Refresh()


            Me.LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            objPOP = New Pop3Mail.Pop3
            imapClient = New Imap

            Dim Counter As Integer = 1

            Dim POPServerName As String = PopHostTextBox.Text
            Dim EMailAddress As String = UserNameTextBox.Text
            Dim Password As String = PasswordTextBox.Text
            Dim EmailFilter As String = AcceptEmailFromTextBox.Text
            Dim SubjectFilter As String = SubjectLineFilterTextBox.Text
            Dim PortNum As Integer = Convert.ToInt32(popPortNumber.Value)

            Dim FromAddress As String = String.Empty
            Dim ToAddress As String = String.Empty
            Dim SubjectLine As String = String.Empty
            Dim CountEmailImported As Integer = 0
            Dim CountEmailDeleted As Integer = 0
            ' Caps one run at 25 messages; anything beyond stays in the mailbox for the next
            ' click.
            Dim Loopcntr As Integer = 25
            Dim LogFile As String = ApplicationPath & "\Data\POP_log.txt"
            Dim ProtocolType As String = "POP"

            'This determines the email protocol by the hostname 
            If POPServerName.ToUpper.Contains("IMAP") = True Then
                ' A host name containing IMAP in any letter case selects IMAP; every other host is
                ' treated as POP3, both on the port from popPortNumber.
                ProtocolType = "IMAP"
            End If

            If ProtocolType = "POP" Then

                ' The protocol log goes to POP_log.txt under Data for both protocols and is
                ' cleared at the start of each run, so it holds only the latest session.
                objPOP.Log.Enabled = True
                objPOP.Log.Filename = LogFile
                objPOP.Log.DisableOnException = True
                objPOP.Log.Clear()

                Me.Cursor = Cursors.WaitCursor

                objPOP.Connect(POPServerName, PortNum, False)
                objPOP.Login(EMailAddress, Password, AuthenticationMethods.Auto)
                Counter = objPOP.InboxMessageCount
                Me.InboxCountTextBox.Text = Counter.ToString
                Me.LogListBox.Items.Add("Connection Successful")
                Me.LogListBox.Items.Add("")
                Me.Refresh()

                If Counter > 0 Then
                    ' if the inbox has more than 25 emails the loop only does 25
                    ' before exiting
                    If Counter <= 25 Then
                        ' Example: 7 messages give Loopcntr 7; 40 messages leave it at 25, and the
                        ' 15 left over are untouched.
                        Loopcntr = Counter
                    End If

                    ' POP3 message numbers stay fixed for the whole session because DELE only
                    ' marks a message; marked messages are removed when the session is closed, so
                    ' deleting inside this loop does not shift the later indexes.
                    For index As Integer = 1 To Loopcntr

                        ' Header fields are trimmed before comparison, so stray spaces around the
                        ' sender or subject do not defeat the filters.
                        FromAddress = objPOP.DownloadMessageHeader(index).From.Email.Trim
                        ToAddress = objPOP.DownloadMessageHeader(index).To.AsString.Trim

                        SubjectLine = objPOP.DownloadMessageHeader(index).Subject.Trim
                        Me.LogListBox.Items.Add("From: " & FromAddress)
                        Me.LogListBox.Items.Add("Subject: " & SubjectLine)

                        ' An empty sender filter accepts every message; otherwise the trimmed
                        ' sender must equal the filter text exactly, with no partial match.
                        If FromAddress = EmailFilter Or EmailFilter = "" Then

                            ' Subject matching is a case-sensitive substring test; an empty filter
                            ' accepts every subject.
                            If SubjectLine.Contains(SubjectFilter) Or SubjectFilter = "" Then
                                ' Declared As Object, so bodyPlainText, HasAttachments and
                                ' attachments are bound at run time and a misspelled member only
                                ' fails when this line runs.
                                Dim myemail As Object = objPOP.DownloadEntireMessage(index)
                                Dim MessageBody As String = myemail.bodyPlainText.ToString

                                ' Write email text to file
                                Try
                                    ' OpenMode.Output truncates the file, so it holds only the
                                    ' current message's body; PrintLine adds a line break after
                                    ' it. File number 3 is closed before the next message reuses
                                    ' it.
                                    If Not (System.IO.File.Exists(MessageFilePath)) Then
                                        System.IO.File.Create(MessageFilePath).Dispose()
                                    End If

                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, MessageBody)
                                    FileClose(3)
                                Catch ex As Exception
                                    Me.LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)

                                End Try

                                ' Save incoming attachments 
                                Try
                                    ' Recreated empty before any attachment is saved; see
                                    ' AttachmentFilePath for what follows when nothing is saved.
                                    System.IO.File.Create(AttachmentFilePath).Dispose()
                                    If myemail.HasAttachments Then
                                        For Each attachment As Attachment In myemail.attachments
                                            ' Every attachment is written to the same path with
                                            ' overwrite on, and saving stops at the first PDF, so
                                            ' ReadIncident sees that PDF or else the last one saved.
                                            attachment.Save(AttachmentFilePath, True)
                                            If attachment.Filename.ToLower.EndsWith(".pdf") Then Exit For
                                        Next attachment
                                    End If

                                Catch ex As Exception
                                    Me.LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)

                                End Try

                                ' Unless its duplicate check or insert failed, the message is
                                ' deleted afterwards; it is counted as imported. A report that is
                                ' not closed, or fails to parse, is not retried on the next run.
                                ReadIncident()
                                If Not IncidentStoreFailed Then objPOP.DeleteMessage(index)
                                CountEmailImported += 1
                                Me.NumberOfProcessedTextBox.Text = CountEmailImported.ToString
                                Me.Refresh()
                            Else
                                ' A message whose sender passes but whose subject fails is deleted
                                ' straight away without being downloaded in full.
                                objPOP.DeleteMessage(index)
                                CountEmailDeleted += 1
                                Me.LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                Me.LogListBox.Items.Add("")
                                Me.UnknowSenderCountTextBox.Text = CountEmailDeleted.ToString
                                Me.Refresh()
                            End If
                        Else
                            ' Messages from any other sender are deleted unread, so with a sender
                            ' filter set, every message from another address among the first 25 is
                            ' removed.
                            objPOP.DeleteMessage(index)
                            CountEmailDeleted += 1
                            Me.LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            Me.LogListBox.Items.Add("")
                            Me.UnknowSenderCountTextBox.Text = CountEmailDeleted.ToString
                            Me.Refresh()
                        End If
                        ' Shows what is still unhandled: with 30 messages, after 10 imported and 5
                        ' deleted it reads 15. Messages kept because IncidentStoreFailed was set
                        ' are still counted as handled here.
                        Me.InboxCountTextBox.Text = (Counter - CountEmailDeleted - CountEmailImported).ToString
                        ' Lets the form repaint and respond between messages; the disabled button
                        ' stops this from starting a second import.
                        System.Windows.Forms.Application.DoEvents()
                    Next
                    Try
                        ' Ending the session here is what removes the messages marked for
                        ' deletion; a disconnect error is ignored because the import itself has
                        ' finished.
                        objPOP.Disconnect()
                    Catch
                    End Try

                    ' Refreshes the incident list only if that form already has a window, so the
                    ' new rows appear there without creating it.
                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If

                    Me.LogListBox.Items.Add("")
                    Me.LogListBox.Items.Add("Import Complete")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else 'Mailbox is empty

                    Me.LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else   ' ProtocolType = "IMAP"

                ' Same log file and reset as the POP3 branch.
                imapClient.Log.Enabled = True
                imapClient.Log.Filename = LogFile
                imapClient.Log.DisableOnException = True
                imapClient.Log.Clear()

                Me.Cursor = Cursors.WaitCursor

                imapClient.Connect(POPServerName, PortNum)
                imapClient.Login(EMailAddress, Password, AuthenticationMethods.Auto)

                ' Only the Inbox is read; the message numbers below are sequence numbers within
                ' this folder.
                imapClient.SelectFolder("Inbox")
                Counter = imapClient.MessageCount
                Me.InboxCountTextBox.Text = Counter.ToString
                Me.LogListBox.Items.Add("Connection Successful")
                Me.LogListBox.Items.Add("")
                Me.Refresh()

                If Counter > 0 Then
                    ' if the inbox has more than 25 emails the loop only does 25
                    ' before exiting
                    If Counter <= 25 Then
                        Loopcntr = Counter
                    End If


                    Dim headerc As MailMessageCollection
                    ' download headers only to get a preview of
                    ' messages and pick a message to download

                    headerc = imapClient.DownloadMessageHeaders("1:" & Loopcntr.ToString, False)

                    For Index = 1 To Loopcntr

                        ' The collection is zero-based while IMAP numbers start at 1, hence Index
                        ' - 1.
                        FromAddress = headerc(Index - 1).From.Email.Trim
                        ToAddress = headerc(Index - 1).To.ToString.Trim
                        SubjectLine = headerc(Index - 1).Subject.Trim

                        Me.LogListBox.Items.Add("From: " & FromAddress)
                        Me.LogListBox.Items.Add("Subject: " & SubjectLine)

                        If FromAddress = EmailFilter Or EmailFilter = "" Then

                            If SubjectLine.Contains(SubjectFilter) Or SubjectFilter = "" Then
                                ' Downloads the full message by the same sequence number; the body
                                ' and attachment handling below matches the POP3 branch step for
                                ' step.
                                Dim myemail As Object = imapClient.DownloadEntireMessage(Index, False)
                                Dim MessageBody As String = myemail.bodyPlainText.ToString

                                ' Write email text to file
                                Try
                                    If Not File.Exists(MessageFilePath) Then
                                        File.Create(MessageFilePath).Dispose()
                                    End If

                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, MessageBody)
                                    FileClose(3)
                                Catch ex As Exception
                                    Me.LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)

                                End Try

                                ' Save incoming attachments 
                                Try
                                    File.Create(AttachmentFilePath).Dispose()
                                    If myemail.HasAttachments Then
                                        For Each attachment As Attachment In myemail.attachments
                                            attachment.Save(AttachmentFilePath, True)
                                            If attachment.Filename.ToLower.EndsWith(".pdf") Then Exit For
                                        Next
                                    End If

                                Catch ex As Exception
                                    Me.LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)

                                End Try

                                ReadIncident()
                                ' Deleting by sequence number inside the loop relies on IMAP
                                ' flagging messages as deleted without renumbering them until the
                                ' folder is closed.
                                If Not IncidentStoreFailed Then imapClient.DeleteMessages(Index, False)
                                CountEmailImported += 1
                                Me.NumberOfProcessedTextBox.Text = CountEmailImported.ToString
                                Me.Refresh()
                            Else
                                imapClient.DeleteMessages(Index, False)
                                CountEmailDeleted += 1
                                Me.LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                Me.LogListBox.Items.Add("")
                                Me.UnknowSenderCountTextBox.Text = CountEmailDeleted.ToString
                                Me.Refresh()
                            End If
                        Else
                            imapClient.DeleteMessages(Index, False)
                            CountEmailDeleted += 1
                            Me.LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            Me.LogListBox.Items.Add("")
                            Me.UnknowSenderCountTextBox.Text = CountEmailDeleted.ToString
                            Me.Refresh()
                        End If
                        Me.InboxCountTextBox.Text = (Counter - CountEmailDeleted - CountEmailImported).ToString
                        System.Windows.Forms.Application.DoEvents()
                    Next
                    Try
                        ' Close comes before Disconnect so the folder is closed and the messages
                        ' flagged for deletion are expunged; errors are ignored as in the POP3
                        ' branch.
                        imapClient.Close()
                        imapClient.Disconnect()
                    Catch
                    End Try

                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If

                    Me.LogListBox.Items.Add("")
                    Me.LogListBox.Items.Add("Import Complete")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else 'Mailbox is empty

                    Me.LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

                End If

            End If

        Catch ex As Exception
            ' A failure in connect, login or the loop ends the run here; messages handled before
            ' it have already been imported, and the cursor is reset because the normal completion
            ' path did not run.
            Me.LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            ' Runs on every exit path, including the early return when no network is found, so the
            ' button is always re-enabled and any client still connected is closed.
            GetMailButton.Enabled = True
            Try
                If objPOP IsNot Nothing AndAlso objPOP.IsConnected Then objPOP.Disconnect()
                If imapClient IsNot Nothing AndAlso imapClient.IsConnected Then imapClient.Disconnect()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Turns the saved PDF into report lines and hands them to ParseIncident. IncidentStoreFailed
    ''' is cleared first so a failure on the previous message cannot keep this one. Any exception
    ''' while reading the PDF or parsing is caught here and only resets the cursor, so the message
    ''' is then treated as imported.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            'Check for attachment
            Me.RawIncidentListBox.Items.Clear()

            If System.IO.File.Exists(AttachmentFilePath) Then

                Dim myPDFReader As PdfReader = New PdfReader(AttachmentFilePath)
                Dim myTextExtractor As iTextSharp.text.pdf.parser.SimpleTextExtractionStrategy
                myTextExtractor = New iTextSharp.text.pdf.parser.SimpleTextExtractionStrategy

                Dim CurrentText As String

                Dim I As Integer = 1
                Dim NextString As String = ""

                For X As Integer = 1 To myPDFReader.NumberOfPages

                    'Save each line of the incident to the list box
                    CurrentText = parser.PdfTextExtractor.GetTextFromPage(myPDFReader, X, myTextExtractor)
                    ' Splits on line feeds only: "AB" & vbLf & "C" adds "AB" here and leaves "C"
                    ' in NextString for the check after the page loop. Carriage returns stay in
                    ' the text; the parsers trim most lines they read.
                    Do Until I = Len(CurrentText) + 1
                        If (Mid(CurrentText, I, 1)) = vbLf Then
                            Me.RawIncidentListBox.Items.Add(NextString)
                            NextString = ""
                            I += 1
                        Else
                            NextString += Mid(CurrentText, I, 1)
                            I += 1
                        End If
                    Loop
                Next
                ' Adds a final line that had no trailing line feed.
                If NextString <> "" Then Me.RawIncidentListBox.Items.Add(NextString)
                ' The reader is closed before parsing, so the attachment file is released before
                ' the next message recreates it.
                myPDFReader.Close()
                myPDFReader = Nothing

                ParseIncident()

            Else
                Me.LogListBox.Items.Add("Attachment not found")
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads each field from RawIncidentListBox by label, then runs the lookup, duplicate check and
    ''' insert chain. Every section repeats one pattern: read item 0, then loop reading item Counter
    ''' and incrementing until the label is seen or the next-to-last index is reached. When the
    ''' label is in item k above 0, Counter ends at k + 1, so re-reading Items(Counter) gives the
    ''' line after the label; when the label is absent it gives the last line.
    ''' </summary>
    Private Sub ParseIncident()
        Dim mysubstring As String = ""
        Dim commapos As Integer = 0
        Dim strlength As Integer = 0
        Dim MaxListBoxItemNum As Integer = RawIncidentListBox.Items.Count
        Dim Counter As Integer = 1

        ' Incident fields are reset here for each message so nothing carries over from the
        ' previous report; County and Country start with fixed values and ZipCode is left empty
        ' for the lookups to fill.
        neris_incident_id = String.Empty
        incident_internal_id = String.Empty
        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty
        incident_code = String.Empty
        incident_create = Nothing
        incident_clear = Nothing
        myIncidentID = String.Empty
        DuplicateIncident = False
        StationDispatch = Nothing

        ReportYear = String.Empty


        incident_location = String.Empty
        Municipality = String.Empty
        County = "GALNOLIX"
        Country = "US"
        State = String.Empty
        ZipCode = String.Empty

        LocationName = String.Empty

        StreetPrefix = String.Empty
        StreetNumber = String.Empty
        StreetName = String.Empty
        StreetSuffix = String.Empty
        StreetType = String.Empty
        PlaceType = String.Empty
        StructureName = String.Empty
        Site1 = String.Empty
        Subsite1 = String.Empty
        UnitPrefix = String.Empty
        UnitValue = String.Empty

        DirOfTravel = String.Empty
        DistanceMarker = String.Empty

        Description = String.Empty
        CrossStreet = String.Empty
        IncidentCloseReport = String.Empty
        GpsPoint = String.Empty

        Try    ' ================ Incident State is CLOSE? =======================
            Counter = 0
            mysubstring = ""
            strlength = 0
            commapos = 0
            ' An empty list makes this first read throw; the catch logs and returns before
            ' anything is stored.
            mysubstring = RawIncidentListBox.Items(Counter)

            Do Until mysubstring.Contains("Incident State:") Or Counter >= MaxListBoxItemNum - 1
                mysubstring = RawIncidentListBox.Items(Counter)

                Counter += 1
            Loop

            ' This is the line after "Incident State:", or the last line when that label is
            ' absent, and it must contain CLOSED for the report to be imported. Example: "Incident
            ' State:" followed by "CLOSED" goes on; "OPEN" on the second line returns here, and
            ' the message is still deleted.
            mysubstring = RawIncidentListBox.Items(Counter)

            If Not mysubstring.Contains("CLOSED") Then
                Me.LogListBox.Items.Add("This incident is not the close")
                Me.LogListBox.Items.Add("")
                ' Text += 1 converts the box text to a number and adds one, so "3" becomes "4";
                ' the box counts reports skipped here as well as deleted messages.
                Me.UnknowSenderCountTextBox.Text += 1
                Exit Sub
            End If

        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try    ' ++++++++++++++++++++++ SET CLOSE DATE/TIME ++++++++++++++++++++++++

            Counter = 0
            mysubstring = ""
            strlength = 0
            commapos = 0
            mysubstring = RawIncidentListBox.Items(Counter)

            Do Until mysubstring.Contains("Run Date:") Or Counter >= MaxListBoxItemNum - 1
                mysubstring = RawIncidentListBox.Items(Counter)

                Counter += 1
            Loop
            ' Unlike the received time, the run date is read from the "Run Date:" line itself, not
            ' the line after it.
            If mysubstring.Contains("Run Date:") Then
                strlength = mysubstring.Length
                If strlength > 10 AndAlso mysubstring.Contains("/") Then
                    commapos = mysubstring.IndexOf("/")
                    ' IndexOf gives the 0-based slash position p, and Mid, being 1-based, starting
                    ' at p - 1 begins two characters before the slash. For "Run Date: MM/DD/YYYY
                    ' HH:MM:SS" the slash is at 12 and Mid starts at the first M; 20 characters
                    ' cover the 19-character date and time, and a one-digit month leaves a leading
                    ' space that Trim removes.
                    Dim incidentdatestring As String = (Trim(Mid(mysubstring, commapos - 1, 20)).Trim)
                    ' Convert.ToDateTime parses with the current culture; a failure lands in the
                    ' catch and leaves both dates at Date's minimum.
                    incident_clear = Convert.ToDateTime(incidentdatestring)
                    ' The close time doubles as the create time until a "Received At:" line
                    ' overrides it below.
                    incident_create = incident_clear
                    ReportYear = incident_create.ToString("yy")
                End If
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.LogListBox.Items.Add("ERROR READING INCIDENT CLOSE DATE" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")

        End Try

        Try    ' ++++++++++++++++++++++ SET CREATE DATE/TIME ++++++++++++++++++++++
            Counter = 0
            mysubstring = ""
            strlength = 0
            commapos = 0
            mysubstring = RawIncidentListBox.Items(Counter)

            Do Until mysubstring.Contains("Received At:") Or Counter >= MaxListBoxItemNum - 1
                mysubstring = RawIncidentListBox.Items(Counter)
                Counter += 1
            Loop
            If mysubstring.Contains("Received At:") Then

                ' The received time is taken from the line after "Received At:", using the same
                ' two-characters-before-the-slash rule as the run date.
                mysubstring = RawIncidentListBox.Items(Counter)

                If mysubstring.Length > 10 AndAlso mysubstring.Contains("/") Then
                    commapos = mysubstring.IndexOf("/")

                    Dim incidentdatestring As String = (Trim(Mid(mysubstring, commapos - 1, 20)).Trim)
                    incident_create = Convert.ToDateTime(incidentdatestring)
                    ' Example: received at 10:00:00 gives a station dispatch of 10:01:30 for every
                    ' unit.
                    StationDispatch = incident_create.AddSeconds(90)
                    ReportYear = incident_create.ToString("yy")
                End If
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default

            Me.LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")
        End Try


        Try   '++++++++++++++++++++++ SET LOCAL INCIDENT NUMBER ++++++++++++++++++++++
            '##################################################### 
            Counter = 0
            mysubstring = ""
            strlength = 0
            commapos = 0
            mysubstring = RawIncidentListBox.Items(Counter)
            ' This search is bounded by index 10, not by the list size: it takes the first line
            ' among items 0 to 10 that contains a hyphen, whole and trimmed. A shorter report with
            ' no hyphen makes Items throw, and the catch exits without storing the incident; with
            ' 11 or more lines and no hyphen the number stays empty.
            Do Until mysubstring.Contains("-") Or Counter > 10
                mysubstring = RawIncidentListBox.Items(Counter)
                Counter += 1
            Loop
            If mysubstring.Contains("-") Then
                LocalIncidentNumber = mysubstring.Trim
            End If

        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try  '++++++++++++++++++++++ SET DESCRIPTION ++++++++++++++++++++++
            '##################################################### 
            Counter = 0
            mysubstring = ""
            strlength = 0
            commapos = 0
            mysubstring = RawIncidentListBox.Items(Counter)

            Do Until mysubstring.Contains("Event Type:") Or Counter >= MaxListBoxItemNum - 1
                mysubstring = RawIncidentListBox.Items(Counter)

                Counter += 1
            Loop
            ' The description is the line after "Event Type:"; if the label is absent, the last
            ' report line is used instead.
            mysubstring = RawIncidentListBox.Items(Counter)
            Description = mysubstring.Trim

        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try


        Try  '++++++++++++++++++++++ SET SITE NAME ++++++++++++++++++++++
            '##################################################### 
            Counter = 0
            mysubstring = ""
            strlength = 0
            commapos = 0
            mysubstring = RawIncidentListBox.Items(Counter)

            Do Until mysubstring.Contains("Business Name:") Or Counter >= MaxListBoxItemNum - 1
                mysubstring = RawIncidentListBox.Items(Counter)

                Counter += 1
            Loop
            mysubstring = RawIncidentListBox.Items(Counter)
            ' A business-name line holding "Phone Number:" means the name was blank and the next
            ' label followed, so Site1 stays empty.
            If Not mysubstring.Contains("Phone Number:") Then Site1 = mysubstring.Trim.ToUpper

        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR READING BUSINESS NAME" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try  '++++++++++++++++++++++ SET ADDRESS FIELDS ++++++++++++++++++++++
            '##################################################### 
            Counter = 0
            mysubstring = ""
            strlength = 0
            commapos = 0
            mysubstring = RawIncidentListBox.Items(Counter)
            Do Until mysubstring.Contains("Event Location:") Or Counter >= MaxListBoxItemNum - 1
                mysubstring = RawIncidentListBox.Items(Counter)
                Counter += 1
            Loop
            ' The address is the line after "Event Location:"; without that label the line is
            ' blanked and every address field stays empty. Lines of 10 characters or fewer are
            ' ignored as well.
            If mysubstring.Contains("Event Location:") Then mysubstring = RawIncidentListBox.Items(Counter) Else mysubstring = ""
            strlength = mysubstring.Length
            If strlength > 10 Then

                ' Intersection lines yield a street name and a cross street with no number; all
                ' other lines are read as a numbered address.
                If mysubstring.Contains("INTERSECTION:") Then
                    If mysubstring.Contains(":") Then
                        commapos = mysubstring.IndexOf(":")
                        mysubstring = Trim(Mid(mysubstring, (commapos + 2), 50)).Trim
                        If mysubstring.Contains(" AND ") Then
                            commapos = mysubstring.IndexOf(" AND ") + 1
                            ' The split is at the first " AND " word in the text. Mid up to commapos - 1
                            ' drops the space before it, and commapos + 4 starts after it.
                            ' Example: "OAK ST" and "ELM AVE (HILLTOWN)". The cross street then
                            ' becomes "ELM AVE" after the "(" cut.
                            StreetName = Trim(Mid(mysubstring, 1, (commapos - 1))).Trim
                            CrossStreet = Trim(Mid(mysubstring, (commapos + 4), 25)).Trim
                            StreetNumber = ""
                            incident_location = "INTERSECTION"
                            ' Each cut keeps the text before the marker: with p the 0-based index
                            ' of the marker, Mid(x, 1, p) returns exactly the p characters ahead
                            ' of it. The street name is cut at a hyphen, a comma and an opening
                            ' parenthesis, the cross street at a hyphen and a parenthesis.
                            If StreetName.Contains("-") Then
                                commapos = StreetName.IndexOf("-")
                                StreetName = Trim(Mid(StreetName, 1, commapos)).Trim
                            End If
                            If StreetName.Contains(",") Then
                                commapos = StreetName.IndexOf(",")
                                StreetName = Trim(Mid(StreetName, 1, commapos)).Trim
                            End If
                            If StreetName.Contains("(") Then
                                commapos = StreetName.IndexOf("(")
                                StreetName = Trim(Mid(StreetName, 1, commapos)).Trim
                            End If
                            If CrossStreet.Contains("-") Then
                                commapos = CrossStreet.IndexOf("-")
                                CrossStreet = Trim(Mid(CrossStreet, 1, commapos)).Trim
                            End If
                            If CrossStreet.Contains("(") Then  'Galnolix County
                                commapos = CrossStreet.IndexOf("(")
                                CrossStreet = Trim(Mid(CrossStreet, 1, commapos)).Trim
                            End If

                        End If
                    End If
                Else
                    'Remove City field from address line
                    Dim commacounter As Integer = 0
                    strlength = mysubstring.Length
                    ' Commas are counted to decide whether the line starts with an extra field.
                    ' Example: "X, 120 OAK ST, Y, Z" has three commas, so the text through the
                    ' first comma and space is dropped, leaving "120 OAK ST, Y, Z"; a line with
                    ' two commas is left whole.
                    For x As Integer = 1 To strlength
                        If Mid(mysubstring, x, 1) = "," Then
                            commacounter += 1
                        End If
                    Next
                    If commacounter >= 3 Then
                        commapos = mysubstring.IndexOf(",")
                        mysubstring = Trim(Mid(mysubstring, (commapos + 2), 50)).Trim

                    End If

                    ' The first word is the street number and the rest the name. Continuing the
                    ' example, the space at 3 gives "120" and "OAK ST, Y, Z", which the comma cut
                    ' below turns into "OAK ST". A line with no space makes the Mid length
                    ' negative, which throws into this section's catch.
                    commapos = mysubstring.IndexOf(" ")
                    StreetNumber = Trim(Mid(mysubstring, 1, commapos)).Trim
                    StreetName = Trim(Mid(mysubstring, commapos + 1, 50)).Trim
                    ' When the first word has no digit there is no number, so the whole line is
                    ' kept as the name; "OAK ST, Y" ends up as "OAK ST".
                    If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(mysubstring, 1, 50)).Trim
                    If StreetName.Contains("-") Then
                        commapos = StreetName.IndexOf("-")
                        StreetName = Trim(Mid(StreetName, 1, commapos)).Trim
                    End If
                    If StreetName.Contains(",") Then
                        commapos = StreetName.IndexOf(",")
                        StreetName = Trim(Mid(StreetName, 1, commapos)).Trim
                    End If

                    incident_location = "ADDRESS"
                    CrossStreet = ""
                    ' A first word with a digit that is not numeric, such as "12A", is left out of
                    ' the name and then blanked here, so neither field keeps it.
                    If Not IsNumeric(StreetNumber) Then
                        StreetNumber = ""
                    End If
                End If
            End If

            ' -- Check for prefix and remove 
            If Mid(StreetName, 1, 2).Contains("N ") Then
                ' The leading direction is removed one test at a time, each on the name left by
                ' the one before. Example: "N OAK ST" gives prefix N and name "OAK ST". The
                ' two-letter tests only match a name starting with, for example, "NE ", because
                ' "NE" never contains "N ".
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

            ' -- Check for suffix and remove 
            strlength = StreetName.Length

            If strlength >= 4 Then

                ' Each test looks at the end of the name, using the length taken before any
                ' suffix was removed. Two-letter directions need the space before them and drop
                ' three characters (the space and the letters). One-letter directions drop two.
                If Mid(StreetName, strlength - 2, 3).Contains(" NE") Then
                    StreetSuffix = "NE"
                    StreetName = Mid(StreetName, 1, strlength - 3).Trim
                End If
                If Mid(StreetName, strlength - 2, 3).Contains(" NW") Then
                    StreetSuffix = "NW"
                    StreetName = Mid(StreetName, 1, strlength - 3).Trim
                End If
                If Mid(StreetName, strlength - 2, 3).Contains(" SE") Then
                    StreetSuffix = "SE"
                    StreetName = Mid(StreetName, 1, strlength - 3).Trim
                End If
                If Mid(StreetName, strlength - 2, 3).Contains(" SW") Then
                    StreetSuffix = "SW"
                    StreetName = Mid(StreetName, 1, strlength - 3).Trim
                End If
                ' Example: "OAK ST NE" (length 9) matches " NE" above, leaving "OAK ST"; the later
                ' tests still use 9, so Mid starts past the end of the shortened name and finds
                ' nothing. "OAK ST N" (length 8) matches here at positions 7 and 8 and leaves "OAK
                ' ST".
                If Mid(StreetName, strlength - 1, 2).Contains(" N") Then
                    StreetSuffix = "N"
                    StreetName = Mid(StreetName, 1, strlength - 2).Trim
                End If
                If Mid(StreetName, strlength - 1, 2).Contains(" S") Then
                    StreetSuffix = "S"
                    StreetName = Mid(StreetName, 1, strlength - 2).Trim
                End If
                If Mid(StreetName, strlength - 1, 2).Contains(" E") Then
                    StreetSuffix = "E"
                    StreetName = Mid(StreetName, 1, strlength - 2).Trim
                End If
                If Mid(StreetName, strlength - 1, 2).Contains(" W") Then
                    StreetSuffix = "W"
                    StreetName = Mid(StreetName, 1, strlength - 2).Trim
                End If

                ' The street type is the last word when it is two to four characters long.
                ' Examples: "OAK ST" gives ST and "OAK", "ELM AVE" gives AVE and "ELM", "PINE
                ' BLVD" gives BLVD and "PINE". A numeric last word such as the 30 in "RT 30" stays
                ' in the name and is cleared as a type below.
                strlength = StreetName.Length
                If strlength >= 4 Then

                    If Mid(StreetName, strlength - 2, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, strlength - 1, 2).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, strlength - 3).Trim
                        End If
                    ElseIf Mid(StreetName, strlength - 3, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, strlength - 2, 3).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, strlength - 4).Trim
                        End If
                    ElseIf strlength >= 5 AndAlso Mid(StreetName, strlength - 4, 1).Contains(" ") Then
                        StreetType = Mid(StreetName, strlength - 3, 4).Trim
                        If Not IsNumeric(StreetType) Then
                            StreetName = Mid(StreetName, 1, strlength - 5).Trim
                        End If
                    End If

                End If
                If IsNumeric(StreetType) Then  'Galnolix County
                    StreetType = ""
                End If

            End If

        Catch ex As Exception

            ' Fields assigned before a failure keep their values and the rest stay empty; parsing
            ' continues with the municipality.
            Me.Cursor = Cursors.Default
            Me.LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")

        End Try

        Try  '++++++++++++++++++++++ SET MUNICIPALITY  ++++++++++++++++++++++
            '##################################################### 
            Counter = 0
            mysubstring = ""
            strlength = 0
            commapos = 0
            mysubstring = RawIncidentListBox.Items(Counter)
            Do Until mysubstring.Contains("Event Location:") Or Counter >= MaxListBoxItemNum - 1
                mysubstring = RawIncidentListBox.Items(Counter)
                Counter += 1
            Loop
            ' Reads the same location line again, independently of the address section above.
            If mysubstring.Contains("Event Location:") Then mysubstring = RawIncidentListBox.Items(Counter) Else mysubstring = ""
            strlength = mysubstring.Length
            If strlength > 10 Then

                ' Everything from the first "[" is cut before the municipality is read, and from
                ' the first "(" too except on intersection lines, where the town is read from it.
                If mysubstring.Contains("(") AndAlso Not mysubstring.Contains("INTERSECTION:") Then  'Galnolix County
                    commapos = mysubstring.IndexOf("(")
                    mysubstring = Trim(Mid(mysubstring, 1, (commapos))).Trim
                End If

                If mysubstring.Contains("[") Then
                    commapos = mysubstring.IndexOf("[")
                    mysubstring = Trim(Mid(mysubstring, 1, (commapos))).Trim
                End If
                ' For an intersection the town is read after the first "(": "INTERSECTION: OAK ST
                ' AND ELM AVE (HILLTOWN)" gives "HILLTOWN", taking up to 20 characters and
                ' stopping at ")".
                If mysubstring.Contains("INTERSECTION:") Then
                    commapos = mysubstring.IndexOf("(")
                    Municipality = Trim(Mid(mysubstring, (commapos + 2), 20)).Trim
                    If Municipality.Contains(")") Then
                        commapos = Municipality.IndexOf(")")
                        Municipality = Trim(Mid(Municipality, 1, commapos)).Trim
                    End If
                ElseIf mysubstring.Contains(",") Then

                    ' Otherwise the town is up to 20 characters after the first comma and its
                    ' space, e.g. "120 OAK ST, HILLTOWN VILLAGE" gives "HILLTOWN VILLAGE", and the
                    ' VILLAGE replace below leaves "HILLTOWN".
                    commapos = mysubstring.IndexOf(",")
                    Municipality = Trim(Mid(mysubstring, (commapos + 2), 20)).Trim
                End If
                Municipality = Municipality.Replace("VILLAGE", "").Trim
            End If

        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try  '++++++++++++++++++++++ SET GPS POINT  ++++++++++++++++++++++
            '##################################################### 
            Counter = 0
            mysubstring = ""
            strlength = 0
            commapos = 0
            mysubstring = RawIncidentListBox.Items(Counter)
            Do Until mysubstring.Contains("Event Location:") Or Counter >= MaxListBoxItemNum - 1
                mysubstring = RawIncidentListBox.Items(Counter)
                Counter += 1
            Loop
            If mysubstring.Contains("Event Location:") Then mysubstring = RawIncidentListBox.Items(Counter) Else mysubstring = ""
            strlength = mysubstring.Length

            If strlength > 10 AndAlso mysubstring.Contains("(") And mysubstring.Contains(")") Then

                ' The last "(" is used so a town in earlier parentheses is skipped. Mid starts one
                ' character before it because IndexOf is 0-based; that character and both
                ' parentheses are then removed. Example: "OAK ST (1.5,-2.5)" gives "1.5,-2.5",
                ' while "(HILLTOWN)" with no comma is discarded.
                commapos = mysubstring.LastIndexOf("(")

                GpsPoint = Trim(Mid(mysubstring, commapos, 30)).Trim

                GpsPoint = GpsPoint.Replace("(", "").Trim
                GpsPoint = GpsPoint.Replace(")", "").Trim
                If Not GpsPoint.Contains(",") Then GpsPoint = ""
            End If

        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR READING GPS LOCATION" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try

            Counter = 0
            mysubstring = ""
            strlength = 0
            commapos = 0
            mysubstring = RawIncidentListBox.Items(Counter)


            ' All lines are copied into the close report.
            Do While (Counter < MaxListBoxItemNum)
                mysubstring = RawIncidentListBox.Items(Counter)
                ' IncidentCloseReport was emptied at the start of this method, so it holds only
                ' this report's lines.
                IncidentCloseReport += Trim(mysubstring) & vbCrLf
                Counter += 1
            Loop
        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")

        End Try

        ' Order matters: the number needs ReportYear, the lookups must fill State and ZipCode
        ' before they are displayed, and CheckForDuplicates sets DuplicateIncident for
        ' InsertNewIncident. Sections above that failed still reach this chain; only the state
        ' check and the local-number read return earlier.
        GetMaxIncidentNumber()

        ' ZipCode is still empty here, so this lookup goes by the parsed municipality through
        ' LookupZipCode.
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()

        InsertNewIncident()

    End Sub

    ''' <summary>
    ''' Builds the next incident_internal_id for this customer and year: the default is the
    ''' two-digit year followed by 00001, and when a stored maximum with that prefix exists it is
    ''' parsed as an Integer and incremented, so trailing digits 00041 become 00042. A maximum too
    ''' large for Integer throws, and the catch logs it and keeps the default. The number is only
    ''' read here; InsertNewIncident writes it.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        ' Open Connection.
        Try
            ' Create new incident_internal_id for NERIS reporting
            Incident_Number = ReportYear & "00001" 'first incident of the year

            Dim con As New MySqlConnection(MysqlDatabaseConnectionString)
            con.Open()

            Dim Sql As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE Left(incident_internal_id,2) = @ReportYear AND Customers_CustomerID = @CustomerID"
            Dim cmd As New MySqlCommand(Sql, con)
            cmd.Parameters.AddWithValue("@ReportYear", ReportYear)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)

            ' IsNumeric is false for the DBNull returned when no row matches, which keeps the
            ' default.
            If IsNumeric(cmd.ExecuteScalar) Then  'check for no report records
                Dim MaxIncidentNumber As Integer = CType(cmd.ExecuteScalar, Integer)
                MaxIncidentNumber = MaxIncidentNumber + 1
                Incident_Number = MaxIncidentNumber.ToString
            End If

            con.Close()
        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Fills State and Municipality from a five-character zip code, falling back to LookupZipCode
    ''' when the code has another length or matches nothing. When several rows match, the last one
    ''' read wins. Exceptions are swallowed without a log entry.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try

            If ZipCode.Length = 5 Then
                ' lookup city/state from zipcode
                Dim dbcon As New MySqlConnection(MysqlDatabaseConnectionString)
                dbcon.Open()

                Dim Sql As String = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim cmd As New MySqlCommand(Sql, dbcon)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@ZipCode", ZipCode)
                Dim dbReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

                If dbReader.HasRows Then
                    Do While dbReader.Read
                        State = (dbReader("State")).ToString
                        Municipality = (dbReader("City")).ToString.ToUpper
                    Loop
                Else
                    LookupZipCode()
                End If

                dbReader.Close()
                dbcon.Close()
                cmd.Dispose()
                dbcon.Dispose()

            Else
                LookupZipCode()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Looks up State and ZipCode by city name for this customer; both sides are lower-cased, so
    ''' HILLTOWN matches hilltown. Names shorter than two characters are not looked up, no match
    ''' leaves both fields unchanged, and the last matching row wins.
    ''' </summary>
    Private Sub LookupZipCode()

        Try
            If Municipality.Length >= 2 Then
                ' lookup zipcode and state from city
                Dim dbcon As New MySqlConnection(MysqlDatabaseConnectionString)
                dbcon.Open()

                Dim Sql As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim cmd As New MySqlCommand(Sql, dbcon)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim dbReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

                If dbReader.HasRows Then
                    Do While dbReader.Read
                        State = (dbReader("State")).ToString
                        ZipCode = (dbReader("ZipCode")).ToString

                    Loop

                End If

                dbReader.Close()
                dbcon.Close()
                cmd.Dispose()
                dbcon.Dispose()

            End If
        Catch ex As Exception
            Me.LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            Me.LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces StreetType with its long form when it matches either the short or the long column
    ''' after upper-casing, so ST and STREET both give the stored long form; an unknown type is
    ''' cleared. One-letter types are left untouched. An error opens a modal message box, which
    ''' pauses the mail loop until it is dismissed.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then
                ' lookup long street type
                Dim dbcon As New MySqlConnection(MysqlDatabaseConnectionString)
                dbcon.Open()

                Dim Sql As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"

                Dim cmd As New MySqlCommand(Sql, dbcon)
                cmd.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim dbReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

                If dbReader.HasRows Then
                    Do While dbReader.Read
                        StreetType = (dbReader("LongStreetType")).ToString
                    Loop
                Else
                    StreetType = ""
                End If

                dbReader.Close()
                dbcon.Close()
                cmd.Dispose()
                dbcon.Dispose()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A stored incident with the same local number for this customer marks the report as a
    ''' duplicate; it is then not inserted but is still deleted from the mailbox. Only a failure of
    ''' the check itself also sets IncidentStoreFailed, so that message is kept for a later run. An
    ''' empty local number matches earlier incidents stored with an empty number.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            ' Open Connection.

            Dim dbcon As New MySqlConnection(MysqlDatabaseConnectionString)
            dbcon.Open()

            Dim Sql As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim cmd As MySqlCommand = New MySqlCommand(Sql, dbcon)
            cmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim dbReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            If dbReader.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            dbcon.Close()

            cmd.Dispose()
            dbcon.Dispose()
        Catch ex As Exception
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the parsed values to IncidentListBox for the operator and logs that the report was
    ''' read; it changes no data, so display errors are ignored. Dates that were never parsed show
    ''' as Date's minimum value.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Incident Number: " & Incident_Number)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            IncidentListBox.Items.Add("Incident Created: " & incident_create)
            IncidentListBox.Items.Add("Incident Closed: " & incident_clear)
            IncidentListBox.Items.Add("Dispatch Description: " & Description)
            IncidentListBox.Items.Add("Site Name: " & Site1) ' Galnolix
            IncidentListBox.Items.Add("Street Number: " & StreetNumber)
            IncidentListBox.Items.Add("Street PreFix: " & StreetPrefix)
            IncidentListBox.Items.Add("Street Name: " & StreetName)
            IncidentListBox.Items.Add("Street Type: " & StreetType)
            IncidentListBox.Items.Add("Street Suffix: " & StreetSuffix)

            IncidentListBox.Items.Add("CrossStreet: " & CrossStreet)
            IncidentListBox.Items.Add("Municipality: " & Municipality)
            IncidentListBox.Items.Add("Zip Code: " & ZipCode)
            IncidentListBox.Items.Add("State: " & State)
            IncidentListBox.Items.Add("County: " & County)
            IncidentListBox.Items.Add("Country: " & Country)
            IncidentListBox.Items.Add("GPS Point: " & GpsPoint)


            IncidentListBox.Items.Add("")

            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Read from mail")
            IncidentListBox.Refresh()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the base incident row and, on success, calls GetIncidentID to add the location and
    ''' unit rows. A duplicate returns early without setting IncidentStoreFailed. Only an exception
    ''' from this insert sets that flag; GetIncidentID and the inserts it calls catch their own
    ''' errors, so the e-mail is deleted once the base row exists.
    ''' </summary>
    Private Sub InsertNewIncident()

        Try
            If DuplicateIncident = True Then

                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            ' Insert into NERIS_core_mod_incident 
            Dim dbcon As New MySqlConnection(MysqlDatabaseConnectionString)
            ' create insert sql statement
            Dim InsertSQL As String = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim cmd As New MySqlCommand(InsertSQL, dbcon)

            ' use parameters to insure proper formatting 
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            cmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            'param for text
            cmd.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            ' close_date_time takes incident_clear; DispatchDate above takes incident_create,
            ' which equals the run date when no received time was read and Date's minimum when
            ' neither was read.
            cmd.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_clear
            'param for text
            cmd.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            ' Always True for rows written by this importer.
            cmd.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            'param for text
            cmd.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            ' incident_point gets the comma-separated text from GpsPoint, or an empty string.
            cmd.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint

            ' open the database connection
            dbcon.Open()
            ' The Finally closes the connection even when the insert throws; the exception still
            ' reaches the outer catch and sets IncidentStoreFailed.
            Try
                ' execute the command
                cmd.ExecuteNonQuery()
            Finally
                ' close the database connection
                dbcon.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            GetIncidentID()

        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads back the IncidentID of the row just inserted, matching by customer and local number,
    ''' and must run before InsertIncidentLocation and ReadUnitTimes because both write it as the
    ''' parent key. With several matching rows the last one read is kept; with none, myIncidentID
    ''' stays empty and the child inserts still run.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty

            Dim dbcon As New MySqlConnection(MysqlDatabaseConnectionString)
            dbcon.Open()

            Dim Sql As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim cmd As MySqlCommand = New MySqlCommand(Sql, dbcon)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim dbReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            If dbReader.HasRows Then

                While dbReader.Read

                    myIncidentID = dbReader("IncidentID").ToString
                End While

            End If
            dbReader.Close()
            dbcon.Close()

            cmd.Dispose()
            dbcon.Dispose()

            InsertIncidentLocation()
            ReadUnitTimes()

            ' Added even when a child insert failed, because those failures are logged by the
            ' child methods themselves.
            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try

    End Sub

    ''' <summary>
    ''' Writes one civic-location row tied to myIncidentID from the parsed address fields; the
    ''' column list and the VALUES list pair up by position, so both must change together.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        ' Sub for mod_civic_location table
        Try
            ' Only the street number is turned into Nothing when empty; every other blank field is
            ' sent as an empty string.
            If StreetNumber = "" Then StreetNumber = Nothing

            Dim dbcon As New MySqlConnection(MysqlDatabaseConnectionString)
            ' create insert sql statement
            Dim sql As String = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim cmd As New MySqlCommand(sql, dbcon)

            ' use parameters to insure proper formatting 
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmd.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            cmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            cmd.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            cmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix

            cmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            cmd.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            cmd.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            cmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            cmd.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            cmd.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            cmd.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            cmd.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            cmd.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            cmd.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            cmd.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue

            cmd.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            cmd.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            ' nl_additional_info receives "INTERSECTION" or "ADDRESS" from incident_location, or
            ' an empty string when the location line was too short.
            cmd.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            cmd.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            cmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet


            dbcon.Open()
            Try
                ' execute the command
                cmd.ExecuteNonQuery()
            Finally
                ' close the database connection
                dbcon.Close()
            End Try

        Catch ex As Exception
            ' A failure here only shows in IncidentListBox; the incident row is kept and unit
            ' times are still read.
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' For each apparatus name in ApparatusTextBox, searches the report for that unit's en-route
    ''' and on-scene times and inserts a unit-response row when either is found. Dispatch is
    ''' StationDispatch and clear is the incident close time for every unit, so only the en-route
    ''' and on-scene times differ between units.
    ''' </summary>
    Private Sub ReadUnitTimes()
        Dim mysubstring As String = ""
        Dim commapos As Integer = 0

        Dim MaxListBoxItemNum As Integer = RawIncidentListBox.Items.Count

        Dim Counter As Integer = 1
        Dim myTimeString As String = ""

        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty
        ' Both modes default to EMERGENT for every unit; nothing read from the report changes
        ' them.
        ResponseMode = "EMERGENT"
        UnitTransportMode = "EMERGENT"
        UnitDispatch = Nothing
        UnitEnroute = Nothing
        UnitOnscene = Nothing
        UnitClear = Nothing
        UnitStaging = Nothing
        UnitCanceled = Nothing

        at_patient = Nothing
        enroute_to_hospital = Nothing
        arrived_at_hospital = Nothing
        transfer_to_agency = Nothing
        transfer_to_facility = Nothing
        hospital_cleared = Nothing

        hospital_destination = String.Empty

        Try
            Counter = 0
            mysubstring = ""
            commapos = 0
            myTimeString = ""

            mysubstring = RawIncidentListBox.Items(Counter)

            myTimeString = ""
            UnitDispatch = Nothing
            UnitEnroute = Nothing
            UnitOnscene = Nothing
            UnitClear = Nothing
            UnitStaging = Nothing
            UnitCanceled = Nothing

            at_patient = Nothing
            enroute_to_hospital = Nothing
            arrived_at_hospital = Nothing
            transfer_to_agency = Nothing
            transfer_to_facility = Nothing
            hospital_cleared = Nothing


            ' Names are comma-separated; blank entries are dropped and each name is trimmed, so
            ' "E1, ,L2 " gives E1 and L2.
            For Each unitname In Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
                unitname = unitname.Trim
                UnitID = unitname
                UnitDispatch = StationDispatch 'dispatch time = 1.5 min after incident create

                ' Counter restarts for each unit, and UnitEnroute is cleared so a time found for
                ' the previous unit is not reused.
                Counter = 0
                UnitEnroute = Nothing
                ' A unit's times are searched for in the nine lines after a line that equals the
                ' unit name exactly. Every line is checked, and a read past the end of the list is
                ' caught. Exit Do takes the first match only.
                Do While Counter < MaxListBoxItemNum
                    mysubstring = RawIncidentListBox.Items(Counter).trim
                    If mysubstring = unitname Then 'find unit name in line
                        Try
                            For x As Integer = 1 To 9
                                ' A time that Convert.ToDateTime cannot parse also lands in the
                                ' empty Catch, which abandons this window; the outer loop then
                                ' keeps scanning for a later line with the same unit name.
                                mysubstring = RawIncidentListBox.Items(Counter + x)
                                If mysubstring.Contains("ENROUTE") AndAlso mysubstring.Length > 10 AndAlso mysubstring.Contains("/") Then
                                    commapos = mysubstring.IndexOf("/")
                                    ' Same two-characters-before-the-slash extraction as the run
                                    ' date in ParseIncident.
                                    myTimeString = Trim(Mid(mysubstring, commapos - 1, 20)).Trim
                                    UnitEnroute = Convert.ToDateTime(myTimeString)
                                    Exit Do
                                End If
                            Next
                        Catch
                        End Try
                    End If
                    Counter += 1
                Loop

                Counter = 0
                UnitOnscene = Nothing
                ' Same search as above, for the first ON SCENE line within nine lines of the unit
                ' name.
                Do While Counter < MaxListBoxItemNum
                    mysubstring = RawIncidentListBox.Items(Counter).trim
                    If mysubstring = unitname Then 'find unit name in line
                        Try
                            For x As Integer = 1 To 9
                                mysubstring = RawIncidentListBox.Items(Counter + x)
                                If mysubstring.Contains("ON SCENE") AndAlso mysubstring.Length > 10 AndAlso mysubstring.Contains("/") Then
                                    commapos = mysubstring.IndexOf("/")
                                    myTimeString = Trim(Mid(mysubstring, commapos - 1, 20)).Trim
                                    UnitOnscene = Convert.ToDateTime(myTimeString)
                                    Exit Do
                                End If
                            Next
                        Catch
                        End Try
                    End If
                    Counter += 1
                Loop
                ' Every unit clears at the incident close time.
                UnitClear = incident_clear

                ' A unit with neither time found gets no row. Comparing a Date with Nothing tests
                ' for Date's minimum value.
                If UnitEnroute <> Nothing Or UnitOnscene <> Nothing Then
                    InsertUnitResponceTimes()
                End If
            Next

        Catch ex As Exception
            ' An error outside the inner Try blocks ends the loop for all remaining units.
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Inserts one unit-response row from the unit fields, sending each time still at Date's
    ''' minimum as an Object Nothing instead of that minimum date, and adding turnout and travel
    ''' intervals computed from the same times. Errors are shown in IncidentListBox and do not
    ''' affect IncidentStoreFailed.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()

        Try
            Dim nullvalue As Object = Nothing

            Dim dbcon As New MySqlConnection(MysqlDatabaseConnectionString)
            If dbcon.State = ConnectionState.Open Then
                dbcon.Close()
            End If

            ' create insert sql statement
            Dim sql As String = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            ' Column and VALUES lists pair by position: time_turnout takes @EnrouteTimespan and
            ' time_travel takes @ArrivedTimespan.
            Dim cmd As New MySqlCommand(sql, dbcon)

            ' use parameters to insure proper formatting 
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmd.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            cmd.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            cmd.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            cmd.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            cmd.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination


            ' Every time parameter below follows this pattern; of the fields ReadUnitTimes sets,
            ' only dispatch, en route, on scene and clear can carry a date.
            If UnitDispatch = Nothing Then
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If

            If UnitEnroute = Nothing Then
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If

            If UnitOnscene = Nothing Then
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If

            If UnitClear = Nothing Then
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If

            If UnitStaging = Nothing Then
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If

            If UnitCanceled = Nothing Then
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If


            If at_patient = Nothing Then
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If

            If enroute_to_hospital = Nothing Then
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If

            If arrived_at_hospital = Nothing Then
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If

            If transfer_to_agency = Nothing Then
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If

            If transfer_to_facility = Nothing Then
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If

            If hospital_cleared = Nothing Then
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = nullvalue
            Else
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            Dim EnrouteInterval As Object

            Try
                ' Turnout is en route minus dispatch. Example: received at 10:00:00 puts dispatch
                ' at 10:01:30, so en route at 10:03:30 gives 00:02:00; en route before 10:01:30
                ' gives a negative span.
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    EnrouteInterval = UnitEnroute.Subtract(UnitDispatch)
                Else
                    ' A missing time is stored as NULL.
                    EnrouteInterval = Nothing
                End If

            Catch
                EnrouteInterval = Nothing
            End Try

            cmd.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteInterval


            Dim ArrivedInterval As Object

            Try
                ' Travel is on scene minus en route, e.g. 10:03:30 to 10:09:00 gives 00:05:30;
                ' without an en-route time it stays Nothing even when on scene is known.
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    ArrivedInterval = UnitOnscene.Subtract(UnitEnroute)
                Else
                    ArrivedInterval = Nothing
                End If
            Catch
                ArrivedInterval = Nothing
            End Try

            cmd.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedInterval

            ' The connection is opened only after all parameters are built, and the Finally closes
            ' it even when the insert throws.
            dbcon.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                dbcon.Close()
            End Try


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub


    ''' <summary>
    ''' Commits pending edits in the bound controls, ends the FireStation binding edit and writes
    ''' all changed tables of the data set through the table adapter manager; a beep confirms
    ''' success.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()

            FireStationBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same "Admin" button swap as MainForm_Load from the current subject filter text.
    ''' </summary>
    Private Sub SubjectFilterTextBox2_TextChanged(sender As Object, e As EventArgs)
        Try
            ' Show ImportIncidents button while testing
            If Me.SubjectLineFilterTextBox.Text = "Admin" Then
                Me.GetMailButton.Visible = False
                Me.ParseIncidentButton.Visible = True
            Else
                Me.GetMailButton.Visible = True
                Me.ParseIncidentButton.Visible = False
            End If


        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Reprocesses the attachment file left by the last download without contacting the mail
    ''' server. IncidentStoreFailed is not checked here; a report already stored is stopped by the
    ''' duplicate check on its local number.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            Me.LogListBox.Items.Clear()
            Me.IncidentListBox.Items.Clear()
            Me.RawIncidentListBox.Items.Clear()
            Me.Refresh()

            ReadIncident()

            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes frmNERIS_Incidents as the form closes, if it has a window; the mail run refreshes
    ''' frmIncidents instead.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                ' Load incidents into incident screen
                frmNERIS_Incidents.LoadIncidentList()
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Releases the form once it has closed.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        MyBase.Dispose()
    End Sub


End Class
