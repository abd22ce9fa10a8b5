' Lets the user view, add, delete and save size list rows for one customer, held in a dataset
' table that a table adapter fills, filtered by the customer ID read from the login form. Edits
' stay in the dataset until the save image is clicked or the form closes. Both of those paths
' validate, end the current edit, then write all pending changes through the table adapter
' manager. On closing, each of three editing forms that already has a window reloads its size
' list.
Imports MySql.Data.MySqlClient
Public Class frmSizeList
    'Set User Authorizations
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private Sub frmSiseList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This call sits outside the Try, so an exception from it is not caught by this handler.
        BindingsAsOnDotNet.Join(Me)
        Try
            'Set the column header style
            TblSizeListDataGridView.EnableHeadersVisualStyles = False
            TblSizeListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblSizeListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            'Load the size list for the current customer
            Me.SizeListTableAdapter.Fill(Me.DataDemonDataSet.SizeList, GlobalCustomerID)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' A failed save or refresh here is shown, and the form still closes.
    ''' </summary>
    Private Sub frmSizeListEdit_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            'Save any changes prior to moving to another form
            Me.Validate()
            Me.SizeListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            'If frmEditInventory is open, then bring it to the top
            If frmEditInventory.IsHandleCreated = True Then
                'Bring frmEditInventory to the front
                frmEditInventory.LoadFormData_SizeList()
                ' Only a form whose window already exists is touched, and it is reloaded before
                ' being re-enabled and shown, so it never shows the old size list.
                frmEditInventory.Enabled = True
                frmEditInventory.Show()
            End If

            'If frmEditMaskFitTest is open, then bring it to the top
            If frmEditMaskFitTest.IsHandleCreated = True Then
                'Bring frmEditMaskFitTest to the front
                frmEditMaskFitTest.LoadFormData_SizeList()
                frmEditMaskFitTest.Enabled = True
                frmEditMaskFitTest.Show()
            End If

            'If frmScbaMask is open, then bring it to the top
            If frmScbaMask.IsHandleCreated = True Then
                'Bring frmScbaMask to the front
                frmScbaMask.LoadFormData_SizeList()
                frmScbaMask.Enabled = True
                frmScbaMask.Show()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            'Save any changes
            Me.Validate()
            Me.SizeListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            'Reload the database
            Me.SizeListTableAdapter.Fill(Me.DataDemonDataSet.SizeList, GlobalCustomerID)
            Beep()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            'Add a new record
            Me.Validate()
            Me.SizeListBindingSource.EndEdit()

            ' AddNew appends a blank row and makes it current, so the customer ID written next
            ' goes to that new row.
            Me.SizeListBindingSource.AddNew()

            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            Dim result As Integer = MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                ' RemoveCurrent only removes the row from the dataset; the database changes on the
                ' next save or when the form closes.
                Me.SizeListBindingSource.RemoveCurrent()
                Me.Refresh()
            Else
                'Backout of the remove
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblSizeListDataGridView.DataError
        ' Handling this event replaces the grid's default error dialog, and every data error gets
        ' this same message whatever its cause.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' The hovered image gets a border and the other two lose theirs, so at most one is
            ' outlined; the empty Catch ignores any error.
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
            ' Leaving any of the images clears all three borders.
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
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        'Close the form
        Me.Dispose()
    End Sub
End Class
