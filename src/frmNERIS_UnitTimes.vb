''' <summary>
''' Shows and saves the time stamps for one unit's response to the incident selected on
''' frmNERIS_Incidents, plus that unit's patient transport times. On load it takes the unit from the
''' current row of the incidents grid, fills the unit-response table by that row's id and calls
''' FormatDates. FormatDates sets one Boolean flag per time field and blanks each picker whose
''' matching text box holds no date. The delete buttons, drop-down handlers and copy buttons then
''' change those flags. The two save buttons read the flags to decide which picker values are sent
''' and which go as Nothing, compute turnout and travel durations, write through the table adapter
''' keyed by customer, incident and unit, refresh the incidents grid and close this form.
''' </summary>
Public Class frmNERIS_UnitTimes
    ''' <summary>
    ''' These three values are copied from frmLogin once, when this form instance is built, so later
    ''' changes on the login form are not picked up here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Set in Load from frmNERIS_Incidents; together with GlobalCustomerID and UnitID it keys both
    ''' update queries.
    ''' </summary>
    Friend CurrentSelectedIncident As String = String.Empty
    ''' <summary>
    ''' Holds the grid value from column 11 and is used only to fill this form's table, while UnitID
    ''' is the key used when saving.
    ''' </summary>
    Friend UnitResponseID As String = String.Empty
    Friend UnitID As String = String.Empty
    ''' <summary>
    ''' Today's date at midnight, taken once when the form instance is built.
    ''' </summary>
    Friend CurrentDate As Date = Now.Date
    ''' <summary>
    ''' Each flag is True when its time field is blank. FormatDates sets them from the text boxes,
    ''' the delete buttons set them True, and the drop-down and copy handlers set them False. The
    ''' save handlers send Nothing for any field whose flag is True, whatever its picker's Value
    ''' holds.
    ''' </summary>
    Dim DispatchedNull As Boolean = False
    Dim EnrouteNull As Boolean = False
    Dim ArrivedNull As Boolean = False
    Dim StagedNull As Boolean = False
    Dim CanceledNull As Boolean = False
    Dim ClearedNull As Boolean = False
    Dim ClosedNull As Boolean = False
    Dim PatientNull As Boolean = False
    Dim EnrouteHospitalNull As Boolean = False
    Dim ArrivedHospitalNull As Boolean = False
    Dim TransferAgencyNull As Boolean = False
    Dim TransferFacilityNull As Boolean = False
    Dim ClearHospitalNull As Boolean = False

    Private Sub frmNERIS_UnitTimes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            CurrentSelectedIncident = frmNERIS_Incidents.CurrentSelectedIncident
            ' If the incidents grid has no current row, CurrentRow is Nothing and this line
            ' throws. The catch shows it as a load error and FormatDates never runs, so the
            ' pickers keep their designer formats and every flag stays False.
            Dim RowIndex = frmNERIS_Incidents.NERIS_mod_unit_responseDataGridView.CurrentRow.Index

            ' Column 11 and column 0 of the selected row give the two ids; Value is an Object
            ' converted to String on assignment.
            UnitResponseID = frmNERIS_Incidents.NERIS_mod_unit_responseDataGridView.Item(11, RowIndex).Value
            UnitID = frmNERIS_Incidents.NERIS_mod_unit_responseDataGridView.Item(0, RowIndex).Value
            NERIS_mod_unit_responseTableAdapter.FillByUnitID(DataDemonDataSet.NERIS_mod_unit_response, GlobalCustomerID, UnitResponseID)


            ' Runs after the fill, so the blank or shown state of each picker follows the text
            ' boxes as they stand once the row is loaded.
            FormatDates()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub SaveUnitResponseTimes_Click(sender As Object, e As EventArgs) Handles SaveUnitResponseTimesButton.Click
        Try
            ' Dispatch and cleared are sent from their pickers only when DispatchedNull and
            ' ClearedNull are False, so a blanked dispatch or cleared field is saved as Nothing.
            Dim DispatchTime = Nothing
            If DispatchedNull = False Then
                DispatchTime = DispatchedDatePicker.Value
            End If
            Dim EnrouteTime = Nothing
            Dim ArrivedTime = Nothing
            Dim StagedTime = Nothing
            Dim CanceledTime = Nothing
            Dim ClearDateTime = Nothing
            If ClearedNull = False Then
                ClearDateTime = ClearedDatePicker.Value
            End If
            ' Only an empty string is rejected; text of spaces alone passes, since ToUpper leaves
            ' it unchanged. Dispatch and cleared have already been read by this point, but nothing
            ' is written before this check.
            Dim ResponseModeIn As String = Response_modeComboBox.Text.ToUpper
            If ResponseModeIn = "" Then
                MessageBox.Show("Response mode can not be blank", "INCIDENT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim ClosedTime = Nothing
            ' Each remaining picker is read only when its flag is False, so a blanked field goes
            ' as Nothing even though the DateTimePicker itself still holds a date.
            If EnrouteNull = False Then
                EnrouteTime = EnrouteDatePicker.Value
            End If

            If ArrivedNull = False Then
                ArrivedTime = ArrivedDatePicker.Value
            End If

            If StagedNull = False Then
                StagedTime = StagedDatePicker.Value
            End If


            If CanceledNull = False Then
                CanceledTime = CanceledDatePicker.Value
            End If


            ' Turnout time is enroute minus dispatch. For example, 14:02:10 to 14:03:40 gives
            ' 00:01:30. If either end is blank, or the subtraction throws, NULL is stored.
            Dim TurnoutTime As TimeSpan?
            Try
                ' And does not short-circuit, but both operands are plain Booleans, so evaluating
                ' both changes nothing. IsDate passes for any Date held in these Object variables.
                If DispatchedNull = False And EnrouteNull = False Then
                    If IsDate(DispatchTime) = True And IsDate(EnrouteTime) = True Then
                        ' The late-bound Subtract on the boxed Date returns a TimeSpan. If enroute
                        ' is earlier than dispatch, say 14:03:00 against 14:05:00, the result is
                        ' minus 00:02:00 and is passed on unchanged, since only an exception turns
                        ' it into NULL.
                        TurnoutTime = EnrouteTime.Subtract(DispatchTime)
                    Else
                        TurnoutTime = Nothing
                    End If
                Else
                    TurnoutTime = Nothing
                End If
            Catch
                TurnoutTime = Nothing
            End Try

            ' Travel time is arrived minus enroute. For example, enroute 14:03:40 and arrived
            ' 14:11:05 give 00:07:25. It is NULL when either end is blank.
            Dim TravelTime As TimeSpan?

            Try
                ' Travel also depends on EnrouteNull, so blanking enroute makes both turnout and
                ' travel NULL.
                If EnrouteNull = False And ArrivedNull = False Then
                    If IsDate(ArrivedTime) = True And IsDate(EnrouteTime) = True Then
                        TravelTime = ArrivedTime.Subtract(EnrouteTime)
                    Else
                        TravelTime = Nothing
                    End If
                Else
                    TravelTime = Nothing
                End If
            Catch
                TravelTime = Nothing
            End Try
            ' Argument order follows the adapter query: seven times, the two durations, the
            ' response mode, then customer, incident and unit as keys. Both durations come from
            ' the values being saved here, not from ones stored earlier.
            NERIS_mod_unit_responseTableAdapter.UpdateTimes(DispatchTime, EnrouteTime, ArrivedTime, CanceledTime, StagedTime, ClearDateTime, ClosedTime, TurnoutTime, TravelTime, ResponseModeIn, GlobalCustomerID, CurrentSelectedIncident, UnitID)
            ' Reloads the incidents form's unit-response rows by incident only when that form's
            ' handle exists, so its grid shows the times just written.
            If frmNERIS_Incidents.IsHandleCreated = True Then
                frmNERIS_Incidents.NERIS_mod_unit_responseTableAdapter.FillByIncidentID(frmNERIS_Incidents.DataDemonDataSet.NERIS_mod_unit_response, GlobalCustomerID, CurrentSelectedIncident)
            End If
            ' Show brings the incidents form forward again, creating its default instance if
            ' needed, before this form closes.
            frmNERIS_Incidents.Show()
            ' Closing raises the Closed handler, which disposes this form.
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Saving Selected Units", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SavePatientTransportTimesButton_Click(sender As Object, e As EventArgs) Handles SavePatientTransportTimesButton.Click
        Try
            ' This first block repeats the unit-times save from SaveUnitResponseTimes_Click but
            ' does not refresh or close; those steps happen only after the transport times are
            ' also saved.
            Dim DispatchTime = Nothing
            If DispatchedNull = False Then
                DispatchTime = DispatchedDatePicker.Value
            End If
            Dim EnrouteTime = Nothing
            Dim ArrivedTime = Nothing
            Dim StagedTime = Nothing
            Dim CanceledTime = Nothing
            Dim ClearDateTime = Nothing
            If ClearedNull = False Then
                ClearDateTime = ClearedDatePicker.Value
            End If
            Dim ResponseModeIn As String = Response_modeComboBox.Text.ToUpper
            If ResponseModeIn = "" Then
                MessageBox.Show("Response mode can not be blank", "INCIDENT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim ClosedTime = Nothing
            If EnrouteNull = False Then
                EnrouteTime = EnrouteDatePicker.Value
            End If

            If ArrivedNull = False Then
                ArrivedTime = ArrivedDatePicker.Value
            End If

            If StagedNull = False Then
                StagedTime = StagedDatePicker.Value
            End If


            If CanceledNull = False Then
                CanceledTime = CanceledDatePicker.Value
            End If


            Dim TurnoutTime As TimeSpan?
            Try
                If DispatchedNull = False And EnrouteNull = False Then
                    If IsDate(DispatchTime) = True And IsDate(EnrouteTime) = True Then
                        TurnoutTime = EnrouteTime.Subtract(DispatchTime)
                    Else
                        TurnoutTime = Nothing
                    End If
                Else
                    TurnoutTime = Nothing
                End If
            Catch
                TurnoutTime = Nothing
            End Try

            Dim TravelTime As TimeSpan?

            Try
                If EnrouteNull = False And ArrivedNull = False Then
                    If IsDate(ArrivedTime) = True And IsDate(EnrouteTime) = True Then
                        TravelTime = ArrivedTime.Subtract(EnrouteTime)
                    Else
                        TravelTime = Nothing
                    End If
                Else
                    TravelTime = Nothing
                End If
            Catch
                TravelTime = Nothing
            End Try


            ' Unit times are committed here, before transport mode is checked below.
            NERIS_mod_unit_responseTableAdapter.UpdateTimes(DispatchTime, EnrouteTime, ArrivedTime, CanceledTime, StagedTime, ClearDateTime, ClosedTime, TurnoutTime, TravelTime, ResponseModeIn, GlobalCustomerID, CurrentSelectedIncident, UnitID)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Saving Selected Units", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Exit Sub keeps a failed unit-times save from going on to the transport update.
            Exit Sub
        End Try


        ' This block runs only if the unit-times block above succeeded. A blank
        ' response mode, however, exits the whole method before transport times are saved.
        Try
            Dim PatientTime = Nothing
            Dim EnrouteHospitalTime = Nothing
            Dim ArrivedHospitalTime = Nothing
            Dim TranserAgencyTime = Nothing
            Dim TransferFacilityTme = Nothing
            Dim ClearHospitalTime = Nothing
            ' Hospital destination is uppercased and may be empty; only transport mode is
            ' required.
            Dim Entered_hospital_destination As String = Hospital_destinationTextBox.Text.ToUpper
            Dim TransportModeIN As String = Transport_modeComboBox.Text.ToUpper
            ' A blank transport mode stops here after the unit times above have already been
            ' written. Those times stay saved while the transport times are not, and this form
            ' stays open.
            If TransportModeIN = "" Then
                MessageBox.Show("Transport mode can not be blank", "INCIDENT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If


            ' Same rule as the unit times: each transport picker is sent only when its flag is
            ' False.
            If EnrouteHospitalNull = False Then
                EnrouteHospitalTime = EnrouteToHospitalDatePicker.Value
            End If

            If ArrivedHospitalNull = False Then
                ArrivedHospitalTime = ArrivedAtHospitalDatePicker.Value
            End If

            If TransferAgencyNull = False Then
                TranserAgencyTime = TransferToAgencyDatePicker.Value
            End If

            If TransferFacilityNull = False Then
                TransferFacilityTme = TransferToFacilityDatePicker.Value
            End If


            If ClearHospitalNull = False Then
                ClearHospitalTime = ClearedFromHospitalDatePicker.Value
            End If

            If PatientNull = False Then
                PatientTime = PatientDatePicker.Value
            End If
            ' PatientTime is read last but goes sixth, after the cleared-from-hospital time; the
            ' three key arguments match those of UpdateTimes.
            NERIS_mod_unit_responseTableAdapter.UpdateTransportTimes(EnrouteHospitalTime, ArrivedHospitalTime, TranserAgencyTime, TransferFacilityTme, ClearHospitalTime, PatientTime, Entered_hospital_destination, TransportModeIN, GlobalCustomerID, CurrentSelectedIncident, UnitID)

            If frmNERIS_Incidents.IsHandleCreated = True Then
                frmNERIS_Incidents.NERIS_mod_unit_responseTableAdapter.FillByIncidentID(frmNERIS_Incidents.DataDemonDataSet.NERIS_mod_unit_response, GlobalCustomerID, CurrentSelectedIncident)
            End If
            frmNERIS_Incidents.Show()
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Saving Selected Units", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    '   The following Subs are to redefine the format of the deleted picture
    Private Sub DeleteEnroute_Click(sender As Object, e As EventArgs) Handles DeleteEnroute.Click
        ' A custom format of spaces hides the date without changing Value; the flag set next is
        ' what makes the save handlers send Nothing. Each delete handler below does the same for
        ' its own picker and flag.
        EnrouteDatePicker.CustomFormat = "          "
        EnrouteNull = True
    End Sub

    Private Sub DeleteArrived_Click(sender As Object, e As EventArgs) Handles DeleteArrived.Click
        ArrivedDatePicker.CustomFormat = "          "
        ArrivedNull = True
    End Sub

    Private Sub DeleteStaged_Click(sender As Object, e As EventArgs) Handles DeleteStaged.Click
        StagedDatePicker.CustomFormat = "          "
        StagedNull = True
    End Sub

    Private Sub DeleteCanceled_Click(sender As Object, e As EventArgs) Handles DeleteCanceled.Click
        CanceledDatePicker.CustomFormat = "          "
        CanceledNull = True
    End Sub

    Private Sub DeletePatient_Click(sender As Object, e As EventArgs) Handles DeletePatient.Click
        PatientDatePicker.CustomFormat = "          "
        PatientNull = True
    End Sub

    Private Sub DeleteEnrouteToHospital_Click(sender As Object, e As EventArgs) Handles DeleteEnrouteToHospital.Click
        EnrouteToHospitalDatePicker.CustomFormat = "          "
        EnrouteHospitalNull = True
    End Sub

    Private Sub DeleteArrivedAtHospital_Click(sender As Object, e As EventArgs) Handles DeleteArrivedAtHospital.Click
        ArrivedAtHospitalDatePicker.CustomFormat = "          "
        ArrivedHospitalNull = True
    End Sub

    Private Sub DeleteTransferAgency_Click(sender As Object, e As EventArgs) Handles DeleteTransferAgency.Click
        TransferToAgencyDatePicker.CustomFormat = "          "
        TransferAgencyNull = True
    End Sub

    Private Sub DeleteTransferFacility_Click1(sender As Object, e As EventArgs) Handles DeleteTransferFacility.Click
        TransferToFacilityDatePicker.CustomFormat = "          "
        TransferFacilityNull = True
    End Sub

    Private Sub DeleteClearFromHospital_Click(sender As Object, e As EventArgs) Handles DeleteClearFromHospital.Click
        ClearedFromHospitalDatePicker.CustomFormat = "          "
        ClearHospitalNull = True
    End Sub

    '   The following Subs are to redefine the format for date picking
    Private Sub DispatchedDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles DispatchedDatePicker.DropDown
        ' These handlers run when a picker's calendar drops down, not on value changes. Dispatch
        ' is the base the other fields are seeded from, so opening it only shows it again and
        ' marks it as set.
        DispatchedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        DispatchedNull = False
    End Sub

    Private Sub EnrouteDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles EnrouteDatePicker.DropDown
        EnrouteDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        ' A field opened from blank starts at the dispatch time rather than whatever hidden date
        ' the picker held. The check has to come before the flag is cleared, or the seeding would
        ' never happen.
        If EnrouteNull = True Then
            EnrouteDatePicker.Value = DispatchedDatePicker.Value
        End If
        EnrouteNull = False
    End Sub

    Private Sub ArrivedDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles ArrivedDatePicker.DropDown
        ArrivedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        If ArrivedNull = True Then
            ArrivedDatePicker.Value = DispatchedDatePicker.Value
        End If
        ArrivedNull = False
    End Sub

    Private Sub StagedDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles StagedDatePicker.DropDown
        StagedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        If StagedNull = True Then
            StagedDatePicker.Value = DispatchedDatePicker.Value
        End If
        StagedNull = False
    End Sub

    Private Sub CanceledDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles CanceledDatePicker.DropDown
        CanceledDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        If CanceledNull = True Then
            CanceledDatePicker.Value = DispatchedDatePicker.Value
        End If
        CanceledNull = False
    End Sub

    Private Sub ClearedDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles ClearedDatePicker.DropDown
        ' Unlike the other fields, a blank cleared time is not seeded from dispatch. ClearedNull
        ' decides whether it is saved.
        ClearedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        ' Because the flag is cleared whenever the calendar opens, the cleared time is saved even
        ' if the user closes the drop-down without choosing a date.
        ClearedNull = False
    End Sub
    Private Sub PatientCareDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles PatientDatePicker.DropDown
        PatientDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        If PatientNull = True Then
            PatientDatePicker.Value = DispatchedDatePicker.Value
        End If
        PatientNull = False
    End Sub

    Private Sub EnrouteToHospitalDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles EnrouteToHospitalDatePicker.DropDown
        EnrouteToHospitalDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        If EnrouteHospitalNull = True Then
            ' Transport fields are seeded from dispatch too; a blank enroute-to-hospital picker
            ' opened after a 14:02:10 dispatch shows 14:02:10 on the dispatch date.
            EnrouteToHospitalDatePicker.Value = DispatchedDatePicker.Value
        End If
        EnrouteHospitalNull = False
    End Sub

    Private Sub ArrivedAtHospitalDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles ArrivedAtHospitalDatePicker.DropDown
        ArrivedAtHospitalDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        If ArrivedHospitalNull = True Then
            ArrivedAtHospitalDatePicker.Value = DispatchedDatePicker.Value
        End If
        ArrivedHospitalNull = False
    End Sub

    Private Sub TransferToAgencyDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles TransferToAgencyDatePicker.DropDown
        TransferToAgencyDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        If TransferAgencyNull = True Then
            TransferToAgencyDatePicker.Value = DispatchedDatePicker.Value
        End If
        TransferAgencyNull = False
    End Sub

    Private Sub TransferToFacilityDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles TransferToFacilityDatePicker.DropDown
        TransferToFacilityDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        If TransferFacilityNull = True Then
            TransferToFacilityDatePicker.Value = DispatchedDatePicker.Value
        End If
        TransferFacilityNull = False
    End Sub

    Private Sub ClearedFromHospitalDatePicker_ValueChanged(sender As Object, e As EventArgs) Handles ClearedFromHospitalDatePicker.DropDown
        ClearedFromHospitalDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
        If ClearHospitalNull = True Then
            ClearedFromHospitalDatePicker.Value = DispatchedDatePicker.Value
        End If
        ClearHospitalNull = False
    End Sub

    '   The following subs are for copying time
    Private Sub CopyDispatchTimePic_Click(sender As Object, e As EventArgs) Handles CopyDispatchTimePic.Click
        Try
            ' Format is set before Value. If the Value assignment throws, the empty Catch leaves
            ' the target shown with its old date while its flag keeps its previous state.
            EnrouteDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            ' The source picker's Value is copied even when that source is blanked, since blanking
            ' only changes its format.
            EnrouteDatePicker.Value = DispatchedDatePicker.Value
            EnrouteNull = False
        Catch
        End Try
    End Sub

    Private Sub CopyEnroutePic_Click(sender As Object, e As EventArgs) Handles CopyEnroutePic.Click
        Try
            ArrivedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            ' Each copy button fills one field from another: dispatch into enroute above, enroute
            ' into arrived here, then arrived into staged and cleared into canceled below.
            ArrivedDatePicker.Value = EnrouteDatePicker.Value
            ArrivedNull = False
        Catch
        End Try
    End Sub

    Private Sub CopyArrivedTimePic_Click(sender As Object, e As EventArgs) Handles CopyArrivedTimePic.Click
        Try
            StagedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            StagedDatePicker.Value = ArrivedDatePicker.Value
            StagedNull = False
        Catch
        End Try
    End Sub

    Private Sub CopyClearedTimePic_Click(sender As Object, e As EventArgs) Handles CopyClearedTimePic.Click
        Try
            CanceledDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            ' Canceled takes the cleared time, not the arrived one.
            CanceledDatePicker.Value = ClearedDatePicker.Value
            CanceledNull = False
        Catch
        End Try
    End Sub

    '   Format the dates
    Private Sub FormatDates()
        ' Each text box is tested with IsDate. A parsable date shows the picker in full and marks
        ' the field set; anything else, including empty text, blanks the picker and marks it null.
        ' An exception partway through leaves the later fields with their previous flags and
        ' formats, and no message is shown.
        Try
            If IsDate(DispatchedTextBox.Text) = True Then
                DispatchedNull = False
                DispatchedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                DispatchedNull = True
                DispatchedDatePicker.CustomFormat = "          "
            End If

            If IsDate(EnrouteTextBox.Text) = True Then
                EnrouteNull = False
                EnrouteDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                EnrouteNull = True
                EnrouteDatePicker.CustomFormat = "          "
            End If

            If IsDate(ArrivedTextBox.Text) = True Then
                ArrivedNull = False
                ArrivedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                ArrivedNull = True
                ArrivedDatePicker.CustomFormat = "          "
            End If


            If IsDate(StagedTextBox.Text) = True Then
                StagedNull = False
                StagedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                StagedNull = True
                StagedDatePicker.CustomFormat = "          "
            End If


            If IsDate(CanceledTextBox.Text) = True Then
                CanceledNull = False
                CanceledDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                CanceledNull = True
                CanceledDatePicker.CustomFormat = "          "
            End If


            If IsDate(ClearedTextBox.Text) = True Then
                ClearedNull = False
                ClearedDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                ClearedNull = True
                ClearedDatePicker.CustomFormat = "          "
            End If


            If IsDate(PatientTextBox.Text) = True Then
                PatientNull = False
                PatientDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                PatientNull = True
                PatientDatePicker.CustomFormat = "          "
            End If

            If IsDate(EnrouteToHospitalTextBox.Text) = True Then
                EnrouteHospitalNull = False
                EnrouteToHospitalDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                EnrouteHospitalNull = True
                EnrouteToHospitalDatePicker.CustomFormat = "          "
            End If

            If IsDate(ArrivedAtHospitalTextBox.Text) = True Then
                ArrivedHospitalNull = False
                ArrivedAtHospitalDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                ArrivedHospitalNull = True
                ArrivedAtHospitalDatePicker.CustomFormat = "          "
            End If

            If IsDate(TransferToAgencyTextBox.Text) = True Then
                TransferAgencyNull = False
                TransferToAgencyDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                TransferAgencyNull = True
                TransferToAgencyDatePicker.CustomFormat = "          "
            End If


            If IsDate(TransferToFacilityTextBox.Text) = True Then
                TransferFacilityNull = False
                TransferToFacilityDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                TransferFacilityNull = True
                TransferToFacilityDatePicker.CustomFormat = "          "
            End If

            If IsDate(ClearedFromHospitalTextBox.Text) = True Then
                ClearHospitalNull = False
                ClearedFromHospitalDatePicker.CustomFormat = "MM/dd/yyyy    HH:mm:ss"
            Else
                ClearHospitalNull = True
                ClearedFromHospitalDatePicker.CustomFormat = "          "
            End If
        Catch
        End Try
    End Sub
    Private Sub frmNERIS_UnitTimes_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed

        Try
            ' Disposing on Closed releases the form and its components; any exception from it is
            ' ignored.
            Me.Dispose()
        Catch
        End Try

    End Sub

End Class
