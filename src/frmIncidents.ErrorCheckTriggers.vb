' Keeps the incident form's error checking current by calling the shared RunErrorCheck routine
' whenever the user edits a field. Combo boxes and the text box use TextChanged, the time fields
' use KeyUp, and the date pickers and up-down controls use ValueChanged, with KeyUp also on many
' up-down boxes. Most NumericUpDown controls also select their whole text on focus and turn an
' emptied entry back into zero on KeyUp, so the displayed text and Value agree. RunErrorCheck
' takes no arguments, so every handler just calls it and the check reads each control's current
' state itself. The last group of handlers gives the toolbar picture boxes a hover border, turning
' it on for the picture under the mouse and off for the other eleven.
Partial Public Class frmIncidents
    Inherits Form

    ''' <summary>
    ''' Runs the form-wide check on each character typed or deleted in the incident number box, so
    ''' any message tied to this field changes while the user types.
    ''' </summary>
    Private Sub IncidentNFIRSTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles IncidentNFIRSTextBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' ComboBox TextChanged fires both when the user types and when picking a list item changes the
    ''' text, so this one handler covers both ways of setting the city.
    ''' </summary>
    Private Sub CityComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles CityComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' The handlers ignore sender and e, so RunErrorCheck is never told which address field changed
    ''' and must re-read all of them on each call.
    ''' </summary>
    Private Sub ZipCodeComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles ZipCodeComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub StateComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles StateComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Street name, location number and cross street follow the same pattern: each edit reruns the
    ''' whole check rather than a field-specific one.
    ''' </summary>
    Private Sub Street_NameComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Street_NameComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub LocNumberPostTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles LocNumberPostTextBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Cross_StreetComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Cross_StreetComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' The primary action and officer fields are checked the same way, on each text change.
    ''' </summary>
    Private Sub Primary_Action_TakenComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Primary_Action_TakenComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub OfficeInChargeComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles OfficeInChargeComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' The four time fields are hooked to KeyUp rather than TextChanged, so these handlers run the
    ''' check once per released key while the user types into them.
    ''' </summary>
    Private Sub DispatchTime_KeyUp(sender As Object, e As System.EventArgs) Handles DispatchTime.KeyUp
        RunErrorCheck()
    End Sub
    Private Sub EnrouteTime_KeyUp(sender As Object, e As System.EventArgs) Handles EnrouteTime.KeyUp
        RunErrorCheck()
    End Sub
    Private Sub OnSceneTime_KeyUp(sender As Object, e As System.EventArgs) Handles OnSceneTime.KeyUp
        RunErrorCheck()
    End Sub
    Private Sub CloseTime_KeyUp(sender As Object, e As System.EventArgs) Handles CloseTime.KeyUp
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' The mutual-aid department and state fields rerun the check on every text change, so any rule
    ''' linking the two fields is re-evaluated as either one is edited.
    ''' </summary>
    Private Sub Thier_FDID_NumberComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Thier_FDID_NumberComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Mutual_Aid_StateComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Mutual_Aid_StateComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Each fire-origin and cause field in this run, from area of origin through human factors,
    ''' calls the same check, so adding a similar field needs one more handler of this shape.
    ''' </summary>
    Private Sub Area_of_Fire_OriginComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Area_of_Fire_OriginComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Heat_SourceComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Heat_SourceComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Item_First_IgnitedComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Item_First_IgnitedComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Type_of_Material_First_IgnitedComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Type_of_Material_First_IgnitedComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Contributing_FactorsComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Contributing_FactorsComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Fire_Suppression_FactorsComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Fire_Suppression_FactorsComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Cause_of_IgnitionComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Cause_of_IgnitionComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Human_FactorsComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Human_FactorsComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Selecting from index 0 for the full text length highlights the whole number when the box
    ''' gains focus, so the first keystroke replaces it. For example, a box showing 0 becomes 5 when
    ''' the user types 5, not 05 or 50.
    ''' </summary>
    Private Sub AgeNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles AgeNumericUpDown.GotFocus
        AgeNumericUpDown.Select(0, AgeNumericUpDown.Text.Length)
    End Sub
    ''' <summary>
    ''' ValueChanged covers changes made with the arrow buttons or by code. The KeyUp handler below
    ''' covers typing, where the shown text can change before Value does.
    ''' </summary>
    Private Sub AgeNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles AgeNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Running the check on KeyUp as well means typed ages are checked on each key release, not
    ''' only once the up-down commits its Value.
    ''' </summary>
    Private Sub AgeNumericUpDown_keyup(sender As Object, e As EventArgs) Handles AgeNumericUpDown.KeyUp
        RunErrorCheck()
    End Sub
    Private Sub GenderComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles GenderComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Structure type, building status and fire spread each rerun the check on every text change.
    ''' </summary>
    Private Sub Structure_TypeComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Structure_TypeComboBox.TextChanged
        RunErrorCheck()
    End Sub

    Private Sub Building_StatusComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Building_StatusComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Fire_SpreadComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Fire_SpreadComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' The story counts use the same three handlers as the age box: select all on focus, and run
    ''' the check on ValueChanged and on KeyUp.
    ''' </summary>
    Private Sub Stories_Above_GradeNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Stories_Above_GradeNumericUpDown.GotFocus
        Stories_Above_GradeNumericUpDown.Select(0, Stories_Above_GradeNumericUpDown.Text.Length)
    End Sub
    Private Sub Stories_Above_GradeNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Stories_Above_GradeNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    Private Sub Stories_Above_GradeNumericUpDown_Keyup(sender As Object, e As System.EventArgs) Handles Stories_Above_GradeNumericUpDown.KeyUp
        RunErrorCheck()
    End Sub
    Private Sub Stories_Below_GradeNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Stories_Below_GradeNumericUpDown.GotFocus
        Stories_Below_GradeNumericUpDown.Select(0, Stories_Below_GradeNumericUpDown.Text.Length)
    End Sub
    Private Sub Stories_Below_GradeNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Stories_Below_GradeNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    Private Sub Stories_Below_GradeNumericUpDown_Keyup(sender As Object, e As System.EventArgs) Handles Stories_Below_GradeNumericUpDown.KeyUp
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Same focus behaviour for the story of origin, so retyping it replaces the old number rather
    ''' than adding to it.
    ''' </summary>
    Private Sub Story_of_Fire_OriginNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Story_of_Fire_OriginNumericUpDown.GotFocus
        Story_of_Fire_OriginNumericUpDown.Select(0, Story_of_Fire_OriginNumericUpDown.Text.Length)
    End Sub
    Private Sub Story_of_Fire_OriginNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Story_of_Fire_OriginNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    Private Sub Story_of_Fire_OriginNumericUpDown_Keyup(sender As Object, e As System.EventArgs) Handles Story_of_Fire_OriginNumericUpDown.KeyUp
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' The building dimension and damage-floor boxes select their full text on focus, like the
    ''' other up-down boxes.
    ''' </summary>
    Private Sub Building_Lenght_FeetNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Building_Lenght_FeetNumericUpDown.GotFocus
        Building_Lenght_FeetNumericUpDown.Select(0, Building_Lenght_FeetNumericUpDown.Text.Length)
    End Sub
    Private Sub Building_Lenght_FeetNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Building_Lenght_FeetNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Controls(1) is the edit box inside the NumericUpDown, and index 0 holds the arrow buttons.
    ''' When every digit is deleted the edit box is empty while Value still holds the last number.
    ''' Writing 0 into the box and setting Value to 0 puts the two back in step.
    ''' </summary>
    Private Sub Building_Lenght_FeetNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Building_Lenght_FeetNumericUpDown.KeyUp
        ' Any exception raised while reaching into the child control or setting Value is caught
        ' and dropped, leaving the box as it was.
        Try
            If Building_Lenght_FeetNumericUpDown.Controls(1).Text = "" Then
                Building_Lenght_FeetNumericUpDown.Controls(1).Text = "0"
                ' Example: Value is 40 and the user backspaces twice. On the second KeyUp the text
                ' becomes 0 and Value drops to 0, which raises ValueChanged and so reruns the
                ' check. If Value was already 0, no ValueChanged is raised and the check does not
                ' run from this step.
                Building_Lenght_FeetNumericUpDown.Value = 0
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Building_Width_FeetNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Building_Width_FeetNumericUpDown.GotFocus
        Building_Width_FeetNumericUpDown.Select(0, Building_Width_FeetNumericUpDown.Text.Length)
    End Sub
    ''' <summary>
    ''' Width changes made with the arrows or by the reset below reach the check through this
    ''' handler.
    ''' </summary>
    Private Sub Building_Width_FeetNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Building_Width_FeetNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Same empty-to-zero reset as the length box. This KeyUp does not call the check itself, so it
    ''' only runs when the reset actually changes Value.
    ''' </summary>
    Private Sub Building_Width_FeetNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Building_Width_FeetNumericUpDown.KeyUp
        Try
            If Building_Width_FeetNumericUpDown.Controls(1).Text = "" Then
                Building_Width_FeetNumericUpDown.Controls(1).Text = "0"
                Building_Width_FeetNumericUpDown.Value = 0
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub Number_of_Floors_with_Minor_DamageNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Number_of_Floors_with_Minor_DamageNumericUpDown.GotFocus
        Number_of_Floors_with_Minor_DamageNumericUpDown.Select(0, Number_of_Floors_with_Minor_DamageNumericUpDown.Text.Length)
    End Sub
    Private Sub Number_of_Floors_with_Minor_DamageNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Number_of_Floors_with_Minor_DamageNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' This reset and the ones for length and width sit inside Try, so a failure here is swallowed
    ''' instead of leaving the handler.
    ''' </summary>
    Private Sub Number_of_Floors_with_Minor_DamageNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Number_of_Floors_with_Minor_DamageNumericUpDown.KeyUp
        Try
            If Number_of_Floors_with_Minor_DamageNumericUpDown.Controls(1).Text = "" Then
                Number_of_Floors_with_Minor_DamageNumericUpDown.Controls(1).Text = "0"
                Number_of_Floors_with_Minor_DamageNumericUpDown.Value = 0
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Number_of_Floors_with_Significant_DamageNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Number_of_Floors_with_Significant_DamageNumericUpDown.GotFocus
        Number_of_Floors_with_Significant_DamageNumericUpDown.Select(0, Number_of_Floors_with_Significant_DamageNumericUpDown.Text.Length)
    End Sub
    Private Sub Number_of_Floors_with_Significant_DamageNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Number_of_Floors_with_Significant_DamageNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Same reset without a Try block, so an exception thrown while resetting this box leaves the
    ''' KeyUp handler.
    ''' </summary>
    Private Sub Number_of_Floors_with_Significant_DamageNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Number_of_Floors_with_Significant_DamageNumericUpDown.KeyUp
        If Number_of_Floors_with_Significant_DamageNumericUpDown.Controls(1).Text = "" Then
            Number_of_Floors_with_Significant_DamageNumericUpDown.Controls(1).Text = "0"
            Number_of_Floors_with_Significant_DamageNumericUpDown.Value = 0
        End If
    End Sub
    Private Sub Number_of_Floors_with_Heavy_DamageNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Number_of_Floors_with_Heavy_DamageNumericUpDown.GotFocus
        Number_of_Floors_with_Heavy_DamageNumericUpDown.Select(0, Number_of_Floors_with_Heavy_DamageNumericUpDown.Text.Length)
    End Sub
    Private Sub Number_of_Floors_with_Heavy_DamageNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Number_of_Floors_with_Heavy_DamageNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Heavy and extreme damage floors repeat the reset. A cleared box reads as zero floors, not as
    ''' the previous count.
    ''' </summary>
    Private Sub Number_of_Floors_with_Heavy_DamageNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Number_of_Floors_with_Heavy_DamageNumericUpDown.KeyUp
        If Number_of_Floors_with_Heavy_DamageNumericUpDown.Controls(1).Text = "" Then
            Number_of_Floors_with_Heavy_DamageNumericUpDown.Controls(1).Text = "0"
            Number_of_Floors_with_Heavy_DamageNumericUpDown.Value = 0
        End If
    End Sub
    Private Sub Number_of_Floors_with_Extreme_DamageNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Number_of_Floors_with_Extreme_DamageNumericUpDown.GotFocus
        Number_of_Floors_with_Extreme_DamageNumericUpDown.Select(0, Number_of_Floors_with_Extreme_DamageNumericUpDown.Text.Length)
    End Sub
    Private Sub Number_of_Floors_with_Extreme_DamageNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Number_of_Floors_with_Extreme_DamageNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    Private Sub Number_of_Floors_with_Extreme_DamageNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Number_of_Floors_with_Extreme_DamageNumericUpDown.KeyUp
        If Number_of_Floors_with_Extreme_DamageNumericUpDown.Controls(1).Text = "" Then
            Number_of_Floors_with_Extreme_DamageNumericUpDown.Controls(1).Text = "0"
            Number_of_Floors_with_Extreme_DamageNumericUpDown.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' The dollar fields (property and content loss, and pre-incident property and content value)
    ''' follow the same three-handler pattern: select all on focus, check on ValueChanged, and reset
    ''' an emptied box to 0 on KeyUp.
    ''' </summary>
    Private Sub Property_LossNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Property_LossNumericUpDown.GotFocus
        Property_LossNumericUpDown.Select(0, Property_LossNumericUpDown.Text.Length)
    End Sub
    Private Sub Property_LossNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Property_LossNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Because an emptied loss box is forced to 0, the check and anything reading Value see a zero
    ''' loss, never a number the user has already erased.
    ''' </summary>
    Private Sub Property_LossNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Property_LossNumericUpDown.KeyUp
        If Property_LossNumericUpDown.Controls(1).Text = "" Then
            Property_LossNumericUpDown.Controls(1).Text = "0"
            Property_LossNumericUpDown.Value = 0
        End If
    End Sub
    Private Sub Content_LossNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Content_LossNumericUpDown.GotFocus
        Content_LossNumericUpDown.Select(0, Content_LossNumericUpDown.Text.Length)
    End Sub
    Private Sub Content_LossNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Content_LossNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    Private Sub Content_LossNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Content_LossNumericUpDown.KeyUp
        If Content_LossNumericUpDown.Controls(1).Text = "" Then
            Content_LossNumericUpDown.Controls(1).Text = "0"
            Content_LossNumericUpDown.Value = 0
        End If
    End Sub
    Private Sub Pre_Incident_Property_ValueNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Pre_Incident_Property_ValueNumericUpDown.GotFocus
        Pre_Incident_Property_ValueNumericUpDown.Select(0, Pre_Incident_Property_ValueNumericUpDown.Text.Length)
    End Sub
    Private Sub Pre_Incident_Property_ValueNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Pre_Incident_Property_ValueNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Pre-incident values get the same reset, so a cleared value box cannot keep its previous
    ''' amount in Value.
    ''' </summary>
    Private Sub Pre_Incident_Property_ValueNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Pre_Incident_Property_ValueNumericUpDown.KeyUp
        If Pre_Incident_Property_ValueNumericUpDown.Controls(1).Text = "" Then
            Pre_Incident_Property_ValueNumericUpDown.Controls(1).Text = "0"
            Pre_Incident_Property_ValueNumericUpDown.Value = 0
        End If
    End Sub
    Private Sub Pre_Incident_Content_ValueNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Pre_Incident_Content_ValueNumericUpDown.GotFocus
        Pre_Incident_Content_ValueNumericUpDown.Select(0, Pre_Incident_Content_ValueNumericUpDown.Text.Length)
    End Sub
    Private Sub Pre_Incident_Content_ValueNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Pre_Incident_Content_ValueNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    Private Sub Pre_Incident_Content_ValueNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Pre_Incident_Content_ValueNumericUpDown.KeyUp
        If Pre_Incident_Content_ValueNumericUpDown.Controls(1).Text = "" Then
            Pre_Incident_Content_ValueNumericUpDown.Controls(1).Text = "0"
            Pre_Incident_Content_ValueNumericUpDown.Value = 0
        End If
    End Sub
    Private Sub Apparatus_SupressionNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Apparatus_SupressionNumericUpDown.GotFocus
        Apparatus_SupressionNumericUpDown.Select(0, Apparatus_SupressionNumericUpDown.Text.Length)
    End Sub
    Private Sub Apparatus_SupressionNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Apparatus_SupressionNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Unlike the building and loss boxes, the apparatus and personnel KeyUp handlers call the
    ''' check themselves after the reset. Example: Value is 3 and the user clears the box. The reset
    ''' sets Value to 0, ValueChanged runs the check once, and the direct call below runs it a
    ''' second time.
    ''' </summary>
    Private Sub Apparatus_SupressionNumericUpDown_Keyup(sender As Object, e As EventArgs) Handles Apparatus_SupressionNumericUpDown.KeyUp
        If Apparatus_SupressionNumericUpDown.Controls(1).Text = "" Then
            Apparatus_SupressionNumericUpDown.Controls(1).Text = "0"
            Apparatus_SupressionNumericUpDown.Value = 0
        End If
        ' This direct call makes a typed count be checked on each key release even when Value has
        ' not yet changed.
        RunErrorCheck()
    End Sub
    Private Sub Apparatus_EMSNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Apparatus_EMSNumericUpDown.GotFocus
        Apparatus_EMSNumericUpDown.Select(0, Apparatus_EMSNumericUpDown.Text.Length)
    End Sub
    Private Sub Apparatus_EMSNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Apparatus_EMSNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' EMS apparatus repeats the reset-then-check sequence of the suppression count.
    ''' </summary>
    Private Sub Apparatus_EMSNumericUpDown_Keyup(sender As Object, e As EventArgs) Handles Apparatus_EMSNumericUpDown.KeyUp
        If Apparatus_EMSNumericUpDown.Controls(1).Text = "" Then
            Apparatus_EMSNumericUpDown.Controls(1).Text = "0"
            Apparatus_EMSNumericUpDown.Value = 0
        End If
        RunErrorCheck()
    End Sub
    Private Sub Apparatus_OtherNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Apparatus_OtherNumericUpDown.GotFocus
        Apparatus_OtherNumericUpDown.Select(0, Apparatus_OtherNumericUpDown.Text.Length)
    End Sub
    Private Sub Apparatus_OtherNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Apparatus_OtherNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Other apparatus follows the same sequence, so all three apparatus counts behave alike on
    ''' typing.
    ''' </summary>
    Private Sub Apparatus_OtherNumericUpDown_Keyup(sender As Object, e As EventArgs) Handles Apparatus_OtherNumericUpDown.KeyUp
        If Apparatus_OtherNumericUpDown.Controls(1).Text = "" Then
            Apparatus_OtherNumericUpDown.Controls(1).Text = "0"
            Apparatus_OtherNumericUpDown.Value = 0
        End If
        RunErrorCheck()
    End Sub
    Private Sub Personel_SupressionNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Personel_SupressionNumericUpDown.GotFocus
        Personel_SupressionNumericUpDown.Select(0, Personel_SupressionNumericUpDown.Text.Length)
    End Sub
    Private Sub Personel_SupressionNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Personel_SupressionNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' The personnel counts repeat the apparatus pattern: reset an emptied box to 0, then run the
    ''' check directly.
    ''' </summary>
    Private Sub Personel_SupressionNumericUpDown_Keyup(sender As Object, e As EventArgs) Handles Personel_SupressionNumericUpDown.KeyUp
        If Personel_SupressionNumericUpDown.Controls(1).Text = "" Then
            Personel_SupressionNumericUpDown.Controls(1).Text = "0"
            Personel_SupressionNumericUpDown.Value = 0
        End If
        RunErrorCheck()
    End Sub
    Private Sub Personel_EMSNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Personel_EMSNumericUpDown.GotFocus
        Personel_EMSNumericUpDown.Select(0, Personel_EMSNumericUpDown.Text.Length)
    End Sub
    Private Sub Personel_EMSNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Personel_EMSNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    Private Sub Personel_EMSNumericUpDown_Keyup(sender As Object, e As EventArgs) Handles Personel_EMSNumericUpDown.KeyUp
        If Personel_EMSNumericUpDown.Controls(1).Text = "" Then
            Personel_EMSNumericUpDown.Controls(1).Text = "0"
            Personel_EMSNumericUpDown.Value = 0
        End If
        RunErrorCheck()
    End Sub
    Private Sub Personel_OtherNumericUpDown_GotFocus(sender As Object, e As System.EventArgs) Handles Personel_OtherNumericUpDown.GotFocus
        Personel_OtherNumericUpDown.Select(0, Personel_OtherNumericUpDown.Text.Length)
    End Sub
    Private Sub Personel_OtherNumericUpDown_ValueChanged(sender As Object, e As System.EventArgs) Handles Personel_OtherNumericUpDown.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Last of the six resource counts. Each of them ends its KeyUp with a check, whether or not
    ''' the reset fired.
    ''' </summary>
    Private Sub Personel_OtherNumericUpDown_Keyup(sender As Object, e As EventArgs) Handles Personel_OtherNumericUpDown.KeyUp
        If Personel_OtherNumericUpDown.Controls(1).Text = "" Then
            Personel_OtherNumericUpDown.Controls(1).Text = "0"
            Personel_OtherNumericUpDown.Value = 0
        End If
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' A DateTimePicker raises ValueChanged whenever its date changes, whether it is picked from
    ''' the calendar or edited in place, so each of the four incident dates reruns the check.
    ''' </summary>
    Private Sub DispatchDate_ValueChanged(sender As Object, e As System.EventArgs) Handles DispatchDate.ValueChanged
        RunErrorCheck()
    End Sub
    Private Sub EnrouteDate_ValueChanged(sender As Object, e As System.EventArgs) Handles EnrouteDate.ValueChanged
        RunErrorCheck()
    End Sub
    Private Sub OnSceneDate_ValueChanged(sender As Object, e As System.EventArgs) Handles OnSceneDate.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' The close date reruns the check like the other dates, so any rule comparing dispatch, en
    ''' route, on-scene and close values is re-evaluated on each change.
    ''' </summary>
    Private Sub CloseDate_ValueChanged(sender As Object, e As System.EventArgs) Handles CloseDate.ValueChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' The user does not edit a label; this runs the check whenever code assigns new text to the
    ''' personnel total label.
    ''' </summary>
    Private Sub TotalPersonnelValueLabel_TextChanged(sender As Object, e As System.EventArgs) Handles TotalPersonnelValueLabel.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' The equipment fields (involved, power source, portability) rerun the check on every text
    ''' change.
    ''' </summary>
    Private Sub Equipment_InvolvedComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Equipment_InvolvedComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Equipment_Power_SourceComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Equipment_Power_SourceComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Equipment_PortabilityComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Equipment_PortabilityComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Mobile property type is the last combo box here that is wired to the check.
    ''' </summary>
    Private Sub Mobile_Property_TypeComboBox_TextChanged(sender As Object, e As System.EventArgs) Handles Mobile_Property_TypeComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' This group of up-down boxes only gets the empty-to-zero reset on KeyUp. The handler itself
    ''' calls nothing after the reset.
    ''' </summary>
    Private Sub Wildland_Acres_BurnedNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Wildland_Acres_BurnedNumericUpDown.KeyUp
        If Wildland_Acres_BurnedNumericUpDown.Controls(1).Text = "" Then
            Wildland_Acres_BurnedNumericUpDown.Controls(1).Text = "0"
            Wildland_Acres_BurnedNumericUpDown.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' Residential units and buildings involved reset an emptied entry to 0, so Value never keeps a
    ''' count the user has erased.
    ''' </summary>
    Private Sub Number_of_Residential_Units_in_BuildingNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Number_of_Residential_Units_in_BuildingNumericUpDown.KeyUp
        If Number_of_Residential_Units_in_BuildingNumericUpDown.Controls(1).Text = "" Then
            Number_of_Residential_Units_in_BuildingNumericUpDown.Controls(1).Text = "0"
            Number_of_Residential_Units_in_BuildingNumericUpDown.Value = 0
        End If
    End Sub
    Private Sub Number_of_Buildings_InvolvedNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Number_of_Buildings_InvolvedNumericUpDown.KeyUp
        If Number_of_Buildings_InvolvedNumericUpDown.Controls(1).Text = "" Then
            Number_of_Buildings_InvolvedNumericUpDown.Controls(1).Text = "0"
            Number_of_Buildings_InvolvedNumericUpDown.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' The code reads Value and Controls(1) on this control, so it is handled like the up-down
    ''' boxes: an emptied entry becomes 0.
    ''' </summary>
    Private Sub UN_NumberTextBox_keyup(sender As Object, e As EventArgs) Handles UN_NumberTextBox.KeyUp
        If UN_NumberTextBox.Controls(1).Text = "" Then
            UN_NumberTextBox.Controls(1).Text = "0"
            UN_NumberTextBox.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' Container capacity and amount released get the same reset and no direct check.
    ''' </summary>
    Private Sub Container_CapacityNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Container_CapacityNumericUpDown.KeyUp
        If Container_CapacityNumericUpDown.Controls(1).Text = "" Then
            Container_CapacityNumericUpDown.Controls(1).Text = "0"
            Container_CapacityNumericUpDown.Value = 0
        End If
    End Sub
    Private Sub Amount_ReleasedNumericUpDown_keyup(sender As Object, e As EventArgs) Handles Amount_ReleasedNumericUpDown.KeyUp
        If Amount_ReleasedNumericUpDown.Controls(1).Text = "" Then
            Amount_ReleasedNumericUpDown.Controls(1).Text = "0"
            Amount_ReleasedNumericUpDown.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' On hover this picture gets a single-line border and the other eleven toolbar pictures get
    ''' none, so after any of these handlers runs the border marks only the picture that was last
    ''' entered.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicSave.MouseEnter
        ' BorderStyle here is the Windows Forms enum, the same one written out in full for the
        ' attendance pictures. The Try drops any exception raised while setting the borders.
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicCheckErrors.BorderStyle = BorderStyle.None
            PicMapView.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicIncidentImporter1.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicDeleteAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicAddAttendance1.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicPrintAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same hover logic with the add picture as the highlighted one, and the rest, including save,
    ''' cleared.
    ''' </summary>
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicCheckErrors.BorderStyle = BorderStyle.None
            PicMapView.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicIncidentImporter1.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicDeleteAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicAddAttendance1.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicPrintAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Highlights the delete picture and clears the same eleven others.
    ''' </summary>
    Private Sub PicDelete_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicCheckErrors.BorderStyle = BorderStyle.None
            PicMapView.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicIncidentImporter1.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicDeleteAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicAddAttendance1.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicPrintAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Highlights the check-errors picture and clears the rest of the toolbar set.
    ''' </summary>
    Private Sub PicCheckErrors_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicCheckErrors.MouseEnter
        Try
            PicCheckErrors.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicMapView.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicIncidentImporter1.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicDeleteAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicAddAttendance1.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicPrintAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Highlights the map view picture. The ordering of the None assignments has no effect, since
    ''' each targets a different control.
    ''' </summary>
    Private Sub PicMapView_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicMapView.MouseEnter
        Try
            PicMapView.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicCheckErrors.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicIncidentImporter1.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicDeleteAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicAddAttendance1.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicPrintAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Named for a report but wired to PicPrint's MouseEnter, so it gives the print picture its
    ''' hover border and clears the others.
    ''' </summary>
    Private Sub PicReport_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicPrint.MouseEnter
        Try
            PicPrint.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicCheckErrors.BorderStyle = BorderStyle.None
            PicMapView.BorderStyle = BorderStyle.None
            PicIncidentImporter1.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicAddAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicDeleteAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicAddAttendance1.BorderStyle = System.Windows.Forms.BorderStyle.None
            PicPrintAttendance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Catch
        End Try
    End Sub
End Class
