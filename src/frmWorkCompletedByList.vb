''' <summary>
''' A maintenance window for the logged-in customer's list of who completed work, edited in a grid
''' bound to a dataset table. Load styles the grid and fills the table for that customer's ID. Add,
''' delete and edit change only the in-memory table until Save or closing writes every pending
''' change through the table adapter manager. Closing also refreshes the work-completed list on each
''' open maintenance edit form and shows it again. Every handler reports exceptions in a message box
''' instead of letting them escape.
''' </summary>
Public Class frmWorkCompletedByList
    ''' <summary>
    ''' Copied once, when this form instance is created, from the login form's default instance, so
    ''' a later login change is not seen until a new instance is made.
    ''' </summary>
    Friend GlobalCustomerID As String = My.Forms.frmLogin.GlobalCustomerID
    Private Sub Street_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            TblWorkCompByListDataGridView.EnableHeadersVisualStyles = False
            TblWorkCompByListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblWorkCompByListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            ' CInt throws on a non-numeric ID, and the catch below reports it, leaving the grid
            ' empty.
            WorkCompletedByListTableAdapter.Fill(Me.DataDemonDataSet.WorkCompletedByList, CInt(GlobalCustomerID))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Comments_List_Close(sender As Object, e As System.EventArgs) Handles Me.FormClosing
        Try
            ' Validate and EndEdit commit any cell or row still being edited into the table first;
            ' otherwise UpdateAll would skip it.
            Me.Validate()
            WorkCompletedByListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' IsHandleCreated is true only for forms that have already been shown, so closed edit
            ' forms are not created just to refresh them. Each open one reloads its list so it
            ' sees rows added or removed here.
            If frmEditApparatusMaintenance.IsHandleCreated Then
                frmEditApparatusMaintenance.LoadFormData_WorkCompletedByList()
                frmEditApparatusMaintenance.Enabled = True
                frmEditApparatusMaintenance.Show()
            End If

            If frmEditEquipmentMaintenance.IsHandleCreated Then
                frmEditEquipmentMaintenance.LoadFormData_WorkCompletedByList()
                frmEditEquipmentMaintenance.Enabled = True
                frmEditEquipmentMaintenance.Show()
            End If

            If frmEditScbaPackMaintenance.IsHandleCreated Then
                frmEditScbaPackMaintenance.LoadFormData_WorkCompletedByList()
                frmEditScbaPackMaintenance.Enabled = True
                frmEditScbaPackMaintenance.Show()
            End If

            If frmEditScbaCylinderMaintenance.IsHandleCreated Then
                frmEditScbaCylinderMaintenance.LoadFormData_WorkCompletedByList()
                frmEditScbaCylinderMaintenance.Enabled = True
                frmEditScbaCylinderMaintenance.Show()
            End If

            If frmEditScbaMaskMaintenance.IsHandleCreated Then
                frmEditScbaMaskMaintenance.LoadFormData_WorkCompletedByList()
                frmEditScbaMaskMaintenance.Enabled = True
                frmEditScbaMaskMaintenance.Show()
            End If

            If frmEditScbaBatteryMaintenance.IsHandleCreated Then
                frmEditScbaBatteryMaintenance.LoadFormData_WorkCompletedByList()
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
            WorkCompletedByListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Refilling after the save reloads the rows from the database, so values the database
            ' assigned replace the in-memory copies.
            WorkCompletedByListTableAdapter.Fill(Me.DataDemonDataSet.WorkCompletedByList, CInt(GlobalCustomerID))
            ' Audible confirmation that the save finished without an exception.
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            WorkCompletedByListBindingSource.EndEdit()
            ' Ending the current edit before AddNew keeps the previous row's pending changes from
            ' being lost when the current row moves.
            WorkCompletedByListBindingSource.AddNew()
            ' Sets the customer ID box on the new current row to the logged-in customer, so the
            ' new row belongs to the same customer the list was filled for.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            Dim Response As DialogResult
            Response = MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Response = DialogResult.Yes Then
                ' Only marks the row deleted in the dataset; the database changes on the next Save
                ' or when the form closes.
                WorkCompletedByListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub DataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles TblWorkCompByListDataGridView.DataError
        ' Shows the same message for any grid data error, whatever its cause.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Only the hovered icon gets a border; the other two are cleared in case a leave event
            ' was missed.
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

    ''' <summary>
    ''' All three borders are cleared on leaving any icon, so no icon stays highlighted.
    ''' </summary>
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
        ' Disposes the form once it has closed, so the next use of this form gets a fresh instance
        ' and reloads its data.
        MyBase.Dispose()
    End Sub
End Class
