''' <summary>
''' Edit form for one civilian casualty rescue record, opened from the incidents form. On load it
''' disables the incidents form and reads the incident, the add flag and the casualty ID from it. It
''' then either adds a new bound row prefilled with the customer and incident IDs, or fills the
''' table by casualty ID. The rescue action checked list is kept in step with a comma-joined text
''' box: loading ticks items from that text, and each mouse or key release rewrites the text from
''' the ticked items. Saving writes all tables, refreshes the incidents form's casualty list and
''' closes, and closing re-enables the incidents form.
''' </summary>
Public Class frmNERIS_CivilianCasualies
    ''' <summary>
    ''' Both values are copied from the login form when this form instance is created, so later
    ''' changes on the login form are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = My.Forms.frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = My.Forms.frmLogin.GlobalCustomerID
    Friend CurrentSelectedIncident As String = String.Empty
    Friend SelectedCasualtyID As String = String.Empty
    Friend AddNewCasualty As Boolean = False

    Private Sub frmNERIS_CivilianCasualies_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' If the incidents form has no handle, the IDs stay empty and save later exits at its
            ' empty-incident check.
            If My.Forms.frmNERIS_Incidents.IsHandleCreated = True Then

                ' Keeps the user from changing the selected incident while this form edits it; it
                ' is re-enabled when this form closes.
                My.Forms.frmNERIS_Incidents.Enabled = False
                RescuePanel.Visible = False
                StructurePanel.Visible = False

                CurrentSelectedIncident = My.Forms.frmNERIS_Incidents.CurrentSelectedIncident
                AddNewCasualty = My.Forms.frmNERIS_Incidents.AddNewCasualty
                SelectedCasualtyID = My.Forms.frmNERIS_Incidents.SelectedCasialtyID

                If AddNewCasualty = True Then
                    NERIS_mod_rescue_nonffBindingSource.AddNew()
                    Customers_CustomerIDTextBox.Text = GlobalCustomerID
                    Incident_IncidentIDTextBox.Text = CurrentSelectedIncident
                    Nonff_rescue_gas_isolationCheckBox.Checked = False
                End If

                If AddNewCasualty = False Then
                    ' CInt throws on an empty or non-numeric ID, and the catch below reports it.
                    NERIS_mod_rescue_nonffTableAdapter.FillByCasualtyID(Me.DataDemonDataSet.NERIS_mod_rescue_nonff, CInt(SelectedCasualtyID), CInt(GlobalCustomerID))
                End If

            End If
            ' Runs after the fill or add, so the ticks reflect the actions text bound to the
            ' current row.
            CheckRescueAction_Boxes()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading casualies", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub Nonff_rescue_typeComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Nonff_rescue_typeComboBox1.SelectedIndexChanged

        If Nonff_rescue_typeComboBox1.Text = "RESCUED_BY_FIREFIGHTER" Or Nonff_rescue_typeComboBox1.Text = "RESCUED_BY_FF_RIT" Or Nonff_rescue_typeComboBox1.Text = "RESCUED_BY_NONFIREFIGHTER" Then
            RescuePanel.Visible = True
        Else
            RescuePanel.Visible = False
        End If
    End Sub

    Private Sub Nonff_rescue_primary_modeComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Nonff_rescue_primary_modeComboBox.SelectedIndexChanged
        If Nonff_rescue_primary_modeComboBox.Text = "REMOVAL_FROM_STRUCTURE" Then
            StructurePanel.Visible = True
            ' Gas isolation is cleared on every mode change, whichever branch runs.
            Nonff_rescue_gas_isolationCheckBox.Checked = False
        Else
            StructurePanel.Visible = False
            Nonff_rescue_gas_isolationCheckBox.Checked = False
        End If
    End Sub


    Private Sub PicSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicSave.Click
        Try
            If CurrentSelectedIncident = "" Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ' Validate and EndEdit push pending control edits into the bound row before UpdateAll
            ' writes it.
            Me.Validate()
            NERIS_mod_rescue_nonffBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            If My.Forms.frmNERIS_Incidents.IsHandleCreated = True Then
                ' The argument order here is customer then incident, unlike FillByCasualtyID's
                ' casualty then customer.
                My.Forms.frmNERIS_Incidents.NERIS_mod_rescue_nonffTableAdapter.FillByIncidentID(My.Forms.frmNERIS_Incidents.DataDemonDataSet.NERIS_mod_rescue_nonff, CInt(GlobalCustomerID), CInt(CurrentSelectedIncident))
                Me.Cursor = Cursors.Default
                My.Forms.frmNERIS_Incidents.Show()
                Me.Close()
            End If
            ' Also reached after Close when the incidents form exists, so the cursor is reset
            ' either way.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub rescue_actionCheckedListBox_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles rescue_actionCheckedListBox.MouseUp
        Try
            Dim savedActionstring As String = String.Empty
            For i = 0 To rescue_actionCheckedListBox.Items.Count - 1
                If rescue_actionCheckedListBox.GetItemChecked(i) = True Then
                    ' Each ticked item is prefixed with a comma; for example, ticking A and C
                    ' gives ",A,C".
                    savedActionstring = savedActionstring & "," & rescue_actionCheckedListBox.Items(i)
                End If

            Next
            ' A result of two characters or fewer, such as ",X" from one single-character item,
            ' clears the text box instead.
            If savedActionstring.Length > 2 Then
                ' Mid from position 2 drops the leading comma, so ",A,C" becomes "A,C", keeping at
                ' most 500 characters.
                savedActionstring = Mid(savedActionstring, 2, 500)
                Nonff_rescue_actionsTextBox.Text = savedActionstring
            Else
                Nonff_rescue_actionsTextBox.Text = String.Empty
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Saving Rescue Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub rescue_actionCheckedListBox_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles rescue_actionCheckedListBox.KeyUp
        ' Passes Nothing as the mouse arguments, which the mouse handler never reads.
        rescue_actionCheckedListBox_MouseUp(sender, Nothing)
    End Sub

    Private Sub CheckRescueAction_Boxes()
        Try
            Dim pullForEditing As String = Nonff_rescue_actionsTextBox.Text
            Dim splitList As Array = pullForEditing.Split(",")
            For i = 0 To rescue_actionCheckedListBox.Items.Count - 1
                ' Every item is unticked first, so ticks from a previous record do not carry over.
                rescue_actionCheckedListBox.SetItemChecked(i, False)
                Dim savedActionstring As String = rescue_actionCheckedListBox.Items(i)
                If pullForEditing.Length > 2 Then
                    For l = 0 To splitList.Length - 1
                        ' Matching is exact and case-sensitive, with no trimming, so "A, C" would
                        ' not tick C.
                        If splitList(l) = savedActionstring Then rescue_actionCheckedListBox.SetItemChecked(i, True)
                    Next
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Rescue Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmNERIS_Casualies_Close(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosed
        Try
            If My.Forms.frmNERIS_Incidents.IsHandleCreated = True Then
                My.Forms.frmNERIS_Incidents.Enabled = True
                My.Forms.frmNERIS_Incidents.Show()
            End If
            ' Exceptions while restoring the incidents form or disposing are swallowed silently.
            MyBase.Dispose()
        Catch ex As Exception
        End Try
    End Sub

End Class
