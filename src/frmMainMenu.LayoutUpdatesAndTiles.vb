Imports System.Data.OleDb
Imports MailBee.Mime
Imports MailBee.SmtpMail
Imports System.Drawing.Drawing2D
Imports MailBee.Html
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Net
Imports System.Net.WebRequestMethods
Imports System.Text.Json
Imports System.Net.Http
Imports MailBee
Imports MailBee.ImapMail
Imports System.Threading
Imports System.IO
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Windows
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Linq
Imports System.Web
Imports Newtonsoft

Partial Public Class frmMainMenu
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Lays out the main-menu tiles for the current form height, opens each module as a modal
    ''' dialog when its picture or caption is clicked, downloads and launches the update installer,
    ''' and borders the tile under the mouse. The update path runs from the click handler, which
    ''' starts ProgressBarTimer and a background thread, to DownloadUpdates, which fetches the
    ''' installer over FTPS and then marshals back to the UI thread to stop the timer, start the
    ''' installer and close the form. ProgressBar1, ProgressBarTimer, Thread1 and the form cursor
    ''' are shared between the UI thread and that worker, and only the worker's final Invoke
    ''' callbacks restore the cursor after a started download. Each tile click handler follows the
    ''' same order: network check, wait cursor and "Loading..." caption, repaint, modal dialog, then
    ''' caption and cursor restored on both the normal and the exception path.
    ''' </summary>
    Private Sub resizeform()
        Try
            'resize form
            lblCurrentUser.Top = picDDlogo.Top + picDDlogo.Height + 20
            ' Puts the user label's left edge 10 pixels left of the logo's horizontal midpoint;
            ' with the logo at Left 20 and Width 200 this gives 20 + 100 - 10 = 110, and CInt
            ' rounds the Double produced by the division.
            lblCurrentUser.Left = CInt((picDDlogo.Left + (picDDlogo.Width / 2)) - 10)

            ' The welcome label shares the user label's row and starts 120 pixels to its left, so
            ' it must be placed after lblCurrentUser.
            lblWelcome.Top = lblCurrentUser.Top
            lblWelcome.Left = lblCurrentUser.Left - 120

            ' Three independent height thresholds (760, 850, 930) each move one pair of tiles from
            ' the fallback column near x 231 into the lower-left area; a height of 800 moves only
            ' the check tiles, while 900 also moves Contacts and Download Updates.
            If Me.Height > 760 Then
                PicCheckInventory.Location = New Point(30, 570)
                lblCheckInventory.Location = New Point(5, 614)
                PicCheckEquipment.Location = New Point(130, 570)
                lblCheckEquipment.Location = New Point(110, 614)
            Else
                PicCheckInventory.Location = New Point(231, 423)
                lblCheckInventory.Location = New Point(214, 467)
                PicCheckEquipment.Location = New Point(231, 494)
                lblCheckEquipment.Location = New Point(210, 543)
            End If
            ' The incident chart is shown only above 850 pixels, the same case in which Contacts
            ' and Download Updates leave the fallback column.
            If Me.Height > 850 Then
                PicContacts.Location = New Point(30, 655)
                lblContacts.Location = New Point(30, 700)
                PicDownloadUpdates.Location = New Point(130, 655)
                lblDownloadUpdates.Location = New Point(110, 700)
                IncidentCountByYearChart.Visible = True
            Else
                PicContacts.Location = New Point(231, 258)
                lblContacts.Location = New Point(232, 302)
                PicDownloadUpdates.Location = New Point(231, 340)
                lblDownloadUpdates.Location = New Point(214, 390)
                IncidentCountByYearChart.Visible = False
            End If
            ' Every branch sets absolute positions for both cases, so calling this again after the
            ' form shrinks puts the tiles back in the fallback column.
            If Me.Height > 930 Then
                PicLogs.Location = New Point(130, 742)
                lblLogs.Location = New Point(140, 785)
                PicSearch.Location = New Point(30, 745)
                lblSearch.Location = New Point(30, 785)
            Else
                PicLogs.Location = New Point(230, 101)
                lblLogs.Location = New Point(240, 144)
                PicSearch.Location = New Point(231, 185)
                lblSearch.Location = New Point(231, 225)
            End If
            picDDlogo.Visible = True

        Catch
        End Try

    End Sub


    Private Sub PicDownloadUpdates_Click(sender As Object, e As EventArgs) Handles PicDownloadUpdates.Click, lblDownloadUpdates.Click, NotifyIconUpdateAvailable.BalloonTipClicked
        Try
            ' The Integer result is compared against DialogResult.Yes, so any other answer leaves
            ' the handler without touching the progress bar or cursor.
            Dim result As Integer = MessageBox.Show("Download Updates.", "Update", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                ' On a successful start the wait cursor is left in place here and is reset only by
                ' DownloadUpdates when it finishes or fails.
                Me.Cursor = Cursors.WaitCursor
                ' IsAvailable reports only whether some network interface is up, not whether the
                ' FTP server can be reached; reachability failures surface later inside
                ' DownloadUpdates.
                If My.Computer.Network.IsAvailable Then
                    ' The bar is reset and shown before the timer starts so its first tick counts
                    ' up from zero.
                    ProgressBar1.Value = 0
                    ProgressBar1.Visible = True
                    ProgressBarTimer.Enabled = True
                    ' The transfer runs on a separate thread so the UI thread stays free to
                    ' process timer ticks and repaint the progress bar during the download.
                    Thread1 = New System.Threading.Thread(AddressOf DownloadUpdates)
                    ' A background thread does not keep the process alive, so closing the
                    ' application does not wait for an unfinished download.
                    Thread1.IsBackground = True
                    Thread1.Start()

                Else
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Network connection failure" & vbCrLf & "Check your Ethernet or wireless connection", "Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            ' This Catch covers only failures while showing the prompt or starting the thread;
            ' exceptions raised inside DownloadUpdates are handled there.
            Me.Cursor = Cursors.Default
            ProgressBarTimer.Enabled = False
            ProgressBar1.Visible = False
            MessageBox.Show("Check your Internet connection" & vbCrLf & ex.Message, "Update Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The bar shows activity, not measured progress: each tick adds one and it wraps, because the
    ''' download reports no byte counts.
    ''' </summary>
    Private Sub ProgressBarTimer_Tick(sender As Object, e As EventArgs) Handles ProgressBarTimer.Tick
        Try

            ' If the bar's Maximum were lower than the new value, the setter would throw and the
            ' Catch below would hide the bar and stop the timer.
            ProgressBar1.Value += 1

            ProgressBar1.Refresh()

            ' Starting from 0, the 99th tick reaches 99 and the value returns to 0, so the bar
            ' cycles for as long as the timer runs.
            If ProgressBar1.Value >= 99 Then
                ProgressBar1.Value = 0
            End If
        Catch
            ' Any failure here ends the animation rather than raising errors on every later tick.
            ProgressBar1.Visible = False
            ProgressBarTimer.Enabled = False
        End Try
    End Sub
    ''' <summary>
    ''' Runs on Thread1, so every control access is wrapped in Me.Invoke; the FTP host, port, user,
    ''' password and target path come from fields set elsewhere.
    ''' </summary>
    Private Sub DownloadUpdates()
        Try

            Dim ftp As System.Net.FtpWebRequest = DirectCast(WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/apps/DD3update.exe"), FtpWebRequest)
            ' SecurityProtocol is process-wide and must be set before GetResponse opens the
            ' connection, so this also applies to any later TLS connections the process makes.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            ' EnableSsl makes the request negotiate TLS with the FTP server, using the protocol
            ' chosen on the line above.
            ftp.EnableSsl = True
            ftp.Credentials = New NetworkCredential(ftpUser, ftpPW)

            ' Passive mode has the client open the data connection to the server, which is the
            ' mode this request is configured to use.
            ftp.UsePassive = True
            ' Timeout limits the wait for GetResponse to 30 seconds, while ReadWriteTimeout allows
            ' up to 120 seconds for reads from the response stream during the copy.
            ftp.Timeout = 30000
            ftp.ReadWriteTimeout = 120000

            'download file from specified url
            ftp.Method = WebRequestMethods.Ftp.DownloadFile
            'get response
            Using ftpResponse As System.Net.FtpWebResponse = DirectCast(ftp.GetResponse(), FtpWebResponse)

                ' The response stream is not in its own Using; it is closed along with ftpResponse
                ' when that block ends.
                Dim ftpSourceStream As System.IO.Stream = ftpResponse.GetResponseStream()
                'Create file stream
                Using file As System.IO.Stream = System.IO.File.Create(DDupdatePath)
                    'Copy contents to the file stream
                    ftpSourceStream.CopyTo(file)
                    'Close flushes contents to disk
                    file.Close()
                End Using
                'Close connection to server
                ftpResponse.Close()
            End Using
            ' Invoke blocks this worker until the UI thread has run the lambda, so the form is
            ' closed before the thread ends.
            Me.Invoke(New MethodInvoker(Sub()
                                            ProgressBarTimer.Enabled = False
                                            ProgressBar1.Value = 100
                                            Me.Refresh()
                                            Me.Cursor = Cursors.Default
                                            ' The installer is started only if the file exists,
                                            ' then the form is closed regardless of whether it was
                                            ' started.
                                            If System.IO.File.Exists(DDupdatePath) Then
                                                System.Diagnostics.Process.Start(DDupdatePath)
                                            End If
                                            Me.Close()
                                        End Sub))

        Catch ex As Exception
            ' The error path also marshals to the UI thread, because MessageBox and the controls
            ' must be used from the thread that created the form.
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.Cursor = Cursors.Default
                                            ProgressBarTimer.Enabled = False
                                            ProgressBar1.Visible = False
                                            MessageBox.Show("Check your Internet connection" & vbCrLf & ex.Message, "Update Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        End Sub))
        End Try
    End Sub

    Private Sub picTechSupport_Click(sender As Object, e As EventArgs) Handles picTechSupport.Click, lblTechupport.Click

        ' Unlike the other tile handlers, this one has no Try, wait cursor or "Loading..."
        ' caption, so an exception here propagates to the caller of the click event.
        CheckNetworkConnection()

        frmTechSupport.ShowDialog()
    End Sub
    ''' <summary>
    ''' Handles both the picture and its caption so either one opens the station dialog.
    ''' </summary>
    Private Sub PicStation_Click(sender As Object, e As EventArgs) Handles PicStation.Click, lblStation.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            ' The caption is swapped before ShowDialog because the dialog blocks this handler
            ' until it closes.
            lblStation.Text = "Loading..."
            ' Refresh repaints at once so "Loading..." is visible while the dialog's own loading
            ' keeps the UI thread busy.
            Refresh()
            frmStation.ShowDialog()
            lblStation.Text = "Station"
            Me.Cursor = Cursors.Default
        Catch
            ' Restoring the caption and cursor here keeps the tile from staying stuck on
            ' "Loading..." when the dialog throws.
            lblStation.Text = "Station"
            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Same sequence as the station tile, opening the users dialog and restoring the "Users"
    ''' caption on either path.
    ''' </summary>
    Private Sub PicUsers_Click(sender As Object, e As EventArgs) Handles PicUsers.Click, lblUsers.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblUsers.Text = "Loading..."
            Refresh()
            frmUsers.ShowDialog()
            lblUsers.Text = "Users"
            Me.Cursor = Cursors.Default
        Catch
            lblUsers.Text = "Users"
            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Same sequence, opening the contacts dialog; the caption goes back to "Contacts" afterward.
    ''' </summary>
    Private Sub PicContacts_Click(sender As Object, e As EventArgs) Handles PicContacts.Click, lblContacts.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblContacts.Text = "Loading..."
            Refresh()
            frmContacts.ShowDialog()
            lblContacts.Text = "Contacts"
            Me.Cursor = Cursors.Default
        Catch
            lblContacts.Text = "Contacts"
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Opens the dialog named frmFuelLogs; the catch path resets the cursor before the caption, the
    ''' reverse of the other handlers, which has no effect on the result.
    ''' </summary>
    Private Sub PicLogs_Click(sender As Object, e As EventArgs) Handles PicLogs.Click, lblLogs.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblLogs.Text = "Loading..."
            Refresh()
            frmFuelLogs.ShowDialog()
            lblLogs.Text = "Logs"
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
            lblLogs.Text = "Logs"

        End Try

    End Sub
    ''' <summary>
    ''' Same sequence, opening the members dialog with "Members" restored afterward.
    ''' </summary>
    Private Sub PicMembers_Click(sender As Object, e As EventArgs) Handles PicMembers.Click, lblMembers.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblMembers.Text = "Loading..."
            Refresh()
            frmMembers.ShowDialog()
            lblMembers.Text = "Members"
            Me.Cursor = Cursors.Default
        Catch
            lblMembers.Text = "Members"
            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' The Inventory tile opens frmEquipmentInventory; the caption returns to "Inventory".
    ''' </summary>
    Private Sub PicInventory_Click(sender As Object, e As EventArgs) Handles PicInventory.Click, lblInventory.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblInventory.Text = "Loading..."
            Refresh()
            frmEquipmentInventory.ShowDialog()
            lblInventory.Text = "Inventory"
            Me.Cursor = Cursors.Default
        Catch
            lblInventory.Text = "Inventory"
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' The dialog shown depends on a per-customer lookup that uses the MySQL connection string and
    ''' the global customer ID, so the check runs on every click.
    ''' </summary>
    Private Sub PicIncidents_Click(sender As Object, e As EventArgs) Handles PicIncidents.Click, lblIncidents.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblIncidents.Text = "Loading..."
            Refresh()
            ' Customers whose importer writes NFIRS incidents get the NFIRS incident form.
            If frmIncidents.NfirsCustomer(MySqlDatabaseConnectionString, GlobalCustomerID) Then
                frmIncidents.ShowDialog()
            Else
                ' Any customer for which NfirsCustomer returns False gets the NERIS incident
                ' dialog instead.
                frmNERIS_Incidents.ShowDialog()
            End If
            lblIncidents.Text = "Incidents"
            Me.Cursor = Cursors.Default
        Catch
            lblIncidents.Text = "Incidents"
            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Same sequence, opening the calendar dialog with "Calendar" restored afterward.
    ''' </summary>
    Private Sub PicCalendar_Click(sender As Object, e As EventArgs) Handles PicCalendar.Click, lblCalendar.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblCalendar.Text = "Loading..."
            Refresh()
            frmCalendar.ShowDialog()
            lblCalendar.Text = "Calendar"

            Me.Cursor = Cursors.Default
        Catch
            lblCalendar.Text = "Calendar"
            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Handles the Search tile and caption, opening the item search dialog directly without the
    ''' network check, wait cursor or "Loading..." caption that other tiles use.
    ''' </summary>
    Private Sub PicEducation_Click(sender As Object, e As EventArgs) Handles PicSearch.Click, lblSearch.Click
        Try

            frmFindInventoryItem.ShowDialog()

        Catch
            lblSearch.Text = "Search"
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence, opening the event attendance dialog with "Attendance" restored afterward.
    ''' </summary>
    Private Sub PicAttendance_Click(sender As Object, e As EventArgs) Handles PicAttendance.Click, lblAttendance.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblAttendance.Text = "Loading..."
            Refresh()
            frmEventAttendance.ShowDialog()
            lblAttendance.Text = "Attendance"

            Me.Cursor = Cursors.Default
        Catch
            lblAttendance.Text = "Attendance"
            Me.Cursor = Cursors.Default

        End Try


    End Sub
    ''' <summary>
    ''' Unlike most tiles, this handler skips CheckNetworkConnection before opening the officers
    ''' dialog.
    ''' </summary>
    Private Sub PicOfficers_Click(sender As Object, e As EventArgs) Handles PicOfficers.Click, lblOfficers.Click
        Try

            Me.Cursor = Cursors.WaitCursor
            lblOfficers.Text = "Loading..."
            Refresh()
            frmOfficers.ShowDialog()
            lblOfficers.Text = "Officers"
            Me.Cursor = Cursors.Default
        Catch
            lblOfficers.Text = "Officers"
            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Same sequence, opening the apparatus dialog with "Apparatus" restored afterward.
    ''' </summary>
    Private Sub PicApparatus_Click(sender As Object, e As EventArgs) Handles PicApparatus.Click, lblApparatus.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblApparatus.Text = "Loading..."
            Refresh()
            frmApparatus.ShowDialog()
            lblApparatus.Text = "Apparatus"
            Me.Cursor = Cursors.Default

        Catch
            lblApparatus.Text = "Apparatus"
            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Same sequence, opening the maintenance dialog with "Maintenance" restored afterward.
    ''' </summary>
    Private Sub PicMaintenance_Click(sender As Object, e As EventArgs) Handles PicMaintenance.Click, lblMaintenance.Click

        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblMaintenance.Text = "Loading..."
            Refresh()
            frmMaintenance.ShowDialog()
            lblMaintenance.Text = "Maintenance"
            Me.Cursor = Cursors.Default
        Catch
            lblMaintenance.Text = "Maintenance"
            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Same sequence, opening frmScbaPack with "SCBA" restored afterward.
    ''' </summary>
    Private Sub PicSCBA_Click(sender As Object, e As EventArgs) Handles PicSCBA.Click, lblSCBA.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblSCBA.Text = "Loading..."
            Refresh()
            frmScbaPack.ShowDialog()
            lblSCBA.Text = "SCBA"
            Me.Cursor = Cursors.Default
        Catch
            lblSCBA.Text = "SCBA"
            Me.Cursor = Cursors.Default

        End Try
    End Sub
    ''' <summary>
    ''' Same sequence, opening the inventory checklist; its caption text must match the label's
    ''' normal text, "Check Inventory".
    ''' </summary>
    Private Sub PicCheckInventory_Click(sender As Object, e As EventArgs) Handles PicCheckInventory.Click, lblCheckInventory.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblCheckInventory.Text = "Loading..."
            Refresh()
            frmInventoryChecklist.ShowDialog()
            lblCheckInventory.Text = "Check Inventory"
            Me.Cursor = Cursors.Default
        Catch
            lblCheckInventory.Text = "Check Inventory"
            Me.Cursor = Cursors.Default

        End Try
    End Sub
    ''' <summary>
    ''' Same sequence, opening the equipment checklist with "Check Equipment" restored afterward.
    ''' </summary>
    Private Sub PicCheckEquipment_Click(sender As Object, e As EventArgs) Handles PicCheckEquipment.Click, lblCheckEquipment.Click
        Try
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblCheckEquipment.Text = "Loading..."
            Refresh()
            frmEquipmentChecklist.ShowDialog()
            lblCheckEquipment.Text = "Check Equipment"
            Me.Cursor = Cursors.Default
        Catch
            lblCheckEquipment.Text = "Check Equipment"
            Me.Cursor = Cursors.Default

        End Try
    End Sub
    ''' <summary>
    ''' On mouse enter, the hovered tile gets a single-line border and each of the other 19 tiles
    ''' listed is set to none, so at most one of these tiles is bordered after this runs.
    ''' </summary>
    Private Sub PicStation_Enter(sender As Object, e As EventArgs) Handles PicStation.MouseEnter
        Try
            PicStation.BorderStyle = BorderStyle.FixedSingle
            picTechSupport.BorderStyle = BorderStyle.None
            PicMembers.BorderStyle = BorderStyle.None
            PicOfficers.BorderStyle = BorderStyle.None
            PicCalendar.BorderStyle = BorderStyle.None
            PicAttendance.BorderStyle = BorderStyle.None
            PicUsers.BorderStyle = BorderStyle.None
            PicIncidents.BorderStyle = BorderStyle.None
            PicApparatus.BorderStyle = BorderStyle.None
            PicInventory.BorderStyle = BorderStyle.None
            PicMaintenance.BorderStyle = BorderStyle.None
            PicSCBA.BorderStyle = BorderStyle.None
            PicReports.BorderStyle = BorderStyle.None
            PicContacts.BorderStyle = BorderStyle.None
            PicDownloadUpdates.BorderStyle = BorderStyle.None
            PicCheckInventory.BorderStyle = BorderStyle.None
            PicCheckEquipment.BorderStyle = BorderStyle.None
            PicSearch.BorderStyle = BorderStyle.None
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same highlight rule for the tech support tile; a new tile must be added to the clearing list
    ''' in every enter handler or its border will not be cleared.
    ''' </summary>
    Private Sub picTechSupport_Enter(sender As Object, e As EventArgs) Handles picTechSupport.MouseEnter
        Try
            picTechSupport.BorderStyle = BorderStyle.FixedSingle
            PicStation.BorderStyle = BorderStyle.None
            PicMembers.BorderStyle = BorderStyle.None
            PicOfficers.BorderStyle = BorderStyle.None
            PicCalendar.BorderStyle = BorderStyle.None
            PicAttendance.BorderStyle = BorderStyle.None
            PicUsers.BorderStyle = BorderStyle.None
            PicIncidents.BorderStyle = BorderStyle.None
            PicApparatus.BorderStyle = BorderStyle.None
            PicInventory.BorderStyle = BorderStyle.None
            PicMaintenance.BorderStyle = BorderStyle.None
            PicSCBA.BorderStyle = BorderStyle.None
            PicReports.BorderStyle = BorderStyle.None
            PicContacts.BorderStyle = BorderStyle.None
            PicDownloadUpdates.BorderStyle = BorderStyle.None
            PicCheckInventory.BorderStyle = BorderStyle.None
            PicCheckEquipment.BorderStyle = BorderStyle.None
            PicSearch.BorderStyle = BorderStyle.None
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same highlight rule for the members tile, clearing the other 19 tiles.
    ''' </summary>
    Private Sub PicMembers_Enter(sender As Object, e As EventArgs) Handles PicMembers.MouseEnter
        Try
            PicMembers.BorderStyle = BorderStyle.FixedSingle
            picTechSupport.BorderStyle = BorderStyle.None
            PicStation.BorderStyle = BorderStyle.None
            PicOfficers.BorderStyle = BorderStyle.None
            PicCalendar.BorderStyle = BorderStyle.None
            PicAttendance.BorderStyle = BorderStyle.None
            PicUsers.BorderStyle = BorderStyle.None
            PicIncidents.BorderStyle = BorderStyle.None
            PicApparatus.BorderStyle = BorderStyle.None
            PicInventory.BorderStyle = BorderStyle.None
            PicMaintenance.BorderStyle = BorderStyle.None
            PicSCBA.BorderStyle = BorderStyle.None
            PicReports.BorderStyle = BorderStyle.None
            PicContacts.BorderStyle = BorderStyle.None
            PicDownloadUpdates.BorderStyle = BorderStyle.None
            PicCheckInventory.BorderStyle = BorderStyle.None
            PicCheckEquipment.BorderStyle = BorderStyle.None
            PicSearch.BorderStyle = BorderStyle.None
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same highlight rule for the officers tile, clearing the other 19 tiles.
    ''' </summary>
    Private Sub PicOfficers_Enter(sender As Object, e As EventArgs) Handles PicOfficers.MouseEnter
        Try
            PicOfficers.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
            picTechSupport.BorderStyle = BorderStyle.None
            PicStation.BorderStyle = BorderStyle.None
            PicCalendar.BorderStyle = BorderStyle.None
            PicAttendance.BorderStyle = BorderStyle.None
            PicUsers.BorderStyle = BorderStyle.None
            PicIncidents.BorderStyle = BorderStyle.None
            PicApparatus.BorderStyle = BorderStyle.None
            PicInventory.BorderStyle = BorderStyle.None
            PicMaintenance.BorderStyle = BorderStyle.None
            PicSCBA.BorderStyle = BorderStyle.None
            PicReports.BorderStyle = BorderStyle.None
            PicContacts.BorderStyle = BorderStyle.None
            PicDownloadUpdates.BorderStyle = BorderStyle.None
            PicCheckInventory.BorderStyle = BorderStyle.None
            PicCheckEquipment.BorderStyle = BorderStyle.None
            PicSearch.BorderStyle = BorderStyle.None
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same highlight rule for the calendar tile, clearing the other 19 tiles.
    ''' </summary>
    Private Sub PicCalendar_Enter(sender As Object, e As EventArgs) Handles PicCalendar.MouseEnter
        Try
            PicCalendar.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
            picTechSupport.BorderStyle = BorderStyle.None
            PicStation.BorderStyle = BorderStyle.None
            PicOfficers.BorderStyle = BorderStyle.None
            PicAttendance.BorderStyle = BorderStyle.None
            PicUsers.BorderStyle = BorderStyle.None
            PicIncidents.BorderStyle = BorderStyle.None
            PicApparatus.BorderStyle = BorderStyle.None
            PicInventory.BorderStyle = BorderStyle.None
            PicMaintenance.BorderStyle = BorderStyle.None
            PicSCBA.BorderStyle = BorderStyle.None
            PicReports.BorderStyle = BorderStyle.None
            PicContacts.BorderStyle = BorderStyle.None
            PicDownloadUpdates.BorderStyle = BorderStyle.None
            PicCheckInventory.BorderStyle = BorderStyle.None
            PicCheckEquipment.BorderStyle = BorderStyle.None
            PicSearch.BorderStyle = BorderStyle.None
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same highlight rule for the attendance tile, clearing the other 19 tiles.
    ''' </summary>
    Private Sub PicAttendance_Enter(sender As Object, e As EventArgs) Handles PicAttendance.MouseEnter
        Try
            PicAttendance.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
            picTechSupport.BorderStyle = BorderStyle.None
            PicStation.BorderStyle = BorderStyle.None
            PicOfficers.BorderStyle = BorderStyle.None
            PicCalendar.BorderStyle = BorderStyle.None
            PicUsers.BorderStyle = BorderStyle.None
            PicIncidents.BorderStyle = BorderStyle.None
            PicApparatus.BorderStyle = BorderStyle.None
            PicInventory.BorderStyle = BorderStyle.None
            PicMaintenance.BorderStyle = BorderStyle.None
            PicSCBA.BorderStyle = BorderStyle.None
            PicReports.BorderStyle = BorderStyle.None
            PicContacts.BorderStyle = BorderStyle.None
            PicDownloadUpdates.BorderStyle = BorderStyle.None
            PicCheckInventory.BorderStyle = BorderStyle.None
            PicCheckEquipment.BorderStyle = BorderStyle.None
            PicSearch.BorderStyle = BorderStyle.None
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub


End Class
