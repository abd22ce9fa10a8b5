Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Net
Imports System.ComponentModel
Imports System.Threading

Public Class frmScbaMask
    'constants 
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Customer key held as text. Every query sends it as a VarChar parameter. The table adapter
    ''' fills convert it implicitly to Integer, so a non-numeric value makes those conversions
    ''' throw.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' When False the form is read only. Load hides the editing buttons, and the save, close and
    ''' print paths skip writing to the database.
    ''' </summary>
    Friend ScbaButtonEdit As Boolean = frmLogin.ScbaButtonEdit
    Friend CurrentItemIndex As Integer 'to be used to store current displayrow when table ends up reloading for one reason or other
    ''' <summary>
    ''' Set to True by the add-maintenance button and to False by a double-click on a maintenance
    ''' row, just before frmEditScbaMaskMaintenance is shown.
    ''' </summary>
    Friend AddNewMaintenance As Boolean = False
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Local folder where downloaded attachments are written before they are opened. It is built
    ''' once, at construction, from the application's startup folder.
    ''' </summary>
    Friend AttachmentsFilePath As String = ApplicationPath + "\Attachments\"
    ''' <summary>
    ''' The FTP host, port, user and password are copied from frmMainMenu at construction. The
    ''' download, upload and delete of attachments all build their URL and credentials from these
    ''' four fields.
    ''' </summary>
    Friend ftpUrl As String = frmMainMenu.ftpUrl 'bring over ftp credentials from main form
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW
    Friend Thread1 As Threading.Thread
    Friend Thread2 As Threading.Thread
    Friend Thread3 As Threading.Thread
    Friend Thread4 As Threading.Thread
    ''' <summary>
    ''' Path of the file being uploaded. Each upload caller sets it just before calling
    ''' UploadAttachment, which reads this field instead of taking a parameter.
    ''' </summary>
    Friend SourcePath As String = String.Empty


    'load entire table
    Private Sub frmScbaMask_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Dim ctrls As System.Collections.IEnumerator
            ' Me.Controls holds only the form's direct children, so input controls nested inside
            ' containers such as tab pages are not reached by this loop. The direct children stay
            ' disabled until the inventory grid's SelectionChanged finds at least one row.
            ctrls = Me.Controls.GetEnumerator
            While (ctrls.MoveNext())
                Dim ctrl As Control = ctrls.Current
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
            End While
            'set up button and label config for log on type read only or with edit, add, delete
            If ScbaButtonEdit = False Then
                ' Without edit rights the editing buttons and their labels are hidden. PicPrint
                ' and PicPrintMaintenance are not in either list and are left as they are.
                MaskLabel.Text = "SCBA Mask Inventory and Maintenance (Read Only)"
                PicSave.Visible = False
                lblSave.Visible = False
                PicAdd.Visible = False
                lblAdd.Visible = False
                PicDelete.Visible = False
                lblDelete.Visible = False
                PicAddMaintenance.Visible = False
                lblAddMaintenance.Visible = False
                PicDeleteMaintenance.Visible = False
                lblDeleteMaintenance.Visible = False
                EditMaskNumberPic.Visible = False
                PicEditManufacturerList.Visible = False
                PicEditModelList.Visible = False
            Else
                MaskLabel.Text = "SCBA Mask Inventory and Maintenance"
                PicSave.Visible = True
                lblSave.Visible = True
                PicAdd.Visible = True
                lblAdd.Visible = True
                PicDelete.Visible = True
                lblDelete.Visible = True
                PicAddMaintenance.Visible = True
                lblAddMaintenance.Visible = True
                PicDeleteMaintenance.Visible = True
                lblDeleteMaintenance.Visible = True
                EditMaskNumberPic.Visible = True
                PicEditManufacturerList.Visible = True
                PicEditModelList.Visible = True
            End If

            Cursor = Cursors.WaitCursor
            ID_NumberTextBox.ReadOnly = True
            ' The database fill is deferred to LoadTimer so the form can finish loading and appear
            ' first. The 100 ms interval is only a short delay before the tick.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True
            TblScbaMaskInventoryDataGridView.EnableHeadersVisualStyles = False
            TblScbaMaskInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblScbaMaskMaintDataGridView.EnableHeadersVisualStyles = False
            TblScbaMaskMaintDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Column positions 0 and 4 are taken to be the service date and the cost. "d" is the
            ' short date and "c" is currency, both in the current culture, so reordering the grid
            ' columns moves these formats onto other data.
            TblScbaMaskMaintDataGridView.Columns(0).DefaultCellStyle.Format = "d" 'service date
            TblScbaMaskMaintDataGridView.Columns(4).DefaultCellStyle.Format = "c" 'cost
            Cursor = Cursors.Default
            TblScbaMaskInventoryDataGridView.Focus()

        Catch ex As Exception
                Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "LOAD ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub LoadTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadTimer.Tick
        Try
            ' The timer is switched off first so the tick runs only once, even if the fill is slow
            ' or throws.
            LoadTimer.Enabled = False
            ' Implicit String to Integer conversion. A non-numeric customer ID throws here, so
            ' neither the grid nor any of the lists is loaded.
            Dim CustomerNumeric As Integer = GlobalCustomerID
            ' Loads the inventory rows for this customer into the dataset table behind the
            ' inventory grid. Selection changes caused by the fill are handled by the grid's
            ' SelectionChanged handler.
            Me.ScbaMaskInventoryTableAdapter.Fill(Me.DataDemonDataSet.ScbaMaskInventory, CustomerNumeric)
            TblScbaMaskInventoryDataGridView.Focus()
            ' The combo lists are loaded after the grid fill. Each loader has its own Try, so one
            ' failing list does not stop the others from loading.
            LoadMembers()
            LoadFormData_ManufactureList()
            LoadFormData_ModelList()
            LoadFormData_SizeList()
            DatabaseConnection_StationNames()
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading SCBA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'load maintenance table based on selected scba inventory line
    Private Sub TblScbaCylinderInventoryDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblScbaMaskInventoryDataGridView.SelectionChanged
        Try
            Cursor = Cursors.WaitCursor
            ' Inputs are enabled only when the grid has rows. An empty grid, for example after the
            ' last mask is deleted, disables them again so nothing is typed into a row that does
            ' not exist.
            If TblScbaMaskInventoryDataGridView.Rows.Count >= 1 Then
                Dim ctrls As System.Collections.IEnumerator
                ctrls = Me.Controls.GetEnumerator
                While (ctrls.MoveNext())
                    Dim ctrl As Control = ctrls.Current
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
                End While

                Dim MyCustomerID As Integer = GlobalCustomerID
                ' ScbaMaskIDTextBox follows the current inventory row. Empty or non-numeric text
                ' throws on this conversion, and the Catch reports it.
                Dim MyScbaMaskID As Integer = ScbaMaskIDTextBox.Text

                ' Replaces the maintenance table's contents with rows for this customer and this
                ' mask only. The lower grid therefore always shows the selected mask's history.
                Me.ScbaMaskMaintTableAdapter.FillByMaskID(Me.DataDemonDataSet.ScbaMaskMaint, MyCustomerID, MyScbaMaskID)
            Else
                Dim ctrls1 As System.Collections.IEnumerator
                ctrls1 = Me.Controls.GetEnumerator
                While (ctrls1.MoveNext())
                    Dim ctrl As Control = ctrls1.Current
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
                End While
            End If
            ' Runs on every selection change, but LoadAttachmentList queries only while the
            ' attachments tab is showing.
            LoadAttachmentList()
            Cursor = Cursors.Default
            ID_NumberTextBox.ReadOnly = True

            ' Case-insensitive substring test. "Scott" or "SCOTT AV-3000" shows the Scott picture,
            ' and any other text, including an empty box, shows the MSA picture.
            If ManufacturerComboBox.Text.ToUpper.Contains("SCOTT") Then
                PicMsaMask.Visible = False
                PicScottMask.Visible = True
            Else
                PicMsaMask.Visible = True
                PicScottMask.Visible = False
            End If


        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'save changes made to database both Inventory and Maintenance
    Private Sub PicSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSave.Click
        Try
            ' Nothing is written without edit rights or when the inventory grid has no rows.
            If ScbaButtonEdit Then
                Cursor = Cursors.WaitCursor
                If TblScbaMaskInventoryDataGridView.Rows.Count >= 1 Then
                    ' Validate commits the value in the focused control to its binding. The two
                    ' EndEdit calls then commit pending edits in the current inventory and
                    ' maintenance rows. Without these calls, UpdateAll would not see the last
                    ' value typed.
                    Me.Validate()
                    Me.ScbaMaskInventoryBindingSource.EndEdit()
                    Me.ScbaMaskMaintBindingSource.EndEdit() 'not sure of the order if we're ending both edits at the same time
                    ' UpdateAll writes every pending insert, update and delete across the
                    ' dataset's tables, not only the current row.
                    Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                    Cursor = Cursors.WaitCursor
                    Dim MyCustomerID As Integer = GlobalCustomerID
                    Dim MyScbaMaskID As Integer = ScbaMaskIDTextBox.Text
                    ' Reloads the selected mask's maintenance rows from the database after the
                    ' write, so the grid shows the stored values.
                    Me.ScbaMaskMaintTableAdapter.FillByMaskID(Me.DataDemonDataSet.ScbaMaskMaint, MyCustomerID, MyScbaMaskID)
                    Cursor = Cursors.Default
                    ID_NumberTextBox.ReadOnly = True
                    Beep()
                End If
            End If
            Cursor = Cursors.Default

        Catch ex As Exception
            Try
                ' On failure the pending maintenance edit is cancelled, while inventory edits stay
                ' in the dataset. The inner Try keeps a second error raised here from escaping the
                ' handler.
                ScbaMaskMaintBindingSource.CancelEdit()
                Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    'add a line to inventory which allows the entry of a new SCBA Mask
    Private Sub PicAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAdd.Click
        Try
            ' The direct-child input controls are enabled here because they may have been disabled
            ' while the grid was empty.
            Dim ctrls1 As System.Collections.IEnumerator
            ctrls1 = Me.Controls.GetEnumerator
            While (ctrls1.MoveNext())
                Dim ctrl As Control = ctrls1.Current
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
            End While

            ' AddNew appends a row to the inventory binding source and makes it current, so the
            ' controls below write into that row. Nothing reaches the database until save, print
            ' or closing the form.
            ScbaMaskInventoryBindingSource.AddNew()
            ID_NumberTextBox.Text = ""
            LoacationComboBox.Text = ""
            ManufacturerComboBox.Text = ""
            ModelComboBox.Text = ""
            Serial_NumberTextBox.Text = ""
            StationComboBox.Text = ""
            BarcodeTextBox.Text = ""
            ' Gives the new row this customer's key, the same value used as the filter when the
            ' inventory table is filled.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
            Inservice_DateDateTimePicker.Value = DateTime.Now.Date
            Scheduled_Retire_DateDateTimePicker.Value = DateTime.Now.Date
            ID_NumberTextBox.Focus()
            ' The ID number is editable only for the new row. A selection change or a save sets it
            ' back to read only.
            ID_NumberTextBox.ReadOnly = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Delete a line from the inventory table
    Private Sub PicDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Would you like to delete selected mask", "DELETE MASK", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent marks the current inventory row as deleted in the dataset, and
                ' UpdateAll then sends the delete to the database. With no current row,
                ' RemoveCurrent throws and the Catch shows the message.
                ScbaMaskInventoryBindingSource.RemoveCurrent()
                Me.Validate()
                Me.ScbaMaskInventoryBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'add record to maintenance table
    Private Sub PicAddMaintenance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAddMaintenance.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            AddNewMaintenance = True
            ' Show is modeless, so this handler returns at once and the cursor is reset as soon as
            ' the edit form opens.
            frmEditScbaMaskMaintenance.Show()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    'can also click on line in maintenance table to open edit form
    Private Sub TblScbaPackMaintDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblScbaMaskMaintDataGridView.CellDoubleClick
        ' Wired to CellDoubleClick, so any double-click in the maintenance grid opens the same
        ' edit form with AddNewMaintenance set to False.
        Try
            Me.Cursor = Cursors.WaitCursor
            AddNewMaintenance = False
            frmEditScbaMaskMaintenance.Show()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    'delete from maintenance records
    Private Sub PicDeleteMaintenance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDeleteMaintenance.Click
        Try
            If MessageBox.Show("Would you like to delete selected item ?", "DELETE MAINTENANCE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Same pattern as the inventory delete, applied to the current maintenance row.
                ScbaMaskMaintBindingSource.RemoveCurrent()
                Me.Validate()
                Me.ScbaMaskMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    'save data when user hits X instead of clicking on save Button
    Private Sub frmLogs_Closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        ' Runs on every close, including the close started by CloseMaskButton. Users with edit
        ' rights get all pending inventory and maintenance changes written here.
        Try
            Cursor = Cursors.WaitCursor
            If ScbaButtonEdit = True Then
                Me.Validate()
                Me.ScbaMaskInventoryBindingSource.EndEdit()
                Me.ScbaMaskMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            ' Answering No cancels the close so the user can correct the data. Answering Yes lets
            ' the form close, and the unsaved dataset changes are dropped. The handler's parameter
            ' is typed as EventArgs, so it is cast to FormClosingEventArgs to reach Cancel.
            If MessageBox.Show(ex.Message & vbCrLf & "Close without saving changes?", "Save Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                DirectCast(e, FormClosingEventArgs).Cancel = True
            End If
        End Try
    End Sub


    'load members name into combobox
    Public Sub LoadMembers()
        ' Lists the members of this customer whose Status is one of the four values in the query.
        ' Members with any other status are left out.
        Try
            LoacationComboBox.Items.Clear()
            Dim MemberIDNumber As String = Nothing
            Dim LastName As String = Nothing
            Dim FirstName As String = Nothing
            Dim MiddleInitial As String = Nothing
            Using DatabaseConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            DatabaseConnection.Open()
            Dim Query As String = "SELECT IDNumber,LastName, FirstName, MI  FROM MemberInformation WHERE Customers_CustomerID = @Customers_CustomerID" & _
                                  "  AND (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'CAREER') ORDER BY LastName"
            Dim command As MySqlCommand = New MySqlCommand(Query, DatabaseConnection)
            command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            Dim reader As MySqlDataReader
            ' CloseConnection makes closing the reader also close the connection. The Using block
            ' disposes the connection in any case, including when an exception skips the explicit
            ' closes.
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read
                    MemberIDNumber = reader.Item("IDNumber").ToString
                    LastName = reader.Item("LastName").ToString
                    FirstName = reader.Item("FirstName").ToString
                    MiddleInitial = reader.Item("MI").ToString
                    ' Each entry has the form "ID  LAST, FIRST MI" with two spaces after the ID.
                    ' For example, IDNumber 17 gives "17  LAST, FIRST M". An empty MI leaves a
                    ' trailing space.
                    LoacationComboBox.Items.Add(MemberIDNumber & "  " & LastName & ", " & FirstName & " " & MiddleInitial)
                End While
            End If
            reader.Close()
            DatabaseConnection.Close()
            command.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'load manufacturer combo box
    Public Sub LoadFormData_ManufactureList()
        ' The list is cleared first so that calling the loader again does not duplicate entries.
        ' Entries are per customer and sorted by name. The model, station and size loaders below
        ' follow the same pattern.
        Try
            ManufacturerComboBox.Items.Clear()
            Using DatabaseConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            DatabaseConnection.Open()
            Dim Query As String = "SELECT Manufacturer FROM ManufacturerList WHERE Customers_CustomerID = @Customers_CustomerID  ORDER BY Manufacturer"
            Dim command As MySqlCommand = New MySqlCommand(Query, DatabaseConnection)
            command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            Dim reader As MySqlDataReader
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read
                    ManufacturerComboBox.Items.Add(reader.Item("Manufacturer").ToString)
                End While
            End If
            reader.Close()
            DatabaseConnection.Close()
            command.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Manufacturer List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'load model combo box
    Public Sub LoadFormData_ModelList()
        Try
            ModelComboBox.Items.Clear()
            Using DatabaseConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            DatabaseConnection.Open()
            Dim Query As String = "SELECT Model FROM ModelList WHERE Customers_CustomerID = @Customers_CustomerID  ORDER BY Model"
            Dim command As MySqlCommand = New MySqlCommand(Query, DatabaseConnection)
            command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            Dim reader As MySqlDataReader
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read
                    ModelComboBox.Items.Add(reader.Item("Model").ToString)
                End While
            End If
            reader.Close()
            DatabaseConnection.Close()
            command.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Model List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'bring in list of Fire Stations
    Sub DatabaseConnection_StationNames()
        ' Declared without an access modifier, which makes it Public in a VB class, like the other
        ' loaders.
        Try
            StationComboBox.Items.Clear()
            Using DatabaseConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            DatabaseConnection.Open()
            Dim Query As String = "SELECT StationName FROM StationList WHERE Customers_CustomerID = @Customers_CustomerID  ORDER BY StationName"
            Dim command As MySqlCommand = New MySqlCommand(Query, DatabaseConnection)
            command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            Dim reader As MySqlDataReader
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read
                    StationComboBox.Items.Add(reader.Item("StationName").ToString)
                End While
            End If
            reader.Close()
            DatabaseConnection.Close()
            command.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Station List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    'load size combo box
    Public Sub LoadFormData_SizeList()
        Try
            SizeComboBox.Items.Clear()
            Using DatabaseConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            DatabaseConnection.Open()
            Dim Query As String = "SELECT Size FROM SizeList WHERE Customers_CustomerID = @Customers_CustomerID ORDER BY Size"
            Dim command As MySqlCommand = New MySqlCommand(Query, DatabaseConnection)
            command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            Dim reader As MySqlDataReader
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read
                    SizeComboBox.Items.Add(reader.Item("Size").ToString)
                End While
            End If
            reader.Close()
            DatabaseConnection.Close()
            command.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading size list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    'catch data errors
    Private Sub TblScbaCylniderMaintDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblScbaMaskInventoryDataGridView.DataError
        Try
            ' Handling DataError suppresses the grid's default error dialog. Cancelling the edit
            ' reverts the current row's uncommitted values, so the bad entry is dropped.
            ScbaMaskInventoryBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    Private Sub DataGridView_DataError1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblScbaMaskMaintDataGridView.DataError
        Try
            ' Same handling for the maintenance grid and its binding source.
            ScbaMaskMaintBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    'mouse events controling button color and style
    Private Sub PicSave_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSave.MouseEnter
        ' Each of these seven handlers gives its own button a FixedSingle border and clears the
        ' other six. At most one button in the group is therefore outlined after any of them runs.
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicAddMaintenance.BorderStyle = BorderStyle.None
            PicDeleteMaintenance.BorderStyle = BorderStyle.None
            PicPrintMaintenance.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAdd.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicAddMaintenance.BorderStyle = BorderStyle.None
            PicDeleteMaintenance.BorderStyle = BorderStyle.None
            PicPrintMaintenance.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicDelete_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDelete.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicPrint.BorderStyle = BorderStyle.None
            PicAddMaintenance.BorderStyle = BorderStyle.None
            PicDeleteMaintenance.BorderStyle = BorderStyle.None
            PicPrintMaintenance.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicPrint_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrint.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.FixedSingle
            PicAddMaintenance.BorderStyle = BorderStyle.None
            PicDeleteMaintenance.BorderStyle = BorderStyle.None
            PicPrintMaintenance.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicAddMaintenance_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddMaintenance.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicAddMaintenance.BorderStyle = BorderStyle.FixedSingle
            PicDeleteMaintenance.BorderStyle = BorderStyle.None
            PicPrintMaintenance.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicPicDeleteMaintenance_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteMaintenance.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicAddMaintenance.BorderStyle = BorderStyle.None
            PicDeleteMaintenance.BorderStyle = BorderStyle.FixedSingle
            PicPrintMaintenance.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub


    Private Sub PicPrintMaintenance_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrintMaintenance.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicAddMaintenance.BorderStyle = BorderStyle.None
            PicDeleteMaintenance.BorderStyle = BorderStyle.None
            PicPrintMaintenance.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    'enable editing of mask number
    Private Sub EditPackNumberPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditMaskNumberPic.Click
        ' Read only is restored when the inventory selection changes or after a save.
        ID_NumberTextBox.ReadOnly = False
    End Sub

    'edit manufacturer list
    Private Sub PicEditManufacturerList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEditManufacturerList.Click
        ' ShowDialog blocks here until the list editor is closed.
        frmManufactureList.ShowDialog()
    End Sub

    'edit model list
    Private Sub PicEditModelList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEditModelList.Click
        frmModelList.ShowDialog()
    End Sub

    'edit size list
    Private Sub PicEditSizeList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEditSizeList.Click
        frmSizeList.ShowDialog()
    End Sub

    'close form
    Private Sub CloseMaskButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseMaskButton.Click
        ' frmScbaPack is enabled again before this form closes. The Close call then runs the
        ' FormClosing handler, which saves for users with edit rights.
        frmScbaPack.Enabled = True
        Me.Close()
    End Sub

    'close routine
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Disposing on close means the next use of the default frmScbaMask instance builds a new
        ' form. That new form re-reads the login and FTP fields.
        Me.Dispose()
    End Sub

    'save (with edit rights) then print mask inventory
    Private Sub PicPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicPrint.Click
        Try
            ' Only inventory edits are committed before the report viewer opens modally. Read-only
            ' users go straight to the report.
            If ScbaButtonEdit Then
                Me.Validate()
                Me.ScbaMaskInventoryBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
            frmScbaMaskInventoryReportViewer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'save (with edit rights) then print maintenance record for only selected mask
    Private Sub PicPrintMaintenance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrintMaintenance.Click
        Try
            ' Only maintenance edits are committed here, and then the maintenance report viewer
            ' opens modally.
            If ScbaButtonEdit Then
                Me.Validate()
                Me.ScbaMaskMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
            frmScbaMaskMaintenanceReportViewer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'prevent dropdown on combobox to disable editing from combobox
    Private Sub LoacationComboBox_keydown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoacationComboBox.KeyDown
        ' This only closes the drop-down list. The keystroke itself still reaches the combo box
        ' text.
        LoacationComboBox.DroppedDown = False
    End Sub

    Private Sub ManufacturerComboBox_keydown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManufacturerComboBox.KeyDown
        ManufacturerComboBox.DroppedDown = False
    End Sub
    Private Sub ModelComboBox_keydown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModelComboBox.KeyDown
        ModelComboBox.DroppedDown = False
    End Sub
    Private Sub SizeComboBox_Keydown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SizeComboBox.KeyDown
        SizeComboBox.DroppedDown = False
    End Sub

    'edit station list
    Private Sub PicEditStationList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEditStationList.Click
        frmStationNameList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Switching tabs refreshes the attachment list whenever the attachments tab becomes the
    ''' selected tab.
    ''' </summary>
    Private Sub ScbaTabControl_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScbaTabControl.SelectedIndexChanged
        LoadAttachmentList()
    End Sub
    'load attachment list
    Private Sub LoadAttachmentList()
        Try
            ' Index 1 is taken as the attachments tab. On any other tab nothing happens, and the
            ' list keeps its previous contents.
            If ScbaTabControl.SelectedIndex = 1 Then
                Cursor = Cursors.WaitCursor
                AttachmentsListBox.Items.Clear()
                Using DatabaseConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                DatabaseConnection.Open()
                ' DISTINCT lists a name once even when the table holds several rows for it, as
                ' happens when the same file is uploaded twice for one mask. The names are the
                ' prefixed remote names built in UploadAttachment. OpenAttachments and
                ' DeleteAttachment use them exactly as listed.
                Dim Query As String = "SELECT DISTINCT(AttachmentFileName) FROM ScbaMaskAttachments WHERE Customers_CustomerID = @Customers_CustomerID" & _
                    " AND ScbaMaskInventory_ScbaMaskID = @ScbaMaskInventory_ScbaMaskID  ORDER BY AttachmentFileName"
                Dim command As MySqlCommand = New MySqlCommand(Query, DatabaseConnection)
                command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
                command.Parameters.Add("@ScbaMaskInventory_ScbaMaskID", MySqlDbType.VarChar).Value = ScbaMaskIDTextBox.Text
                Dim reader As MySqlDataReader
                reader = command.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    While reader.Read
                        AttachmentsListBox.Items.Add(reader.Item("AttachmentFileName").ToString)
                    End While
                End If
                Cursor = Cursors.Default
                reader.Close()
                DatabaseConnection.Close()
                command.Dispose()
                DatabaseConnection.Dispose()
                End Using
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error reading attachment list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Double click to open attachment
    Private Sub AttachmentsListBox_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles AttachmentsListBox.DoubleClick, Open_ToolStripMenuItem.Click
        Try
            ' The selected name is captured on the UI thread. The worker receives only this string
            ' and never touches the list box.
            Dim variable As String = AttachmentsListBox.SelectedItem.ToString()
            'make sure file is not already open locally on users drive.
            Dim FileName As String = Path.Combine(AttachmentsFilePath, AttachmentsListBox.SelectedItem.ToString())
            ' If a local copy exists, it is opened exclusively with FileShare.None and closed at
            ' once. If another program still holds it, File.Open throws and the Catch shows the
            ' warning instead of downloading over the open file.
            If File.Exists(FileName) = False Then
                ' The download runs on a background thread so the form stays responsive.
                ' IsBackground lets the application exit without waiting for the thread.
                Thread4 = New Thread(Sub() OpenAttachments(variable))
                Thread4.IsBackground = True
                Thread4.Start()
            Else
                Dim fs As FileStream = File.Open(FileName, FileMode.Open, FileAccess.Read, FileShare.None)
                fs.Close()
                Thread4 = New Thread(Sub() OpenAttachments(variable))
                Thread4.IsBackground = True
                Thread4.Start()
            End If
        Catch
            Cursor = Cursors.Default
            MessageBox.Show("File is aready open", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so cursor changes go through SetCursorFromWorker rather than
    ''' assigning Cursor directly.
    ''' </summary>
    Private Sub OpenAttachments(ByVal FileName As String)
        Try
            SetCursorFromWorker(Cursors.WaitCursor)
            If FileName IsNot Nothing Then
                Dim LocalFileName As String = Path.Combine(AttachmentsFilePath, FileName)
                ' The remote path is scba_attachments/ plus the stored name, on the configured
                ' host and port.
                Dim ftpRequest As System.Net.FtpWebRequest = CType(WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/scba_attachments/" & FileName), Net.FtpWebRequest)
                ' SecurityProtocol is process-wide, so this setting also applies to later
                ' ServicePointManager-based connections made anywhere in the application.
                ' EnableSsl makes the FtpWebRequest negotiate TLS.
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                ftpRequest.EnableSsl = True 'Enables ssl
                ftpRequest.Credentials = New NetworkCredential(ftpUser, ftpPW)
                ftpRequest.Method = Net.WebRequestMethods.Ftp.DownloadFile
                Using ftpResponse As Net.FtpWebResponse = CType(ftpRequest.GetResponse(), Net.FtpWebResponse)
                Dim ftpStream As IO.Stream = ftpResponse.GetResponseStream
                ' File.Create overwrites any existing local copy, which is why the caller first
                ' checks that the copy is not locked. If the Attachments folder does not exist,
                ' this throws and the Catch reports it.
                Using fs As IO.Stream = IO.File.Create(LocalFileName)
                ftpStream.CopyTo(fs)
                fs.Close()
                End Using
                ftpResponse.Close()
                End Using
                ' Process.Start with a file path opens the file in the program Windows associates
                ' with its extension.
                Process.Start(LocalFileName)
            End If
            SetCursorFromWorker(Cursors.Default)
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Error Opening Attachemts ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'a form closed while the download ran has no cursor left to set
    Private Sub SetCursorFromWorker(ByVal NewCursor As Windows.Forms.Cursor)
        Try
            ' Invoke runs the assignment on the UI thread and blocks the worker until it has
            ' finished.
            Me.Invoke(New MethodInvoker(Sub() Cursor = NewCursor))
        Catch
        End Try
    End Sub

    'allow user to drag files into box an save as attachment to be opened later
    Private Sub AttachmentsListBox_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles AttachmentsListBox.DragEnter
        Try
            ' Only file drops get the Copy effect. Any other data leaves the effect at None, so
            ' the drop is refused.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            End If
        Catch
        End Try
    End Sub

    Private Sub AttachmentsListBox_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles AttachmentsListBox.DragDrop
        Try
            Cursor = Cursors.WaitCursor
            ' Files are uploaded one at a time on the UI thread, each passed through SourcePath. A
            ' file refused by UploadAttachment is skipped and the loop continues, and the list is
            ' refreshed once after all files.
            For Each item As String In CType(e.Data.GetData(DataFormats.FileDrop), String())
                SourcePath = item
                UploadAttachment()
            Next
            LoadAttachmentList()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub AddAttachment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicAddAttachment.Click, AddToolStripMenuItem.Click
        Try
            ' Cancelling the dialog leaves everything unchanged.
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                SourcePath = OpenFileDialog.FileName
                UploadAttachment()
                LoadAttachmentList()
                Cursor = Cursors.Default
            End If
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Paste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Paste_ToolStripMenuItem.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim data As IDataObject
            data = Clipboard.GetDataObject()
            ' GetData returns an array of file paths when files were copied. Without file data it
            ' returns Nothing, the loop throws, and the Catch only resets the cursor.
            For Each file As String In data.GetData(DataFormats.FileDrop)
                SourcePath = Path.GetFullPath(file.ToString)
                UploadAttachment()
            Next
            LoadAttachmentList()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Sends the file at SourcePath to the FTP attachments folder, then records it in
    ''' ScbaMaskAttachments. The database step runs only if the upload succeeded.
    ''' </summary>
    Private Sub UploadAttachment()
        Dim FileName As String = String.Empty
        Dim ScbaMaskID As String = String.Empty
        Try
            Cursor = Cursors.WaitCursor
            FileName = System.IO.Path.GetFileName(SourcePath)
            Dim fi As FileInfo = New FileInfo(SourcePath)
            ' The limit is 5,000,000 bytes, counted in decimal. A file of exactly 5,000,000 bytes
            ' passes, and one of 5,000,001 bytes is refused. FileInfo.Length throws for a missing
            ' file, which the Catch below reports.
            If fi.Length > 5000000 Then
                Cursor = Cursors.Default
                MessageBox.Show("File is too large to upload", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' This is a substring test on the whole name, not only the extension. "backup.zip" is
            ' refused and so is "a.zip.txt". The name is lowercased first, so ".EXE" is also
            ' caught.
            If FileName.ToLowerInvariant().Contains(".zip") Then
                Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.zip)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If FileName.ToLowerInvariant().Contains(".exe") Then
                Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.exe)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' The remote name embeds the customer and mask, which keeps files for different masks
            ' apart. For example, customer 7, mask 42 and file "cert.pdf" give "doc7_MaskID42!
            ' cert.pdf". The same string is stored in the database and used later to open and
            ' delete the file.
            ScbaMaskID = "doc" & GlobalCustomerID & "_MaskID" & ScbaMaskIDTextBox.Text & "! " & FileName
            Dim ftpRequest As System.Net.FtpWebRequest = CType(WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/scba_attachments/" & ScbaMaskID), Net.FtpWebRequest)
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            ftpRequest.EnableSsl = True 'Enables ssl
            ftpRequest.Credentials = New NetworkCredential(ftpUser, ftpPW)
            ftpRequest.Method = Net.WebRequestMethods.Ftp.UploadFile
            ' The whole file is read into memory before sending, and the size limit above bounds
            ' how much that is.
            Dim bytesToSend As Byte() = File.ReadAllBytes(SourcePath)
            ' Disposing the request stream completes the upload.
            Using ftpStream As IO.Stream = ftpRequest.GetRequestStream
            ftpStream.Write(bytesToSend, 0, bytesToSend.Length)
            ftpStream.Close()
            ftpStream.Dispose()
            End Using
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Adding Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Exit Sub skips the database insert, so a failed upload leaves no row pointing at a
            ' file that is not on the server.
            Exit Sub
        End Try

        'log data in the database
        Try
            Using DatabaseConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Dim Query As String = "INSERT INTO ScbaMaskAttachments (Customers_CustomerID, ScbaMaskInventory_ScbaMaskID, MaskNumber, AttachmentFileName) " & _
                        " VALUES (@Customers_CustomerID, @ScbaMaskInventory_ScbaMaskID, @MaskNumber, @AttachmentFileName)"
            Using command As MySqlCommand = New MySqlCommand(Query, DatabaseConnection)
            command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            command.Parameters.Add("@ScbaMaskInventory_ScbaMaskID", MySqlDbType.VarChar).Value = ScbaMaskIDTextBox.Text
            ' MaskNumber stores the ID number shown in ID_NumberTextBox alongside the mask's key.
            command.Parameters.Add("@MaskNumber", MySqlDbType.VarChar).Value = ID_NumberTextBox.Text
            command.Parameters.Add("@AttachmentFileName", MySqlDbType.VarChar).Value = ScbaMaskID
            DatabaseConnection.Open()
            ' If this insert fails, the file stays on the server but no row lists it.
            command.ExecuteNonQuery()
            DatabaseConnection.Close()
            End Using
            End Using
            Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating database with new attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'delete attachment
    Private Sub PicDeleteAttachment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicDeleteAttachment.Click, DeleteToolStripMenuItem.Click
        Try
            ' Acts only when an item is selected. The name and mask ID are read here on the UI
            ' thread, before the worker starts.
            If AttachmentsListBox.SelectedItem <> Nothing Then
                If MessageBox.Show("Are you sure you want to permanently delete this attachment?", "DELETE ATTACHMENT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Dim AttachmentFileName As String = AttachmentsListBox.SelectedItem.ToString
                    Dim ScbaMaskID As String = ScbaMaskIDTextBox.Text
                    Thread3 = New Thread(Sub() DeleteAttachment(AttachmentFileName, ScbaMaskID))
                    Thread3.IsBackground = True
                    Thread3.Start()
                End If
            Else
                MessageBox.Show("No file selected", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Removes the database row first and the server file second. If the database step fails, the
    ''' method stops and the file is kept, so the list and the server still agree.
    ''' </summary>
    Private Sub DeleteAttachment(ByVal AttachmentFileName As String, ByVal ScbaMaskID As String)
        'first delete from database
        Try
            SetCursorFromWorker(Cursors.WaitCursor)
            Using DatabaseConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ' Matches on customer, mask and stored name, so every duplicate row for that name is
            ' removed at once.
            Dim Query As String = "DELETE FROM ScbaMaskAttachments WHERE Customers_CustomerID = @Customers_CustomerID" & _
                " AND ScbaMaskInventory_ScbaMaskID = @ScbaMaskInventory_ScbaMaskID AND AttachmentFileName = @AttachmentFileName "
            Dim command As MySqlCommand = New MySqlCommand(Query, DatabaseConnection)
            command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            command.Parameters.Add("@ScbaMaskInventory_ScbaMaskID", MySqlDbType.VarChar).Value = ScbaMaskID
            command.Parameters.Add("@AttachmentFileName", MySqlDbType.VarChar).Value = AttachmentFileName
            DatabaseConnection.Open()
            command.ExecuteNonQuery()
            DatabaseConnection.Close()
            DatabaseConnection.Dispose()
            End Using
            ' LoadAttachmentList touches controls, so it is marshalled to the UI thread. It
            ' refreshes the list only while the attachments tab is showing.
            Me.Invoke(New MethodInvoker(AddressOf LoadAttachmentList))
            SetCursorFromWorker(Cursors.Default)
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Error deleting attacment from database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        'now delete from server
        Try
            Dim Ftp_Delete As FtpWebRequest = CType(WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/scba_attachments/" & AttachmentFileName), Net.FtpWebRequest)
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Ftp_Delete.EnableSsl = True 'Enables ssl
            Ftp_Delete.Credentials = New NetworkCredential(ftpUser, ftpPW)
            Ftp_Delete.Method = Net.WebRequestMethods.Ftp.DeleteFile
            ' A failure here is reported after the row is already gone. The file then stays on the
            ' server but is no longer listed.
            Dim response2 As FtpWebResponse = Ftp_Delete.GetResponse()
            response2.Close()
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AddAttachment_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicAddAttachment.MouseEnter
        Try
            PicAddAttachment.BorderStyle = BorderStyle.FixedSingle
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDeleteAttachment_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDeleteAttachment.MouseEnter
        Try
            PicDeleteAttachment.BorderStyle = BorderStyle.FixedSingle
            PicAddAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub AttachmentsListBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AttachmentsListBox.Click
        Try
            ' Clicking in the list clears the outline on both attachment buttons.
            PicAddAttachment.BorderStyle = BorderStyle.None
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

End Class
