' A form for viewing and editing one customer's water usage records, bound to the WaterUsage table
' of a typed dataset and saved back through a table adapter manager. Load fills that table for the
' customer ID taken from frmLogin, and fills the member and apparatus combo boxes straight from
' MySQL. Save, Add, Delete and form closing all go through the same Validate, EndEdit and
' UpdateAll sequence, and each is gated by the edit flag. An empty vehicle box is treated
' throughout as meaning there is no real record, so the pending edit is cancelled rather than
' saved.
Imports MySql.Data.MySqlClient

Public Class frmWaterLogs

    ''' <summary>
    ''' Copied from frmLogin when this form instance is constructed, so a later change to frmLogin's
    ''' flag does not reach an open form. It controls both the visible buttons and the checks inside
    ''' each edit handler.
    ''' </summary>
    Friend WaterUseageButtonEdit As Boolean = frmLogin.FuelUsageButtonEdit
    ''' <summary>
    ''' Read once at construction and used by both combo box queries.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Passed to the WaterUsage Fill and used to filter members and apparatus, and written into
    ''' each new row by PicAdd_Click.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID


    Private Sub frmWaterLogs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            'Configures the look of the form
            If WaterUseageButtonEdit = False Then
                ' In read-only mode the save, add, delete and edit-list images are hidden. The
                ' handlers still check the flag themselves, so hiding the buttons is not the only
                ' guard. PicFuel stays visible as the way to leave the form.
                WaterLogLabel.Text = "Water Useage Log (Read Only)"
                PicSave.Visible = False
                lblSave.Visible = False
                PicAdd.Visible = False
                lblAdd.Visible = False
                PicDelete.Visible = False
                lblDelete.Visible = False
                PicEditList.Visible = False

            Else
                WaterLogLabel.Text = "Water Useage Log"
                PicSave.Visible = True
                lblSave.Visible = True
                PicAdd.Visible = True
                lblAdd.Visible = True
                PicDelete.Visible = True
                lblDelete.Visible = True
                PicEditList.Visible = True
            End If

            'Set default value for date box
            DataDemonDataSet.WaterUsage.DateUsedColumn.DefaultValue = Date.Now.Date

            'Set the date format for the data grid
            WaterDataGridView.Columns.Item(0).DefaultCellStyle.Format = "MM/dd/yyyy"

            'Retrieves the data from the database and loads it into the Water usage Data Set
            Me.WaterUsageTableAdapter.Fill(Me.DataDemonDataSet.WaterUsage, GlobalCustomerID)

            'Controls the look and field of all the controls on the form
            WaterDataGridView.EnableHeadersVisualStyles = False
            WaterDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            'If there are no records disable all controls
            If WaterDataGridView.Rows.Count >= 1 Then
                For Each ctrl As Control In Controls
                    If TypeOf ctrl Is ComboBox Then
                        DirectCast(ctrl, ComboBox).Enabled = True
                    End If
                    If TypeOf ctrl Is TextBox Then
                        DirectCast(ctrl, TextBox).Enabled = True
                    End If
                    If TypeOf ctrl Is DateTimePicker Then
                        DirectCast(ctrl, DateTimePicker).Enabled = True
                    End If
                    If TypeOf ctrl Is NumericUpDown Then
                        DirectCast(ctrl, NumericUpDown).Enabled = True
                    End If
                Next

            Else
                For Each ctrl As Control In Controls
                    If TypeOf ctrl Is ComboBox Then
                        DirectCast(ctrl, ComboBox).Enabled = False
                    End If
                    If TypeOf ctrl Is TextBox Then
                        DirectCast(ctrl, TextBox).Enabled = False
                    End If
                    If TypeOf ctrl Is DateTimePicker Then
                        DirectCast(ctrl, DateTimePicker).Enabled = False
                    End If
                    If TypeOf ctrl Is NumericUpDown Then
                        DirectCast(ctrl, NumericUpDown).Enabled = False
                    End If
                Next

            End If
            ' Runs after the grid is filled. Each loader has its own Try, so a failed member query
            ' still lets the apparatus list load.
            DatabaseConnection_Members()
            DatabaseConnection_Apparatus()

        Catch ex As Exception
            'Error Catch
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears txtMember first, so calling this again rebuilds the list instead of appending
    ''' duplicates.
    ''' </summary>
    Private Sub DatabaseConnection_Members()
        'Retrieves member names and populates the member combo box
        Try
            txtMember.Items.Clear()
            ' Create Connection to Databaase
            Using MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()

            'Build Query String
            Dim Query As String
            ' Returns only members whose Status is one of the four listed values, sorted by last
            ' and then first name.
            Query = "SELECT IDNumber, LastName, FirstName, MI, Suffix FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND (Status = 'Active' OR Status = 'Inactive' OR Status = 'Probationary' OR Status = 'CAREER') ORDER BY LastName, FirstName"

            'Create Command
            Dim Cmd As New MySqlCommand(Query, MysqlConn)
            ' The customer ID goes in as a parameter rather than being joined into the SQL text.
            Cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            'Create a data reader and Execute the command
            Dim Reader As MySqlDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)

            'Read the data and store them in the list
            Dim IDNumber As String = ""
            Dim FirstName As String = ""
            Dim LastName As String = ""
            Dim MI As String = ""
            Dim Suffix As String = ""
            ' With no rows the combo box stays empty after the Clear above.
            If Reader.HasRows Then
                While Reader.Read()
                    'Load the names into the combo box
                    IDNumber = Reader("IDNumber").ToString
                    FirstName = Reader("FirstName").ToString
                    LastName = Reader("LastName").ToString
                    MI = Reader("MI").ToString
                    Suffix = Reader("Suffix").ToString
                    ' Each entry joins the columns with fixed spacing. ID 12, Smith, Ann, B and an
                    ' empty suffix give "12  Smith, Ann B   ", with two spaces after the ID and
                    ' three trailing spaces. Null columns become empty text through ToString.
                    txtMember.Items.Add(IDNumber & "  " & LastName & ", " & FirstName & " " & MI & "   " & Suffix)
                End While
            End If
            'Clean up
            Reader.Close()
            MysqlConn.Close()
            Cmd.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears and reloads txtVehicle, so it can be called again without duplicating entries.
    ''' </summary>
    Public Sub DatabaseConnection_Apparatus()
        'Retrieves apparatus names and populates the apparatus combo box
        Try
            txtVehicle.Items.Clear()
            ' Create Connection to Databaase
            Using MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()

            'Build Query String
            Dim Query As String
            ' Lists every apparatus name for the customer in alphabetical order.
            Query = "SELECT Apparatus FROM ApparatusList WHERE Customers_CustomerID = @CustomerID ORDER BY Apparatus"

            'Create Command
            Dim Cmd As New MySqlCommand(Query, MysqlConn)
            Cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            'Create a data reader and Execute the command
            Dim Reader As MySqlDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)

            'Read the data and store them in the list
            If Reader.HasRows Then
                While Reader.Read()
                    'Load the apparatus names into the combo box
                    txtVehicle.Items.Add(Reader("Apparatus").ToString)
                End While
            End If
            'Clean up
            Reader.Close()
            MysqlConn.Close()
            Cmd.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' An empty vehicle box counts as no record, so the pending edit is dropped instead of saved.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        'Validates, then saves all values in the database
        Try
            If WaterUseageButtonEdit = True Then
                If txtVehicle.Text = "" Then
                    WaterUsageBindingSource.CancelEdit()
                Else
                    ' Assigns the typed text to Value through implicit conversion, so digits not
                    ' yet committed by the control reach the bound value. Non-numeric or
                    ' out-of-range text throws here, and the Catch below cancels the edit.
                    GallonsUsed.Value = GallonsUsed.Text
                    ' Validate commits the focused control's value, EndEdit then pushes the
                    ' current row into the dataset, and UpdateAll writes every changed table. This
                    ' order matters: without it the last edit would not be part of the update.
                    Me.Validate()
                    WaterUsageBindingSource.EndEdit()
                    TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                    ' Refills from the database, so the grid shows the rows as they are now
                    ' stored.
                    WaterUsageTableAdapter.Fill(Me.DataDemonDataSet.WaterUsage, GlobalCustomerID)
                    WaterDataGridView.Focus()
                    Beep()
                End If
            End If

        Catch ex As Exception
            ' This inner Try discards any error raised while cancelling or showing the message, so
            ' the handler never throws.
            Try
                'Error Catch
                WaterUsageBindingSource.CancelEdit()
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same save sequence as PicSave_Click but without refilling. Any exception is
    ''' discarded, so the form closes with no message.
    ''' </summary>
    Private Sub frmLogs_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If WaterUseageButtonEdit = True Then
                If txtVehicle.Text = "" Then
                    WaterUsageBindingSource.CancelEdit()
                Else
                    GallonsUsed.Value = GallonsUsed.Text
                    Me.Validate()
                    WaterUsageBindingSource.EndEdit()
                    TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Enables the editors first, since Load leaves them disabled when there were no records.
    ''' </summary>
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            If WaterUseageButtonEdit = True Then
                'Enables all controls on the form
                For Each ctrl As Control In Controls
                    If TypeOf ctrl Is ComboBox Then
                        DirectCast(ctrl, ComboBox).Enabled = True
                    End If
                    If TypeOf ctrl Is TextBox Then
                        DirectCast(ctrl, TextBox).Enabled = True
                    End If
                    If TypeOf ctrl Is DateTimePicker Then
                        DirectCast(ctrl, DateTimePicker).Enabled = True
                    End If
                    If TypeOf ctrl Is NumericUpDown Then
                        DirectCast(ctrl, NumericUpDown).Enabled = True
                    End If
                Next
                'Saves current record
                If txtVehicle.Text = "" Then
                    WaterUsageBindingSource.CancelEdit()
                Else
                    GallonsUsed.Value = GallonsUsed.Text
                    Me.Validate()
                    WaterUsageBindingSource.EndEdit()
                    TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                End If

                ' The new row takes today's date from the column default set in Load, and the
                ' lines below reset each field. Writing the customer ID into its bound text box
                ' ties the row to the current customer.
                WaterUsageBindingSource.AddNew()
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                WaterDate.Value = Date.Now.Date
                txtVehicle.Text = String.Empty
                GallonsUsed.Value = 0
                txtMember.Text = String.Empty
                txtNotes.Text = String.Empty
                WaterDate.Focus()


            End If
        Catch ex As Exception
            'Error Catch
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' An empty vehicle box is taken to mean no current record, so nothing is removed.
    ''' </summary>
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If WaterUseageButtonEdit = True Then
                If txtVehicle.Text = "" Then
                    MessageBox.Show("No record selected", "DELETE", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                If (MessageBox.Show("Would you like to delete selected record?", "DELETE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                    ' RemoveCurrent only marks the row deleted in the dataset. The UpdateAll below
                    ' is what sends the delete to the database.
                    WaterUsageBindingSource.RemoveCurrent()
                    Me.Validate()
                    WaterUsageBindingSource.EndEdit()
                    TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

                End If
            End If
        Catch ex As Exception
            'Error Catch
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Handling this event stops the grid from showing its default error dialog. The edit that
    ''' caused the error is cancelled instead.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles WaterDataGridView.DataError
        Try
            WaterUsageBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmApparatusList modally through its default instance, blocking this form until it
    ''' closes.
    ''' </summary>
    Private Sub PicEditList_Click(sender As Object, e As EventArgs) Handles PicEditList.Click
        frmApparatusList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closing the form fires frmLogs_Closing, which saves the current row first.
    ''' </summary>
    Private Sub PicFuel_Click(sender As Object, e As EventArgs) Handles PicFuel.Click
        Close()
    End Sub


    ''' <summary>
    ''' Reapplies month/day/year display each time the date changes.
    ''' </summary>
    Private Sub WaterDate_ValueChanged(sender As Object, e As EventArgs) Handles WaterDate.ValueChanged
        WaterDate.CustomFormat = "MM/dd/yyyy"
    End Sub

    ''' <summary>
    ''' Bordering the hovered image and clearing the other two keeps at most one of save, add and
    ''' delete outlined at a time.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        'PictureBox Mouse Entery
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        'PictureBox Mouse Entery
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        'PictureBox Mouse Entery
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        'PictureBox Mouse Leave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        'PictureBox Mouse Leave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        'PictureBox Mouse Leave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' PicFuel's border is handled apart from the other three images.
    ''' </summary>
    Private Sub PicFuel_Mouse_Enter(sender As Object, e As EventArgs) Handles PicFuel.MouseEnter
        'PictureBox Mouse Entery
        Try
            PicFuel.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub
    Private Sub Picfuel_Mouse_Leave(sender As Object, e As EventArgs) Handles PicFuel.MouseLeave
        'PictureBox Mouse Leave
        Try
            PicFuel.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Releases the form and its components once it has closed.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub GallonsUsed_GotFocus(sender As Object, e As EventArgs) Handles GallonsUsed.GotFocus
        ' Selects all the text, so typing replaces the old number instead of inserting into it.
        GallonsUsed.Select(0, GallonsUsed.Text.Length)
    End Sub

    ''' <summary>
    ''' Closes the drop-down list as soon as a key is pressed, so the text is typed without the list
    ''' open.
    ''' </summary>
    Private Sub txtVehicle_keydown(sender As Object, e As EventArgs) Handles txtVehicle.KeyDown
        txtVehicle.DroppedDown = False
    End Sub

    Private Sub txtMember_keydown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMember.KeyDown
        txtMember.DroppedDown = False
    End Sub
End Class
