''' <summary>
''' Lists and edits officer rows of the OfficerList table for one customer ID, which is taken from
''' the login form. Load fills the table for that ID. The Add and Delete picture buttons change rows
''' only in the in-memory data set; Save and closing the form write them through
''' TableAdapterManager. Save then refills the table for the same ID. Mouse handlers give one
''' picture button a border at a time.
''' </summary>
Public Class frmOfficerList
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copied once when the form is built, so a later change on frmLogin is not seen here. CInt on
    ''' it below throws when the text is not a number, and the catch blocks show that message.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
 Private Sub Street_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
     BindingsAsOnDotNet.Join(Me)
        Try
            ' Header visual styles must be off for the header colours set next to take effect.
            TblOfficersDataGridView.EnableHeadersVisualStyles = False
            TblOfficersDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblOfficersDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            ' Loads only this customer's rows into the data set table behind
            ' OfficerListBindingSource.
            Me.OfficerListTableAdapter.Fill(Me.DataDemonDataSet.OfficerList, CInt(GlobalCustomerID))

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
 End Sub
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' Validate and EndEdit first push any cell or row still being edited into the data
            ' table, so that UpdateAll also writes that last edit.
            Me.Validate()
            Me.OfficerListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Refilling after the write reloads this customer's rows from the database.
            Me.OfficerListTableAdapter.Fill(Me.DataDemonDataSet.OfficerList, CInt(GlobalCustomerID))

            ' The beep is reached only when nothing above threw, so it marks a successful save.
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            Me.OfficerListBindingSource.EndEdit()
            ' AddNew appends a blank row and makes it current, so the text set next belongs to
            ' that new row.
            Me.OfficerListBindingSource.AddNew()
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                ' Marks the row deleted in the data set only; the database sees it on the next
                ' Save or on close. With no current row, RemoveCurrent throws and its message is
                ' shown.
                OfficerListBindingSource.RemoveCurrent()
                Me.Refresh()
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Officers_List_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            Me.Validate()
            Me.OfficerListBindingSource.EndEdit()
            ' Closing always saves pending changes; any failure is shown, and the form still
            ' closes.
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The officers form is reloaded, re-enabled and shown only when its window handle
            ' already exists.
            If frmOfficers.IsHandleCreated Then
                frmOfficers.LoadOfficerList()
                frmOfficers.Enabled = True
                frmOfficers.Show()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblOfficersDataGridView.DataError
        ' Handling this event stops the grid's own error dialog; every data error gets this same
        ' message.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Each enter handler borders only the hovered button and clears the other two.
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
    ''' Each leave handler clears all three borders.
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
        ' Frees the form's controls and data components once the form has closed.
        Me.Dispose()
    End Sub

End Class
