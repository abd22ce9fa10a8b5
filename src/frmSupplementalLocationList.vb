''' <summary>
''' A Windows Forms editor for one customer's supplemental location list, bound through a binding
''' source to a typed dataset table that is filled for the customer ID read from the login form.
''' Load fills the table, and the add, delete and save picture boxes edit its rows. Save and form
''' closing both commit pending edits and push them back through the table adapter manager. Closing
''' also refreshes and re-shows the incidents form when that form already has a window handle. Mouse
''' enter and leave handlers give the three picture boxes a single-border hover effect.
''' </summary>
Public Class frmSupplementalLocationList
    ''' <summary>
    ''' Read once when the form is created, so a later change to the login form's value is not seen
    ''' by this instance.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    '---------------------------------------------------------------------------------------------------------------------------
    'This sub load the supplemental information 
    Private Sub Locatiion_List_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Header visual styles must be off, or the custom header back colors below are
            ' ignored.
            Me.AdditionalInformationListDataGridView.EnableHeadersVisualStyles = False
            Me.AdditionalInformationListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            Me.AdditionalInformationListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            ' CInt throws on an empty or non-numeric customer ID, which lands in the catch and
            ' leaves the grid empty.
            Me.SupplementalLocationListTableAdapter.Fill(Me.DataDemonDataSet.SupplementalLocationList, CInt(GlobalCustomerID))

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------
    'closing the form saves the list and refreshes the incidents form
    Private Sub Location_List_Close(sender As Object, e As System.EventArgs) Handles Me.FormClosing
        Try
            ' Validate commits the focused cell and EndEdit commits the current row, so UpdateAll
            ' sees every pending change; without them the last edit could be lost. An error is
            ' only shown, and the form still closes because the closing is not cancelled.
            Me.Validate()
            Me.SupplementalLocationListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The incidents form is reloaded, re-enabled and shown only when it already has a
            ' window handle.
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadSupplementalLocations()
                frmNERIS_Incidents.Enabled = True
                frmNERIS_Incidents.Show()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------
    'save the list when clicking the save picture
    Private Sub PicSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.SupplementalLocationListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Refilling after the update makes the grid show the rows as they are now stored for
            ' this customer.
            Me.SupplementalLocationListTableAdapter.Fill(Me.DataDemonDataSet.SupplementalLocationList, CInt(GlobalCustomerID))
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------
    'Add a new location to the list
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            Me.SupplementalLocationListBindingSource.EndEdit()
            ' AddNew appends a row and makes it current, so the customer ID text box written next
            ' reflects the new row.
            Me.SupplementalLocationListBindingSource.AddNew()
            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------
    'Delete a supplemental location
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            Dim selection As DialogResult = MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If selection = DialogResult.Yes Then
                ' This only marks the row deleted in the dataset; the database changes on the next
                ' save or on closing. With no current row RemoveCurrent throws, which shows as a
                ' Delete Error.
                Me.SupplementalLocationListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------
    'this sub takes in datagridview errors
    Private Sub DataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles AdditionalInformationListDataGridView.DataError
        ' Any grid data error reaches this handler and always gets this message, and handling the
        ' event replaces the grid's own error dialog.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------
    'Manage the toolstrip
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Entering one picture box borders it and clears the other two, so at most one is
            ' bordered at a time.
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            ' Leaving any of the three picture boxes clears all borders.
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Disposing after close means the next use of the form's default instance gets a new form
        ' that fills again on load.
        Me.Dispose()
    End Sub

End Class
