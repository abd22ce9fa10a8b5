' Keeps the incident form's drop-down lists closed while the user types, and opens a modal lookup
' dialog for coded fields. Each KeyDown handler collapses the list of its own combo box, so typing
' edits the text without the list staying open over the form. Each search button writes a fixed
' key into the shared SelectedComboBox value and then shows frmFindNfirs modally. The key is
' written first, so it is already set for the whole time the dialog is open. A KeyUp handler on
' the points counter puts back a value of 1 when its text is cleared.
Partial Public Class frmIncidents
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every key press, including arrow and Enter keys, and sets DroppedDown to False
    ''' whether or not the list is open; on a list that is already closed this changes nothing. The
    ''' handler takes plain EventArgs, which VB's relaxed delegate conversion accepts for KeyDown,
    ''' so the pressed key is never read and every key gets the same treatment.
    ''' </summary>
    Private Sub StateComboBox_Keydown(sender As Object, e As EventArgs) Handles StateComboBox.KeyDown
        StateComboBox.DroppedDown = False
    End Sub

    Private Sub ZipCodeComboBox_keydown(sender As Object, e As EventArgs) Handles ZipCodeComboBox.KeyDown
        ZipCodeComboBox.DroppedDown = False
    End Sub

    Private Sub DispatchInformationComboBox_keydown(sender As Object, e As EventArgs) Handles DispatchInformationComboBox.KeyDown
        DispatchInformationComboBox.DroppedDown = False
    End Sub

    Private Sub Cross_StreetComboBox_keydown(sender As Object, e As EventArgs) Handles Cross_StreetComboBox.KeyDown
        Cross_StreetComboBox.DroppedDown = False
    End Sub

    Private Sub LocPrefixComboBox_keydown(sender As Object, e As EventArgs) Handles LocPrefixComboBox.KeyDown
        LocPrefixComboBox.DroppedDown = False
    End Sub

    Private Sub LocSuffixComboBox_keydown(sender As Object, e As EventArgs) Handles LocSuffixComboBox.KeyDown
        LocSuffixComboBox.DroppedDown = False
    End Sub

    Private Sub LOSAP_Call_TypeComboBox_keydown(sender As Object, e As EventArgs) Handles LOSAP_Call_TypeComboBox.KeyDown
        LOSAP_Call_TypeComboBox.DroppedDown = False
    End Sub

    Private Sub IncidentTypeComboBox_keydown(sender As Object, e As EventArgs) Handles IncidentTypeComboBox.KeyDown
        IncidentTypeComboBox.DroppedDown = False
    End Sub

    Private Sub Primary_Action_TakenComboBox_keydown(sender As Object, e As EventArgs) Handles Primary_Action_TakenComboBox.KeyDown
        Primary_Action_TakenComboBox.DroppedDown = False
    End Sub

    Private Sub Additional_Action_Taken1ComboBox_keydown(sender As Object, e As EventArgs) Handles Additional_Action_Taken1ComboBox.KeyDown
        Additional_Action_Taken1ComboBox.DroppedDown = False
    End Sub

    Private Sub Area_of_Fire_OriginComboBox_Keydown(sender As Object, e As EventArgs) Handles Area_of_Fire_OriginComboBox.KeyDown
        Area_of_Fire_OriginComboBox.DroppedDown = False
    End Sub

    Private Sub Heat_SourceComboBox_keydown(sender As Object, e As EventArgs) Handles Heat_SourceComboBox.KeyDown
        Heat_SourceComboBox.DroppedDown = False
    End Sub

    Private Sub Item_First_IgnitedComboBox_keydown(sender As Object, e As EventArgs) Handles Item_First_IgnitedComboBox.KeyDown
        Item_First_IgnitedComboBox.DroppedDown = False
    End Sub

    Private Sub Type_of_Material_First_IgnitedComboBox_keydown(sender As Object, e As EventArgs) Handles Type_of_Material_First_IgnitedComboBox.KeyDown
        Type_of_Material_First_IgnitedComboBox.DroppedDown = False
    End Sub

    Private Sub Contributing_FactorsComboBox_keydown(sender As Object, e As EventArgs) Handles Contributing_FactorsComboBox.KeyDown
        Contributing_FactorsComboBox.DroppedDown = False
    End Sub

    Private Sub Fire_Suppression_FactorsComboBox_keydown(sender As Object, e As EventArgs) Handles Fire_Suppression_FactorsComboBox.KeyDown
        Fire_Suppression_FactorsComboBox.DroppedDown = False
    End Sub

    Private Sub Cause_of_IgnitionComboBox_keydown(sender As Object, e As EventArgs) Handles Cause_of_IgnitionComboBox.KeyDown
        Cause_of_IgnitionComboBox.DroppedDown = False
    End Sub

    Private Sub Human_FactorsComboBox_keydown(sender As Object, e As EventArgs) Handles Human_FactorsComboBox.KeyDown
        Human_FactorsComboBox.DroppedDown = False
    End Sub

    Private Sub GenderComboBox_keydown(sender As Object, e As EventArgs) Handles GenderComboBox.KeyDown
        GenderComboBox.DroppedDown = False
    End Sub

    Private Sub Structure_TypeComboBox_keydown(sender As Object, e As EventArgs) Handles Structure_TypeComboBox.KeyDown
        Structure_TypeComboBox.DroppedDown = False
    End Sub

    Private Sub Building_StatusComboBox_keydown(sender As Object, e As EventArgs) Handles Building_StatusComboBox.KeyDown
        Building_StatusComboBox.DroppedDown = False
    End Sub

    Private Sub Fire_SpreadComboBox_keydown(sender As Object, e As EventArgs) Handles Fire_SpreadComboBox.KeyDown
        Fire_SpreadComboBox.DroppedDown = False
    End Sub

    Private Sub Property_UseComboBox_keydown(sender As Object, e As EventArgs) Handles Property_UseComboBox.KeyDown
        Property_UseComboBox.DroppedDown = False
    End Sub

    Private Sub Mixed_Property_UseComboBox_keydown(sender As Object, e As EventArgs) Handles Mixed_Property_UseComboBox.KeyDown
        Mixed_Property_UseComboBox.DroppedDown = False
    End Sub

    Private Sub Equipment_InvolvedComboBox_keydown(sender As Object, e As EventArgs) Handles Equipment_InvolvedComboBox.KeyDown
        Equipment_InvolvedComboBox.DroppedDown = False
    End Sub

    Private Sub Equipment_Power_SourceComboBox_keydown(sender As Object, e As EventArgs) Handles Equipment_Power_SourceComboBox.KeyDown
        Equipment_Power_SourceComboBox.DroppedDown = False
    End Sub

    Private Sub Mobile_Property_TypeComboBox_keydown(sender As Object, e As EventArgs) Handles Mobile_Property_TypeComboBox.KeyDown
        Mobile_Property_TypeComboBox.DroppedDown = False
    End Sub

    Private Sub Mobile_Property_MakeComboBox_keydown(sender As Object, e As EventArgs) Handles Mobile_Property_MakeComboBox.KeyDown
        Mobile_Property_MakeComboBox.DroppedDown = False
    End Sub

    ''' <summary>
    ''' Each of these handlers is tied to exactly one control by its Handles clause, so a combo box
    ''' added to the form needs its own handler like this one to get the same collapse on typing.
    ''' </summary>
    Private Sub Moble_Property_StateComboBox_keydown(sender As Object, e As EventArgs) Handles Moble_Property_StateComboBox.KeyDown
        Moble_Property_StateComboBox.DroppedDown = False
    End Sub

    ''' <summary>
    ''' ShowDialog blocks this handler until the dialog closes, and no result from it is read here.
    ''' SelectedComboBox is assigned before the call because every search button opens the same
    ''' frmFindNfirs instance, so this string is the only thing that tells the searches apart while
    ''' the dialog runs.
    ''' </summary>
    Private Sub SearchIncidentType_Click(sender As Object, e As EventArgs) Handles SearchIncidentType.Click
        SelectedComboBox = "IncidentType"
        frmFindNfirs.ShowDialog()
    End Sub

    Private Sub SearchPriActionTaken_Click(sender As Object, e As EventArgs) Handles SearchPriActionTaken.Click
        SelectedComboBox = "PriActionTaken"
        frmFindNfirs.ShowDialog()
    End Sub

    ''' <summary>
    ''' Key strings are fixed literals and do not follow the button or combo box names, for example
    ''' "SecActionTaken" here. Renaming a control leaves its key unchanged, while editing a key
    ''' changes what the shared value holds during the dialog.
    ''' </summary>
    Private Sub SearchSecondaryActionTaken_Click(sender As Object, e As EventArgs) Handles SearchSecondaryActionTaken.Click
        SelectedComboBox = "SecActionTaken"
        frmFindNfirs.ShowDialog()
    End Sub

    Private Sub SearchOrigin_Click(sender As Object, e As EventArgs) Handles SearchOrigin.Click
        SelectedComboBox = "FireOrigin"
        frmFindNfirs.ShowDialog()
    End Sub

    Private Sub SearchHeatSource_Click(sender As Object, e As EventArgs) Handles SearchHeatSource.Click
        SelectedComboBox = "HeatSource"
        frmFindNfirs.ShowDialog()
    End Sub

    Private Sub SearchItemFirstIgnited_Click(sender As Object, e As EventArgs) Handles SearchItemFirstIgnited.Click
        SelectedComboBox = "ItemIgnited"
        frmFindNfirs.ShowDialog()
    End Sub

    Private Sub SearchMatFirstIgnited_Click(sender As Object, e As EventArgs) Handles SearchMatFirstIgnited.Click
        SelectedComboBox = "MatIgnited"
        frmFindNfirs.ShowDialog()
    End Sub

    Private Sub SearchContributingFactors_Click(sender As Object, e As EventArgs) Handles SearchContributingFactors.Click
        SelectedComboBox = "ContributingFactor"
        frmFindNfirs.ShowDialog()
    End Sub

    Private Sub SearchSuppressionFactors_Click(sender As Object, e As EventArgs) Handles SearchSuppressionFactors.Click
        SelectedComboBox = "SuppressionFactor"
        frmFindNfirs.ShowDialog()
    End Sub

    Private Sub SearchPropertyUse_Click(sender As Object, e As EventArgs) Handles SearchPropertyUse.Click
        SelectedComboBox = "PropertyUse"
        frmFindNfirs.ShowDialog()
    End Sub

    Private Sub SearchEquipmentInvolved_Click(sender As Object, e As EventArgs) Handles SearchEquipmentInvolved.Click
        SelectedComboBox = "EquipmentInvolved"
        frmFindNfirs.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fires after each key is released and reads Controls(1), the text box inside the
    ''' NumericUpDown, rather than Value. Value is only updated from typed text when the control
    ''' validates, so a box the user has just cleared shows empty text while Value still holds the
    ''' old number.
    ''' </summary>
    Private Sub LOSAP_PointsNumericUpDown_keyup(sender As Object, e As EventArgs) Handles LOSAP_PointsNumericUpDown.KeyUp
        ' If the contents of the LOSAP Points entry field match nothing then set to 1
        If LOSAP_PointsNumericUpDown.Controls(1).Text = "" Then
            ' Set the LOSAP Points entry field to 1.
            LOSAP_PointsNumericUpDown.Controls(1).Text = "1"
            ' Value is set together with the text so the committed number matches what is shown.
            ' For example, deleting "5" leaves the text empty and Value at 5 until this sets both
            ' to 1. Assigning Value outside the control's Minimum and Maximum raises an exception,
            ' so this relies on 1 lying within that range.
            LOSAP_PointsNumericUpDown.Value = 1
        End If
    End Sub
End Class
