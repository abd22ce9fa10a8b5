''' <summary>
''' Loads the instructor rows for the customer ID taken from the login form into a styled grid, and
''' lets the user add, delete and save them. Save and form closing both write every pending change
''' back through the table adapter manager. On closing, any open training-edit or event-attendance
''' form reloads its instructor list so the saved rows appear there. Hovering over a picture button
''' outlines only that picture.
''' </summary>
Public Class frmInstructorList

    ''' <summary>
    ''' Read once when this form is constructed, so a later change on the login form is not seen by
    ''' an open instance.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub frmInstructorList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try

            'disable original styling
            TblInstructorListDataGridView.EnableHeadersVisualStyles = False
            'set column header style
            TblInstructorListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            'set row header style
            TblInstructorListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            ' The customer ID is passed as the adapter query's parameter, so the grid holds what
            ' that query returns for this customer.
            Me.InstructorListTableAdapter.Fill(Me.DataDemonDataSet.InstructorList, GlobalCustomerID)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Instructor_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing

        Try
            ' Validate commits the focused control's edit and EndEdit pushes the current row into
            ' the dataset; without both, UpdateAll would miss the last change.
            Me.Validate()
            Me.InstructorListBindingSource.EndEdit()
            ' If this fails, the message is shown but the close is not cancelled, so the form
            ' still closes.
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            'If edit training is open, load updated list (looked up among the open forms: naming a default instance would
            'create it, holding the member of this moment)
            If Application.OpenForms.OfType(Of frmEditTraining)().Any() Then
                ' Reloads that form's instructor list so the rows just saved appear, then
                ' re-enables and shows it.
                frmEditTraining.DatabaseConnection_InstructorList()
                frmEditTraining.Enabled = True
                frmEditTraining.Show()
            End If
            'If Event Attendance is open, load updated list
            If Application.OpenForms.OfType(Of frmEventAttendance)().Any() Then
                frmEventAttendance.DatabaseConnection_Instructor()
                frmEventAttendance.Enabled = True
                frmEventAttendance.Show()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.InstructorListBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            ' Reloading after the save refreshes the grid from the database; Beep sounds only when
            ' every step above succeeded.
            Me.InstructorListTableAdapter.Fill(Me.DataDemonDataSet.InstructorList, GlobalCustomerID)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            ' Commits the current edit before a new row is added and made current, then puts the
            ' logged-in customer's ID in the customer ID box for that row.
            Me.Validate()
            Me.InstructorListBindingSource.EndEdit()
            InstructorListBindingSource.AddNew()
            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click

        Try

            ' Only the dataset row is removed here; the database changes on Save or when the form
            ' closes. With no current row, RemoveCurrent throws and the Delete Error box appears.
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                'delete record
                InstructorListBindingSource.RemoveCurrent()
                Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblInstructorListDataGridView.DataError
        ' Every grid data error shows this same message, whatever its cause; handling the event
        ' keeps the grid's own error dialog from appearing.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub


    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Outlines the hovered picture and clears the other two, so at most one is outlined.
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            ' Leaving any picture clears all three borders.
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' Frees the form's resources once it has closed.
        Dispose()
    End Sub

End Class
