''' <summary>
''' A customer-scoped editor for a list of comments: on load it fills the CommentsList table for the
''' customer ID taken from frmLogin, and the grid, bound through CommentsListBindingSource, lets the
''' user edit those rows. Picture boxes act as Save, Add and Delete buttons. Saving and closing both
''' commit pending edits and push every dataset change through TableAdapterManager.UpdateAll. On
''' closing, each maintenance edit form that already has a window reloads its comments list and is
''' re-enabled and shown, so it sees the saved comments.
''' </summary>
Public Class frmCommentsList
    ''' <summary>
    ''' Copied once when this form instance is created, so a later change to
    ''' frmLogin.GlobalCustomerID is not seen here; it filters both Fill queries and is stamped onto
    ''' new rows.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub Street_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Visual header styles must be off, otherwise the grid ignores the header back colours
            ' set below.
            Me.TblScbaCommentsListDataGridView.EnableHeadersVisualStyles = False
            Me.TblScbaCommentsListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            Me.TblScbaCommentsListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            ' The Fill runs inside the Try, so a failing query is reported in a message box and
            ' the form still opens with an empty grid.
            Me.CommentsListTableAdapter.Fill(Me.DataDemonDataSet.CommentsList, GlobalCustomerID)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Comments_List_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            ' Validate and EndEdit push the cell still being edited into its data row; without
            ' them the last typed value would be left out of UpdateAll.
            Me.Validate()
            Me.CommentsListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)


            ' Reading a default form instance creates it if needed, but a never-shown form has no
            ' handle, so only forms already opened are reloaded and brought back.
            If frmEditApparatusMaintenance.IsHandleCreated Then
                ' UpdateAll has already run, so the reload reads the saved comments.
                frmEditApparatusMaintenance.LoadFormData_CommentsList()
                frmEditApparatusMaintenance.Enabled = True
                frmEditApparatusMaintenance.Show()
            End If

            If frmEditEquipmentMaintenance.IsHandleCreated Then
                frmEditEquipmentMaintenance.LoadFormData_CommentsList()
                frmEditEquipmentMaintenance.Enabled = True
                frmEditEquipmentMaintenance.Show()
            End If

            If frmEditScbaPackMaintenance.IsHandleCreated Then
                frmEditScbaPackMaintenance.LoadFormData_CommentsList()
                frmEditScbaPackMaintenance.Enabled = True
                frmEditScbaPackMaintenance.Show()
            End If

            If frmEditScbaCylinderMaintenance.IsHandleCreated Then
                frmEditScbaCylinderMaintenance.LoadFormData_CommentsList()
                frmEditScbaCylinderMaintenance.Enabled = True
                frmEditScbaCylinderMaintenance.Show()
            End If

            If frmEditScbaMaskMaintenance.IsHandleCreated Then
                frmEditScbaMaskMaintenance.LoadFormData_CommentsList()
                frmEditScbaMaskMaintenance.Enabled = True
                frmEditScbaMaskMaintenance.Show()
            End If

            If frmEditScbaBatteryMaintenance.IsHandleCreated Then
                frmEditScbaBatteryMaintenance.LoadFormData_CommentsList()
                frmEditScbaBatteryMaintenance.Enabled = True
                frmEditScbaBatteryMaintenance.Show()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.CommentsListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Refilling after the save replaces the table with the rows as stored, including any
            ' values the database assigned on insert.
            Me.CommentsListTableAdapter.Fill(Me.DataDemonDataSet.CommentsList, GlobalCustomerID)
            ' The beep is the only sign of a successful save.
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            Me.CommentsListBindingSource.EndEdit()
            Me.CommentsListBindingSource.AddNew()
            ' The customer ID is written through the bound text box, so it reaches the new row
            ' when that row is committed; any exception here is swallowed.
            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' This only marks the row deleted in the dataset; the database row goes away at
                ' the next Save or when the form closes.
                Me.CommentsListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Every grid data error shows this same message; the event details are not examined, and the
    ''' exception is not rethrown.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblScbaCommentsListDataGridView.DataError
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub


    ''' <summary>
    ''' Entering a button outlines it and clears the other two; leaving any button clears all three.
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
        ' Releases the form and its components once it has closed.
        Dispose()
    End Sub


End Class
