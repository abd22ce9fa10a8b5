''' <summary>
''' Form for viewing and editing the current customer's incident description list in a grid bound to
''' a typed dataset. Load fills the table for the customer ID, Add and Delete change only the
''' in-memory rows, and Save or closing the form writes them to the database through the table
''' adapter manager. Closing also tells any open incident forms to reload their dispatch data. The
''' picture buttons act as toolbar icons whose border marks the one under the mouse.
''' </summary>
Public Class frmDispatchInformationList

    ''' <summary>
    ''' Copied from the login form once, when this form instance is created, so a later change to
    ''' the login value is not seen here.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Private Sub Street_List_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            TblIncidentDescriptionListDataGridView.EnableHeadersVisualStyles = False
            TblIncidentDescriptionListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblIncidentDescriptionListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            ' The customer ID is the fill query's parameter, so the grid holds only this
            ' customer's rows.
            Me.IncidentDescriptionListTableAdapter.Fill(Me.DataDemonDataSet.IncidentDescriptionList, GlobalCustomerID)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Incident_Description_List_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' Validate and EndEdit push a cell edit still in progress into its data row, so
            ' UpdateAll below includes it.
            Me.Validate()
            Me.IncidentDescriptionListBindingSource.EndEdit()
            ' Changes are saved on every close. Any failure here is shown and the form still
            ' closes.
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' Only an incident form whose window already exists is reloaded, re-enabled and shown.
            If frmIncidents.IsHandleCreated Then
                frmIncidents.DatabaseConnection_DispatchInfo()
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If

            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.Load_DispatchInfo()
                frmNERIS_Incidents.Enabled = True
                frmNERIS_Incidents.Show()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.IncidentDescriptionListBindingSource.EndEdit()
            ' Inserts, edits and deletions made since the last save are all sent here in one call.
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Refilling after the save reloads the grid from the database for the same customer.
            Me.IncidentDescriptionListTableAdapter.Fill(Me.DataDemonDataSet.IncidentDescriptionList, GlobalCustomerID)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            Me.IncidentDescriptionListBindingSource.EndEdit()
            ' EndEdit first commits the current row, so adding a new one does not drop a
            ' half-finished edit.
            Me.IncidentDescriptionListBindingSource.AddNew()
            ' Setting the bound text box stamps the new row with the logged-in customer ID,
            ' matching the rows that Fill loads.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            Dim result As Integer = MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                ' Only marks the row deleted in the dataset; the database row goes on the next
                ' Save or on close.
                Me.IncidentDescriptionListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Every grid data error, whatever its cause, gets this same message.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblIncidentDescriptionListDataGridView.DataError 'Ignore data errors and display error message
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' The hovered icon gets a single border and the other two lose theirs, so at most one is
    ''' outlined.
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

    Private Sub PicDelete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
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

End Class
