' Handles the incident form's location-use toggles, the firefighter and civilian casualty menu
' actions, and the add/remove buttons for the fire, medical, haz-mat, emerging hazard and risk
' reduction modules. Each module button keeps its state in its own caption. "Add Module" inserts a
' module row for CurrentSelectedIncident and refills that table. "Remove Module" asks for
' confirmation, then deletes the row whose ID is in the matching ID text box. Each ID text box's
' TextChanged handler sets the same caption and panel visibility from whether the ID is empty, and
' module changes are followed by RunErrorCheck. Casualty actions require IncidentsButtonEdit, set
' AddNewCasualty and SelectedCasialtyID before opening the modal casualty dialogs, and deletes
' refill the grid by GlobalCustomerID and CurrentSelectedIncident.
Partial Public Class frmNERIS_Incidents
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on a mouse click in either secondary use text box. If the secondary type is empty, the
    ''' picker dialog opens; if it is filled, the user is offered to clear type and subtype
    ''' together, so this handler never leaves a subtype without its type.
    ''' </summary>
    Private Sub Use_secondaryCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Use_subtype_secondaryTextBox.MouseClick, Use_type_secondaryTextBox.MouseClick

        Try

            If Use_type_secondaryTextBox.Text = String.Empty Then

                ' Both members are set before ShowDialog so they hold this request's values when
                ' the modal dialog opens.
                frmNERIS_TreeView_2.tableName = "type_location_use_List"
                frmNERIS_TreeView_2.myObject = "Secondary_Location_Use"
                frmNERIS_TreeView_2.ShowDialog()

            Else

                ' Clicking the subtype box also lands here whenever a type is filled, so once a
                ' type exists a click on either box leads to the delete prompt rather than the
                ' picker.
                If MessageBox.Show("Would you like to delete secondary location use?",
                                     "DELETE LOCATION USE", MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Question) = DialogResult.Yes Then

                    Use_type_secondaryTextBox.Text = String.Empty
                    Use_subtype_secondaryTextBox.Text = String.Empty
                End If
            End If

        Catch ex As Exception

            ' Failures here are reported to the user, unlike HideLocationUse, which swallows them
            ' silently.
            MessageBox.Show(ex.Message, "Error Loading Location Use",
                   MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Both check boxes share one refresh, so a click on either re-evaluates primary status and
    ''' secondary use together.
    ''' </summary>
    Private Sub Use_statusCheckBox_Click(sender As Object, e As EventArgs) Handles Use_secondaryCheckBox.Click, Use_statusCheckBox.Click

        HideLocationUse()

    End Sub

    ''' <summary>
    ''' Derives visibility from the two check boxes and clears whatever it hides. Example:
    ''' unchecking Use_statusCheckBox shows the vacancy reason and unchecks and hides the intended
    ''' box; checking it again hides and empties the vacancy combo, so only one of the two answers
    ''' survives a toggle.
    ''' </summary>
    Private Sub HideLocationUse()

        Try

            If Use_statusCheckBox.Checked Then
                NotUsedReasonLabel.Visible = False
                Use_vacancyComboBox.Visible = False
                Use_vacancyComboBox.Text = String.Empty
                Use_intendedCheckBox.Visible = True
            Else
                NotUsedReasonLabel.Visible = True
                Use_vacancyComboBox.Visible = True
                Use_intendedCheckBox.Visible = False
                Use_intendedCheckBox.Checked = False
            End If

            ' Hiding secondary use also empties both text boxes, so the hidden boxes keep no stale
            ' secondary type or subtype.
            If Use_secondaryCheckBox.Checked Then

                Use_type_secondaryLabel.Visible = True
                Use_type_secondaryTextBox.Visible = True
                Use_subtype_secondaryLabel.Visible = True
                Use_subtype_secondaryTextBox.Visible = True

            Else

                Use_type_secondaryLabel.Visible = False
                Use_type_secondaryTextBox.Visible = False
                Use_type_secondaryTextBox.Text = String.Empty
                Use_subtype_secondaryLabel.Visible = False
                Use_subtype_secondaryTextBox.Visible = False
                Use_subtype_secondaryTextBox.Text = String.Empty

            End If

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Outside edit mode the click does nothing. AddNewCasualty set to True with an empty
    ''' SelectedCasialtyID is placed before the modal firefighter dialog opens.
    ''' </summary>
    Private Sub Add_FF_CasualtyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Add_FF_CasualtyToolStripMenuItem.Click

        Try
            If IncidentsButtonEdit = True Then
                AddNewCasualty = True

                SelectedCasialtyID = String.Empty
                frmNERIS_FirefighterCasualies.ShowDialog()

            End If
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Reads the casualty ID from column 0 of the current grid row. With no current row the
    ''' exception is caught silently and no dialog opens; a DBNull cell becomes an empty string
    ''' through ToString, so the check below skips the dialog.
    ''' </summary>
    Private Sub Edit_FF_CasualtyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Edit_FF_CasualtyToolStripMenuItem.Click

        Try

            'If incidents edit mode is on
            If IncidentsButtonEdit = True Then

                AddNewCasualty = False
                ' Cleared first, so if the read below throws, no previous row's ID is left behind.
                SelectedCasialtyID = String.Empty

                SelectedCasialtyID = NERIS_mod_rescue_ffDataGridView.Item(0, NERIS_mod_rescue_ffDataGridView.CurrentRow.Index).Value.ToString

                ' If editrow is selected
                If SelectedCasialtyID <> "" Then

                    frmNERIS_FirefighterCasualies.ShowDialog()

                End If

            End If

        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Deletes every selected row, not just the current one, with one DeleteFirefighterCasualty
    ''' call per row keyed by column 0 and GlobalCustomerID.
    ''' </summary>
    Private Sub Delete_FF_CasualtyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Delete_FF_CasualtyToolStripMenuItem.Click

        Try

            ' Deletion needs edit mode and an incident, because the grid is refilled by incident ID
            ' afterwards.
            If IncidentsButtonEdit <> True OrElse CurrentSelectedIncident = "" Then Exit Sub

            ' Answering No leaves the grid and database untouched.
            If MessageBox.Show("Would you like to delete selectedCasualty(s) ?",
                                     "DELETE CASUALTY", MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Question) = DialogResult.Yes Then

                Dim selectedCasualty As String = String.Empty

                ' Deletes run one at a time; if one throws, rows already deleted stay deleted, the
                ' refill is skipped and the error message is shown.
                For Each row As DataGridViewRow In NERIS_mod_rescue_ffDataGridView.SelectedRows

                    selectedCasualty = NERIS_mod_rescue_ffDataGridView.Rows(row.Index).Cells(0).Value.ToString

                    Me.NERIS_mod_rescue_ffTableAdapter.DeleteFirefighterCasualty(selectedCasualty, GlobalCustomerID)

                Next

                ' Refilled once after the loop so the grid drops the deleted rows. Example: three
                ' selected rows give three delete calls and a single FillByIncidentID.
                Me.NERIS_mod_rescue_ffTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_rescue_ff, GlobalCustomerID, CurrentSelectedIncident)

            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Delete Error",
                      MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as the firefighter add, opening the civilian dialog instead.
    ''' </summary>
    Private Sub Add_Civ_CasualtyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Add_Civ_CasualtyToolStripMenuItem.Click

        Try
            If IncidentsButtonEdit = True Then
                AddNewCasualty = True

                SelectedCasialtyID = String.Empty
                frmNERIS_CivilianCasualies.ShowDialog()

            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the firefighter edit on the civilian grid: column 0 of the current row supplies the
    ''' ID, and an empty ID or a missing row opens nothing.
    ''' </summary>
    Private Sub Edit_Civ_CasualtyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Edit_Civ_CasualtyToolStripMenuItem.Click

        Try

            'If incidents edit mode is on
            If IncidentsButtonEdit = True Then

                AddNewCasualty = False
                SelectedCasialtyID = String.Empty

                SelectedCasialtyID = NERIS_mod_rescue_nonffDataGridView.Item(0, NERIS_mod_rescue_nonffDataGridView.CurrentRow.Index).Value.ToString

                ' If editrow is selected
                If SelectedCasialtyID <> "" Then

                    frmNERIS_CivilianCasualies.ShowDialog()

                End If

            End If

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Same rules as the firefighter delete, with the edit-mode and incident checks nested; outside
    ''' edit mode or without an incident nothing happens.
    ''' </summary>
    Private Sub Delete_Civ_CasualtyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Delete_Civ_CasualtyToolStripMenuItem.Click

        Try

            If IncidentsButtonEdit = True Then

                If CurrentSelectedIncident = "" Then Exit Sub

                If MessageBox.Show("Would you like to delete selectedCasualty(s) ?",
                                     "DELETE CASUALTY", MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Question) = DialogResult.Yes Then

                    Dim selectedCasualty As String = String.Empty

                    For Each row As DataGridViewRow In NERIS_mod_rescue_nonffDataGridView.SelectedRows

                        ' One DeleteCivilianCasualty call per selected row, each keyed by that
                        ' row's column 0 value and GlobalCustomerID.
                        selectedCasualty = NERIS_mod_rescue_nonffDataGridView.Rows(row.Index).Cells(0).Value.ToString
                        Me.NERIS_mod_rescue_nonffTableAdapter.DeleteCivilianCasualty(selectedCasualty, GlobalCustomerID)
                    Next

                    Me.NERIS_mod_rescue_nonffTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_rescue_nonff, GlobalCustomerID, CurrentSelectedIncident)

                End If

            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Delete Error",
                      MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' The button caption is the module state. "Add Module" inserts a fire module row for
    ''' CurrentSelectedIncident and refills the table; "Remove Module" asks first and deletes the
    ''' row whose ID FireIDTextBox shows. Any other caption skips both branches, and only
    ''' RunErrorCheck runs.
    ''' </summary>
    Private Sub AddFireModuleButton_Click(sender As Object, e As EventArgs) Handles AddFireModuleButton.Click

        Try

            If AddFireModuleButton.Text = "Add Module" Then

                AllFiresPanel.Visible = True
                ' The insert comes before the fill so that the refill loads the new row into
                ' DataDemonDataSet.NERIS_mod_fire.
                Me.NERIS_mod_fireTableAdapter.InsertFireModule(GlobalCustomerID, CurrentSelectedIncident)
                Me.NERIS_mod_fireTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_fire, GlobalCustomerID, CurrentSelectedIncident)
                AddFireModuleButton.Text = "Remove Module"

            ElseIf AddFireModuleButton.Text = "Remove Module" Then

                If MessageBox.Show("Would you like to remove the fire module?",
                                     "DELETE MODULE", MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Question) = DialogResult.Yes Then

                    AllFiresPanel.Visible = False

                    ' The ID comes from the text box, so removal acts on whatever ID FireIDTextBox
                    ' shows at the moment of the click.
                    Dim moduleID As String = FireIDTextBox.Text

                    Me.NERIS_mod_fireTableAdapter.DeleteFireModule(moduleID, GlobalCustomerID)
                    ' This refill passes 0 for both keys instead of GlobalCustomerID and
                    ' CurrentSelectedIncident, so the current incident's fire rows are not
                    ' reloaded after the delete.
                    Me.NERIS_mod_fireTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_fire, 0, 0)
                    AddFireModuleButton.Text = "Add Module"

                End If

            End If

            ' Runs after either branch, including when the user answers No to the removal prompt.
            RunErrorCheck()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Add/Remove Module Error",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' Keeps caption and panel in step with the ID whenever its text changes, by a click or
    ''' otherwise. An empty ID means no module, and anything else means one exists.
    ''' </summary>
    Private Sub FireIDTextBox_TextChanged(sender As Object, e As EventArgs) Handles FireIDTextBox.TextChanged

        Try

            If FireIDTextBox.Text = "" Then

                AddFireModuleButton.Text = "Add Module"
                AllFiresPanel.Visible = False

            Else
                AddFireModuleButton.Text = "Remove Module"
                AllFiresPanel.Visible = True

            End If

            RunErrorCheck()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Same caption-driven add/remove as the fire module, applied to the medical table and
    ''' MedicalPanel.
    ''' </summary>
    Private Sub AddMedicalModuleButton_Click(sender As Object, e As EventArgs) Handles AddMedicalModuleButton.Click

        Try
            If AddMedicalModuleButton.Text = "Add Module" Then

                MedicalPanel.Visible = True
                Me.NERIS_mod_medicalTableAdapter.InsertMedicalModule(GlobalCustomerID, CurrentSelectedIncident)
                Me.NERIS_mod_medicalTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_medical, GlobalCustomerID, CurrentSelectedIncident)
                AddMedicalModuleButton.Text = "Remove Module"

            ElseIf AddMedicalModuleButton.Text = "Remove Module" Then

                If MessageBox.Show("Would you like to remove the medical module?",
                                     "DELETE MODULE", MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Question) = DialogResult.Yes Then

                    MedicalPanel.Visible = False

                    Dim moduleID As String = MedicalIDTextBox.Text

                    Me.NERIS_mod_medicalTableAdapter.DeleteMedicalModule(moduleID, GlobalCustomerID)
                    ' As with the fire module, the refill after the delete uses 0 for both keys
                    ' rather than the current incident's keys.
                    Me.NERIS_mod_medicalTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_medical, 0, 0)
                    AddMedicalModuleButton.Text = "Add Module"

                End If

            End If

            RunErrorCheck()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Add/Remove Module Error",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' Same empty-ID rule as FireIDTextBox_TextChanged, applied to the medical module.
    ''' </summary>
    Private Sub MedicalIDTextBox_TextChanged(sender As Object, e As EventArgs) Handles MedicalIDTextBox.TextChanged

        Try

            If MedicalIDTextBox.Text = "" Then

                AddMedicalModuleButton.Text = "Add Module"
                MedicalPanel.Visible = False

            Else
                AddMedicalModuleButton.Text = "Remove Module"
                MedicalPanel.Visible = True

            End If

            RunErrorCheck()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Haz-mat version of the caption-driven add/remove; adding also unchecks
    ''' Chemical_release_occurredCheckBox after the refill.
    ''' </summary>
    Private Sub AddHazMatModuleButton_Click(sender As Object, e As EventArgs) Handles AddHazMatModuleButton.Click

        Try

            If AddHazMatModuleButton.Text = "Add Module" Then

                HazardsPanel.Visible = True
                Me.NERIS_mod_hazardTableAdapter.InsertHazardModule(GlobalCustomerID, CurrentSelectedIncident)
                Me.NERIS_mod_hazardTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_hazard, GlobalCustomerID, CurrentSelectedIncident)
                AddHazMatModuleButton.Text = "Remove Module"
                Chemical_release_occurredCheckBox.Checked = False

            ElseIf AddHazMatModuleButton.Text = "Remove Module" Then

                If MessageBox.Show("Would you like to remove the haz-mat module?",
                                     "DELETE MODULE", MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Question) = DialogResult.Yes Then

                    HazardsPanel.Visible = False

                    Dim moduleID As String = HazardIDTextBox.Text

                    Me.NERIS_mod_hazardTableAdapter.DeleteHazardModule(moduleID, GlobalCustomerID)
                    ' Refill with 0 for both keys after the delete, matching the other module
                    ' removals.
                    Me.NERIS_mod_hazardTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_hazard, 0, 0)
                    AddHazMatModuleButton.Text = "Add Module"

                End If

            End If

            RunErrorCheck()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Add/Remove Module Error",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' Same empty-ID rule, applied to the haz-mat caption and HazardsPanel.
    ''' </summary>
    Private Sub HazardIDTextBox_TextChanged(sender As Object, e As EventArgs) Handles HazardIDTextBox.TextChanged

        Try

            If HazardIDTextBox.Text = "" Then

                AddHazMatModuleButton.Text = "Add Module"
                HazardsPanel.Visible = False

            Else
                AddHazMatModuleButton.Text = "Remove Module"
                HazardsPanel.Visible = True

            End If

            RunErrorCheck()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Emerging hazard version of the caption-driven add/remove; adding unchecks the three
    ''' emerging-hazard check boxes after the refill.
    ''' </summary>
    Private Sub AddEmergingHazardsButton_Click(sender As Object, e As EventArgs) Handles AddEmergingHazardsButton.Click

        Try
            If AddEmergingHazardsButton.Text = "Add Module" Then

                EmergingHazardsPanel.Visible = True
                Me.NERIS_mod_emerging_hazardTableAdapter.InsertEmergingHazardModule(GlobalCustomerID, CurrentSelectedIncident)
                Me.NERIS_mod_emerging_hazardTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_emerging_hazard, GlobalCustomerID, CurrentSelectedIncident)
                AddEmergingHazardsButton.Text = "Remove Module"

                Elec_reignitionCheckBox.Checked = False
                Elec_vehicle_statusCheckBox.Checked = False
                Csst_ignition_sourceCheckBox.Checked = False

            ElseIf AddEmergingHazardsButton.Text = "Remove Module" Then

                If MessageBox.Show("Would you like to remove the emerging hazards module?",
                                     "DELETE MODULE", MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Question) = DialogResult.Yes Then

                    EmergingHazardsPanel.Visible = False

                    Dim moduleID As String = EmergingHazardIDTextBox.Text

                    Me.NERIS_mod_emerging_hazardTableAdapter.DeleteEmergingHazardModule(moduleID, GlobalCustomerID)
                    ' Refill with 0 for both keys after the delete, matching the other module
                    ' removals.
                    Me.NERIS_mod_emerging_hazardTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_emerging_hazard, 0, 0)
                    AddEmergingHazardsButton.Text = "Add Module"

                End If

            End If

            RunErrorCheck()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Add/Remove Module Error",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' Same empty-ID rule, applied to the emerging hazard caption and panel.
    ''' </summary>
    Private Sub EmergingHazardIDTextBox_TextChanged(sender As Object, e As EventArgs) Handles EmergingHazardIDTextBox.TextChanged

        Try

            If EmergingHazardIDTextBox.Text = "" Then

                AddEmergingHazardsButton.Text = "Add Module"
                EmergingHazardsPanel.Visible = False

            Else
                AddEmergingHazardsButton.Text = "Remove Module"
                EmergingHazardsPanel.Visible = True

            End If

            RunErrorCheck()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' AddFireAlarmModuleButton and AddFireSuppressionButton both act on one risk reduction row, so
    ''' every path sets both captions together. Adding shows the smoke, fire alarm header, fire
    ''' alarm and suppression panels but not the two other-alarm panels; removing hides all six.
    ''' </summary>
    Private Sub AddFireAlarmModuleButton_Click(sender As Object, e As EventArgs) Handles AddFireAlarmModuleButton.Click

        Try

            If AddFireAlarmModuleButton.Text = "Add Module" Then

                SmokeAlarmPanel.Visible = True
                FireAlarmHeadderPanel.Visible = True
                FireAlarmPanel.Visible = True
                AutomaticSuppressionPanel.Visible = True
                Me.NERIS_mod_risk_reductionTableAdapter.InsertRiskReductionModule(GlobalCustomerID, CurrentSelectedIncident)
                Me.NERIS_mod_risk_reductionTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_risk_reduction, GlobalCustomerID, CurrentSelectedIncident)
                AddFireAlarmModuleButton.Text = "Remove Module"
                AddFireSuppressionButton.Text = "Remove Module"
                Smoke_alarm_workingCheckBox.Checked = False

            ElseIf AddFireAlarmModuleButton.Text = "Remove Module" Then

                If MessageBox.Show("Would you like to remove the risk reduction module?",
                                     "DELETE MODULE", MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Question) = DialogResult.Yes Then

                    SmokeAlarmPanel.Visible = False
                    FireAlarmHeadderPanel.Visible = False
                    FireAlarmPanel.Visible = False
                    OtherAlarmHeadderPanel.Visible = False
                    OtherAlarmPanel.Visible = False
                    AutomaticSuppressionPanel.Visible = False


                    Dim moduleID As String = RiskIDTextBox.Text

                    ' The delete uses the ID in RiskIDTextBox with GlobalCustomerID, then refills
                    ' with 0 for both keys, like the other modules.
                    Me.NERIS_mod_risk_reductionTableAdapter.DeleteRiskReductionModule(moduleID, GlobalCustomerID)
                    Me.NERIS_mod_risk_reductionTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_risk_reduction, 0, 0)
                    AddFireAlarmModuleButton.Text = "Add Module"
                    AddFireSuppressionButton.Text = "Add Module"

                End If

            End If

            RunErrorCheck()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Add/Remove Module Error",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' Does the same work as AddFireAlarmModuleButton_Click. The remove branch tests the alarm
    ''' button's caption, which this code keeps equal to this button's caption, so either button can
    ''' remove the shared module.
    ''' </summary>
    Private Sub AddFireSuppressionButton_Click(sender As Object, e As EventArgs) Handles AddFireSuppressionButton.Click

        Try
            If AddFireSuppressionButton.Text = "Add Module" Then

                SmokeAlarmPanel.Visible = True
                FireAlarmHeadderPanel.Visible = True
                FireAlarmPanel.Visible = True
                AutomaticSuppressionPanel.Visible = True
                Me.NERIS_mod_risk_reductionTableAdapter.InsertRiskReductionModule(GlobalCustomerID, CurrentSelectedIncident)
                Me.NERIS_mod_risk_reductionTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_risk_reduction, GlobalCustomerID, CurrentSelectedIncident)
                AddFireAlarmModuleButton.Text = "Remove Module"
                AddFireSuppressionButton.Text = "Remove Module"
                Smoke_alarm_workingCheckBox.Checked = False

            ElseIf AddFireAlarmModuleButton.Text = "Remove Module" Then

                If MessageBox.Show("Would you like to remove the risk reduction module?",
                                     "DELETE MODULE", MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Question) = DialogResult.Yes Then

                    SmokeAlarmPanel.Visible = False
                    FireAlarmHeadderPanel.Visible = False
                    FireAlarmPanel.Visible = False
                    OtherAlarmHeadderPanel.Visible = False
                    OtherAlarmPanel.Visible = False
                    AutomaticSuppressionPanel.Visible = False


                    Dim moduleID As String = RiskIDTextBox.Text

                    Me.NERIS_mod_risk_reductionTableAdapter.DeleteRiskReductionModule(moduleID, GlobalCustomerID)
                    Me.NERIS_mod_risk_reductionTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_risk_reduction, 0, 0)
                    AddFireAlarmModuleButton.Text = "Add Module"
                    AddFireSuppressionButton.Text = "Add Module"

                End If

            End If

            RunErrorCheck()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Add/Remove Module Error",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' One ID drives both risk reduction captions and all six panels, including the other-alarm
    ''' panels that the add buttons leave hidden. Example: a non-empty ID shows all six panels and
    ''' sets both captions to "Remove Module", while an empty ID hides them and resets both captions
    ''' to "Add Module".
    ''' </summary>
    Private Sub RiskIDTextBox_TextChanged(sender As Object, e As EventArgs) Handles RiskIDTextBox.TextChanged

        Try

            If RiskIDTextBox.Text = "" Then

                AddFireAlarmModuleButton.Text = "Add Module"
                AddFireSuppressionButton.Text = "Add Module"
                SmokeAlarmPanel.Visible = False
                FireAlarmHeadderPanel.Visible = False
                FireAlarmPanel.Visible = False
                OtherAlarmHeadderPanel.Visible = False
                OtherAlarmPanel.Visible = False
                AutomaticSuppressionPanel.Visible = False

            Else
                AddFireAlarmModuleButton.Text = "Remove Module"
                AddFireSuppressionButton.Text = "Remove Module"
                SmokeAlarmPanel.Visible = True
                FireAlarmHeadderPanel.Visible = True
                FireAlarmPanel.Visible = True
                OtherAlarmHeadderPanel.Visible = True
                OtherAlarmPanel.Visible = True
                AutomaticSuppressionPanel.Visible = True

            End If

            RunErrorCheck()

        Catch

        End Try

    End Sub

End Class
