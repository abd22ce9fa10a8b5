' Pulls messages from a POP3 or IMAP mailbox, chosen by host name, and writes each accepted body
' to a text file. It then reloads that file line by line into RawIncidentListBox, which every
' parsing routine reads by index. ParseIncident fills the form-level fields for one message and
' then runs a fixed chain: GetMaxIncidentNumber, the ZIP and street-type lookups,
' PopulateIncidentListBox, CheckForDuplicates and InsertNewIncident. The insert leads on to
' GetIncidentID, the location row and one unit row per configured apparatus, so each message must
' be fully stored before the next is read. IncidentStoreFailed is the only result passed back to
' the mail loop: ReadIncident clears it, and only a failed duplicate check or base insert sets it,
' which keeps the message on the server.
Imports MySql.Data.MySqlClient

''' <summary>
''' Imports close-report emails. Each click fetches up to 25 messages, deletes every message it
''' examines unless storing its report failed, and stores each accepted report as an incident with
''' location and unit rows. The Setup tab edits the bound FireStation row.
''' </summary>
Public Class frmPelrinor_Importer

#Region "GENERAL DECLARATIONS"

    ''' <summary>
    ''' These values are read from frmLogin once, when the form instance is built, and are not read
    ''' again. CustomerID limits every query and insert in this form to one customer's rows, so a
    ''' wrong value here puts imported incidents under another customer.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString

    Dim ApplicationPath As String = Application.StartupPath
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Each accepted message body is written over this file and ReadIncident reads it straight
    ''' back, so it only ever holds the latest message. ParseIncidentButton re-parses whatever it
    ''' holds.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    ''' <summary>
    ''' Every attachment of every accepted message is saved to this one path.
    ''' </summary>
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"

    '======================================================================
    '===NERIS_core_mod_incident Table Fields===============================
    '======================================================================

    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty

    ''' <summary>
    ''' Internal number made by GetMaxIncidentNumber from ReportYear plus a sequence, and stored as
    ''' incident_internal_id by InsertNewIncident.
    ''' </summary>
    Dim Incident_Number As String = String.Empty
    ''' <summary>
    ''' Dispatch number taken from the "Incident #:" line by matching the agency code. It is the key
    ''' for both the duplicate check and the IncidentID lookup, so it must be set before
    ''' CheckForDuplicates runs.
    ''' </summary>
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' A Date set to Nothing holds the type's default value, 1 January 0001 at midnight, and the
    ''' code treats that value as "not found" throughout.
    ''' </summary>
    Dim incident_create As Date = Nothing
    Dim incident_close As Date = Nothing

    ''' <summary>
    ''' Database IncidentID of the row just inserted. GetIncidentID fills it and the location and
    ''' unit inserts use it as their link to the incident. It stays empty when the lookup returns no
    ''' row.
    ''' </summary>
    Dim myIncidentID As String = String.Empty
    ''' <summary>
    ''' Set by CheckForDuplicates and read by InsertNewIncident to skip the insert. A failed
    ''' duplicate check also sets it, so that the insert is skipped as well.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    ''' <summary>
    ''' Result flag for one message. ReadIncident clears it before parsing, and only the catch
    ''' blocks of CheckForDuplicates and InsertNewIncident set it. The mail loop reads it right
    ''' after ReadIncident returns and keeps the message on the server when it is True.
    ''' </summary>
    Dim IncidentStoreFailed As Boolean = False
    ''' <summary>
    ''' Time of the agency's TONE1 line, falling back to incident_create. ReadUnitTimes gives this
    ''' same value to every unit as its dispatch time.
    ''' </summary>
    Dim StationDispatch As Date = Nothing
    ''' <summary>
    ''' First two characters of LocalIncidentNumber, used by GetMaxIncidentNumber as the year
    ''' prefix. ParseIncident does not reset it, so a message whose local number does not match
    ''' keeps the value from the message before.
    ''' </summary>
    Dim ReportYear As String = String.Empty

    '======================================================================
    '===NERIS_mod_civic_location Table Fields===============================
    '======================================================================

    Dim incident_location As String = String.Empty

    ''' <summary>
    ''' Address fields are reset by ParseIncident for each message, filled by its address and city
    ''' sections and the ZIP lookups, shown by PopulateIncidentListBox and written by
    ''' InsertIncidentLocation.
    ''' </summary>
    Dim Municipality As String = String.Empty
    Dim County As String = String.Empty
    Dim Country As String = String.Empty
    Dim State As String = String.Empty
    Dim ZipCode As String = String.Empty
    Dim LocationName As String = String.Empty

    ''' <summary>
    ''' Street parts are cut from the address line in this order: unit word, site, street number,
    ''' prefix, suffix, then street type.
    ''' </summary>
    Dim StreetPrefix As String = String.Empty
    Dim StreetNumber As String = String.Empty
    Dim StreetName As String = String.Empty
    Dim StreetSuffix As String = String.Empty
    Dim StreetType As String = String.Empty
    Dim PlaceType As String = String.Empty
    Dim StructureName As String = String.Empty
    Dim Site1 As String = String.Empty
    Dim Subsite1 As String = String.Empty
    ''' <summary>
    ''' Apartment or lot word and its value, cut from the address when FindUnitWord matches.
    ''' </summary>
    Dim UnitPrefix As String = String.Empty
    Dim UnitValue As String = String.Empty
    Dim DirOfTravel As String = String.Empty
    Dim DistanceMarker As String = String.Empty
    Dim Description As String = String.Empty

    ''' <summary>
    ''' Second street of an address written with "&amp;". It is empty for a plain street address.
    ''' </summary>
    Dim CrossStreet As String = String.Empty

    '======================================================================
    '===NERIS_mod_dispatch_comments Table Fields===============================
    '======================================================================

    Dim IncidentCloseReport As String = String.Empty

    '======================================================================
    '===NERIS_mod_geo_fcc Table Fields===============================
    '======================================================================

    Dim GpsPoint As String = String.Empty

    '======================================================================
    '===NERIS_mod_tactic_timestamps Table Fields===============================
    '======================================================================

    Dim CommandEstablished As Date = Nothing
    Dim CompletedSizeup As Date = Nothing
    Dim ExtricationComplete As Date = Nothing
    Dim SuppressionComplete As Date = Nothing
    Dim WaterOnFire As Date = Nothing
    Dim PriSearchBegin As Date = Nothing
    Dim PriSearchCompleted As Date = Nothing
    Dim FireUnderControl As Date = Nothing
    Dim FireKnockedDown As Date = Nothing

    '======================================================================
    '===NERIS_mod_unit_response Table Fields===============================
    '======================================================================

    Dim UnitID As String = String.Empty
    ''' <summary>
    ''' Per-apparatus fields: ReadUnitTimes sets them for one unit at a time and
    ''' InsertUnitResponceTimes reads them, so the insert must run before the next unit's values are
    ''' loaded.
    ''' </summary>
    Dim UnitNerisID As String = String.Empty
    Dim UnitType As String = String.Empty

    Dim ResponseMode As String = String.Empty
    Dim UnitTransportMode As String = String.Empty

    ''' <summary>
    ''' Any of these left at Nothing is sent to the database as NullTime instead of the Date
    ''' default.
    ''' </summary>
    Dim UnitDispatch As Date = Nothing
    Dim UnitEnroute As Date = Nothing
    Dim UnitOnscene As Date = Nothing
    Dim UnitClear As Date = Nothing
    Dim UnitStaging As Date = Nothing
    Dim UnitCanceled As Date = Nothing

    ''' <summary>
    ''' Transport and hospital times, reset before each unit's scans.
    ''' </summary>
    Dim at_patient As Date = Nothing
    Dim enroute_to_hospital As Date = Nothing
    Dim arrived_at_hospital As Date = Nothing
    Dim transfer_to_agency As Date = Nothing
    Dim transfer_to_facility As Date = Nothing
    Dim hospital_cleared As Date = Nothing
    Dim hospital_destination As String = String.Empty

    '----------------------------------------------------------------------

#End Region

