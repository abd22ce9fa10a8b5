''' <summary>
''' Windows form for listing, adding, editing and deleting maintenance list rows that belong to the
''' logged-in customer. The rows are bound through MaintenanceListBindingSource to the
''' MaintenanceList table of DataDemonDataSet. Load fills that table for GlobalCustomerID. Save and
''' form closing both commit the pending grid edit and then write every change through
''' TableAdapterManager. Closing then reloads the maintenance list on each edit-maintenance form
''' whose window handle exists and shows that form again.
''' </summary>
Public Class frmMaintenanceItemList

#Region " DECLARATIONS "

    ''' <summary>
    ''' Copied from frmLogin once, when this form instance is constructed, so a later change on
    ''' frmLogin does not reach this form. It is used as the filter for every Fill and as the
    ''' customer ID given to new rows.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

#End Region

#Region " PAGE LOAD "

    Private Sub Street_List_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try

            ' Header visual styles must be off, or the grid ignores the header BackColor values
            ' set below.
            TblMaintenanceListDataGridView.EnableHeadersVisualStyles = False
            TblMaintenanceListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblMaintenanceListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            ' Loads only the rows for this customer. Any failure here is reported in a message box
            ' and leaves the grid empty.
            Me.MaintenanceListTableAdapter.Fill(Me.DataDemonDataSet.MaintenanceList, GlobalCustomerID)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region " FORM CLOSE "

    Private Sub Comments_List_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing

        Try

            ' Validate, then EndEdit, then UpdateAll. Without the first two steps, a cell still
            ' being edited would not yet be in the DataTable and would be missing from the save.
            Validate()
            Me.MaintenanceListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' Each of the six blocks runs only for a form whose handle is created, so forms never
            ' opened are not shown. If one save or refresh throws, the blocks after it are
            ' skipped.
            If frmEditApparatusMaintenance.IsHandleCreated Then
                frmEditApparatusMaintenance.LoadFormData_MaintenanceList()
                frmEditApparatusMaintenance.Enabled = True
                frmEditApparatusMaintenance.Show()
            End If
            If frmEditEquipmentMaintenance.IsHandleCreated Then
                frmEditEquipmentMaintenance.LoadFormData_MaintenanceList()
                frmEditEquipmentMaintenance.Enabled = True
                frmEditEquipmentMaintenance.Show()
            End If
            If frmEditScbaPackMaintenance.IsHandleCreated Then
                frmEditScbaPackMaintenance.LoadFormData_MaintenanceList()
                frmEditScbaPackMaintenance.Enabled = True
                frmEditScbaPackMaintenance.Show()
            End If
            If frmEditScbaCylinderMaintenance.IsHandleCreated Then
                frmEditScbaCylinderMaintenance.LoadFormData_MaintenanceList()
                frmEditScbaCylinderMaintenance.Enabled = True
                frmEditScbaCylinderMaintenance.Show()
            End If
            If frmEditScbaMaskMaintenance.IsHandleCreated Then
                frmEditScbaMaskMaintenance.LoadFormData_MaintenanceList()
                frmEditScbaMaskMaintenance.Enabled = True
                frmEditScbaMaskMaintenance.Show()
            End If
            If frmEditScbaBatteryMaintenance.IsHandleCreated Then
                frmEditScbaBatteryMaintenance.LoadFormData_MaintenanceList()
                frmEditScbaBatteryMaintenance.Enabled = True
                frmEditScbaBatteryMaintenance.Show()
            End If

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region " SUBROUTINES "

#Region " SAVE ITEM "

    Private Sub PicSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSave.Click


        Try

            ' Same commit order as closing. If UpdateAll throws, the refill and the beep do not
            ' happen, and the pending changes stay in the dataset.
            Validate()
            Me.MaintenanceListBindingSource.EndEdit()
            '--Store data into the table
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            '----------------------------------------------------------
            '--Refresh/Fill Data Grid View
            Me.MaintenanceListTableAdapter.Fill(Me.DataDemonDataSet.MaintenanceList, GlobalCustomerID)

            ' The beep is the only success signal.
            Beep()

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

#End Region

#Region " ADD ITEM "

    Private Sub PicAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAdd.Click

        Try

            ' Commits the current row first, so the new blank row starts from a settled state.
            Validate()
            Me.MaintenanceListBindingSource.EndEdit()

            ' --- Add a new row to the data table.
            Me.MaintenanceListBindingSource.AddNew()
            ' AddNew has just made the new row current, so this box shows that row when its
            ' customer ID is set.
            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region " DELETE ITEM "

    Private Sub PicDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDelete.Click

        Try

            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                ' Only marks the row deleted in the dataset. The database row is removed on the
                ' next UpdateAll, from Save or from closing the form.
                Me.MaintenanceListBindingSource.RemoveCurrent()
                Me.Refresh()
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region " DATA GRID VIEW ERROR "

    ''' <summary>
    ''' Handling DataError stops the grid from showing its own default error dialog. The same text
    ''' is shown whatever exception e carries.
    ''' </summary>
    Private Sub DataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles TblMaintenanceListDataGridView.DataError

        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

#End Region

#End Region

#Region " MOUSE ENTER HOVER "

#Region " SAVE ITEM "

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter

        Try

            ' Only the hovered picture gets a border, so at most one of the three is outlined.
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None

        Catch

        End Try

    End Sub

#End Region

#Region " ADD ITEM "

    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter

        Try

            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None

        Catch

        End Try

    End Sub

#End Region

#Region " DELETE ITEM "

    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter

        Try

            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None

        Catch

        End Try

    End Sub

#End Region

#End Region

#Region " MOUSE LEAVE HOVER "

#Region " SAVE "

    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave

        Try

            ' On leaving any of the three pictures, all borders are cleared, not just this one.
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None

        Catch

        End Try

    End Sub

#End Region

#Region " ADD "

    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave

        Try

            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None

        Catch

        End Try

    End Sub

#End Region

#Region " DELETE "

    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave

        Try

            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None

        Catch

        End Try

    End Sub

#End Region

#End Region

#Region " FORM CLOSE "

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed

        ' FormClosing, which does the final save, has already run by this point, so disposing here
        ' loses no pending edits that the save could write.
        Me.Dispose()

    End Sub

#End Region

End Class
