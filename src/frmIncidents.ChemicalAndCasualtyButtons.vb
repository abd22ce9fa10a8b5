' Gives live feedback on the chemical-release fields of the incident form and opens the casualty
' forms. Each change handler checks only its own control and sets or clears that control's message
' on ErrorProvider2, so the error icon follows the current value with no separate validation step.
' Each focus handler selects its field's whole text, and the two button handlers each show one
' casualty form.
Partial Public Class frmIncidents
    Inherits System.Windows.Forms.Form

    Private Sub Chemical_NameTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Chemical_NameTextBox.TextChanged
        Try
            ' Only an exactly empty string sets the message; any other text, even spaces, clears
            ' it by passing an empty message to SetError.
            If Chemical_NameTextBox.Text = "" Then
                ErrorProvider2.SetError(Chemical_NameTextBox, "Released into can not be blank")
            Else
                ErrorProvider2.SetError(Chemical_NameTextBox, "")
            End If
        Catch
        End Try
    End Sub
    Private Sub CAS_RegistrantionTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles CAS_RegistrantionTextBox.TextChanged
        Try
            If CAS_RegistrantionTextBox.Text = "" Then
                ErrorProvider2.SetError(CAS_RegistrantionTextBox, "CAS Registration can not be blank")
            Else
                ErrorProvider2.SetError(CAS_RegistrantionTextBox, "")
            End If
        Catch
        End Try
    End Sub
    Private Sub Amount_ReleasedNumericUpDown_GotFocus(sender As System.Object, e As System.EventArgs) Handles Amount_ReleasedNumericUpDown.GotFocus
        ' Selecting from 0 to the text length highlights the whole displayed value, so a typed
        ' digit replaces it rather than being added to it.
        Amount_ReleasedNumericUpDown.Select(0, Amount_ReleasedNumericUpDown.Text.Length)
    End Sub
    Private Sub Amount_ReleasedNumericUpDown_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Amount_ReleasedNumericUpDown.ValueChanged
        Try
            ' The test is below 1, not equal to 0, so a fractional value such as 0.5 is flagged as
            ' well, while exactly 1 clears the message.
            If Amount_ReleasedNumericUpDown.Value < 1 Then
                ErrorProvider2.SetError(Amount_ReleasedNumericUpDown, "Amount released can not be zero")
            Else
                ErrorProvider2.SetError(Amount_ReleasedNumericUpDown, "")
            End If
        Catch
        End Try
    End Sub
    Private Sub Container_CapacityNumericUpDown_GotFocus(sender As System.Object, e As System.EventArgs) Handles Container_CapacityNumericUpDown.GotFocus
        Container_CapacityNumericUpDown.Select(0, Container_CapacityNumericUpDown.Text.Length)
    End Sub
    Private Sub Container_CapacityNumericUpDown_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Container_CapacityNumericUpDown.ValueChanged
        Try
            If Container_CapacityNumericUpDown.Value < 1 Then
                ErrorProvider2.SetError(Container_CapacityNumericUpDown, "Container capacity can not be zero")
            Else
                ErrorProvider2.SetError(Container_CapacityNumericUpDown, "")
            End If
        Catch
        End Try
    End Sub
    Private Sub UN_NumberTextBox_GotFocus(sender As System.Object, e As System.EventArgs) Handles UN_NumberTextBox.GotFocus
        UN_NumberTextBox.Select(0, UN_NumberTextBox.Text.Length)
    End Sub
    Private Sub UN_NumberTextBox_ValueChanged(sender As System.Object, e As System.EventArgs) Handles UN_NumberTextBox.ValueChanged
        Try
            ' UN_NumberTextBox is read through Value and ValueChanged, so blank here means a value
            ' under 1, not empty text.
            If UN_NumberTextBox.Value < 1 Then
                ErrorProvider2.SetError(UN_NumberTextBox, "UN number can not be blank")
            Else
                ErrorProvider2.SetError(UN_NumberTextBox, "")
            End If
        Catch
        End Try
    End Sub
    Private Sub EditFirefighterCasualtiesButton_Click(sender As System.Object, e As System.EventArgs) Handles EditFirefighterCasualtiesButton.Click
        ' Show opens the casualty form without blocking, so this form stays usable while it is
        ' open.
        frmFirefighterCasualties.Show()

    End Sub
    Private Sub EditCivilianCasualtiesButton_Click(sender As System.Object, e As System.EventArgs) Handles EditCivilianCasualtiesButton.Click
        frmCivilianCasualties.Show()
    End Sub

End Class
