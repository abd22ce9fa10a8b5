''' <summary>
''' Lets the user view, add, delete and save compartment rows for the customer whose ID is held in
''' GlobalCustomerID. Loading fills the CompartmentList table of DataDemonDataSet with that ID as
''' the fill parameter. Saving pushes every pending DataSet change through
''' TableAdapterManager.UpdateAll. Each write path first calls Validate and EndEdit, so a cell still
''' being edited is committed before the update. Closing saves once more and hands control back to
''' the inventory editor if its window exists.
''' </summary>
Public Class frmCompartmentList

    ''' <summary>
    ''' Copied once, when this form object is constructed, so a later change to
    ''' frmLogin.GlobalCustomerID is not seen by an instance that already exists.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

#Region "Form Load"


    Private Sub frmComartmentList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try

            ' Header visual styles must be off, or the theme draws the headers and the back colors
            ' set below have no effect.
            TblCompartmentListDataGridView.EnableHeadersVisualStyles = False
            TblCompartmentListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblCompartmentListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            Me.CompartmentListTableAdapter.Fill(Me.DataDemonDataSet.CompartmentList, GlobalCustomerID)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


#End Region

    Private Sub frmCompartmentListEdit_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' Validate and EndEdit commit a cell still being edited into the DataSet; without them
            ' the last typed value would be left out of UpdateAll.
            Me.Validate()
            CompartmentListBindingSource.EndEdit()
            ' An error here is shown, and the window still closes.
            TableAdapterManager.UpdateAll(DataDemonDataSet)

            ' Only an inventory editor whose window already exists is reloaded, re-enabled and
            ' shown again; otherwise nothing is opened.
            If frmEditInventory.IsHandleCreated Then
                frmEditInventory.LoadFormData_CompartmentList()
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
            CompartmentListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            ' Refilling after the save reloads the rows as the database now holds them.
            Me.CompartmentListTableAdapter.Fill(Me.DataDemonDataSet.CompartmentList, GlobalCustomerID)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            CompartmentListBindingSource.EndEdit()
            ' AddNew appends a row and makes it current, so the customer ID written next goes to
            ' the text box while the new row is current.
            CompartmentListBindingSource.AddNew()
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch
        End Try
    End Sub
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' RemoveCurrent only marks the row deleted in the DataSet; the database row is
                ' removed when Save or closing the form runs UpdateAll.
                Me.CompartmentListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblCompartmentListDataGridView.DataError
        ' Every grid data error shows this same message, whatever its cause.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Only the hovered button gets a border; the other two are cleared, so at most one
            ' button is outlined at a time.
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
            ' Leaving any of the three buttons clears all three borders, so none stays outlined.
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
        ' FormClosed fires after FormClosing, so the save and the editor refresh have already run
        ' by this point.
        MyBase.Dispose()
    End Sub

End Class
