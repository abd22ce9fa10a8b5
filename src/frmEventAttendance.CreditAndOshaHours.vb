' Runs part of the event attendance form. It fills the station drop-down from MySQL for
' GlobalCustomerID, tidies the start time when it is validated, and drives an edit panel where a
' double-clicked attendance row's credit hours are changed and saved through
' AttendanceLinkTableAdapter. It keeps a running total of the OSHA hour boxes and flags it when
' the total exceeds the drill length. It also handles small input behaviours: blank numeric boxes
' reset to zero, hover borders on the picture buttons, select-all on focus, and modal list-editor
' dialogs. The edit flow depends on the pairing of the grid's Enabled flag with
' EditAttendancePanel.Visible: a double-click disables the grid and shows the panel, and save,
' exit or a load failure reverses both.
Imports MySql.Data.MySqlClient

Partial Public Class frmEventAttendance
    Inherits Form

    ''' <summary>
    ''' Rebuilds LocationComboBox from StationList rows belonging to GlobalCustomerID, in
    ''' StationName order. The list is cleared first, so a customer with no stations ends with an
    ''' empty list. If an error occurs partway through, the names already added stay and a message
    ''' box reports the error.
    ''' </summary>
    Public Sub LoadStationList()
        Try
            LocationComboBox.Items.Clear()
            Using SQLconnection3 As New MySqlConnection(MysqlDatabaseConnectionString)
            SQLconnection3.Open()
            Dim strSQL3 As String = "SELECT StationName FROM StationList WHERE Customers_CustomerID = @CustomerID ORDER BY StationName"
            Using SQLcommand3 As New MySqlCommand(strSQL3, SQLconnection3)
            SQLcommand3.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' With CommandBehavior.CloseConnection, closing the reader also closes SQLconnection3.
            Dim SQLreader3 As MySqlDataReader = SQLcommand3.ExecuteReader(CommandBehavior.CloseConnection)
            ' When there are no rows, the loop is skipped and the combo box stays empty.
            If SQLreader3.HasRows Then
                While SQLreader3.Read
                    LocationComboBox.Items.Add(SQLreader3("StationName").ToString)

                End While
            End If
            ' The explicit Close and Dispose calls run only on success; on an exception, the End
            ' Using blocks still dispose the command and connection.
            SQLreader3.Close()

            SQLconnection3.Close()
            SQLcommand3.Dispose()
            SQLconnection3.Dispose()
            End Using
            End Using
        Catch EX As Exception
            MessageBox.Show(EX.Message, "Error Loading Location List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this runs on Validating, when the start-time box is about to lose focus.
    ''' It clamps the first two characters to at most "23" and the last two to at most "59". It then
    ''' turns any remaining spaces into zeros. Any exception is swallowed, so focus always moves on.
    ''' </summary>
    Private Sub EventStartTime_TextChanged(sender As Object, e As EventArgs) Handles EventStartTime.Validating
        '
        ' Validate the times.
        '
        Try
            ' A text containing two adjacent spaces is left exactly as typed, with no clamping or
            ' zero-filling.
            If EventStartTime.Text.Contains("  ") Then
                Exit Sub
            End If
            ' This is a string comparison, not a numeric one: "25" > "23" is true, and so is "3 "
            ' > "23" because '3' sorts after '2'. For example, "2570" becomes "2370" here.
            If Strings.Left(EventStartTime.Text, 2) > "23" Then
                EventStartTime.Text = "23" + Strings.Right(EventStartTime.Text, 2)
            End If
            ' Continuing the example, "2370" ends in "70", which sorts above "59", so the text
            ' becomes "2359".
            If Strings.Right(EventStartTime.Text, 2) > "59" Then
                EventStartTime.Text = Strings.Left(EventStartTime.Text, 2) + "59"
            End If
            ' An empty text is left empty; otherwise each space becomes "0", so "9 30" becomes
            ' "9030".
            If EventStartTime.Text = "" Then
            Else
                EventStartTime.Text = EventStartTime.Text.Replace(" ", "0")
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the credit-hours editor for the double-clicked attendance row. It copies the member
    ''' name parts, the current credit hours and the attendance ID into the panel, and
    ''' PicSaveEdit_Click later reads them back.
    ''' </summary>
    Private Sub TblAttendanceLinkDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblAttendanceLinkDataGridView.CellDoubleClick
        '
        ' Edit the credit hours for attendance 
        '
        Try
            ' Without edit permission, or on a column header, a double-click does nothing.
            If AttendanceButtonEdit = False OrElse e.RowIndex < 0 Then
                Exit Sub
            End If
            ' The grid stays disabled until PicSaveEdit or PicExit closes the panel, or the row fails to load.
            TblAttendanceLinkDataGridView.Enabled = False
            EditAttendancePanel.Visible = True
            If e.RowIndex >= 0 Then

                ' Get the specific row clicked
                Dim selectedRow As DataGridViewRow = TblAttendanceLinkDataGridView.Rows(e.RowIndex)

                ' Read values from the row (adjust the cell index based on your column order)
                Dim cellValue1 As String = selectedRow.Cells(0).Value.ToString()
                Dim cellValue2 As String = selectedRow.Cells(1).Value.ToString()
                Dim cellValue3 As String = selectedRow.Cells(2).Value.ToString()
                ' The cell value is converted to the control's Decimal. A value outside the
                ' control's Minimum to Maximum range, or an empty cell, throws, and the Catch
                ' below then undoes the panel.
                CreditHoursNumericUpDown.Value = selectedRow.Cells(5).Value

                AttendanceIDTextBox1.Text = selectedRow.Cells(8).Value.ToString
                ' For example, cells "Smith", "John", "A" produce "Member: Smith   John, A", with
                ' three spaces before the second part.
                lblMemberName.Text = "Member: " & cellValue1 & "   " & cellValue2 & ", " & cellValue3

            End If
        Catch ex As Exception
            ' This restores the state set above, so a row that fails to load does not leave the
            ' grid locked behind an open panel.
            EditAttendancePanel.Visible = False
            TblAttendanceLinkDataGridView.Enabled = True
            MessageBox.Show(ex.Message, "Edit Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the edited credit hours for the attendance ID shown in the panel, scoped to
    ''' GlobalCustomerID. It then reloads the event's attendance rows so the grid and both total
    ''' displays reflect the database.
    ''' </summary>
    Private Sub PicSaveEdit_Click(sender As Object, e As EventArgs) Handles PicSaveEdit.Click
        '
        ' Update attendance credit hours
        '
        Try
            Cursor = Cursors.WaitCursor
            ' The panel is closed and the grid re-enabled before the save. If the save then fails,
            ' the panel stays closed and the edited value is not retried.
            TblAttendanceLinkDataGridView.Enabled = True
            EditAttendancePanel.Visible = False
            ' CInt throws when AttendanceIDTextBox1 or GlobalCustomerID is not numeric. In that
            ' case nothing is saved and the Catch shows the error.
            Me.AttendanceLinkTableAdapter.UpdateCreditHours(CreditHoursNumericUpDown.Value, CInt(AttendanceIDTextBox1.Text), CInt(GlobalCustomerID))
            ' The refill comes after the update so the grid shows the stored value. It needs
            ' EventIDTextBox to hold a numeric event ID.
            Me.AttendanceLinkTableAdapter.FillByEventID(Me.DataDemonDataSet.AttendanceLink, CInt(GlobalCustomerID), CInt(EventIDTextBox.Text))
            ' The attendance totals are the grid's row count after the refill, written to both the
            ' label and the numeric box.
            TotalAttendanceValueLabel.Text = TblAttendanceLinkDataGridView.RowCount.ToString
            TotalAttendanceNumericUpDown.Value = TblAttendanceLinkDataGridView.RowCount
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' When the user clears the credit-hours box, its Value keeps the old number. Writing "0" into
    ''' the inner edit box, Controls(1), and setting Value to 0 makes the text and the value agree.
    ''' Both are set because assigning a Value that is already 0 would not refresh the text.
    ''' </summary>
    Private Sub CreditHoursNumericUpDown_KeyUp(sender As Object, e As EventArgs) Handles CreditHoursNumericUpDown.KeyUp
        If CreditHoursNumericUpDown.Controls(1).Text = "" Then
            CreditHoursNumericUpDown.Controls(1).Text = "0"
            CreditHoursNumericUpDown.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Closes the editor without saving; the grid row keeps its original value.
    ''' </summary>
    Private Sub PicExit_Click(sender As Object, e As EventArgs) Handles PicExit.Click
        EditAttendancePanel.Visible = False
        TblAttendanceLinkDataGridView.Enabled = True
    End Sub

    '
    ' Update the totals if any changes are made to the OSHA text fields
    '
    Private Sub OSHA_Self_Containd_Breathing_ApparatusNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()

    End Sub
    Private Sub OSHA_BloodBorn_PathogenNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_BloodBorn_PathogenNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_HAZMAT_ResponseNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_HAZMAT_ResponseNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_Right_To_KnowNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_Right_To_KnowNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_Work_Place_ViolenceNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_Work_Place_ViolenceNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_Fire_ExtinguishersNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_Fire_ExtinguishersNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_BailoutNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_BailoutNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OHSA_Hazzard_RecognitionNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OHSA_Hazzard_RecognitionNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_Responce_SafetyNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_Responce_SafetyNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_Personal_Protective_EquipmentNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_Personal_Protective_EquipmentNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_Equipment_SafetyNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_Equipment_SafetyNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_Fire_Station_SafetyNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_Fire_Station_SafetyNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_Fire_Scene_SafetyNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_Fire_Scene_SafetyNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_Recent_Developments_in_SafetyNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_Recent_Developments_in_SafetyNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    Private Sub OSHA_AccountabilityNumericUpDown_keyup(sender As Object, e As EventArgs) Handles OSHA_AccountabilityNumericUpDown.ValueChanged
        CheckNull()
        CalulateOshaHours()
    End Sub
    ''' <summary>
    ''' Resets every blank OSHA box it lists to text "0" and Value 0, whichever box raised the
    ''' event. This keeps the sum in CalulateOshaHours in step with what the user sees. Any
    ''' exception is swallowed.
    ''' </summary>
    Private Sub CheckNull()
        Try
            ' Controls(1) is the NumericUpDown's inner text box. Its Text can be empty while Value
            ' still holds the previous number.
            If OHSA_Hazzard_RecognitionNumericUpDown.Controls(1).Text = "" Then
                OHSA_Hazzard_RecognitionNumericUpDown.Controls(1).Text = "0"
                OHSA_Hazzard_RecognitionNumericUpDown.Value = 0
            End If
            If OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.Controls(1).Text = "" Then
                OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.Controls(1).Text = "0"
                OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.Value = 0
            End If
            If OSHA_BloodBorn_PathogenNumericUpDown.Controls(1).Text = "" Then
                OSHA_BloodBorn_PathogenNumericUpDown.Controls(1).Text = "0"
                OSHA_BloodBorn_PathogenNumericUpDown.Value = 0
            End If
            If OSHA_Right_To_KnowNumericUpDown.Controls(1).Text = "" Then
                OSHA_Right_To_KnowNumericUpDown.Controls(1).Text = "0"
                OSHA_Right_To_KnowNumericUpDown.Value = 0
            End If
            If OSHA_Work_Place_ViolenceNumericUpDown.Controls(1).Text = "" Then
                OSHA_Work_Place_ViolenceNumericUpDown.Controls(1).Text = "0"
                OSHA_Work_Place_ViolenceNumericUpDown.Value = 0
            End If
            If OSHA_Fire_ExtinguishersNumericUpDown.Controls(1).Text = "" Then
                OSHA_Fire_ExtinguishersNumericUpDown.Controls(1).Text = "0"
                OSHA_Fire_ExtinguishersNumericUpDown.Value = 0
            End If
            If OSHA_BailoutNumericUpDown.Controls(1).Text = "" Then
                OSHA_BailoutNumericUpDown.Controls(1).Text = "0"
                OSHA_BailoutNumericUpDown.Value = 0
            End If
            If OSHA_Responce_SafetyNumericUpDown.Controls(1).Text = "" Then
                OSHA_Responce_SafetyNumericUpDown.Controls(1).Text = "0"
                OSHA_Responce_SafetyNumericUpDown.Value = 0
            End If
            If OSHA_Personal_Protective_EquipmentNumericUpDown.Controls(1).Text = "" Then
                OSHA_Personal_Protective_EquipmentNumericUpDown.Controls(1).Text = "0"
                OSHA_Personal_Protective_EquipmentNumericUpDown.Value = 0
            End If
            If OSHA_Equipment_SafetyNumericUpDown.Controls(1).Text = "" Then
                OSHA_Equipment_SafetyNumericUpDown.Controls(1).Text = "0"
                OSHA_Equipment_SafetyNumericUpDown.Value = 0
            End If
            If OSHA_Fire_Station_SafetyNumericUpDown.Controls(1).Text = "" Then
                OSHA_Fire_Station_SafetyNumericUpDown.Controls(1).Text = "0"
                OSHA_Fire_Station_SafetyNumericUpDown.Value = 0
            End If
            If OSHA_Fire_Scene_SafetyNumericUpDown.Controls(1).Text = "" Then
                OSHA_Fire_Scene_SafetyNumericUpDown.Controls(1).Text = "0"
                OSHA_Fire_Scene_SafetyNumericUpDown.Value = 0
            End If
            If OSHA_Recent_Developments_in_SafetyNumericUpDown.Controls(1).Text = "" Then
                OSHA_Recent_Developments_in_SafetyNumericUpDown.Controls(1).Text = "0"
                OSHA_Recent_Developments_in_SafetyNumericUpDown.Value = 0
            End If
            If OSHA_AccountabilityNumericUpDown.Controls(1).Text = "" Then
                OSHA_AccountabilityNumericUpDown.Controls(1).Text = "0"
                OSHA_AccountabilityNumericUpDown.Value = 0
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' These handlers only recalculate the total. The blank-to-zero reset is done by the _keyup
    ''' handlers above, which listen to the same events.
    ''' </summary>
    Private Sub OSHA_Self_Containd_Breathing_ApparatusNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_BloodBorn_PathogenNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_BloodBorn_PathogenNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_HAZMAT_ResponseNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_HAZMAT_ResponseNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_Right_To_KnowNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_Right_To_KnowNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_Work_Place_ViolenceNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_Work_Place_ViolenceNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_Fire_ExtinguishersNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_Fire_ExtinguishersNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_BailoutNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_BailoutNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OHSA_Hazzard_RecognitionNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OHSA_Hazzard_RecognitionNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_Responce_SafetyNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_Responce_SafetyNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_Personal_Protective_EquipmentNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_Personal_Protective_EquipmentNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_Equipment_SafetyNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_Equipment_SafetyNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_Fire_Station_SafetyNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_Fire_Station_SafetyNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_Fire_Scene_SafetyNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_Fire_Scene_SafetyNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_Recent_Developments_in_SafetyNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_Recent_Developments_in_SafetyNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub

    Private Sub OSHA_AccountabilityNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles OSHA_AccountabilityNumericUpDown.ValueChanged
        CalulateOshaHours()
    End Sub
    ''' <summary>
    ''' Sums the fifteen OSHA boxes into a Double, shows the sum, and sets or clears a warning icon
    ''' on TotalHoursLabel by comparing it with the drill length. For example, boxes of 2, 1.5 and
    ''' 0.5 against a drill length of 3 give 4, which triggers the warning.
    ''' </summary>
    Private Sub CalulateOshaHours()
        Try
            Dim NewHours As Double = OSHA_Self_Containd_Breathing_ApparatusNumericUpDown.Value + OSHA_BloodBorn_PathogenNumericUpDown.Value + OSHA_Right_To_KnowNumericUpDown.Value + OSHA_HAZMAT_ResponseNumericUpDown.Value + OSHA_Work_Place_ViolenceNumericUpDown.Value + OSHA_Fire_ExtinguishersNumericUpDown.Value + OSHA_BailoutNumericUpDown.Value + OHSA_Hazzard_RecognitionNumericUpDown.Value + OSHA_Responce_SafetyNumericUpDown.Value + OSHA_Personal_Protective_EquipmentNumericUpDown.Value + OSHA_Equipment_SafetyNumericUpDown.Value + OSHA_Fire_Station_SafetyNumericUpDown.Value + OSHA_Fire_Scene_SafetyNumericUpDown.Value + OSHA_Recent_Developments_in_SafetyNumericUpDown.Value + OSHA_AccountabilityNumericUpDown.Value
            TotalHoursLabel.Text = NewHours.ToString

            ' The comparison is strictly greater: a total equal to the drill length, such as 3
            ' against 3, clears the warning.
            If NewHours > Drill_Length__hrs_NumericUpDown.Value Then
                WarningProvider1.SetError(TotalHoursLabel, "WARNING total OSHA hours exceeded the drill hours")
            Else
                ' Passing an empty message to SetError removes the icon.
                WarningProvider1.SetError(TotalHoursLabel, "")
            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' When the attendance grid rejects a cell value, the pending edit on its binding source is
    ''' cancelled so the row returns to its last good values. Because this handler exists, the grid
    ''' does not show its own error dialog.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblAttendanceDataGridView.DataError
        Try
            AttendanceBindingSource.CancelEdit()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The same recovery applies to the attendance-link grid, cancelling the edit on
    ''' AttendanceLinkBindingSource.
    ''' </summary>
    Private Sub DataGridView_DataError1(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblAttendanceLinkDataGridView.DataError
        Try
            AttendanceLinkBindingSource.CancelEdit()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the list editor that matches the event type, as a modal dialog.
    ''' </summary>
    Private Sub PicEditDescriptionList_Click(sender As Object, e As EventArgs) Handles PicEditDescriptionList.Click
        Try
            ' The match is exact and case-sensitive text. Any other value, including an empty one,
            ' opens the event description list.
            If Event_TypeComboBox.Text = "Training" Then
                frmTrainingList.ShowDialog()
            Else
                frmEventDescriptionList.ShowDialog()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the instructor list editor as a modal dialog.
    ''' </summary>
    Private Sub PicEditInstructorList_Click(sender As Object, e As EventArgs) Handles PicEditInstructorList.Click
        frmInstructorList.ShowDialog()
    End Sub

#Region "Mouse Enter Enter"
    ''' <summary>
    ''' Each hover handler in this region gives the hovered picture button a FixedSingle border and
    ''' sets the other seven to None, so at most one of the eight shows a border at a time.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            PicUpdateEducation.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicDeleteAttendance.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = BorderStyle.None
            PicAddAttendance1.BorderStyle = BorderStyle.None

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicUpdateEducation.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicDeleteAttendance.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = BorderStyle.None
            PicAddAttendance1.BorderStyle = BorderStyle.None

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicDelete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicUpdateEducation.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicDeleteAttendance.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = BorderStyle.None
            PicAddAttendance1.BorderStyle = BorderStyle.None

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicFind_Mouse_Enter(sender As Object, e As EventArgs) Handles PicFind.MouseEnter
        Try
            PicUpdateEducation.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.FixedSingle
            PicDeleteAttendance.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = BorderStyle.None
            PicAddAttendance1.BorderStyle = BorderStyle.None

        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicAddAttendance_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddAttendance.MouseEnter
        Try
            PicUpdateEducation.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = BorderStyle.FixedSingle
            PicDeleteAttendance.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicAddAttendance1.BorderStyle = BorderStyle.None

        Catch ex As Exception
        End Try
    End Sub
    Private Sub PicAddAttendance1_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddAttendance1.MouseEnter
        Try
            PicUpdateEducation.BorderStyle = BorderStyle.None
            PicAddAttendance1.BorderStyle = BorderStyle.FixedSingle
            PicDeleteAttendance.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = BorderStyle.None

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicDeleteAttendance_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDeleteAttendance.MouseEnter
        Try
            PicUpdateEducation.BorderStyle = BorderStyle.None
            PicDeleteAttendance.BorderStyle = BorderStyle.FixedSingle
            PicAddAttendance.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicAddAttendance1.BorderStyle = BorderStyle.None

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PicUpdateEducation_Mouse_Enter(sender As Object, e As EventArgs) Handles PicUpdateEducation.MouseEnter
        Try
            PicUpdateEducation.BorderStyle = BorderStyle.FixedSingle
            PicDeleteAttendance.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicAddAttendance1.BorderStyle = BorderStyle.None
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This one sets all eight borders to None, so no button stays highlighted.
    ''' </summary>
    Private Sub PicUpdateShare_Mouse_Enter(sender As Object, e As EventArgs)
        Try
            PicUpdateEducation.BorderStyle = BorderStyle.None
            PicDeleteAttendance.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicAddAttendance1.BorderStyle = BorderStyle.None
        Catch ex As Exception
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' Selecting the whole text on focus lets a new time replace the old one as it is typed.
    ''' </summary>
    Private Sub EventStartTime_GotFocus(sender As Object, e As EventArgs) Handles EventStartTime.GotFocus
        EventStartTime.Select(0, EventStartTime.Text.Length)
    End Sub
    ''' <summary>
    ''' The NumericUpDown's Select(start, length) highlights its inner text, so typing replaces the
    ''' current drill length.
    ''' </summary>
    Private Sub Drill_Length__hrs_NumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles Drill_Length__hrs_NumericUpDown.GotFocus
        Drill_Length__hrs_NumericUpDown.Select(0, Drill_Length__hrs_NumericUpDown.Text.Length)
    End Sub

    Private Sub LOSAP_PointsNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles LOSAP_PointsNumericUpDown.GotFocus
        LOSAP_PointsNumericUpDown.Select(0, LOSAP_PointsNumericUpDown.Text.Length)
    End Sub
    ''' <summary>
    ''' Any key press closes an open drop-down. The handler takes a plain EventArgs, so the key
    ''' itself is neither inspected nor suppressed.
    ''' </summary>
    Private Sub DescriptionComboBox_keydown(sender As Object, e As EventArgs) Handles DescriptionComboBox.KeyDown
        ' disable the editing of the combo box
        DescriptionComboBox.DroppedDown = False

    End Sub
    Private Sub InstructorComboBox_Keydown(sender As Object, e As EventArgs) Handles InstructorComboBox.KeyDown
        ' disable the editing of the combo box
        InstructorComboBox.DroppedDown = False
    End Sub
    Private Sub Event_TypeComboBox_keydown(sender As Object, e As EventArgs) Handles Event_TypeComboBox.KeyDown
        ' disable the editing of the combo box
        Event_TypeComboBox.DroppedDown = False
    End Sub

    ''' <summary>
    ''' When the LOSAP points box is emptied, this forces it back to "0" and Value 0, for the same
    ''' reason as the credit-hours box.
    ''' </summary>
    Private Sub LOSAP_PointsNumericUpDown_keyup(sender As Object, e As EventArgs) Handles LOSAP_PointsNumericUpDown.KeyUp
        If LOSAP_PointsNumericUpDown.Controls(1).Text = "" Then
            LOSAP_PointsNumericUpDown.Controls(1).Text = "0"
            LOSAP_PointsNumericUpDown.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' Despite the name, this runs on KeyUp. It applies the same blank-to-zero reset to the drill
    ''' length, which CalulateOshaHours compares against.
    ''' </summary>
    Private Sub Drill_Length__hrs_keyup_ValueChanged(sender As Object, e As EventArgs) Handles Drill_Length__hrs_NumericUpDown.KeyUp
        If Drill_Length__hrs_NumericUpDown.Controls(1).Text = "" Then
            Drill_Length__hrs_NumericUpDown.Controls(1).Text = "0"
            Drill_Length__hrs_NumericUpDown.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Opens the station name list editor as a modal dialog.
    ''' </summary>
    Private Sub PicEditStationList_Click(sender As Object, e As EventArgs) Handles PicEditStationList.Click
        frmStationNameList.ShowDialog()
    End Sub
End Class
