' Edits one calendar event, or creates a new one, through AttendanceBindingSource, which is bound
' to the Attendance table of DataDemonDataSet, and can copy the event onto dates in later months.
' Load disables frmCalendar and fills the description and location lists from MySQL. It then
' either loads the customer's attendance rows and filters them to the selected event, or adds a
' blank row with default values. Save, delete and the recurrence OK button each write the dataset
' through TableAdapterManager.UpdateAll. RefreshCalendar then redraws frmCalendar before this form
' closes: the whole month when DateChanged is set, otherwise one day cell. Closing re-enables
' frmCalendar and disposes this form.
Imports MySql.Data.MySqlClient
Public Class frmEditCalendar

    ''' <summary>
    ''' Field initializers run when this instance is constructed, so these five values are copies
    ''' taken at that moment; later changes on frmLogin or frmCalendar are not seen by this
    ''' instance.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CalendarButtonEdit As Boolean = frmLogin.CalendarButtonEdit
    ''' <summary>
    ''' Chooses the redraw in RefreshCalendar: True redraws the whole month, False reloads only the
    ''' day cell named by frmCalendar.RefreshDay. It is set by the picker's CloseUp and KeyUp and by
    ''' a delete, and cleared by Load, LoadEventsList and RefreshCalendar.
    ''' </summary>
    Friend DateChanged As Boolean = False
    Friend AddNewEvent As Boolean = frmCalendar.AddNewEvent
    Friend SelectedEventNumber As String = frmCalendar.SelectedEventNumber
    Friend SelectedDate As String = frmCalendar.SelectedDate

#Region "Load Event"
    Private Sub frmEditCalendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' 355 is the collapsed height that hides the recurrence panel; RecurringPic_Click
            ' expands the form to 710.
            Me.Size = New Size(781, 355)
            ' Read-only users keep the fields visible, but every control that saves, deletes or
            ' copies is hidden or disabled.
            If CalendarButtonEdit = False Then
                CalendarLabel.Text = "Edit Calendar (Read Only)"
                RecurringPic.Visible = False
                okButton.Enabled = False
                PicSave.Visible = False
                PicDelete.Visible = False
                EditEventList.Visible = False
            Else
                CalendarLabel.Text = "Edit Calendar"
                PicSave.Visible = True
                PicDelete.Visible = True
                EditEventList.Visible = True
            End If
            ' frmCalendar stays disabled while this form is open; Form_Close, and the Catch below,
            ' turn it back on.
            frmCalendar.Enabled = False
            DateChanged = False

            LoadEventsList()
            LoadStationList()

            If AddNewEvent = False Then
                ' Constraints are off during Fill, so rows that break the dataset schema's
                ' constraints don't stop the load.
                Me.DataDemonDataSet.EnforceConstraints = False
                Me.AttendanceTableAdapter.Fill(Me.DataDemonDataSet.Attendance, GlobalCustomerID)
                ' Only the customer's rows were loaded, and the filter narrows them to the one
                ' event. EventID is compared as quoted text, so the current row is the matching
                ' event, if there is one.
                AttendanceBindingSource.Filter = "[EventID] = '" & SelectedEventNumber & "'"
            Else ' ==========> Else load a new record <===========


                ' The filter is cleared and any pending edit committed before AddNew, so the new
                ' row becomes the current one that the bound controls edit.
                AttendanceBindingSource.RemoveFilter()
                AttendanceBindingSource.EndEdit()
                AttendanceBindingSource.AddNew()

                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                DescriptionComboBox.Text = String.Empty
                StartTime.Text = String.Empty
                Drill_Length__hrs_NumericUpDown.Value = 3
                LOSAP_PointsNumericUpDown.Value = 1
                DateDateTimePicker.Value = Today.Date
                ' SelectedDate is a String that is converted here implicitly. A value that can't
                ' be read as a date throws, and the Catch then re-enables the calendar.
                DateDateTimePicker.Value = SelectedDate
                ReminderComboBox.Text = String.Empty
                Display_on_CalendarCheckBox.Checked = True
                Fundraiser_CreditCheckBox.Checked = True
                ' Setting True and then False makes the value really change, so the control
                ' registers an edit even if it already showed False. The same pairing is used for
                ' LocalTraining and TotalAttendance.
                Fundraiser_CreditCheckBox.Checked = False
                ISO_CreditCheckBox.Checked = True
                LocalTrainingCheckBox.Checked = True
                LocalTrainingCheckBox.Checked = False

                TotalAttendanceNumericUpDown.Value = 1
                TotalAttendanceNumericUpDown.Value = 0

            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' On a load failure the calendar is re-enabled here, because the form may stay open
            ' without reaching Form_Close.
            Me.Cursor = Cursors.Default
            frmCalendar.Enabled = True
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

    Public Sub LoadEventsList()
        'fills the description combobox
        Dim MySqlConn1 As MySqlConnection = Nothing
        Try
            ' Clearing first means repeated calls replace the list rather than append duplicates.
            Me.DescriptionComboBox.Items.Clear()
            MySqlConn1 = New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlConn1.Open()
            Dim sql As String = "SELECT EventDescription FROM EventDescriptionList WHERE Customers_CustomerID = @CustomerID ORDER BY EventDescription"
            Dim SQLcommand As New MySqlCommand(sql, MySqlConn1)
            SQLcommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection ties the connection's lifetime to the reader, so closing the reader
            ' also closes MySqlConn1.
            Dim TempDataReader As MySqlDataReader = SQLcommand.ExecuteReader(CommandBehavior.CloseConnection)
            If TempDataReader.HasRows Then
                Do While TempDataReader.Read
                    DescriptionComboBox.Items.Add(TempDataReader("EventDescription").ToString)
                Loop
            End If
            TempDataReader.Close()
            MySqlConn1.Close()
            SQLcommand.Dispose()
            MySqlConn1.Dispose()
            ' Filling the list is not a date edit, so the full-month redraw flag is cleared.
            DateChanged = False

        Catch ex As Exception
            If MySqlConn1 IsNot Nothing Then MySqlConn1.Dispose()
            MessageBox.Show(ex.Message, "Error Loading Event List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EditEventList_Click(sender As Object, e As EventArgs) Handles EditEventList.Click
        ' Opens modally, so this form waits until the description list editor closes.
        frmEventDescriptionList.ShowDialog()
    End Sub

    Public Sub LoadStationList()
        'fills the comboboxes with substation names
        Dim MySqlConn1 As MySqlConnection = Nothing
        Try
            ' Same pattern as LoadEventsList, run against StationList for the location combo box.
            Me.LocationComboBox.Items.Clear()
            MySqlConn1 = New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlConn1.Open()
            Dim sql As String = "SELECT StationName FROM StationList WHERE Customers_CustomerID = @CustomerID ORDER BY StationName"
            Dim SQLcommand As New MySqlCommand(sql, MySqlConn1)
            SQLcommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim TempDataReader As MySqlDataReader = SQLcommand.ExecuteReader(CommandBehavior.CloseConnection)
            If TempDataReader.HasRows Then
                Do While TempDataReader.Read
                    LocationComboBox.Items.Add(TempDataReader("StationName").ToString)
                Loop
            End If
            TempDataReader.Close()
            MySqlConn1.Close()
            SQLcommand.Dispose()
            MySqlConn1.Dispose()

        Catch ex As Exception
            If MySqlConn1 IsNot Nothing Then MySqlConn1.Dispose()
            MessageBox.Show(ex.Message, "Error Loading Location List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicEditStationList_Click(sender As Object, e As EventArgs) Handles PicEditStationList.Click
        ' Modal, like EditEventList; the location list is not reloaded here afterwards.
        frmStationNameList.ShowDialog()
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.Size = New Size(781, 355)
            ' A description needs at least 3 characters. Anything shorter cancels the pending edit
            ' of an existing event and keeps the form open.
            If DescriptionComboBox.Text.Length > 2 Then
                ' Re-reads the picker's text and keeps only the date part, so any time of day is
                ' dropped from the stored value.
                DateDateTimePicker.Value = CDate(DateDateTimePicker.Text).Date

                ' Validate pushes pending control edits into the binding, and EndEdit commits the
                ' row. Both must run before UpdateAll, or the last edit would not be written.
                Me.Validate()
                Me.AttendanceBindingSource.EndEdit()
                TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

                RefreshCalendar()
                Me.Cursor = Cursors.Default
                Beep()
                Me.Close()
            Else
                Me.Cursor = Cursors.Default
                ' A new row has no earlier state to return to, so CancelEdit is done only when
                ' editing an existing event.
                If AddNewEvent = False Then Me.AttendanceBindingSource.CancelEdit()
                MessageBox.Show("Description can't be blank", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            Try
                ' The inner Try swallows a second failure, for example from CancelEdit, so the
                ' error message is still shown.
                Me.AttendanceBindingSource.CancelEdit()
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click

        Try
            If MessageBox.Show("Are you sure you want to delete event?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Removing the current row marks it deleted, and UpdateAll then sends the DELETE
                ' to the database.
                Me.AttendanceBindingSource.RemoveCurrent()
                Me.Validate()
                Me.AttendanceBindingSource.EndEdit()
                TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                ' A deleted event may be on a day other than the one in RefreshDay, so the whole
                ' month is redrawn.
                DateChanged = True
                RefreshCalendar()
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this runs on Validating, when focus leaves the box. It clamps hours and
    ''' minutes by string comparison. For example, a four-character entry "2975" first becomes
    ''' "2375" and then "2359".
    ''' </summary>
    Private Sub StartTime_TextChanged(sender As Object, e As EventArgs) Handles StartTime.Validating
        Try
            ' Text containing a double space is left unchanged; otherwise the remaining single
            ' spaces are turned into zeros below.
            If StartTime.Text.Contains("  ") = False Then
                If Microsoft.VisualBasic.Left(StartTime.Text, 2) > "23" Then
                    StartTime.Text = "23" & Microsoft.VisualBasic.Right(StartTime.Text, 2)
                End If
                If Microsoft.VisualBasic.Right(StartTime.Text, 2) > "59" Then
                    StartTime.Text = Microsoft.VisualBasic.Left(StartTime.Text, 2) & "59"
                End If
                If StartTime.Text <> "" Then StartTime.Text = StartTime.Text.Replace(" ", "0")
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Only CloseUp and KeyUp mark a user date change. Changes made by code through ValueChanged,
    ''' such as those in Load, do not set DateChanged.
    ''' </summary>
    Private Sub DateDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles DateDateTimePicker.CloseUp
        DateChanged = True
    End Sub
    Private Sub DateDateTimePicker_Keyup(sender As Object, e As EventArgs) Handles DateDateTimePicker.KeyUp
        DateChanged = True
    End Sub

    ''' <summary>
    ''' CreateEventDateList always runs first. Then either FillDates rebuilds the month or one
    ''' LoadDayN call reloads a single cell. RefreshDay selects among 42 cells, "Refresh0" to
    ''' "Refresh41". Any other value reloads no cell. All failures are silently swallowed.
    ''' </summary>
    Private Sub RefreshCalendar()
        'This subroutine updates the calendar dates. It refreshes either the month or day.
        Try
            Dim RefreshDay As String = frmCalendar.RefreshDay
            frmCalendar.CreateEventDateList()
            If DateChanged Then
                frmCalendar.FillDates()
            Else
                If RefreshDay = "Refresh0" Then frmCalendar.LoadDay0()
                If RefreshDay = "Refresh1" Then frmCalendar.LoadDay1()
                If RefreshDay = "Refresh2" Then frmCalendar.LoadDay2()
                If RefreshDay = "Refresh3" Then frmCalendar.LoadDay3()
                If RefreshDay = "Refresh4" Then frmCalendar.LoadDay4()
                If RefreshDay = "Refresh5" Then frmCalendar.LoadDay5()
                If RefreshDay = "Refresh6" Then frmCalendar.LoadDay6()
                If RefreshDay = "Refresh7" Then frmCalendar.LoadDay7()
                If RefreshDay = "Refresh8" Then frmCalendar.LoadDay8()
                If RefreshDay = "Refresh9" Then frmCalendar.LoadDay9()
                If RefreshDay = "Refresh10" Then frmCalendar.LoadDay10()
                If RefreshDay = "Refresh11" Then frmCalendar.LoadDay11()
                If RefreshDay = "Refresh12" Then frmCalendar.LoadDay12()
                If RefreshDay = "Refresh13" Then frmCalendar.LoadDay13()
                If RefreshDay = "Refresh14" Then frmCalendar.LoadDay14()
                If RefreshDay = "Refresh15" Then frmCalendar.LoadDay15()
                If RefreshDay = "Refresh16" Then frmCalendar.LoadDay16()
                If RefreshDay = "Refresh17" Then frmCalendar.LoadDay17()
                If RefreshDay = "Refresh18" Then frmCalendar.LoadDay18()
                If RefreshDay = "Refresh19" Then frmCalendar.LoadDay19()
                If RefreshDay = "Refresh20" Then frmCalendar.LoadDay20()
                If RefreshDay = "Refresh21" Then frmCalendar.LoadDay21()
                If RefreshDay = "Refresh22" Then frmCalendar.LoadDay22()
                If RefreshDay = "Refresh23" Then frmCalendar.LoadDay23()
                If RefreshDay = "Refresh24" Then frmCalendar.LoadDay24()
                If RefreshDay = "Refresh25" Then frmCalendar.LoadDay25()
                If RefreshDay = "Refresh26" Then frmCalendar.LoadDay26()
                If RefreshDay = "Refresh27" Then frmCalendar.LoadDay27()
                If RefreshDay = "Refresh28" Then frmCalendar.LoadDay28()
                If RefreshDay = "Refresh29" Then frmCalendar.LoadDay29()
                If RefreshDay = "Refresh30" Then frmCalendar.LoadDay30()
                If RefreshDay = "Refresh31" Then frmCalendar.LoadDay31()
                If RefreshDay = "Refresh32" Then frmCalendar.LoadDay32()
                If RefreshDay = "Refresh33" Then frmCalendar.LoadDay33()
                If RefreshDay = "Refresh34" Then frmCalendar.LoadDay34()
                If RefreshDay = "Refresh35" Then frmCalendar.LoadDay35()
                If RefreshDay = "Refresh36" Then frmCalendar.LoadDay36()
                If RefreshDay = "Refresh37" Then frmCalendar.LoadDay37()
                If RefreshDay = "Refresh38" Then frmCalendar.LoadDay38()
                If RefreshDay = "Refresh39" Then frmCalendar.LoadDay39()
                If RefreshDay = "Refresh40" Then frmCalendar.LoadDay40()
                If RefreshDay = "Refresh41" Then frmCalendar.LoadDay41()
            End If
            ' Cleared so that a later save without a date change redraws only a single day.
            DateChanged = False
        Catch
        End Try
    End Sub

    Private Sub Form_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        ' Pairs with the disable done in Load. It runs on every close path: save, delete, okButton
        ' and the window's close box.
        frmCalendar.Show()
        frmCalendar.Enabled = True
    End Sub

    Private Sub Form_Closed(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Disposing after close means that the next opening builds a new instance, with new copies
        ' of the fields above.
        Me.Dispose()
    End Sub

    Private Sub RecurringPic_Click(sender As Object, e As EventArgs) Handles RecurringPic.Click
        Try
            ' Expands the form to show the recurrence panel and fills its date list straight away.
            Me.Size = New Size(781, 710)
            CalculateRecurrences()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If Me.RadioButton1.Checked = True Then
            ' CalculateRecurrences tests both buttons on their own, so clearing the other one here
            ' keeps a single set of dates in the list.
            RadioButton2.Checked = False
            CalculateRecurrences()
        End If
    End Sub
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If Me.RadioButton2.Checked = True Then
            RadioButton1.Checked = False
            CalculateRecurrences()
        End If
    End Sub
    ''' <summary>
    ''' Also runs when Load sets the picker, so the list already matches the event date when the
    ''' panel opens.
    ''' </summary>
    Private Sub DateDateTimePicker_ValueChanged_1(sender As Object, e As EventArgs) Handles DateDateTimePicker.KeyUp, DateDateTimePicker.ValueChanged
        CalculateRecurrences()
    End Sub
    Private Sub SelectedIndexChanged(sender As Object, e As EventArgs) Handles OccurancesNumericUpDown.ValueChanged
        CalculateRecurrences()
    End Sub

    ''' <summary>
    ''' Builds one date per month after the event's month, for as many months as
    ''' OccurancesNumericUpDown gives. RadioButton1 repeats the same weekday in the same week of the
    ''' month. RadioButton2 repeats the same day number. Every result starts checked, ready for
    ''' okButton to copy.
    ''' </summary>
    Private Sub CalculateRecurrences()
        Try
            Me.Cursor = Cursors.WaitCursor
            OccurenceCheckedListBox.Items.Clear()
            Dim SelectedDate As Date = DateDateTimePicker.Value
            Dim StartYear As Integer = SelectedDate.Year
            Dim StartMonth As Integer = SelectedDate.Month
            Dim StartDay As Integer = SelectedDate.Day
            Me.DayTextBox.Text = StartDay.ToString
            Dim StartDayOfWeek As Integer = CInt(SelectedDate.DayOfWeek)
            Me.DayOfWeekTextBox.Text = SelectedDate.ToString("dddd")
            ' Week index is 1 to 5. Dividing by 7.01 keeps day 7 in week 1 (7/7.01 is about 0.998,
            ' floor 0, plus 1). Day 8 gives 2, day 28 gives 4, and days 29 to 31 give 5.
            Dim StartWeekOfMonth As Integer = Math.Floor(SelectedDate.Day / 7.01) + 1
            If StartWeekOfMonth = 1 Then WeekOfMonthTextBox.Text = "First"
            If StartWeekOfMonth = 2 Then WeekOfMonthTextBox.Text = "Second"
            If StartWeekOfMonth = 3 Then WeekOfMonthTextBox.Text = "Third"
            If StartWeekOfMonth = 4 Then WeekOfMonthTextBox.Text = "Fourth"
            If StartWeekOfMonth = 5 Then WeekOfMonthTextBox.Text = "Fifth"

            Dim NumberOfOccurances As Integer = OccurancesNumericUpDown.Value
            If RadioButton1.Checked Then 'repeat day of week

                For i As Integer = 1 To NumberOfOccurances
                    ' Months are counted from the start month. At 13 the year advances once and
                    ' the month wraps to 1, so later values of 14, 15 and so on wrap without
                    ' advancing the year again.
                    Dim SelectedMonth As Integer = StartMonth + i
                    If SelectedMonth = 13 Then StartYear += 1
                    If SelectedMonth > 12 Then SelectedMonth -= 12

                    Dim CurrentDate As DateTime = New DateTime(StartYear, SelectedMonth, 1)

                    ' Finds the first day of the target month that has the start weekday, then
                    ' steps forward whole weeks to the same week index.
                    Do Until CurrentDate.DayOfWeek = StartDayOfWeek
                        CurrentDate = CurrentDate.AddDays(1)
                    Loop
                    CurrentDate = CurrentDate.AddDays((StartWeekOfMonth - 1) * 7)
                    ' If the target month has only four of that weekday, a fifth-week start
                    ' overflows into the next month. Stepping back 7 days then gives the last such
                    ' weekday instead.
                    If CurrentDate.Month <> SelectedMonth Then CurrentDate = CurrentDate.AddDays(-7)
                    ' Stored as long-date strings; okButton parses them back into dates.
                    OccurenceCheckedListBox.Items.Add(CurrentDate.ToLongDateString)
                Next
            End If
            If RadioButton2.Checked Then
                For i As Integer = 1 To NumberOfOccurances
                    Dim SelectedMonth As Integer = StartMonth + i
                    If SelectedMonth = 13 Then StartYear += 1
                    If SelectedMonth > 12 Then SelectedMonth -= 12
                    Dim CurrentDate As DateTime = New DateTime(StartYear, SelectedMonth, 1)

                    ' Walks forward from the 1st, one day at a time, until it reaches the start
                    ' date's day number, or the last day of a shorter month.
                    Do Until CurrentDate.Day = Math.Min(StartDay, DateTime.DaysInMonth(StartYear, SelectedMonth))
                        CurrentDate = CurrentDate.AddDays(1)
                    Loop
                    OccurenceCheckedListBox.Items.Add(CurrentDate.ToLongDateString)
                Next
            End If
            For i As Integer = 0 To OccurenceCheckedListBox.Items.Count - 1 Step 1
                OccurenceCheckedListBox.SetItemChecked(i, True)
            Next
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error creating event dates", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub okButton_Click(sender As Object, e As EventArgs) Handles okButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Uses the same three-character description rule as PicSave.
            If DescriptionComboBox.Text.Length > 2 Then
                DateDateTimePicker.Value = CDate(DateDateTimePicker.Text).Date
                Me.Validate()
                Me.AttendanceBindingSource.EndEdit()
                ' The edited event is written first, so the copies below are additions and the
                ' original row is saved as it is.
                TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

                ' for each recurrence
                For i As Integer = 0 To OccurenceCheckedListBox.Items.Count - 1 Step 1
                    If OccurenceCheckedListBox.GetItemCheckState(i) = CheckState.Checked Then
                        Try
                            ' The items are long-date strings, so CType parses them back using the
                            ' current culture.
                            Dim EventDate As Date = CType(OccurenceCheckedListBox.Items(i), Date).Date

                            ' Each copy is inserted directly through the table adapter with the
                            ' form's current values. The fourth argument is always an empty
                            ' string.
                            AttendanceTableAdapter.InsertEvent(GlobalCustomerID, EventDate, StartTime.Text, "",
                                                                DescriptionComboBox.Text, Drill_Length__hrs_NumericUpDown.Value,
                                                                NotesTextBox.Text, LocationComboBox.Text, ReminderComboBox.Text)

                        Catch ex As Exception
                            ' One failed copy is reported and the loop goes on to the next checked
                            ' date.
                            MessageBox.Show(OccurenceCheckedListBox.Items(i).ToString & ": " & ex.Message, "Error Copying Events", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                    End If
                Next
                'end of for each loop
                RefreshCalendar()
                Me.Close()
            Else
                Me.Cursor = Cursors.Default
                If AddNewEvent = False Then Me.AttendanceBindingSource.CancelEdit()
                MessageBox.Show("Description can't be blank", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Copying Events", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ' Only collapses the recurrence panel; the form and its record stay open.
        Me.Size = New Size(781, 355)
    End Sub
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Hover highlight: the picture under the pointer gets a border and the other two are
            ' cleared, so at most one is outlined.
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicDelete.BorderStyle = BorderStyle.None
            RecurringPic.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            RecurringPic.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub RecurringPic_Mouse_Enter(sender As Object, e As EventArgs) Handles RecurringPic.MouseEnter
        Try
            RecurringPic.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            ' Leaving any of the three pictures clears all three borders.
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            RecurringPic.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            RecurringPic.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub RecurringPic_Mouse_Leave(sender As Object, e As EventArgs) Handles RecurringPic.MouseLeave
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            RecurringPic.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub DescriptionComboBox_keydown(sender As Object, e As EventArgs) Handles DescriptionComboBox.KeyDown
        ' Closes the drop-down list on a key press, so typing a new description is not hidden
        ' behind the list.
        DescriptionComboBox.DroppedDown = False
    End Sub

End Class
