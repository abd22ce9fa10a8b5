' Mail is fetched in GetMailButton_Click over POP3 or IMAP, each accepted body is written to one
' shared text file, and ReadIncident loads that file line by line into RawIncidentListBox, which
' then serves as the working buffer for every parse step. ParseIncident fills the form-level
' fields, then calls LookupMunicipality, LookupStreetType, PopulateIncidentListBox,
' CheckForDuplicates and InsertNewIncident in that order; the insert chains to GetIncidentID,
' which adds the location row and runs ReadUnitTimes to add one row per listed apparatus. Parsed
' values pass between these methods through shared fields rather than parameters, so each method
' depends on the fields set by the ones before it, and ParseIncident and ReadUnitTimes clear their
' groups before use. IncidentStoreFailed is the only value handed back to the mail loop, and it
' decides whether the message is removed from the server. ParseIncidentButton reruns the same
' chain on whatever body was saved last, without touching the mail server.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.IO
Imports MailBee
Imports MailBee.Mime
Imports MailBee.Global
Imports MailBee.Pop3Mail
Imports MailBee.SmtpMail
Imports MailBee.ImapMail


''' <summary>
''' This form imports dispatch e-mails. It reads up to 25 messages, keeps those that pass the sender
''' and subject filters, and writes each body to a file. It parses closed reports from that file
''' into NERIS_core_mod_incident, NERIS_mod_civic_location and NERIS_mod_unit_response. Every
''' message it looks at is deleted, unless its body could not be saved or its duplicate check or
''' insert failed.
''' </summary>
Public Class frmDutches_Importer

#Region " General Declarations"

    'Gather and set general information
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' These values are copied from frmLogin when this form object is created, so a change made on
    ''' the login form afterwards is not seen here; CustomerID scopes every query and insert in this
    ''' form except the street type lookup.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID

    ''' <summary>
    ''' Each accepted message body replaces the contents of this one file before ReadIncident reads
    ''' it back, so it holds only the most recent body; ParseIncidentButton_Click relies on that to
    ''' reparse the last message.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of every accepted message is saved to this single path; none of the parse
    ''' steps below read it.
    ''' </summary>
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"

#End Region

#Region " Base Module Variables "
    ''' <summary>
    ''' The base fields are filled by ParseIncident and read by PopulateIncidentListBox,
    ''' CheckForDuplicates and InsertNewIncident; ParseIncident clears them at its start, so no
    ''' value carries over from the previous message.
    ''' </summary>
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    ''' <summary>
    ''' Incident_Number is the short form built from LocalIncidentNumber (two year characters plus
    ''' the last five characters) and is stored as incident_internal_id.
    ''' </summary>
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' A Date set to Nothing holds Date's default value; later code tests "&lt;&gt; Nothing"
    ''' against that default to tell whether a time was parsed.
    ''' </summary>
    Dim incident_create As Date = Nothing
    Dim incident_clear As Date = Nothing
    ''' <summary>
    ''' Holds the database key read back by GetIncidentID after the insert; the location and unit
    ''' rows are linked to the incident through it.
    ''' </summary>
    Dim myIncidentID As String = String.Empty
    ''' <summary>
    ''' Gates InsertNewIncident; CheckForDuplicates also sets it True when the check itself fails,
    ''' so a failed check never leads to an insert.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Reset by ReadIncident for each message and set only by CheckForDuplicates or
    ''' InsertNewIncident on a database error; errors in the parse, lookup, location or unit steps
    ''' leave it False.
    ''' </summary>
    Dim IncidentStoreFailed As Boolean = False
#End Region

#Region " Location Module Variables "

    ''' <summary>
    ''' Set to INTERSECTION or ADDRESS by the address parse, or left empty when the address has
    ''' neither a slash nor a space; it is written to the nl_additional_info column.
    ''' </summary>
    Dim incident_location As String = String.Empty

    ''' <summary>
    ''' Taken from the text after the first comma of the Call Location line, then possibly replaced
    ''' by the City_ZipCodeList lookup in LookupMunicipality.
    ''' </summary>
    Dim Municipality As String = String.Empty
    ''' <summary>
    ''' County and Country are reset to fixed values in ParseIncident rather than parsed, so every
    ''' location row written here carries them.
    ''' </summary>
    Dim County As String = String.Empty
    Dim Country As String = String.Empty
    ''' <summary>
    ''' State and ZipCode are not read from the mail; only the two City_ZipCodeList lookups fill
    ''' them.
    ''' </summary>
    Dim State As String = String.Empty
    Dim ZipCode As String = String.Empty

    Dim LocationName As String = String.Empty
    ''' <summary>
    ''' The street fields are split out of the Call Location line in ParseIncident: prefix and
    ''' suffix become one- or two-letter compass codes, and StreetType is a short trailing word
    ''' later expanded by LookupStreetType.
    ''' </summary>
    Dim StreetPrefix As String = String.Empty
    Dim StreetNumber As String = String.Empty
    Dim StreetName As String = String.Empty
    Dim StreetSuffix As String = String.Empty
    Dim StreetType As String = String.Empty


    ''' <summary>
    ''' Of PlaceType through DistanceMarker, ParseIncident sets only Site1, from the Common Names
    ''' line; the rest go to NERIS_mod_civic_location with their cleared values.
    ''' </summary>
    Dim PlaceType As String = String.Empty
    Dim StructureName As String = String.Empty
    Dim Site1 As String = String.Empty
    Dim Subsite1 As String = String.Empty
    Dim UnitPrefix As String = String.Empty
    Dim UnitValue As String = String.Empty
    Dim DirOfTravel As String = String.Empty
    Dim DistanceMarker As String = String.Empty
    ''' <summary>
    ''' Holds the line that follows Nature of Call:, cut at its first slash and upper-cased, and is
    ''' stored as Nature.
    ''' </summary>
    Dim Description As String = String.Empty
    ''' <summary>
    ''' Filled only for an intersection, from the text after the slash; an ordinary address leaves
    ''' it empty.
    ''' </summary>
    Dim CrossStreet As String = String.Empty
    ''' <summary>
    ''' Accumulates the whole body, one trimmed line at a time; ParseIncident resets it, so the text
    ''' starts fresh for each message.
    ''' </summary>
    Dim IncidentCloseReport As String = String.Empty

    ''' <summary>
    ''' Latitude and longitude text with the mail's slash turned into a comma, stored unparsed as
    ''' incident_point.
    ''' </summary>
    Dim GpsPoint As String = String.Empty

#End Region

#Region " Times Module Variables "

    Dim CommandEstablished As Date = Nothing
    Dim CompletedSizeup As Date = Nothing
    Dim ExtricationComplete As Date = Nothing
    Dim SuppressionComplete As Date = Nothing
    Dim WaterOnFire As Date = Nothing
    Dim PriSearchBegin As Date = Nothing
    Dim PriSearchCompleted As Date = Nothing
    Dim FireUnderControl As Date = Nothing
    Dim FireKnockedDown As Date = Nothing

#End Region

#Region " Unit Module Variables "

    ''' <summary>
    ''' The unit fields are per-apparatus scratch values: ReadUnitTimes fills them for one unit and
    ''' InsertUnitResponceTimes reads them, after which the next unit overwrites them.
    ''' </summary>
    Dim UnitID As String = String.Empty
    Dim UnitNerisID As String = String.Empty
    Dim UnitType As String = String.Empty
    ''' <summary>
    ''' ResponseMode and UnitTransportMode are set to EMERGENT by ReadUnitTimes and are not parsed
    ''' from the mail.
    ''' </summary>
    Dim ResponseMode As String = String.Empty
    Dim UnitTransportMode As String = String.Empty

    ''' <summary>
    ''' Of these times, ReadUnitTimes parses only dispatch, enroute, on-scene and clear; the
    ''' staging, cancel and hospital times are cleared and never assigned by it.
    ''' </summary>
    Dim UnitDispatch As Date = Nothing
    Dim UnitEnroute As Date = Nothing
    Dim UnitOnscene As Date = Nothing
    Dim UnitClear As Date = Nothing
    Dim UnitStaging As Date = Nothing
    Dim UnitCanceled As Date = Nothing
    Dim at_patient As Date = Nothing
    Dim enroute_to_hospital As Date = Nothing
    Dim arrived_at_hospital As Date = Nothing
    Dim transfer_to_agency As Date = Nothing
    Dim transfer_to_facility As Date = Nothing
    Dim hospital_cleared As Date = Nothing

    Dim hospital_destination As String = String.Empty
    Dim StationDispatch As Date = Nothing


#End Region

#Region " Form Load & Close "

    ''' <summary>
    ''' Clears the three list boxes, loads the FireStation rows for this customer through the table
    ''' adapter, and chooses which action button shows. The database probe runs last and leaves
    ''' GetMailButton disabled if the connection fails.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try

            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            MailBee.Global.LicenseKey = "YOUR_MAILBEE_LICENSE_KEY"

            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)

            ' The comparison is exact and case-sensitive; any other text, including an empty
            ' filter, shows the mail button and hides the parse-only button.
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If

            TestDatabaseConnection()

        Catch ex As Exception
            ' A load error, including a failed Fill, is only shown in a box; the form still opens.
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Opens and closes one connection as a probe. GetMailButton is disabled first and re-enabled
    ''' only after Open succeeds; the failure path does not re-enable it, so mail import stays
    ''' unavailable after a failed probe.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim cn As New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()
            cn.Close()
            cn.Dispose()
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
    ''' Handles FormClosing, not FormClosed: when frmNERIS_Incidents already has a window its list
    ''' is reloaded so newly imported incidents appear, and any error there is ignored so closing
    ''' goes ahead.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then

                frmNERIS_Incidents.LoadIncidentList()

            End If

        Catch
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Handles FormClosed, which fires after the FormClosing refresh above, and disposes the form.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

#End Region

#Region " Get Mail & Read Mail "

    ''' <summary>
    ''' Runs one import pass: connects, takes at most the first 25 inbox messages by number, filters
    ''' each by sender and subject, saves and parses the accepted ones, and deletes messages as it
    ''' goes. The POP and IMAP branches mirror each other and the host name picks one. An unhandled
    ''' error ends the pass, is logged to LogListBox, and the Finally re-enables the button and
    ''' drops a still-open connection.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Dim pop3 As Pop3 = Nothing
        Dim imap As Imap = Nothing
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

            pop3 = New Pop3
            imap = New Imap
            Dim TotalEmails As Integer = 1
            Dim PopHost As String = PopHostTextBox.Text
            Dim MailServer As String = UserNameTextBox.Text
            Dim Password As String = PasswordTextBox.Text
            Dim AcceptEmailFrom As String = AcceptEmailFromTextBox.Text
            Dim EmailSubjectFilter As String = SubjectFilterTextBox.Text
            Dim EmailPort As Integer = popPortNumber.Value
            Dim InboxEmailFrom As String = String.Empty
            Dim InboxEmailTo As String = String.Empty
            Dim InboxEmailSubject As String = String.Empty
            Dim NumberOfProcessed As Integer = 0
            Dim NumberOfJunk As Integer = 0
            ' Upper limit on messages handled per pass, lowered to the inbox count when fewer are
            ' waiting so the loop never asks for a message number that does not exist.
            Dim NumberOfImports2Do As Integer = 25
            Dim PopLogFile As String = ApplicationPath & "\Data\POP_log.txt"

            Dim ServerType As String = "POP"
            ' A host name containing IMAP in any letter case selects the IMAP branch; every other
            ' host is treated as POP. Both branches use the port from popPortNumber.
            If PopHost.ToUpper.Contains("IMAP") Then ServerType = "IMAP"

            If ServerType = "POP" Then


                pop3.Log.Enabled = True
                pop3.Log.Filename = PopLogFile
                pop3.Log.DisableOnException = True
                pop3.Log.Clear()

                Me.Cursor = Cursors.WaitCursor
                pop3.Connect(PopHost, EmailPort, False)
                pop3.Login(MailServer, Password, AuthenticationMethods.Auto)
                TotalEmails = pop3.InboxMessageCount

                InboxCountTextBox.Text = TotalEmails.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If TotalEmails > 0 Then
                    ' Example: 40 waiting messages keep the limit of 25, leaving 15 for the next
                    ' pass; 7 waiting lower it to 7.
                    If TotalEmails <= 25 Then
                        NumberOfImports2Do = TotalEmails
                    End If
                    ' Messages are addressed by their 1-based POP number. In POP3 a deletion only
                    ' marks the message during the session, so later messages keep their numbers
                    ' while the loop runs and the marks are applied when the session ends.
                    For x As Integer = 1 To NumberOfImports2Do
                        ' DownloadMessageHeader is called once for each of the three fields. The
                        ' sender test compares the trimmed address exactly, letter case included.
                        InboxEmailFrom = pop3.DownloadMessageHeader(x).From.Email.Trim
                        InboxEmailTo = pop3.DownloadMessageHeader(x).To.AsString.Trim
                        InboxEmailSubject = pop3.DownloadMessageHeader(x).Subject.Trim
                        LogListBox.Items.Add("From: " & InboxEmailFrom)
                        LogListBox.Items.Add("Subject: " & InboxEmailSubject)

                        ' An empty AcceptEmailFrom accepts any sender and an empty subject filter
                        ' accepts any subject. A message that fails either filter is deleted at
                        ' once and counted as junk without being parsed.
                        If InboxEmailFrom = AcceptEmailFrom Or AcceptEmailFrom = "" Then
                            If InboxEmailSubject.Contains(EmailSubjectFilter) Or EmailSubjectFilter = "" Then
                                ' oMsg is declared Object, so these member calls are late-bound
                                ' and resolved at run time, which needs Option Strict Off; the
                                ' plain-text body is what gets saved and parsed.
                                Dim oMsg As Object = pop3.DownloadEntireMessage(x)
                                oMsg.MakePlainBodyFromHtmlBody()
                                Dim sBody As String = oMsg.bodyPlainText.ToString

                                Try
                                    ' File.Create is disposed at once only so the file exists;
                                    ' FileOpen in Output mode then truncates and rewrites it, so
                                    ' the previous body is replaced.
                                    If File.Exists(MessageFilePath) = False Then
                                        File.Create(MessageFilePath).Dispose()
                                    End If
                                    ' File number 3 is a fixed VB file handle; PrintLine writes
                                    ' the body followed by a line break, and FileClose releases
                                    ' the file so ReadIncident can open it.
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, sBody)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    ' After a save failure the message is skipped without parsing,
                                    ' deleting or counting, so it stays on the server and is tried
                                    ' again on the next pass.
                                    Continue For
                                End Try

                                Try
                                    If File.Exists(AttachmentFilePath) = False Then
                                        File.Create(AttachmentFilePath).Dispose()
                                    End If

                                    ' All attachments are written to the same path; an attachment
                                    ' error is only logged, and parsing still goes ahead.
                                    If oMsg.HasAttachments = True Then
                                        For Each oAtt As Attachment In oMsg.attachments
                                            oAtt.Save(AttachmentFilePath, True)
                                        Next
                                    End If

                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try
                                ' ReadIncident and everything it calls catch their own errors. The
                                ' message is deleted and counted as processed even when it was not
                                ' a close report or was a duplicate; one whose duplicate check or
                                ' insert failed stays on the server for the next run.
                                ReadIncident()

                                If Not IncidentStoreFailed Then pop3.DeleteMessage(x)

                                ' The processed count includes every accepted message that reached
                                ' ReadIncident, including ones kept on the server after a store
                                ' failure.
                                NumberOfProcessed = NumberOfProcessed + 1
                                NumberOfProcessedTextBox.Text = NumberOfProcessed.ToString
                                Me.Refresh()
                            Else
                                ' Subject rejects are deleted unread and counted in
                                ' UnknowSenderCountTextBox together with unknown senders.
                                pop3.DeleteMessage(x)
                                NumberOfJunk = NumberOfJunk + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = NumberOfJunk.ToString
                                Me.Refresh()
                            End If
                        Else
                            pop3.DeleteMessage(x)
                            NumberOfJunk = NumberOfJunk + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = NumberOfJunk.ToString
                            Me.Refresh()
                        End If
                        ' Remaining equals the count at connect minus what this pass handled; for
                        ' example, 30 waiting, 3 junk and 5 processed show 22. Messages skipped
                        ' after a failed save are not subtracted.
                        InboxCountTextBox.Text = (TotalEmails - NumberOfJunk - NumberOfProcessed).ToString
                        ' DoEvents lets the form repaint and respond between messages;
                        ' GetMailButton stays disabled until the Finally, so a second pass cannot
                        ' start meanwhile.
                        Application.DoEvents()
                    Next
                    Try
                        ' Ending the POP session is the point at which the server applies the
                        ' deletions marked above; an error here is ignored.
                        pop3.Disconnect()
                    Catch
                        'do nothing
                    End Try



                    ' The list is refreshed only when frmIncidents already has a window, so this
                    ' check does not open it.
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

            Else
                ' The IMAP branch repeats the POP steps; only the session calls, the header fetch
                ' and the delete call differ.
                imap.Log.Enabled = True
                imap.Log.Filename = PopLogFile
                imap.Log.DisableOnException = True
                imap.Log.Clear()

                Me.Cursor = Cursors.WaitCursor

                ' SelectFolder must come before MessageCount, which reports the selected folder.
                imap.Connect(PopHost, EmailPort)
                imap.Login(MailServer, Password, AuthenticationMethods.Auto)
                imap.SelectFolder("Inbox")
                TotalEmails = imap.MessageCount


                InboxCountTextBox.Text = TotalEmails.ToString
                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If TotalEmails > 0 Then
                    If TotalEmails <= 25 Then
                        NumberOfImports2Do = TotalEmails
                    End If
                    ' Headers for messages 1 to N are fetched in one request, for example "1:25";
                    ' the returned collection is 0-based, so message numindex is read at
                    ' headers(numindex - 1).
                    Dim headers As MailMessageCollection = imap.DownloadMessageHeaders("1:" + NumberOfImports2Do.ToString(), False)
                    ' The headers were fetched once before the loop, so every iteration works from
                    ' its original number and header regardless of deletions made earlier in the
                    ' loop.
                    For numindex As Integer = 1 To NumberOfImports2Do
                        InboxEmailFrom = headers(numindex - 1).From.Email.Trim()
                        InboxEmailTo = headers(numindex - 1).To.ToString().Trim()
                        InboxEmailSubject = headers(numindex - 1).Subject.Trim
                        LogListBox.Items.Add("From: " & InboxEmailFrom)
                        LogListBox.Items.Add("Subject: " & InboxEmailSubject)

                        If InboxEmailFrom = AcceptEmailFrom Or AcceptEmailFrom = "" Then
                            If InboxEmailSubject.Contains(EmailSubjectFilter) Or EmailSubjectFilter = "" Then

                                ' The same 1-based number used in the header range picks the full
                                ' message; the save, attachment and parse steps below match the
                                ' POP branch.
                                Dim oMsg As Object = imap.DownloadEntireMessage(numindex, False)
                                oMsg.MakePlainBodyFromHtmlBody()
                                Dim sBody As String = oMsg.bodyPlainText.ToString

                                Try
                                    If File.Exists(MessageFilePath) = False Then
                                        File.Create(MessageFilePath).Dispose()
                                    End If
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, sBody)
                                    FileClose(3)
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try

                                Try
                                    If File.Exists(AttachmentFilePath) = False Then
                                        File.Create(AttachmentFilePath).Dispose()
                                    End If

                                    If oMsg.HasAttachments = True Then
                                        For Each oAtt As Attachment In oMsg.attachments
                                            oAtt.Save(AttachmentFilePath, True)
                                        Next
                                    End If

                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try
                                ReadIncident()

                                If Not IncidentStoreFailed Then imap.DeleteMessages(CStr(numindex), False)

                                NumberOfProcessed = NumberOfProcessed + 1
                                NumberOfProcessedTextBox.Text = NumberOfProcessed.ToString
                                Me.Refresh()
                            Else
                                imap.DeleteMessages(CStr(numindex), False)
                                NumberOfJunk = NumberOfJunk + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = NumberOfJunk.ToString
                                Me.Refresh()
                            End If
                        Else
                            imap.DeleteMessages(CStr(numindex), False)
                            NumberOfJunk = NumberOfJunk + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = NumberOfJunk.ToString
                            Me.Refresh()
                        End If
                        InboxCountTextBox.Text = (TotalEmails - NumberOfJunk - NumberOfProcessed).ToString
                        Application.DoEvents()
                    Next
                    Try
                        ' Errors while closing the folder or disconnecting are swallowed, so the
                        ' list refresh and completion message still run.
                        imap.Close()
                        imap.Disconnect()
                    Catch
                        'do nothing
                    End Try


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


            End If


        Catch ex As Exception
            ' Errors raised outside the per-message Try blocks, such as a failed connect, login or
            ' header download, end the whole pass here; messages not yet reached stay on the
            ' server for the next pass.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            GetMailButton.Enabled = True
            Try
                ' Drops any connection still open after an error; on the normal path each branch
                ' has already disconnected by this point.
                If pop3 IsNot Nothing AndAlso pop3.IsConnected Then pop3.Disconnect()
                If imap IsNot Nothing AndAlso imap.IsConnected Then imap.Disconnect()
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Loads the saved body into RawIncidentListBox, one item per line, which is the only input
    ''' ParseIncident and ReadUnitTimes read, then parses it. IncidentStoreFailed is reset first so
    ''' the flag reflects only this message. A read error is shown in a modal box that pauses the
    ''' mail loop until dismissed, and it leaves the flag False.
    ''' </summary>
    Private Sub ReadIncident()
        IncidentStoreFailed = False
        Try
            RawIncidentListBox.Items.Clear()
            Dim sr As New StreamReader(MessageFilePath)
            Do While Not sr.EndOfStream
                RawIncidentListBox.Items.Add(sr.ReadLine)
            Loop
            sr.Close()
            sr.Dispose()

            ParseIncident()

        Catch ex As Exception

            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Extracts the incident from RawIncidentListBox into the form's fields by searching for fixed
    ''' markers, with each field in its own Try so that a missing or malformed field is logged and
    ''' the rest still run. Only the close-report and incident-number steps return early; once past
    ''' them, the method always reaches the lookups, display, duplicate check and insert at the
    ''' bottom.
    ''' </summary>
    Private Sub ParseIncident()

        Dim LineContents As String = ""
        Dim iPos As Integer = 0
        Dim iLen As Integer = 0
        Dim ListBoxCount As Integer = RawIncidentListBox.Items.Count
        Dim ListBoxIndex As Integer = 1

#Region " Initialize Variables "

        neris_incident_id = String.Empty
        incident_internal_id = String.Empty
        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty
        incident_code = String.Empty
        incident_create = Nothing
        incident_clear = Nothing
        myIncidentID = String.Empty
        DuplicateIncident = False

        incident_location = String.Empty

        Municipality = String.Empty
        County = "DUTCHES"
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

#End Region

#Region " Trim/Verify/Remove corrupt entries "

        Try
            ListBoxIndex = 0
            LineContents = ""
            LineContents = RawIncidentListBox.Items(ListBoxIndex)

            Do Until LineContents.Contains("Final") = True Or ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ListBoxIndex = ListBoxIndex + 1
            Loop
            ' A body with no Final before its last line is treated as not being a close report,
            ' and nothing is stored for it.
            If LineContents.Contains("Final") = False Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                Exit Sub
            End If

        Catch ex As Exception

            LogListBox.Items.Add("This incident is not the close" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

#End Region

#Region " Get Local Incident Number "

        Try
            ListBoxIndex = 0
            LineContents = ""
            iLen = 0
            iPos = 0

            LineContents = RawIncidentListBox.Items(ListBoxIndex)
            Do Until LineContents.Contains("Incident Number") = True Or ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ListBoxIndex = ListBoxIndex + 1
            Loop
            iLen = LineContents.Length

            If LineContents.Contains("Incident Number") = False Then
                LogListBox.Items.Add("This email was not an incident")
                LogListBox.Items.Add("")
                ' A body with no Incident Number line is added to the junk count on screen,
                ' although the mail loop still counts it as processed.
                UnknowSenderCountTextBox.Text = CDbl(UnknowSenderCountTextBox.Text) + 1
                Exit Sub
            End If
            ' The agency search continues from one past the Incident Number line; LineContents
            ' still holds that line, so it is tested first and can match on its own.
            Dim AgencyText As String = AgencyCodeTextBox.Text.Trim
            Do Until LineContents.Contains(AgencyText & "]") = True Or ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ListBoxIndex = ListBoxIndex + 1
            Loop
            iLen = LineContents.Length
            ' IndexOf is 0-based and Mid$ is 1-based, so start iPos - 13 is index iPos - 14: the
            ' 13 characters end two before the code, skipping the character just before it.
            ' Example: with agency XYZ and "FD24-00012345 XYZ]", LocalIncidentNumber is
            ' FD24-00012345, characters 3-4 give 24 and the last five give 12345, so
            ' Incident_Number is 2412345. A code that starts before index 14 makes the Mid$ start
            ' fall below 1; Mid$ throws and the error is logged below.
            If iLen > 10 And LineContents.Contains(AgencyText & "]") = True Then
                iPos = LineContents.IndexOf(AgencyText)
                LocalIncidentNumber = Trim$(Mid$(LineContents, iPos - 13, 13)).Trim
                Dim nYear As String = Trim$(Mid$(LocalIncidentNumber, 3, 2)).Trim
                Dim nIncident As String = Trim$(Strings.Right(LocalIncidentNumber, 5)).Trim
                Incident_Number = nYear & nIncident

            Else
                LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER")
                LogListBox.Items.Add("")
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

#End Region

#Region " Get Incident Description "

        Try
            ListBoxIndex = 0
            LineContents = ""
            iLen = 0
            iPos = 0

            LineContents = RawIncidentListBox.Items(ListBoxIndex)
            Do Until LineContents.Contains("Nature of Call:") = True Or ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ListBoxIndex = ListBoxIndex + 1
            Loop

            LineContents = RawIncidentListBox.Items(ListBoxIndex)
            iLen = LineContents.Length
            If iLen > 5 Then
                Description = LineContents
            End If

            iLen = Description.Length

            ' The text is cut at the first slash, and length iPos - 1 also drops the character
            ' just before it. Example: "STRUCTURE FIRE /RESIDENTIAL" has the slash at index 15,
            ' keeps 14 characters and gives STRUCTURE FIRE. A slash at index 0 makes the length
            ' negative; Mid$ throws and the uncut line stays.
            If iLen > 10 AndAlso Description.Contains("/") Then
                iPos = Description.IndexOf("/")
                Description = Trim$(Mid$(Description, 1, iPos - 1)).Trim.ToUpper

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

#End Region

#Region " Get GPS Point if included in body of email "

        Try
            ListBoxIndex = 0
            LineContents = ""
            iLen = 0
            iPos = 0

            LineContents = RawIncidentListBox.Items(ListBoxIndex)
            Do Until LineContents.Contains("Lat/Lon:") = True Or ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ListBoxIndex = ListBoxIndex + 1
            Loop

            iLen = LineContents.Length
            ' Start iPos + 10 is index iPos + 9, past the 8-character marker and the one character
            ' after it; up to 50 characters are kept. Example: "Lat/Lon: 12.5/-34.5" becomes
            ' 12.5,-34.5.
            If iLen > 10 AndAlso LineContents.Contains("Lat/Lon:") Then
                iPos = LineContents.IndexOf("Lat/Lon:")
                GpsPoint = Trim$(Mid$(LineContents, iPos + 10, 50)).Trim
                GpsPoint = GpsPoint.Replace("/", ",")
            End If


        Catch ex As Exception

            LogListBox.Items.Add("ERROR READING GPS POINT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

#End Region

#Region " Get Incident Address "

        Try
            ListBoxIndex = 0
            LineContents = ""
            iLen = 0
            iPos = 0

            LineContents = RawIncidentListBox.Items(ListBoxIndex)
            Do Until LineContents.Contains("Call Location:") = True Or ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ListBoxIndex = ListBoxIndex + 1
            Loop

            Dim AddressString As String = String.Empty
            ' After a hit the address comes from the line below the marker; a missing marker
            ' leaves it empty, and then every address field below stays blank.
            If LineContents.Contains("Call Location:") Then LineContents = RawIncidentListBox.Items(ListBoxIndex) Else LineContents = ""
            iLen = LineContents.Length
            If iLen > 10 Then
                ' Only the first two comma parts are used: the street part and the municipality,
                ' with any V/ removed. A line of 10 characters or fewer is ignored.
                If LineContents.Contains(",") Then
                    Dim sPartition() As String = LineContents.Split(CChar(","))
                    AddressString = Trim$(sPartition(0))
                    Municipality = Trim$(sPartition(1))
                    Municipality = Municipality.Replace("V/", "")
                Else
                    AddressString = LineContents.Trim
                End If
            End If

            ' A slash marks an intersection: the first street becomes StreetName and the second
            ' becomes CrossStreet, any further slash parts are dropped, and StreetNumber is blank.
            If AddressString.Contains("/") Then
                Dim sPartition() As String = AddressString.Split(CChar("/"))
                StreetName = Trim$(sPartition(0))
                CrossStreet = Trim$(sPartition(1))
                StreetNumber = ""
                incident_location = "INTERSECTION"
            Else
                ' Otherwise the text before the first space is the house number and the rest, up
                ' to 90 characters, is the street name. Example: "123 MAIN ST" gives 123 and MAIN
                ' ST.
                If AddressString.Contains(" ") Then
                    iPos = AddressString.IndexOf(" ")
                    StreetNumber = Trim$(Mid$(AddressString, 1, iPos)).Trim
                    StreetName = Trim$(Mid$(AddressString, iPos + 2, 90)).Trim

                    CrossStreet = ""
                    incident_location = "ADDRESS"
                End If

                ' A non-numeric first word is not kept as a number. With no digit at all, as in
                ' "MAIN ST", the whole address becomes the street name; with a digit, as in "12A
                ' MAIN ST", the name stays MAIN ST and the number is blank. An address with no
                ' space arrives here with an empty number and becomes the street name.
                If IsNumeric(StreetNumber) = False Then
                    If Not StreetNumber Like "*#*" Then StreetName = Trim$(Mid$(AddressString, 1, 90)).Trim
                    StreetNumber = ""
                End If
            End If


            ' Leading direction words become prefix codes. The checks run one after another on the
            ' shortened name, so the last match sets StreetPrefix. "NE MAIN" is not caught by the
            ' "N " test because its second character is not a space, and is caught by the NE test
            ' further down. Example: "NORTH MAIN" gives N and MAIN.
            If Mid$(StreetName, 1, 6).Contains("NORTH ") Then
                StreetPrefix = "N"
                StreetName = Mid$(StreetName, 7, 50).Trim
            End If
            If Mid$(StreetName, 1, 6).Contains("SOUTH ") Then
                StreetPrefix = "S"
                StreetName = Mid$(StreetName, 7, 50).Trim
            End If
            If Mid$(StreetName, 1, 5).Contains("EAST ") Then
                StreetPrefix = "E"
                StreetName = Mid$(StreetName, 6, 50).Trim
            End If
            If Mid$(StreetName, 1, 5).Contains("WEST ") Then
                StreetPrefix = "W"
                StreetName = Mid$(StreetName, 6, 50).Trim
            End If

            If Mid$(StreetName, 1, 2).Contains("N ") Then
                StreetPrefix = "N"
                StreetName = Mid$(StreetName, 3, 50).Trim
            End If

            If Mid$(StreetName, 1, 2).Contains("S ") Then
                StreetPrefix = "S"
                StreetName = Mid$(StreetName, 3, 50).Trim
            End If

            If Mid$(StreetName, 1, 2).Contains("E ") Then
                StreetPrefix = "E"
                StreetName = Mid$(StreetName, 3, 50).Trim
            End If

            If Mid$(StreetName, 1, 2).Contains("W ") Then
                StreetPrefix = "W"
                StreetName = Mid$(StreetName, 3, 50).Trim
            End If

            If Mid$(StreetName, 1, 3).Contains("NE ") Then
                StreetPrefix = "NE"
                StreetName = Mid$(StreetName, 4, 50).Trim
            End If

            If Mid$(StreetName, 1, 3).Contains("NW ") Then
                StreetPrefix = "NW"
                StreetName = Mid$(StreetName, 4, 50).Trim
            End If

            If Mid$(StreetName, 1, 3).Contains("SE ") Then
                StreetPrefix = "SE"
                StreetName = Mid$(StreetName, 4, 50).Trim
            End If

            If Mid$(StreetName, 1, 3).Contains("SW ") Then
                StreetPrefix = "SW"
                StreetName = Mid$(StreetName, 4, 50).Trim
            End If


            ' iLen is measured once for all the suffix checks and is not updated after a removal,
            ' so checks after a match read past the shortened name's end. Each check looks at the
            ' last 2, 3, 5 or 6 characters, and Math.Max keeps the start at 1 for short names,
            ' where a start below 1 would make Mid$ throw. Example: "MAIN NORTH" (10 characters)
            ' matches " NORTH" and becomes MAIN with suffix N.
            iLen = StreetName.Length
            If iLen >= 4 Then
                'first check for multiple part street suffix
                If Mid$(StreetName, iLen - 2, 3).Contains(" NE") Then
                    StreetSuffix = "NE"
                    StreetName = Mid$(StreetName, 1, iLen - 3).Trim
                End If
                If Mid$(StreetName, iLen - 2, 3).Contains(" NW") Then
                    StreetSuffix = "NW"
                    StreetName = Mid$(StreetName, 1, iLen - 3).Trim
                End If
                If Mid$(StreetName, iLen - 2, 3).Contains(" SE") Then
                    StreetSuffix = "SE"
                    StreetName = Mid$(StreetName, 1, iLen - 3).Trim
                End If
                If Mid$(StreetName, iLen - 2, 3).Contains(" SW") Then
                    StreetSuffix = "SW"
                    StreetName = Mid$(StreetName, 1, iLen - 3).Trim
                End If

                'another check for single part street suffix
                If Mid$(StreetName, iLen - 1, 2).Contains(" N") Then
                    StreetSuffix = "N"
                    StreetName = Mid$(StreetName, 1, iLen - 2).Trim
                End If
                If Mid$(StreetName, iLen - 1, 2).Contains(" S") Then
                    StreetSuffix = "S"
                    StreetName = Mid$(StreetName, 1, iLen - 2).Trim
                End If
                If Mid$(StreetName, iLen - 1, 2).Contains(" E") Then
                    StreetSuffix = "E"
                    StreetName = Mid$(StreetName, 1, iLen - 2).Trim
                End If
                If Mid$(StreetName, iLen - 1, 2).Contains(" W") Then
                    StreetSuffix = "W"
                    StreetName = Mid$(StreetName, 1, iLen - 2).Trim
                End If
                If Mid$(StreetName, Math.Max(1, iLen - 5), 6).Contains(" NORTH") Then
                    StreetSuffix = "N"
                    StreetName = Mid$(StreetName, 1, iLen - 6).Trim
                End If
                If Mid$(StreetName, Math.Max(1, iLen - 5), 6).Contains(" SOUTH") Then
                    StreetSuffix = "S"
                    StreetName = Mid$(StreetName, 1, iLen - 6).Trim
                End If
                If Mid$(StreetName, Math.Max(1, iLen - 4), 5).Contains(" EAST") Then
                    StreetSuffix = "E"
                    StreetName = Mid$(StreetName, 1, iLen - 5).Trim
                End If
                If Mid$(StreetName, Math.Max(1, iLen - 4), 5).Contains(" WEST") Then
                    StreetSuffix = "W"
                    StreetName = Mid$(StreetName, 1, iLen - 5).Trim
                End If

                ' now the extra step for the street type ie street, avenue, road	
                iLen = StreetName.Length
                ' The type is the last word when it has 2, 3 or 4 characters, found by looking for
                ' a space 3, 4 or 5 characters from the end; the iLen >= 5 test keeps the
                ' 4-character case from starting below 1. Example: in "MAIN ST" (7 characters)
                ' position 5 is a space, giving type ST and name MAIN; "MAIN AVE" gives AVE.
                If iLen >= 4 Then

                    If Mid$(StreetName, iLen - 2, 1).Contains(" ") Then
                        'street types are different lengths so stuffing into (3%) I could be getting the first part of the st name
                        'so a test must be done before I remove it from street name
                        StreetType = Mid$(StreetName, iLen - 1, 2).Trim
                        If Not IsNumeric(StreetType) Then StreetName = Mid$(StreetName, 1, iLen - 3).Trim
                    ElseIf Mid$(StreetName, iLen - 3, 1).Contains(" ") Then
                        'street types are different lengths so stuffing into (4%) I could be getting the first part of the st name
                        'so a test must be done before I remove it from street name
                        StreetType = Mid$(StreetName, iLen - 2, 3).Trim
                        If Not IsNumeric(StreetType) Then StreetName = Mid$(StreetName, 1, iLen - 4).Trim
                    ElseIf iLen >= 5 AndAlso Mid$(StreetName, iLen - 4, 1).Contains(" ") Then
                        'street types are different lengths so stuffing into (5%) I could be getting the first part of the st name
                        'so a test must be done before I remove it from street name
                        StreetType = Mid$(StreetName, iLen - 3, 4).Trim
                        If Not IsNumeric(StreetType) Then StreetName = Mid$(StreetName, 1, iLen - 5).Trim
                    End If

                End If

                ' Example: "ROUTE 44" yields the last word 44, which stays in the name and is
                ' cleared here, so StreetType is empty.
                If IsNumeric(StreetType) Then StreetType = ""

            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

#End Region

#Region " Read Common Name "

        Try
            ListBoxIndex = 0
            LineContents = ""
            iLen = 0
            iPos = 0

            LineContents = RawIncidentListBox.Items(ListBoxIndex)
            Do Until LineContents.Contains("Common Names:") = True Or ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ListBoxIndex = ListBoxIndex + 1
            Loop

            If LineContents.Contains("Common Names:") Then
                iPos = LineContents.IndexOf("Common Names:")
                ' Start iPos + 14 is the index just after the 13-character marker; Site1 keeps up
                ' to 20 characters from the same line.
                Site1 = Trim$(Mid$(LineContents, iPos + 14, 20)).Trim
                LineContents = Trim$(Mid$(LineContents, 1, iPos - 1)).Trim

            End If

        Catch ex As Exception

            LogListBox.Items.Add("ERROR READING COMMON NAME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

#End Region

#Region " Read Cross Streets - CrossStreet column no longer used "

        Try
            ListBoxIndex = 0
            LineContents = ""
            iLen = 0
            iPos = 0

            LineContents = RawIncidentListBox.Items(ListBoxIndex)
            Do Until LineContents.Contains("Cross Streets") = True Or ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ListBoxIndex = ListBoxIndex + 1
            Loop

            LineContents = RawIncidentListBox.Items(ListBoxIndex)
            iLen = LineContents.Length

        Catch ex As Exception

            LogListBox.Items.Add("ERROR READING CROSS STREETS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

#End Region

#Region " Get Incident Create Date & Time "

        Try
            Dim IncidentCreateString As String = ""

            ListBoxIndex = 0
            LineContents = ""
            iLen = 0
            iPos = 0

            LineContents = RawIncidentListBox.Items(ListBoxIndex)
            Do Until LineContents.Contains("First Unit Dispatched:") = True Or ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ListBoxIndex = ListBoxIndex + 1
            Loop

            ' Only the first matching line is used. Convert.ToDateTime reads the text with the
            ' current culture's date formats.
            If LineContents.Contains("First Unit Dispatched:") Then
                iPos = LineContents.IndexOf("Dispatched:")
                IncidentCreateString = Trim$(Mid$(LineContents, iPos + 13, 20)).Trim
                ' The time text starts after the colon of "Dispatched:" and the one space that
                ' follows it, and is up to 20 characters long. If it fails to parse,
                ' incident_create stays MinValue and the clear time starts from that.
                incident_create = Convert.ToDateTime(IncidentCreateString)

            End If

        Catch ex As Exception

            LogListBox.Items.Add("ERROR READING INCIDENT CREATION DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

#End Region

#Region " Get Incident Clear Date & Time "

        Try
            Dim ClearPos As Integer = 0
            Dim ClearDateTime As Date

            iLen = 0
            ListBoxIndex = 0
            LineContents = ""
            ' Starting from the create time and keeping only later parseable Cleared: times means
            ' incident_clear is never earlier than incident_create. Example: a create time of
            ' 10:00 with unit clears at 10:40 and 11:05 gives 11:05; with no clear time it equals
            ' the create time.
            incident_clear = incident_create
            LineContents = RawIncidentListBox.Items(ListBoxIndex)


            ' This scan stops at index ListBoxCount - 1, so the last line is not examined; unlike
            ' the marker searches it goes through every other line.
            Do Until ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)


                Try
                    If LineContents.Contains("Cleared:") Then
                        ClearPos = LineContents.IndexOf("Cleared:")
                        ' Start ClearPos + 9 is just after the 8-character Cleared:. The up-to-20
                        ' characters after it must parse on their own, so a line with other text
                        ' in that span fails in the inner Catch and is skipped.
                        ClearDateTime = Convert.ToDateTime(Trim$(Mid$(LineContents, ClearPos + 9, 20)).Trim)

                        If incident_clear < ClearDateTime Then incident_clear = ClearDateTime

                    End If

                Catch
                    'do nothing
                End Try

                ListBoxIndex = ListBoxIndex + 1
            Loop

        Catch ex As Exception

            LogListBox.Items.Add("ERROR READING UNIT CLEAR DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

#End Region

#Region " Get Incident Report "

        Try
            ListBoxIndex = 0
            LineContents = ""
            iLen = 0
            iPos = 0
            LineContents = RawIncidentListBox.Items(ListBoxIndex)


            ' This loop runs up to ListBoxCount, so unlike the searches it includes the last line.
            Do Until ListBoxIndex >= ListBoxCount
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ' The stored report holds every line, each trimmed and ended with vbNewLine.
                IncidentCloseReport = IncidentCloseReport & Trim$(LineContents) & vbNewLine
                ListBoxIndex = ListBoxIndex + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            'this is a closing item, so there was nothing to get, still safe to write the DB.
        End Try
#End Region

#Region " Lookup Municipality/State if Missing "

        ' The lookups run after parsing because they need Municipality, ZipCode and StreetType;
        ' LookupMunicipality may replace the parsed municipality with the table's city.
        LookupMunicipality()
#End Region

#Region " Lookup StreetType if Abbreviated "

        LookupStreetType()

#End Region

#Region " Populate IncidentListBox with extracted values"

        ' The values are displayed before the duplicate check, so duplicates still appear on
        ' screen.
        PopulateIncidentListBox()

#End Region

#Region " Check for Duplicate Incidents "

        ' Must run before InsertNewIncident, which only reads the DuplicateIncident flag set here.
        CheckForDuplicates()

#End Region

#Region " Insert into New Incident to Database "

        InsertNewIncident()

#End Region

    End Sub

    ''' <summary>
    ''' With a five-character ZipCode, State and Municipality come from the City_ZipCodeList rows
    ''' for this customer and zip, with the last row read winning and the city upper-cased. When no
    ''' row matches, or when the zip has any other length, the work passes to LookupZipCode.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            If ZipCode.Length = 5 Then
                Dim mySQLcn As New MySqlConnection(MysqlDatabaseConnectionString)
                mySQLcn.Open()
                Dim selectSQL As String = "SELECT State, City FROM City_ZipCodeList" & " WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim mySQLcmd As New MySqlCommand(selectSQL, mySQLcn)
                mySQLcmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
                mySQLcmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
                ' CommandBehavior.CloseConnection ties the connection to the reader, so closing
                ' the reader also closes the connection.
                Dim mySQLreader As MySqlDataReader = mySQLcmd.ExecuteReader(CommandBehavior.CloseConnection)
                If mySQLreader.HasRows Then
                    While mySQLreader.Read
                        State = mySQLreader.Item("State").ToString
                        Municipality = mySQLreader.Item("City").ToString.ToUpper
                    End While
                Else
                    LookupZipCode()
                End If
                mySQLreader.Close()
                mySQLcn.Close()
                mySQLcmd.Dispose()
                mySQLcn.Dispose()
            Else
                LookupZipCode()
            End If
        Catch ex As Exception
            'do nothing other than leave state and municipality values blank
        End Try
    End Sub

    ''' <summary>
    ''' Needs a municipality of at least two characters and matches it regardless of case by
    ''' lower-casing both sides; State and ZipCode come from the last matching row. Errors are only
    ''' logged, and both fields keep their previous values.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim mySQLcn As New MySqlConnection(MysqlDatabaseConnectionString)
                mySQLcn.Open()
                Dim selectSQL As String = "SELECT State, ZipCode FROM City_ZipCodeList" & " WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim mySQLcmd As New MySqlCommand(selectSQL, mySQLcn)
                mySQLcmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
                mySQLcmd.Parameters.Add("@City", MySqlDbType.VarChar).Value = Municipality.ToLower
                Dim mySQLreader As MySqlDataReader = mySQLcmd.ExecuteReader(CommandBehavior.CloseConnection)
                If mySQLreader.HasRows Then
                    While mySQLreader.Read
                        State = mySQLreader.Item("State").ToString
                        ZipCode = mySQLreader.Item("ZipCode").ToString
                    End While
                End If
                mySQLreader.Close()
                mySQLcn.Close()
                mySQLcmd.Dispose()
                mySQLcn.Dispose()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Accepts a type of two or more characters and matches it, upper-cased, against either the
    ''' short or the long column of StreetTypeList; the last matching row's LongStreetType replaces
    ''' it, so a row with ShortStreetType ST turns ST into that row's long form. No match clears
    ''' StreetType. The table is not filtered by customer. An error shows a modal box, which pauses
    ''' the mail loop until dismissed.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then
                Dim mySQLcn As New MySqlConnection(MysqlDatabaseConnectionString)
                mySQLcn.Open()
                Dim selectSQL As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim mySQLcmd As New MySqlCommand(selectSQL, mySQLcn)
                mySQLcmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType.ToUpper
                Dim mySQLreader As MySqlDataReader = mySQLcmd.ExecuteReader(CommandBehavior.CloseConnection)
                If mySQLreader.HasRows Then
                    While mySQLreader.Read
                        StreetType = mySQLreader.Item("LongStreetType").ToString
                    End While
                Else
                    StreetType = ""
                End If
                mySQLreader.Close()
                mySQLcn.Close()
                mySQLcmd.Dispose()
                mySQLcn.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Treats any existing NERIS_core_mod_incident row with the same LocalIncidentNumber for this
    ''' customer as a duplicate; only the presence of a row is tested, through HasRows. An error
    ''' shows a modal box that pauses the mail loop until dismissed.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            Dim cn As New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()
            Dim selectSQL As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim readexist As New MySqlCommand(selectSQL, cn)
            readexist.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            readexist.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            If readexist.ExecuteReader(CommandBehavior.CloseConnection).HasRows = True Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            cn.Close()
            readexist.Dispose()
            cn.Dispose()
        Catch ex As Exception
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Appends the parsed values to IncidentListBox for the operator. The box is cleared only when
    ''' a pass starts, so one pass builds a running list. Dates are joined as text, so a time that
    ''' was not parsed shows Date's default value.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Incident Number: " & Incident_Number)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            IncidentListBox.Items.Add("Incident Created: " & incident_create)
            IncidentListBox.Items.Add("Incident Cleared: " & incident_clear)
            IncidentListBox.Items.Add("Dispatch Description: " & Description)
            IncidentListBox.Items.Add("Site Name: " & Site1)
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
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Writes the base row unless DuplicateIncident is set, then chains to GetIncidentID for the
    ''' child rows. incident_internal_id receives the short Incident_Number, while
    ''' LocalIncidentNumber keeps the full dispatch number, which is the key used by the duplicate
    ''' check and GetIncidentID. GetIncidentID catches its own errors and those of the child
    ''' inserts, so they never reach this Catch.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try
            If DuplicateIncident Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
            Else


                Dim mySQLcn As New MySqlConnection(MysqlDatabaseConnectionString)
                Dim insertSQL As String = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
                Dim mySQLcmd As New MySqlCommand(insertSQL, mySQLcn)

                mySQLcmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
                mySQLcmd.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
                mySQLcmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
                mySQLcmd.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
                mySQLcmd.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_clear
                mySQLcmd.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
                ' Every row written by this form is marked as imported from dispatch.
                mySQLcmd.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
                mySQLcmd.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
                mySQLcmd.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint

                ' The Finally closes the connection even when ExecuteNonQuery throws; the error
                ' then reaches the outer Catch, which sets IncidentStoreFailed.
                mySQLcn.Open()
                Try
                    mySQLcmd.ExecuteNonQuery()
                Finally
                    mySQLcn.Close()
                End Try

                LogListBox.Items.Add("Database updated successfully")
                LogListBox.Items.Add("")

                GetIncidentID()

            End If

        Catch ex As Exception
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Reads back the key of the row just inserted by matching customer and LocalIncidentNumber;
    ''' the duplicate check found no such row before the insert, and the last row read wins. The
    ''' location and unit rows are written only after this because both bind myIncidentID; if no row
    ''' is found they are written with an empty ID.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            myIncidentID = String.Empty
            Dim cn As New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()
            Dim selectSQL As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim mySQLcmd As New MySqlCommand(selectSQL, cn)
            mySQLcmd.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            mySQLcmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            Dim mySQLreader As MySqlDataReader = mySQLcmd.ExecuteReader(CommandBehavior.CloseConnection)
            If mySQLreader.HasRows Then
                While mySQLreader.Read
                    myIncidentID = mySQLreader.Item("IncidentID").ToString
                End While
            End If
            mySQLreader.Close()
            cn.Close()
            mySQLcmd.Dispose()
            cn.Dispose()

            'INSERT INCIDENT LOCATION RECORD
            InsertIncidentLocation()

            'PROCESS AND INSERT *UNIT* TIMES  - TIME HAD TO BE PARSED
            ReadUnitTimes()

            'return success message
            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Writes one NERIS_mod_civic_location row from the parsed and looked-up fields;
    ''' incident_location goes to nl_additional_info and UnitPrefix to nl_unit_pre_type. Errors are
    ''' only logged to IncidentListBox, so ReadUnitTimes still runs and the message is still
    ''' deleted. Setting StreetNumber to Nothing changes the shared field for the rest of this
    ''' message; ParseIncident clears it again for the next one.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        Try

            'no street number, store it as null
            If StreetNumber = "" Then StreetNumber = Nothing

            Dim mySQLcn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim insertSQL As String = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim mySQLcmd As New MySqlCommand(insertSQL, mySQLcn)

            mySQLcmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            mySQLcmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            mySQLcmd.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            mySQLcmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            mySQLcmd.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            mySQLcmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            mySQLcmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            mySQLcmd.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            mySQLcmd.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            mySQLcmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            mySQLcmd.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            mySQLcmd.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            mySQLcmd.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            mySQLcmd.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            mySQLcmd.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            mySQLcmd.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            mySQLcmd.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            mySQLcmd.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            mySQLcmd.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            mySQLcmd.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            mySQLcmd.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            mySQLcmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet

            mySQLcn.Open()
            Try
                mySQLcmd.ExecuteNonQuery()
            Finally
                mySQLcn.Close()
            End Try
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' For each apparatus listed in ApparatusTextBox, finds that unit's block after the Status
    ''' Times: marker, reads its dispatch, enroute, on-scene and clear times, and inserts one unit
    ''' response row when a dispatch time was found. Every unit starts searching at the same line,
    ''' so the order of names in the box does not matter, and the time fields are cleared for each
    ''' unit so no time carries over from one apparatus to the next.
    ''' </summary>
    Private Sub ReadUnitTimes()

        Dim LineContents As String = ""
        Dim iPos As Integer = 0
        Dim iLen As Integer = 0
        Dim ListBoxCount As Integer = RawIncidentListBox.Items.Count
        Dim ListBoxIndex As Integer = 1
        Dim TimeString As String = ""

#Region " Initialize Variables "
        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty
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

#End Region

        Try

            Dim UnitListIndex As Integer = 0
            Dim DispatchTimeIndex As Integer = 0
#Region " Status Times: "
            'Find Time Stamps
            ListBoxIndex = 0
            LineContents = ""
            LineContents = RawIncidentListBox.Items(ListBoxIndex)
            Do Until LineContents.Contains("Status Times:") = True Or ListBoxIndex >= ListBoxCount - 1
                LineContents = RawIncidentListBox.Items(ListBoxIndex)
                ListBoxIndex = ListBoxIndex + 1
            Loop

            UnitListIndex = ListBoxIndex
            DispatchTimeIndex = ListBoxIndex

            ' Blank entries, such as the one after a trailing comma, are dropped and each name is
            ' trimmed before matching. Example: "E1, L2," gives E1 and L2.
            Dim UnitIDSeparator As String() = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()

            For Each UnitName As String In UnitIDSeparator
                UnitName = UnitName.Trim
                UnitID = UnitName

                ListBoxIndex = UnitListIndex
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

                'FIND TIMES FOR UNIT
                Do Until ListBoxIndex >= ListBoxCount

                    LineContents = RawIncidentListBox.Items(ListBoxIndex)
                    ' LineHasUnit decides whether this line opens the unit's block, given "Unit: "
                    ' plus the name. The outer scan continues after a match, so a later block for
                    ' the same unit would replace these times.
                    If LineHasUnit(LineContents, "Unit: " & UnitName) Then
                        'find index where dispatch time is listed

                        DispatchTimeIndex = ListBoxIndex + 1
                        ' Each of the four time scans below restarts from the line after the unit
                        ' line and stops at ListBoxCount - 1 or at a line containing Unit:. That
                        ' stopping line is itself examined before the loop ends, because the test
                        ' looks at the line read on the previous pass.
                        ListBoxIndex = DispatchTimeIndex
                        LineContents = RawIncidentListBox.Items(ListBoxIndex)
                        iPos = 0
                        iLen = 0
                        TimeString = ""

                        Do Until ListBoxIndex >= ListBoxCount - 1 Or LineContents.Contains("Unit:") = True
                            LineContents = RawIncidentListBox.Items(ListBoxIndex)
                            Try
                                If LineContents.Contains("Dispatched:") Then

                                    iPos = LineContents.IndexOf("Dispatched:")
                                    ' Dispatched: is 11 characters, so start iPos + 12 is the
                                    ' first character after it, and the text is cut before a later
                                    ' marker on the same line. Example: "Dispatched: 10:02:15
                                    ' Enroute: 10:04:00" gives 21 - 12 = 9 characters, "
                                    ' 10:02:15", trimmed to 10:02:15; a time-only string parses to
                                    ' that time on the current date.
                                    TimeString = Trim$(Mid$(LineContents, iPos + 12, 20)).Trim
                                    If LineContents.Contains("Enroute:") Then
                                        iLen = LineContents.IndexOf("Enroute:")
                                        TimeString = Trim$(Mid$(LineContents, iPos + 12, iLen - (iPos + 12))).Trim
                                    ElseIf LineContents.Contains("Arrived:") Then
                                        iLen = LineContents.IndexOf("Arrived:")
                                        TimeString = Trim$(Mid$(LineContents, iPos + 12, iLen - (iPos + 12))).Trim
                                    ElseIf LineContents.Contains("Cleared:") Then
                                        iLen = LineContents.IndexOf("Cleared:")
                                        TimeString = Trim$(Mid$(LineContents, iPos + 12, iLen - (iPos + 12))).Trim
                                    End If

                                    ' A parse failure jumps to the Catch before Exit Do, so the
                                    ' scan moves on and tries the next line that has the marker.
                                    UnitDispatch = Convert.ToDateTime(TimeString)

                                    Exit Do
                                End If

                            Catch
                                'do nothing
                            End Try
                            ListBoxIndex = ListBoxIndex + 1
                        Loop

                        ListBoxIndex = DispatchTimeIndex
                        LineContents = RawIncidentListBox.Items(ListBoxIndex)
                        iPos = 0
                        iLen = 0
                        TimeString = ""
                        UnitEnroute = Nothing

                        Do Until ListBoxIndex >= ListBoxCount - 1 Or LineContents.Contains("Unit:") = True
                            LineContents = RawIncidentListBox.Items(ListBoxIndex)
                            Try
                                If LineContents.Contains("Enroute:") Then

                                    iPos = LineContents.IndexOf("Enroute:")
                                    ' Enroute: is 8 characters, so start iPos + 9 is right after
                                    ' it; the text is cut before Arrived: or Cleared: when one
                                    ' follows on the line.
                                    TimeString = Trim$(Mid$(LineContents, iPos + 9, 20)).Trim
                                    If LineContents.Contains("Arrived:") Then
                                        iLen = LineContents.IndexOf("Arrived:")
                                        TimeString = Trim$(Mid$(LineContents, iPos + 9, iLen - (iPos + 9))).Trim
                                    ElseIf LineContents.Contains("Cleared:") Then
                                        iLen = LineContents.IndexOf("Cleared:")
                                        TimeString = Trim$(Mid$(LineContents, iPos + 9, iLen - (iPos + 9))).Trim
                                    End If

                                    UnitEnroute = Convert.ToDateTime(TimeString)

                                    Exit Do
                                End If

                            Catch
                                'do nothing
                            End Try
                            ListBoxIndex = ListBoxIndex + 1
                        Loop

                        ListBoxIndex = DispatchTimeIndex
                        LineContents = RawIncidentListBox.Items(ListBoxIndex)
                        iPos = 0
                        iLen = 0
                        TimeString = ""
                        UnitOnscene = Nothing

                        Do Until ListBoxIndex >= ListBoxCount - 1 Or LineContents.Contains("Unit:") = True
                            LineContents = RawIncidentListBox.Items(ListBoxIndex)
                            Try
                                If LineContents.Contains("Arrived:") Then

                                    iPos = LineContents.IndexOf("Arrived:")
                                    ' Arrived: is also 8 characters; the on-scene text is cut
                                    ' before Cleared: when both share a line.
                                    TimeString = Trim$(Mid$(LineContents, iPos + 9, 20)).Trim
                                    If LineContents.Contains("Cleared:") Then
                                        iLen = LineContents.IndexOf("Cleared:")
                                        TimeString = Trim$(Mid$(LineContents, iPos + 9, iLen - (iPos + 9))).Trim
                                    End If

                                    UnitOnscene = Convert.ToDateTime(TimeString)

                                    Exit Do
                                End If

                            Catch
                                'do nothing
                            End Try
                            ListBoxIndex = ListBoxIndex + 1
                        Loop

                        ListBoxIndex = DispatchTimeIndex
                        LineContents = RawIncidentListBox.Items(ListBoxIndex)
                        iPos = 0
                        iLen = 0
                        TimeString = ""
                        UnitClear = Nothing
                        Do Until ListBoxIndex >= ListBoxCount - 1 Or LineContents.Contains("Unit:") = True
                            LineContents = RawIncidentListBox.Items(ListBoxIndex)

                            Try
                                If LineContents.Contains("Cleared:") Then

                                    iPos = LineContents.IndexOf("Cleared:")
                                    ' The clear time takes up to 20 characters with no cut, so any
                                    ' other text within that span makes the parse fail and the
                                    ' scan continues.
                                    TimeString = Trim$(Mid$(LineContents, iPos + 9, 20)).Trim
                                    UnitClear = Convert.ToDateTime(TimeString)

                                    Exit Do
                                End If

                            Catch
                                'do nothing
                            End Try
                            ListBoxIndex = ListBoxIndex + 1
                        Loop

                    End If
                    ListBoxIndex = ListBoxIndex + 1
                Loop
                ' A unit with no parseable dispatch time gets no row, even when its other times
                ' were found.
                If UnitDispatch <> Nothing Then InsertUnitResponceTimes()

            Next


#End Region

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Inserts one NERIS_mod_unit_response row from the current unit fields. Each time still equal
    ''' to Nothing is bound as the Nothing object r instead of Date's default value. Turnout
    ''' (enroute minus dispatch) and travel (on-scene minus enroute) are derived here only when both
    ''' ends are set. Errors are only logged, so the other units and the message deletion go ahead.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Try
            Dim r As Object = Nothing
            Dim cn As New MySqlConnection(MysqlDatabaseConnectionString)

            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If

            Dim insertSQL As String = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            Dim cmd As New MySqlCommand(insertSQL, cn)

            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmd.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            cmd.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            cmd.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            cmd.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            cmd.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            If UnitDispatch = Nothing Then
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            End If

            If UnitEnroute = Nothing Then
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            End If

            If UnitOnscene = Nothing Then
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            End If

            If UnitClear = Nothing Then
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            End If

            If UnitStaging = Nothing Then
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            End If

            If UnitCanceled = Nothing Then
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            End If

            If at_patient = Nothing Then
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            End If

            If enroute_to_hospital = Nothing Then
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            End If

            If arrived_at_hospital = Nothing Then
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            End If

            If transfer_to_agency = Nothing Then
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            End If

            If transfer_to_facility = Nothing Then
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            End If

            If hospital_cleared = Nothing Then
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = r
            Else
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared
            End If

            'calculate Dispatch to Enroute time span
            Dim TurnoutTime As Object
            Try
                'test for both UnitDispatch and UnitEnroute are Date Objects
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    TurnoutTime = UnitEnroute.Subtract(UnitDispatch)
                Else
                    TurnoutTime = Nothing
                End If
            Catch
                TurnoutTime = Nothing
            End Try

            ' A missing time is stored as NULL.
            cmd.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = TurnoutTime


            Dim TravelTime As Object
            Try
                'test for both UnitEnroute and UnitOnscene are Date Objects
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    TravelTime = UnitOnscene.Subtract(UnitEnroute)
                Else
                    TravelTime = Nothing
                End If
            Catch
                TravelTime = Nothing
            End Try

            cmd.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = TravelTime

            cn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                cn.Close()
            End Try

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try


    End Sub

#End Region

#Region " Setup Tab - Get and Save Form Variable Information "
    ''' <summary>
    ''' Commits pending edits on the bound controls and writes every changed DataDemonDataSet table,
    ''' FireStation included, through TableAdapterManager; a beep confirms success, and any error is
    ''' shown.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        ' Save Department Settings
        Try

            Me.Validate()
            Me.FireStationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same Admin rule as form load. It has no Handles clause, so it runs only if
    ''' attached to an event at run time.
    ''' </summary>
    Private Sub SubjectFilterTextBox2_TextChanged(sender As Object, e As EventArgs)

        Try
            If SubjectFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If
        Catch
            'do nothing
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Reparses the body last saved to MessageFilePath without contacting the mail server, so no
    ''' message is deleted and the IncidentStoreFailed value is not used. A body that was already
    ''' stored is caught by the duplicate check when parsed again.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()

            ReadIncident()
            If frmIncidents.IsHandleCreated Then

                frmIncidents.LoadIncidentList()

            End If
        Catch
            'do nothing
        End Try
    End Sub


End Class
