''' <summary>
''' Edits the civilian fire casualty records of one incident for one customer, shown in a grid and
''' in bound detail controls over a typed dataset. Load fills the table for the incident selected on
''' the incidents form. When no record is current after the fill, Load starts a new one, the same
''' way the add button does through AddNewCasualty, which numbers the casualty one above the highest
''' number in the grid. Save and form closing both write the dataset through the table adapter
''' manager, and delete only removes the row from the dataset until one of those runs. Closing shows
''' the incidents form again.
''' </summary>
Public Class frmCivilianCasualties

    ''' <summary>
    ''' These values are copied from the login and incidents forms once, when this form is created,
    ''' so later changes on those forms are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Kept as a string, and every fill converts it and the customer ID with CInt, so a non-numeric
    ''' value stops Load in its Catch or makes Save show an error.
    ''' </summary>
    Friend CurrentSelectedIncident As String = frmIncidents.CurrentSelectedIncident
    Friend IncidentNFIRS As String = frmIncidents.IncidentNFIRSTextBox.Text

    '----------------------------------------------------------
    '   Load the form.
    '----------------------------------------------------------
    Private Sub frmCivilianCasualties_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Me.Cursor = Cursors.WaitCursor
            tblCivillianFireCasualtyDataGridView.EnableHeadersVisualStyles = False
            tblCivillianFireCasualtyDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Loads only this customer's casualties for the selected incident, and the grid and
            ' the detail controls share this binding source.
            Me.CivillianFireCasualtyTableAdapter.Fill(Me.DataDemonDataSet.CivillianFireCasualty, CInt(GlobalCustomerID), CInt(CurrentSelectedIncident))
            Me.Cursor = Cursors.Default
            ' Both bound ID boxes being empty after the fill means no row is current, as for an
            ' incident with no casualties yet, so a blank record is started for the user.
            If CivillianFireCasualtyIDTextBox.Text = "" And Incidents_IncidentIDTextBox.Text = "" Then
                AddNewCasualty()
            End If
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#Region " Save button. "

    '----------------------------------------------------------
    '   Save button.
    '----------------------------------------------------------
    Private Sub CivilianSaveButton(sender As Object, e As EventArgs) Handles PicSAve.Click
        Try
            ' The row index is kept because the refill below rebuilds the rows and loses the
            ' selection, and 0 is used when nothing is selected.
            Dim activeRowIndex As Integer = 0
            If tblCivillianFireCasualtyDataGridView.CurrentRow IsNot Nothing Then
                activeRowIndex = tblCivillianFireCasualtyDataGridView.CurrentRow.Index
            End If
            ' Validate pushes the focused control's value into its binding and EndEdit commits the
            ' pending row to the table, so both must run before UpdateAll or the last edit would
            ' not be written.
            Me.Validate()
            Me.CivillianFireCasualtyBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Reloads from the database so the grid shows what was stored.
            Me.CivillianFireCasualtyTableAdapter.Fill(Me.DataDemonDataSet.CivillianFireCasualty, CInt(GlobalCustomerID), CInt(CurrentSelectedIncident))
            Beep()
            ' Restores the old selection only if that row still exists: with row 2 selected and
            ' three rows it returns to row 2, but if the count drops to 2 it is skipped.
            If activeRowIndex < tblCivillianFireCasualtyDataGridView.Rows.Count Then
                tblCivillianFireCasualtyDataGridView.CurrentCell = tblCivillianFireCasualtyDataGridView(1, activeRowIndex)
            End If
            Beep()
        Catch ex As Exception
            Try
                ' The failed edit is discarded, and the inner Try keeps an error here from
                ' escaping the handler.
                CivillianFireCasualtyBindingSource.CancelEdit()
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

