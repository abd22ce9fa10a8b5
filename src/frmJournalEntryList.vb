''' <summary>
''' A Windows Forms editor for the journal list rows of the customer whose ID is read from the login
''' form. Load fills the JournalList table for that ID. The Add, Save and Delete picture buttons
''' change rows through JournalListBindingSource, and both Save and closing the form send pending
''' changes to the database with TableAdapterManager1.UpdateAll. Closing also hands control back to
''' frmEditJournal, which reloads its list and is shown again. Mouse enter and leave handlers draw a
''' border around the hovered button only.
''' </summary>
Public Class frmJournalEntryList

    ''' <summary>
    ''' Copied once when the form is created, so a later change on frmLogin is not seen here. CInt
    ''' needs numeric text: "12" becomes 12, while non-numeric text throws inside each Try.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private Sub frmJournalEntryList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            TblMemberEventListDataGridView.EnableHeadersVisualStyles = False
            TblMemberEventListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblMemberEventListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            ' Replaces the table's rows with those for this customer. A failure is only reported,
            ' leaving the grid empty.
            Me.JournalListTableAdapter.Fill(Me.DataDemonDataSet.JournalList, CInt(GlobalCustomerID))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub JournalEntryList_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            ' Validate and EndEdit move any pending cell edit into its row before UpdateAll.
            ' Without them, the last typed value would not be saved.
            Me.Validate()
            Me.JournalListBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)

            ' Runs only after a successful save, so frmEditJournal reloads data that already
            ' includes these edits. If UpdateAll throws, these three lines are skipped.
            frmEditJournal.DatabaseConnection_JournalList()
            frmEditJournal.Enabled = True
            frmEditJournal.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.JournalListBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            ' Refilling after the update reloads the rows from the database for the same customer.
            Me.JournalListTableAdapter.Fill(Me.DataDemonDataSet.JournalList, CInt(GlobalCustomerID))
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            Me.JournalListBindingSource.EndEdit()
            ' EndEdit commits the current row before AddNew starts another one.
            Me.JournalListBindingSource.AddNew()
            ' Writes the customer ID into the box for the new row, so the new entry is tied to
            ' GlobalCustomerID.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try

            Dim msResult = MessageBox.Show("Are you sure you want to delete the selected record?",
                                           "DELETE",
                                            MessageBoxButtons.YesNo,
                                            MessageBoxIcon.Question)
            If msResult = Windows.Forms.DialogResult.Yes Then

                ' Only removes the row from the dataset. The database changes on the next Save or
                ' when the form closes.
                Me.JournalListBindingSource.RemoveCurrent()
                Refresh()

            Else
                ' Choosing No leaves without changing anything.
                Exit Try
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblMemberEventListDataGridView.DataError
        ' Every grid data error shows this same message, whatever its cause, and handling the
        ' event stops the grid's default error dialog.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Hovering one button borders it and clears the other two.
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
            ' Leaving any of the three buttons clears all borders.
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
        ' Disposes the form after FormClosing has already saved and reopened frmEditJournal.
        MyBase.Dispose()
    End Sub

End Class
