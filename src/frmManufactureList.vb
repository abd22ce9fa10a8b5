''' <summary>
''' Edits the logged-in customer's manufacturer list in a grid bound through
''' ManufacturerListBindingSource to the ManufacturerList table of DataDemonDataSet. Loading fills
''' the table for GlobalCustomerID. The Add and Delete icons change rows only in memory, and only
''' Save or closing the form writes them back through TableAdapterManager. On closing, each of the
''' six equipment edit forms whose window already exists reloads its manufacturer list and is
''' re-enabled and shown, so its picker sees the saved changes. Hovering an icon outlines that icon
''' alone.
''' </summary>
Public Class frmManufactureList
    ''' <summary>
    ''' The value is copied once, when the form is created, so a later change to
    ''' frmLogin.GlobalCustomerID does not reach an open form.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub frmInventoryList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            TblManufacturerListDataGridView.EnableHeadersVisualStyles = False
            TblManufacturerListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblManufacturerListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            ' Only rows for this customer are loaded, so later saves and refills work on that one
            ' customer's list.
            ManufacturerListTableAdapter.Fill(DataDemonDataSet.ManufacturerList, GlobalCustomerID)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmInventoryListEdit_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' Validate pushes the focused cell's value into the binding, EndEdit commits the
            ' current row to the table, and UpdateAll then writes inserts, edits and deletes.
            ' Without either of the first two steps, the last edit would not be saved.
            Validate()
            ManufacturerListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)

            ' IsHandleCreated is true only for a form whose window has been created, so forms that
            ' were never opened are not loaded or shown from here.
            If frmEditInventory.IsHandleCreated = True Then
                frmEditInventory.LoadFormData_ManufactureList()
                frmEditInventory.Enabled = True
                frmEditInventory.Show()
            End If

            If frmEditMaskFitTest.IsHandleCreated = True Then
                frmEditMaskFitTest.LoadFormData_ManufactureList()
                frmEditMaskFitTest.Enabled = True
                frmEditMaskFitTest.Show()
            End If

            If frmScbaPack.IsHandleCreated = True Then
                frmScbaPack.Enabled = True
                frmScbaPack.LoadFormData_ManufactureList()
                frmScbaPack.Show()
            End If

            If frmScbaCylinder.IsHandleCreated = True Then
                frmScbaCylinder.Enabled = True
                frmScbaCylinder.LoadFormData_ManufactureList()
                frmScbaCylinder.Show()
            End If

            If frmScbaMask.IsHandleCreated = True Then
                frmScbaMask.Enabled = True
                frmScbaMask.LoadFormData_ManufactureList()
                frmScbaMask.Show()
            End If

            If frmScbaBattery.IsHandleCreated = True Then
                frmScbaBattery.Enabled = True
                frmScbaBattery.LoadFormData_ManufactureList()
                frmScbaBattery.Show()
            End If

        Catch ex As Exception
            ' A failed save ends up here, and any caller forms not yet handled are then neither
            ' reloaded nor re-enabled, while the close still goes ahead.
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Validate()
            ManufacturerListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            ' Refilling after the save reloads the rows from the database, so the grid shows them
            ' as they are stored.
            ManufacturerListTableAdapter.Fill(DataDemonDataSet.ManufacturerList, GlobalCustomerID)

            ' The beep is the only sign that the save succeeded.
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Validate()
            ManufacturerListBindingSource.EndEdit()
            ' EndEdit first commits the row being edited. AddNew then appends a blank row and
            ' makes it current.
            ManufacturerListBindingSource.AddNew()
            ' The new row gets the logged-in customer's ID through this text box, which keeps the
            ' row inside the set that Fill loads.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Dim delete As New DialogResult
        Try
            delete = MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If delete = DialogResult.Yes Then
                ' This only marks the current row deleted in the dataset. The database changes on
                ' the next Save or when the form closes.
                ManufacturerListBindingSource.RemoveCurrent()
                Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblManufacturerListDataGridView.DataError
        ' Handling DataError replaces the grid's default error dialog, and every data error,
        ' whatever its cause, shows this same message.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' The icon under the pointer gets a single border and the other two are cleared, so at
            ' most one icon is outlined at a time.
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
            ' Leaving any icon clears all three borders.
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
        ' This releases the form and its bound components once it has closed.
        Dispose()
    End Sub
End Class
