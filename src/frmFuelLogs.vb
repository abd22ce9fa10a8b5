''' <summary>
''' Shows, adds, edits and deletes fuel-usage records for the logged-in customer. The records come
''' through a typed dataset, table adapter and binding source into a grid and bound input controls.
''' Load fills the grid, then the member and vehicle dropdowns from MySQL. Save, Add, Delete and
''' closing all commit through Validate, BindingSource.EndEdit and TableAdapterManager.UpdateAll, in
''' that order. Each of them treats an empty vehicle box as "no record". Two things read from
''' frmLogin when the form is created drive every write path: the edit flag and the customer ID.
''' </summary>
Public Class frmFuelLogs
    ''' <summary>
    ''' Read once when this form instance is created, so later changes on frmLogin do not reach an
    ''' open form. Every Save, Add, Delete and closing path checks it before writing.
    ''' </summary>
    Friend FuelUseageButtonEdit As Boolean = frmLogin.FuelUsageButtonEdit
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Private Sub frmLogs_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Read-only mode hides the Save, Add, Delete and Edit List buttons and their labels.
            ' The handlers also check the flag, so hiding is not the only guard.
            If FuelUseageButtonEdit = False Then
                FuelUseageLabel.Text = "Fuel Useage Log (Read Only)"
                PicSave.Visible = False
                lblSave.Visible = False
                PicAdd.Visible = False
                lblAdd.Visible = False
                PicDelete.Visible = False
                lblDelete.Visible = False
                PicEditList.Visible = False
            Else
                FuelUseageLabel.Text = "Fuel Useage Log"
                PicSave.Visible = True
                lblSave.Visible = True
                PicAdd.Visible = True
                lblAdd.Visible = True
                PicDelete.Visible = True
                lblDelete.Visible = True
                PicEditList.Visible = True
            End If

            ' New rows from AddNew get today's date with the time part cut to midnight.
            DataDemonDataSet.FuelUsage.FuelDateColumn.DefaultValue = Date.Now.Date

            ' Assumes column 0 is the date column. The format changes only how dates are
            ' displayed.
            FuelDataGridView.Columns(0).DefaultCellStyle.Format = "MM/dd/yyyy"

            ' CInt throws if the customer ID is not numeric. The Catch then shows "Load Error" and
            ' skips the dropdown fills and the main-menu reset below.
            FuelUsageTableAdapter.Fill(DataDemonDataSet.FuelUsage, CInt(GlobalCustomerID))
            FuelDataGridView.EnableHeadersVisualStyles = False
            FuelDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            ' Inputs stay disabled on an empty log until Add enables them. Me.Controls holds only
            ' direct children, so inputs inside panels or group boxes are not touched.
            If FuelDataGridView.Rows.Count >= 1 Then
                For Each ctl In Me.Controls
                    If TypeOf ctl Is ComboBox Then
                        CType(ctl, ComboBox).Enabled = True
                    End If
                    If TypeOf ctl Is TextBox Then
                        CType(ctl, TextBox).Enabled = True
                    End If
                    If TypeOf ctl Is DateTimePicker Then
                        CType(ctl, DateTimePicker).Enabled = True
                    End If
                    If TypeOf ctl Is NumericUpDown Then
                        CType(ctl, NumericUpDown).Enabled = True
                    End If
                Next
            Else
                For Each ctl In Me.Controls
                    If TypeOf ctl Is ComboBox Then
                        CType(ctl, ComboBox).Enabled = False
                    End If
                    If TypeOf ctl Is TextBox Then
                        CType(ctl, TextBox).Enabled = False
                    End If
                    If TypeOf ctl Is DateTimePicker Then
                        CType(ctl, DateTimePicker).Enabled = False
                    End If
                    If TypeOf ctl Is NumericUpDown Then
                        CType(ctl, NumericUpDown).Enabled = False
                    End If
                Next
            End If

            DatabaseConnection_Members()
            DatabaseConnection_Apparatus()

            ' Restores the main menu's label and cursor, which happens only when every step above
            ' succeeded.
            frmMainMenu.lblLogs.Text = "Logs"
            frmMainMenu.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the member dropdown with the customer's members in four statuses, sorted by last name,
    ''' then first name. Each entry is ID, two spaces, "Last, First MI", three spaces, suffix. For
    ''' example, ID 12, Smith, John, A, Jr gives "12  Smith, John A   Jr". An empty MI or suffix
    ''' leaves the surrounding spaces in place. Failures show a message and leave the list empty,
    ''' because it was cleared first.
    ''' </summary>
    Private Sub DatabaseConnection_Members()
        Try
            'MEMBERS DROPDOWN
            txtMember.Items.Clear()

            'Connect to database
            Using customerData As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            customerData.Open()
            Dim globalCustomerSql As String = "SELECT * FROM MemberInformation WHERE Customers_CustomerID = @CustomerID" & " AND (Status = 'Active' OR Status = 'Inactive' OR Status = 'Probationary' OR Status = 'CAREER')" & " ORDER BY LastName, FirstName"
            Dim sqlMysql As New MySql.Data.MySqlClient.MySqlCommand(globalCustomerSql, customerData)
            ' The ID is passed as the string read from frmLogin, not as the integer used for the
            ' grid fill.
            sqlMysql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' With CloseConnection, closing the reader also closes the connection. The Using
            ' blocks still dispose both objects if a row read throws.
            Using customerreader As MySql.Data.MySqlClient.MySqlDataReader = sqlMysql.ExecuteReader(System.Data.CommandBehavior.CloseConnection)
            Dim memberID As String = ""
            Dim firstName As String = ""
            Dim lastName As String = ""
            Dim MI As String = ""
            Dim suffix As String = ""
            If customerreader.HasRows Then
                While customerreader.Read()
                    memberID = customerreader("IDNumber").ToString
                    firstName = customerreader("FirstName").ToString
                    lastName = customerreader("LastName").ToString
                    MI = customerreader("MI").ToString
                    suffix = customerreader("Suffix").ToString
                    txtMember.Items.Add(memberID & "  " & lastName & ", " & firstName & " " & MI & "   " & suffix)
                End While
            End If
            customerreader.Close()
            customerData.Close()
            sqlMysql.Dispose()
            customerData.Dispose()
            End Using
            End Using
            'END OF MEMBERS DROPDOWN
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the vehicle dropdown with each Apparatus name for the customer, in alphabetical order.
    ''' It has no access modifier, so it is Public and can be called from outside this form.
    ''' </summary>
    Sub DatabaseConnection_Apparatus()

        Try
            'Update Vehicle drop down
            txtVehicle.Items.Clear()
            Using customerData As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            customerData.Open()
            Dim globalCustomerSql As String = "SELECT Apparatus FROM ApparatusList WHERE Customers_CustomerID = @CustomerID ORDER BY Apparatus"
            Dim sqlMysql As New MySql.Data.MySqlClient.MySqlCommand(globalCustomerSql, customerData)
            sqlMysql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Using customerreader As MySql.Data.MySqlClient.MySqlDataReader = sqlMysql.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

            If customerreader.HasRows Then
                While customerreader.Read()
                    txtVehicle.Items.Add(customerreader("Apparatus").ToString)
                End While
            End If
            customerreader.Close()
            customerData.Close()
            sqlMysql.Dispose()
            customerData.Dispose()
            End Using
            End Using
            'END OF VEHICLE DROPDOWN
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Save commits the current row and reloads the grid. An empty vehicle box means no real
    ''' record, so pending changes are discarded instead. The displayed text is copied into Value
    ''' first, because a NumericUpDown can hold typed text not yet parsed into Value. CDec throws on
    ''' empty or non-numeric text, which lands in the Catch and cancels the edit. The refill after
    ''' UpdateAll brings back values the database set, and Beep signals success.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            If FuelUseageButtonEdit = True Then
                If txtVehicle.Text = "" Then
                    FuelUsageBindingSource.CancelEdit()
                Else
                    GallonsUsed.Value = CDec(GallonsUsed.Text)
                    Odometer.Value = CDec(Odometer.Text)
                    Me.Validate()
                    FuelUsageBindingSource.EndEdit()
                    TableAdapterManager.UpdateAll(DataDemonDataSet)
                    FuelUsageTableAdapter.Fill(DataDemonDataSet.FuelUsage, CInt(GlobalCustomerID))
                    FuelDataGridView.Focus()
                    Beep()
                End If
            End If

        Catch ex As Exception
            ' The nested Try keeps a failure in CancelEdit or the message box from escaping the
            ' handler.
            Try
                FuelUsageBindingSource.CancelEdit()
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Closing repeats Save without the refill. All exceptions are swallowed, so a failed write is
    ''' lost with no message, and the form still closes.
    ''' </summary>
    Private Sub frmLogs_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If FuelUseageButtonEdit = True Then
                If txtVehicle.Text = "" Then
                    FuelUsageBindingSource.CancelEdit()
                Else
                    GallonsUsed.Value = CDec(GallonsUsed.Text)
                    Odometer.Value = CDec(Odometer.Text)
                    Me.Validate()
                    FuelUsageBindingSource.EndEdit()
                    TableAdapterManager.UpdateAll(DataDemonDataSet)
                End If
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Add first enables the inputs, which matters when Load disabled them for an empty log. Next
    ''' it commits or discards the current row by the same empty-vehicle rule as Save. Only then
    ''' does it start a new row, so the pending edit is settled before AddNew moves the position.
    ''' Any failure, including CDec on empty text, shows "Add Error" and no new row is added.
    ''' </summary>
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click

        Try
            If FuelUseageButtonEdit = True Then
                For Each ctl In Me.Controls
                    If TypeOf ctl Is ComboBox Then
                        CType(ctl, ComboBox).Enabled = True
                    End If
                    If TypeOf ctl Is TextBox Then
                        CType(ctl, TextBox).Enabled = True
                    End If
                    If TypeOf ctl Is DateTimePicker Then
                        CType(ctl, DateTimePicker).Enabled = True
                    End If
                    If TypeOf ctl Is NumericUpDown Then
                        CType(ctl, NumericUpDown).Enabled = True
                    End If
                Next
                GallonsUsed.Value = CDec(GallonsUsed.Text)
                Odometer.Value = CDec(Odometer.Text)

                If txtVehicle.Text = "" Then
                    FuelUsageBindingSource.CancelEdit()
                Else
                    Me.Validate()
                    FuelUsageBindingSource.EndEdit()
                    TableAdapterManager.UpdateAll(DataDemonDataSet)
                End If

                ' After AddNew each input is reset so the new row starts with today's date, blanks
                ' and zeros. The customer ID box is set to the logged-in customer.
                FuelUsageBindingSource.AddNew()
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                FuelDate.Value = Date.Now.Date
                txtVehicle.Text = String.Empty
                GallonsUsed.Value = 0
                txtFuelType.Text = String.Empty
                txtMember.Text = String.Empty
                Odometer.Value = 0
                CostNumericUpDown.Value = 0
                txtNotes.Text = String.Empty
                FuelDate.Focus()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Delete uses the empty-vehicle rule to mean nothing is selected. After confirmation,
    ''' RemoveCurrent marks the row as deleted in the DataTable, and UpdateAll sends that deletion
    ''' to the database.
    ''' </summary>
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If FuelUseageButtonEdit = True Then
                If txtVehicle.Text = "" Then
                    MessageBox.Show("No record selected", "DELETE", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Dim prompt As Integer
                    ' MessageBox.Show returns a DialogResult, stored as its integer value and
                    ' compared with Yes.
                    prompt = MessageBox.Show("Would you like to delete selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If prompt = DialogResult.Yes Then
                        FuelUsageBindingSource.RemoveCurrent()
                        Me.Validate()
                        FuelUsageBindingSource.EndEdit()
                        TableAdapterManager.UpdateAll(DataDemonDataSet)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handling DataError replaces the grid's default error dialog. The bad edit is cancelled, and
    ''' any error from the cancel is ignored.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles FuelDataGridView.DataError
        Try
            FuelUsageBindingSource.CancelEdit()
        Catch
        End Try

    End Sub

    Private Sub PicEditList_Click(sender As Object, e As EventArgs) Handles PicEditList.Click
        ' Opens modally, so this form waits until the apparatus list closes. The vehicle dropdown
        ' is not refilled afterwards here.
        frmApparatusList.ShowDialog()
    End Sub

    Private Sub PicWater_Click(sender As Object, e As EventArgs) Handles PicWater.Click
        frmWaterLogs.ShowDialog()
    End Sub

    ''' <summary>
    ''' The hover handlers give a border only to the button under the mouse and clear the other two.
    ''' Each Leave handler clears all three.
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

    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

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


    ''' <summary>
    ''' The water-log button has its own hover border, separate from the Save, Add and Delete group.
    ''' </summary>
    Private Sub PicWater_Mouse_Enter(sender As Object, e As EventArgs) Handles PicWater.MouseEnter
        Try
            PicWater.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub
    Private Sub PicWater_Mouse_Leave(sender As Object, e As EventArgs) Handles PicWater.MouseLeave
        Try
            PicWater.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Disposing after close means the next use of the form's default instance builds a new
        ' form and runs Load again.
        Dispose()
    End Sub

    Private Sub GallonsUsed_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles GallonsUsed.GotFocus
        ' Selecting all text on focus makes typing replace the value instead of inserting into it.
        GallonsUsed.Select(0, GallonsUsed.Text.Length)
    End Sub

    Private Sub Odometer_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Odometer.GotFocus
        Odometer.Select(0, Odometer.Text.Length)
    End Sub

    Private Sub txtVehicle_keydown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVehicle.KeyDown
        ' A key press closes any open list, so typed text is entered without the dropdown showing.
        txtVehicle.DroppedDown = False
    End Sub

    Private Sub txtMember_keydown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMember.KeyDown
        txtMember.DroppedDown = False
    End Sub

    Private Sub txtFuelType_keydown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFuelType.KeyDown
        txtFuelType.DroppedDown = False
    End Sub

    Private Sub GallonsUsed_keyup(sender As Object, e As EventArgs) Handles GallonsUsed.KeyUp
        ' Child 1 is the NumericUpDown's edit box. If its text is left empty, CDec in Save, Add
        ' and closing would fail, so it is reset to "0" and Value to 0.
        If GallonsUsed.Controls.Item(1).Text = "" Then
            GallonsUsed.Controls.Item(1).Text = "0"
            GallonsUsed.Value = 0
        End If
    End Sub
    Private Sub Odometer_keyup(sender As Object, e As EventArgs) Handles Odometer.KeyUp
        If Odometer.Controls.Item(1).Text = "" Then
            Odometer.Controls.Item(1).Text = "0"
            Odometer.Value = 0
        End If
    End Sub

    Private Sub CostNumericUpDown_keyup(sender As Object, e As EventArgs) Handles CostNumericUpDown.KeyUp
        ' Same guard as for gallons and odometer, but written as "0.00" to match the cost field's
        ' two decimal places.
        If CostNumericUpDown.Controls.Item(1).Text = "" Then
            CostNumericUpDown.Controls.Item(1).Text = "0.00"
            CostNumericUpDown.Value = 0
        End If
    End Sub
End Class
