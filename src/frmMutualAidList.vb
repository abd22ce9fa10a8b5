''' <summary>
''' Lets the user keep the customer's list of mutual aid departments in a grid bound to the
''' MutualAidList table of DataDemonDataSet, which is filled by passing GlobalCustomerID to the
''' table adapter. Adding, saving and deleting all go through MutualAidListBindingSource. Saving and
''' closing both commit pending edits with Validate and EndEdit before
''' TableAdapterManager1.UpdateAll writes the dataset back. When the form closes, any incident forms
''' that are open reload their mutual aid lists so they pick up the changes. Each picture button
''' shows a border only while the mouse is over it.
''' </summary>
Public Class frmMutualAidList
    ''' <summary>
    ''' Copied from frmLogin when this form instance is created. It is used as the Fill parameter
    ''' and is written into each new row.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    'This form allows the user to maintain a list
    'of the mutual aid departments (FDID number and department)
    'the user can choose from when entering mutual aid.
    '====================================
    'This procedure load the mutual aid departments into the datagrid from the sql server table MutualAidList
    Private Sub MutualAid_List_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try ' the colors
            ' Visual styles must be off, or the header back colors set below are ignored.
            Me.TblMutualAidListDataGridView.EnableHeadersVisualStyles = False
            Me.TblMutualAidListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            Me.TblMutualAidListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            ' The fill runs after the styling. If it fails, the message is shown and the form
            ' still opens with an empty grid.
            Me.MutualAidListTableAdapter.Fill(Me.DataDemonDataSet.MutualAidList, GlobalCustomerID)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '====================================
    Private Sub MutualAid_List_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' Validate and EndEdit push the cell still being edited into the dataset; without them
            ' the last change would be left out of UpdateAll.
            Me.Validate()
            Me.MutualAidListBindingSource.EndEdit()
            ' Because this runs on FormClosing, closing the form writes adds, edits and deletes
            ' even if Save was never pressed. An error here shows a message, but the close still
            ' goes ahead.
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)

            ' The mutual aid lists of the forms already open are reloaded.
            If Application.OpenForms.OfType(Of frmIncidents)().Any() Then
                frmIncidents.DatabaseConnection_MutualAid()
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            ' The NERIS incidents form gets the same guarded reload, through its own
            ' Load_MutualAid method.
            If Application.OpenForms.OfType(Of frmNERIS_Incidents)().Any() Then
                frmNERIS_Incidents.Load_MutualAid()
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
            Me.Validate()
            Me.MutualAidListBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            ' Refilling after the update reloads the grid from the database, so it shows the rows
            ' as they were stored.
            Me.MutualAidListTableAdapter.Fill(Me.DataDemonDataSet.MutualAidList, GlobalCustomerID)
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
            Me.MutualAidListBindingSource.EndEdit()

            ' AddNew appends a blank row and makes it current. The text box bound to the customer
            ' column is then set, so the new row carries this customer's ID when it is saved.
            Me.MutualAidListBindingSource.AddNew()
            'CUSTOMER GLOBAL ID SET
            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '====================================
    'DELETE DEPARTMENT BUTTON
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            ' The Yes/No answer is held as an Integer and compared with DialogResult.Yes.
            Dim result As Integer = MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                ' Only the current row in the bound table is removed. The database is not changed
                ' until Save is pressed or the form closes.
                MutualAidListBindingSource.RemoveCurrent()
                Me.Refresh()
            Else : Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '====================================
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblMutualAidListDataGridView.DataError
        ' Prevent the default error dialog
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    '====================================
    'BORDER AROUND PICTURE
    '====================================
    'SAVE RECORD BUTTON HIGHLIGHT
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Entering one button borders it and clears the other two, so at most one border shows
            ' at a time.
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
            ' Leaving any of the three buttons clears every border.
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
        Me.Dispose()
    End Sub
    '====================================
End Class
