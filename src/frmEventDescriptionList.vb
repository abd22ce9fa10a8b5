''' <summary>
''' Lets the user view, add, delete and save event description records for the logged-in customer
''' through a data grid bound to a typed dataset. The customer ID taken from the login form filters
''' every load and is stamped into each new record. Edits stay in the dataset until the save picture
''' is clicked or the form closes; both send all pending table changes to the database, and closing
''' also reloads the event lists of any open calendar or attendance screens. The three picture
''' buttons share hover handlers that keep a border on at most the one under the mouse.
''' </summary>
Public Class frmEventDescriptionList

    ''' <summary>
    ''' Read once, when this form object is created, so a later change on the login form is not seen
    ''' until a new instance of this form is made.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    'sets the data grid colors at setup
    Private Sub frmEventDescriptionList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        ' The grid is styled before the fill so the colours apply as soon as rows appear; if the
        ' fill fails, the message is shown and the form stays open with an empty grid.
        Try
            'formats the header of the datagridview
            TblEventDescriptionListDataGridView.EnableHeadersVisualStyles = False
            'sets the column header color
            TblEventDescriptionListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            'formats the row header color
            TblEventDescriptionListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            'sets the bind to the control
            Me.EventDescriptionListTableAdapter.Fill(Me.DataDemonDataSet.EventDescriptionList, GlobalCustomerID)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'this is the save button click
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' Validate commits the value still being typed in a control, and EndEdit pushes it
            ' into the dataset row; without both, UpdateAll would miss the last edit.
            Me.Validate()
            Me.EventDescriptionListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Refilling after the update reloads only this customer's rows, so values set by the
            ' database show in the grid.
            Me.EventDescriptionListTableAdapter.Fill(Me.DataDemonDataSet.EventDescriptionList, GlobalCustomerID)

            Beep()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'this button adds a new record
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            Me.EventDescriptionListBindingSource.EndEdit()

            ' AddNew makes the new row current, so the bound customer ID box set next writes into
            ' that row; reversing the order would overwrite the previous record.
            Me.EventDescriptionListBindingSource.AddNew()
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'deletes the select record from the datagridview
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' This only marks the row deleted in the dataset; the database row is removed on
                ' the next save or when the form closes.
                Me.EventDescriptionListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'datagrid error
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblEventDescriptionListDataGridView.DataError
        ' Having this handler stops the grid's default error dialog, and the same message is shown
        ' whatever the kind of data error.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    'this section changes the colors of the controls when the mouse enters the area
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        ' Hovering one picture gives it the only border; the leave handlers clear all three
        ' borders.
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

    Private Sub Street_List_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' Closing saves pending edits without asking, and a failed save shows its message
            ' while the close still goes ahead.
            Me.Validate()
            Me.EventDescriptionListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Only refreshes the calendar and attendance screens already open, so closed ones are not
            ' opened (naming a default instance would create it, holding the values of this moment).
            If Application.OpenForms.OfType(Of frmEditCalendar)().Any() Then
                ' Reloading lets the open screen offer the descriptions just saved, and Show
                ' brings it back into view.
                frmEditCalendar.LoadEventsList()
                frmEditCalendar.Show()
            End If

            If Application.OpenForms.OfType(Of frmEventAttendance)().Any() Then
                frmEventAttendance.LoadEventsList()
                frmEventAttendance.Show()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Disposing frees this instance, so the next use of the default form instance creates a
        ' fresh one that reads the customer ID again.
        Me.Dispose()
    End Sub

End Class
