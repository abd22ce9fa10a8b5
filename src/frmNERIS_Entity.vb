''' <summary>
''' The NERIS department entity: the department's NERIS_core_mod_entity_fd row, its stations
''' (NERIS_station), the units of the selected station (NERIS_Unit) and the fire, EMS and
''' investigation services it offers. Units are edited in frmNERIS_EditUnits and services are
''' picked in frmNERIS_SelectionList, which both read the fields below.
''' </summary>
Public Class frmNERIS_Entity
    ''' <summary>
    ''' Both values are copied from frmLogin when this form is constructed, so a later change to
    ''' frmLogin's fields is not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' The customer id is kept as text and passed through CInt on every fill and remove call. A
    ''' value that is not numeric makes those calls throw into their Catch blocks.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' station_nuid of the selected station, read by frmNERIS_EditUnits and
    ''' frmNERIS_SelectionList.
    ''' </summary>
    Friend StationId As String = String.Empty
    ''' <summary>
    ''' AddUnit and UnitId are set together before each ShowDialog of frmNERIS_EditUnits. A new unit
    ''' gets True with an empty UnitId, and an edit gets False with the first cell of the selected
    ''' unit row.
    ''' </summary>
    Friend AddUnit As Boolean = False
    ''' <summary>
    ''' DeleteUnitButton_Click also sets UnitId, so after a delete it holds the removed unit's id
    ''' until the next add or edit overwrites it.
    ''' </summary>
    Friend UnitId As String = String.Empty
    ''' <summary>
    ''' The grid a selection list was opened for, and its Tag, the NERIS_TypeList type that the
    ''' list shows.
    ''' </summary>
    Friend ControlsName As String = String.Empty
    Friend ControlsTag As String = String.Empty

    ''' <summary>
    ''' The order matters: the entity row comes first, then stations, then SetStationId, which loads
    ''' units for the current station, then the three service lists.
    ''' </summary>
    Private Sub frmNERIS_Entity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Cursor = Cursors.WaitCursor
            ' Rows are filled for the logged-in customer only.
            Me.NERIS_core_mod_entity_fdTableAdapter.Fill(Me.DataDemonDataSet.NERIS_core_mod_entity_fd, CInt(GlobalCustomerID))
            ' A department without an entity row gets a new one, saved with PicSave.
            If NERIS_core_mod_entity_fdBindingSource.Count = 0 Then
                ' AddNew makes the new row current. ResetCurrentItem then makes the bound controls
                ' show the preset customer id.
                Dim entityRow = CType(NERIS_core_mod_entity_fdBindingSource.AddNew(), DataRowView)
                entityRow("Customers_CustomerID") = CInt(GlobalCustomerID)
                NERIS_core_mod_entity_fdBindingSource.ResetCurrentItem()
            End If
            ' SetStationId is called explicitly after this fill, so units match the current
            ' station even if CurrentChanged did not fire during the fill.
            Me.NERIS_stationTableAdapter.Fill(Me.DataDemonDataSet.NERIS_station, CInt(GlobalCustomerID))
            SetStationId()
            Load_fd_serv()
            Load_ems_serv()
            Load_invest_serv()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the id of the station the grid points at and loads its units.
    ''' </summary>
    Private Sub SetStationId()
        ' With no stations, StationId becomes empty. Load_Units then clears the unit table instead
        ' of filling it, and the station delete and add unit buttons do nothing.
        If NERIS_stationBindingSource.Current Is Nothing Then
            StationId = String.Empty
        Else
            ' A row added but not yet saved has a DBNull station_nuid, and DBNull.ToString gives
            ' an empty string, so such a station is treated like no station.
            StationId = CType(NERIS_stationBindingSource.Current, DataRowView).Item("station_nuid").ToString
        End If
        Load_Units()
    End Sub

    ''' <summary>
    ''' Every change of current station reloads its units: navigation, a refill, an added row or a
    ''' delete. Load_Units reports its own errors, so nothing is shown from here.
    ''' </summary>
    Private Sub NERIS_stationBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles NERIS_stationBindingSource.CurrentChanged
        Try
            SetStationId()
        Catch
        End Try
    End Sub

    Friend Sub Load_Units()
        Try
            ' For example, an empty StationId clears the grid, while "12" fills units for this
            ' customer and station 12.
            If StationId = String.Empty Then
                Me.DataDemonDataSet.NERIS_Unit.Clear()
            Else
                Me.NERIS_UnitTableAdapter.Fill(Me.DataDemonDataSet.NERIS_Unit, CInt(GlobalCustomerID), CInt(StationId))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Friend Sub Load_fd_serv()
        Try
            Me.NERIS_rel_dept_fd_servTableAdapter.Fill(Me.DataDemonDataSet.NERIS_rel_dept_fd_serv, CInt(GlobalCustomerID))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Friend Sub Load_ems_serv()
        Try
            Me.NERIS_rel_dept_ems_servTableAdapter.Fill(Me.DataDemonDataSet.NERIS_rel_dept_ems_serv, CInt(GlobalCustomerID))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Friend Sub Load_invest_serv()
        Try
            Me.NERIS_rev_dept_invest_servTableAdapter.Fill(Me.DataDemonDataSet.NERIS_rev_dept_invest_serv, CInt(GlobalCustomerID))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the department and station edits, then reloads both so that new rows carry the
    ''' ids the database gave them (Dept. nuid, StationId).
    ''' </summary>
    Private Sub SaveEntity()
        ' The position is captured before the refills so the same station can be made current
        ' again. If the third station (position 2) was selected and at least three come back, it
        ' stays selected.
        Dim stationPosition As Integer = NERIS_stationBindingSource.Position
        ' Validate pushes the focused control's pending value into its binding before EndEdit
        ' commits the current rows.
        Me.Validate()
        Me.NERIS_core_mod_entity_fdBindingSource.EndEdit()
        Me.NERIS_stationBindingSource.EndEdit()
        ' If UpdateAll throws, the refills and SetStationId are skipped and the caller's Catch
        ' handles the error.
        Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
        Me.NERIS_core_mod_entity_fdTableAdapter.Fill(Me.DataDemonDataSet.NERIS_core_mod_entity_fd, CInt(GlobalCustomerID))
        Me.NERIS_stationTableAdapter.Fill(Me.DataDemonDataSet.NERIS_station, CInt(GlobalCustomerID))
        ' The guard avoids setting a position past the end when fewer stations come back than
        ' before.
        If stationPosition < NERIS_stationBindingSource.Count Then NERIS_stationBindingSource.Position = stationPosition
        SetStationId()
    End Sub

    ''' <summary>
    ''' The picture and the label both trigger the save.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click, lblSave.Click
        Try
            Cursor = Cursors.WaitCursor
            SaveEntity()
            Cursor = Cursors.Default
            ' The beep is the only sign that the save succeeded.
            Beep()
        Catch ex As Exception
            ' The nested Try keeps a failure during clean-up from escaping the handler.
            Try
                NERIS_core_mod_entity_fdBindingSource.CancelEdit()
                NERIS_stationBindingSource.CancelEdit()
                Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    Private Sub AddStationButton_Click(sender As Object, e As EventArgs) Handles AddStationButton.Click
        Try
            ' Pending edits are saved first, so the new station takes the department's saved ids.
            SaveEntity()
            ' The ids go into the new row itself, so they are kept even if the fields are never
            ' validated.
            Dim department = CType(NERIS_core_mod_entity_fdBindingSource.Current, DataRowView)
            ' AddNew makes the unsaved row current, which fires CurrentChanged. Its StationId is
            ' then empty and the unit grid is cleared until the station is saved.
            Dim stationRow = CType(NERIS_stationBindingSource.AddNew(), DataRowView)
            stationRow("Customers_CustomerID") = CInt(GlobalCustomerID)
            stationRow("neris_id") = department("fd_neris_id")
            stationRow("dept_nuid") = department("EntityID")
            NERIS_stationBindingSource.ResetCurrentItem()
            ' The cursor is moved to the new station's number field.
            Station_numberTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Station Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DeleteStationButton_Click(sender As Object, e As EventArgs) Handles DeleteStationButton.Click
        Try
            ' A station that has never been saved has an empty StationId, so there is nothing to
            ' delete from the database.
            If StationId = String.Empty Then Exit Sub
            If MessageBox.Show("Would you like to delete station " & Station_numberTextBox.Text & " " & Station_nameTextBox.Text & "?", "DELETE STATION", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Any open edit on the current station is dropped before the database delete and
                ' the refill.
                NERIS_stationBindingSource.CancelEdit()
                ' RemoveStation takes the customer first and then the station. RemoveUnit takes
                ' the unit first and then the customer.
                Me.NERIS_stationTableAdapter.RemoveStation(CInt(GlobalCustomerID), CInt(StationId))
                Me.NERIS_stationTableAdapter.Fill(Me.DataDemonDataSet.NERIS_station, CInt(GlobalCustomerID))
                SetStationId()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AddUnitButton_Click(sender As Object, e As EventArgs) Handles AddUnitButton.Click
        Try
            ' A new station is saved first, so its units are filed under its database id.
            SaveEntity()
            ' This exits when no station is current even after the save, for example when the
            ' department has none.
            If StationId = String.Empty Then Exit Sub
            ControlsName = NERIS_UnitDataGridView.Name
            ' Tag is an Object and is converted to String on assignment.
            ControlsTag = NERIS_UnitDataGridView.Tag
            AddUnit = True
            UnitId = String.Empty
            ' ShowDialog blocks until the dialog closes. This handler does not reload the units
            ' afterwards.
            frmNERIS_EditUnits.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Unit Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EditUnitButton_Click(sender As Object, e As EventArgs) Handles EditUnitButton.Click
        Try
            If NERIS_UnitDataGridView.CurrentRow Is Nothing Then Exit Sub
            ControlsName = NERIS_UnitDataGridView.Name
            ControlsTag = NERIS_UnitDataGridView.Tag
            AddUnit = False
            ' The first column is taken as the unit id. DeleteUnitButton_Click uses the second
            ' column as the unit's display name.
            UnitId = NERIS_UnitDataGridView.CurrentRow.Cells(0).Value.ToString
            frmNERIS_EditUnits.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Edit Unit Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NERIS_UnitDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles NERIS_UnitDataGridView.CellDoubleClick
        ' RowIndex is -1 for a header double-click, which is ignored.
        If e.RowIndex >= 0 Then EditUnitButton.PerformClick()
    End Sub

    Private Sub DeleteUnitButton_Click(sender As Object, e As EventArgs) Handles DeleteUnitButton.Click
        Try
            If NERIS_UnitDataGridView.CurrentRow Is Nothing Then Exit Sub
            UnitId = NERIS_UnitDataGridView.CurrentRow.Cells(0).Value.ToString
            If MessageBox.Show("Would you like to delete unit " & NERIS_UnitDataGridView.CurrentRow.Cells(1).Value.ToString & "?", "DELETE UNIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' After the database delete, the grid is refilled for the same StationId.
                Me.NERIS_UnitTableAdapter.RemoveUnit(CInt(UnitId), CInt(GlobalCustomerID))
                Load_Units()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the selection list for a services grid. The list adds each double-clicked code to
    ''' that grid's table with the department's NERIS ID and Dept. nuid.
    ''' </summary>
    Private Sub OpenSelectionList(grid As DataGridView)
        Try
            ' A new department row is saved first, so the services carry its database id.
            SaveEntity()
            ' The grid's name and Tag are stored before the dialog opens, so
            ' frmNERIS_SelectionList can read them while it runs.
            ControlsName = grid.Name
            ControlsTag = grid.Tag
            frmNERIS_SelectionList.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AddFireButton_Click(sender As Object, e As EventArgs) Handles AddFireButton.Click
        OpenSelectionList(FIRE_servDataGridView)
    End Sub

    Private Sub AddEMSButton_Click(sender As Object, e As EventArgs) Handles AddEMSButton.Click
        OpenSelectionList(EMS_servDataGridView)
    End Sub

    Private Sub AddInvestigationButton_Click(sender As Object, e As EventArgs) Handles AddInvestigationButton.Click
        OpenSelectionList(Investigation_servDataGridView)
    End Sub

    Private Sub RemoveFireButton_Click(sender As Object, e As EventArgs) Handles RemoveFireButton.Click
        Try
            If FIRE_servDataGridView.CurrentRow Is Nothing Then Exit Sub
            ' RemoveFire takes the customer first and then the code from the first column.
            Me.NERIS_rel_dept_fd_servTableAdapter.RemoveFire(CInt(GlobalCustomerID), CInt(FIRE_servDataGridView.CurrentRow.Cells(0).Value))
            Load_fd_serv()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RemoveEMSButton_Click(sender As Object, e As EventArgs) Handles RemoveEMSButton.Click
        Try
            If EMS_servDataGridView.CurrentRow Is Nothing Then Exit Sub
            ' RemoveEMS takes its arguments in the opposite order: the code from the first column,
            ' then the customer.
            Me.NERIS_rel_dept_ems_servTableAdapter.RemoveEMS(CInt(EMS_servDataGridView.CurrentRow.Cells(0).Value), CInt(GlobalCustomerID))
            Load_ems_serv()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RemoveInvestigationButton_Click(sender As Object, e As EventArgs) Handles RemoveInvestigationButton.Click
        Try
            If Investigation_servDataGridView.CurrentRow Is Nothing Then Exit Sub
            ' RemoveInvestigation takes the customer first, like RemoveFire.
            Me.NERIS_rev_dept_invest_servTableAdapter.RemoveInvestigation(CInt(GlobalCustomerID), CInt(Investigation_servDataGridView.CurrentRow.Cells(0).Value))
            Load_invest_serv()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            ' The border shows while the pointer is over the save picture and is removed on leave.
            PicSave.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            PicSave.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub frmNERIS_Entity_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            ' Edits not saved through PicSave are discarded when the form closes.
            NERIS_core_mod_entity_fdBindingSource.CancelEdit()
            ' This runs on FormClosing, before FormClosed disposes the form.
            NERIS_stationBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        ' The form is disposed on close, so the next use of its default instance starts from a
        ' fresh Load.
        Dispose()
    End Sub

End Class
