' Moves coded incident values between text boxes and radio-button groups, in both directions.
' LoadSmokeDetectorRadioButtons reads the detector codes held as text, checks the matching radio
' buttons and shows or hides the dependent panels. The sprinkler CheckedChanged handlers work the
' other way: when one of their buttons becomes checked, they write its code into a sprinkler text
' box. The text boxes are the shared state, and panel visibility forms a chain: presence decides
' whether the type, power and operation panels appear, and operation decides whether the
' effectiveness or failure panel appears. Every block sits in an empty Try/Catch, so an exception
' in one group is swallowed and the groups after it still run.
Partial Class frmIncidents
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads six groups in a fixed order: presence, type, power, operation, effectiveness, failure.
    ''' Only the presence group can end the routine early. The operation group is what finally sets
    ''' effectiveness and failure visibility, because the presence "1" branch leaves those two
    ''' panels as they were. For example, presence "1" with operation "3" ends with the failure
    ''' panel and its label visible and the effectiveness panel hidden.
    ''' </summary>
    Public Sub LoadSmokeDetectorRadioButtons()
        'This sub will read the data based on 9's Detector_Present, Detector_Type,Detector_Power,
        'Detector_Operation, Detector_Effectiveness, Detector_Failure and load the smoke dectector
        'radion buttons.


        Try
            ' Code "1" shows the type, power supply and operation panels with their labels and
            ' then falls through to load every later group. It does not touch the effectiveness or
            ' failure panels; that decision waits for the operation group.
            If Detector_PresentTextBox.Text = "1" Then
                DetectorPresentRadioButton.Checked = True
                NonePresentRadioButton.Checked = False
                UndeterminedRadioButton.Checked = False
                'Make PanelDetectorType  and PanelPowerSupply Visible
                PanelDetectorType.Visible = True
                LabelDetectorType.Visible = True
                PanelPowerSupply.Visible = True
                LabelPowerSupply.Visible = True
                PanelDetOperaton.Visible = True
                LabelDetectorOperation.Visible = True
            End If

            ' Code "0" hides every dependent panel, including effectiveness and failure, then
            ' exits. The remaining five groups are never loaded, so their radio buttons keep
            ' whatever state they had before this call.
            If Detector_PresentTextBox.Text = "0" Then
                NonePresentRadioButton.Checked = True
                DetectorPresentRadioButton.Checked = False
                UndeterminedRadioButton.Checked = False
                'Make PanelDetectorType  and PanelPowerSupply Invisible
                PanelDetectorType.Visible = False
                LabelDetectorType.Visible = False
                PanelPowerSupply.Visible = False
                LabelPowerSupply.Visible = False
                PanelDetOperaton.Visible = False
                LabelDetectorOperation.Visible = False
                PanelDetEffectiveness.Visible = False
                LabelDetEffectiveness.Visible = False
                PanelDetFailure.Visible = False
                LabelDetFailure.Visible = False
                Exit Sub
            End If

            ' In VB, comparing a String to Nothing with = treats Nothing as an empty string, so
            ' missing text lands here together with "" and "9" and exits the same way. Any other
            ' presence text, such as "2", matches none of the three branches: no presence button
            ' changes, panels stay as they were, and loading continues into the groups below.
            If Detector_PresentTextBox.Text = "9" Or Detector_PresentTextBox.Text = "" Or Detector_PresentTextBox.Text = Nothing Then
                UndeterminedRadioButton.Checked = True
                DetectorPresentRadioButton.Checked = False
                NonePresentRadioButton.Checked = False
                'Make PanelDetectorType  and PanelPowerSupply Invisible
                PanelDetectorType.Visible = False
                LabelDetectorType.Visible = False
                PanelPowerSupply.Visible = False
                LabelPowerSupply.Visible = False
                PanelDetOperaton.Visible = False
                LabelDetectorOperation.Visible = False
                PanelDetEffectiveness.Visible = False
                LabelDetEffectiveness.Visible = False
                PanelDetFailure.Visible = False
                LabelDetFailure.Visible = False
                Exit Sub
            End If
        Catch
        End Try
        ' Each code checks one button and explicitly clears the other six, so the group never
        ' shows two selections after loading. Codes "1" to "5" select the first five buttons in
        ' order, "0" selects OtherDetRadioButton, and "9" or empty selects
        ' UndetermindDetRadioButton. A value outside these, such as "6", matches no branch and
        ' leaves the whole group as it was.
        Try
            If Detector_TypeTextBox.Text = "1" Then
                SmokeRadioButton.Checked = True
                HeatRadioButton.Checked = False
                SmokeHeatRadioButton.Checked = False
                SprinklerFlowRadioButton.Checked = False
                MoreDetRadioButton.Checked = False
                OtherDetRadioButton.Checked = False
                UndetermindDetRadioButton.Checked = False
            End If
            If Detector_TypeTextBox.Text = "2" Then
                SmokeRadioButton.Checked = False
                HeatRadioButton.Checked = True
                SmokeHeatRadioButton.Checked = False
                SprinklerFlowRadioButton.Checked = False
                MoreDetRadioButton.Checked = False
                OtherDetRadioButton.Checked = False
                UndetermindDetRadioButton.Checked = False
            End If
            If Detector_TypeTextBox.Text = "3" Then
                SmokeRadioButton.Checked = False
                HeatRadioButton.Checked = False
                SmokeHeatRadioButton.Checked = True
                SprinklerFlowRadioButton.Checked = False
                MoreDetRadioButton.Checked = False
                OtherDetRadioButton.Checked = False
                UndetermindDetRadioButton.Checked = False
            End If
            If Detector_TypeTextBox.Text = "4" Then
                SmokeRadioButton.Checked = False
                HeatRadioButton.Checked = False
                SmokeHeatRadioButton.Checked = False
                SprinklerFlowRadioButton.Checked = True
                MoreDetRadioButton.Checked = False
                OtherDetRadioButton.Checked = False
                UndetermindDetRadioButton.Checked = False
            End If
            If Detector_TypeTextBox.Text = "5" Then
                SmokeRadioButton.Checked = False
                HeatRadioButton.Checked = False
                SmokeHeatRadioButton.Checked = False
                SprinklerFlowRadioButton.Checked = False
                MoreDetRadioButton.Checked = True
                OtherDetRadioButton.Checked = False
                UndetermindDetRadioButton.Checked = False
            End If
            If Detector_TypeTextBox.Text = "0" Then
                SmokeRadioButton.Checked = False
                HeatRadioButton.Checked = False
                SmokeHeatRadioButton.Checked = False
                SprinklerFlowRadioButton.Checked = False
                MoreDetRadioButton.Checked = False
                OtherDetRadioButton.Checked = True
                UndetermindDetRadioButton.Checked = False
            End If
            ' Unlike the presence test, this one has no separate Nothing comparison, but = already
            ' treats Nothing as "" so the result is the same.
            If Detector_TypeTextBox.Text = "9" Or Detector_TypeTextBox.Text = "" Then
                SmokeRadioButton.Checked = False
                HeatRadioButton.Checked = False
                SmokeHeatRadioButton.Checked = False
                SprinklerFlowRadioButton.Checked = False
                MoreDetRadioButton.Checked = False
                OtherDetRadioButton.Checked = False
                UndetermindDetRadioButton.Checked = True
            End If
        Catch
        End Try
        ' Codes "1" through "7" select the seven specific power buttons in the order listed, "0"
        ' selects OtherPowerRadioButton, and "9" or empty selects UndeterminedPowerRadioButton.
        ' For example, "4" checks HardwiredBatteryRadioButton and clears the eight others. An
        ' unlisted code such as "8" leaves the group unchanged.
        Try
            'Change Radio Buttons for PanelPowerSupply'
            If Detector_PowerTextBox.Text = "1" Then
                BatteryRadioButton.Checked = True
                HardwiredRadioButton.Checked = False
                PluginRadioButton.Checked = False
                HardwiredBatteryRadioButton.Checked = False
                PlugBatteryRadioButton.Checked = False
                MechanicalRadioButton.Checked = False
                MultiplePowerRadioButton.Checked = False
                OtherPowerRadioButton.Checked = False
                UndeterminedPowerRadioButton.Checked = False
            End If
            If Detector_PowerTextBox.Text = "2" Then
                BatteryRadioButton.Checked = False
                HardwiredRadioButton.Checked = True
                PluginRadioButton.Checked = False
                HardwiredBatteryRadioButton.Checked = False
                PlugBatteryRadioButton.Checked = False
                MechanicalRadioButton.Checked = False
                MultiplePowerRadioButton.Checked = False
                OtherPowerRadioButton.Checked = False
                UndeterminedPowerRadioButton.Checked = False
            End If
            If Detector_PowerTextBox.Text = "3" Then
                BatteryRadioButton.Checked = False
                HardwiredRadioButton.Checked = False
                PluginRadioButton.Checked = True
                HardwiredBatteryRadioButton.Checked = False
                PlugBatteryRadioButton.Checked = False
                MechanicalRadioButton.Checked = False
                MultiplePowerRadioButton.Checked = False
                OtherPowerRadioButton.Checked = False
                UndeterminedPowerRadioButton.Checked = False
            End If
            If Detector_PowerTextBox.Text = "4" Then
                BatteryRadioButton.Checked = False
                HardwiredRadioButton.Checked = False
                PluginRadioButton.Checked = False
                HardwiredBatteryRadioButton.Checked = True
                PlugBatteryRadioButton.Checked = False
                MechanicalRadioButton.Checked = False
                MultiplePowerRadioButton.Checked = False
                OtherPowerRadioButton.Checked = False
                UndeterminedPowerRadioButton.Checked = False
            End If
            If Detector_PowerTextBox.Text = "5" Then
                BatteryRadioButton.Checked = False
                HardwiredRadioButton.Checked = False
                PluginRadioButton.Checked = False
                HardwiredBatteryRadioButton.Checked = False
                PlugBatteryRadioButton.Checked = True
                MechanicalRadioButton.Checked = False
                MultiplePowerRadioButton.Checked = False
                OtherPowerRadioButton.Checked = False
                UndeterminedPowerRadioButton.Checked = False
            End If
            If Detector_PowerTextBox.Text = "6" Then
                BatteryRadioButton.Checked = False
                HardwiredRadioButton.Checked = False
                PluginRadioButton.Checked = False
                HardwiredBatteryRadioButton.Checked = False
                PlugBatteryRadioButton.Checked = False
                MechanicalRadioButton.Checked = True
                MultiplePowerRadioButton.Checked = False
                OtherPowerRadioButton.Checked = False
                UndeterminedPowerRadioButton.Checked = False
            End If
            If Detector_PowerTextBox.Text = "7" Then
                BatteryRadioButton.Checked = False
                HardwiredRadioButton.Checked = False
                PluginRadioButton.Checked = False
                HardwiredBatteryRadioButton.Checked = False
                PlugBatteryRadioButton.Checked = False
                MechanicalRadioButton.Checked = False
                MultiplePowerRadioButton.Checked = True
                OtherPowerRadioButton.Checked = False
                UndeterminedPowerRadioButton.Checked = False
            End If
            If Detector_PowerTextBox.Text = "0" Then
                BatteryRadioButton.Checked = False
                HardwiredRadioButton.Checked = False
                PluginRadioButton.Checked = False
                HardwiredBatteryRadioButton.Checked = False
                PlugBatteryRadioButton.Checked = False
                MechanicalRadioButton.Checked = False
                MultiplePowerRadioButton.Checked = False
                OtherPowerRadioButton.Checked = True
                UndeterminedPowerRadioButton.Checked = False
            End If
            If Detector_PowerTextBox.Text = "9" Or Detector_PowerTextBox.Text = "" Then
                BatteryRadioButton.Checked = False
                HardwiredRadioButton.Checked = False
                PluginRadioButton.Checked = False
                HardwiredBatteryRadioButton.Checked = False
                PlugBatteryRadioButton.Checked = False
                MechanicalRadioButton.Checked = False
                MultiplePowerRadioButton.Checked = False
                OtherPowerRadioButton.Checked = False
                UndeterminedPowerRadioButton.Checked = True
            End If
        Catch
        End Try
        ' The operation code chooses which follow-up panel is shown: "2" shows effectiveness only,
        ' "3" shows failure only, and "1", "9" or empty hide both. Any other code leaves both
        ' panels as the presence group left them.
        Try
            If Detector_OperationTextBox.Text = "1" Then
                FireTooSmallRadioButton.Checked = True
                OperatedProperlyRadioButton.Checked = False
                FailedtoOperateRadioButton.Checked = False
                UndeterminedOperationRadioButton.Checked = False

                'Make PanelDetEffectiveness Invisible
                'Make PanelDetFailure Invisible
                PanelDetEffectiveness.Visible = False
                LabelDetEffectiveness.Visible = False
                PanelDetFailure.Visible = False
                LabelDetFailure.Visible = False

            End If
            ' The effectiveness group below is loaded whatever the operation code is, but the user
            ' sees those buttons only when this branch has made their panel visible.
            If Detector_OperationTextBox.Text = "2" Then
                FireTooSmallRadioButton.Checked = False
                OperatedProperlyRadioButton.Checked = True
                FailedtoOperateRadioButton.Checked = False
                UndeterminedOperationRadioButton.Checked = False

                'Make PanelDetEffectiveness Visible
                'Make PanelDetFailure Invisible
                PanelDetEffectiveness.Visible = True
                LabelDetEffectiveness.Visible = True
                PanelDetFailure.Visible = False
                LabelDetFailure.Visible = False

            End If
            ' This is the only branch in the routine that makes the failure panel visible. The
            ' failure buttons are still loaded further down even when their panel stays hidden.
            If Detector_OperationTextBox.Text = "3" Then
                FireTooSmallRadioButton.Checked = False
                OperatedProperlyRadioButton.Checked = False
                FailedtoOperateRadioButton.Checked = True
                UndeterminedOperationRadioButton.Checked = False

                'Make PanelDetEffectiveness Invisible
                'Make PanelDetFailure  Visible
                PanelDetEffectiveness.Visible = False
                LabelDetEffectiveness.Visible = False
                PanelDetFailure.Visible = True
                LabelDetFailure.Visible = True

            End If
            ' Empty operation text is handled exactly like "9", so both follow-up panels end
            ' hidden.
            If Detector_OperationTextBox.Text = "9" Or Detector_OperationTextBox.Text = "" Then
                FireTooSmallRadioButton.Checked = False
                OperatedProperlyRadioButton.Checked = False
                FailedtoOperateRadioButton.Checked = False
                UndeterminedOperationRadioButton.Checked = True

                'Make PanelDetEffectiveness Invisible
                'Make PanelDetFailure Invisible
                PanelDetEffectiveness.Visible = False
                LabelDetEffectiveness.Visible = False
                PanelDetFailure.Visible = False
                LabelDetFailure.Visible = False

            End If
        Catch
        End Try
        ' Effectiveness codes run from "1" to "4", with "9" or empty meaning undetermined. There
        ' is no "0" branch here, so "0" behaves like any unlisted value and leaves the five
        ' buttons unchanged.
        Try

            If Detector_EffectivenessTextBox.Text = "1" Then
                AlertedOccupantsRadioButton.Checked = True
                FailedToResponedRadioButton.Checked = False
                NoOccupantsRadioButton.Checked = False
                FailedToAlertRadioButton.Checked = False
                UndeterminedEffectivnessRadioButton.Checked = False
            End If
            If Detector_EffectivenessTextBox.Text = "2" Then
                AlertedOccupantsRadioButton.Checked = False
                FailedToResponedRadioButton.Checked = True
                NoOccupantsRadioButton.Checked = False
                FailedToAlertRadioButton.Checked = False
                UndeterminedEffectivnessRadioButton.Checked = False
            End If
            If Detector_EffectivenessTextBox.Text = "3" Then
                AlertedOccupantsRadioButton.Checked = False
                FailedToResponedRadioButton.Checked = False
                NoOccupantsRadioButton.Checked = True
                FailedToAlertRadioButton.Checked = False
                UndeterminedEffectivnessRadioButton.Checked = False
            End If
            If Detector_EffectivenessTextBox.Text = "4" Then
                AlertedOccupantsRadioButton.Checked = False
                FailedToResponedRadioButton.Checked = False
                NoOccupantsRadioButton.Checked = False
                FailedToAlertRadioButton.Checked = True
                UndeterminedEffectivnessRadioButton.Checked = False
            End If
            ' This branch is reached with presence "1" even when the effectiveness panel is
            ' hidden, so the undetermined button may be checked on a panel the user cannot see.
            If Detector_EffectivenessTextBox.Text = "9" Or Detector_EffectivenessTextBox.Text = "" Then
                AlertedOccupantsRadioButton.Checked = False
                FailedToResponedRadioButton.Checked = False
                NoOccupantsRadioButton.Checked = False
                FailedToAlertRadioButton.Checked = False
                UndeterminedEffectivnessRadioButton.Checked = True
            End If
        Catch
        End Try
        ' Failure codes "1" to "6" select the specific causes in the order listed, "0" selects
        ' OtherFailureRadioButton, and "9" or empty selects UndeterminedFailureRadioButton. These
        ' buttons are set even when operation was not "3" and the panel is hidden.
        Try
            If Detector_FailureTextBox.Text = "1" Then
                PowerFailureRadioButton.Checked = True
                InstallationRadioButton.Checked = False
                DefectiveRadioButton.Checked = False
                LackMaintenanceRadioButton.Checked = False
                BattMissingRadioButton.Checked = False
                BattDeadRadioButton.Checked = False
                OtherFailureRadioButton.Checked = False
                UndeterminedFailureRadioButton.Checked = False
            End If
            If Detector_FailureTextBox.Text = "2" Then
                PowerFailureRadioButton.Checked = False
                InstallationRadioButton.Checked = True
                DefectiveRadioButton.Checked = False
                LackMaintenanceRadioButton.Checked = False
                BattMissingRadioButton.Checked = False
                BattDeadRadioButton.Checked = False
                OtherFailureRadioButton.Checked = False
                UndeterminedFailureRadioButton.Checked = False
            End If
            If Detector_FailureTextBox.Text = "3" Then
                PowerFailureRadioButton.Checked = False
                InstallationRadioButton.Checked = False
                DefectiveRadioButton.Checked = True
                LackMaintenanceRadioButton.Checked = False
                BattMissingRadioButton.Checked = False
                BattDeadRadioButton.Checked = False
                OtherFailureRadioButton.Checked = False
                UndeterminedFailureRadioButton.Checked = False
            End If
            If Detector_FailureTextBox.Text = "4" Then
                PowerFailureRadioButton.Checked = False
                InstallationRadioButton.Checked = False
                DefectiveRadioButton.Checked = False
                LackMaintenanceRadioButton.Checked = True
                BattMissingRadioButton.Checked = False
                BattDeadRadioButton.Checked = False
                OtherFailureRadioButton.Checked = False
                UndeterminedFailureRadioButton.Checked = False
            End If
            If Detector_FailureTextBox.Text = "5" Then
                PowerFailureRadioButton.Checked = False
                InstallationRadioButton.Checked = False
                DefectiveRadioButton.Checked = False
                LackMaintenanceRadioButton.Checked = False
                BattMissingRadioButton.Checked = True
                BattDeadRadioButton.Checked = False
                OtherFailureRadioButton.Checked = False
                UndeterminedFailureRadioButton.Checked = False
            End If
            If Detector_FailureTextBox.Text = "6" Then
                PowerFailureRadioButton.Checked = False
                InstallationRadioButton.Checked = False
                DefectiveRadioButton.Checked = False
                LackMaintenanceRadioButton.Checked = False
                BattMissingRadioButton.Checked = False
                BattDeadRadioButton.Checked = True
                OtherFailureRadioButton.Checked = False
                UndeterminedFailureRadioButton.Checked = False
            End If

            ' The other-cause button takes "0" rather than "7", which follows the way "0" marks
            ' the other choice in the type and power groups.
            If Detector_FailureTextBox.Text = "0" Then
                PowerFailureRadioButton.Checked = False
                InstallationRadioButton.Checked = False
                DefectiveRadioButton.Checked = False
                LackMaintenanceRadioButton.Checked = False
                BattMissingRadioButton.Checked = False
                BattDeadRadioButton.Checked = False
                OtherFailureRadioButton.Checked = True
                UndeterminedFailureRadioButton.Checked = False
            End If

            If Detector_FailureTextBox.Text = "9" Or Detector_FailureTextBox.Text = "" Then
                PowerFailureRadioButton.Checked = False
                InstallationRadioButton.Checked = False
                DefectiveRadioButton.Checked = False
                LackMaintenanceRadioButton.Checked = False
                BattMissingRadioButton.Checked = False
                BattDeadRadioButton.Checked = False
                OtherFailureRadioButton.Checked = False
                UndeterminedFailureRadioButton.Checked = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each presence handler acts only on the button that has just become checked. The
    ''' CheckedChanged raised by a button being unchecked fails the test and does nothing, so one
    ''' user selection writes exactly one code. Code "1" here, like "2" in the partial handler,
    ''' makes the type and operation panels visible.
    ''' </summary>
    Private Sub SprinklerPresentRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SprinklerPresentRadioButton.CheckedChanged
        Try
            If SprinklerPresentRadioButton.Checked = True Then
                Sprinkler_PresentTextBox.Text = "1"
                PanelSprinklerType.Visible = True
                LabelTypeOfSystem.Visible = True
                PanelSprinklerOperation.Visible = True
                LabelSprinklerOperation.Visible = True
                ' The failure panel is shown only if failed-to-operate is already selected.
                ' Otherwise this handler leaves its visibility alone, and the operation handlers
                ' decide it: they hide it for the other three outcomes.
                If SprinklerFailedToOperateRadioButton.Checked = True Then
                    PanelSystemFailure.Visible = True
                    LabelSystemFailure.Visible = True
                End If
                ' Called only on the checked path and after visibility has been set, so switching
                ' between full and partial presence runs the loader each time.
                LoadSprinklerRadioButtons()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Matches the full-system handler line for line except that it stores "2"; both share the same
    ''' panel logic, so a change to one needs the same change in the other to keep the form
    ''' consistent.
    ''' </summary>
    Private Sub PartialSystemPresentRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles PartialSystemPresentRadioButton.CheckedChanged
        Try
            If PartialSystemPresentRadioButton.Checked = True Then
                Sprinkler_PresentTextBox.Text = "2"
                PanelSprinklerType.Visible = True
                LabelTypeOfSystem.Visible = True
                PanelSprinklerOperation.Visible = True
                LabelSprinklerOperation.Visible = True
                If SprinklerFailedToOperateRadioButton.Checked = True Then
                    PanelSystemFailure.Visible = True
                    LabelSystemFailure.Visible = True
                End If
                LoadSprinklerRadioButtons()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Code "3" hides the type, operation and failure panels together, which the present handlers
    ''' never do for the failure panel. It neither clears Sprinkler_TypeTextBox or
    ''' Sprinkler_OperationTextBox nor calls LoadSprinklerRadioButtons, so earlier sprinkler codes
    ''' remain stored while their panels are hidden.
    ''' </summary>
    Private Sub NoSprinklersPresentRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles NoSprinklersPresentRadioButton.CheckedChanged
        Try
            If NoSprinklersPresentRadioButton.Checked = True Then
                Sprinkler_PresentTextBox.Text = "3"
                PanelSprinklerType.Visible = False
                LabelTypeOfSystem.Visible = False
                PanelSprinklerOperation.Visible = False
                LabelSprinklerOperation.Visible = False
                PanelSystemFailure.Visible = False
                LabelSystemFailure.Visible = False
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Behaves like the none-present handler but stores "9", so undetermined and none both hide
    ''' every dependent sprinkler panel and leave the stored type and operation codes in place.
    ''' </summary>
    Private Sub UndetermindSpriklerPresentRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles UndetermindSpriklerPresentRadioButton.CheckedChanged
        Try
            If UndetermindSpriklerPresentRadioButton.Checked = True Then
                Sprinkler_PresentTextBox.Text = "9"
                PanelSprinklerType.Visible = False
                LabelTypeOfSystem.Visible = False
                PanelSprinklerOperation.Visible = False
                LabelSprinklerOperation.Visible = False
                PanelSystemFailure.Visible = False
                LabelSystemFailure.Visible = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The system-type handlers only write a code and never change visibility: WetPipe "1", DryPipe
    ''' "2", OtherSprinkler "3", DryChem "4", Foam "5", Hallogen "6", CarbonDioxide "7",
    ''' SpecialHazard "0", SprinklerTypeUndetermined "9". Because each one acts only when its button
    ''' becomes checked, the handler of the button being unchecked leaves the new code alone.
    ''' </summary>
    Private Sub WetPipeRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles WetPipeRadioButton.CheckedChanged
        Try
            If WetPipeRadioButton.Checked = True Then
                Sprinkler_TypeTextBox.Text = "1"
            End If
        Catch
        End Try
    End Sub

    Private Sub DryPipeRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles DryPipeRadioButton.CheckedChanged
        Try
            If DryPipeRadioButton.Checked = True Then
                Sprinkler_TypeTextBox.Text = "2"
            End If
        Catch
        End Try
    End Sub

    Private Sub OtherSprinklerRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles OtherSprinklerRadioButton.CheckedChanged
        Try
            If OtherSprinklerRadioButton.Checked = True Then
                Sprinkler_TypeTextBox.Text = "3"
            End If
        Catch
        End Try
    End Sub

    Private Sub DryChemRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles DryChemRadioButton.CheckedChanged
        Try
            If DryChemRadioButton.Checked = True Then
                Sprinkler_TypeTextBox.Text = "4"
            End If
        Catch
        End Try
    End Sub

    Private Sub FoamRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles FoamRadioButton.CheckedChanged
        Try
            If FoamRadioButton.Checked = True Then
                Sprinkler_TypeTextBox.Text = "5"
            End If
        Catch
        End Try
    End Sub

    Private Sub HallogenRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HallogenRadioButton.CheckedChanged
        Try
            If HallogenRadioButton.Checked = True Then
                Sprinkler_TypeTextBox.Text = "6"
            End If
        Catch
        End Try
    End Sub

    Private Sub CarbonDioxideRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles CarbonDioxideRadioButton.CheckedChanged
        Try
            If CarbonDioxideRadioButton.Checked = True Then
                Sprinkler_TypeTextBox.Text = "7"
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' The special hazard button stores "0" rather than the next number after "7", the same value
    ''' that marks the other choice in the detector groups.
    ''' </summary>
    Private Sub SpecialHazardRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SpecialHazardRadioButton.CheckedChanged
        Try
            If SpecialHazardRadioButton.Checked = True Then
                Sprinkler_TypeTextBox.Text = "0"
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' "9" is the undetermined code here as in every group in this file, so the load routine's
    ''' treatment of "9" and empty text lines up with what this handler writes.
    ''' </summary>
    Private Sub SprinklerTypeUndeterminedRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SprinklerTypeUndeterminedRadioButton.CheckedChanged
        Try
            If SprinklerTypeUndeterminedRadioButton.Checked = True Then
                Sprinkler_TypeTextBox.Text = "9"
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' EffectiveRadioButton "1", SystemNotEffectiveRadioButton "2" and
    ''' SprinklerFireTooSmallRadioButton "3" each hide the failure panel, so moving away from
    ''' failed-to-operate hides it again without any check of the previous selection.
    ''' </summary>
    Private Sub EffectiveRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles EffectiveRadioButton.CheckedChanged
        Try
            If EffectiveRadioButton.Checked = True Then
                Sprinkler_OperationTextBox.Text = "1"
                PanelSystemFailure.Visible = False
                LabelSystemFailure.Visible = False
            End If
        Catch

        End Try
    End Sub

    Private Sub SystemNotEffectiveRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SystemNotEffectiveRadioButton.CheckedChanged
        Try
            If SystemNotEffectiveRadioButton.Checked = True Then
                Sprinkler_OperationTextBox.Text = "2"
                PanelSystemFailure.Visible = False
                LabelSystemFailure.Visible = False
            End If
        Catch
        End Try
    End Sub

    Private Sub SprinklerFireTooSmallRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SprinklerFireTooSmallRadioButton.CheckedChanged
        Try
            If SprinklerFireTooSmallRadioButton.Checked = True Then
                Sprinkler_OperationTextBox.Text = "3"
                PanelSystemFailure.Visible = False
                LabelSystemFailure.Visible = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Code "4" is the only operation outcome that shows the failure panel. It is also the only
    ''' operation handler that calls LoadSprinklerRadioButtons.
    ''' </summary>
    Private Sub SprinklerFailedToOperateRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SprinklerFailedToOperateRadioButton.CheckedChanged
        Try
            If SprinklerFailedToOperateRadioButton.Checked = True Then
                Sprinkler_OperationTextBox.Text = "4"
                PanelSystemFailure.Visible = True
                LabelSystemFailure.Visible = True
                ' Runs after the panel is made visible, the same order the presence handlers use,
                ' so a failed-to-operate selection reaches the loader in the same state whether it
                ' comes from here or from choosing full or partial presence.
                LoadSprinklerRadioButtons()
            End If
        Catch
        End Try
    End Sub


End Class
