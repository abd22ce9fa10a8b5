''' <summary>
''' Lets the user view, add, delete and save hazmat level rows for the customer who logged in,
''' working on the HazMatLevelList table of DataDemonDataSet through its binding source and table
''' adapters. Load styles the grid and fills the table for the customer ID. Add and delete change
''' only the in-memory dataset, and edits reach the database when Save is clicked or the form
''' closes. Each database step runs as Validate, then EndEdit, then UpdateAll, so pending edits are
''' committed before the write. On close the form also hands control back to frmMembers if that
''' form's window exists.
''' </summary>
Public Class frmHazMatList
    ''' <summary>
    ''' Read once when this form instance is created, so a later change to frmLogin's value is not
    ''' seen by this form.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private Sub frmHazMatList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try

            TblHazmatLevelListDataGridView.EnableHeadersVisualStyles = False
            TblHazmatLevelListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblHazmatLevelListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            ' The customer ID is passed to the fill query, so the grid holds only the rows
            ' returned for that customer.
            HazMatLevelListTableAdapter.Fill(DataDemonDataSet.HazMatLevelList, GlobalCustomerID)
        Catch ex As Exception

            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Saves on every close, so leaving the form writes pending adds, edits and deletes. A failure
    ''' shows a message, but the form still closes.
    ''' </summary>
    Private Sub Street_List_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing

        Try
            ' Validate commits the focused cell, and EndEdit pushes the current row edit into the
            ' DataTable. Without these steps UpdateAll would miss the row being typed in.
            Me.Validate()
            Me.HazMatLevelListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' frmMembers is refreshed, re-enabled and shown only if its window has already been
            ' created.
            If frmMembers.IsHandleCreated Then
                frmMembers.DatabaseConnection_HazMat()
                frmMembers.Enabled = True
                frmMembers.Show()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    '===================================================================================================
    '=========  Save       =============================================================================
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.HazMatLevelListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Reloads from the database after the write, so the grid shows the stored rows,
            ' including any values set by the database.
            Me.HazMatLevelListTableAdapter.Fill(Me.DataDemonDataSet.HazMatLevelList, GlobalCustomerID)

            ' The beep is the only sign that the save succeeded.
            Beep()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    '===================================================================================================
    '=========  Add        =============================================================================

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            ' Closes the current edit first so the half-edited row is committed before a new row
            ' becomes current.
            Me.HazMatLevelListBindingSource.EndEdit()

            Me.HazMatLevelListBindingSource.AddNew()
            ' Stamps the new row's customer field through its bound text box. The value reaches
            ' the row when the binding next commits, for example at the Validate and EndEdit in
            ' save.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '=========  Delete     =============================================================================
    '===================================================================================================
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Removes the row only from the dataset. The database delete happens at the next
                ' UpdateAll, from Save or on close.
                Me.HazMatLevelListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '===================================================================================================
    '=========  Error Handling           ===============================================================
    Private Sub DataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles TblHazmatLevelListDataGridView.DataError

        ' Shows this same message for every grid data error, whatever its cause.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub


    '================================================================================================================
    '   Mouse
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Exactly one picture button shows a border while the mouse is over it, and the other
            ' two are cleared.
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
            ' Leaving any button clears all three borders.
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
        ' Disposing on FormClosed frees the form's components as soon as the close finishes.
        Me.Dispose()
    End Sub

    Private Sub HazMatLevelListBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Runs the same commit sequence as PicSave_Click, without the reload or the beep.
        Me.Validate()
        Me.HazMatLevelListBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
    End Sub
End Class
