''' <summary>
''' A Windows form for listing, adding, editing and deleting position records for the customer whose
''' ID it copies from frmLogin. The records are shown in a grid bound to a typed dataset. Loading
''' the form fills the PossitionList table filtered by that ID. Saving and closing both commit
''' pending edits through TableAdapterManager.UpdateAll, and saving then reloads the table. On
''' close, the caller forms that have a window are re-enabled, given fresh position or rank data,
''' and shown again.
''' </summary>
Public Class frmPossitionList

    ''' <summary>
    ''' This is read once, when the form instance is created, so a later change to
    ''' frmLogin.GlobalCustomerID does not reach this instance.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub PossitionList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Visual styles must be off, or the grid ignores the header BackColor settings below.
            TblPossitionListDataGridView.EnableHeadersVisualStyles = False

            TblPossitionListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            TblPossitionListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue


            ' If GlobalCustomerID is empty or not numeric, CInt throws, the message box shows it,
            ' and the grid stays empty.
            PossitionListTableAdapter.Fill(Me.DataDemonDataSet.PossitionList, CInt(GlobalCustomerID))

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PossitionList_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing


        Try
            ' Validate and EndEdit push the cell being edited into its row, so UpdateAll sees it
            ' and the last typed value is not lost.
            Me.Validate()
            Me.PossitionListBindingSource.EndEdit()
            ' Closing saves without asking. If the save fails, the error is shown and the form
            ' still closes.
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' Only forms whose window has been created are restored, so a form that was never
            ' opened stays unopened.
            If frmMembers.IsHandleCreated = True Then
                frmMembers.DatabaseConnection_Rank()
                frmMembers.Enabled = True
                frmMembers.Show()
            End If

            If frmAddIncidentAttendanceOldSchool.IsHandleCreated = True Then
                frmAddIncidentAttendanceOldSchool.Enabled = True
                frmAddIncidentAttendanceOldSchool.LoadPossitions()
                frmAddIncidentAttendanceOldSchool.Show()

            End If
            If frmIncidentAttendance.IsHandleCreated = True Then
                frmIncidentAttendance.Enabled = True
                frmIncidentAttendance.LoadPossitions()
                frmIncidentAttendance.Show()
            End If
            If frmEditIncidentAttendance.IsHandleCreated = True Then
                frmEditIncidentAttendance.Enabled = True
                frmEditIncidentAttendance.LoadPossitions()
                frmEditIncidentAttendance.Show()
            End If
            ' Because of the ElseIf, frmIncidents is restored only when frmEditIncidentAttendance
            ' has no window.
            If frmEditIncidentAttendance.IsHandleCreated = True Then
                frmEditIncidentAttendance.LoadPossitions()
                frmEditIncidentAttendance.Enabled = True
                frmEditIncidentAttendance.Show()
            ElseIf frmIncidents.IsHandleCreated = True Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try

            Me.Validate()
            Me.PossitionListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' Refilling makes the grid show the rows as they are now stored, including values that
            ' the database assigned.
            PossitionListTableAdapter.Fill(Me.DataDemonDataSet.PossitionList, CInt(GlobalCustomerID))
            ' The beep is the only sign that the save worked.
            Beep()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click

        Try
            Me.Validate()
            Me.PossitionListBindingSource.EndEdit()
            ' AddNew appends a blank row and makes it the current row.
            Me.PossitionListBindingSource.AddNew()


            ' The ID is set after AddNew, so it goes to the new current row if the text box is
            ' bound to that row.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            Dim result As DialogResult =
            MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE",
            MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If result = DialogResult.Yes Then
                ' RemoveCurrent only marks the row as deleted in the dataset. The database row is
                ' removed at the next save or close.
                Me.PossitionListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Every grid data error shows this same message, and handling the event stops the grid's own
    ''' error dialog.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblPossitionListDataGridView.DataError
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' When the pointer enters an icon, that icon gets a border and the other two lose theirs, so
    ''' at most one icon is outlined.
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
    ''' Leaving any icon clears all three borders.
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
        ' Disposing after the close means that, when this is the default instance, the next use of
        ' frmPossitionList creates a new form, and its Load reads the data again.
        Me.Dispose()
    End Sub
End Class
