' Loads one calendar year of events for the current customer into the upper grid, and the attendee
' rows of the selected event into the lower grid. On form load the year range, the read-only or
' editable layout and the grid styles are set, then LoadTimer starts; its first tick runs
' LoadEvents, which turns the timer off again. The year buttons move the shared StartDate and
' EndDate strings by one year and reload both grids. A change of selection in the event grid
' reloads that event's attendees and attachments.
Imports MySql.Data.MySqlClient

Partial Public Class frmEventAttendance
    Inherits System.Windows.Forms.Form

    Public WithEvents OpenFileDialog As OpenFileDialog

    Private Sub frmEventAttendance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' This is a shared property, so it turns off cross-thread checks for every control in
            ' the process, not just this form.
            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

            TblAttendanceLinkDataGridView.Enabled = True

            EditAttendancePanel.Visible = False

            CalculateLosapPointsButton.Visible = False

            ' Me.Controls holds only the form's direct children, so inputs placed inside panels or
            ' other containers are not disabled here.
            For Each ctrl As Control In Me.Controls
                If TypeOf ctrl Is ComboBox Then
                    Dim current As ComboBox = ctrl
                    current.Enabled = False
                End If
                If TypeOf ctrl Is TextBox Then
                    Dim current As TextBox = ctrl
                    current.Enabled = False
                End If
                If TypeOf ctrl Is DateTimePicker Then
                    Dim current As DateTimePicker = ctrl
                    current.Enabled = False
                End If
                If TypeOf ctrl Is NumericUpDown Then
                    Dim current As NumericUpDown = ctrl
                    current.Enabled = False
                End If
            Next

            CurrentDate = Now.Date
            SelectedDate = CurrentDate

            CurrentYear = CurrentDate.ToString("yyyy")
            SelectedYear = CurrentYear

            ' The range always spans a whole year: for year Y, StartDate is "Y-01-01" and EndDate
            ' is "Y-12-31". LoadEvents later converts both with CDate.
            StartDate = SelectedYear & "-01-01"
            EndDate = SelectedYear & "-12-31"

            lblEventYear.Text = SelectedYear

            ' When AttendanceButtonEdit is False, the form is read-only: every save, add and
            ' delete icon and its label is hidden, along with the two list-edit icons.
            If AttendanceButtonEdit = False Then
                AttendanceLabel.Text = "Event Attendance (Read Only)"
                PicSave.Visible = False
                lblSave.Visible = False
                PicAdd.Visible = False
                lblAdd.Visible = False
                PicDelete.Visible = False
                lblDelete.Visible = False

                PicAddAttendance.Visible = False
                lblAddAttendance.Visible = False
                PicDeleteAttendance.Visible = False
                lblDeleteAttendance.Visible = False

                PicEditDescriptionList.Visible = False
                PicEditInstructorList.Visible = False
            Else
                AttendanceLabel.Text = "Event Attendance"
                PicSave.Visible = True
                lblSave.Visible = True
                PicAdd.Visible = True
                lblAdd.Visible = True
                PicDelete.Visible = True
                lblDelete.Visible = True

                PicAddAttendance.Visible = True
                lblAddAttendance.Visible = True
                PicDeleteAttendance.Visible = True
                lblDeleteAttendance.Visible = True

                PicEditDescriptionList.Visible = True
                PicEditInstructorList.Visible = True
            End If

            TblAttendanceDataGridView.EnableHeadersVisualStyles = False
            TblAttendanceDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Column 0 of the event grid shows a short date. Column 5 of the attendee grid shows
            ' two decimals, so a value of 3.5 appears as 3.50.
            TblAttendanceDataGridView.Columns(0).DefaultCellStyle.Format = "d"

            TblAttendanceLinkDataGridView.EnableHeadersVisualStyles = False
            TblAttendanceLinkDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblAttendanceLinkDataGridView.Columns(5).DefaultCellStyle.Format = "N2"

            frmMainMenu.lblAttendance.Text = "Attendance"
            frmMainMenu.Cursor = Cursors.Default
            ' The events are not filled here but on the first timer tick, 100 ms later, after Load
            ' has returned. The error path starts the timer too, so the grid still loads when
            ' setup fails.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True
        End Try
    End Sub
    Private Sub PreviousYearButton_Click(sender As Object, e As EventArgs) Handles PreviousYearButton.Click
        Try
            ' IncDecYear is an offset from CurrentDate, not from the year shown. Two clicks back
            ' from the current year give an offset of -2, and AddYears(-2) selects the year two
            ' before the current one.
            IncDecYear = IncDecYear - 1

            SelectedDate = CurrentDate.AddYears(IncDecYear)
            SelectedYear = SelectedDate.ToString("yyyy")

            StartDate = SelectedYear & "-01-01"
            EndDate = SelectedYear & "-12-31"

            lblEventYear.Text = SelectedYear

            ' Events are reloaded before attendees, so the attendee fill reads the event ID after
            ' the new year's events are in place. Any exception from either call is dropped
            ' without a message.
            LoadEvents()
            LoadAttendees()

        Catch
        End Try
    End Sub
    Private Sub NextYearButton_Click(sender As Object, e As EventArgs) Handles NextYearButton.Click
        Try
            IncDecYear = IncDecYear + 1

            SelectedDate = CurrentDate.AddYears(IncDecYear)
            SelectedYear = SelectedDate.ToString("yyyy")

            StartDate = SelectedYear & "-01-01"
            EndDate = SelectedYear & "-12-31"

            lblEventYear.Text = SelectedYear

            LoadEvents()
            LoadAttendees()
        Catch
        End Try
    End Sub

    Private Sub LoadTimer_Tick(sender As Object, e As EventArgs) Handles LoadTimer.Tick
        LoadEvents()
    End Sub
    Private Sub LoadEvents()
        Try
            ' Turning the timer off first makes each enabling of LoadTimer cause exactly one load.
            LoadTimer.Enabled = False
            Cursor = Cursors.WaitCursor

            ' GlobalCustomerID must convert with CInt, and StartDate and EndDate must convert with
            ' CDate. Otherwise the exception goes to the catch below and appears as a "Load Error"
            ' box.
            AttendanceTableAdapter.FillByDate(DataDemonDataSet.Attendance, CInt(GlobalCustomerID), CDate(StartDate), CDate(EndDate))

            ' Inputs are enabled only when the year has at least one event. With no events they
            ' stay disabled. As in Load, only the form's direct children are touched.
            If TblAttendanceDataGridView.Rows.Count >= 1 Then ' enable all controls
                For Each ctrl As Control In Me.Controls
                    If TypeOf ctrl Is ComboBox Then
                        Dim current As ComboBox = ctrl
                        current.Enabled = True
                    End If
                    If TypeOf ctrl Is TextBox Then
                        Dim current As TextBox = ctrl
                        current.Enabled = True
                    End If
                    If TypeOf ctrl Is DateTimePicker Then
                        Dim current As DateTimePicker = ctrl
                        current.Enabled = True
                    End If
                    If TypeOf ctrl Is NumericUpDown Then
                        Dim current As NumericUpDown = ctrl
                        current.Enabled = True
                    End If
                Next
            Else
                For Each ctrl As Control In Me.Controls 'disable all controls
                    If TypeOf ctrl Is ComboBox Then
                        Dim current As ComboBox = ctrl
                        current.Enabled = False
                    End If
                    If TypeOf ctrl Is TextBox Then
                        Dim current As TextBox = ctrl
                        current.Enabled = False
                    End If
                    If TypeOf ctrl Is DateTimePicker Then
                        Dim current As DateTimePicker = ctrl
                        current.Enabled = False
                    End If
                    If TypeOf ctrl Is NumericUpDown Then
                        Dim current As NumericUpDown = ctrl
                        current.Enabled = False
                    End If
                Next
            End If

            DatabaseConnection_Instructor()

            DatabaseConnection_CustomLosapDescriptions()

            LoadStationList()

            ' The list that is loaded depends on the current event type text: exactly "Training"
            ' loads the training list, and any other value, including empty, loads the events
            ' list.
            If Event_TypeComboBox.Text = "Training" Then
                LoadTrainingList()
            Else
                LoadEventsList()
            End If

            ' FindStringExact compares without regard to case. So text that matches an item in a
            ' different case clears the error, while text found in no item after trimming shows
            ' the error icon. Empty text always clears it.
            If Event_TypeComboBox.Text <> "" Then
                Dim ItemIndex As Integer = Event_TypeComboBox.FindStringExact(Event_TypeComboBox.Text.Trim)
                If ItemIndex = -1 Then 'also can use cbo.Items.Contains(cbo.Text)
                    ErrorProvider1.SetError(Event_TypeComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider1.SetError(Event_TypeComboBox, "")
                End If
            Else
                ErrorProvider1.SetError(Event_TypeComboBox, "")
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Every selection change triggers two reloads, attendees first and then attachments.
    ''' </summary>
    Private Sub TblAttendanceDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TblAttendanceDataGridView.SelectionChanged
        LoadAttendees()
        LoadAttachmentList()
    End Sub
    Private Sub LoadAttendees()
        Try
            ' The attendee fill uses the event ID text. Non-numeric text makes CInt throw, and the
            ' error is reported by the catch below.
            If EventIDTextBox.Text <> "" Then
                Cursor = Cursors.WaitCursor
                AttendanceLinkTableAdapter.FillByEventID(DataDemonDataSet.AttendanceLink,
                                       CInt(GlobalCustomerID),
                                       CInt(EventIDTextBox.Text))

                ' The total label and the NumericUpDown both take the grid's row count after the
                ' fill, so they follow the rows just loaded.
                TotalAttendanceValueLabel.Text = TblAttendanceLinkDataGridView.RowCount.ToString
                TotalAttendanceNumericUpDown.Value = CDec(TblAttendanceLinkDataGridView.RowCount)

                CheckNull()
            Else
                ' With no event ID, the grid is refilled with customer 0 and event 0 and the label
                ' is set to 0. The NumericUpDown keeps its previous value.
                AttendanceLinkTableAdapter.FillByEventID(DataDemonDataSet.AttendanceLink, 0, 0)
                TotalAttendanceValueLabel.Text = CStr(0)
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Saving is passed entirely to SaveEvent; this handler adds no checks of its own.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        SaveEvent()
    End Sub
End Class
