''' <summary>
''' Shows the logged-in customer's physicians in a grid and lets the user add, save and delete them
''' through picture-box buttons. Rows are loaded into a dataset table filtered by the customer ID.
''' Edits pass from the bound controls through the binding source into the dataset.
''' TableAdapterManager then writes them to the database on save or when the form closes. The mouse
''' handlers draw a border only on the hovered button, and closing also refreshes the physicals
''' editor form if its window exists.
''' </summary>
Public Class frmPhysicianList

    ''' <summary>
    ''' Read from the login form once, when this form is constructed, so later changes there are not
    ''' seen by this instance.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub frmPhysicianList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            PhysicianListDataGridView.EnableHeadersVisualStyles = False
            PhysicianListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            PhysicianListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            ' The customer ID parameter limits the rows loaded to this customer's physicians; a
            ' failure is shown to the user rather than stopping the form.
            Me.PhysicianListTableAdapter.Fill(Me.DataDemonDataSet.PhysicianList, GlobalCustomerID)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' Validate and EndEdit push any value still being typed into the dataset row, or
            ' UpdateAll would not see it.
            Me.Validate()
            PhysicianListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Reloads the table after saving so the grid shows the rows as stored; Beep is reached
            ' only if both the save and the reload succeed.
            Me.PhysicianListTableAdapter.Fill(Me.DataDemonDataSet.PhysicianList, GlobalCustomerID)
            Beep()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            ' Commits the row being edited before AddNew starts a new one.
            PhysicianListBindingSource.EndEdit()
            PhysicianListBindingSource.AddNew()
            ' The new row gets its customer ID through the bound text box, so it is saved under
            ' the current customer.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            Dim DResult = MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DResult = vbYes Then
                ' Only marks the row deleted in the dataset; the database changes on the next save
                ' or when the form closes.
                PhysicianListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles PhysicianListDataGridView.DataError
        ' Handling this event stops the grid's default error dialog; the same message appears for
        ' every kind of data error.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Each enter handler borders only its own button; the leave handlers clear all three.
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None

        Catch
            'SHHHHHHHH!!!!!!!!!!!!
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None

        Catch
            'SHHHHHHHH!!!!!!!!!!!!
        End Try
    End Sub

    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None

        Catch
            'SHHHHHHHH!!!!!!!!!!!!
        End Try
    End Sub

    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None

        Catch
            'SHHHHHHHH!!!!!!!!!!!!
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None

        Catch
            'SHHHHHHHH!!!!!!!!!!!!
        End Try
    End Sub

    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None

        Catch
            'SHHHHHHHH!!!!!!!!!!!!
        End Try
    End Sub

    Private Sub Physician_List_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            Me.Validate()
            PhysicianListBindingSource.EndEdit()
            ' Closing saves pending edits, so changes are kept even without pressing save.
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' Only reloads and shows the physicals editor if its window already exists, so its
            ' physician list picks up the changes.
            If frmEditPhysicals.IsHandleCreated Then
                frmEditPhysicals.LoadPhysicianList()
                frmEditPhysicals.Show()
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Releases the form once closed; a new instance reads GlobalCustomerID again.
        Me.Dispose()
    End Sub
End Class