#End Region
#Region " Add button. "

    '----------------------------------------------------------
    '   Add button.
    '----------------------------------------------------------
    Private Sub CivilianAddButton_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        AddNewCasualty()
    End Sub

    Private Sub AddNewCasualty()
        Dim rowsCount As Integer
        Dim rowCountCasualtyNumber As String = ""
        Dim casualtyNumber As Integer = 0
        Dim maxNumber As Integer = 0
        Try
            ' AddNew appends a row and makes it current, so every bound control set below writes
            ' into the new row.
            CivillianFireCasualtyBindingSource.AddNew()
            C_Incident_NumberTextBox.Text = frmIncidents.IncidentNFIRSTextBox.Text
            rowsCount = tblCivillianFireCasualtyDataGridView.RowCount
            For currentRow As Integer = 0 To rowsCount - 1
                Try
                    ' Column 0 holds the casualty number, and if a cell cannot be cast to a string
                    ' the inner Try just skips that row.
                    rowCountCasualtyNumber = CType(tblCivillianFireCasualtyDataGridView.Rows(currentRow).Cells(0).Value, String)
                    ' Only integer text counts, and the new blank row fails here. For numbers 1
                    ' and 3 plus a blank, the maximum is 3 and the new casualty gets 4, while an
                    ' empty grid gives 1.
                    If Integer.TryParse(rowCountCasualtyNumber, 0) = True Then
                        casualtyNumber = CInt(rowCountCasualtyNumber)
                        If casualtyNumber > maxNumber Then
                            maxNumber = casualtyNumber
                        End If
                    End If
                Catch
                End Try
            Next
            C_Casualty_NumberTextBox.Text = CStr(maxNumber + 1)
            C_Story_of_IncidentNumericUpDown.Value = 1
            C_Story_of_InjuryNumericUpDown.Value = 1
            ' Setting 1 before 0 makes the assignment of 0 a real change even when the control
            ' already shows 0, since a NumericUpDown only updates when the value differs.
            C_AgeNumericUpDown.Value = 1
            C_AgeNumericUpDown.Value = 0
            ' Links the new row to the customer and incident captured when the form was created,
            ' and the incident number set earlier is replaced here by the captured value.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
            C_Incident_NumberTextBox.Text = IncidentNFIRS
            Incidents_IncidentIDTextBox.Text = CurrentSelectedIncident
            ' The detail fields are blanked so the new record does not show text left from the
            ' previous row.
            C_First_NameTextBox.Text = ""
            C_Last_NameTextBox.Text = ""
            C_Middle_InitialTextBox.Text = ""
            C_SuffixComboBox.Text = ""
            C_GenderComboBox.Text = ""
            C_RaceComboBox.Text = ""
            C_EthnicityComboBox.Text = ""
            C_AffiliationComboBox.Text = ""
            C_Cause_of_InjuryComboBox.Text = ""
            C_SeverityComboBox.Text = ""
            C_Human_FactorsComboBox.Text = ""
            C_Contributing_FactorsComboBox.Text = ""
            C_Activity_when_InjuredComboBox.Text = ""
            C_Location_of_IncidentComboBox.Text = ""
            C_General_LocationComboBox.Text = ""
            C_Specific_LocationComboBox.Text = ""
            C_Pri_Apparent_SymtomComboBox.Text = ""
            C_Pri_Area_of_Body_InjuredComboBox.Text = ""
            Me.Cursor = Cursors.Default
            C_First_NameTextBox.Focus()
        Catch
            ' A failure keeps whatever fields were already set and only restores the cursor.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region
#Region " Delete button. "

    '----------------------------------------------------------
    '   Delete button.
    '----------------------------------------------------------
    Private Sub CivilianDeleteButton_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Would you like to delete selected civilian casualty ?", "DELETE CASUALTY", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' RemoveCurrent only removes the row from the dataset, and the database changes on
                ' the next save or when the form closes.
                CivillianFireCasualtyBindingSource.RemoveCurrent()
            End If
        Catch ex As Exception
            ' Any exception from the removal is shown to the user instead of being thrown.
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region
#Region " Form closing. "

    '-------------------------------------------------------------
    '   Form closing.
    '-------------------------------------------------------------
    Private Sub frmCivilianCasualties_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' Closing saves the same way as the save button. Any failure is shown and the form
            ' still closes.
            Me.Validate()
            Me.CivillianFireCasualtyBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Try
            ' Returns to the incidents form and then disposes this one, and this separate Try
            ' keeps a failure here apart from the save above.
            frmIncidents.Show()
            Me.Dispose()
        Catch
        End Try
    End Sub

#End Region
#Region " Error handling. Cancels bad entries. "

    '----------------------------------------------------------
    '   Error handling - dataGridview.
    '----------------------------------------------------------
    Private Sub DataGridView_DataError3(sender As Object, e As DataGridViewDataErrorEventArgs)
        Try
            ' On a grid data error the pending edit is discarded, so the row goes back to its last
            ' committed values.
            CivillianFireCasualtyBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

#End Region
#Region " System menu. "

    '-------------------------------------------------------------
    '   Save Picture mouse enter.
    '-------------------------------------------------------------
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSAve.MouseEnter
        Try
            ' Only the hovered picture shows a border, and the other two are cleared as well.
            PicSAve.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    '-------------------------------------------------------------
    '   Add Picture mouse enter.
    '-------------------------------------------------------------
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSAve.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    '-------------------------------------------------------------
    '   Delete Picture mouse enter.
    '-------------------------------------------------------------
    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSAve.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    '-------------------------------------------------------------
    '   Save Picture mouse leave.
    '-------------------------------------------------------------
    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSAve.MouseLeave
        Try
            ' Leaving any picture clears all three borders.
            PicAdd.BorderStyle = BorderStyle.None
            PicSAve.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    '-------------------------------------------------------------
    '   Add picture mouse leave.
    '-------------------------------------------------------------
    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSAve.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    '-------------------------------------------------------------
    '   Delete mouse leave.
    '-------------------------------------------------------------
    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            ' Same reset as the other leave handlers, so no picture keeps a border once the
            ' pointer leaves.
            PicAdd.BorderStyle = BorderStyle.None
            PicSAve.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

#End Region

End Class
