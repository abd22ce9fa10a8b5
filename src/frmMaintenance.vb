''' <summary>
''' Shows a customer's inventory in one of three grids and, under it, the maintenance log for the
''' selected item, and saves log changes back through the shared DataDemonDataSet. Two check boxes
''' work as exclusive options: equipment inventory, member inventory, or neither, which shows the
''' combined InventoryMaint grid. Each option refills its own table, filtered by GlobalCustomerID.
''' Selecting a row in any of the three grids stores its EquipmentID in CurrentSelectedEquipmentID
''' and refills the EquipmentMaint log for it, and Save reuses that ID to reload the log after
''' writing. Edit permission copied from frmLogin decides whether the Save, Add and Delete icons
''' show, whether Save and closing write changes, and whether Add or a log double-click sets
''' AddNewMaintenance and opens frmEditEquipmentMaintenance.
''' </summary>
Public Class frmMaintenance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run once, when this form object is created, so these copies from frmLogin
    ''' do not follow later changes made there.
    ''' </summary>
    Friend EquipmentMaintButtonEdit As Boolean = frmLogin.EquipmentMaintButtonEdit
    Friend CurrentItemIndex As Integer
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Passed as the customer filter to every Fill in this form, so all grids and the log hold only
    ''' that customer's rows.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID 'FD specific global login variable
    ''' <summary>
    ''' Written only here, just before each Show of frmEditEquipmentMaintenance: True from the Add
    ''' icon and False from a log double-click.
    ''' </summary>
    Friend AddNewMaintenance As Boolean = False
    ''' <summary>
    ''' Holds the EquipmentID cell value from the last selected inventory row, or String.Empty when
    ''' no row could be read. It is typed Object because it takes the cell value as is, and Save
    ''' checks it with IsNumeric before reusing it.
    ''' </summary>
    Friend CurrentSelectedEquipmentID As Object = String.Empty
    Private Sub frmMaintenance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try


            'If no maintenance button edit permission then set these objects to read only
            If EquipmentMaintButtonEdit = False Then
                EquipmentMaintLabel.Text = "Equipment Maintenance (Read Only)"
                PicSaveMaintenance.Visible = False
                lblSaveMaintenance.Visible = False
                PicAddMaintenance.Visible = False
                lblAddMaintenance.Visible = False
                PicDeleteMaintenance.Visible = False
                lblDeleteMaintenance.Visible = False
            Else
                EquipmentMaintLabel.Text = "Equipment Maintenance"
                PicSaveMaintenance.Visible = True
                lblSaveMaintenance.Visible = True
                PicAddMaintenance.Visible = True
                lblAddMaintenance.Visible = True
                PicDeleteMaintenance.Visible = True
                lblDeleteMaintenance.Visible = True
            End If

            Cursor = Cursors.WaitCursor


            EquipmentInventoryDataGridView.EnableHeadersVisualStyles = False
            EquipmentInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            MemberInventoryDataGridView.EnableHeadersVisualStyles = False
            MemberInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            InventoryMaintDataGridView.EnableHeadersVisualStyles = False
            InventoryMaintDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            TblEquipmentMaintLogDataGridView.EnableHeadersVisualStyles = False
            TblEquipmentMaintLogDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            ' Column 0 of the log uses the short date format "d" and column 4 the currency format
            ' "c". Both are indexes into the designer's column order, so reordering the columns
            ' moves the formatting.
            TblEquipmentMaintLogDataGridView.Columns(0).DefaultCellStyle.Format = "d"
            TblEquipmentMaintLogDataGridView.Columns(4).DefaultCellStyle.Format = "c"

            ' Only InventoryMaint is filled on load; EquipmentInventory and MemberInventory are
            ' filled only when their box is checked.
            Me.InventoryMaintTableAdapter.Fill(DataDemonDataSet.InventoryMaint, GlobalCustomerID)
            frmMainMenu.lblMaintenance.Text = "Maintenance"
            EquipmentInventoryDataGridView.Focus()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both boxes' CheckedChanged alongside each box's own handler, and acts only once both
    ''' boxes are unchecked. For example, unchecking Equipment while Member is off shows the
    ''' InventoryMaint grid again and refills it. Checking Member while Equipment is on unchecks
    ''' Equipment, whose change event also reaches here, but Member is checked, so nothing happens.
    ''' </summary>
    Private Sub InventoryCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles MemberInventoryCheckBox.CheckedChanged, EquipmentInventoryCheckBox.CheckedChanged
        Try


            If EquipmentInventoryCheckBox.Checked = False And MemberInventoryCheckBox.Checked = False Then
                InventoryMaintDataGridView.Visible = True
                EquipmentInventoryDataGridView.Visible = False
                MemberInventoryDataGridView.Visible = False
                Me.InventoryMaintTableAdapter.Fill(DataDemonDataSet.InventoryMaint, GlobalCustomerID)
            End If
        Catch
        End Try
    End Sub
    Private Sub EquipmentInventoryCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles EquipmentInventoryCheckBox.CheckedChanged
        Try
            ' Unchecking the other box raises its CheckedChanged. That box's own handler does
            ' nothing because it is now unchecked, and the shared handler does nothing because
            ' this box is checked, so no other grid switch competes with the one below.
            If EquipmentInventoryCheckBox.Checked = True Then

                'If the box is checked unselect Member Inventory option
                MemberInventoryCheckBox.Checked = False

                'Change datagrid visibility
                EquipmentInventoryDataGridView.Visible = True
                MemberInventoryDataGridView.Visible = False
                InventoryMaintDataGridView.Visible = False
                Me.EquipmentInventoryTableAdapter.Fill(DataDemonDataSet.EquipmentInventory, GlobalCustomerID)

            End If
        Catch
        End Try
    End Sub

    Private Sub MemberInventoryCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles MemberInventoryCheckBox.CheckedChanged
        Try
            If MemberInventoryCheckBox.Checked = True Then

                'If the box is checked unselect Equipment Inventory option
                EquipmentInventoryCheckBox.Checked = False

                'Change datagrid visibility
                MemberInventoryDataGridView.Visible = True
                EquipmentInventoryDataGridView.Visible = False
                InventoryMaintDataGridView.Visible = False
                Me.MemberInventoryTableAdapter.Fill(DataDemonDataSet.MemberInventory, GlobalCustomerID)
            End If
        Catch
        End Try
    End Sub
    Private Sub TblInventoryDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles EquipmentInventoryDataGridView.SelectionChanged
        Try
            'Returns correct query for current selected maintenance information from dependent tables (tblEquipmentMaint & tblsupplemental location list)
            Dim i As Integer = EquipmentInventoryDataGridView.CurrentRow.Index
            ' Cell 4 is the EquipmentID column in this grid's Columns order, so adding or moving
            ' columns in the designer changes which value is read. If CurrentRow is Nothing (empty
            ' grid), the Catch clears the log and the selection so neither stays on the previous item.
            CurrentSelectedEquipmentID = EquipmentInventoryDataGridView(4, i).Value
            Me.EquipmentMaintTableAdapter.FillByEquipmentID(DataDemonDataSet.EquipmentMaint, GlobalCustomerID, CurrentSelectedEquipmentID)
        Catch
            CurrentSelectedEquipmentID = String.Empty
            Me.DataDemonDataSet.EquipmentMaint.Clear()
        End Try
    End Sub
    Private Sub MemberInventoryDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles MemberInventoryDataGridView.SelectionChanged
        Try
            'Returns correct query for current selected maintenance information from dependent tables (tblEquipmentMaint & member inventory)
            Dim i As Integer = MemberInventoryDataGridView.CurrentRow.Index
            ' The member grid keeps EquipmentID in cell 5 rather than 4. As with the equipment
            ' grid, changing its designer columns changes which value is read.
            CurrentSelectedEquipmentID = MemberInventoryDataGridView(5, i).Value
            Me.EquipmentMaintTableAdapter.FillByEquipmentID(DataDemonDataSet.EquipmentMaint, GlobalCustomerID, CurrentSelectedEquipmentID)
        Catch
            ' A failing FillByEquipmentID also lands here, so a load error shows up as an empty
            ' log with no message.
            CurrentSelectedEquipmentID = String.Empty
            Me.DataDemonDataSet.EquipmentMaint.Clear()
        End Try
    End Sub
    Private Sub InventoryMaintDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles InventoryMaintDataGridView.SelectionChanged
        Try
            'Returns correct query for current selected maintenance information from dependent tables (tblEquipmentMaint & tblsupplemental location list)
            Dim i As Integer = InventoryMaintDataGridView.CurrentRow.Index
            ' The combined grid keeps EquipmentID in cell 4, like the equipment grid.
            CurrentSelectedEquipmentID = InventoryMaintDataGridView(4, i).Value
            Me.EquipmentMaintTableAdapter.FillByEquipmentID(DataDemonDataSet.EquipmentMaint, GlobalCustomerID, CurrentSelectedEquipmentID)
        Catch
            CurrentSelectedEquipmentID = String.Empty
            Me.DataDemonDataSet.EquipmentMaint.Clear()
        End Try
    End Sub
    Private Sub PicSaveMaintenance_Click(sender As Object, e As EventArgs) Handles PicSaveMaintenance.Click
        Try
            'FD update user permissions for maintenance readonly
            If EquipmentMaintButtonEdit Then
                Cursor = Cursors.WaitCursor
                ' Validate pushes the value still in the focused editor into its binding, and
                ' EndEdit then commits the current log row to the DataTable. Skipping either would
                ' leave the last typed change out of UpdateAll.
                Me.Validate()
                Me.EquipmentMaintBindingSource.EndEdit()
                ' UpdateAll writes the pending inserts, updates and deletes of every
                ' DataDemonDataSet table the manager has an adapter for, not only the log.
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                ' The refill uses the EquipmentID selected in whichever grid is showing. It is
                ' skipped when that value is empty or not numeric.
                If IsNumeric(CurrentSelectedEquipmentID) = True Then
                    Me.EquipmentMaintTableAdapter.FillByEquipmentID(Me.DataDemonDataSet.EquipmentMaint, GlobalCustomerID, CurrentSelectedEquipmentID)
                End If
                Cursor = Cursors.Default
                ' The beep is the only sign of success; a failure shows a Save Error box instead.
                Beep()
            End If
        Catch ex As Exception
            Try
                Cursor = Cursors.Default
                ' The inner Try keeps an error raised while cancelling or reporting from escaping
                ' the handler.
                Me.EquipmentMaintBindingSource.CancelEdit()
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    Private Sub PicDeleteMaintenance_Click(sender As Object, e As EventArgs) Handles PicDeleteMaintenance.Click
        Try
            If MessageBox.Show("Would you like to delete selected maintenance item ?", "DELETE MAINTENANCE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent marks the selected log row for deletion in the dataset, and
                ' UpdateAll then deletes it in the database. With an empty log there is no current
                ' item, so RemoveCurrent throws, nothing is removed, and the message appears under
                ' Delete Error.
                Me.EquipmentMaintBindingSource.RemoveCurrent()
                Me.Validate()
                Me.EquipmentMaintBindingSource.EndEdit()
                ' As with Save, any other pending changes in the dataset are written together with
                ' the delete.
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicAddMaintenance_Click(sender As Object, e As EventArgs) Handles PicAddMaintenance.Click
        Try
            If EquipmentMaintButtonEdit = True Then
                AddNewMaintenance = True
                ' Show opens the form modelessly, so this form stays usable while the edit form is
                ' open.
                frmEditEquipmentMaintenance.Show()
            End If
        Catch
        End Try
    End Sub

    Private Sub TblEquipmentMaintLogDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblEquipmentMaintLogDataGridView.CellDoubleClick
        Try
            ' Double-clicking a log cell opens the same form as Add but with AddNewMaintenance
            ' False, and it does nothing without edit permission.
            If EquipmentMaintButtonEdit = True Then
                AddNewMaintenance = False
                frmEditEquipmentMaintenance.Show()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handling DataError stops the grid from showing its default error dialog, and CancelEdit
    ''' rolls back the current row's pending edit so the rejected value is dropped instead of kept.
    ''' </summary>
    Private Sub DataGridView_DataError2(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MemberInventoryDataGridView.DataError
        Try
            Me.MemberInventoryBindingSource.CancelEdit()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same handling for the equipment grid, through its own binding source.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles EquipmentInventoryDataGridView.DataError
        Try
            Me.EquipmentInventoryBindingSource.CancelEdit()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same handling for the combined InventoryMaint grid.
    ''' </summary>
    Private Sub DataGridView_DataError1(sender As Object, e As DataGridViewDataErrorEventArgs) Handles InventoryMaintDataGridView.DataError
        Try
            Me.InventoryMaintBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Saves every pending change regardless of EquipmentMaintButtonEdit, then opens the report
    ''' modally. A failing UpdateAll jumps to the Catch, so the report is only shown after a
    ''' successful save.
    ''' </summary>
    Private Sub PicPrint_Click(sender As Object, e As EventArgs) Handles PicPrint.Click
        Try
            Me.Validate()
            Me.EquipmentMaintBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            frmEquipmentMaintenanceReportViewer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Each icon's MouseEnter outlines that icon and clears the other three, so at most one of the
    ''' four has a border at a time.
    ''' </summary>
    Private Sub PicSaveMaintenance_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSaveMaintenance.MouseEnter
        Try
            Me.PicSaveMaintenance.BorderStyle = BorderStyle.FixedSingle
            Me.PicAddMaintenance.BorderStyle = BorderStyle.None
            Me.PicDeleteMaintenance.BorderStyle = BorderStyle.None
            Me.PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicAddMaintenance_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddMaintenance.MouseEnter
        Try
            Me.PicSaveMaintenance.BorderStyle = BorderStyle.None
            Me.PicAddMaintenance.BorderStyle = BorderStyle.FixedSingle
            Me.PicDeleteMaintenance.BorderStyle = BorderStyle.None
            Me.PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicDEleteMaintenance_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDeleteMaintenance.MouseEnter
        Try
            Me.PicSaveMaintenance.BorderStyle = BorderStyle.None
            Me.PicAddMaintenance.BorderStyle = BorderStyle.None
            Me.PicDeleteMaintenance.BorderStyle = BorderStyle.FixedSingle
            Me.PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicPrint_Mouse_Enter(sender As Object, e As EventArgs) Handles PicPrint.MouseEnter
        Try
            Me.PicSaveMaintenance.BorderStyle = BorderStyle.None
            Me.PicAddMaintenance.BorderStyle = BorderStyle.None
            Me.PicDeleteMaintenance.BorderStyle = BorderStyle.None
            Me.PicPrint.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub frmMaintenance_Closing(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            Cursor = Cursors.WaitCursor
            ' Changes are saved on close only with edit permission. A failed save is shown, and
            ' Cancel is never set, so the form always closes.
            If EquipmentMaintButtonEdit Then
                Me.Validate()
                Me.EquipmentMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
