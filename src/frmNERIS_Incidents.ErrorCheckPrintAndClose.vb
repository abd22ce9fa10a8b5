' Validates the incident form, prints its reports and handles the form closing. RunErrorCheck
' returns nothing: it clears and then re-sets messages on ErrorProvider1 and WarningProvider1,
' using field values, panel visibility and the per-module "TabActive" flags. Any caller has to
' read the providers to learn whether problems remain. Both print handlers call SaveIncident
' before opening a report viewer modally, so the report reflects the saved data. On closing, the
' main menu charts are reloaded only when IncidentSaved is True, and the form disposes itself once
' closed.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class frmNERIS_Incidents
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies every validation rule to the current form state in two separate Try blocks. An
    ''' exception in the error rules therefore does not stop the LOSAP warning check from running.
    ''' </summary>
    Sub RunErrorCheck()
        Try
            '*********** CLEAR ALL ERRORS ************
            ErrorProvider1.SetError(LocationComboBox, "")
            ' No rule below ever clears a message; each one only sets one. Without this reset, a
            ' message from an earlier run would stay on a control after the user had fixed the
            ' field.
            ErrorProvider1.SetError(Loc_numberNumericUpDown, "")
            ErrorProvider1.SetError(Street_NameComboBox, "")
            ErrorProvider1.SetError(Cross_SteetComboBox, "")
            ErrorProvider1.SetError(HighwayComboBox, "")
            ErrorProvider1.SetError(DirOfTravelComboBox, "")
            ErrorProvider1.SetError(markerTextBox, "")
            ErrorProvider1.SetError(Nl_siteTextBox, "")
            ErrorProvider1.SetError(CityComboBox, "")
            ErrorProvider1.SetError(StateComboBox, "")
            ErrorProvider1.SetError(ZipCodeComboBox, "")
            ErrorProvider1.SetError(Csop_countyComboBox, "")
            ErrorProvider1.SetError(Csop_countryTextBox, "")
            ErrorProvider1.SetError(IncidentTypeListBox, "")
            ErrorProvider1.SetError(ActionTakenListBox, "")
            ErrorProvider1.SetError(Incident_aid_directionComboBox, "")
            ErrorProvider1.SetError(Incident_aid_typeTextBox, "")
            ErrorProvider1.SetError(MutualAidCheckedListBox, "")
            ErrorProvider1.SetError(AddFireModuleButton, "")
            ErrorProvider1.SetError(Fire_water_supplyComboBox, "")
            ' The appliance list gets its message from WarningProvider1, so it must be cleared on
            ' that provider. Clearing it on ErrorProvider1 would leave the old warning showing.
            WarningProvider1.SetError(FireSuppressionApplianceCheckedListBox, "")
            ErrorProvider1.SetError(Fire_investigation_needComboBox, "")
            ErrorProvider1.SetError(FireInvestigationTypeCheckedListBox, "")
            ErrorProvider1.SetError(Outside_fire_acres_burnedNumericUpDown, "")
            ErrorProvider1.SetError(Outside_fire_causeComboBox, "")
            ErrorProvider1.SetError(Structure_arrival_conditionsComboBox, "")
            ErrorProvider1.SetError(Structure_progression_conditionsComboBox, "")
            ErrorProvider1.SetError(Structure_damageComboBox, "")
            ErrorProvider1.SetError(Structure_floor_of_originNumericUpDown, "")
            ErrorProvider1.SetError(Structure_room_of_originComboBox, "")
            ErrorProvider1.SetError(Structure_fire_causeComboBox, "")
            ErrorProvider1.SetError(AddMedicalModuleButton, "")
            ErrorProvider1.SetError(AddHazMatModuleButton, "")
            ErrorProvider1.SetError(AddEmergingHazardsButton, "")
            ErrorProvider1.SetError(AddFireAlarmModuleButton, "")
            ErrorProvider1.SetError(Smoke_alarm_presenceComboBox, "")
            ErrorProvider1.SetError(Fire_alarm_presenceComboBox, "")
            ErrorProvider1.SetError(AddFireSuppressionButton, "")
            ErrorProvider1.SetError(Fire_suppression_presenceComboBox, "")
            ErrorProvider1.SetError(Cooking_fire_suppression_presenceComboBox, "")
            ErrorProvider1.SetError(AddLocationUseModuleButton, "")
            ErrorProvider1.SetError(Use_type_secondaryTextBox, "")
            ErrorProvider1.SetError(Use_subtype_secondaryTextBox, "")
            ErrorProvider1.SetError(SmokeAlarmTypeCheckedListBox, "")
            ErrorProvider1.SetError(Other_alarm_presenceComboBox, "")
            ErrorProvider1.SetError(OtherAlarmTypeCheckedListBox, "")
            ErrorProvider1.SetError(FireSuppressionTypeCheckedListBox, "")
            ErrorProvider1.SetError(CookingFireSuppressionTypeCheckedListBox, "")

            '*********** LOCATION **********
            If LocationComboBox.Text = "" Then ErrorProvider1.SetError(LocationComboBox, "Location can not be blank")
            ' The location type decides which address parts are required. ADDRESS needs a house
            ' number and a street, INTERSECTION needs the cross street, HIGHWAY needs highway,
            ' direction and marker, and LOCALE needs the site text. A house number of 0 counts as
            ' blank.
            If LocationComboBox.Text = "ADDRESS" And Loc_numberNumericUpDown.Value = 0 Then ErrorProvider1.SetError(Loc_numberNumericUpDown, "Address number can not be blank")
            If LocationComboBox.Text = "ADDRESS" And Street_NameComboBox.Text = "" Then ErrorProvider1.SetError(Street_NameComboBox, "Street Name can not be blank")
            If LocationComboBox.Text = "INTERSECTION" And Cross_SteetComboBox.Text = "" Then ErrorProvider1.SetError(Cross_SteetComboBox, "Street can not be blank")
            If LocationComboBox.Text = "HIGHWAY" And HighwayComboBox.Text = "" Then ErrorProvider1.SetError(HighwayComboBox, "Highway can not be blank")
            If LocationComboBox.Text = "HIGHWAY" And DirOfTravelComboBox.Text = "" Then ErrorProvider1.SetError(DirOfTravelComboBox, "Direction of travel can not be blank")
            If LocationComboBox.Text = "HIGHWAY" And markerTextBox.Text = "" Then ErrorProvider1.SetError(markerTextBox, "Distance marker can not be blank")
            If LocationComboBox.Text = "LOCALE" And Nl_siteTextBox.Text = "" Then ErrorProvider1.SetError(Nl_siteTextBox, "Location can not be blank")
            ' Any non-blank location type also needs city, state, zip, county and country. A blank
            ' location shows only the "Location can not be blank" message, not these five.
            If LocationComboBox.Text <> "" And CityComboBox.Text = "" Then ErrorProvider1.SetError(CityComboBox, "City/Town can not be blank")
            If LocationComboBox.Text <> "" And StateComboBox.Text = "" Then ErrorProvider1.SetError(StateComboBox, "State can not be blank")
            If LocationComboBox.Text <> "" And ZipCodeComboBox.Text = "" Then ErrorProvider1.SetError(ZipCodeComboBox, "Zipcode can not be blank")
            If LocationComboBox.Text <> "" And Csop_countyComboBox.Text = "" Then ErrorProvider1.SetError(Csop_countyComboBox, "County can not be blank")
            If LocationComboBox.Text <> "" And Csop_countryTextBox.Text = "" Then ErrorProvider1.SetError(Csop_countryTextBox, "Country can not be blank")

            '******** INCIDENT ***********
            If IncidentTypeListBox.Items.Count < 1 Then ErrorProvider1.SetError(IncidentTypeListBox, "You must select at 1 to 3 incident types")
            ' Counts the entries in the list, not a selection, and requires 1 to 3 of them. For
            ' example, 0 entries gives "must select" and 4 gives "limited to 3". Both checks
            ' target the same control, but only one of them can be true at a time.
            If IncidentTypeListBox.Items.Count > 3 Then ErrorProvider1.SetError(IncidentTypeListBox, "You are limited to 3 incident types")

            ' Applies the same count rule to actions taken, with a range of 1 to 5.
            If ActionTakenListBox.Items.Count < 1 Then ErrorProvider1.SetError(ActionTakenListBox, "You must select at 1 to 5 actions taken")
            If ActionTakenListBox.Items.Count > 5 Then ErrorProvider1.SetError(ActionTakenListBox, "You are limited to 5 actions taken")

            '************* MUTUAL_AID *************
            If Incident_aid_directionComboBox.Text = "" Then ErrorProvider1.SetError(Incident_aid_directionComboBox, "Mutual-Aid type can not be blank")
            ' The department names are read from the text box, but the message is attached to the
            ' checked list that the user picks from. RECEIVED needs at least one department.
            If Incident_aid_directionComboBox.Text = "RECEIVED" And Incident_aid_department_nameTextBox.Text = "" Then ErrorProvider1.SetError(MutualAidCheckedListBox, "You must select 1 or more departments that you received aid from")
            ' GIVEN needs exactly one department. An empty text triggers this line.
            If Incident_aid_directionComboBox.Text = "GIVEN" And Incident_aid_department_nameTextBox.Text = "" Then ErrorProvider1.SetError(MutualAidCheckedListBox, "You must select 1 deparment that you gave aid to")
            ' A comma in the text is taken to mean more than one department, so "A, B" triggers
            ' this message. Empty text has no comma, so this check cannot conflict with the one
            ' above.
            If Incident_aid_directionComboBox.Text = "GIVEN" And Incident_aid_department_nameTextBox.Text.Contains(",") Then ErrorProvider1.SetError(MutualAidCheckedListBox, "You must select only 1 deparment that you gave aid to")

            '**************** FIRE ***************
            'ALL FIRES
            If AllFiresTabActive = True And AllFiresPanel.Visible = False Then ErrorProvider1.SetError(AddFireModuleButton, "You must complete the fire tab")
            ' These all-fires field checks are not conditioned on AllFiresTabActive or panel
            ' visibility, so they run for every incident.
            If Fire_water_supplyComboBox.Text = "" Then ErrorProvider1.SetError(Fire_water_supplyComboBox, "Water supply can not be blank")
            ' An empty appliance selection only raises a warning. The text of the message states
            ' that no selection is acceptable.
            If Fire_suppression_applianceTextBox.Text = "" Then WarningProvider1.SetError(FireSuppressionApplianceCheckedListBox, "No selection is an acceptable choice")
            If Fire_investigation_needComboBox.Text = "" Then ErrorProvider1.SetError(Fire_investigation_needComboBox, "Investigation can not be blank")
            ' The investigation types are read from the text box, and the message goes on the
            ' checked list.
            If Fire_investigation_typeTextBox.Text = "" Then ErrorProvider1.SetError(FireInvestigationTypeCheckedListBox, "You must select 1 or more investigation type(s)")

            'OUTSIDE FIRE
            If OutsideFirePanel.Visible = True Then
                ' Panel visibility, not a TabActive flag, decides whether the outside-fire cause
                ' is required.
                If Outside_fire_causeComboBox.Text = "" Then ErrorProvider1.SetError(Outside_fire_causeComboBox, "Cause can not be blank")
            End If

            'STRUCTURE FIRE
            If StructureFirePanel.Visible = True Then
                ' Every structure-fire field is required only while the structure fire panel is
                ' visible.
                If Structure_arrival_conditionsComboBox.Text = "" Then ErrorProvider1.SetError(Structure_arrival_conditionsComboBox, "Conditions can not be blank")
                If Structure_progression_conditionsComboBox.Text = "" Then ErrorProvider1.SetError(Structure_progression_conditionsComboBox, "Progression can not be blank")
                If Structure_damageComboBox.Text = "" Then ErrorProvider1.SetError(Structure_damageComboBox, "Dammage can not be blank")
                ' Floor 0 is rejected, so the floor of origin must be set to a non-zero value.
                If Structure_floor_of_originNumericUpDown.Value = 0 Then ErrorProvider1.SetError(Structure_floor_of_originNumericUpDown, "Floor of origin must not be 0")
                If Structure_room_of_originComboBox.Text = "" Then ErrorProvider1.SetError(Structure_room_of_originComboBox, "Room Origin can not be blank")
                If Structure_fire_causeComboBox.Text = "" Then ErrorProvider1.SetError(Structure_fire_causeComboBox, "Cause can not be blank")
            End If

            '************** MEDICAL *************
            If MedicalTabActive = True And MedicalPanel.Visible = False Then ErrorProvider1.SetError(AddMedicalModuleButton, "You must complete the medical tab")


            '************** HAZ-MAT *************
            If HazardsTabActive = True And HazardsPanel.Visible = False Then ErrorProvider1.SetError(AddHazMatModuleButton, "You must complete the HAZ-MAT tab")


            '*********** EMERGING HAZARDS ***********
            If EmergingHazardsTabActive = True And EmergingHazardsPanel.Visible = False Then ErrorProvider1.SetError(AddEmergingHazardsButton, "You must complete the emerging hazards tab")


            '************* FIRE ALARM ************
            If FireAlarmTabActive = True And FireAlarmPanel.Visible = False Then ErrorProvider1.SetError(AddFireAlarmModuleButton, "You must complete the fire alarm tab")
            ' The alarm rules depend on FireAlarmTabActive alone. A type list is required only
            ' when its presence is exactly "PRESENT". For example, smoke alarm "PRESENT" with an
            ' empty Smoke_alarm_typeTextBox sets the message on SmokeAlarmTypeCheckedListBox,
            ' while any other presence value needs no types.
            If FireAlarmTabActive = True And Smoke_alarm_presenceComboBox.Text = "" Then ErrorProvider1.SetError(Smoke_alarm_presenceComboBox, "Smoke alarm presence can not be blank")
            If FireAlarmTabActive = True And Smoke_alarm_presenceComboBox.Text = "PRESENT" And Smoke_alarm_typeTextBox.Text = "" Then ErrorProvider1.SetError(SmokeAlarmTypeCheckedListBox, "You must select 1 or more smoke alarm type(s)")
            ' The fire alarm presence is checked for blank only. No type rule follows for fire
            ' alarms.
            If FireAlarmTabActive = True And Fire_alarm_presenceComboBox.Text = "" Then ErrorProvider1.SetError(Fire_alarm_presenceComboBox, "Fire alarm presence can not be blank")
            If FireAlarmTabActive = True And Other_alarm_presenceComboBox.Text = "" Then ErrorProvider1.SetError(Other_alarm_presenceComboBox, "Other alarm presence can not be blank")
            If FireAlarmTabActive = True And Other_alarm_presenceComboBox.Text = "PRESENT" And Other_alarm_typeTextBox.Text = "" Then ErrorProvider1.SetError(OtherAlarmTypeCheckedListBox, "You must select 1 or more other alarm type(s)")

            '************ FIRE SUPPRESSION *************
            If AutomaticFireSuppressionTabActive = True And AutomaticSuppressionPanel.Visible = False Then ErrorProvider1.SetError(AddFireSuppressionButton, "You must complete the automatic fire suppression tab")
            ' Uses the same presence/type pattern as the alarms, here depending on
            ' AutomaticFireSuppressionTabActive. Types are demanded only when presence is
            ' "PRESENT".
            If AutomaticFireSuppressionTabActive = True And Fire_suppression_presenceComboBox.Text = "" Then ErrorProvider1.SetError(Fire_suppression_presenceComboBox, "Fire suppression presence can not be blank")
            If AutomaticFireSuppressionTabActive = True And Fire_suppression_presenceComboBox.Text = "PRESENT" And Fire_suppression_typeTextBox.Text = "" Then ErrorProvider1.SetError(FireSuppressionTypeCheckedListBox, "You must select 1 or more fire suppression type(s)")
            ' The cooking suppression checks are separate from the general suppression checks. One
            ' can fail while the other passes.
            If AutomaticFireSuppressionTabActive = True And Cooking_fire_suppression_presenceComboBox.Text = "" Then ErrorProvider1.SetError(Cooking_fire_suppression_presenceComboBox, "Cooking fire suppression presence can not be blank")
            If AutomaticFireSuppressionTabActive = True And Cooking_fire_suppression_presenceComboBox.Text = "PRESENT" And Cooking_fire_suppression_typeTextBox.Text = "" Then ErrorProvider1.SetError(CookingFireSuppressionTypeCheckedListBox, "You must select 1 or more cooking fire suppression type(s)")

            '*********** LOCATION USE ***************
            If LocationUseTabActive = True And LocationUsePanel.Visible = False Then ErrorProvider1.SetError(AddLocationUseModuleButton, "You must complete the location use tab")


        Catch ex As Exception
            ' An exception stops the remaining error rules but keeps the messages already set.
            ' Because of that, the providers may show only part of the errors after this message.
            MessageBox.Show(ex.Message, "Error Checking the Incident for Errors", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' The LOSAP rule sits in its own Try, so it still runs after a failure in the error rules.
        Try
            ' Sets or clears the warning on the same line through the Else, which is why this
            ' control is not in the clearing list at the top.
            If LOSAP_Call_TypeComboBox.Text = "" Then WarningProvider1.SetError(LOSAP_Call_TypeComboBox, "LOSAP Type Can not be blank") Else WarningProvider1.SetError(LOSAP_Call_TypeComboBox, "")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Checking the Incident for Warnings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Saves before showing the viewer so the report shows the data as currently entered. If
    ''' SaveIncident throws, the viewer is never opened.
    ''' </summary>
    Private Sub PicPrint_Click(sender As Object, e As EventArgs) Handles PicPrint.Click
        Try
            Call SaveIncident()

            ' ShowDialog blocks until the report viewer is closed.
            frmIncidentReportViewer.ShowDialog()
            ' Runs only after the modal viewer returns, putting the cursor back to the default.
            Cursor = Cursors.Default

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Printing Incident", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads both main menu charts only when IncidentSaved is True, showing the wait cursor while
    ''' they load. The bare Catch swallows any failure and only restores the cursor, so the form
    ''' still closes.
    ''' </summary>
    Private Sub frmNERIS_Incidents_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If IncidentSaved = True Then
                Cursor = Cursors.WaitCursor
                frmMainMenu.LoadCharts()
                frmMainMenu.LoadChartsYearlyTotal()
                Cursor = Cursors.Default
            End If
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub frmNERIS_Incidents_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Try
            ' Disposes the form once it has closed. Any exception from Dispose is ignored.
            Dispose()
        Catch
        End Try
    End Sub

    Private Sub PicPrintRipAndRun_Click(sender As Object, e As EventArgs) Handles PicPrintRipAndRun.Click
        Try
            ' Incident numbers below 100000 leave the handler silently, with no save, no viewer
            ' and no message. For example, 99999 does nothing and 100000 goes ahead.
            If IncidentNumberNumericUpDown.Value < 100000 Then Exit Sub
            ' Saves first so the rip-and-run report reads the current data.
            Call SaveIncident()
            frmRipAndRunReportViewer.ShowDialog()
            Cursor = Cursors.Default

        Catch ex As Exception
            ' Restores the cursor before the message box so the error is not shown under a wait
            ' cursor.
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
