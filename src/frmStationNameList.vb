Imports MySql.Data.MySqlClient

''' <summary>
''' The list holds only rows for GlobalCustomerID, which is copied from frmLogin once, when this
''' form instance is created. A later change in frmLogin is not seen until a new instance is made.
''' </summary>
Public Class frmStationNameList

    '************************************************************************************
    '
    '   BEGIN GLOBAL VARIABLES
    '
    '************************************************************************************

        Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
        '*** BEGIN LOAD STATION LIST FORM ***

    Private Sub frmStaionNameList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        ' If the fill fails, the message is shown and the form still opens, with an empty grid.
        Try
            '*** NAME DATAGRID HEADER COLOR ***
            Me.StationListDataGridView.EnableHeadersVisualStyles = False
            Me.StationListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            Me.StationListDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            '*** TABLE STATIONLIST ***
            StationListTableAdapter.Fill(DataDemonDataSet.StationList, GlobalCustomerID)


        Catch ex As Exception
            '*** POP UP MESSAGE ***
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '*** END LOAD STATION LIST FORM ***

    '*** BEGIN FORM CLOSING ***
    Private Sub Instructor_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            '*******************************************************************************
            '
            '       AUTO UPDATE THE DATABASE WHEN CLOSING/EXITING THE CLOSING FORM
            '
            '*******************************************************************************
            Me.Validate()
            ' Validate pushes the open cell edit into the row, and EndEdit commits that row to the
            ' table. Without both, the row being typed is missing from UpdateAll.
            Me.StationListBindingSource.EndEdit()
            ' Only StationListTableAdapter is set in the manager, so this writes the station list
            ' alone, in insert, update, delete order. Any exception skips every refresh below it,
            ' and closing goes on.
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)

            '*** UPDATE FORM MEMBER ***
            If Application.OpenForms.OfType(Of frmMembers)().Any() Then
                ' Only forms already opened are reloaded, re-enabled and shown again. They are
                ' looked up among the open forms: naming a form's default instance would create it,
                ' holding the customer and member of this moment for its later use.
                frmMembers.DatabaseConnection_StationNames()
                frmMembers.Enabled = True
                frmMembers.Show()
            End If

            '*** UPDATE FORM APPARATUS ***
            If Application.OpenForms.OfType(Of frmApparatus)().Any() Then
                frmApparatus.DatabaseConnection_StationNames()
                frmApparatus.Enabled = True
                frmApparatus.Show()
            End If

            '*** UPDATE FORM SCBA PACK ***
            If Application.OpenForms.OfType(Of frmScbaPack)().Any() Then
                frmScbaPack.DatabaseConnection_StationNames()
                frmScbaPack.Enabled = True
                frmScbaPack.Show()
            End If

            '*** UPDATE FORM SCBA CYLINDER ***
            If Application.OpenForms.OfType(Of frmScbaCylinder)().Any() Then
                frmScbaCylinder.DatabaseConnection_StationNames()
                frmScbaCylinder.Enabled = True
                frmScbaCylinder.Show()
            End If

            '*** UPDATE FORM SCBA MASK ***
            If Application.OpenForms.OfType(Of frmScbaMask)().Any() Then
                frmScbaMask.DatabaseConnection_StationNames()
                frmScbaMask.Enabled = True
                frmScbaMask.Show()
            End If

            '*** UPDATE FORM SCBA BATTERY ***
            If Application.OpenForms.OfType(Of frmScbaBattery)().Any() Then
                frmScbaBattery.DatabaseConnection_StationNames()
                frmScbaBattery.Enabled = True
                frmScbaBattery.Show()
            End If

            '*** UPDATE FORM EQUIPMENT INVENTORY ***
            If Application.OpenForms.OfType(Of frmEquipmentInventory)().Any() Then
                frmEquipmentInventory.DatabaseConnection_StationNames()
                frmEquipmentInventory.Enabled = True
                frmEquipmentInventory.Show()
            End If

            '*** UPDATE FORM EDIT TRAINING CALENDAR ***
            If Application.OpenForms.OfType(Of frmEditCalendar)().Any() Then
                frmEditCalendar.LoadStationList()
                frmEditCalendar.Enabled = True
                frmEditCalendar.Show()
            End If

            '*** UPDATE FORM EVENT ATTENDANCE ***
            If Application.OpenForms.OfType(Of frmEventAttendance)().Any() Then
                frmEventAttendance.LoadStationList()
                frmEventAttendance.Enabled = True
                frmEventAttendance.Show()
            End If

            '*** UPDATE FORM EDIT TRAINING ROSTER ***
            If Application.OpenForms.OfType(Of frmEditTraining)().Any() Then
                frmEditTraining.LoadStationList()
                frmEditTraining.Enabled = True
                frmEditTraining.Show()
            End If

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '*** END FORM CLOSING ***

    '*** BEGIN SAVE RECORD ***
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            '************************************************************************************************************
            '
            '   SAVES THE BINDING SOURCE AND THEN RELOADS THE STATION LIST
            '
            '************************************************************************************************************

            Me.Validate()
            Me.StationListBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            ' ClearBeforeFill is True, so the table is emptied and reloaded for this customer
            ' only. It then shows what the database now holds.
            Me.StationListTableAdapter.Fill(DataDemonDataSet.StationList, GlobalCustomerID)
            ' This is reached only when both the save and the reload succeed.
            Beep()


        Catch ex As Exception
            '*** POP UP MESSAGE ***
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '*** END SAVE RECORD ***

    '*** BEGIN ADD RECORD ***

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        ' The bound customer ID textbox sits under the grid, which was added first and so is on
        ' top. The ID written there reaches the new row only when validation runs, on the next
        ' save or close.
        Try
            '***********************************************************************
            '
            '   PLACES BINDING SOURCE IN EDIT MODE AND ADDS A NEW RECORD 
            '
            '***********************************************************************

            '*** VALIDATES AND SAVES THE RECORD IN THE BINDINGSOURCE ***
            Me.Validate()
            ' The current row is committed before AddNew, so an unfinished entry is kept rather
            ' than replaced.
            Me.StationListBindingSource.EndEdit()

            '*** ADDS A NEW RECORD ***
            Me.StationListBindingSource.AddNew()

            '*** ADDS CUSTOMER ID AUTOMATICALLY IN THE TEXTBOX ***
            Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID


        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '*** END ADD RECORD ***

    '*** BEGIN DELETE RECORD ***
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        '*****************************************************************************************
        '
        '   DELETE CURRENT RECORD IN DATAGRID THEN (ON CLOSING) AN "UPDATEALL" STATEMENT 
        '   IS USED TO PASS THE CHANGE BACK TO THE DATABASE
        '
        '****************************************************************************************

        '*** CONFIRMATION POP UP MESSAGE ***
        Try
            ' Removal only marks the row deleted in the DataSet. The database changes on the next
            ' save or on closing. With no current row, RemoveCurrent throws, and the error box is
            ' shown.
            If MessageBox.Show("Are you sure you want to delete the selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                'User chose YES
                StationListBindingSource.RemoveCurrent()
                Refresh()
            End If

        Catch ex As System.Exception

            '*** POP UP MESSAGE ***
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '*** END DELETE RECORD ***

    '*** BEGIN DATA ERROR RESPONSE ***
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles StationListDataGridView.DataError
        ' This message is shown for every grid data error, whatever its cause.
        MessageBox.Show("Text is too long.", "Ooops", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    '*** END DATA ERROR RESPONSE ***

    '***************************************************************************
    '
    '   GET PICTURE BOX RESPONSE AND CHANGE OF BORDER
    '   AS THE MOUSE POINTER PASSES OVER THE PICTURE BOXES

    '      * PicSave      SAVE CHANGES
    '      * PicAdd       ADD NEW RECORD
    '      * PicDelete    DELETE RECORD    

    '****************************************************************************
    '*** BEGIN DATA ENTRY PICTURE BOX CHANGE BORDER ***
    '*** PICSAVE ***
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        ' Only the picture box under the pointer keeps a border; the other two are cleared.
        Try
            Me.PicSave.BorderStyle = BorderStyle.FixedSingle
            Me.PicAdd.BorderStyle = BorderStyle.None
            Me.PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub

    '*** PICADD ***
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            Me.PicAdd.BorderStyle = BorderStyle.FixedSingle
            Me.PicSave.BorderStyle = BorderStyle.None
            Me.PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub

    '*** DELETE PICTURE ***
    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            Me.PicDelete.BorderStyle = BorderStyle.FixedSingle
            Me.PicSave.BorderStyle = BorderStyle.None
            Me.PicAdd.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub

    '*** END CHANGE PICTURE BOX BORDER ***

    '*** BEGIN PICTURE BOX MOUSE LEAVE CHANGE BORDER ***
    '*** PICSAVE ***
    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            Me.PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    '*** PICADD ***
    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            Me.PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    '*** PICDELETE ***
    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            Me.PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch ex As Exception

        End Try
    End Sub
    '*** END PICTURE BOX MOUSE LEAVE CHANGE BORDER ***

    '*** BEGIN CLOSE FORM ***
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' After Dispose, the next use of the default instance makes a new form. That form reloads
        ' the list and copies the customer ID again.
        Dispose()
        '*************************************************************************
        '
        ' DISPOSE REMOVES EVERTHING ON THE FORM FROM MEMORY AND SET TO NOTHING
        ' WHEN USING DISPOSE THE FORM CAN NOT BE ACCESSED AGAIN UNLESS IT IS
        ' RESTARTED (LOADED) AGAIN

        '**************************************************************************
    End Sub
    '*** END CLOSE FORM *** 

End Class
