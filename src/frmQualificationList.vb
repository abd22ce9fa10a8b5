''' <summary>
''' A form that shows the qualified-to-operate list for the customer ID taken from frmLogin, letting
''' the user add, delete and save rows through picture boxes that act as buttons. Rows pass from the
''' database through QualifiedToOperateListTableAdapter into DataDemonDataSet, and on to the grid
''' through QualifiedToOperateListBindingSource. Edits stay in the DataSet until Save or closing
''' sends them back through TableAdapterManager.UpdateAll. Closing then reloads and re-shows
''' frmEditQualifications, and hovering over a picture box draws a border around it.
''' </summary>
Public Class frmQualificationList

    ''' <summary>
    ''' The field initializer runs when this instance is created, so a later change in frmLogin does
    ''' not reach this form. The value filters every Fill and is written into each new row.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID  'Pull from frmLogin

    Private Sub frmQualificationList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' The two header colours below only show when visual styles are turned off for the
            ' headers.
            TblMemberQualificationListDataGridView.EnableHeadersVisualStyles = False
            TblMemberQualificationListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblMemberQualificationListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            ' Fill loads only the rows for GlobalCustomerID. If it fails, the exception message is
            ' shown and the form still opens.
            QualifiedToOperateListTableAdapter.Fill(DataDemonDataSet.QualifiedToOperateList, GlobalCustomerID)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmQualificationList_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            ' Validate and EndEdit commit a cell or row still being edited into the DataSet.
            ' Without them, UpdateAll would miss the last value typed.
            Validate()
            QualifiedToOperateListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'Refresh the Qualification List / Repopulate Memory
        Try
            ' This block runs even if the save above failed. Any error here is swallowed so the
            ' form still closes.
            frmEditQualifications.DatabaseConnection_QualifiedList()
            frmEditQualifications.Show()
            frmEditQualifications.Enabled = True
        Catch
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Validate()
            QualifiedToOperateListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' After UpdateAll, the rows are reloaded from the database so the grid matches what
            ' was stored. Beep only sounds if every earlier step succeeded.
            QualifiedToOperateListTableAdapter.Fill(DataDemonDataSet.QualifiedToOperateList, GlobalCustomerID)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Validate()
            QualifiedToOperateListBindingSource.EndEdit()
            ' The current row is committed first. AddNew then appends a blank row and makes it
            ' current, so writing to the bound text box fills that row's customer ID.
            QualifiedToOperateListBindingSource.AddNew()
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent only marks the row deleted in the DataSet. The database changes on
                ' the next Save or on closing.
                QualifiedToOperateListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblMemberQualificationListDataGridView.DataError
        ' Every grid data error is reported as too-long text, whatever its real cause. Handling
        ' the event also stops the grid's default error dialog.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

#Region "Picture Box"
    'PIC SAVE
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Only the picture box under the mouse gets a border. The other two are cleared in
            ' case a Leave event was missed.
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
        ' Leaving any of the three clears all borders.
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
#End Region  'Picture Boxes

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' FormClosed follows FormClosing, so the save has already been attempted before the form
        ' is disposed.
        Dispose()
    End Sub
End Class