#Region "FORM OPEN AND CLOSE"

    ''' <summary>
    ''' Runs once as the form opens: it clears the three list boxes, sets the mail library key,
    ''' loads this customer's FireStation row for the Setup tab, picks Admin or mail mode, and tests
    ''' the database last.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            '-------------------------------------------------------------------------------------------------------------------------

            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            '-------------------------------------------------------------------------------------------------------------------------

            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"

            '------------------------------------------------------------------------------------------------------------------------- 

            '---loading form in Admin mode
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CustomerID)

            ' A subject filter of exactly "Admin" swaps the mail button for ParseIncidentButton,
            ' which re-parses the saved message file without touching the mailbox.
            If SubjectFilterTextBox.Text = "Admin" Then

                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True

            Else

                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False

            End If

            ' The connection test runs last, so GetMailButton ends up enabled only when the
            ' database can be opened.
            TestDatabaseConnection()
            '-------------------------------------------------------------------------------------

        Catch ex As Exception
            ' Any failure above, the FireStation fill included, skips the remaining steps, and the
            ' database test then does not run at all.
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens and closes one connection only to prove the connection string works, and uses
    ''' GetMailButton as the result.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            ' The button is disabled before the attempt and re-enabled only after a successful
            ' open. A failure leaves it disabled, because no other path enables it without a
            ' click.
            GetMailButton.Enabled = False

            Dim SQLconn As New MySqlConnection(MysqlDatabaseConnectionString)
            SQLconn.Open()
            SQLconn.Close()
            SQLconn.Dispose()
            LogListBox.Items.Add("Database Connection Successful")

            GetMailButton.Enabled = True
            Me.Refresh()

        Catch ex As Exception
            ' The failure is written to the log and shown in a dialog; the import stays
            ' unavailable until the form is opened again.
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Handles FormClosing despite its name, so the incident list on frmNERIS_Incidents is reloaded
    ''' before this form goes away. The reload runs only if that form's handle exists, and any error
    ''' is swallowed so that it cannot stop the close.
    ''' </summary>
    Private Sub MainForm_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadIncidentList()
            End If
        Catch ex As Exception
            '---do nothing                
        End Try
    End Sub

    ''' <summary>
    ''' Runs after FormClosed and disposes the form, so a later use of this instance needs a new
    ''' form.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

#End Region

#Region "IMPORT MAIN ROUTINE"

    ''' <summary>
    ''' One import pass: it checks the network, reads the server settings from the Setup controls,
    ''' connects by POP3 or IMAP, handles at most 25 messages in sequence order and disconnects. For
    ''' each message it either deletes it as unwanted or saves it and hands it to ReadIncident.
    ''' </summary>
    Private Sub GetMailButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetMailButton.Click
        ' Both clients are declared outside the Try so that the Finally block can disconnect
        ' whichever one is still connected after an exception.
        Dim pop As MailBee.Pop3Mail.Pop3 = Nothing
        Dim imap As MailBee.ImapMail.Imap = Nothing
        Try
            ' Return inside the Try still runs the Finally block, which re-enables the button and
            ' finds nothing connected.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Network Connection Failure", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            Me.Cursor = Cursors.WaitCursor
            GetMailButton.Enabled = False
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()

            ' The counters are reset for this pass. The Integer 0 is turned into the text "0".
            NumberOfProcessedTextBox.Text = 0
            UnknowSenderCountTextBox.Text = 0
            LogListBox.Items.Add("Import Started")


            '-----------------------------------------------------------------------------------------------------------------
            Me.Refresh()
            LogListBox.Items.Add("Connecting to mail server........")
            Me.Refresh()

            pop = New MailBee.Pop3Mail.Pop3
            imap = New MailBee.ImapMail.Imap

            ' Replaced by the server's message count once logged in.
            Dim NewMsgCount As Integer = 1

            Dim PopHost As String = PopHostTextBox.Text
            Dim User As String = UserNameTextBox.Text
            Dim PassWord As String = PasswordTextBox.Text

            Dim AcceptEmailFrom As String = AcceptEmailFromTextBox.Text
            Dim SubjectFilter As String = SubjectFilterTextBox.Text
            Dim PortNumber As Integer = Convert.ToInt32(popPortNumber.Value)

            Dim from As String = String.Empty
            Dim subject As String = String.Empty

            Dim cnt As Integer = 0
            Dim unk As Integer = 0
            ' Cap per click: with 40 messages waiting, 25 are handled now and the rest on the next
            ' click. With 7 waiting, maxCount becomes 7.
            Dim maxCount As Integer = 25

            Dim POP3_Log As String = ApplicationPath & "\Data\POP_log.txt"
            Dim ProtocoleType As String = "POP"
            ' The protocol is chosen only by whether the host name contains "IMAP" in any letter
            ' case; any other host is treated as POP3. Both paths write to the same log file.
            If PopHost.ToUpper.Contains("IMAP") Then ProtocoleType = "IMAP"

            '-----------------------------------------------------------------------------------------------------------------

            If ProtocoleType = "POP" Then

                '--- POP Mail Code -------------------------------------------------------------------------------------------
                pop.Log.Enabled = True
                pop.Log.Filename = POP3_Log
                pop.Log.DisableOnException = True
                pop.Log.Clear()

                Me.Cursor = Cursors.WaitCursor

                ' The same port box is used for both protocols, so it must match the protocol the
                ' host name selects.
                pop.Connect(PopHost, PortNumber, False)

                pop.Login(User, PassWord, MailBee.AuthenticationMethods.All)
                ' POP3 numbers messages from 1 for the session, and a delete only marks a message
                ' until the session ends with QUIT. So deleting message i does not renumber the
                ' later ones, and counting i upward stays correct.
                NewMsgCount = pop.InboxMessageCount
                InboxCountTextBox.Text = NewMsgCount.ToString

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If NewMsgCount > 0 Then

                    If NewMsgCount <= 25 Then
                        maxCount = NewMsgCount
                    End If

                    ' Every message in the first maxCount is either deleted, handed to
                    ' ReadIncident, or skipped by Continue For when its body cannot be saved.
                    For i As Integer = 1 To maxCount

                        ' The header is fetched three separate times, for sender, recipient and
                        ' subject, before the body is downloaded.
                        from = pop.DownloadMessageHeader(i).From.Email.Trim
                        Dim MsgTo As String = pop.DownloadMessageHeader(i).To.AsString.Trim
                        subject = pop.DownloadMessageHeader(i).Subject.Trim

                        LogListBox.Items.Add("From: " & from)
                        LogListBox.Items.Add("Subject: " & subject)

                        ' An empty AcceptEmailFrom accepts any sender; otherwise the sender
                        ' address must equal it exactly. The subject test is a substring match,
                        ' and an empty filter accepts any subject.
                        If from = AcceptEmailFrom Or AcceptEmailFrom = "" Then
                            If subject.Contains(SubjectFilter) Or SubjectFilter = "" Then

                                ' The message is held as Object, so bodyPlainText and the other
                                ' members are late-bound calls. When a message has only an HTML
                                ' body, a plain-text body is made from it first, because the
                                ' parser reads plain lines.
                                Dim message As Object = pop.DownloadEntireMessage(i) ' Get the message from the mailbox
                                If String.IsNullOrEmpty(message.bodyPlainText) Then message.MakePlainBodyFromHtmlBody()

                                Dim smsg As String = message.bodyPlainText.ToString

                                Try

                                    ' The file is created if missing. FileOpen in Output mode
                                    ' truncates it, so only this message's body is left after
                                    ' PrintLine.
                                    If Not System.IO.File.Exists(MessageFilePath) Then System.IO.File.Create(MessageFilePath).Dispose()

                                    '-- message.bodyhtmltext-> includes message body with all the HTML formatting,
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, smsg)
                                    FileClose(3)

                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    ' A body that cannot be saved is neither parsed nor deleted
                                    ' nor counted, so it stays on the server for the next pass.
                                    ' Continue For also skips the inbox-count update below.
                                    Continue For
                                End Try

                                Try
                                    '------Save Message Attachments----------------
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then System.IO.File.Create(AttachmentFilePath).Dispose()
                                    If message.HasAttachments Then
                                        For Each oAttachment As MailBee.Mime.Attachment In message.attachments
                                            ' A failed attachment save is only logged; the message
                                            ' is still parsed and may be deleted.
                                            oAttachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                '------Import Mail------------------------------
                                ReadIncident()
                                ' The message is deleted as soon as ReadIncident returns, unless
                                ' its duplicate check or insert failed (the database could not be
                                ' reached); it then stays on the server for the next run.
                                If Not IncidentStoreFailed Then pop.DeleteMessage(i)

                                ' cnt counts every message handed to ReadIncident, whatever its
                                ' result: stored, duplicate, not a close report, or failed and
                                ' kept.
                                cnt = cnt + 1
                                NumberOfProcessedTextBox.Text = cnt.ToString
                                Me.Refresh()
                            Else

                                ' A known sender with a wrong subject is deleted without
                                ' downloading the body.
                                pop.DeleteMessage(i)
                                unk = unk + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = unk.ToString
                                Me.Refresh()
                            End If
                        Else

                            ' A message from any sender other than AcceptEmailFrom is deleted
                            ' unread whenever a sender filter is set.
                            pop.DeleteMessage(i)
                            unk = unk + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = unk.ToString
                            Me.Refresh()
                        End If

                        ' Messages left after this pass, worked out rather than read from the
                        ' server. With 30 waiting, 3 rejected and 10 processed, it shows 17.
                        InboxCountTextBox.Text = (NewMsgCount - unk - cnt).ToString
                        ' Lets the form repaint and answer input during the loop. GetMailButton
                        ' stays disabled, so a second pass cannot start from it.
                        Application.DoEvents()
                    Next

                    '---disconnect---
                    Try

                        ' Ending the POP3 session is what makes the server remove the messages
                        ' marked for deletion. Errors here are ignored, and the Finally block
                        ' tries again if the client still reports a connection.
                        pop.Disconnect()

                    Catch ex As Exception

                    End Try

                    ' The incident list on frmIncidents is reloaded only if that form already
                    ' exists, so the new rows appear there.
                    If frmIncidents.IsHandleCreated Then
                        frmIncidents.LoadIncidentList()
                    End If

                    LogListBox.Items.Add("")
                    LogListBox.Items.Add("Import Complete")
                    Me.Refresh()

                    Me.Cursor = Cursors.Default
                    ' The wait cursor is cleared before the modal dialog, which blocks until the
                    ' user closes it.
                    MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else
                    LogListBox.Items.Add("Mailbox is empty")
                    Me.Refresh()
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Mailbox is empty", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else

                '--- IMAP Mail Code -------------------------------------------------------------------------------------------

                imap.Log.Enabled = True
                imap.Log.Filename = POP3_Log
                imap.Log.DisableOnException = True
                imap.Log.Clear()

                Me.Cursor = Cursors.WaitCursor

                ' IMAP path: it logs in, selects Inbox and then follows the same per-message rules
                ' as the POP3 path.
                imap.Connect(PopHost, PortNumber)

                imap.Login(User, PassWord, MailBee.AuthenticationMethods.All)
                ' Messages in the selected folder are numbered 1 to MessageCount, and this loop
                ' addresses them by those sequence numbers.
                imap.SelectFolder("Inbox")
                NewMsgCount = imap.MessageCount
                InboxCountTextBox.Text = NewMsgCount.ToString

                LogListBox.Items.Add("Connection Successful")
                LogListBox.Items.Add("")
                Me.Refresh()

                If NewMsgCount > 0 Then

                    If NewMsgCount <= 25 Then
                        maxCount = NewMsgCount
                    End If

                    ' All headers for messages 1 to maxCount come back in one request. False means
                    ' the range is read as sequence numbers, not UIDs, so item i - 1 of the
                    ' collection is message i.
                    Dim messages As MailBee.Mime.MailMessageCollection = imap.DownloadMessageHeaders("1:" & maxCount.ToString, False)

                    For i As Integer = 1 To maxCount

                        ' The collection is zero-based while IMAP sequence numbers start at 1,
                        ' hence i - 1.
                        from = messages(i - 1).From.Email.Trim
                        Dim MsgTo As String = messages(i - 1).To.ToString.Trim
                        subject = messages(i - 1).Subject.Trim

                        LogListBox.Items.Add("From: " & from)
                        LogListBox.Items.Add("Subject: " & subject)

                        If from = AcceptEmailFrom Or AcceptEmailFrom = "" Then
                            If subject.Contains(SubjectFilter) Or SubjectFilter = "" Then

                                ' The body is fetched by the same sequence number i, with False
                                ' again meaning a sequence number rather than a UID.
                                Dim message As Object = imap.DownloadEntireMessage(i, False)
                                If String.IsNullOrEmpty(message.bodyPlainText) Then message.MakePlainBodyFromHtmlBody()

                                Dim smsg As String = message.bodyPlainText.ToString

                                Try

                                    If Not System.IO.File.Exists(MessageFilePath) Then System.IO.File.Create(MessageFilePath).Dispose()

                                    '-- message.bodyhtmltext-> includes message body with all the HTML formatting,
                                    FileOpen(3, MessageFilePath, OpenMode.Output)
                                    PrintLine(3, smsg)
                                    FileClose(3)

                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO SAVE MSG BODY" & vbCr & ex.Message)
                                    Continue For
                                End Try

                                Try
                                    '------Save Message Attachments----------------
                                    If Not System.IO.File.Exists(AttachmentFilePath) Then System.IO.File.Create(AttachmentFilePath).Dispose()
                                    If message.HasAttachments Then
                                        For Each oAttachment As MailBee.Mime.Attachment In message.attachments
                                            oAttachment.Save(AttachmentFilePath, True)
                                        Next
                                    End If
                                Catch ex As Exception
                                    LogListBox.Items.Add("FAILURE TO DOWNLOAD ATTACHMENTS" & vbCr & ex.Message)
                                End Try

                                '------Import Mail------------------------------
                                ReadIncident()

                                ' Marking message i deleted by sequence number does not renumber
                                ' the folder, so later values of i still point at the same
                                ' messages as the header collection.
                                If Not IncidentStoreFailed Then imap.DeleteMessages(CStr(i), False)
                                cnt = cnt + 1
                                NumberOfProcessedTextBox.Text = cnt.ToString
                                Me.Refresh()
                            Else

                                ' A wrong subject from a known sender is marked deleted without
                                ' its body being fetched.
                                imap.DeleteMessages(CStr(i), False)
                                unk = unk + 1
                                LogListBox.Items.Add("Incorrect Subject..Email Deleted")
                                LogListBox.Items.Add("")
                                UnknowSenderCountTextBox.Text = unk.ToString
                                Me.Refresh()
                            End If
                        Else

                            imap.DeleteMessages(CStr(i), False)
                            unk = unk + 1
                            LogListBox.Items.Add("Unknown Sender..Email Deleted")
                            LogListBox.Items.Add("")
                            UnknowSenderCountTextBox.Text = unk.ToString
                            Me.Refresh()
                        End If

                        InboxCountTextBox.Text = (NewMsgCount - unk - cnt).ToString
                        Application.DoEvents()
                    Next

                    '---disconnect---
                    Try
                        ' The folder is closed before disconnecting. Errors in either call are
                        ' ignored, and the Finally block disconnects again if the client still
                        ' reports a connection.
                        imap.Close()
                        imap.Disconnect()
                    Catch ex As Exception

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
            ' An error that escapes the loop ends the pass. Messages already handled keep their
            ' results, and those not yet reached stay for the next click.
            LogListBox.Items.Add("ERROR" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        Finally
            ' Runs on every exit, the early return for no network included, so the button is
            ' always usable again after a pass.
            GetMailButton.Enabled = True
            Try
                ' Disconnects whichever client is still connected, for example after an exception
                ' in the middle of the loop. Errors here are ignored.
                If pop IsNot Nothing AndAlso pop.IsConnected Then pop.Disconnect()
                If imap IsNot Nothing AndAlso imap.IsConnected Then imap.Disconnect()
            Catch
            End Try
        End Try
    End Sub

#End Region

#Region "Code to read the data from the email and then break it up into fields"

    ''' <summary>
    ''' Loads the saved message file into RawIncidentListBox one line per item, then parses it. The
    ''' list box is the working buffer that every parser reads by index.
    ''' </summary>
    Private Sub ReadIncident()
        ' Cleared first so that a failure on an earlier message cannot make the caller keep this
        ' one.
        IncidentStoreFailed = False
        Try

            RawIncidentListBox.Items.Clear()

            Dim fileReader As New System.IO.StreamReader(MessageFilePath)
            ' Each line of the body becomes one item, so item index equals line index in the
            ' parsers below.
            Do Until fileReader.EndOfStream = True
                RawIncidentListBox.Items.Add(fileReader.ReadLine)
            Loop
            fileReader.Close()
            fileReader.Dispose()

            ParseIncident()

        Catch ex As Exception
            ' A read or parse error that reaches here shows a dialog and returns with the flag
            ' still False, so the mail loop deletes the message.
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Parses one close report from RawIncidentListBox into the form-level fields, section by
    ''' section, each in its own Try. Errors in the close test, the date and the local number
    ''' abandon the report with nothing stored. Errors in the other sections are logged and the
    ''' remaining sections still run, and after the last section the lookups and database chain
    ''' start.
    ''' </summary>
    Private Sub ParseIncident()
        Dim myString As String = ""
        Dim myStringLength As Integer = 0
        Dim myStringPosition As Integer = 0
        ' The line count is taken once here; the sections below only read the list.
        Dim RecordCount As Integer = RawIncidentListBox.Items.Count
        Dim Record As Integer = 1

        '------------------------------------------------------------------------------
        '---NERIS_core_mod_incident Fields -------------------------------------------
        '------------------------------------------------------------------------------

        neris_incident_id = String.Empty
        incident_internal_id = String.Empty

        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty
        incident_code = String.Empty
        incident_create = Nothing
        incident_close = Nothing

        myIncidentID = String.Empty
        DuplicateIncident = False

        incident_location = String.Empty

        Municipality = String.Empty
        ' County and Country begin with fixed defaults that no parse section changes.
        County = "PELRINOR"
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

        '------------------------------------------------------------------------------
        '---NERIS_mod_dispatch_comments Fields -------------------------------------------
        '------------------------------------------------------------------------------

        IncidentCloseReport = String.Empty

        '------------------------------------------------------------------------------
        '---NERIS_mod_geo_fcc Fields -----------------------------------------------
        '------------------------------------------------------------------------------

        GpsPoint = String.Empty

        '----------------------------------------------------------------------
        ' CRAZY TEST FOR VALID INCIDENT
        '---------------------------------------------------------------------- 

        Try
            Record = 0
            myString = ""
            myStringLength = 0
            myStringPosition = 0

            ' An empty buffer makes this read throw; the catch logs it and abandons the report.
            myString = RawIncidentListBox.Items.Item(Record)

            Do Until myString.Contains("Unit RunTimes") Or Record >= (RecordCount - 1)
                myString = RawIncidentListBox.Items.Item(Record)
                Record = Record + 1
            Loop

            myStringLength = myString.Length

            ' A message without a "Unit RunTimes" line is not a close report. It is logged,
            ' counted and dropped before any database work, and with the flag False the mail loop
            ' deletes it.
            If Not myString.Contains("Unit RunTimes") Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                ' The text is added to as a number. This count lives only in the text box and is
                ' written over the next time the mail loop shows its own unknown-sender count.
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Return
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try

        '----------------------------------------------------------------------
        ' INCIDENT_DATE_& TIMES -----------------------------------------------
        '---------------------------------------------------------------------- 
        'Date/Time:                      05/04/2022 00:46:45 Status: CMPLT
        'Incident #:                     22-008714, CC-CH-DLP-NY0030800   L#:01 

        Try
            ' Creation date and time come from the "Date/Time:" line; the close time starts out
            ' equal to it.
            Record = 0
            myString = ""
            myStringLength = 0
            myStringPosition = 0

            myString = RawIncidentListBox.Items.Item(Record)

            myString = RawIncidentListBox.Items.Item(Record)
            Do Until myString.Contains("Date/Time:") Or Record >= (RecordCount - 1)
                myString = RawIncidentListBox.Items.Item(Record)
                Record = Record + 1
            Loop

            myStringLength = myString.Length

            ' The label "Date/Time:" itself holds both a slash and a colon, which is why the cuts
            ' below search from the last slash instead of the first.
            If myStringLength > 10 AndAlso myString.Contains(":") Then

                ' The time is cut as eight characters starting two before the first colon after
                ' the last slash, which is the colon after the hours.
                ' Mid is 1-based and IndexOf is 0-based, hence the offset of 1.
                myStringPosition = myString.IndexOf(":", myString.LastIndexOf("/") + 1)
                Dim TimeOnly As String = Trim(Mid(myString, myStringPosition - 1, 8)).Trim

                If myString.Contains("/") Then
                    ' The date is cut from up to ten characters starting five before the last
                    ' slash, ending at the first space.
                    myStringPosition = myString.LastIndexOf("/")

                    Dim Datestr As String = Trim(Mid(myString, myStringPosition - 4, 10)).Split(" "c)(0).Trim
                    Datestr = Datestr & " " & TimeOnly

                    ' The example line gives "05/04/2022 00:46:45". Convert.ToDateTime reads it
                    ' with the machine's current culture, so day and month order follow that
                    ' culture.
                    incident_create = Convert.ToDateTime(Datestr)
                    ' If no agency close line is found later, the close time stays equal to the
                    ' creation time.
                    incident_close = incident_create
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            ' A date that cannot be cut or converted abandons the whole report: nothing is stored
            ' and the mail loop deletes the message.
            Return
        End Try

        '----------------------------------------------------------------------
        ' LOCAL_INCIDENT_ID ---------------------------------------------------
        '---------------------------------------------------------------------- 
        'Incident #:                     22-008714, CC-CH-DLP-NY0030800   L#:01 

        Try
            Record = 0
            myString = ""
            myStringLength = 0
            myStringPosition = 0
            myString = RawIncidentListBox.Items.Item(Record)

            ' The agency code must be at least two characters. Otherwise the user is warned and
            ' Exit Sub abandons the report with nothing stored, and with the flag False the
            ' message is deleted.
            If AgencyCodeTextBox.Text.Length < 2 Then
                LogListBox.Items.Add("AGENCY CODE CAN NOT BE BLANK")
                LogListBox.Items.Add("")
                MessageBox.Show("Your Agency Code can not be blank", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Do Until myString.Contains("Incident #:") Or Record >= (RecordCount - 1)
                myString = RawIncidentListBox.Items.Item(Record)
                Record = Record + 1
            Loop

            myStringLength = myString.Length

            ' The text after the first colon is kept, up to 80 characters. Mid at position + 2 is
            ' the first character after the colon, because Mid counts from 1.
            If myStringLength > 7 Then
                myStringPosition = myString.IndexOf(":")
                myString = Trim(Mid(myString, myStringPosition + 2, 80)).Trim
            End If

            ' The numbers on the line are comma-separated. Each entry is tested on its third and
            ' fourth characters against the agency code.
            Dim MyIncidents() As String = Split(myString, ",")
            For Each Item As String In MyIncidents

                ' Entries are not trimmed before the test, so an entry after a comma starts with a
                ' space and its test window moves one character left. Only two characters are
                ' compared, so an agency code longer than two can never match. An entry "22XY1234"
                ' with code "XY" gives LocalIncidentNumber "22XY1234" and ReportYear "22". The
                ' last matching entry wins, and no match leaves LocalIncidentNumber empty.
                If Mid(Item, 3, 2) = AgencyCodeTextBox.Text.Trim Then
                    LocalIncidentNumber = Item.Trim
                    ReportYear = Trim(Mid(LocalIncidentNumber, 1, 2)).Trim
                End If
            Next

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Return
        End Try

        '----------------------------------------------------------------------
        ' INCIDENT_LOCATION ---------------------------------------------------
        '---------------------------------------------------------------------- 

        Try
            ' Splits the "Address:" line into unit word, site, street number or cross street, then
            ' prefix, suffix and type of the street name.
            Record = 0
            myString = ""
            myStringLength = 0
            myStringPosition = 0
            myString = RawIncidentListBox.Items.Item(Record)

            Do Until myString.Contains("Address:") Or Record >= (RecordCount - 1)
                myString = RawIncidentListBox.Items.Item(Record)
                Record = Record + 1
            Loop

            myStringLength = myString.Length
            If myStringLength > 10 AndAlso myString.Contains("Address:") Then

                myStringPosition = myString.IndexOf("Address:")
                ' "Address:" is eight characters, so Mid from position + 9 starts right after the
                ' label; at most 75 characters are kept.
                myString = Trim(Mid(myString, myStringPosition + 9, 75)).Trim

                '---Look for unit Code Like; APT 5 or LOT 4 ----
                If myString.Contains(";") Then
                    myStringPosition = myString.IndexOf(";")
                    myStringLength = myString.Length
                    If myStringLength > 10 Then
                        ' The Index of FindUnitWord's result is used as the 0-based start of the
                        ' word. Mid from Index + 4 skips the three letters and the character after
                        ' them, and takes up to 8 characters as UnitValue. Mid(1, Index) keeps
                        ' only the text before the word, so anything after the unit value is
                        ' dropped from the address.
                        Dim AptMatch = FindUnitWord(myString, "APT")
                        If AptMatch.Success Then
                            myStringPosition = AptMatch.Index
                            UnitValue = Trim(Mid(myString, myStringPosition + 4, 8)).Trim
                            UnitPrefix = "APARTMENT"
                            myString = Trim(Mid(myString, 1, myStringPosition)).Trim
                        End If
                    End If
                End If

                If myString.Contains(";") Then
                    myStringPosition = myString.IndexOf(";")
                    myStringLength = myString.Length
                    If myStringLength > 10 Then
                        ' The LOT test runs on whatever the APT step left, with the length
                        ' measured again. If both steps match, LOT's values replace APT's.
                        Dim LotMatch = FindUnitWord(myString, "LOT")
                        If LotMatch.Success Then
                            myStringPosition = LotMatch.Index
                            UnitValue = Trim(Mid(myString, myStringPosition + 4, 8)).Trim
                            UnitPrefix = "LOT"
                            myString = Trim(Mid(myString, 1, myStringPosition)).Trim
                        End If
                    End If
                End If

                ' Text after a semicolon becomes Site1 and the text before it stays as the
                ' address: "100 MAIN ST; CITY PARK" gives Site1 "CITY PARK" and "100 MAIN ST". The
                ' length guard uses the last length measured above, not the current text.
                If myString.Contains(";") AndAlso myStringLength > 10 Then
                    myStringPosition = myString.IndexOf(";")

                    '----Site 1 = Site or Post Office Box or Location Name-------------------
                    Site1 = Trim(Mid(myString, myStringPosition + 2, 50)).Trim.ToUpper  '---get Site 1---
                    myString = Trim(Mid(myString, 1, myStringPosition)).Trim
                End If

                ' "MAIN ST & OAK AVE" gives StreetName "MAIN ST" and CrossStreet "OAK AVE", the
                ' cross street limited to 25 characters. Only StreetName goes on through the
                ' prefix, suffix and type steps below.
                If myString.Contains("&") Then

                    myStringPosition = myString.IndexOf("&")
                    StreetName = Trim(Mid(myString, 1, myStringPosition)).Trim.ToUpper  '---bind to StreetName---
                    CrossStreet = Trim(Mid(myString, myStringPosition + 2, 25)).Trim.ToUpper
                    StreetNumber = ""
                    incident_location = "INTERSECTION"

                Else

                    ' The first word is taken as the street number, so "123 MAIN ST" gives "123"
                    ' and "MAIN ST". With no space, IndexOf returns -1, and the whole text is the
                    ' street name.
                    myStringPosition = myString.IndexOf(" ")
                    StreetNumber = Trim(Mid(myString, 1, Math.Max(myStringPosition, 0))).Trim    '---bind to Street Number---
                    StreetName = Trim(Mid(myString, Math.Max(myStringPosition, 0) + 1, 50)).Trim.ToUpper  '---bind to StreetName---
                    CrossStreet = ""
                    incident_location = "ADDRESS"

                    ' A first word that is not a number is dropped as the street number. If it
                    ' holds no digit at all, as in "MAIN ST", the whole text becomes the street
                    ' name. If it holds a digit, as in "12B OAK LN", the name stays "OAK LN" and
                    ' the number is cleared.
                    If Not IsNumeric(StreetNumber) Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(myString, 1, 50)).Trim.ToUpper
                        StreetNumber = ""
                    End If

                End If

                '----begin grinding off direction---------------------------------------
                If Mid(StreetName, 1, 2).Contains("N ") Then
                    ' This test and those below amount to a starts-with check on the first two or
                    ' three characters. They are not exclusive: each runs on whatever the previous
                    ' one left.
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
                ' In "NE MAIN ST" the first two characters are "NE", which hold none of "N ", "S
                ' ", "E " or "W ". So only this three-character test fires, giving prefix "NE" and
                ' name "MAIN ST".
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

                myStringLength = StreetName.Length

                ' myStringLength is taken once, before the suffix tests. So the suffix Mid
                ' calls read the end of the name only until one test
                ' shortens the name; after that it reads past the end and gets "". "MAIN ST NE"
                ' gives suffix "NE" and name "MAIN ST"; "OAK AVE N" gives "N" and "OAK AVE". The
                ' >= 4 guard keeps each suffix Mid start at 2 or above.
                If myStringLength >= 4 Then

                    '----Begin grinding off Suffix from Street Name-------------------------

                    If Mid(StreetName, myStringLength - 2, 3).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, myStringLength - 3).Trim
                    End If
                    If Mid(StreetName, myStringLength - 2, 3).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, myStringLength - 3).Trim
                    End If
                    If Mid(StreetName, myStringLength - 2, 3).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, myStringLength - 3).Trim
                    End If
                    If Mid(StreetName, myStringLength - 2, 3).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, myStringLength - 3).Trim
                    End If

                    If Mid(StreetName, myStringLength - 1, 2).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, myStringLength - 2).Trim
                    End If
                    If Mid(StreetName, myStringLength - 1, 2).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, myStringLength - 2).Trim
                    End If
                    If Mid(StreetName, myStringLength - 1, 2).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, myStringLength - 2).Trim
                    End If
                    If Mid(StreetName, myStringLength - 1, 2).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, myStringLength - 2).Trim
                    End If

                    '----Begin grinding off street type from street name---------------------

                    myStringLength = StreetName.Length
                    ' The street type is the last word when it is two to four characters long,
                    ' found by looking for a space before it. "MAIN ST" gives type "ST" and name
                    ' "MAIN". "OAK AVE" gives "AVE" and "OAK". "ELM BLVD" gives "BLVD" and "ELM".
                    ' The check for at least 5 characters keeps the Mid start of the
                    ' four-character case at 1 or more.
                    If myStringLength >= 4 Then
                        If Mid(StreetName, myStringLength - 2, 1).Contains(" ") Then
                            ' A numeric last word, as in "HWY 17", is taken as the type but the
                            ' name is left whole. The numeric type is then cleared below, leaving
                            ' StreetName "HWY 17" and no type.
                            StreetType = Mid(StreetName, myStringLength - 1, 2).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, myStringLength - 3).Trim.ToUpper
                        ElseIf Mid(StreetName, myStringLength - 3, 1).Contains(" ") Then 'HWY 17
                            StreetType = Mid(StreetName, myStringLength - 2, 3).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, myStringLength - 4).Trim.ToUpper
                        ElseIf myStringLength >= 5 AndAlso Mid(StreetName, myStringLength - 4, 1).Contains(" ") Then 'HWY 171
                            StreetType = Mid(StreetName, myStringLength - 3, 4).Trim
                            If Not IsNumeric(StreetType) Then StreetName = Mid(StreetName, 1, myStringLength - 5).Trim.ToUpper
                        End If
                    End If
                End If

                '----UGLY KLUDGE  Wed Mar 31,2021 1648 to pick up road numbers----
                If IsNumeric(StreetType) Then StreetType = ""

            End If
        Catch ex As Exception
            ' An address error is only logged. Fields set before the error are kept and the
            ' following sections still run.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '----------------------------------------------------------------------
        ' MUNICIPALITY --------------------------------------------------------
        '---------------------------------------------------------------------- 
        'City:                           ELMIRA   Common Place:                       County: Pelrinor

        Try
            Record = 0
            myString = ""
            myStringLength = 0
            myStringPosition = 0
            myString = RawIncidentListBox.Items.Item(Record)

            Do Until myString.Contains("City:") Or Record >= (RecordCount - 1)
                myString = RawIncidentListBox.Items.Item(Record)
                Record = Record + 1
            Loop

            myStringLength = myString.Length

            ' Municipality is up to 20 characters after the first colon of the "City:" line,
            ' trimmed and upper-cased.
            If myStringLength > 8 AndAlso myString.Contains("City:") Then
                myStringPosition = myString.IndexOf(":")
                Municipality = Trim(Mid(myString, myStringPosition + 2, 20)).Trim.ToUpper
            End If
            ' The "(V)" and "(T)" markers are removed even when no City line was found, which
            ' leaves an empty value unchanged.
            Municipality = Municipality.Replace("(V)", "")
            Municipality = Municipality.Replace("(T)", "")

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '----------------------------------------------------------------------
        ' INCIDENT_DESCRIPTION  ----------------------------------------------
        '---------------------------------------------------------------------- 
        'Nature Description:             MVC

        Try
            Record = 0
            myString = ""
            myStringLength = 0
            myStringPosition = 0
            myString = RawIncidentListBox.Items.Item(Record)

            ' The description is up to 50 characters after the first colon of the "Nature
            ' Description:" line.
            Do Until myString.Contains("Nature Description:") Or Record >= (RecordCount - 1)
                myString = RawIncidentListBox.Items.Item(Record)
                Record = Record + 1
            Loop

            myStringLength = myString.Length

            If myStringLength > 10 Then
                myStringPosition = myString.IndexOf(":")
                Description = Trim(Mid(myString, myStringPosition + 2, 50)).ToUpper.Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '-------------------------------------------------------------------------
        ' INCIDENT_CLOSE_TYPE_& DATE_TIME --------------------------------------
        '-------------------------------------------------------------------------

        '  FrankinEMS           05/11/2020 22:34:20 -00 STAT DISP ENRT       

        Try

            ' Agency lines are those that start with "FD" plus the agency code: with code "XY",
            ' only lines beginning "FDXY" are tested.
            Dim Suffix As String = "FD" & AgencyCodeTextBox.Text.Trim
            myStringLength = 0
            Record = 0
            myString = ""
            StationDispatch = incident_create

            myString = RawIncidentListBox.Items.Item(Record)

            ' The search starts after "Unit RunTimes". Record then points at the first line after
            ' the marker and the loop below runs from there to the last line.
            Do Until myString.Contains("Unit RunTimes") Or Record >= (RecordCount - 1)
                myString = RawIncidentListBox.Items.Item(Record)
                Record = Record + 1
            Loop

            Do While Record < RecordCount

                myString = RawIncidentListBox.Items.Item(Record)

                ' The first agency line carrying one of the four clear words, and holding a slash,
                ' sets the close time and ends the search. Lines without a slash are passed over.
                If Mid(myString, 1, Suffix.Length) = Suffix And (myString.Contains("CLEAR") Or
                    myString.Contains("CMPLT") Or
                    myString.Contains("FINIS") Or
                    myString.Contains("Completed")) Then

                    myStringLength = myString.Length

                    If myStringLength > 10 AndAlso myString.Contains(":") Then

                        myStringPosition = myString.IndexOf(":")
                        ' The time is 8 characters starting two before the first colon, and the
                        ' date 10 characters starting two before the first slash. A line
                        ' "05/11/2020 22:34:20 -00 CLEAR" with no earlier colon or slash gives
                        ' "22:34:20" and "05/11/2020".
                        Dim TimeOnly As String = Trim(Mid(myString, myStringPosition - 1, 8)).Trim

                        If myString.Contains("/") Then
                            myStringPosition = myString.IndexOf("/")

                            Dim Datestr As String = Trim(Mid(myString, myStringPosition - 1, 10)).Split(" "c)(0).Trim
                            Datestr = Datestr & " " & TimeOnly

                            ' With no matching line, incident_close keeps the creation time set in
                            ' the date section.
                            incident_close = Convert.ToDateTime(Datestr)
                            Exit Do
                        End If
                    End If
                End If
                Record = Record + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING INCIDENT CLOSE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        '-------------------------------------------------------------------------
        ' STATION DISPATCH_TIME_DATE
        '-------------------------------------------------------------------------

        Try

            Dim Suffix As String = "FD" & AgencyCodeTextBox.Text.Trim
            myStringLength = 0
            Record = 0
            myString = ""

            ' Station dispatch falls back to the incident creation time when no agency TONE1 line
            ' exists.
            StationDispatch = incident_create

            myString = RawIncidentListBox.Items.Item(Record)

            Do Until myString.Contains("Unit RunTimes") Or Record >= (RecordCount - 1)
                myString = RawIncidentListBox.Items.Item(Record)
                Record = Record + 1
            Loop

            Do While Record < RecordCount

                myString = RawIncidentListBox.Items.Item(Record)

                ' Only an agency line with "TONE1" counts. The first one that converts sets the
                ' time used as every unit's dispatch.
                If Mid(myString, 1, Suffix.Length) = Suffix And
                   myString.Contains("TONE1") Then

                    myStringLength = myString.Length

                    If myStringLength > 10 AndAlso myString.Contains(":") Then

                        ' The colon is searched after the first slash, so a label colon before the
                        ' date is passed over. In the sample line "FDAMB16 Dispatch:03/26/2021
                        ' 19:26:20 -00 TONE1", the date is "03/26/2021" and the time "19:26:20".
                        myStringPosition = myString.IndexOf(":", myString.IndexOf("/") + 1)
                        Dim TimeOnly As String = Trim(Mid(myString, myStringPosition - 1, 8)).Trim

                        If myString.Contains("/") Then
                            myStringPosition = myString.IndexOf("/")

                            Dim Datestr As String = Trim(Mid(myString, myStringPosition - 1, 10)).Split(" "c)(0).Trim
                            Datestr = Datestr & " " & TimeOnly

                            ' Exit Do keeps the first TONE1 time when several agency units were
                            ' toned.
                            StationDispatch = Convert.ToDateTime(Datestr)
                            Exit Do
                        End If
                    End If
                End If
                Record = Record + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING STATION DISPATCH DATE & TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '----------------------------------------------------------------------
        ' INCIDENT CLOSING NOTES ----------------------------------------------
        '----------------------------------------------------------------------

        Try
            Record = 0
            myString = ""
            myStringLength = 0
            myStringPosition = 0

            ' IncidentCloseReport was emptied at the top, so the loop below builds it from the
            ' start of the buffer.
            myString = RawIncidentListBox.Items.Item(Record)

            ' Builds the stored close report from every line, each trimmed and ended with CRLF.
            Do While Record < RecordCount
                myString = RawIncidentListBox.Items.Item(Record)
                IncidentCloseReport = IncidentCloseReport &
                        Trim(myString) & vbCrLf
                Record = Record + 1
            Loop

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' The order is required. Numbering needs ReportYear, the lookups fill state, ZIP and type
        ' before the display, and InsertNewIncident reads the DuplicateIncident set by
        ' CheckForDuplicates. The chain runs for every close report that got this far, duplicates
        ' included.
        GetMaxIncidentNumber()
        LookupMunicipality()
        LookupStreetType()
        PopulateIncidentListBox()
        CheckForDuplicates()
        InsertNewIncident()

    End Sub

    ''' <summary>
    ''' Builds the next internal number for ReportYear from the highest one already stored for this
    ''' customer. It starts from ReportYear followed by "00001", so "22" gives "2200001" when no row
    ''' exists or the query fails.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try

            Incident_Number = ReportYear & "00001"

            Dim SQLconn2 As New MySqlConnection(MysqlDatabaseConnectionString)
            SQLconn2.Open()

            Dim sql As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE Left(incident_internal_id,2) = @ReportYear AND " &
                                "Customers_CustomerID = @CustomerID"

            Dim SQLcmd2 As New MySqlCommand(sql, SQLconn2)
            SQLcmd2.Parameters.AddWithValue("@ReportYear", ReportYear)
            SQLcmd2.Parameters.AddWithValue("@CustomerID", CustomerID)

            ' MAX over no rows returns a database null, which is not numeric, so the default
            ' stays. The query runs once for the test and again for the value.
            If IsNumeric(SQLcmd2.ExecuteScalar) Then
                ' A stored highest number "2200041" becomes 2200042; CInt limits the value to the
                ' Integer range.
                Dim IncidentNumber As Integer = CInt(SQLcmd2.ExecuteScalar)
                IncidentNumber = IncidentNumber + 1
                Incident_Number = IncidentNumber.ToString
            End If
            SQLconn2.Close()

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Fills State and Municipality from the customer's ZIP table when ZipCode has five characters.
    ''' When it doesn't, or when the ZIP finds no row, LookupZipCode searches by city instead. Any
    ''' exception here is swallowed without a log entry.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            If ZipCode.Length = 5 Then
                Dim SQLconn As New MySqlConnection(MysqlDatabaseConnectionString)
                SQLconn.Open()

                Dim MySQL As String = "SELECT State, City FROM City_ZipCodeList WHERE " &
                                      "Customers_CustomerID = @CustomerID" &
                                      " AND City_ZipCodeList.ZipCode = @ZipCode"

                Dim SQLcmd As New MySqlCommand(MySQL, SQLconn)
                SQLcmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                SQLcmd.Parameters.AddWithValue("@ZipCode", ZipCode)
                Dim SQLreader As MySqlDataReader = SQLcmd.ExecuteReader(CommandBehavior.CloseConnection)

                ' If several rows match, the last one read wins.
                If SQLreader.HasRows = True Then
                    While SQLreader.Read
                        State = SQLreader("State").ToString
                        Municipality = SQLreader("City").ToString.ToUpper
                    End While
                Else
                    ' No row for the ZIP means the city is used to find state and ZIP instead.
                    LookupZipCode()
                End If
                SQLreader.Close()
                SQLconn.Close()
                SQLcmd.Dispose()
                SQLconn.Dispose()
            Else
                LookupZipCode()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Finds State and ZipCode for the parsed municipality. The city is compared in lower case on
    ''' both sides, names shorter than two characters are not looked up, and with several rows the
    ''' last one read wins.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim SQLconn As New MySqlConnection(MysqlDatabaseConnectionString)
                SQLconn.Open()

                Dim MySQL As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE " &
                                      "Customers_CustomerID = @CustomerID" &
                                      " AND " &
                                      "LCASE(City_ZipCodeList.City) = @City"

                Dim SQLcmd As New MySqlCommand(MySQL, SQLconn)
                SQLcmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                SQLcmd.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim SQLreader As MySqlDataReader = SQLcmd.ExecuteReader(CommandBehavior.CloseConnection)

                If SQLreader.HasRows = True Then
                    While SQLreader.Read
                        State = SQLreader("State").ToString
                        ZipCode = SQLreader("ZipCode").ToString
                    End While
                End If
                SQLreader.Close()
                SQLconn.Close()
                SQLcmd.Dispose()
                SQLconn.Dispose()
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR LOOKING UP ZIP CODE" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Turns a short or long street type into its long form, comparing both columns in upper case.
    ''' A type with no row is cleared, and types under two characters are left as they are. An error
    ''' shows a modal dialog, which holds up the mail loop until it is closed.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            If StreetType.Length >= 2 Then
                Dim SQLconn As New MySqlConnection(MysqlDatabaseConnectionString)
                SQLconn.Open()

                Dim MySQL As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"


                Dim SQLcmd As New MySqlCommand(MySQL, SQLconn)
                SQLcmd.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim SQLreader As MySqlDataReader = SQLcmd.ExecuteReader(CommandBehavior.CloseConnection)

                If SQLreader.HasRows = True Then
                    While SQLreader.Read
                        StreetType = SQLreader("LongStreetType").ToString
                    End While
                Else
                    StreetType = ""
                End If
                SQLreader.Close()
                SQLconn.Close()
                SQLcmd.Dispose()
                SQLconn.Dispose()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Flags the incident as a duplicate when any row for this customer already has the same
    ''' LocalIncidentNumber.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Try
            Dim SQLconn As New MySqlConnection(MysqlDatabaseConnectionString)
            SQLconn.Open()

            Dim MySQL As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber" &
                              " AND " &
                              "Customers_CustomerID = @CustomerID"
            Dim SQLcmd As New MySqlCommand(MySQL, SQLconn)
            SQLcmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            SQLcmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim SQLreader As MySqlDataReader = SQLcmd.ExecuteReader(CommandBehavior.CloseConnection)
            If SQLreader.HasRows = True Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            SQLconn.Close()
            SQLcmd.Dispose()
            SQLconn.Dispose()
        Catch ex As Exception
            ' A failed check sets both flags, so the insert is skipped and the mail loop keeps the
            ' message for a later pass.
            IncidentStoreFailed = True
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the parsed fields for checking. Dates left unset print as the Date default, and any
    ''' error is ignored so the import goes on.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            IncidentListBox.Items.Add("")

            IncidentListBox.Items.Add("Incident Number: " & Incident_Number)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            IncidentListBox.Items.Add("Incident Created: " & incident_create)
            IncidentListBox.Items.Add("Incident Closed: " & incident_close)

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

            '----Write individual incidents to LogListBox------
            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Read from mail")

            IncidentListBox.Refresh()

        Catch ex As Exception
            '---do nothing---
        End Try
    End Sub

    ''' <summary>
    ''' Writes the base incident row and then, through GetIncidentID, the location and unit rows.
    ''' Only a failure of this base insert sets IncidentStoreFailed; failures in the later inserts
    ''' are handled inside their own methods.
    ''' </summary>
    Private Sub InsertNewIncident()
        Try

            ' A duplicate is skipped with the flag still False, so the mail loop deletes the
            ' message.
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim SQLconn As New MySqlConnection(MysqlDatabaseConnectionString)

            Dim MySqlStatement As String = "INSERT INTO NERIS_core_mod_incident (" &
                                           "Customers_CustomerID, " &
                                           "incident_internal_id, " &
                                           "LocalIncidentNumber, " &
                                           "DispatchDate, " &
                                           "close_date_time, " &
                                           "Nature, " &
                                           "ImportedFromDispatch, " &
                                           "IncidentCloseReport, " &
                                           "incident_point) " &
                                           "VALUES  (@Customers_CustomerID, " &
                                           "@incident_internal_id, " &
                                           "@LocalIncidentNumber, " &
                                           "@DispatchDate, " &
                                           "@close_date_time, " &
                                           "@Nature, " &
                                           "@ImportedFromDispatch, " &
                                           "@IncidentCloseReport, " &
                                           "@incident_point)"

            Dim SQLcmd As New MySqlCommand(MySqlStatement, SQLconn)
            SQLcmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            SQLcmd.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            SQLcmd.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            SQLcmd.Parameters.Add("@DispatchDate", MySqlDbType.Datetime).Value = incident_create
            SQLcmd.Parameters.Add("@close_date_time", MySqlDbType.Datetime).Value = incident_close
            SQLcmd.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            ' Every row written by this importer is marked as imported from dispatch.
            SQLcmd.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            SQLcmd.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            SQLcmd.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint

            ' The connection is opened only after the command is built, and the Finally closes it
            ' whether or not the insert succeeds.
            SQLconn.Open()
            Try
                SQLcmd.ExecuteNonQuery()
            Finally
                SQLconn.Close()
            End Try

            ' The base row exists from here on. Errors in GetIncidentID and the inserts after it
            ' are caught inside those methods, so the message is deleted even if the location or
            ' unit rows fail.
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")

            '----Get incidentID needed for subject file related Inserts

            GetIncidentID()

        Catch ex As Exception
            ' The insert failed, so the message stays on the server and the next pass tries it
            ' again.
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads back the IncidentID of the row just inserted, found by customer and local number with
    ''' the last row winning, and then writes the location and unit rows that need it. The ID must
    ''' be read first because both inserts use it as their link to the incident.
    ''' </summary>
    Private Sub GetIncidentID()
        Try

            myIncidentID = String.Empty

            Dim SQLconn As New MySqlConnection(MysqlDatabaseConnectionString)

            SQLconn.Open()

            Dim SQL_Statement As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE " &
                                          "Customers_CustomerID = @CustomerID" &
                                          " AND LocalIncidentNumber = @LocalIncidentNumber"

            Dim SQLcmd As New MySqlCommand(SQL_Statement, SQLconn)
            SQLcmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            SQLcmd.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Dim SQLreader As MySqlDataReader = SQLcmd.ExecuteReader(CommandBehavior.CloseConnection)

            If SQLreader.HasRows = True Then
                While SQLreader.Read
                    myIncidentID = SQLreader("IncidentID").ToString
                End While
            End If
            SQLreader.Close()
            SQLconn.Close()
            SQLcmd.Dispose()
            SQLconn.Dispose()

            InsertIncidentLocation()
            ReadUnitTimes()

            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

    Private Sub InsertIncidentLocation()
        Try

            ' An empty street number is replaced by Nothing before it is bound, instead of being
            ' stored as an empty string.
            If StreetNumber = "" Then StreetNumber = Nothing

            Dim SQLconn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim SqlString As String = "INSERT INTO NERIS_mod_civic_location (" &
                                          "Customers_CustomerID, " &
                                          "Incident_incidentID, " &
                                          "an_number, " &
                                          "an_prefix, " &
                                          "sn_street_name, " &
                                          "an_suffix, " &
                                          "sn_post_type, " &
                                          "csop_postal_comm, " &
                                          "csop_state, " &
                                          "csop_postal_code, " &
                                          "csop_county, " &
                                          "csop_country, " &
                                          "place, " &
                                          "nl_site, " &
                                          "nl_subsite, " &
                                          "nl_unit_pre_type, " &
                                          "nl_unit_value, " &
                                          "sn_dir_of_travel, " &
                                          "an_distance_marker, " &
                                          "nl_additional_info, " &
                                          "nl_structure, " &
                                          "cross_street) " &
                                          "VALUES  (@Customers_CustomerID, " &
                                          "@Incident_incidentID, " &
                                          "@StreetNumber, " &
                                          "@StreetPrefix, " &
                                          "@StreetName, " &
                                          "@StreetSuffix, " &
                                          "@StreetType, " &
                                          "@Municipality, " &
                                          "@State, " &
                                          "@ZipCode, " &
                                          "@County, " &
                                          "@Country, " &
                                          "@place, " &
                                          "@Site, " &
                                          "@Subsite, " &
                                          "@UnitType, " &
                                          "@UnitValue, " &
                                          "@DirOfTravel, " &
                                          "@DistanceMarker, " &
                                          "@Location, " &
                                          "@StructureName, " &
                                          "@CrossStreet)"

            Dim SQLcmd As New MySqlCommand(SqlString, SQLconn)

            SQLcmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            ' Links the location row to the incident; an empty myIncidentID is written as an empty
            ' string.
            SQLcmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            SQLcmd.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            SQLcmd.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            SQLcmd.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            SQLcmd.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            SQLcmd.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            SQLcmd.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            SQLcmd.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            SQLcmd.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            SQLcmd.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            SQLcmd.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            SQLcmd.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            SQLcmd.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            SQLcmd.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            ' Parameter names differ from the fields and columns: @UnitType carries UnitPrefix
            ' into nl_unit_pre_type, and @Location carries incident_location, "ADDRESS" or
            ' "INTERSECTION", into nl_additional_info.
            SQLcmd.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            SQLcmd.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            SQLcmd.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            SQLcmd.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            SQLcmd.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            SQLcmd.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            SQLcmd.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet

            SQLconn.Open()
            Try
                SQLcmd.ExecuteNonQuery()
            Finally
                SQLconn.Close()
            End Try

        Catch ex As Exception
            ' Errors go to IncidentListBox and leave IncidentStoreFailed unchanged.
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' For each apparatus listed on the Setup tab, it finds the unit's enroute, on-scene and clear
    ''' times in the lines after "Unit RunTimes" and inserts a unit row when at least one is found.
    ''' </summary>
    Private Sub ReadUnitTimes()
        Try
            '------------------------------------------------------------------------------
            '---NERIS_mod_unit_response Fields -------------------------------------
            '------------------------------------------------------------------------------

            Dim myString As String = ""
            Dim myStringPosition As Integer = 0
            Dim RecordCount As Integer = RawIncidentListBox.Items.Count
            Dim Record As Integer = 1

            UnitID = String.Empty
            UnitNerisID = String.Empty
            UnitType = String.Empty

            ' Both modes are fixed at "EMERGENT" for every unit row.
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

            '----------------------------------------------------------------------------
            ' FIND THE SINGLE UNIT TIMES
            '    Date/Time:                 03/26/2021 19:26:49 Status: CMPLT
            '    Incident #:                21-005523, CC-CH-DLP-NY0030800   L#:02 
            '
            '    Unit RunTimes
            '    FDAMB16               Dispatch:03/26/2021 19:26:20 -00 TONE1       
            '    At Scene:           03/26/2021 19:26:49 -00 Response: Emerg. MILES:        
            '    Cleared Scene:      03/26/2021 19:39:44 -00 With Pt:                      
            '    At Hospital:        03/26/2021 19:54:40 -00 Incident Complete:            
            '    FDAIR17               Dispatch:03/26/2021 19:31:46 -00 TONE1              
            '    Enroute:            03/26/2021 19:31:46 -00 PHMC Response Helipad        
            '    CLDIN:4                   Dispatch:03/26/2021 19:31:51 -00 TONE1 
            '-------------------------------------------------------------------------
            Record = 0
            myString = ""
            myStringPosition = 0
            myString = RawIncidentListBox.Items.Item(Record)
            Do Until myString.Contains("Unit RunTimes") Or Record >= (RecordCount - 1)
                myString = RawIncidentListBox.Items.Item(Record)
                Record = Record + 1
            Loop
            ' ParseIncident already required the "Unit RunTimes" marker before this chain could
            ' run, so k is the index of the first line after it. Each scan for each unit starts
            ' again from there.
            Dim k As Integer = Record

            ' The apparatus list is comma-separated, e.g. "401,402,461,471". Lines are matched by
            ' prefix, so an ID that is the start of another (40 and 401) also picks up that unit's
            ' lines. Empty entries, such as one from a trailing comma, are left out.
            Dim Items As String() = Split(ApparatusTextBox.Text, ",").Where(Function(apparatusEntry) apparatusEntry.Trim <> "").ToArray()
            For Each Item As String In Items
                Item = Item.Trim
                UnitID = Item  '---use Original

                ' Every unit gets the station's dispatch time; no per-unit dispatch time is read.
                UnitDispatch = StationDispatch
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

                '---Dispatch Time Entry begins with Unit Location and Progresses
                '---Enroute, At Scene, Cleared Scene, at Hospital, cleared
                UnitDispatch = StationDispatch

                '---- get Unit Enroute Time -----
                Record = k
                ' Each scan runs to the end of the buffer and keeps the first matching line that
                ' converts. A line that throws while being cut or converted is skipped and the
                ' scan goes on to the next one.
                UnitEnroute = Nothing
                Do Until Record >= RecordCount
                    myString = RawIncidentListBox.Items.Item(Record)
                    Try
                        '------Fri Apr 8,2022 0835--------- Adding support for ENRT which seems to be Enroute to Hospital
                        'FrankinEMS            05/10/2020 22:37:09 -00 ENRT  

                        If LineStartsWithUnit(myString, Item) And (myString.Contains("RESP") Or
                            myString.Contains("ENRT")) Then

                            If myString.Contains(":") Then
                                myStringPosition = myString.IndexOf(":")
                                ' The time is 8 characters starting two before the first colon,
                                ' and the date 10 characters starting two before the first slash,
                                ' the same cut used for the close time.
                                Dim TimeOnly As String = Trim(Mid(myString, myStringPosition - 1, 8)).Trim

                                If myString.Contains("/") Then
                                    myStringPosition = myString.IndexOf("/")

                                    Dim Datestr As String = Trim(Mid(myString, myStringPosition - 1, 10)).Split(" "c)(0).Trim
                                    Datestr = Datestr & " " & TimeOnly

                                    UnitEnroute = Convert.ToDateTime(Datestr)
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch
                        '---do nothing---
                    End Try

                    Record = Record + 1
                Loop

                '---- get Unit Onscene Time -----
                Record = k
                UnitOnscene = Nothing
                Do Until Record >= RecordCount
                    myString = RawIncidentListBox.Items.Item(Record)
                    Try
                        ' On-scene time comes from the first line of this unit marked ARRVD or
                        ' ONSCN.
                        If LineStartsWithUnit(myString, Item) And (myString.Contains("ARRVD") Or
                            myString.Contains("ONSCN")) Then
                            If myString.Contains(":") Then
                                myStringPosition = myString.IndexOf(":")
                                Dim TimeOnly As String = Trim(Mid(myString, myStringPosition - 1, 8)).Trim

                                If myString.Contains("/") Then
                                    myStringPosition = myString.IndexOf("/")

                                    Dim Datestr As String = Trim(Mid(myString, myStringPosition - 1, 10)).Split(" "c)(0).Trim
                                    Datestr = Datestr & " " & TimeOnly

                                    UnitOnscene = Convert.ToDateTime(Datestr)
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch
                        '---do nothing---
                    End Try
                    Record = Record + 1
                Loop

                '---- get Unit Unit Clear Time -----
                Record = k
                UnitClear = Nothing
                Do Until Record >= RecordCount
                    myString = RawIncidentListBox.Items.Item(Record)
                    Try
                        ' Clear time uses the same four words as the incident close search, but
                        ' only on lines of this unit.
                        If LineStartsWithUnit(myString, Item) And (myString.Contains("CLEAR") Or
                                                                     myString.Contains("CMPLT") Or
                                                                     myString.Contains("FINIS") Or
                                                                     myString.Contains("Completed")) Then

                            If myString.Contains(":") Then
                                myStringPosition = myString.IndexOf(":")
                                Dim TimeOnly As String = Trim(Mid(myString, myStringPosition - 1, 8)).Trim

                                If myString.Contains("/") Then
                                    myStringPosition = myString.IndexOf("/")

                                    Dim Datestr As String = Trim(Mid(myString, myStringPosition - 1, 10)).Split(" "c)(0).Trim
                                    Datestr = Datestr & " " & TimeOnly

                                    UnitClear = Convert.ToDateTime(Datestr)
                                    Exit Do
                                End If
                            End If
                        End If
                    Catch
                        '---do nothing---
                    End Try
                    Record = Record + 1
                Loop

                '--- Save Unit RunTime - if at scene time entered--
                If UnitEnroute <> Nothing Or
                    UnitOnscene <> Nothing Or
                    UnitClear <> Nothing Then
                    InsertUnitResponceTimes()
                End If
            Next

        Catch ex As Exception
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one unit_response row for the unit values currently loaded, including turnout and
    ''' travel spans worked out from the times.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Try
            Dim NullTime As Object = Nothing

            Dim SQLconn As New MySqlConnection(MysqlDatabaseConnectionString)
            If SQLconn.State = ConnectionState.Open Then SQLconn.Close()
            Dim MySql As String = "INSERT INTO NERIS_mod_unit_response (" &
                                          "Customers_CustomerID, " &
                                          "Incident_incidentID, " &
                                          "unit_id_reported, " &
                                          "unit_neris_id, " &
                                          "response_mode, " &
                                          "transport_mode, " &
                                          "hospital_destination, " &
                                          "time_dispatch, " &
                                          "time_enroute_to_scene, " &
                                          "time_on_scene, " &
                                          "time_unit_clear, " &
                                          "time_staging, " &
                                          "time_canceled_enroute,  " &
                                          "time_at_patient, " &
                                          "time_enroute_hospital, " &
                                          "time_arrived_hospital, " &
                                          "time_transfer_to_agency, " &
                                          "time_transfer_to_facility, " &
                                          "time_hospital_clear, " &
                                          "time_turnout, " &
                                          "time_travel) " &
                                  "VALUES  (@Customers_CustomerID, " &
                                          "@Incident_incidentID, " &
                                          "@UnitID, " &
                                          "@UnitNerisID, " &
                                          "@ResponseMode, " &
                                          "@UnitTransportMode, " &
                                          "@hospital_destination, " &
                                          "@UnitDispatch, " &
                                          "@UnitEnroute, " &
                                          "@UnitOnscene, " &
                                          "@UnitClear, " &
                                          "@UnitStaging, " &
                                          "@UnitCanceled, " &
                                          "@at_patient, " &
                                          "@enroute_to_hospital, " &
                                          "@arrived_at_hospital, " &
                                          "@transfer_to_agency, " &
                                          "@transfer_to_facility, " &
                                          "@hospital_cleared, " &
                                          "@EnrouteTimespan, " &
                                          "@ArrivedTimespan)"

            Dim cmd As New MySqlCommand(MySql, SQLconn)

            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            cmd.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            cmd.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            cmd.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            cmd.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            cmd.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            cmd.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            ' Each time field follows the same rule: the Date default is sent as NullTime, and any
            ' other value is sent as the date.
            If UnitDispatch = Nothing Then
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@UnitDispatch", MySqlDbType.Datetime).Value = UnitDispatch
            End If

            If UnitEnroute = Nothing Then
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@UnitEnroute", MySqlDbType.Datetime).Value = UnitEnroute
            End If

            If UnitOnscene = Nothing Then
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@UnitOnscene", MySqlDbType.Datetime).Value = UnitOnscene
            End If

            If UnitClear = Nothing Then
                cmd.Parameters.Add("@UnitClear", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@UnitClear", MySqlDbType.Datetime).Value = UnitClear
            End If

            If UnitStaging = Nothing Then
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@UnitStaging", MySqlDbType.Datetime).Value = UnitStaging
            End If

            If UnitCanceled = Nothing Then
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@UnitCanceled", MySqlDbType.Datetime).Value = UnitCanceled
            End If

            If at_patient = Nothing Then
                cmd.Parameters.Add("@at_patient", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@at_patient", MySqlDbType.Datetime).Value = at_patient
            End If
            If enroute_to_hospital = Nothing Then
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@enroute_to_hospital", MySqlDbType.Datetime).Value = enroute_to_hospital
            End If
            If arrived_at_hospital = Nothing Then
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@arrived_at_hospital", MySqlDbType.Datetime).Value = arrived_at_hospital
            End If
            If transfer_to_agency = Nothing Then
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@transfer_to_agency", MySqlDbType.Datetime).Value = transfer_to_agency
            End If
            If transfer_to_facility = Nothing Then
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@transfer_to_facility", MySqlDbType.Datetime).Value = transfer_to_facility
            End If
            If hospital_cleared = Nothing Then
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.Datetime).Value = NullTime
            Else
                cmd.Parameters.Add("@hospital_cleared", MySqlDbType.Datetime).Value = hospital_cleared
            End If

            '-------Time Spans -------------------

            Dim EnrouteTimespan As Object
            Try
                ' Turnout is enroute minus dispatch: dispatch 19:26:20 and enroute 19:27:05 give
                ' 00:00:45. Either time missing stores NULL.
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing _
                        And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then
                    EnrouteTimespan = UnitEnroute.Subtract(UnitDispatch)
                Else
                    ' A missing time stores NULL.
                    EnrouteTimespan = Nothing
                End If
            Catch
                EnrouteTimespan = Nothing
            End Try
            cmd.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteTimespan

            Dim ArrivedTimespan As Object
            Try
                ' Travel is on-scene minus enroute: enroute 19:31:46 and on-scene 19:38:10 give
                ' 00:06:24.
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing _
                        And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then
                    ArrivedTimespan = UnitOnscene.Subtract(UnitEnroute)
                Else
                    ArrivedTimespan = Nothing
                End If
            Catch
                ArrivedTimespan = Nothing
            End Try
            cmd.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedTimespan

            ' Opened only for the insert, and closed in the Finally even when the insert fails.
            SQLconn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                SQLconn.Close()
            End Try

        Catch ex As Exception
            ' The catch is inside this method, so one failed unit row is logged and ReadUnitTimes
            ' goes on to the next apparatus.
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

#End Region

#Region "Setup Code"

    ''' <summary>
    ''' Saves the Setup tab. Validate and EndEdit first push pending control edits into the
    ''' FireStation row, then UpdateAll writes the changed rows to the database; without EndEdit the
    ''' current edit would not be saved. The beep marks success.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            '---------------------------------------------------------------------------------------------

            Validate()
            Me.FireStationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()

            '--------------------------------------------------------------------------------------------
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the Admin test from form load: exactly "Admin" shows the parse button in place of
    ''' the mail button.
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
        Catch ex As Exception
            '---do nothing---
        End Try
    End Sub

    ''' <summary>
    ''' Admin-only re-run of the last saved message: it clears the lists and parses the file through
    ''' the same chain as the import, database writes included. A message already stored is caught
    ''' by the duplicate check.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            '----For Debuggin
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()
            ' No mailbox is involved here, so IncidentStoreFailed is set but nothing reads it.
            ReadIncident()

            If frmIncidents.IsHandleCreated Then
                frmIncidents.LoadIncidentList()
            End If

        Catch ex As Exception
            '---do nothing---
        End Try
    End Sub

#End Region

End Class
