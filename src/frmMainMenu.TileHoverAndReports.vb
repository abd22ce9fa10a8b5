Imports System.Threading

Imports System.Data.OleDb
Imports Newtonsoft.Json
Imports System.Net.Http
Imports iTextSharp.text
Imports iTextSharp.text.pdf


Partial Public Class frmMainMenu
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

#Region "Declarations"


#End Region

#Region "MouseEnter/MouseLeave Events"
    'Creates box around picture when mouse is moved over it.


    Private Sub PicUsers_Enter(sender As Object, e As System.EventArgs) Handles PicUsers.MouseEnter
        ' Each MouseEnter handler borders its own tile and sets the others it lists to None, so
        ' the border follows the pointer from tile to tile. A new tile needs a None line in every
        ' handler here. The empty Catch drops any error, so a failing line leaves the tiles after
        ' it unchanged.
        Try
            ' FixedSingle gives the entered tile a thin single-line border. It is set before the
            ' resets, so the tile under the pointer is marked even if one of the None lines after
            ' it throws.
            PicUsers.BorderStyle = BorderStyle.FixedSingle
            ' No field records which tile was bordered last, so each handler resets every other
            ' tile instead of just the previous one. Setting None on a tile that already has no
            ' border makes no visible change.
            PicMembers.BorderStyle = BorderStyle.None
            picTechSupport.BorderStyle = BorderStyle.None
            PicStation.BorderStyle = BorderStyle.None
            PicOfficers.BorderStyle = BorderStyle.None
            PicCalendar.BorderStyle = BorderStyle.None
            PicAttendance.BorderStyle = BorderStyle.None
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
            ' The alarm tile is reset through the name PicCurrentAlarmsRed, the same control whose
            ' MouseEnter is handled by PicCurrentAlarms_Enter further down.
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            ' None of these handlers reacts to MouseLeave, so the last tile entered stays bordered
            ' after the pointer leaves it, until another tile's MouseEnter runs.
            PicLogs.BorderStyle = BorderStyle.None
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as PicUsers_Enter with the roles swapped: PicIncidents gets the border and
    ''' PicUsers joins the list set to None.
    ''' </summary>
    Private Sub PicIncidents_Enter(sender As Object, e As System.EventArgs) Handles PicIncidents.MouseEnter
        Try
            PicIncidents.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
            picTechSupport.BorderStyle = BorderStyle.None
            PicStation.BorderStyle = BorderStyle.None
            PicOfficers.BorderStyle = BorderStyle.None
            PicCalendar.BorderStyle = BorderStyle.None
            PicAttendance.BorderStyle = BorderStyle.None
            PicUsers.BorderStyle = BorderStyle.None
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
    ''' The Apparatus tile is bordered here, and each of the other tile handlers sets it back to
    ''' None.
    ''' </summary>
    Private Sub PicApparatus_Enter(sender As Object, e As System.EventArgs) Handles PicApparatus.MouseEnter
        Try
            PicApparatus.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
            picTechSupport.BorderStyle = BorderStyle.None
            PicStation.BorderStyle = BorderStyle.None
            PicOfficers.BorderStyle = BorderStyle.None
            PicCalendar.BorderStyle = BorderStyle.None
            PicAttendance.BorderStyle = BorderStyle.None
            PicUsers.BorderStyle = BorderStyle.None
            PicIncidents.BorderStyle = BorderStyle.None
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
    ''' PicCheckInventory is a separate control with its own handler, so hovering one of the two
    ''' inventory tiles does not border the other.
    ''' </summary>
    Private Sub PicInventory_Enter(sender As Object, e As System.EventArgs) Handles PicInventory.MouseEnter
        Try
            PicInventory.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
            picTechSupport.BorderStyle = BorderStyle.None
            PicStation.BorderStyle = BorderStyle.None
            PicOfficers.BorderStyle = BorderStyle.None
            PicCalendar.BorderStyle = BorderStyle.None
            PicAttendance.BorderStyle = BorderStyle.None
            PicUsers.BorderStyle = BorderStyle.None
            PicIncidents.BorderStyle = BorderStyle.None
            PicApparatus.BorderStyle = BorderStyle.None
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
    ''' The Maintenance tile follows the same pattern. PicMaintenance is left out of the None list
    ''' because it was just bordered.
    ''' </summary>
    Private Sub PicMaintenance_Enter(sender As Object, e As System.EventArgs) Handles PicMaintenance.MouseEnter
        Try
            PicMaintenance.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
            picTechSupport.BorderStyle = BorderStyle.None
            PicStation.BorderStyle = BorderStyle.None
            PicOfficers.BorderStyle = BorderStyle.None
            PicCalendar.BorderStyle = BorderStyle.None
            PicAttendance.BorderStyle = BorderStyle.None
            PicUsers.BorderStyle = BorderStyle.None
            PicIncidents.BorderStyle = BorderStyle.None
            PicApparatus.BorderStyle = BorderStyle.None
            PicInventory.BorderStyle = BorderStyle.None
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
    ''' The SCBA tile's hover changes only borders and opens nothing.
    ''' </summary>
    Private Sub PicSCBA_Enter(sender As Object, e As System.EventArgs) Handles PicSCBA.MouseEnter
        Try
            PicSCBA.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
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
    ''' Hovering the reports tile only moves the border. Reports open in PicReports_Click and
    ''' lblReports_Click.
    ''' </summary>
    Private Sub PicReports_Enter(sender As Object, e As System.EventArgs) Handles PicReports.MouseEnter
        Try
            PicReports.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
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
    ''' For the Contacts tile, the reset list is the other nineteen tile controls, as in the
    ''' handlers above.
    ''' </summary>
    Private Sub PicContacts_Enter(sender As Object, e As System.EventArgs) Handles PicContacts.MouseEnter
        Try
            PicContacts.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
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
    ''' The download-updates tile gets hover feedback only. No update check is started by entering
    ''' it.
    ''' </summary>
    Private Sub PicDownloadUpdates_Enter(sender As Object, e As System.EventArgs) Handles PicDownloadUpdates.MouseEnter
        Try
            PicDownloadUpdates.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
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
            PicCheckInventory.BorderStyle = BorderStyle.None
            PicCheckEquipment.BorderStyle = BorderStyle.None
            PicSearch.BorderStyle = BorderStyle.None
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' PicInventory is reset here and PicCheckInventory is reset in PicInventory_Enter, so moving
    ''' between the two inventory tiles hands the border from one to the other.
    ''' </summary>
    Private Sub PicCheckInventory_Enter(sender As Object, e As System.EventArgs) Handles PicCheckInventory.MouseEnter
        Try
            PicCheckInventory.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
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
            PicCheckEquipment.BorderStyle = BorderStyle.None
            PicSearch.BorderStyle = BorderStyle.None
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The check-equipment tile follows the same pattern as the handlers above, with
    ''' PicCheckEquipment bordered and the rest cleared.
    ''' </summary>
    Private Sub PicCheckEquipment_Enter(sender As Object, e As System.EventArgs) Handles PicCheckEquipment.MouseEnter
        Try
            PicCheckEquipment.BorderStyle = BorderStyle.FixedSingle
            PicMembers.BorderStyle = BorderStyle.None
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
            PicSearch.BorderStyle = BorderStyle.None
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' No Handles clause, so this runs only if attached with AddHandler. It borders PicSearch, not
    ''' a control of its own name.
    ''' </summary>
    Private Sub PicEducation_Enter(sender As Object, e As System.EventArgs) Handles PicSearch.MouseEnter


        ' Its Handles clause wires this to PicSearch.MouseEnter, so it runs whenever the pointer
        ' enters PicSearch. PicCheckEquipment is reset first here, and that order matters only if
        ' a later line throws.
        Try
            PicSearch.BorderStyle = BorderStyle.FixedSingle
            PicCheckEquipment.BorderStyle = BorderStyle.None
            PicMembers.BorderStyle = BorderStyle.None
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
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' No Handles clause either, so it runs only if attached with AddHandler. It borders
    ''' PicCurrentAlarmsRed.
    ''' </summary>
    Private Sub PicCurrentAlarms_Enter(sender As Object, e As System.EventArgs) Handles PicCurrentAlarmsRed.MouseEnter

        ' Runs on PicCurrentAlarmsRed.MouseEnter through its Handles clause. It borders that tile
        ' and sets the controls listed after it to None.
        Try
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.FixedSingle
            PicCheckEquipment.BorderStyle = BorderStyle.None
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
            PicSearch.BorderStyle = BorderStyle.None
            PicCheckInventory.BorderStyle = BorderStyle.None
            PicLogs.BorderStyle = BorderStyle.None
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' No Handles clause either, so it runs only if attached with AddHandler. It borders PicLogs.
    ''' </summary>
    Private Sub PicLogs_Enter(sender As Object, e As System.EventArgs) Handles PicLogs.MouseEnter

        ' Runs on PicLogs.MouseEnter through its Handles clause. PicLogs is bordered and the
        ' controls listed after it are set to None.
        Try
            PicLogs.BorderStyle = BorderStyle.FixedSingle
            PicCurrentAlarmsRed.BorderStyle = BorderStyle.None
            PicCheckEquipment.BorderStyle = BorderStyle.None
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
            PicSearch.BorderStyle = BorderStyle.None
            PicCheckInventory.BorderStyle = BorderStyle.None
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' This handler has no Handles clause, so it runs only once attached with AddHandler. Each call
    ''' starts a new thread and overwrites Thread3, and a thread from an earlier click is neither
    ''' stopped nor joined.
    ''' </summary>
    Private Sub RefreshAlertsButton_Click(sender As System.Object, e As System.EventArgs) Handles RefreshAlertsButton.Click
        ' If creating or starting the thread throws, the empty Catch hides it and no alarm query
        ' runs for this click.
        Try
            ' The wait cursor is set here but not reset in this method, so whatever ends the
            ' refresh has to restore it.
            Cursor = Cursors.WaitCursor
            ' QueryCurrentAlarms runs off the UI thread. Anything it does to controls or the
            ' cursor has to go back through Invoke or BeginInvoke, because Windows Forms controls
            ' belong to the thread that made them.
            Thread3 = New System.Threading.Thread(AddressOf QueryCurrentAlarms)
            ' A background thread does not keep the process alive, so closing the program while
            ' alarms are loading ends the query with it.
            Thread3.IsBackground = True
            ' Start returns at once, so the click handler ends while QueryCurrentAlarms works and
            ' the menu keeps responding. A Thread object can be started only once, which is why a
            ' new one is built on each click.
            Thread3.Start()
        Catch
        End Try

    End Sub

