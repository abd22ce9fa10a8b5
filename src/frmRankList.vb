''' <summary>
''' Edits the rank list of the logged-in customer in a grid, keeping changes in the dataset until
''' Save or closing the form writes them to the database. Loading fills the RankList table through
''' the table adapter, filtered by the customer ID. Add and delete work on the binding source, and
''' both Save and close commit pending edits before calling UpdateAll. Closing also reloads the rank
''' choices on the members and incident screens when they are open. Hover handlers leave a border on
''' at most the picture under the mouse.
''' </summary>
Public Class frmRankList
    ''' <summary>
    ''' Copied once, when this form instance is created, so later changes to the login value are not
    ''' seen here. The code converts it with CInt, so a non-numeric value raises an error that the
    ''' handlers show in a message box.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub RankList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            'Always Color the column Headers of the Grids to match the screen.
            TblPossitionListDataGridView.EnableHeadersVisualStyles = False
            TblPossitionListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            'Always Color the Row Headers Of the Grid
            TblPossitionListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            ' The customer ID goes to the adapter as its query parameter, so the grid holds only
            ' that customer's ranks.
            RankListTableAdapter.Fill(DataDemonDataSet.RankList, CInt(GlobalCustomerID))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Street_List_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        ' Any failure while saving on close is shown. The form still closes.
        Try
            ' Validate commits the value still in the focused control, and EndEdit commits the
            ' current row. Without both steps, the last typed change would be missing from
            ' UpdateAll.
            Me.Validate()
            Me.RankListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The other screens reload their rank choices only if they are open (naming a default instance
            ' would create it, holding the values of this moment).
            If Application.OpenForms.OfType(Of frmMembers)().Any() Then
                frmMembers.DatabaseConnection_Rank()
                frmMembers.Enabled = True
                frmMembers.Show()
            End If
            If Application.OpenForms.OfType(Of frmNERIS_Incidents)().Any() Then
                ' The rank reload is made on the casualties screen, while the check above is on
                ' the incidents form.
                frmNERIS_FirefighterCasualies.LoadRank()
                frmNERIS_Incidents.Show()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.RankListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Refilling replaces the table with what the database now holds for this customer, so
            ' the grid shows the saved state.
            Me.RankListTableAdapter.Fill(Me.DataDemonDataSet.RankList, CInt(GlobalCustomerID))
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            Me.RankListBindingSource.EndEdit()
            ' AddNew appends a row and makes it current. The line below puts the customer ID into
            ' the new row so the row belongs to this customer and appears in later filtered loads.
            Me.RankListBindingSource.AddNew()
            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' This only removes the row from the dataset. The database delete happens on the
                ' next Save or close. With no current row the call fails, and the error is shown.
                Me.RankListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblPossitionListDataGridView.DataError
        ' Every grid data error gets this same message, whatever its cause. Handling the event
        ' keeps the grid's default error dialog from appearing.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Clearing the other two borders means only one picture is ever outlined, even if a
            ' leave event was missed.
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
            ' Leaving any picture clears all three borders, not just its own.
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
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' Disposing the closed form means a later use of the default instance creates a new form,
        ' which loads the data again.
        Me.Dispose()
    End Sub

End Class
