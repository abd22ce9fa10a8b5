''' <summary>
''' Shows and edits the logged-in customer's inventory rows in a data grid backed by a typed
''' dataset. Load fills the InventoryList table for that customer, and the picture icons act as
''' buttons to add, delete and save rows. Save and form closing both commit pending edits through
''' the table adapter manager. Closing also reloads and re-enables the edit-inventory form if its
''' window already exists. Hovering over an icon gives it a border.
''' </summary>
Public Class frmInventoryList
    ''' <summary>
    ''' The ID is read from the login form when this form is created. CInt turns it into the Fill
    ''' filter, so text that is not a number throws inside the Try and is shown in the error box.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID


    Private Sub frmInventoryList_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try
            ' The header colours below only take effect once visual styles are off.
            TblInventoryListDataGridView.EnableHeadersVisualStyles = False

            TblInventoryListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblInventoryListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            InventoryListTableAdapter.Fill(Me.DataDemonDataSet.InventoryList, CInt(GlobalCustomerID))


        Catch ex As Exception

            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' Validate commits the value in the focused control, and EndEdit pushes the current row into
    ''' the table. Both must run before UpdateAll, or the last edit is not written.
    ''' </summary>
    Private Sub frmInventoryListEdit_Closing(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosing

        Try
            Me.Validate()
            Me.InventoryListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' The check runs only when the edit form already has a window. It then reloads that
            ' form's data and shows it again.
            If frmEditInventory.IsHandleCreated Then
                frmEditInventory.LoadFormData_InventoryList()
                frmEditInventory.Enabled = True
                frmEditInventory.Show()
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click

        Try
            Me.Validate()
            Me.InventoryListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' Refilling after the update reloads this customer's rows from the database into the
            ' grid.
            Me.InventoryListTableAdapter.Fill(Me.DataDemonDataSet.InventoryList, CInt(GlobalCustomerID))

            Beep()
        Catch ex As Exception

            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click

        Try
            Me.Validate()
            Me.InventoryListBindingSource.EndEdit()
            ' EndEdit runs first so the previous row is committed before AddNew makes a fresh row
            ' current.
            Me.InventoryListBindingSource.AddNew()

            ' The customer box is filled right after the new row becomes current.
            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID

        Catch

        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click

        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' This removes the row from the dataset only. The database changes on the next
                ' save or on close.
                Me.InventoryListBindingSource.RemoveCurrent()

                Me.Refresh()
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblInventoryListDataGridView.DataError
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Stop)
    End Sub

    ''' <summary>
    ''' Each enter handler borders its own icon and clears the other two, so at most one icon is
    ''' outlined at a time.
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

    ''' <summary>
    ''' Each leave handler clears the borders of all three icons.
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

    ''' <summary>
    ''' FormClosed fires after FormClosing, so the save on close has already run before Dispose.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Dispose()
    End Sub
End Class
