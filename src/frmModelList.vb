''' <summary>
''' Edits one customer's model-number list in a grid bound to a typed dataset table, which a table
''' adapter fills filtered by the customer id. Save and form closing both push pending grid edits to
''' the database through the adapter manager. Closing also reloads the model lists of several edit
''' forms that already have window handles, then re-enables and shows them. Add starts a new row
''' carrying the customer id, and Delete removes the current row after a Yes answer. The three image
''' buttons share a hover highlight: at most one has a border at a time.
''' </summary>
Public Class frmModelList

    ''' <summary>
    ''' Copied from frmLogin once, when this form is created, so a later change to frmLogin's value
    ''' is not seen here. Every fill converts it with CInt, and an id that isn't numeric makes that
    ''' throw.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub frmInventoryList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try

            Me.TblModelNumberListDataGridView.EnableHeadersVisualStyles = False
            Me.TblModelNumberListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            Me.TblModelNumberListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            ' If CInt or the fill throws, the catch shows the message and the grid is left
            ' unfilled.
            Me.ModelListTableAdapter.Fill(Me.DataDemonDataSet.ModelList, CInt(GlobalCustomerID))

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub frmInventoryListEdit_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' Validate commits the grid's current cell and EndEdit commits the current row into
            ' the table. Without them, UpdateAll would not send the row being edited.
            Me.Validate()
            Me.ModelListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' Only forms whose handle exists are touched, so forms never opened are not created
            ' here. If UpdateAll throws, none of these blocks run and those forms are neither
            ' reloaded nor re-enabled.
            If frmEditInventory.IsHandleCreated Then
                frmEditInventory.LoadFormData_ModelList()
                frmEditInventory.Enabled = True
                frmEditInventory.Show()
            End If

            If frmEditMaskFitTest.IsHandleCreated Then
                frmEditMaskFitTest.LoadFormData_ModelList()
                frmEditMaskFitTest.Enabled = True
                frmEditMaskFitTest.Show()
            End If

            If frmScbaPack.IsHandleCreated Then
                frmScbaPack.Enabled = True
                frmScbaPack.LoadFormData_ModelList()
                frmScbaPack.Show()
            End If

            If frmScbaCylinder.IsHandleCreated Then
                frmScbaCylinder.Enabled = True
                frmScbaCylinder.LoadFormData_ModelList()
                frmScbaCylinder.Show()
            End If


            If frmScbaMask.IsHandleCreated Then
                frmScbaMask.Enabled = True
                frmScbaMask.LoadFormData_ModelList()
                frmScbaMask.Show()
            End If


            If frmScbaBattery.IsHandleCreated Then
                frmScbaBattery.Enabled = True
                frmScbaBattery.LoadFormData_ModelList()
                frmScbaBattery.Show()
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.ModelListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Refilling after the update reloads the rows from the database, still filtered by the
            ' customer id.
            Me.ModelListTableAdapter.Fill(Me.DataDemonDataSet.ModelList, CInt(GlobalCustomerID))
            Beep()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            Me.ModelListBindingSource.EndEdit()
            ' AddNew appends a row and makes it current, so the text box written next shows its
            ' value for the new row.
            Me.ModelListBindingSource.AddNew()
            Customers_CustomerIDTextBox.Text = GlobalCustomerID

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            Dim DeleteMessageBox = MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DeleteMessageBox = DialogResult.Yes Then
                ' RemoveCurrent only marks the row deleted in the dataset. The database row goes
                ' away at the next Save or at form close.
                Me.ModelListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Every grid data error shows this same message, whatever its real cause. Because the event
    ''' has a handler, the grid does not show its own error dialog.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblModelNumberListDataGridView.DataError
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Hovering a button borders it and clears the other two, so only one button is
            ' highlighted.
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
            ' Each Leave handler clears all three borders, not just its own.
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
        ' Disposes the form and its components as soon as it has closed.
        MyBase.Dispose()
    End Sub
End Class
