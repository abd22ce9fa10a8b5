''' <summary>
''' A dialog for editing one inspection item of an equipment template, or for adding new items to
''' it. On load it either fills the dataset with the selected item for this customer, or starts a
''' blank row filled in with the customer ID and template name. Add writes the row, refreshes the
''' setup form's grid and starts another blank row. Save does the same and then closes. The setup
''' form stays disabled while this dialog is open and is shown and enabled again when it closes.
''' </summary>
Public Class frmEditInspectionList
    ''' <summary>
    ''' These fields are copied from the login and setup forms once, when this form is created, so
    ''' later changes there are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend AddNewItem As Boolean = frmEquipmentTemplateSetup.AddNewItem
    Friend SelectedInspection As String = frmEquipmentTemplateSetup.SelectedInspection
    Friend SelectedInspectionItemID As Integer = frmEquipmentTemplateSetup.SelectedInspectionID
    Private Sub frmEditInspectionList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Only the FormClosed handler turns this back on.
            frmEquipmentTemplateSetup.Enabled = False

            If AddNewItem = False Then
                ' CInt throws if the customer ID is not numeric. The Catch reports that as a load
                ' error.
                Me.EquipmentInspectionTemplateListTableAdapter.FillByInspectionID(Me.DataDemonDataSet.EquipmentInspectionTemplateList, CInt(GlobalCustomerID), SelectedInspectionItemID)

            Else
                ' Clears any filter before the new row is added.
                EquipmentInspectionTemplateListBindingSource.RemoveFilter()
                EquipmentInspectionTemplateListBindingSource.AddNew()
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                TemplateTextBox.Text = SelectedInspection
                InspectionItemTextBox.Text = ""
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Inspections List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    'PicButton Events
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            ' An empty item name means nothing is saved. Text that is only spaces still passes
            ' this check.
            If InspectionItemTextBox.Text = "" Then Exit Sub
            Validate()
            ' The order matters: Validate pushes control edits into the row, and EndEdit commits
            ' the row to the table. Without these steps, UpdateAll would not see the pending new
            ' row.
            EquipmentInspectionTemplateListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)

            ' The refresh runs after the database write, so the grid shows the saved item.
            frmEquipmentTemplateSetup.FillIspectionItemGatagrid()

            ' Starts the next blank row so several items can be entered in a row.
            EquipmentInspectionTemplateListBindingSource.RemoveFilter()
            EquipmentInspectionTemplateListBindingSource.AddNew()
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
            TemplateTextBox.Text = SelectedInspection
            InspectionItemTextBox.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSaveInventory_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            If InspectionItemTextBox.Text = "" Then Exit Sub
            Validate()
            EquipmentInspectionTemplateListBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            frmEquipmentTemplateSetup.FillIspectionItemGatagrid()
            Beep()
            ' Closing runs frm_Close, which re-enables the setup form.
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' Only the button under the mouse gets a border.
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicAddInventory_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' Drops the uncommitted row, such as the blank one left by Add, so closing without
            ' saving writes nothing.
            EquipmentInspectionTemplateListBindingSource.CancelEdit()
        Catch
        End Try

        Try
            frmEquipmentTemplateSetup.Show()
            frmEquipmentTemplateSetup.Enabled = True
            ' The form is disposed here on close.
            MyBase.Dispose()
        Catch
        End Try
    End Sub

End Class
