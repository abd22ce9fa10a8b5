' Saves, adds, deletes and searches attendance events and their attendee link rows, and fills the
' form's drop-down lists from MySQL for the current customer. Each write follows the same order:
' Validate, EndEdit on both binding sources, then TableAdapterManager.UpdateAll on
' DataDemonDataSet. After that, Attendance is refilled by customer and date range and
' AttendanceLink by the event ID in EventIDTextBox. Saving, adding and deleting events only happen
' while AttendanceButtonEdit is True. SaveEvent re-syncs the attendee count after attendance
' changes, and both add-attendance buttons call it to give a new event an ID before their dialog
' opens.
Imports MySql.Data.MySqlClient
Partial Public Class frmEventAttendance
    Inherits Form


#Region "Save"

    Public Sub SaveEvent()
        'this is called after a attendance record is added so it will update the number of attendees
        Try
            ' When AttendanceButtonEdit is False the whole method does nothing, so callers such as
            ' PicDeleteAttendance_Click save nothing then.
            If AttendanceButtonEdit = True Then
                Me.Cursor = Cursors.WaitCursor

                '30 Sep 2022 change from CurrentCell to CurrentRow
                '---------------------------------------------
                Dim TempIndex As Integer = 0
                ' The event ID and row index are taken before the refill below, because FillByDate
                ' replaces the grid's rows and loses the current position.
                Dim temp As String = EventIDTextBox.Text
                ' With no current row (the first event of an empty list) the index stays 0.
                TempIndex = If(TblAttendanceDataGridView.CurrentRow?.Index, 0)
                '---------------------------------------------

                TotalAttendanceNumericUpDown.Value = TblAttendanceLinkDataGridView.RowCount

                CheckNull()
                ' Each NumericUpDown's Text is converted back into its own Value. This commits
                ' typed digits that have not yet been accepted, so the bound field gets what the
                ' user sees. Text that is empty, non-numeric or outside Minimum/Maximum throws,
                ' and the outer Catch reports it.
                Drill_Length__hrs_NumericUpDown.Value = Drill_Length__hrs_NumericUpDown.Text
                LOSAP_PointsNumericUpDown.Value = LOSAP_PointsNumericUpDown.Text
                OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.Value = OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.Text
                OSHA_BloodBorn_PathogenNumericUpDown.Value = OSHA_BloodBorn_PathogenNumericUpDown.Text
                OSHA_HAZMAT_ResponseNumericUpDown.Value = OSHA_HAZMAT_ResponseNumericUpDown.Text
                OSHA_Right_To_KnowNumericUpDown.Value = OSHA_Right_To_KnowNumericUpDown.Text
                OSHA_Work_Place_ViolenceNumericUpDown.Value = OSHA_Work_Place_ViolenceNumericUpDown.Text
                OSHA_Fire_ExtinguishersNumericUpDown.Value = OSHA_Fire_ExtinguishersNumericUpDown.Text
                OSHA_BailoutNumericUpDown.Value = OSHA_BailoutNumericUpDown.Text
                OHSA_Hazzard_RecognitionNumericUpDown.Value = OHSA_Hazzard_RecognitionNumericUpDown.Text
                OSHA_Responce_SafetyNumericUpDown.Value = OSHA_Responce_SafetyNumericUpDown.Text
                OSHA_Personal_Protective_EquipmentNumericUpDown.Value = OSHA_Personal_Protective_EquipmentNumericUpDown.Text
                OSHA_Equipment_SafetyNumericUpDown.Value = OSHA_Equipment_SafetyNumericUpDown.Text
                OSHA_Fire_Station_SafetyNumericUpDown.Value = OSHA_Fire_Station_SafetyNumericUpDown.Text
                OSHA_Fire_Scene_SafetyNumericUpDown.Value = OSHA_Fire_Scene_SafetyNumericUpDown.Text
                OSHA_Recent_Developments_in_SafetyNumericUpDown.Value = OSHA_Recent_Developments_in_SafetyNumericUpDown.Text
                OSHA_AccountabilityNumericUpDown.Value = OSHA_AccountabilityNumericUpDown.Text
                ' Validate commits the focused control and EndEdit pushes pending row edits into
                ' the data set. Without them, UpdateAll would not send the latest edits.
                Me.Validate()
                AttendanceBindingSource.EndEdit()
                AttendanceLinkBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(DataDemonDataSet)
                ' Reloading by StartDate/EndDate brings in database-generated values, such as a
                ' new event's ID.
                Me.AttendanceTableAdapter.FillByDate(Me.DataDemonDataSet.Attendance, GlobalCustomerID, CType(StartDate, Date?), CType(EndDate, Date?))
                '----------------------------------------------------------
                '30 Sep 2022 - change from select cell to select row
                TblAttendanceDataGridView.Focus()
                '----------------------------------------------------------

                Try

                    ' With 10 grid rows, a saved index of 3 passes (3 < 9), so the grid is sorted
                    ' on column 0 and the event is found again by ID. An index of 9 takes the Else
                    ' branch, which sorts on column 4 and leaves the selection where the sort puts
                    ' it.
                    If TempIndex < TblAttendanceDataGridView.Rows.Count - 1 Then 'so not the last record add just sort to grid
                        TblAttendanceDataGridView.Sort(TblAttendanceDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)
                        Dim TempIndex2 As Integer = 0
                        'this section finds the record location in the table
                        For Each row As DataGridViewRow In TblAttendanceDataGridView.Rows
                            ' The cell value is compared loosely with the saved ID text. If
                            ' several rows match, the last one stays selected; if none match, the
                            ' current cell is not moved.
                            If row.Cells("EventId").Value = temp Then
                                TempIndex2 = row.Index
                                TblAttendanceDataGridView.CurrentCell = TblAttendanceDataGridView(1, TempIndex2)
                                TblAttendanceDataGridView.Focus() 'lose the focus so scroll bar does not move
                            End If
                        Next
                        'above section finds the record location in the table

                    Else
                        TblAttendanceDataGridView.Sort(TblAttendanceDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Descending)
                        TblAttendanceDataGridView.Focus() 'lose the focus so scroll bar does not move

                    End If
                    '------------------------------------------------------
                Catch ex As Exception
                    ' Sort problems get their own message and do not stop the attendee refill
                    ' below, because the save has already been written by then.
                    MessageBox.Show(ex.Message, "Sort Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
                ' EventIDTextBox now shows the event bound after the reload and reselection, so
                ' the attendee grid and both totals follow that event.
                Me.AttendanceLinkTableAdapter.FillByEventID(Me.DataDemonDataSet.AttendanceLink, GlobalCustomerID, EventIDTextBox.Text)
                TotalAttendanceValueLabel.Text = TblAttendanceLinkDataGridView.RowCount.ToString
                TotalAttendanceNumericUpDown.Value = TblAttendanceLinkDataGridView.RowCount
                Me.Cursor = Cursors.Default
                Beep()
            End If

        Catch ex As Exception
            ' CancelEdit drops the pending edit on the current Attendance row. The empty Catch
            ' keeps a failure inside this error handler from escaping the method.
            Try
                AttendanceBindingSource.CancelEdit()
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Pending edits are saved on close only while editing. If saving fails, the error is shown
    ''' and the user may keep the form open.
    ''' </summary>
    Private Sub frmAttedence_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        ' Uses the same save sequence as SaveEvent but with no reload or sort, since the form is
        ' closing.
        Try
            If AttendanceButtonEdit Then

                Me.Cursor = Cursors.WaitCursor
                CheckNull()

                Me.Validate()
                AttendanceBindingSource.EndEdit()
                AttendanceLinkBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(DataDemonDataSet)

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            If MessageBox.Show(ex.Message & vbCrLf & "Close without saving?", "Save Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.No Then
                ' The handler parameter is declared as EventArgs, so it must be cast to
                ' FormClosingEventArgs to reach Cancel.
                CType(e, FormClosingEventArgs).Cancel = True
            End If
        End Try

    End Sub


    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            If Me.AttendanceButtonEdit = True Then
                ' Me.Controls only holds the form's direct children, so inputs inside panels or
                ' group boxes are not enabled by this loop.
                For Each ctrl As Control In Me.Controls
                    If TypeOf ctrl Is ComboBox Then
                        CType(ctrl, ComboBox).Enabled = True
                    End If
                    If TypeOf ctrl Is TextBox Then
                        CType(ctrl, TextBox).Enabled = True
                    End If
                    If TypeOf ctrl Is DateTimePicker Then
                        CType(ctrl, DateTimePicker).Enabled = True
                    End If
                    If TypeOf ctrl Is NumericUpDown Then
                        CType(ctrl, NumericUpDown).Enabled = True
                    End If
                Next

                ' Pending edits are saved and the tables reloaded before the new row is added, so
                ' the new event starts from a fresh, saved table.
                Try
                    Me.Validate()
                    AttendanceBindingSource.EndEdit()
                    AttendanceLinkBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(DataDemonDataSet)
                    Me.AttendanceTableAdapter.FillByDate(Me.DataDemonDataSet.Attendance, GlobalCustomerID, CType(StartDate, Date?), CType(EndDate, Date?))
                    ' Loading attendees for event ID 0 replaces the previous event's attendee
                    ' rows, so the new event's count below comes from that load.
                    Me.AttendanceLinkTableAdapter.FillByEventID(Me.DataDemonDataSet.AttendanceLink, GlobalCustomerID, 0)


                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

                ' AddNew fills EventDate from this column default, so a new event gets today's
                ' date as MM/dd/yyyy text.
                Me.DataDemonDataSet.Attendance.EventDateColumn.DefaultValue = Format(Date.Now, "MM/dd/yyyy")

                ' AddNew moves the binding to the new row, so the assignments below write into the
                ' new event, not the previous one.
                AttendanceBindingSource.AddNew()
                TotalAttendanceValueLabel.Text = TblAttendanceLinkDataGridView.RowCount.ToString
                TotalAttendanceNumericUpDown.Value = TblAttendanceLinkDataGridView.RowCount
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                DateDateTimePicker.Value = System.DateTime.Now.Date

                Event_TypeComboBox.Text = ""
                DescriptionComboBox.Text = ""
                EventStartTime.Text = ""
                ' New events default to 1 LOSAP point and a 3-hour length.
                LOSAP_PointsNumericUpDown.Value = 1
                Drill_Length__hrs_NumericUpDown.Value = 3
                InstructorComboBox.Text = ""
                ReminderComboBox.Text = ""
                LocationComboBox.Text = ""
                NotesTextBox.Text = ""

                Display_on_CalendarCheckBox.Checked = True
                Fundraiser_CreditCheckBox.Checked = True
                ' Checked only raises CheckedChanged when the value changes, so setting True and
                ' then False leaves the box unchecked. The event fires even if the box was
                ' unchecked already; LocalTrainingCheckBox does the same below.
                Fundraiser_CreditCheckBox.Checked = False
                ISO_CreditCheckBox.Checked = True
                LocalTrainingCheckBox.Checked = True
                LocalTrainingCheckBox.Checked = False

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The removal is written to the database by UpdateAll. Any error is shown in a message.
    ''' </summary>
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If Me.AttendanceButtonEdit = True Then
                If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    ' RemoveCurrent only marks the bound Attendance row as deleted. UpdateAll
                    ' below sends that deletion, and the attendee refill then follows whatever
                    ' event becomes current.
                    Me.AttendanceBindingSource.RemoveCurrent()
                    TblAttendanceDataGridView.Sort(TblAttendanceDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)

                    Me.Validate()
                    AttendanceBindingSource.EndEdit()
                    AttendanceLinkBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(DataDemonDataSet)
                    Me.AttendanceLinkTableAdapter.FillByEventID(Me.DataDemonDataSet.AttendanceLink, GlobalCustomerID, EventIDTextBox.Text)
                    TotalAttendanceValueLabel.Text = TblAttendanceLinkDataGridView.RowCount.ToString
                    TotalAttendanceNumericUpDown.Value = TblAttendanceLinkDataGridView.RowCount
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicFindIncident_Click(sender As Object, e As EventArgs) Handles PicFind.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The grid is sorted even when not editing. Errors in this first block are ignored on
            ' purpose, so a failed save does not stop the search.
            TblAttendanceDataGridView.Sort(TblAttendanceDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)
            If AttendanceButtonEdit = True Then
                Me.Validate()
                AttendanceBindingSource.EndEdit()
                AttendanceLinkBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(DataDemonDataSet)
            End If

        Catch
        End Try

        Try
            Dim TempName As String = String.Empty

            ' InputBox returns an empty string both on Cancel and on an empty entry, so both clear
            ' the filter.
            TempName = InputBox("Press cancel to view all events", "Enter search criteria", "")

            If TempName <> "" Then
                ' Single quotes are doubled and % wildcards are added, so the text stays inside
                ' the filter's string literal. For example, O'Neil becomes %O''Neil% and matches
                ' it anywhere in the field.
                TempName = "%" & TempName.Replace("'", "''") & "%"
                ' The filter applies only to rows already loaded by FillByDate, so events outside
                ' StartDate/EndDate are never found.
                AttendanceBindingSource.Filter = "[EventType] Like '" & TempName & "' Or [Description] Like '" & TempName & "' Or [Instructor] Like '" & TempName & "' Or [ClassNumber] Like '" & TempName & "' Or [Notes] Like '" & TempName & "'"

            Else
                AttendanceBindingSource.RemoveFilter()
                ' Clearing the search also reloads events, attendees, totals and the OSHA hours,
                ' so a cleared search shows fresh data.
                Me.AttendanceTableAdapter.FillByDate(Me.DataDemonDataSet.Attendance, GlobalCustomerID, CType(StartDate, Date?), CType(EndDate, Date?))
                Me.AttendanceLinkTableAdapter.FillByEventID(Me.DataDemonDataSet.AttendanceLink, GlobalCustomerID, EventIDTextBox.Text)
                TotalAttendanceValueLabel.Text = TblAttendanceLinkDataGridView.RowCount.ToString
                TotalAttendanceNumericUpDown.Value = TblAttendanceLinkDataGridView.RowCount
                CalulateOshaHours()

            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Find Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAddAttendance_Click(sender As Object, e As EventArgs) Handles PicAddAttendance.Click
        Try
            'save the event first
            If EventIDTextBox.Text < 1 Then
                SaveEvent()
                If EventIDTextBox.Text < 1 Then
                    MessageBox.Show("The event must be saved before attendance can be added.", "Add Attendance", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If
            ' The attendance dialog opens modally, so this handler waits until it closes.
            frmAddEventAttendance.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Attendance Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '23 JUL 2019 New A - add event attendance
    Private Sub PicAddAttendance1_Click(sender As Object, e As EventArgs) Handles PicAddAttendance1.Click
        ' Uses the same save-first check as PicAddAttendance_Click, but opens
        ' frmAddEventAttendanceOldSchool instead.
        Try
            'save the event first
            If EventIDTextBox.Text < 1 Then
                SaveEvent()
                If EventIDTextBox.Text < 1 Then
                    MessageBox.Show("The event must be saved before attendance can be added.", "Add Attendance", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If
            frmAddEventAttendanceOldSchool.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Attendance Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicDeleteAttendance_Click(sender As Object, e As EventArgs) Handles PicDeleteAttendance.Click
        'this will delete the selected rows in the attendance link table

        Try
            If MessageBox.Show("Are you sure you want to delete the selected record(s)?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                Me.Cursor = Cursors.WaitCursor
                ' Pending attendee edits are written first, because the deletes below go straight
                ' to the database and not through the data set.
                Me.Validate()
                AttendanceLinkBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(DataDemonDataSet)

                Dim AttendanceID As String = String.Empty


                For Each row As DataGridViewRow In TblAttendanceLinkDataGridView.SelectedRows

                    ' Column index 8 of each selected attendee row is used as the AttendanceID.
                    ' Each selected row is deleted with its own DeleteAttendance query, together
                    ' with GlobalCustomerID.
                    AttendanceID = TblAttendanceLinkDataGridView.Rows(row.Index).Cells(8).Value.ToString
                    Me.AttendanceLinkTableAdapter.DeleteAttendance(AttendanceID, GlobalCustomerID)

                Next

                ' The rows removed in the database leave the grid only when it is refilled here.
                Me.AttendanceLinkTableAdapter.FillByEventID(Me.DataDemonDataSet.AttendanceLink, GlobalCustomerID, EventIDTextBox.Text)
                TotalAttendanceValueLabel.Text = TblAttendanceLinkDataGridView.RowCount.ToString
                TotalAttendanceNumericUpDown.Value = TblAttendanceLinkDataGridView.RowCount

                ' SaveEvent stores the reduced total on the event, but only while
                ' AttendanceButtonEdit is True.
                SaveEvent()

                Me.Cursor = Cursors.Default

            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region
#Region "Load TextBoxes"


#End Region
#Region "ComboBox"
    Private Sub Event_TypeComboBox_TextChanged(sender As Object, e As EventArgs) Handles Event_TypeComboBox.TextChanged
        Try
            ' Typed text is never rejected. Text that is not an item (matched exactly, ignoring
            ' case, after trimming) only gets an error icon, and empty text clears it.
            If Event_TypeComboBox.Text <> "" Then
                If Event_TypeComboBox.FindStringExact(Event_TypeComboBox.Text.Trim) = -1 Then
                    ErrorProvider1.SetError(Event_TypeComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider1.SetError(Event_TypeComboBox, "")
                End If
            Else
                ErrorProvider1.SetError(Event_TypeComboBox, "")
            End If
        Catch
        End Try
    End Sub

    Private Sub Event_TypeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Event_TypeComboBox.SelectedIndexChanged
        Try
            ' Only the exact text "Training" shows the LOSAP button and loads training names. Any
            ' other type loads event descriptions into the same DescriptionComboBox, replacing its
            ' items.
            If Event_TypeComboBox.Text = "Training" Then
                CalculateLosapPointsButton.Visible = True
                LoadTrainingList()

            Else
                CalculateLosapPointsButton.Visible = False
                LoadEventsList()
            End If
        Catch
        End Try

    End Sub
#End Region
#Region "Buttons"
    Private Sub CalculateLosapPointsButton_Click(sender As Object, e As EventArgs) Handles CalculateLosapPointsButton.Click
        'calculates loasp points for training based on length
        Try
            ' Every If runs, so the last true condition sets the points. For example, 3.5 h gives
            ' 3, 12 h gives 5, 20 h or 45 h gives 10, 46 h gives 15 and 101 h gives 25.
            If Drill_Length__hrs_NumericUpDown.Value < 1 Then LOSAP_PointsNumericUpDown.Value = 0
            If Drill_Length__hrs_NumericUpDown.Value >= 1 Then LOSAP_PointsNumericUpDown.Value = 1
            If Drill_Length__hrs_NumericUpDown.Value >= 2 Then LOSAP_PointsNumericUpDown.Value = 2
            If Drill_Length__hrs_NumericUpDown.Value >= 3 Then LOSAP_PointsNumericUpDown.Value = 3
            If Drill_Length__hrs_NumericUpDown.Value >= 4 Then LOSAP_PointsNumericUpDown.Value = 4
            If Drill_Length__hrs_NumericUpDown.Value >= 5 Then LOSAP_PointsNumericUpDown.Value = 5
            If Drill_Length__hrs_NumericUpDown.Value >= 20 Then LOSAP_PointsNumericUpDown.Value = 10
            If Drill_Length__hrs_NumericUpDown.Value > 45 Then LOSAP_PointsNumericUpDown.Value = 15
            If Drill_Length__hrs_NumericUpDown.Value > 100 Then LOSAP_PointsNumericUpDown.Value = 25
        Catch
        End Try

    End Sub
#End Region
    Public Sub LoadEventsList()
        Try
            ' The list is cleared before loading, so it is rebuilt, not appended to, on each type
            ' change. If no rows are found, it stays empty.
            DescriptionComboBox.Items.Clear()

            Dim SQLSelect As String
            Dim MyReader As MySqlDataReader

            Using connection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            connection.Open()
            ' Only this customer's descriptions are read, passed as a parameter and sorted
            ' alphabetically.
            SQLSelect = "SELECT EventDescription FROM EventDescriptionList " &
                        "WHERE Customers_CustomerID = @CustomerID " &
                        "ORDER BY EventDescription"

            Using command As MySqlCommand = New MySqlCommand(SQLSelect, connection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CommandBehavior.CloseConnection closes the connection when the reader closes.
            MyReader = command.ExecuteReader(CommandBehavior.CloseConnection)

            If MyReader.HasRows Then 'records were found
                Do While MyReader.Read()
                    DescriptionComboBox.Items.Add(MyReader.Item("EventDescription").ToString)
                Loop
            End If
            MyReader.Close()
            connection.Close()
            command.Dispose()
            connection.Dispose()
            End Using
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Event List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub LoadTrainingList()
        Try
            ' Same pattern as LoadEventsList, but it fills DescriptionComboBox from TrainingList.
            DescriptionComboBox.Items.Clear()

            Dim SQLSelect As String
            Dim MyReader As MySqlDataReader

            Using connection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            connection.Open()


            ' Training names are kept per customer and sorted by name.
            SQLSelect = "SELECT TrainingDescription FROM TrainingList " &
                        "WHERE Customers_CustomerID = @CustomerID " &
                        "ORDER BY TrainingDescription"

            Using command As MySqlCommand = New MySqlCommand(SQLSelect, connection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MyReader = command.ExecuteReader(CommandBehavior.CloseConnection)

            If MyReader.HasRows Then 'records were found
                Do While MyReader.Read()
                    DescriptionComboBox.Items.Add(MyReader.Item("TrainingDescription").ToString)
                Loop
            End If
            MyReader.Close()
            connection.Close()
            command.Dispose()
            connection.Dispose()
            End Using
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Training List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub DatabaseConnection_Instructor()
        Try
            ' Rebuilds InstructorComboBox from this customer's InstructorList rows, sorted by
            ' name, in the same way as the description loaders.
            InstructorComboBox.Items.Clear()


            Dim SQLSelect As String
            Dim MyReader As MySqlDataReader
            Using connection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            connection.Open()
            SQLSelect = "SELECT InstructorName FROM InstructorList " &
                        "WHERE Customers_CustomerID = @CustomerID " &
                        "ORDER BY InstructorName"

            Using command As MySqlCommand = New MySqlCommand(SQLSelect, connection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MyReader = command.ExecuteReader(CommandBehavior.CloseConnection)

            If MyReader.HasRows Then 'records were found
                Do While MyReader.Read()
                    InstructorComboBox.Items.Add(MyReader.Item("InstructorName").ToString)
                Loop
            End If
            MyReader.Close()

            connection.Close()
            command.Dispose()
            connection.Dispose()
            End Using
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Instructor List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub DatabaseConnection_CustomLosapDescriptions()
        Try
            'adds new description types to LOSAP Point calculation
            'these new descriptions are ADDED to the original list.
            Event_TypeComboBox.Items.Clear()
            ' These eight built-in types are always added first, so custom names come after them
            ' in the list.
            Event_TypeComboBox.Items.Add("Drills")
            Event_TypeComboBox.Items.Add("Monthly Meeting")
            Event_TypeComboBox.Items.Add("Training")
            Event_TypeComboBox.Items.Add("Miscellaneous")
            Event_TypeComboBox.Items.Add("Disability")
            Event_TypeComboBox.Items.Add("Military Service")
            Event_TypeComboBox.Items.Add("Stand-By")
            Event_TypeComboBox.Items.Add("Fire Prevention")

            Dim SQLSelect As String
            Dim MyReader As MySqlDataReader
            Using connection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)

            connection.Open()
            ' Custom1_Name and Custom2_Name are the customer's custom LOSAP categories; each
            ' returned row can add up to two event types.
            SQLSelect = "SELECT Custom1_Name, Custom2_Name FROM MaxLosapCredit " &
                        "WHERE Customers_CustomerID = @CustomerID"

            Using command As MySqlCommand = New MySqlCommand(SQLSelect, connection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MyReader = command.ExecuteReader(CommandBehavior.CloseConnection)

            If MyReader.HasRows Then 'records were found
                Do While MyReader.Read()

                    ' Blank custom names are skipped, so unused custom slots do not appear. Names
                    ' that are added also pass the list check in Event_TypeComboBox_TextChanged.
                    If MyReader.Item("Custom1_Name").ToString <> "" Then
                        Event_TypeComboBox.Items.Add(MyReader.Item("Custom1_Name").ToString)
                    End If

                    If MyReader.Item("Custom2_Name").ToString <> "" Then
                        Event_TypeComboBox.Items.Add(MyReader.Item("Custom2_Name").ToString)
                    End If

                Loop
            End If
            MyReader.Close()

            connection.Close()
            command.Dispose()
            connection.Dispose()
            End Using
            End Using

        Catch ex As Exception
            ' On a database error the built-in types are still in the list, because they were
            ' added before the query ran.
            MessageBox.Show(ex.Message, "Error Loading Custom LOSAP descriptions", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