#End Region


#Region "MouseClick Events"
    'Opens/Loads appropriate screen.
    Private Sub PicReports_Click(sender As System.Object, e As System.EventArgs) Handles PicReports.Click
        ' The Catch below resets the label and cursor even when the failure comes before they were
        ' changed, which leaves them at their normal values anyway.
        Try
            ' Only an FDID equal to "Demo" blocks reports. If FDID is Nothing, VB compares it as
            ' an empty string, so the check is false and reports open.
            If FDID = "Demo" Then
                ' The message box is modal, so execution waits for OK here. Nothing on screen has
                ' been changed yet, so leaving the method needs no cleanup.
                MessageBox.Show("Reports are not available in DEMO mode.", "DATA DEMON", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Exit Sub inside the Try skips the rest, and with no Finally block nothing else
                ' runs.
                Exit Sub
            End If


            ' The cursor and label change before the dialog opens, and both are set back after it
            ' closes or fails.
            Cursor = Cursors.WaitCursor
            ' Afterwards the label is set back to the literal "Reports", not to its earlier text.
            ' A new caption for this tile must therefore be changed in every place that writes it.
            lblReports.Text = "Loading..."
            ' Refresh repaints at once, so "Loading..." and the wait cursor show while the
            ' selector form is being created and loaded.
            Refresh()


            ' ShowDialog is modal and blocks here, so the next two lines run only after the report
            ' selector closes. This uses the default instance of frmReportSelectorTree, which is
            ' reused on each opening unless it has been disposed.
            frmReportSelectorTree.ShowDialog()

            ' The dialog result is not checked, so this runs the same whether a report was chosen
            ' or the selector was just closed.
            lblReports.Text = "Reports"
            ' This is the menu form's own Cursor property, so the wait cursor was shown over this
            ' form and over child controls that do not set their own cursor.
            Cursor = Cursors.Default


        Catch
            ' Restores the label and cursor when opening the dialog throws, so the menu is not
            ' left showing "Loading..." under a wait cursor.
            lblReports.Text = "Reports"
            ' Only this cleanup runs on failure. The exception is not shown, so a selector that
            ' fails to open simply leaves the menu as it was.
            Cursor = Cursors.Default


        End Try
    End Sub

    ''' <summary>
    ''' Same steps as PicReports_Click, so the label and the picture act as one tile. A change to
    ''' one belongs in both.
    ''' </summary>
    Private Sub lblReports_Click(sender As System.Object, e As System.EventArgs) Handles lblReports.Click
        ' The label needs its own handler because clicking the label raises the label's Click, not
        ' the picture's.
        Try

            ' The same demo check as on the picture, so clicking the label does not open reports
            ' in demo mode either.
            If FDID = "Demo" Then
                ' The text and title match those on the picture, so the user sees one message
                ' whichever part of the tile was clicked.
                MessageBox.Show("Reports are not available in DEMO mode.", "DATA DEMON", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If


            ' Here the clicked control is the label itself, so its own text switches to Loading...
            ' while the selector loads.
            Cursor = Cursors.WaitCursor
            lblReports.Text = "Loading..."
            ' Refresh forces the form to repaint now, before creating and loading the selector
            ' below keeps the UI thread busy.
            Refresh()


            ' Both click paths show the same default instance of frmReportSelectorTree, so they
            ' reach one selector, not two separate ones.
            frmReportSelectorTree.ShowDialog()


            ' Reached only after the modal selector closes, as in the picture handler.
            lblReports.Text = "Reports"
            Cursor = Cursors.Default


        Catch
            ' Same reset as in PicReports_Click, for the same reason.
            lblReports.Text = "Reports"
            Cursor = Cursors.Default


        End Try
    End Sub

#End Region


#Region "Quick Diag Code"

#End Region


End Class
