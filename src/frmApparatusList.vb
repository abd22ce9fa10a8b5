''' <summary>
''' Edits the apparatus rows that belong to one customer ID, using a typed dataset, a binding source
''' and a table adapter manager. Load fills the ApparatusList table filtered by that ID. Save and
''' closing both validate, end the pending edit and write every dataset change with UpdateAll; Save
''' then refills. Add stamps new rows with the ID, and Delete changes only the dataset, so removals
''' reach the database at the next save or close. On closing, each listed form that already has a
''' window handle is re-enabled, told to reload its apparatus data and shown again.
''' </summary>
Public Class frmApparatusList
    ''' <summary>
    ''' The initializer runs once, when the form object is created, so a later change to
    ''' frmLogin.GlobalCustomerID does not reach this form until a new instance is made.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private Sub frmApparatusListEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This call sits outside the Try, so an exception from it is not reported by the message
        ' box below.
        BindingsAsOnDotNet.Join(Me)
        Try
            ' The orange and light blue header colors only take effect while header visual styles
            ' are turned off.
            Me.TblApparatusListDataGridView.EnableHeadersVisualStyles = False
            TblApparatusListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblApparatusListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue
            Me.ApparatusListTableAdapter.Fill(Me.DataDemonDataSet.ApparatusList, GlobalCustomerID)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub frmApparatusListEdit_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            ' Validate pushes the focused control's pending value into its binding, and EndEdit
            ' commits the current row to the DataTable; without both, the last edit typed before
            ' closing would not be seen by UpdateAll.
            Me.Validate()
            Me.ApparatusListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' Only forms whose window handle exists are refreshed here, so a form that was never
            ' shown is not opened by this step.
            If frmEditDrivingHours.IsHandleCreated = True Then
                frmEditDrivingHours.LoadFormData_ApparatusList()
                frmEditDrivingHours.Enabled = True
                frmEditDrivingHours.Show()
            End If
            If frmFuelLogs.IsHandleCreated = True Then
                frmFuelLogs.Enabled = True
                frmFuelLogs.DatabaseConnection_Apparatus()
                frmFuelLogs.Show()
            End If
            If frmWaterLogs.IsHandleCreated = True Then
                frmWaterLogs.Enabled = True
                frmWaterLogs.DatabaseConnection_Apparatus()
                frmWaterLogs.Show()
            End If
            If frmScbaPack.IsHandleCreated = True Then
                frmScbaPack.Enabled = True
                frmScbaPack.DatabaseConnection_Apparatus()
                frmScbaPack.Show()
            End If
            If frmScbaCylinder.IsHandleCreated = True Then
                frmScbaCylinder.Enabled = True
                frmScbaCylinder.DatabaseConnection_Apparatus()
                frmScbaCylinder.Show()
            End If
            If frmAddIncidentAttendanceOldSchool.IsHandleCreated = True Then
                frmAddIncidentAttendanceOldSchool.Enabled = True
                frmAddIncidentAttendanceOldSchool.LoadApparatus()
                frmAddIncidentAttendanceOldSchool.Show()
            End If
            If frmIncidentAttendance.IsHandleCreated = True Then
                frmIncidentAttendance.Enabled = True
                frmIncidentAttendance.LoadApparatus()
                frmIncidentAttendance.Show()
            End If
            ' Because of the ElseIf, frmIncidents is re-enabled and shown only when
            ' frmEditIncidentAttendance has no handle.
            If frmEditIncidentAttendance.IsHandleCreated = True Then
                frmEditIncidentAttendance.LoadApparatus()
                frmEditIncidentAttendance.Enabled = True
                frmEditIncidentAttendance.Show()
            ElseIf frmIncidents.IsHandleCreated = True Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
            If frmNERIS_Incidents.IsHandleCreated = True Then
                frmNERIS_FirefighterCasualies.LoadApparatus()
                frmNERIS_Incidents.Show()
            End If
        Catch ex As Exception
            ' The handler takes plain EventArgs and never cancels the close, so after any error
            ' the form still closes, changes from a failed UpdateAll are lost, and the forms later
            ' in the chain are not refreshed.
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.ApparatusListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Refilling reloads the customer's rows from the database after the write, so the grid
            ' shows what is now stored; Beep is the only sign of success.
            Me.ApparatusListTableAdapter.Fill(Me.DataDemonDataSet.ApparatusList, GlobalCustomerID)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            Me.Validate()
            Me.ApparatusListBindingSource.EndEdit()
            Me.ApparatusListBindingSource.AddNew()
            ' After AddNew the new row is current, so the bound text box writes the customer ID
            ' into it, and the filtered Fill will return that row later.
            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent removes the row only from the dataset; the database delete happens
                ' at the next UpdateAll, in Save or on close.
                Me.ApparatusListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblApparatusListDataGridView.DataError
        ' Every grid data error gets this same message, whatever its cause. Because a handler is
        ' attached, the grid's own error dialog is not shown.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' The three enter handlers give a border only to the button under the pointer and clear it
    ''' from the other two.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each leave handler clears all three borders, so no outline remains once the pointer leaves a
    ''' button.
    ''' </summary>
    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' Disposing after the close makes the next use of the default instance build a new form,
        ' which runs Load again with fresh data.
        Me.Dispose()
    End Sub
End Class
