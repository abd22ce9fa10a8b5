''' <summary>
''' Editor for the approved-by names of one customer. GlobalCustomerID is read from frmLogin when
''' this form instance is created, so every fill and every new row uses that one ID.
''' </summary>
Public Class frmApprovedByList
    '=====================================================================
    'GLOBAL VARIABLES
    '=====================================================================
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    '=====================================================================
    'FORM LOADED ACTIVITIES
    '=====================================================================
    Private Sub frmQualifiedByList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Without this, visual styles override the header colours set below.
            TblMemberQualificationAprovedByListDataGridView.EnableHeadersVisualStyles = False
            TblMemberQualificationAprovedByListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblMemberQualificationAprovedByListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            ' Only rows for GlobalCustomerID are loaded.
            ApprovedByListTableAdapter.Fill(DataDemonDataSet.ApprovedByList, GlobalCustomerID)
        Catch ex As Exception
            'There is an error
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '=====================================================================
    'CLOSE FORM
    '=====================================================================
    Private Sub frmQualificationList_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            'This routine closes the form.
            Me.Validate()
            ApprovedByListBindingSource.EndEdit()
            ' Rows added, edited or deleted in the grid reach the database only here or through
            ' the save button.
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            'Refresh the qualified by drop down on the EditQualification form.
            'We need to reload the list to reflect the changes once this form is closed. 
            'What happens though is that you cant be sure what order the forms get loaded in by design because
            'The end user goes where he fancies and where required in whatever order he likes.
            'So currently I need to know where he is to refresh the relevant dropdown or check listbox.
            'With the IsHandleCreated call the events do know what form the end user is currently on
            If Application.OpenForms.OfType(Of frmEditMaskFitTest)().Any() Then
                ' Only forms already open are reloaded, so a form the user has not opened is not
                ' reloaded or shown from here. Naming its default instance would create it, holding
                ' the member of this moment for the next record added.
                frmEditMaskFitTest.LoadFormData_ApprovedByList()
                frmEditMaskFitTest.Enabled = True
                frmEditMaskFitTest.Show()

            End If
            ' Both forms can be open at once, and each one that has a handle gets its own list
            ' reloaded.
            If Application.OpenForms.OfType(Of frmEditQualifications)().Any() Then
                frmEditQualifications.DatabaseConnection_ApprovedByList()
                frmEditQualifications.Show()
                frmEditQualifications.Enabled = True
            End If
        Catch ex As Exception
            'There is an error
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '=====================================================================
    'SAVE BUTTON ACTIVITIES
    '=====================================================================
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            ApprovedByListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            'Reload the table with fresh data
            ApprovedByListTableAdapter.Fill(DataDemonDataSet.ApprovedByList, GlobalCustomerID)
        Catch ex As Exception
            'There is an error
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '=====================================================================
    'ADD RECORDS ROUTINE
    '=====================================================================
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        'This set of instructions enables the user to add to the database
        Try
            Me.Validate()
            ApprovedByListBindingSource.EndEdit()
            ' The pending row is committed first so that AddNew does not drop an unfinished edit.
            ApprovedByListBindingSource.AddNew()
            'Store the customer ID value for the new record
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            'There is an error
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '=====================================================================
    'DELETE RECORDS ROUTINE
    '=====================================================================
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        'Routine enable the user to delete a record by clicking a button
        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' This only marks the row as deleted in the dataset. The database row is removed
                ' on the next save or close. With no current row this throws, and the message box
                ' below shows the error.
                ApprovedByListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '=====================================================================
    'CHECK TO SEE IF USER ENTERED TOO MUCH DATA. IF SO WHAPP!
    '=====================================================================
    Private Sub DataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblMemberQualificationAprovedByListDataGridView.DataError
        ' Handling this event stops the grid from showing its own error dialog.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    '====================================================================
    'MOUSE ENTER OVER A CONTROL ACTIVITIES
    '=====================================================================
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        'Adds a border around the control when the mouse pointer is hovered over it
        Try
            ' The other two borders are cleared so that only the hovered button is outlined, even
            ' if a leave event was missed.
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
            'There is no error - just carry on.
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
            'There is no error - just carry on.
        End Try
    End Sub

    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
            'There is no error - just carry on.
        End Try
    End Sub
    '====================================================================
    'MOUSE LEFT CONTROL ACTIVITIES
    '=====================================================================
    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            'Border removed when the mouse pointer if off the control
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
            'There is no error - just carry on.
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
            'There is no error - just carry on.
        End Try
    End Sub

    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
            'There is no error - just carry on.
        End Try
    End Sub

    '====================================================================
    'CLOSE FORM
    '====================================================================
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        'Release the resources held by this form so it can be opened again
        Dispose()
    End Sub
End Class
