''' <summary>
''' Adds or edits equipment inspection template rows for the current customer and location, taking
''' its connection string, customer ID, location ID, add-mode flag and equipment group from fields
''' of the login and setup forms when this form is created. On load it disables the setup form, then
''' either fills the inspection list for that customer and location or starts a new row with the
''' customer ID, group and station "1" already filled in. Saving writes the dataset to the database,
''' refreshes the setup form's grid and closes. Closing drops any uncommitted edit and re-enables
''' and shows the setup form.
''' </summary>
Public Class frmEditEquipmentInspections
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend SelectedLocationID As Integer = frmEquipmentTemplateSetup.SelectedLocationID
    Friend SelectedInspectionID As Integer = 0
    Friend AddNewInspection As Boolean = frmEquipmentTemplateSetup.AddNewInspection
    Friend AddNewItem As Boolean = False
    Friend SelectedGroup As String = frmEquipmentTemplateSetup.SelectedGroup
    Private Sub frmEditEquipmentInspections_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Cursor = Cursors.WaitCursor
            frmEquipmentTemplateSetup.Enabled = False
            If AddNewInspection = False Then
                ' CInt throws on a non-numeric customer ID, and the Catch below then reports the
                ' error with a message box.
                Me.EquipmentInspectionListTableAdapter.FillByLocationID(Me.DataDemonDataSet.EquipmentInspectionList, CInt(GlobalCustomerID), SelectedLocationID)
            Else
                Me.EquipmentInspectionListBindingSource.RemoveFilter()
                Me.EquipmentInspectionListBindingSource.AddNew()
                Me.Customers_CustomerIDTextBox.Text = GlobalCustomerID
                Me.EquipmentTypeTextBox.Text = SelectedGroup
                Me.TemplateTextBox.Text = ""
                Me.EquipmentDescriptionTextBox.Text = ""
                Me.StationTextBox.Text = "1"
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Inspections", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicSaveInventory_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' If either field is empty the click does nothing: nothing is saved, no message is
            ' shown and the form stays open.
            If EquipmentDescriptionTextBox.Text = "" Or TemplateTextBox.Text = "" Then
                Exit Sub
            End If
            ' Validate and EndEdit push the control values into the current row first, so that
            ' UpdateAll sends those changes to the database.
            Validate()
            Me.EquipmentInspectionListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The setup grid is reloaded before closing so that the saved row shows up there.
            frmEquipmentTemplateSetup.FillInspectionDatagrid()
            Beep()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    Private Sub PicSaveFitTest_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
        Catch

        End Try
    End Sub
    Private Sub PicSaveFitTest_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            PicSave.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' After a save, EndEdit has already committed the row, so this only drops edits from a
            ' close without saving.
            Me.EquipmentInspectionListBindingSource.CancelEdit()
        Catch

        End Try
        Try
            frmEquipmentTemplateSetup.Show()
            ' This runs whether or not a save happened, and it is the only place the setup form is
            ' enabled again after load disabled it.
            frmEquipmentTemplateSetup.Enabled = True
            Me.Dispose()
        Catch

        End Try
    End Sub

End Class
