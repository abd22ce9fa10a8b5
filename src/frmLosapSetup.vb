''' <summary>
''' Settings screen bound to this department's MaxLosapCredit row; PicSave saves it and
''' IncidentCreditSetup (0–7) picks the call-credit mode.
''' </summary>
Public Class frmLosapSetup
    '  &&    Incident Credit Setup Option  
    '   0 - Standard percentage.
    '   1 - Fixed percentage.
    '   2 - member will receive 1 Point for every Call attended.
    '   3 - member will receive 0.5 (half) Point for every Call attended.
    '   4 - member will receive 1 point for every 1% of Calls attended.
    '   5 - member will receive 1 point for every 1% of Calls attended, after the minimum attendance requirement.
    '   6 - member will receiver 1 point for every Call attended after the minimum attendance requirement attended.

    '   7 - member will receive 0.5 point for every 1% of Call attended.

    Friend MySqlDatabaseConnectionString As String = String.Empty
    ''' <summary>
    ''' Copied from frmLogin once, when the form is created, and used to filter the Fill.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub frmLosapSetup_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            MySqlDatabaseConnectionString = frmLogin.MySqlDatabaseConnectionString

            ' CInt throws on a non-numeric ID, which the catch reports as a load error.
            ' ClearBeforeFill empties the table first, so it holds only this department's rows.
            MaxLosapCreditTableAdapter.Fill(DataDemonDataSet.MaxLosapCredit, CInt(GlobalCustomerID))
            ' Set display text depending on the value selected
            If IncidentCreditSetupNumericUpDown.Value = 0 Then
                ' Mode 0 uses the fixed tiers shown here, so the percentage inputs are hidden. For
                ' example, 800 calls falls in the 7.5% tier, which means 60 calls.
                LabelFire.Text = "Minimum attendance required 1-500 calls 10%, 501-1000 calls 7.5%, 1001-1500 calls 5%, greater than 1500 calls 2.5%."
                LabelEms.Text = "Minimum attendance required 1-500 calls 10%, 501-1000 calls 7.5%, 1001-1500 calls 5%, greater than 1500 calls 2.5%."
                LabelFirePercent.Visible = False
                LabelEmsPercent.Visible = False
                Fire_Percent_for_max_pointsNumericUpDown.Visible = False
                EMS_Percent_for_max_pointsNumericUpDown.Visible = False
                LabelFire.Visible = True
                LabelEms.Visible = True
            Else
                ' Modes 1–7 take the department's own percentage, so its inputs are shown.
                LabelFire.Text = "Minimum attendance required"
                LabelEms.Text = "Minimum attendance required"
                LabelFirePercent.Visible = True
                LabelEmsPercent.Visible = True
                Fire_Percent_for_max_pointsNumericUpDown.Visible = True
                EMS_Percent_for_max_pointsNumericUpDown.Visible = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' Pushes typed text into Value before saving. Non-numeric text, or a number outside
            ' Minimum/Maximum (0–50 here, 0–100 for the percentages), throws and ends the save.
            If MeetingsNumericUpDown.Text <> "" Then
                MeetingsNumericUpDown.Value = MeetingsNumericUpDown.Text
            End If

            If OfficerNumericUpDown.Text <> "" Then
                OfficerNumericUpDown.Value = OfficerNumericUpDown.Text
            End If

            If DrillsNumericUpDown.Text <> "" Then
                DrillsNumericUpDown.Value = DrillsNumericUpDown.Text
            End If

            If TrainingNumericUpDown.Text <> "" Then
                TrainingNumericUpDown.Value = TrainingNumericUpDown.Text
            End If

            If OfficerNumericUpDown.Text <> "" Then
                OfficerNumericUpDown.Value = OfficerNumericUpDown.Text
            End If

            If MiscNumericUpDown.Text <> "" Then
                MiscNumericUpDown.Value = MiscNumericUpDown.Text
            End If

            If DisabilityNumericUpDown.Text <> "" Then
                DisabilityNumericUpDown.Value = DisabilityNumericUpDown.Text
            End If

            If MilitaryNumericUpDown.Text <> "" Then
                MilitaryNumericUpDown.Value = MilitaryNumericUpDown.Text
            End If

            If Stand_ByNumericUpDown.Text <> "" Then
                Stand_ByNumericUpDown.Value = Stand_ByNumericUpDown.Text
            End If

            If FirePreventionNumericUpDown.Text <> "" Then
                FirePreventionNumericUpDown.Value = FirePreventionNumericUpDown.Text
            End If

            If FireNumericUpDown.Text <> "" Then
                FireNumericUpDown.Value = FireNumericUpDown.Text
            End If
            If EMSNumericUpDown.Text <> "" Then
                EMSNumericUpDown.Value = EMSNumericUpDown.Text
            End If

            If Fire_Percent_for_max_pointsNumericUpDown.Text <> "" Then
                Fire_Percent_for_max_pointsNumericUpDown.Value = Fire_Percent_for_max_pointsNumericUpDown.Text
            End If
            If EMS_Percent_for_max_pointsNumericUpDown.Text <> "" Then
                EMS_Percent_for_max_pointsNumericUpDown.Value = EMS_Percent_for_max_pointsNumericUpDown.Text
            End If

            ' EndEdit must run before UpdateAll so the bound values reach the row; otherwise
            ' pending edits are not written.
            Me.Validate()
            Me.MaxLosapCreditBindingSource.EndEdit()
            ' Only MaxLosapCreditTableAdapter is set on the manager, so only this table is saved.
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()

        Catch ex As Exception
            Try
                ' Drops the uncommitted row edits so the form matches the last saved state.
                MaxLosapCreditBindingSource.CancelEdit()
                Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub frmStation_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        ' & Cancel Binding Source on Form Close
        Try
            ' Closing without saving discards pending edits to the row.
            MaxLosapCreditBindingSource.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            PicSave.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Also runs when Fill changes the bound value. A saved 0 equals the default and raises no
    ''' change, which is why Load sets the same labels.
    ''' </summary>
    Private Sub IncidentCreditSetupNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles IncidentCreditSetupNumericUpDown.ValueChanged
        Try
            ' &&    Incident Credit Setup Option  
            ' 0 - Standard percentage.
            ' 1 - Fixed percentage.
            ' 2 - member will receive 1 Point for every Call attended.
            ' 3 - member will receive 0.5 (half) Point for every Call attended.
            ' 4 - member will receive 1 point for every 1% of Calls attended.
            ' 5 - member will receive 1 point for every 1% of Calls attended, after the minimum attendance requirement.
            ' 6 - member will receiver 1 point for every Call attended after the minimum attendance requirement attended.
            ' 7 - member will receive 0.5 point for every 1% of Calls attended.

            ' Set display text depending on the value selected
            If IncidentCreditSetupNumericUpDown.Value = 0 Then
                LabelFire.Text = "Minimum attendance required 1-500 calls 10%, 501-1000 calls 7.5%, 1001-1500 calls 5%, greater than 1500 calls 2.5%."
                LabelEms.Text = "Minimum attendance required 1-500 calls 10%, 501-1000 calls 7.5%, 1001-1500 calls 5%, greater than 1500 calls 2.5%."
                LabelFirePercent.Visible = False
                LabelEmsPercent.Visible = False
                Fire_Percent_for_max_pointsNumericUpDown.Visible = False
                EMS_Percent_for_max_pointsNumericUpDown.Visible = False
                LabelFire.Visible = True
                LabelEms.Visible = True
            Else
                LabelFire.Text = "Minimum attendance required"
                LabelEms.Text = "Minimum attendance required"
                LabelFirePercent.Visible = True
                LabelEmsPercent.Visible = True
                Fire_Percent_for_max_pointsNumericUpDown.Visible = True
                EMS_Percent_for_max_pointsNumericUpDown.Visible = True
            End If
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

End Class
