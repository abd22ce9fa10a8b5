''' <summary>
''' Keeps one customer's list of street names in a grid bound to the StreetNameList table of a typed
''' dataset. Load fills that table for the customer ID taken from the login form. Add and Delete
''' change only the in-memory dataset. Save and closing the form are what write those changes to the
''' database through the table adapter manager. On closing, the members and incident forms that are
''' open are told to reload their street lists and are re-enabled, so new names show up there. The
''' mouse enter and leave handlers draw a border around whichever picture button is under the
''' pointer.
''' </summary>
Public Class frmStreetNameList
    ''' <summary>
    ''' The value is copied from the login form when this form is constructed, so a later change on
    ''' the login form does not reach this form. It is both the filter for Fill and the ID given to
    ''' new rows.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    'This form allows the user to maintain a list
    'of valid street names the user can choose from
    'when entering street data.
    '====================================
    'This procedure load the streets into the datagrid from the sql server table StreetNameList
    Private Sub Street_List_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try ' the colors
            ' Header visual styles must be off, or the theme overrides the header BackColor
            ' settings below.
            Me.TblStreetNameListDataGridView.EnableHeadersVisualStyles = False
            Me.TblStreetNameListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            Me.TblStreetNameListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            ' The Fill sits in the same Try as the colour settings, so a database failure shows
            ' its message and the form still opens.
            Me.StreetNameListTableAdapter.Fill(Me.DataDemonDataSet.StreetNameList, GlobalCustomerID)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '====================================
    Private Sub Street_List_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' Validate commits the cell being edited and EndEdit commits the current row to the
            ' DataTable. Without them the last typed value would be missed by UpdateAll.
            Me.Validate()
            Me.StreetNameListBindingSource.EndEdit()
            ' UpdateAll also sends the deletions made by the Delete button, which exist only in
            ' memory until now. If it throws, the message is shown and the form still closes,
            ' because e.Cancel is never set.
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)

            ' Only forms whose window already exists get their street lists reloaded. A form that
            ' was never opened is not loaded just to refresh it (naming its default instance would
            ' create it), so the open forms are looked at.
            If Application.OpenForms.OfType(Of frmMembers)().Any() Then
                ' These calls run only after the save above, so the reloaded list includes the
                ' changes. The form is then re-enabled and shown.
                frmMembers.DatabaseConnection_Streets()
                frmMembers.Enabled = True
                frmMembers.Show()
            End If
            If Application.OpenForms.OfType(Of frmIncidents)().Any() Then
                frmIncidents.DatabaseConnection_Streets()
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            If Application.OpenForms.OfType(Of frmNERIS_Incidents)().Any() Then
                ' This form reloads its streets through Load_Streets rather than
                ' DatabaseConnection_Streets.
                frmNERIS_Incidents.Load_Streets()
                frmNERIS_Incidents.Enabled = True
                frmNERIS_Incidents.Show()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '====================================
    'SAVE RECORD BUTTON
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' The Save button also reloads the table after writing, so the grid shows the rows as
            ' they now stand in the database.
            Me.Validate()
            Me.StreetNameListBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            Me.StreetNameListTableAdapter.Fill(Me.DataDemonDataSet.StreetNameList, GlobalCustomerID)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '====================================
    'ADD RECORD BUTTON
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            ' Any pending edit is committed first, so the previous row keeps its values when the
            ' current row moves.
            Me.StreetNameListBindingSource.EndEdit()

            ' AddNew appends a row and makes it current. It is stored only by a later Save or
            ' close.
            Me.StreetNameListBindingSource.AddNew()
            'CUSTOMER GLOBAL ID SET
            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '====================================
    'DELETE STREET BUTTON
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            ' The DialogResult is compared as an Integer; any answer other than Yes leaves the
            ' data unchanged.
            Dim result As Integer = MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                ' The row is only marked deleted in the dataset. If the list is empty,
                ' RemoveCurrent throws and the message appears as a Delete Error.
                StreetNameListBindingSource.RemoveCurrent()
                Me.Refresh()
            Else : Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '====================================
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblStreetNameListDataGridView.DataError
        ' Prevent the default error dialog
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    '====================================
    'BORDER AROUND PICTURE
    '====================================
    'SAVE RECORD BUTTON HIGHLIGHT
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Each enter handler sets its own border and clears the other two, so at most one
            ' button is outlined.
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    '====================================
    'ADD RECORD BUTTON HIGHLIGHT
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    '====================================
    'DELETE RECORD BUTTON HIGHLIGHT
    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    '====================================
    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            ' Every leave handler clears all three borders, not just its own.
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    '====================================
    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    '====================================
    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    '====================================
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Disposing here means the next use of the default instance builds a new form and runs
        ' Load again.
        Me.Dispose()
    End Sub
    '====================================
End Class
