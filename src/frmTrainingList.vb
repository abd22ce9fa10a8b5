''' <summary>
''' Lists the training records of one customer in a grid. It loads them from the database into a
''' typed dataset through a table adapter, using the customer id copied from frmLogin. Adds, edits
''' and deletes stay in the dataset until the save button or closing the form writes them back
''' through TableAdapterManager.UpdateAll. On close it also makes the open frmEventAttendance and
''' frmEditTraining reload their training lists. Hover handlers keep a border on at most one of the
''' three picture-box buttons.
''' </summary>
Public Class frmTrainingList
    ''' <summary>
    ''' The id is read once, when this form instance is created, so a later change on frmLogin is
    ''' not seen here.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private Sub frmTrainingList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Header visual styles must be off, or the grid ignores the header BackColor settings
            ' below.
            TblTrainingListDataGridView.EnableHeadersVisualStyles = False
            TblTrainingListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblTrainingListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            ' CInt turns the id into the integer the Fill parameter takes. A non-numeric id
            ' throws, lands in the Catch, and leaves the grid empty.
            TrainingListTableAdapter.Fill(DataDemonDataSet.TrainingList, CInt(GlobalCustomerID))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Closing always saves pending changes without asking. Any failure is shown, and the form
    ''' still closes even if the save did not happen.
    ''' </summary>
    Private Sub Couse_List_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            Validate()
            ' Validate commits the focused control's value to its binding, and EndEdit commits the
            ' pending row edit. Without both, the last typed cell would be left out of UpdateAll.
            TrainingListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            ' Only forms already open are reloaded and shown again (naming a default instance would
            ' create it, holding the member of this moment).
            If Application.OpenForms.OfType(Of frmEventAttendance)().Any() Then
                frmEventAttendance.LoadTrainingList()
                frmEventAttendance.Show()
            End If
            If Application.OpenForms.OfType(Of frmEditTraining)().Any() Then
                frmEditTraining.LoadTrainingList()
                frmEditTraining.Enabled = True
                frmEditTraining.Show()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Validate()
            TrainingListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            ' The refill reloads the rows from the database after the write. Beep is the only sign
            ' of success, and it is skipped when any step above throws.
            TrainingListTableAdapter.Fill(DataDemonDataSet.TrainingList, CInt(GlobalCustomerID))
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            ' Pending edits are committed first, so AddNew does not start a new row while the
            ' current one is still mid-edit.
            Validate()
            TrainingListBindingSource.EndEdit()
            TrainingListBindingSource.AddNew()
            ' The id goes into the text box, not the row itself, so it reaches the new row only
            ' through that box's binding when the row is next committed.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' RemoveCurrent only marks the row deleted in the dataset. The database loses it
                ' on the next save or on close.
                TrainingListBindingSource.RemoveCurrent()
                Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblTrainingListDataGridView.DataError
        ' The grid sends every data error here, whatever its cause, so this message is shown for
        ' all of them. Handling the event replaces the grid's own error dialog.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Entering one button clears the other two borders, and leaving any button clears all three.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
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
        ' Once disposed, this instance can't be shown again, so the next use of the form needs a
        ' new one.
        Dispose()
    End Sub
End Class
