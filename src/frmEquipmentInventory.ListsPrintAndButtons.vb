' Handles the equipment inventory form's lookup lists, inventory search, report printing and
' toolbar hover outlines. The two loaders each clear a combo box and then refill it from MySQL,
' scoped to GlobalCustomerID through a query parameter. The find handler first commits pending
' edits through SaveData when InventoryButtonEdit is set, then filters InventoryBindingSource and
' refills the Inventory table for the current customer and location. The print handlers also call
' SaveData before opening their modal report viewers, and the MouseEnter handlers leave only the
' hovered one of nine toolbar pictures outlined.
Partial Public Class frmEquipmentInventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Owner-draws each member entry as two columns: the ID in a fixed 50-pixel strip, then a
    ''' divider line, then the member name. When e.Index is -1, as for the edit area with nothing
    ''' selected, Items(-1) throws and the empty Catch leaves that item undrawn.
    ''' </summary>
    Private Sub MemberComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles NewMemberComboBox.DrawItem
        Try
            e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit

            ' Get the item data
            e.DrawBackground()
            ' The items must be DataRowView objects with ID and MemberName columns, so the combo
            ' box has to be bound to a table or view. Otherwise the cast or the column lookup
            ' throws and the item is left undrawn.
            Dim rowView As DataRowView = CType(NewMemberComboBox.Items(e.Index), DataRowView)
            Dim idValue As String = rowView("ID").ToString()
            Dim nameValue As String = rowView("MemberName").ToString()

            ' Draw ID column
            Dim idBounds As Rectangle = e.Bounds
            ' Only the width changes, so the ID keeps the item's own X, Y and height. An ID wider
            ' than 50 pixels is clipped to this rectangle.
            idBounds.Width = 50
            Using textBrush As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(idValue, e.Font, textBrush, idBounds)
            End Using

            ' Draw a vertical line between columns
            Using pen As New Pen(Color.Black)
                e.Graphics.DrawLine(pen, idBounds.Right, 0, idBounds.Right, idBounds.Bottom)
            End Using

            ' Draw Name column
            Dim nameBounds As Rectangle = e.Bounds
            ' X is set to 50 outright rather than offset from e.Bounds.X. The name occupies pixels
            ' 50 to 250, and text past that is cut off.
            nameBounds.X = 50  ' Start after ID column
            nameBounds.Width = 200  ' Remaining width
            Using textBrush As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(nameValue, e.Font, textBrush, nameBounds)
            End Using
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears the compartment list before loading it, so a repeated call does not duplicate
    ''' entries. Any failure is swallowed silently, which leaves the box empty because the clear has
    ''' already happened.
    ''' </summary>
    Sub LoadFormData_CompartmentList()
        Try
            NewCompartmentComboBox.Items.Clear()
            Using CompartmentListConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            Dim CompartmentListQuery As String
            Dim CompartmentListMysqlCommand As MySql.Data.MySqlClient.MySqlCommand
            Dim ReadCompartmentList As MySql.Data.MySqlClient.MySqlDataReader
            CompartmentListConnection.Open()
            ' The customer ID is passed as a parameter, and ORDER BY returns the compartments
            ' alphabetically, which is the order they are added to the box.
            CompartmentListQuery = "SELECT Compartment FROM CompartmentList WHERE Customers_CustomerID = @CustomerID ORDER BY Compartment"
            CompartmentListMysqlCommand = New MySql.Data.MySqlClient.MySqlCommand(CompartmentListQuery, CompartmentListConnection)
            CompartmentListMysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' With CloseConnection, closing the reader also closes the connection. The Using block
            ' still disposes the connection on every exit path, including an exception thrown
            ' partway through the loop.
            ReadCompartmentList = CompartmentListMysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            ' Add data from Compartment column to the combobox
            If ReadCompartmentList.HasRows = True Then
                ' The HasRows test only skips the loop. With no rows, Read returns False at once
                ' and the box stays empty either way.
                Do While ReadCompartmentList.Read
                    NewCompartmentComboBox.Items.Add(ReadCompartmentList("Compartment").ToString)
                Loop
            End If

            'Close connection
            ReadCompartmentList.Close()
            CompartmentListConnection.Close()

            'Dispose of objects
            CompartmentListMysqlCommand.Dispose()
            CompartmentListConnection.Dispose()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same clear-then-fill pattern as the compartment loader for StationComboBox.
    ''' Unlike that loader, it reports a failure in a message box, and the box is left empty.
    ''' </summary>
    Sub DatabaseConnection_StationNames()
        Try
            StationComboBox.Items.Clear()

            Using StationListConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            StationListConnection.Open()

            Dim StationListQuery As String = "SELECT StationName FROM StationList WHERE Customers_CustomerID = @CustomerID ORDER BY StationName"

            Dim StationListMysqlCommand As New MySql.Data.MySqlClient.MySqlCommand(StationListQuery, StationListConnection)
            StationListMysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            ' Closing this reader also closes StationListConnection because of CloseConnection.
            ' The explicit Close and Dispose calls below just repeat what the Using block does at
            ' its end.
            Dim ReadStationList As MySql.Data.MySqlClient.MySqlDataReader = StationListMysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            ' Add data from Station column to the combobox
            If ReadStationList.HasRows = True Then
                Do While ReadStationList.Read
                    StationComboBox.Items.Add(ReadStationList("StationName").ToString)
                Loop
            End If

            'Close connection
            ReadStationList.Close()
            StationListConnection.Close()

            'Dispose of objects
            StationListMysqlCommand.Dispose()
            StationListConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs in two stages. The first stage commits any pending edits. Only if that succeeds does
    ''' the second stage ask for search text, set or clear the filter, and reload the grid's data.
    ''' </summary>
    Private Sub PicFind_Click(sender As Object, e As EventArgs) Handles PicFind.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Pending edits are saved before filtering. A failed save is reported and the search
            ' does not run.
            If InventoryButtonEdit = True Then
                SaveData()
                ' SaveData shows its own errors; changes still pending mean the save failed.
                If DataDemonDataSet.HasChanges() Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Find Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try


        Try
            Dim SearchText As String = String.Empty
            ' InputBox returns an empty string both for Cancel and for an empty entry, so either
            ' one clears the filter and shows all rows.
            SearchText = InputBox("Press cancel to view all inventory", "Enter search criteria")
            If SearchText <> "" Then
                ' Single quotes are doubled so that the text stays inside the filter's quoted
                ' literal, and % on both sides makes this a contains match. For example, O'Brien
                ' becomes %O''Brien%.
                SearchText = "%" & SearchText.Replace("'", "''") & "%"
                ' A row matches if any of the five text columns contains the search text. The
                ' filter stays on the BindingSource, so it also applies to the rows reloaded on
                ' the next line.
                InventoryBindingSource.Filter = "[InventoryNumber] Like '" & SearchText & "' Or [InventoryItem] Like '" & SearchText & "' Or [Manufacturer] Like '" & SearchText & "' Or [ModelNumber] Like '" & SearchText & "' Or [SerialNumber] Like '" & SearchText & "'"
            Else
                InventoryBindingSource.RemoveFilter()
            End If

            ' Refills the table for the current customer and equipment location after the filter
            ' is set. If GlobalCustomerID cannot be converted by CInt, the exception goes to the
            ' Catch below, which restores the cursor and shows the message.
            InventoryTableAdapter.FillBySelectedLocation(DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalEqipmentLocationID)

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Find Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Handling DataError suppresses the grid's default error dialog. CancelEdit then reverts the
    ''' pending edit on the current location row, so an invalid value is discarded rather than kept.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblEquipmentLocationDataGridView.DataError
        Try
            EquipmentLocationsBindingSource.CancelEdit()
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Does the same for the inventory grid: a value that fails to parse or commit is rolled back
    ''' through InventoryBindingSource.CancelEdit without any message.
    ''' </summary>
    Private Sub DataGridView_DataError1(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblInventoryDataGridView.DataError
        Try
            InventoryBindingSource.CancelEdit()
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Each of the nine hover handlers gives its own picture a FixedSingle border and sets the
    ''' other eight to None. Adding another toolbar picture means updating every one of these
    ''' handlers.
    ''' </summary>
    Private Sub PicSaveLocation_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSaveLocation.MouseEnter
        Try
            PicSaveLocation.BorderStyle = BorderStyle.FixedSingle
            PicAddLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicPrintChecklist.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicPrintReport.BorderStyle = BorderStyle.None
        Catch

        End Try

    End Sub

    Private Sub PicAddLocation_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddLocation.MouseEnter
        Try

            PicAddLocation.BorderStyle = BorderStyle.FixedSingle
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicPrintChecklist.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicPrintReport.BorderStyle = BorderStyle.None
        Catch

        End Try


    End Sub

    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDeleteLocation.MouseEnter
        Try
            PicDeleteLocation.BorderStyle = BorderStyle.FixedSingle
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicAddLocation.BorderStyle = BorderStyle.None
            PicPrintChecklist.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicPrintReport.BorderStyle = BorderStyle.None
        Catch

        End Try


    End Sub

    Private Sub PicAddInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddInventory.MouseEnter
        Try
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicAddLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicPrintChecklist.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.FixedSingle
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicPrintReport.BorderStyle = BorderStyle.None
        Catch

        End Try

    End Sub

    Private Sub PicDeleteInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDeleteInventory.MouseEnter
        Try
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicAddLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicPrintChecklist.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.FixedSingle
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicPrintReport.BorderStyle = BorderStyle.None
        Catch

        End Try

    End Sub

    Private Sub PicMoveInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicMoveInventory.MouseEnter
        Try
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicAddLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicPrintChecklist.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.FixedSingle
            PicFind.BorderStyle = BorderStyle.None
            PicPrintReport.BorderStyle = BorderStyle.None
        Catch

        End Try


    End Sub

    Private Sub PicFind_Enter(sender As Object, e As EventArgs) Handles PicFind.MouseEnter
        Try
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicAddLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicPrintChecklist.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.FixedSingle
            PicPrintReport.BorderStyle = BorderStyle.None
        Catch

        End Try

    End Sub

    Private Sub PicPrint_Mouse_Enter(sender As Object, e As EventArgs) Handles PicPrintChecklist.MouseEnter
        Try
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicAddLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicPrintChecklist.BorderStyle = BorderStyle.FixedSingle
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
            PicPrintReport.BorderStyle = BorderStyle.None
        Catch

        End Try

    End Sub

    Private Sub PicPrintReport_Mouse_Enter(sender As Object, e As EventArgs) Handles PicPrintReport.MouseEnter
        Try
            PicPrintReport.BorderStyle = BorderStyle.FixedSingle
            PicSaveLocation.BorderStyle = BorderStyle.None
            PicAddLocation.BorderStyle = BorderStyle.None
            PicDeleteLocation.BorderStyle = BorderStyle.None
            PicPrintChecklist.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicFind.BorderStyle = BorderStyle.None
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Opens the member inventory form modally through its default instance, so this form waits
    ''' until that dialog closes.
    ''' </summary>
    Private Sub OpenMemberInventoryButton_Click(sender As Object, e As EventArgs) Handles OpenMemberInventoryButton.Click
        frmMemberInventory.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves first so that the report reads committed data. If SaveData throws, the viewer never
    ''' opens. If SaveData instead reports a failure without throwing, the viewer still opens.
    ''' </summary>
    Private Sub PicPrintChecklist_Click(sender As Object, e As EventArgs) Handles PicPrintChecklist.Click
        Try
            SaveData()
            frmPrintChecklistReportViewer.ShowDialog()
        Catch
            ' Resets the cursor on failure, because SaveData may have thrown before restoring it.
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same save-then-show order as the checklist print, here for the equipment inventory
    ''' report viewer.
    ''' </summary>
    Private Sub PicPrintReport_Click(sender As Object, e As EventArgs) Handles PicPrintReport.Click
        Try
            SaveData()
            frmEquipmentInventoryReportViewer.ShowDialog()
        Catch
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub PicEditStationList_Click(sender As Object, e As EventArgs) Handles PicEditStationList.Click
        frmStationNameList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sorts the inventory grid ascending by its first column only when the location text is
    ''' exactly "Stock Room". The comparison is case-sensitive, and every other location keeps its
    ''' current row order.
    ''' </summary>
    Private Sub TblEquipmentLocationDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TblEquipmentLocationDataGridView.SelectionChanged
        Try
            If EquipmentLocationTextBox.Text = "Stock Room" Then
                TblInventoryDataGridView.Sort(TblInventoryDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            End If
        Catch ex As Exception
        End Try

    End Sub
End Class
