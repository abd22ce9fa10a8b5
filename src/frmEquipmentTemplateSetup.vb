''' <summary>
''' Lets a user manage equipment inspection templates: choosing a group in the combo box lists that
''' customer's inspections, and clicking an inspection lists its items in the second grid. The
''' Friend fields hold the current group, inspection name, IDs and add/edit flags, and they are set
''' before frmEditEquipmentInspections or frmEditInspectionList is opened modally. Deletes mark rows
''' in the shared DataDemonDataSet, then a save writes every pending change through
''' TableAdapterManager and reloads the affected grid. The order of use is: pick a group, then click
''' an inspection, then work on its items. The add-item button refuses to open its dialog until both
''' group and inspection are chosen.
''' </summary>
Public Class frmEquipmentTemplateSetup

    ''' <summary>
    ''' These three values are read from frmLogin once, when this form is constructed. Changes made
    ''' to frmLogin later are not seen here. Friend scope lets other forms in the same assembly read
    ''' them.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend EquipmentMaintButtonEdit As Boolean = frmLogin.EquipmentMaintButtonEdit

    ''' <summary>
    ''' SelectedLocationID comes from column 0 of the inspection grid and SelectedInspectionID from
    ''' column 0 of the item grid. Each is set when a row in its grid is clicked. Both stay 0 until
    ''' that happens.
    ''' </summary>
    Friend SelectedLocationID As Integer = 0
    Friend SelectedInspectionID As Integer = 0
    Friend SelectedItemID As Integer = 0
    ''' <summary>
    ''' Each flag is set just before its edit dialog opens: True means a new record is being added
    ''' and False means an existing one is being edited.
    ''' </summary>
    Friend AddNewInspection As Boolean = False
    Friend AddNewItem As Boolean = False
    Friend SelectedGroup As String = String.Empty
    ''' <summary>
    ''' Holds the inspection name from column 4 of the inspection grid, which is also the template
    ''' key passed to FillByTemplate. An empty value means no inspection is chosen, and the add-item
    ''' button checks for this.
    ''' </summary>
    Friend SelectedInspection As String = String.Empty

    Private Sub frmEquipmentTemplateSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Header visual styles must be turned off, or the grid draws its themed header and
            ' ignores the orange BackColor.
            EquipmentInspectionListDataGridView.EnableHeadersVisualStyles = False
            EquipmentInspectionListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            EquipmentInspectionTemplateListDataGridView.EnableHeadersVisualStyles = False
            EquipmentInspectionTemplateListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Page", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SelectGroupComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SelectGroupComboBox.SelectedIndexChanged

        ' Clearing the inspection makes the add-item button refuse to open until an inspection
        ' from the newly chosen group is clicked.
        SelectedInspection = String.Empty

        FillInspectionDatagrid()

    End Sub

    Sub FillInspectionDatagrid()
        Try
            Cursor = Cursors.WaitCursor
            ' Reloads the item table with 0 for both filter arguments instead of the customer and
            ' inspection, so the item grid stops showing items for an inspection from the previous
            ' group.
            EquipmentInspectionTemplateListTableAdapter.FillByTemplate(DataDemonDataSet.EquipmentInspectionTemplateList, 0, 0)
            EquipmentInspectionTemplateListDataGridView.ClearSelection()

            SelectedGroup = SelectGroupComboBox.Text
            ' Lists this customer's inspections whose equipment type matches the combo box text.
            ' For example, choosing the group "Pumps" loads only rows of that type.
            EquipmentInspectionListTableAdapter.FillByEquipmentType(DataDemonDataSet.EquipmentInspectionList, GlobalCustomerID, SelectedGroup)
            EquipmentInspectionListDataGridView.ClearSelection()

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Inspections", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every cell click, and the selected row is read from CurrentRow. If a value cannot be
    ''' converted to its field's type, the error goes to the message box and the item grid is not
    ''' reloaded.
    ''' </summary>
    Private Sub EquipmentInspectionListDataGridView_SelectionChanged(sender As Object, e As DataGridViewCellEventArgs) Handles EquipmentInspectionListDataGridView.CellClick
        Try
            Cursor = Cursors.WaitCursor
            Dim SelectedRowIndex = EquipmentInspectionListDataGridView.CurrentRow.Index
            SelectedInspection = EquipmentInspectionListDataGridView.Rows(SelectedRowIndex).Cells(4).Value
            SelectedLocationID = EquipmentInspectionListDataGridView.Rows(SelectedRowIndex).Cells(0).Value
            FillIspectionItemGatagrid()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Inspection List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub FillIspectionItemGatagrid()
        Try
            Cursor = Cursors.WaitCursor
            ' Filters the item table by the customer and by the inspection name taken from column
            ' 4 of the clicked row.
            EquipmentInspectionTemplateListTableAdapter.FillByTemplate(DataDemonDataSet.EquipmentInspectionTemplateList, GlobalCustomerID, SelectedInspection)
            EquipmentInspectionTemplateListDataGridView.ClearSelection()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Inspection Items", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Any failure here only resets the cursor, so SelectedInspectionID keeps its previous value.
    ''' </summary>
    Private Sub EquipmentInspectionTemplateListDataGridView_SelectionChanged(sender As Object, e As DataGridViewCellEventArgs) Handles EquipmentInspectionTemplateListDataGridView.CellClick
        Try
            Cursor = Cursors.WaitCursor
            Dim SelectedRowIndex = EquipmentInspectionTemplateListDataGridView.CurrentRow.Index
            SelectedInspectionID = EquipmentInspectionTemplateListDataGridView.Rows(SelectedRowIndex).Cells(0).Value
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub PicSaveLocation_Click(sender As Object, e As EventArgs) Handles PicSaveLocation.Click
        Beep()
    End Sub

    Private Sub PicSaveListItem_Click(sender As Object, e As EventArgs) Handles PicSaveListItem.Click
        Beep()
    End Sub

    Private Sub PicAddLocation_Click(sender As Object, e As EventArgs) Handles PicAddLocation.Click
        Try
            Cursor = Cursors.WaitCursor
            SelectedGroup = SelectGroupComboBox.Text
            ' With no group chosen, the method warns and returns before the add flag is set or the
            ' dialog is opened.
            If SelectedGroup = String.Empty Then
                Cursor = Cursors.Default
                MessageBox.Show("Group selection box can not be blank", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            AddNewInspection = True
            frmEditEquipmentInspections.ShowDialog()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub EquipmentInspectionListDataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles EquipmentInspectionListDataGridView.CellDoubleClick
        ' A negative row index means the header was double-clicked, and that case is ignored.
        If e.RowIndex < 0 Then Exit Sub
        Try
            Cursor = Cursors.WaitCursor
            SelectedGroup = SelectGroupComboBox.Text
            If SelectedGroup = String.Empty Then
                Cursor = Cursors.Default
                MessageBox.Show("Inspection selection box can not be blank", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' Opens the same dialog as the add button, but with the flag False so it is treated as
            ' an edit.
            AddNewInspection = False
            frmEditEquipmentInspections.ShowDialog()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub PicDeleteLocation_Click(sender As Object, e As EventArgs) Handles PicDeleteLocation.Click
        Try
            If MessageBox.Show("Would you Like To delete selected item(s) ?", "DELETE INSPECTION", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

                ' Deleting a row's bound item only marks its DataRow deleted. The database row goes only
                ' when the save below runs UpdateAll. This grid has MultiSelect off, so at most
                ' one row is removed.
                For Each row As DataGridViewRow In EquipmentInspectionListDataGridView.SelectedRows
                    CType(row.DataBoundItem, DataRowView).Delete()
                Next

                SaveInspection()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Also called after a delete in the inspection grid. It writes every pending change in the
    ''' data set, then reloads the inspection list for the group shown in the combo box.
    ''' </summary>
    Private Sub SaveInspection()
        Try
            Cursor = Cursors.WaitCursor
            ' This local hides the field of the same name, so the reload uses the combo box text
            ' and the field keeps its value.
            Dim SelectedGroup As String = SelectGroupComboBox.Text
            ' Validate commits any cell still being edited, and EndEdit moves the binding source's
            ' current edit into its DataRow. Without these two steps, UpdateAll would not see that
            ' pending edit.
            Me.Validate()
            Me.EquipmentInspectionListBindingSource.EndEdit()
            ' UpdateAll sends inserts, updates and deletes for every table in the data set, not
            ' only this one. If it throws, the reload is skipped and the message box reports the
            ' error.
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            EquipmentInspectionListTableAdapter.FillByEquipmentType(DataDemonDataSet.EquipmentInspectionList, GlobalCustomerID, SelectedGroup)
            EquipmentInspectionListDataGridView.ClearSelection()

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Saving Inspections", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAddListItem_Click(sender As Object, e As EventArgs) Handles PicAddListItem.Click
        Try
            Cursor = Cursors.WaitCursor
            SelectedGroup = SelectGroupComboBox.Text
            If SelectedGroup = String.Empty Then
                Cursor = Cursors.Default
                MessageBox.Show("Group selection box can not be blank", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' Items belong to an inspection, so one must be chosen first. A change of group clears
            ' this value.
            If SelectedInspection = String.Empty Then
                Cursor = Cursors.Default
                MessageBox.Show("Inspection needs to be selected", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            AddNewItem = True
            frmEditInspectionList.ShowDialog()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub EquipmentInspectionTemplateListDataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles EquipmentInspectionTemplateListDataGridView.CellDoubleClick
        ' The first click of a double-click already raised CellClick, which set
        ' SelectedInspectionID for this row before the dialog opens.
        If e.RowIndex < 0 Then Exit Sub
        Try
            Cursor = Cursors.WaitCursor
            AddNewItem = False
            frmEditInspectionList.ShowDialog()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub PicDeleteItem_Click(sender As Object, e As EventArgs) Handles PicDeleteListItem.Click
        Try
            If MessageBox.Show("Would you Like To delete selected item(s) ?", "DELETE ITEM", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

                ' Each selected item row is only marked deleted here. SaveItemData then writes the
                ' deletions to the database.
                For Each row As DataGridViewRow In EquipmentInspectionTemplateListDataGridView.SelectedRows
                    CType(row.DataBoundItem, DataRowView).Delete()
                Next

                SaveItemData()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SaveItemData()
        Try
            Cursor = Cursors.WaitCursor
            Me.Validate()
            Me.EquipmentInspectionTemplateListBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            ' The items are reloaded using column 4 of the inspection grid's current row, not
            ' SelectedInspection. If that grid has no current row, an exception is raised after
            ' UpdateAll has already written the changes. In that case the error message appears
            ' even though the save itself succeeded.
            Dim SelectedRowIndex = EquipmentInspectionListDataGridView.CurrentRow.Index
            Dim SelectedTemplate As String = EquipmentInspectionListDataGridView.Rows(SelectedRowIndex).Cells(4).Value
            EquipmentInspectionTemplateListTableAdapter.FillByTemplate(DataDemonDataSet.EquipmentInspectionTemplateList, GlobalCustomerID, SelectedTemplate)
            EquipmentInspectionTemplateListDataGridView.ClearSelection()

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Saving Inspections", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Each MouseEnter handler gives its own picture a single border and removes the border from
    ''' the other five, so at most one of the six is outlined. Nothing here clears the border when
    ''' the pointer leaves, so it stays until another of the six is entered.
    ''' </summary>
    Private Sub PicSaveLocation_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSaveLocation.MouseEnter
        Try
            PicSaveLocation.BorderStyle = BorderStyle.FixedSingle
            PicAddLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicSaveListItem.BorderStyle = BorderStyle.None
            PicAddListItem.BorderStyle = BorderStyle.None
            PicDeleteListItem.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub PicAddLocation_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddLocation.MouseEnter
        Try
            PicAddLocation.BorderStyle = BorderStyle.FixedSingle
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicSaveListItem.BorderStyle = BorderStyle.None
            PicAddListItem.BorderStyle = BorderStyle.None
            PicDeleteListItem.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDeleteLocation.MouseEnter
        Try
            PicDeleteLocation.BorderStyle = BorderStyle.FixedSingle
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicAddLocation.BorderStyle = BorderStyle.None
            PicSaveListItem.BorderStyle = BorderStyle.None
            PicAddListItem.BorderStyle = BorderStyle.None
            PicDeleteListItem.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub PicSaveLocation_Mouse_Enter2(sender As Object, e As EventArgs) Handles PicSaveListItem.MouseEnter
        Try
            PicSaveListItem.BorderStyle = BorderStyle.FixedSingle
            PicAddLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicAddListItem.BorderStyle = BorderStyle.None
            PicDeleteListItem.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub PicAddLocation_Mouse_Enter2(sender As Object, e As EventArgs) Handles PicAddListItem.MouseEnter
        Try
            PicAddListItem.BorderStyle = BorderStyle.FixedSingle
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicSaveListItem.BorderStyle = BorderStyle.None
            PicAddLocation.BorderStyle = BorderStyle.None
            PicDeleteListItem.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub PicDElete_Mouse_Enter2(sender As Object, e As EventArgs) Handles PicDeleteListItem.MouseEnter
        Try
            PicDeleteListItem.BorderStyle = BorderStyle.FixedSingle
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicAddLocation.BorderStyle = BorderStyle.None
            PicSaveListItem.BorderStyle = BorderStyle.None
            PicAddListItem.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
        Catch

        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' Disposes the form and its controls once it has closed, so the form cannot be shown again
        ' afterwards.
        Dispose()
    End Sub
End Class
