' Keeps the sprinkler and hazardous-material radio buttons on the incident form in step with text
' boxes that hold each answer as a one-character code. Each CheckedChanged handler writes its code
' into the matching text box when its button becomes checked, and some of them also show or hide
' the panels and labels that depend on that answer. The two Load routines work the other way: they
' read the stored codes and check the matching buttons, and checking a button raises the same
' handlers, which write the code back. The hazmat handlers also call RunErrorCheck.
' LoadHazMatRadioButtons and the combo box TextChanged handlers share ErrorProvider2 to flag
' chemical release details that are blank or not in the list.
Partial Public Class frmIncidents
    Inherits Form

#Region "Variables"

#End Region

#Region "Form Routines"

#Region "Load and Close"


#End Region

#End Region

#Region "LoadRadioButtons"

#Region "Sprinklers"

    ''' <summary>
    ''' Sets operation code "0". Besides storing the code, it hides the failure-reason panel and its
    ''' label. The only step in this file that shows that panel is operation code "4" in
    ''' LoadSprinklerRadioButtons. Nothing runs when this button is unchecked, so moving away from
    ''' this option does not bring the panel back.
    ''' </summary>
    Private Sub SprinklerOtherRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SprinklerOtherRadioButton.CheckedChanged

        ' Any exception is caught and dropped, so the form keeps running with whatever part of the
        ' update had already been applied.
        Try
            If SprinklerOtherRadioButton.Checked = True Then

                ' LoadSprinklerRadioButtons maps the stored code "0" back to this button, so the
                ' value written here and the value tested there must stay the same string.
                Sprinkler_OperationTextBox.Text = "0"
                PanelSystemFailure.Visible = False
                LabelSystemFailure.Visible = False

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets operation code "9" in the same way as code "0": the code goes into
    ''' Sprinkler_OperationTextBox, and the failure panel and its label are hidden.
    ''' </summary>
    Private Sub OperationUnderminedRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles OperationUnderminedRadioButton.CheckedChanged

        Try
            ' Unchecking a button also raises CheckedChanged. The test on Checked makes that event
            ' do nothing, so only the newly selected button writes its code.
            If OperationUnderminedRadioButton.Checked = True Then

                Sprinkler_OperationTextBox.Text = "9"
                PanelSystemFailure.Visible = False
                LabelSystemFailure.Visible = False

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The failure-reason handlers from here on only write their code into Sprinkler_FailureTextBox
    ''' and leave panel visibility alone. The buttons use codes "1" to "8" in order, and the last
    ''' two use "0" and "9".
    ''' </summary>
    Private Sub SystemOffRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SystemOffRadioButton.CheckedChanged

        Try
            If SystemOffRadioButton.Checked = True Then

                Sprinkler_FailureTextBox.Text = "1"


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub NotEnoughAgentRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles NotEnoughAgentRadioButton.CheckedChanged

        Try
            If NotEnoughAgentRadioButton.Checked = True Then

                Sprinkler_FailureTextBox.Text = "2"


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub DidNotReachFireRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles DidNotReachFireRadioButton.CheckedChanged

        Try
            If DidNotReachFireRadioButton.Checked = True Then

                Sprinkler_FailureTextBox.Text = "3"


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub InapproporiateRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles InapproporiateRadioButton.CheckedChanged

        Try
            If InapproporiateRadioButton.Checked = True Then

                Sprinkler_FailureTextBox.Text = "4"


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub FireNotInAreaRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles FireNotInAreaRadioButton.CheckedChanged

        Try
            If FireNotInAreaRadioButton.Checked = True Then

                Sprinkler_FailureTextBox.Text = "5"


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub SystemDamagedRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SystemDamagedRadioButton.CheckedChanged

        Try
            If SystemDamagedRadioButton.Checked = True Then

                Sprinkler_FailureTextBox.Text = "6"


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub LackOfMaintenanceRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles LackOfMaintenanceRadioButton.CheckedChanged

        Try
            If LackOfMaintenanceRadioButton.Checked = True Then

                Sprinkler_FailureTextBox.Text = "7"


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ManualInterventionRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles ManualInterventionRadioButton.CheckedChanged

        Try
            If ManualInterventionRadioButton.Checked = True Then

                Sprinkler_FailureTextBox.Text = "8"


            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The "other" reason stores "0". LoadSprinklerRadioButtons reads this same string back to
    ''' reselect the button.
    ''' </summary>
    Private Sub OtherSprinklerFailureRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles OtherSprinklerFailureRadioButton.CheckedChanged

        Try
            If OtherSprinklerFailureRadioButton.Checked = True Then

                Sprinkler_FailureTextBox.Text = "0"


            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The undetermined reason stores "9", which is the value LoadSprinklerRadioButtons matches for
    ''' this button, so both places must keep the same string.
    ''' </summary>
    Private Sub UndetermindSprinklerFailureRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles UndetermindSprinklerFailureRadioButton.CheckedChanged

        Try
            If UndetermindSprinklerFailureRadioButton.Checked = True Then

                Sprinkler_FailureTextBox.Text = "9"


            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the sprinkler radio buttons from four stored codes, in this order: presence, system
    ''' type, operation and failure reason. Each test is a separate If rather than ElseIf. That
    ''' works because each text box holds one value. Setting Checked = True on a button that was not
    ''' already checked raises its handler. For the operation and failure buttons handled in this
    ''' file, that handler writes back the same code, so the later tests in the same group still see
    ''' unchanged text.
    ''' </summary>
    Sub LoadSprinklerRadioButtons()

        Try

            ' Presence codes "1" and "2" show the type and operation panels but leave the failure
            ' panel as it was. The failure panel is shown later only if the operation code is "4".
            ' A blank or unlisted presence code changes no visibility and falls through to the
            ' other groups.
            If Sprinkler_PresentTextBox.Text = "1" Then
                SprinklerPresentRadioButton.Checked = True
                PanelSprinklerType.Visible = True
                LabelTypeOfSystem.Visible = True
                PanelSprinklerOperation.Visible = True
                LabelSprinklerOperation.Visible = True
            End If

            If Sprinkler_PresentTextBox.Text = "2" Then
                PartialSystemPresentRadioButton.Checked = True
                PanelSprinklerType.Visible = True
                LabelTypeOfSystem.Visible = True
                PanelSprinklerOperation.Visible = True
                LabelSprinklerOperation.Visible = True
            End If

            ' Codes "3" and "9" hide all three dependent panels and leave the routine at once. The
            ' type, operation and failure buttons therefore keep whatever state they had before
            ' the call. For example, presence "3" with a stored type of "1" leaves
            ' WetPipeRadioButton untouched.
            If Sprinkler_PresentTextBox.Text = "3" Then
                NoSprinklersPresentRadioButton.Checked = True
                PanelSprinklerType.Visible = False
                LabelTypeOfSystem.Visible = False
                PanelSprinklerOperation.Visible = False
                LabelSprinklerOperation.Visible = False
                PanelSystemFailure.Visible = False
                LabelSystemFailure.Visible = False
                Exit Sub 'why did i put this line in? to get out of the sub where every other value is entered to the screen? what if there is a blank value put in afterwards?

            End If

            ' Handled the same way as code "3": every dependent panel and label is hidden, and the
            ' remaining groups are skipped.
            If Sprinkler_PresentTextBox.Text = "9" Then
                UndetermindSpriklerPresentRadioButton.Checked = True
                PanelSprinklerType.Visible = False
                LabelTypeOfSystem.Visible = False
                PanelSprinklerOperation.Visible = False
                LabelSprinklerOperation.Visible = False
                PanelSystemFailure.Visible = False
                LabelSystemFailure.Visible = False
                Exit Sub 'why did i put this line in? to get out of the sub where every other value is entered to the screen? what if there is a blank value put in afterwards?

            End If

            ' System type codes select buttons for "1" to "7", then "0" and "9". This group only
            ' selects a button and never touches panel visibility.
            If Sprinkler_TypeTextBox.Text = "1" Then
                WetPipeRadioButton.Checked = True
            End If
            If Sprinkler_TypeTextBox.Text = "2" Then
                DryPipeRadioButton.Checked = True
            End If
            If Sprinkler_TypeTextBox.Text = "3" Then
                OtherSprinklerRadioButton.Checked = True
            End If
            If Sprinkler_TypeTextBox.Text = "4" Then
                DryChemRadioButton.Checked = True
            End If
            If Sprinkler_TypeTextBox.Text = "5" Then
                FoamRadioButton.Checked = True
            End If
            If Sprinkler_TypeTextBox.Text = "6" Then
                HallogenRadioButton.Checked = True
            End If
            If Sprinkler_TypeTextBox.Text = "7" Then
                CarbonDioxideRadioButton.Checked = True
            End If
            If Sprinkler_TypeTextBox.Text = "0" Then
                SpecialHazardRadioButton.Checked = True
            End If
            If Sprinkler_TypeTextBox.Text = "9" Then
                SprinklerTypeUndeterminedRadioButton.Checked = True
            End If

            ' Operation codes "1", "2" and "3" only select a button here. Code "4" also shows the
            ' failure panel and label, and it is the only path in this file that makes them
            ' visible.
            If Sprinkler_OperationTextBox.Text = "1" Then
                EffectiveRadioButton.Checked = True
            End If
            If Sprinkler_OperationTextBox.Text = "2" Then
                SystemNotEffectiveRadioButton.Checked = True
            End If
            If Sprinkler_OperationTextBox.Text = "3" Then
                FireTooSmallRadioButton.Checked = True
            End If
            If Sprinkler_OperationTextBox.Text = "4" Then
                SprinklerFailedToOperateRadioButton.Checked = True
                PanelSystemFailure.Visible = True
                LabelSystemFailure.Visible = True
            End If
            ' Checking SprinklerOtherRadioButton, or OperationUnderminedRadioButton below, raises
            ' its handler if the button was not already checked. That handler rewrites the same
            ' code and hides the failure panel, even if the panel was left visible from an earlier
            ' state of the form.
            If Sprinkler_OperationTextBox.Text = "0" Then
                SprinklerOtherRadioButton.Checked = True
            End If
            If Sprinkler_OperationTextBox.Text = "9" Then
                OperationUnderminedRadioButton.Checked = True
            End If

            ' Failure codes are applied even when the operation code is not "4". A stored reason
            ' can therefore select its button while its panel stays hidden. For example, operation
            ' "1" with failure "6" checks SystemDamagedRadioButton behind a hidden panel.
            If Sprinkler_FailureTextBox.Text = "1" Then
                SystemOffRadioButton.Checked = True
            End If
            If Sprinkler_FailureTextBox.Text = "2" Then
                NotEnoughAgentRadioButton.Checked = True
            End If
            If Sprinkler_FailureTextBox.Text = "3" Then
                DidNotReachFireRadioButton.Checked = True
            End If
            If Sprinkler_FailureTextBox.Text = "4" Then
                InapproporiateRadioButton.Checked = True
            End If
            If Sprinkler_FailureTextBox.Text = "5" Then
                FireNotInAreaRadioButton.Checked = True
            End If
            If Sprinkler_FailureTextBox.Text = "6" Then
                SystemDamagedRadioButton.Checked = True
            End If
            If Sprinkler_FailureTextBox.Text = "7" Then
                LackOfMaintenanceRadioButton.Checked = True
            End If
            If Sprinkler_FailureTextBox.Text = "8" Then
                ManualInterventionRadioButton.Checked = True
            End If
            If Sprinkler_FailureTextBox.Text = "0" Then
                OtherSprinklerFailureRadioButton.Checked = True
            End If
            If Sprinkler_FailureTextBox.Text = "9" Then
                UndetermindSprinklerFailureRadioButton.Checked = True
            End If


        Catch ex As Exception

        End Try


    End Sub

#End Region

#Region "Chemical Release RadioButton"

    ''' <summary>
    ''' Release code "9" is the "none" choice. In every hazmat handler the code is written first,
    ''' the chemical panel's visibility is set next, and RunErrorCheck is called last, so the check
    ''' runs after the new code and panel state are in place.
    ''' </summary>
    Private Sub HazmatNoneRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HazmatNoneRadioButton.CheckedChanged

        Try
            ' The event raised when this button loses its check falls through the test, so
            ' RunErrorCheck runs once per selection change, from the newly checked button only.
            If HazmatNoneRadioButton.Checked = True Then

                Hazardous_Materials_ReleaseTextBox.Text = "9"

                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

                RunErrorCheck()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Codes "1" to "8" all hide the chemical transaction panel. Only the large-spill button shows
    ''' it.
    ''' </summary>
    Private Sub HazmatNatGasRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HazmatNatGasRadioButton.CheckedChanged

        Try
            If HazmatNatGasRadioButton.Checked = True Then

                Hazardous_Materials_ReleaseTextBox.Text = "1"

                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

                RunErrorCheck()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub HazmatLpGasRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HazmatLpGasRadioButton.CheckedChanged

        Try
            If HazmatLpGasRadioButton.Checked = True Then

                Hazardous_Materials_ReleaseTextBox.Text = "2"

                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

                RunErrorCheck()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub HazMatGasolineRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HazMatGasolineRadioButton.CheckedChanged

        Try
            If HazMatGasolineRadioButton.Checked = True Then

                Hazardous_Materials_ReleaseTextBox.Text = "3"

                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

                RunErrorCheck()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub hazMatKeroRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles hazMatKeroRadioButton.CheckedChanged

        Try
            If hazMatKeroRadioButton.Checked = True Then

                Hazardous_Materials_ReleaseTextBox.Text = "4"

                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

                RunErrorCheck()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub HazMatDieselRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HazMatDieselRadioButton.CheckedChanged

        Try
            If HazMatDieselRadioButton.Checked = True Then

                Hazardous_Materials_ReleaseTextBox.Text = "5"

                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

                RunErrorCheck()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub HazMatChemRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HazMatChemRadioButton.CheckedChanged

        Try
            If HazMatChemRadioButton.Checked = True Then

                Hazardous_Materials_ReleaseTextBox.Text = "6"

                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

                RunErrorCheck()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub HazMatMotorOilRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HazMatMotorOilRadioButton.CheckedChanged

        Try
            If HazMatMotorOilRadioButton.Checked = True Then

                Hazardous_Materials_ReleaseTextBox.Text = "7"

                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

                RunErrorCheck()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub HazMatPaintRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HazMatPaintRadioButton.CheckedChanged

        Try
            If HazMatPaintRadioButton.Checked = True Then

                Hazardous_Materials_ReleaseTextBox.Text = "8"

                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

                RunErrorCheck()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Code "0" is the only release code that shows PanelChemTransaction and its label. Switching
    ''' to any other hazmat button hides them again through that button's handler. The blank-field
    ''' messages for this panel are set in LoadHazMatRadioButtons and in the combo box handlers, not
    ''' here.
    ''' </summary>
    Private Sub HazMatLargeSpillRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HazMatLargeSpillRadioButton.CheckedChanged

        Try
            If HazMatLargeSpillRadioButton.Checked = True Then

                Hazardous_Materials_ReleaseTextBox.Text = "0"

                PanelChemTransaction.Visible = True
                LabelChemTransaction.Visible = True

                RunErrorCheck()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Maps the stored release code back to a button and sets the chemical panel to match. For code
    ''' "0" it then flags each blank detail field on ErrorProvider2. Checking a button that was not
    ''' already checked runs its handler, which rewrites the code and calls RunErrorCheck, so
    ''' loading triggers the same check as a user click.
    ''' </summary>
    Sub LoadHazMatRadioButtons()

        Try
            ' A blank code is treated as "none". If HazmatNoneRadioButton was not already checked,
            ' its handler writes "9", so the next test also matches and checks the same button
            ' again with no further event. If it was already checked, no event fires and the text
            ' stays blank.
            If Hazardous_Materials_ReleaseTextBox.Text = "" Then

                HazmatNoneRadioButton.Checked = True
                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

            End If

            If Hazardous_Materials_ReleaseTextBox.Text = "9" Then

                HazmatNoneRadioButton.Checked = True
                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

            End If

            If Hazardous_Materials_ReleaseTextBox.Text = "1" Then

                HazmatNatGasRadioButton.Checked = True
                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

            End If

            If Hazardous_Materials_ReleaseTextBox.Text = "2" Then

                HazmatLpGasRadioButton.Checked = True
                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

            End If

            If Hazardous_Materials_ReleaseTextBox.Text = "3" Then

                HazMatGasolineRadioButton.Checked = True
                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

            End If

            If Hazardous_Materials_ReleaseTextBox.Text = "4" Then

                hazMatKeroRadioButton.Checked = True
                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

            End If

            If Hazardous_Materials_ReleaseTextBox.Text = "5" Then

                HazMatDieselRadioButton.Checked = True
                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

            End If

            If Hazardous_Materials_ReleaseTextBox.Text = "6" Then

                HazMatChemRadioButton.Checked = True
                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

            End If

            If Hazardous_Materials_ReleaseTextBox.Text = "7" Then

                HazMatMotorOilRadioButton.Checked = True
                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

            End If

            If Hazardous_Materials_ReleaseTextBox.Text = "8" Then

                HazMatPaintRadioButton.Checked = True
                PanelChemTransaction.Visible = False
                LabelChemTransaction.Visible = False

            End If

            ' For a large spill, the panel is shown and each detail field is tested. A field gets
            ' a message only when it is blank, or, for the three value controls, when Value is
            ' below 1. Fields that pass are not cleared here, so any message already set on them
            ' stays.
            If Hazardous_Materials_ReleaseTextBox.Text = "0" Then

                HazMatLargeSpillRadioButton.Checked = True
                PanelChemTransaction.Visible = True
                LabelChemTransaction.Visible = True

                ' These combo box messages are the same text the TextChanged handlers below use
                ' for a blank entry, so the user sees the same wording whichever path set it.
                If Dot_Hazard_ClassComboBox.Text = "" Then
                    ErrorProvider2.SetError(Dot_Hazard_ClassComboBox, "Dot hazzard class can not be blank")
                End If

                If Container_TypeComboBox.Text = "" Then
                    ErrorProvider2.SetError(Container_TypeComboBox, "Container type can not be blank")
                End If

                If Capacity_UnitsComboBox.Text = "" Then
                    ErrorProvider2.SetError(Capacity_UnitsComboBox, "Capacity units can not be blank")
                End If

                If Released_UnitsComboBox.Text = "" Then
                    ErrorProvider2.SetError(Released_UnitsComboBox, "Released units can not be blank")
                End If

                If Physical_StateComboBox.Text = "" Then
                    ErrorProvider2.SetError(Physical_StateComboBox, "Physical state can not be blank")
                End If

                If Released_InfoComboBox.Text = "" Then
                    ErrorProvider2.SetError(Released_InfoComboBox, "Released into can not be blank")
                End If

                If CAS_RegistrantionTextBox.Text = "" Then
                    ErrorProvider2.SetError(CAS_RegistrantionTextBox, "CAS Registration can not be blank")
                End If

                If Chemical_NameTextBox.Text = "" Then
                    ErrorProvider2.SetError(Chemical_NameTextBox, "Chemical name can not be blank")
                End If

                ' The message says "zero", but the test is Value < 1, so any value under one gets
                ' it, including zero and negatives, while 1 passes.
                If Container_CapacityNumericUpDown.Value < 1 Then
                    ErrorProvider2.SetError(Container_CapacityNumericUpDown, "Container capacity can not be zero")
                End If

                If Amount_ReleasedNumericUpDown.Value < 1 Then
                    ErrorProvider2.SetError(Amount_ReleasedNumericUpDown, "Amount released can not be zero")
                End If

                ' UN_NumberTextBox is read through Value like the two controls above, and the same
                ' under-one rule applies, even though its message speaks of a blank.
                If UN_NumberTextBox.Value < 1 Then
                    ErrorProvider2.SetError(UN_NumberTextBox, "UN number can not be blank")
                End If


            End If

        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "HazmatCombobox"

    ''' <summary>
    ''' Runs on every TextChanged, whether the text was typed or set by code, despite KeyUp in its
    ''' name. Non-empty text is trimmed and looked up with FindStringExact, which ignores case and
    ''' returns -1 when no item matches the whole string. A match clears the message by setting it
    ''' to an empty string. The blank test uses the untrimmed text, so "  " counts as non-empty,
    ''' trims to "", and gets the list-items message rather than the blank one.
    ''' </summary>
    Private Sub Dot_Hazard_ClassComboBox_KeyUp(sender As Object, e As EventArgs) Handles Dot_Hazard_ClassComboBox.TextChanged

        Try


            If Dot_Hazard_ClassComboBox.Text <> "" Then
                If Dot_Hazard_ClassComboBox.FindStringExact(Dot_Hazard_ClassComboBox.Text.Trim) = -1 Then
                    ErrorProvider2.SetError(Dot_Hazard_ClassComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider2.SetError(Dot_Hazard_ClassComboBox, "")
                End If
            Else
                ErrorProvider2.SetError(Dot_Hazard_ClassComboBox, "Dot hazzard class can not be blank")
            End If


        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Applies the same three-way rule as the DOT hazard class handler: blank, not in the list, or
    ''' a match that clears the error.
    ''' </summary>
    Private Sub Container_TypeComboBox_KeyUp(sender As Object, e As EventArgs) Handles Container_TypeComboBox.TextChanged

        Try

            If Container_TypeComboBox.Text <> "" Then
                If Container_TypeComboBox.FindStringExact(Container_TypeComboBox.Text.Trim) = -1 Then
                    ErrorProvider2.SetError(Container_TypeComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider2.SetError(Container_TypeComboBox, "")
                End If
            Else
                ErrorProvider2.SetError(Container_TypeComboBox, "Container type can not be blank")
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' These checks run whether or not the large-spill option is selected, so editing one of these
    ''' fields while its panel is hidden can still set a message on ErrorProvider2.
    ''' </summary>
    Private Sub Capacity_UnitsComboBox_KeyUp(sender As Object, e As EventArgs) Handles Capacity_UnitsComboBox.TextChanged

        Try


            If Capacity_UnitsComboBox.Text <> "" Then
                If Capacity_UnitsComboBox.FindStringExact(Capacity_UnitsComboBox.Text.Trim) = -1 Then
                    ErrorProvider2.SetError(Capacity_UnitsComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider2.SetError(Capacity_UnitsComboBox, "")
                End If
            Else
                ErrorProvider2.SetError(Capacity_UnitsComboBox, "Capacity units can not be blank")
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same rule for released units. The blank message matches the one
    ''' LoadHazMatRadioButtons sets, so either path leaves the same text on the control.
    ''' </summary>
    Private Sub Released_UnitsComboBox_KeyUp(sender As Object, e As EventArgs) Handles Released_UnitsComboBox.TextChanged

        Try


            If Released_UnitsComboBox.Text <> "" Then
                If Released_UnitsComboBox.FindStringExact(Released_UnitsComboBox.Text.Trim) = -1 Then
                    ErrorProvider2.SetError(Released_UnitsComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider2.SetError(Released_UnitsComboBox, "")
                End If
            Else
                ErrorProvider2.SetError(Released_UnitsComboBox, "Released units can not be blank")
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same rule for physical state. A typed value that differs from a list item only in
    ''' case still counts as a match and clears the error.
    ''' </summary>
    Private Sub Physical_StateComboBox_KeyUp(sender As Object, e As EventArgs) Handles Physical_StateComboBox.TextChanged

        Try
            If Physical_StateComboBox.Text <> "" Then
                If Physical_StateComboBox.FindStringExact(Physical_StateComboBox.Text.Trim) = -1 Then
                    ErrorProvider2.SetError(Physical_StateComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider2.SetError(Physical_StateComboBox, "")
                End If
            Else
                ErrorProvider2.SetError(Physical_StateComboBox, "Physical state can not be blank")
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same rule for the released-into field. The message is replaced on every text
    ''' change, so the last edit decides what ErrorProvider2 shows for this control.
    ''' </summary>
    Private Sub Released_InfoComboBox_KeyUp(sender As Object, e As EventArgs) Handles Released_InfoComboBox.TextChanged

        Try
            If Released_InfoComboBox.Text <> "" Then
                If Released_InfoComboBox.FindStringExact(Released_InfoComboBox.Text.Trim) = -1 Then
                    ErrorProvider2.SetError(Released_InfoComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider2.SetError(Released_InfoComboBox, "")
                End If
            Else
                ErrorProvider2.SetError(Released_InfoComboBox, "Released into can not be blank")
            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

#End Region

End Class
