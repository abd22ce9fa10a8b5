' Shows one customer's SCBA battery inventory in an editable grid with detail controls. It also
' shows the maintenance rows of the selected battery, and file attachments whose files sit on an
' FTP server and whose names are indexed in the ScbaBatteryAttachments table. Load sets up the
' controls and edit rights, then starts LoadTimer; the tick fills the inventory grid and the pack,
' manufacturer, model and station lists. Each inventory selection change re-enables inputs and
' refills the maintenance grid and attachment list for the battery ID in ScbaBatteryIDTextBox.
' Save, delete, print and close commit through TableAdapterManager.UpdateAll. Attachment downloads
' and deletes run on background threads and hand UI work back through Invoke, while uploads run on
' the UI thread, reading the file path from the shared SourcePath field.
Imports MySql.Data.MySqlClient
Imports System.Net
Imports System.Threading

Public Class frmScbaBattery

    ''' <summary>
    ''' The connection string, customer ID and edit right are read from frmLogin when this form
    ''' instance is constructed, so later changes on frmLogin are not seen here. GlobalCustomerID is
    ''' a string, and the table-adapter fills convert it with CType to Integer, which throws if it
    ''' is not numeric.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend ScbaButtonEdit As Boolean = frmLogin.ScbaButtonEdit
    Friend CurrentItemIndex As Integer
    ''' <summary>
    ''' Set to True by the add-maintenance icon and to False by a double-click on a maintenance row,
    ''' just before the maintenance editor is shown.
    ''' </summary>
    Friend AddNewMaintenance As Boolean = False
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Local cache folder for downloaded attachments, ending in a backslash. A downloaded file is
    ''' saved here under its stored name, so downloading the same name again overwrites the cached
    ''' copy.
    ''' </summary>
    Friend AttachmentsFilePath As String = ApplicationPath & "\Attachments\"
    Friend ftpUrl As String = frmMainMenu.ftpUrl
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW
    ''' <summary>
    ''' Thread3 holds the most recently started attachment delete and Thread4 the most recent
    ''' download. Each click replaces the reference, and both are background threads, so they do not
    ''' keep the process alive on exit.
    ''' </summary>
    Friend Thread1 As Thread
    Friend Thread2 As Thread
    Friend Thread3 As Thread
    Friend Thread4 As Thread
    ''' <summary>
    ''' The local file that UploadAttachment reads. Every caller assigns it immediately before
    ''' calling UploadAttachment, one file at a time.
    ''' </summary>
    Friend SourcePath As String = String.Empty

    Private Sub frmScbaBattery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try

            ' Disable all controls on the form except close button. Top data grid will remain enabled.
            For Each c As Control In Me.Controls
                ' Only direct children of the form are visited, so inputs placed inside panels or
                ' tab pages are not touched. Grids are none of these four types, so they stay
                ' enabled.
                If TypeOf c Is ComboBox Then
                    CType(c, ComboBox).Enabled = False
                End If
                If TypeOf c Is TextBox Then
                    CType(c, TextBox).Enabled = False
                End If
                If TypeOf c Is DateTimePicker Then
                    CType(c, DateTimePicker).Enabled = False
                End If
                If TypeOf c Is NumericUpDown Then
                    CType(c, NumericUpDown).Enabled = False
                End If
            Next

            ' Set security level
            If ScbaButtonEdit = False Then
                ' Without edit rights, the save, add, delete, maintenance and list-edit icons and
                ' labels are hidden. The print icons, PicEditStationList and the attachment icons
                ' stay visible. PicSave_Click checks the flag again, while the add and delete
                ' click handlers do not check it.
                PackLabel.Text = "SCBA Battery Inventory and Maintenance (Read Only)"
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
                EditPackNumberPic.Visible = False
                PicEditManufacturerList.Visible = False
                PicEditModelList.Visible = False
            Else
                PackLabel.Text = "SCBA Battery Inventory and Maintenance"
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
                EditPackNumberPic.Visible = True
                PicEditManufacturerList.Visible = True
                PicEditModelList.Visible = True
            End If
            Me.Cursor = Cursors.WaitCursor

            ' ID_NumberTextBox stays read-only until PicAdd_Click or EditPackNumberPic_Click
            ' unlocks it, and selection changes and saves lock it again.
            ID_NumberTextBox.ReadOnly = True

            ScbaBatteryInventoryDataGridView.EnableHeadersVisualStyles = False
            ScbaBatteryInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ScbaBatteryMaintDataGridView.EnableHeadersVisualStyles = False
            ScbaBatteryMaintDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            ' Formats are assigned by column position: column 0 shows a short date and column 4
            ' shows currency. Reordering the grid's columns moves these formats onto other data.
            ScbaBatteryMaintDataGridView.Columns(0).DefaultCellStyle.Format = "d"
            ScbaBatteryMaintDataGridView.Columns(4).DefaultCellStyle.Format = "c"

            ' Data loading is deferred to LoadTimer, 100 ms later, so Load returns and the form
            ' can appear first. That is why the cursor is reset right away, before any data is
            ' read.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "LOAD ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LoadTimer_Tick(sender As Object, e As EventArgs) Handles LoadTimer.Tick
        Try
            ' The timer is disabled before any work, so the tick runs once even if a fill below
            ' throws.
            LoadTimer.Enabled = False

            ' Fills only rows for the current customer, converting the ID to Integer. Binding
            ' these rows drives SelectionChanged, which loads the maintenance grid and
            ' attachments.
            Me.ScbaBatteryInventoryTableAdapter.Fill(Me.DataDemonDataSet.ScbaBatteryInventory, CType(GlobalCustomerID, Integer))
            ScbaBatteryInventoryDataGridView.Focus()
            ' Each list loader opens its own connection and catches its own errors, so a failure
            ' in one shows its message without stopping the next loader.
            DatabaseConnection_PackID()
            LoadFormData_ManufactureList()
            LoadFormData_ModelList()

            ' Initialize the StationList combobox with data
            DatabaseConnection_StationNames()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading SCBA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub ScbaBatteryInventoryDataGridView_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScbaBatteryInventoryDataGridView.SelectionChanged
        Try
            Me.Cursor = Cursors.WaitCursor

            ' With at least one inventory row, inputs are enabled and maintenance is loaded. With
            ' none, every input is disabled so nothing can be typed against a missing row.
            If ScbaBatteryInventoryDataGridView.Rows.Count >= 1 Then

                ' Enable all controls on the page except for the top data grid which will always remain enabled
                For Each c As Control In Me.Controls
                    If TypeOf c Is ComboBox Then
                        CType(c, ComboBox).Enabled = True
                    End If
                    If TypeOf c Is TextBox Then
                        CType(c, TextBox).Enabled = True
                    End If
                    If TypeOf c Is DateTimePicker Then
                        CType(c, DateTimePicker).Enabled = True
                    End If
                    If TypeOf c Is NumericUpDown Then
                        CType(c, NumericUpDown).Enabled = True
                    End If
                Next

                ' Load maintenance data grid
                ScbaBatteryMaintTableAdapter.FillByBatteryID(Me.DataDemonDataSet.ScbaBatteryMaint, CType(GlobalCustomerID, Integer), CType(ScbaBatteryIDTextBox.Text, Integer))

            Else
                ' There are no rows in the inventory table. Disable all controls
                For Each c As Control In Me.Controls
                    If TypeOf c Is ComboBox Then
                        CType(c, ComboBox).Enabled = False
                    End If
                    If TypeOf c Is TextBox Then
                        CType(c, TextBox).Enabled = False
                    End If
                    If TypeOf c Is DateTimePicker Then
                        CType(c, DateTimePicker).Enabled = False
                    End If
                    If TypeOf c Is NumericUpDown Then
                        CType(c, NumericUpDown).Enabled = False
                    End If
                Next
            End If

            ' Runs on every selection change, but LoadAttachmentList queries the database only
            ' while the attachments tab is selected.
            LoadAttachmentList()

            Me.Cursor = Cursors.Default
            ID_NumberTextBox.ReadOnly = True
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try

            If ScbaButtonEdit = True Then
                Me.Cursor = Cursors.WaitCursor

                If ScbaBatteryInventoryDataGridView.Rows.Count >= 1 Then
                    ' Validate pushes pending control edits into the binding source, and EndEdit
                    ' commits the current row into the dataset. UpdateAll then writes every
                    ' changed table in DataDemonDataSet, including maintenance rows.
                    Me.Validate()
                    ScbaBatteryInventoryBindingSource.EndEdit()
                    Me.ScbaBatteryInventoryBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

                    Me.Cursor = Cursors.WaitCursor
                    ' The maintenance grid is refilled from the database after the save, so it
                    ' shows the stored values for the current battery.
                    ScbaBatteryMaintTableAdapter.FillByBatteryID(Me.DataDemonDataSet.ScbaBatteryMaint, CType(GlobalCustomerID, Integer), CType(ScbaBatteryIDTextBox.Text, Integer))

                    ID_NumberTextBox.ReadOnly = True
                    Beep()
                End If
            End If
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' The inner Try keeps an exception thrown while cancelling or showing the message from
            ' escaping the handler.
            Try
                ScbaBatteryInventoryBindingSource.CancelEdit()

                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Catch
            End Try
        End Try
    End Sub


    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click

        Try

            ' Enable all controls on the page except for the top datagrid of course.
            For Each c As Control In Me.Controls
                If TypeOf c Is ComboBox Then
                    CType(c, ComboBox).Enabled = True
                End If
                If TypeOf c Is TextBox Then
                    CType(c, TextBox).Enabled = True
                End If
                If TypeOf c Is DateTimePicker Then
                    CType(c, DateTimePicker).Enabled = True
                End If
                If TypeOf c Is NumericUpDown Then
                    CType(c, NumericUpDown).Enabled = True
                End If
            Next

            ' AddNew appends a row and makes it current, so the bound controls now edit the new
            ' row. The lines below clear the copied text, stamp the row with GlobalCustomerID and
            ' default both dates to today. Nothing reaches the database until a save, print or
            ' close runs UpdateAll.
            ScbaBatteryInventoryBindingSource.AddNew()

            ID_NumberTextBox.Text = ""
            LoacationComboBox.Text = ""
            ManufacturerComboBox.Text = ""
            ModelComboBox.Text = ""
            Serial_NumberTextBox.Text = ""
            StationComboBox.Text = ""
            BarcodeTextBox.Text = ""
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
            Inservice_DateDateTimePicker.Value = Date.Now.Date
            Scheduled_Retire_DateDateTimePicker.Value = Date.Now.Date
            ID_NumberTextBox.Focus()
            ID_NumberTextBox.ReadOnly = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click

        Try
            If MessageBox.Show("Would you like to delete selected battery", "DELETE BATTERY", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                ' RemoveCurrent marks the current row deleted in the dataset, and UpdateAll sends
                ' the delete. With no current row, RemoveCurrent throws and the catch reports it.
                ScbaBatteryInventoryBindingSource.RemoveCurrent()

                Me.Validate()
                ScbaBatteryInventoryBindingSource.EndEdit()

                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Pending edits are saved automatically on close, only for users with edit rights. If saving
    ''' fails, the error is shown and the user may keep the form open.
    ''' </summary>
    Private Sub frmLogs_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing

        Try
            Me.Cursor = Cursors.WaitCursor

            If ScbaButtonEdit = True Then
                Me.Validate()
                Me.ScbaBatteryInventoryBindingSource.EndEdit()
                Me.ScbaBatteryInventoryBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            If MessageBox.Show(ex.Message & vbCrLf & "Close without saving changes?", "Save Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                ' The handler's parameter is declared as EventArgs, so it is cast to
                ' FormClosingEventArgs to reach Cancel. Answering No keeps the form open with its
                ' edits; answering Yes lets it close, and FormClosed then disposes it.
                DirectCast(e, FormClosingEventArgs).Cancel = True
            End If
        End Try

    End Sub

    Private Sub PicAddMaintenance_Click(sender As Object, e As EventArgs) Handles PicAddMaintenance.Click

        Try
            Me.Cursor = Cursors.WaitCursor
            ' The flag is set before Show, and Show opens the editor without blocking, so this
            ' form stays usable while it is open.
            AddNewMaintenance = True
            ' Open the maintenance editor for a new item
            frmEditScbaBatteryMaintenance.Show()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to CellDoubleClick, so a single click on a
    ''' maintenance row does not open the editor.
    ''' </summary>
    Private Sub ScbaBatteryMaintDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ScbaBatteryMaintDataGridView.CellDoubleClick

        Try
            Me.Cursor = Cursors.WaitCursor
            AddNewMaintenance = False
            ' Open the maintenance editor for the selected item
            frmEditScbaBatteryMaintenance.Show()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub PicDeleteMaintenance_Click(sender As Object, e As EventArgs) Handles PicDeleteMaintenance.Click

        Try

            If MessageBox.Show("Would you like to delete selected item ?", "DELETE MAINTENANCE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The maintenance row is removed from the dataset, and UpdateAll then writes it
                ' together with any other pending changes, including unsaved inventory edits.
                ScbaBatteryMaintBindingSource.RemoveCurrent()
                Me.Validate()
                ScbaBatteryMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Public Sub DatabaseConnection_PackID()
        Dim query As String
        Dim reader As MySqlDataReader
        Dim dBconnection As MySqlConnection
        Dim command As MySqlCommand

        Try

            ' The list is cleared first, so calling this again replaces the entries instead of
            ' appending duplicates.
            LoacationComboBox.Items.Clear()

            dBconnection = New MySqlConnection(MysqlDatabaseConnectionString)
            dBconnection.Open()
            query = "SELECT PackNumber FROM ScbaPackInventory" & " WHERE Customers_CustomerID = @CustomerID ORDER BY PackNumber"
            command = New MySqlCommand(query, dBconnection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            ' With CommandBehavior.CloseConnection, closing the reader also closes the connection.
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                While reader.Read


                    ' Each entry is "Pack-" plus the pack number; for example, PackNumber 12
                    ' becomes "Pack-12". These labels are the choices offered in
                    ' LoacationComboBox.
                    LoacationComboBox.Items.Add("Pack-" & reader.Item("PackNumber").ToString)


                End While
            End If
            reader.Close()
            dBconnection.Close()
            command.Dispose()
            dBconnection.Dispose()


        Catch ex As Exception
            ' On failure, the connection is disposed and the error is shown. Any packs already
            ' added before the error stay in the list.
            If dBconnection IsNot Nothing Then dBconnection.Dispose()
            MessageBox.Show(ex.Message, "Error Loading Pack List", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try
    End Sub


    Public Sub LoadFormData_ManufactureList()
        Dim query As String
        Dim reader As MySqlDataReader
        Dim dBconnection As MySqlConnection
        Dim command As MySqlCommand

        Try
            ' Cleared and refilled with the current customer's manufacturer names in alphabetical
            ' order.
            ManufacturerComboBox.Items.Clear()

            dBconnection = New MySqlConnection(MysqlDatabaseConnectionString)
            dBconnection.Open()

            query = "SELECT Manufacturer FROM ManufacturerList" & " WHERE Customers_CustomerID = @CustomerID  ORDER BY Manufacturer"

            command = New MySqlCommand(query, dBconnection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            ' Closing the reader below also closes the connection, because of CloseConnection.
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                While reader.Read
                    ManufacturerComboBox.Items.Add(reader.Item("Manufacturer").ToString)
                End While
            End If
            reader.Close()
            dBconnection.Close()
            command.Dispose()
            dBconnection.Dispose()


        Catch ex As Exception
            If dBconnection IsNot Nothing Then dBconnection.Dispose()
            MessageBox.Show(ex.Message, "Error Loading Manufacturer List", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try
    End Sub

    Public Sub LoadFormData_ModelList()
        Dim query As String
        Dim reader As MySqlDataReader
        Dim dBconnection As MySqlConnection
        Dim command As MySqlCommand

        Try
            ' Cleared and refilled with the current customer's model names in alphabetical order.
            ModelComboBox.Items.Clear()

            dBconnection = New MySqlConnection(MysqlDatabaseConnectionString)
            dBconnection.Open()

            query = "SELECT Model FROM ModelList" & " WHERE Customers_CustomerID = @CustomerID  ORDER BY Model"
            command = New MySqlCommand(query, dBconnection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                While reader.Read
                    ModelComboBox.Items.Add(reader.Item("Model").ToString)
                End While
            End If
            reader.Close()
            dBconnection.Close()
            command.Dispose()
            dBconnection.Dispose()


        Catch ex As Exception
            ' An error here leaves ModelComboBox with whatever rows were read before it.
            If dBconnection IsNot Nothing Then dBconnection.Dispose()
            MessageBox.Show(ex.Message, "Error Loading Model List", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try
    End Sub



    Public Sub DatabaseConnection_StationNames()
        Dim query As String
        Dim reader As MySqlDataReader
        Dim dBconnection As MySqlConnection
        Dim command As MySqlCommand

        Try
            ' Cleared and refilled with the current customer's station names in alphabetical
            ' order.
            StationComboBox.Items.Clear()

            dBconnection = New MySqlConnection(MysqlDatabaseConnectionString)
            dBconnection.Open()

            query = "SELECT StationName FROM StationList" & " WHERE Customers_CustomerID = @CustomerID  ORDER BY StationName"
            command = New MySqlCommand(query, dBconnection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            reader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                While reader.Read
                    StationComboBox.Items.Add(reader.Item("StationName").ToString)
                End While
            End If
            reader.Close()
            dBconnection.Close()
            command.Dispose()
            dBconnection.Dispose()


        Catch ex As Exception
            ' Like the other list loaders, this handles its own error, so the load sequence in
            ' LoadTimer_Tick continues past a failure here.
            If dBconnection IsNot Nothing Then dBconnection.Dispose()
            MessageBox.Show(ex.Message, "Error Loading Station List", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try
    End Sub


    Private Sub PicPrint_Click(sender As Object, e As EventArgs) Handles PicPrint.Click

        Try

            ' With edit rights, pending edits are saved first so the printed report reflects what is on screen.
            If ScbaButtonEdit = True Then
                Me.Validate()
                ScbaBatteryInventoryBindingSource.EndEdit()
                ' UpdateAll writes every changed table, not only inventory.
                TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If

            ' ShowDialog blocks this form until the report viewer is closed.
            frmScbaBatteryInventoryReportViewer.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub PicPrintMaintenance_Click(sender As Object, e As EventArgs) Handles PicPrintMaintenance.Click


        Try

            ' With edit rights, pending maintenance changes are committed before the report opens.
            If ScbaButtonEdit = True Then
                Me.Validate()
                ScbaBatteryMaintBindingSource.EndEdit()
                ' This commits the whole dataset, so pending inventory edits are saved here as
                ' well.
                TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If

            frmScbaBatteryMaintenanceReportViewer.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' Hover highlight: the hovered icon gets a single-line border and the other six lose theirs,
    ''' so at most one toolbar icon is framed at a time.
    ''' </summary>
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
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

    ''' <summary>
    ''' Same pattern as the add icon: only PicDelete is framed.
    ''' </summary>
    Private Sub PicDelete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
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

    ''' <summary>
    ''' Only PicPrint is framed while the pointer is over it.
    ''' </summary>
    Private Sub PicPrint_Mouse_Enter(sender As Object, e As EventArgs) Handles PicPrint.MouseEnter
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

    Private Sub PicSaveMantenance_Mouse_Enter(sender As Object, e As EventArgs)
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
            PicAddMaintenance.BorderStyle = BorderStyle.None
            PicDeleteMaintenance.BorderStyle = BorderStyle.None
            PicPrintMaintenance.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only PicAddMaintenance is framed.
    ''' </summary>
    Private Sub PicAddMaintenance_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddMaintenance.MouseEnter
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

    ''' <summary>
    ''' Only PicDeleteMaintenance is framed.
    ''' </summary>
    Private Sub PicPicDeleteMaintenance_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDeleteMaintenance.MouseEnter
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

    ''' <summary>
    ''' Only PicPrintMaintenance is framed.
    ''' </summary>
    Private Sub PicPicPrintMaintenance_Mouse_Enter(sender As Object, e As EventArgs) Handles PicPrintMaintenance.MouseEnter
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

    ''' <summary>
    ''' Handling DataError suppresses the grid's default error dialog. Instead, the pending edit on
    ''' the current inventory row is cancelled, restoring its last committed values.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ScbaBatteryInventoryDataGridView.DataError
        Try
            Me.ScbaBatteryInventoryBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    Private Sub EditPackNumberPic_Click(sender As Object, e As EventArgs) Handles EditPackNumberPic.Click
        ' The ID field stays editable until the next selection change or save sets ReadOnly back
        ' to True.
        ID_NumberTextBox.ReadOnly = False

    End Sub

    Private Sub PicEditManufacturerList_Click(sender As Object, e As EventArgs) Handles PicEditManufacturerList.Click
        ' Opens modally, so this form waits until the manufacturer list dialog closes.
        frmManufactureList.ShowDialog()

    End Sub

    Private Sub PicEditModelList_Click(sender As Object, e As EventArgs) Handles PicEditModelList.Click
        frmModelList.ShowDialog()

    End Sub

    Private Sub PicEditStationList_Click(sender As Object, e As EventArgs) Handles PicEditStationList.Click
        frmStationNameList.ShowDialog()

    End Sub


    Private Sub CloseMaskButton_Click(sender As Object, e As EventArgs) Handles CloseMaskButton.Click
        ' frmScbaPack is re-enabled only on this path. Closing from the title bar goes through
        ' FormClosing and FormClosed without this line.
        frmScbaPack.Enabled = True
        Me.Close()
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed

        ' Disposing after close means the next use of the default instance builds a fresh form,
        ' which reruns Load and reloads all data.
        Me.Dispose()

    End Sub

    Private Sub ScbaTabControl_SelectionChanged(sender As Object, e As EventArgs) Handles ScbaTabControl.SelectedIndexChanged

        ' Switching tabs refreshes attachments, but only a switch to tab index 1 queries the
        ' database.
        LoadAttachmentList()
    End Sub

    Private Sub LoadAttachmentList()

        Try

            ' Index 1 is the attachments tab. On any other tab, nothing is cleared or queried.
            If ScbaTabControl.SelectedIndex = 1 Then
                Me.Cursor = Cursors.WaitCursor
                AttachmentsListBox.Items.Clear()
                Using dbCon = New MySqlConnection(MysqlDatabaseConnectionString)
                dbCon.Open()
                ' DISTINCT shows each stored name once, even if several rows share it for this
                ' battery.
                Dim sql As String = "SELECT DISTINCT(AttachmentFileName) FROM ScbaBatteryAttachments" &
                         " WHERE Customers_CustomerID = @CustomerID AND ScbaBatteryInventory_ScbaBatteryID = @ScbaBatteryID " &
                         " ORDER BY AttachmentFileName"

                Dim command As MySqlCommand = New MySqlCommand(sql, dbCon)
                command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' The battery ID is sent as text taken from the bound control of the current
                ' inventory row.
                command.Parameters.AddWithValue("@ScbaBatteryID", ScbaBatteryIDTextBox.Text)
                Dim reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows = True Then
                    While reader.Read
                        AttachmentsListBox.Items.Add(reader.Item("AttachmentFileName").ToString)
                    End While
                End If

                Me.Cursor = Cursors.Default
                reader.Close()
                dbCon.Close()
                command.Dispose()   ' Clean up resources
                dbCon.Dispose()     ' Clean up resources
                End Using
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error reading attachment list", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try


    End Sub

    Private Sub AttachmentsListBox_DoubleClick(sender As Object, e As EventArgs) Handles AttachmentsListBox.DoubleClick, Open_ToolStripMenuItem.Click
        Try
            ' The name is copied into a local variable, so the worker thread does not read the
            ' list box. With no selection, SelectedItem is Nothing, ToString throws, and the catch
            ' shows the already-open warning.
            Dim fileName As String = AttachmentsListBox.SelectedItem.ToString
            Dim destFile As String = System.IO.Path.Combine(AttachmentsFilePath, AttachmentsListBox.SelectedItem.ToString)
            ' Check if file exists in Attachments directory
            If Not System.IO.File.Exists(destFile) Then
                ' File does not exist, call the FTP download function on a separate thread
                Thread4 = New Thread(Sub() OpenAttachments(fileName))
                Thread4.IsBackground = True
                Thread4.Start()

            Else
                'File exists, check if it is being used. If not, call the FTP download function
                Dim fs1 As IO.FileStream = IO.File.Open(destFile, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.None)
                fs1.Close()
                ' No exceptions, call the FTP download function on a separate thread
                Thread4 = New Thread(Sub() OpenAttachments(fileName))
                Thread4.IsBackground = True
                Thread4.Start()

            End If

        Catch
            Me.Cursor = Cursors.Default
            MessageBox.Show("File is aready open", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try
    End Sub

    Private Sub SetCursorFromWorker(ByVal cur As Cursor)
        Try
            ' Invoke runs the cursor change on the UI thread, which owns the form. Any failure,
            ' such as a form already disposed, is ignored.
            Me.Invoke(New Action(Sub() Me.Cursor = cur))
        Catch
        End Try
    End Sub

    Private Sub OpenAttachments(ByVal fileName As String)
        ' Download an attachment from the ftp site. Save it to local attachments folder and open it.
        Try
            SetCursorFromWorker(Cursors.WaitCursor)

            ' Visual Basic treats Nothing as an empty string in this comparison, so both an empty
            ' name and Nothing skip the download.
            If fileName <> Nothing Then
                Dim destFile As String = System.IO.Path.Combine(AttachmentsFilePath, fileName)
                ' The stored name is appended unchanged to the scba_attachments folder on the
                ' configured host and port, so it must match the name used at upload.
                Dim Uri As String = "ftp://" + ftpUrl + ":" + ftpPort + "/scba_attachments/" + fileName

                Dim request As System.Net.FtpWebRequest = DirectCast(Net.WebRequest.Create(Uri), Net.FtpWebRequest)

                ' Sets TLS 1.2 for the whole process, and EnableSsl makes the FTP session use TLS.
                Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
                request.EnableSsl = True
                request.Credentials = New Net.NetworkCredential(ftpUser, ftpPW)
                request.Method = Net.WebRequestMethods.Ftp.DownloadFile

                Using response As System.Net.FtpWebResponse = DirectCast(request.GetResponse(), Net.FtpWebResponse)
                Using responseStream As IO.Stream = response.GetResponseStream()
                ' File.Create overwrites any cached copy with the same name before the server
                ' stream is copied in.
                Using fileStream As IO.FileStream = IO.File.Create(destFile)
                responseStream.CopyTo(fileStream)
                fileStream.Close()
                response.Close()
                End Using
                End Using
                End Using

                ' Opens the downloaded file with the program Windows associates with its type.
                Process.Start(destFile)
            End If
            SetCursorFromWorker(Cursors.Default)
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            ' This message box is shown from the worker thread, without this form as its owner.
            MessageBox.Show(ex.Message, "Error Opening Attachemts ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    Private Sub AttachmentsListBox_DragEnter(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragEnter
        Try
            ' Only file drops are accepted. Other data leaves Effect at None, so the drop is
            ' refused.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            End If
        Catch

        End Try

    End Sub

    Private Sub AttachmentsListBox_DragDrop(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragDrop
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim files() As String = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
            ' Each dropped file is uploaded in turn through SourcePath, and the list is refreshed
            ' once after all uploads finish.
            For Each file As String In files
                SourcePath = file
                UploadAttachment()

            Next
            LoadAttachmentList()

            Me.Cursor = Cursors.Default

        Catch
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub AddAttachment_Click(sender As Object, e As EventArgs) Handles PicAddAttachment.Click, AddToolStripMenuItem.Click

        Try
            ' If the dialog is cancelled, nothing is uploaded and the list is not refreshed.
            If OpenFileDialog.ShowDialog() = DialogResult.OK Then
                SourcePath = OpenFileDialog.FileName
                UploadAttachment()

                LoadAttachmentList()
                Me.Cursor = Cursors.Default
            End If
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Paste_Click(sender As Object, e As EventArgs) Handles Paste_ToolStripMenuItem.Click

        Dim iData As IDataObject
        Dim file As String

        Try
            Me.Cursor = Cursors.WaitCursor

            iData = Clipboard.GetDataObject()

            ' GetData returns the dropped paths as a string array. If the clipboard holds no
            ' files, it returns Nothing, the loop throws, and the catch only resets the cursor.
            For Each file In iData.GetData(DataFormats.FileDrop)
                SourcePath = System.IO.Path.GetFullPath(file.ToString)
                UploadAttachment()
            Next

            LoadAttachmentList()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub UploadAttachment()

        Dim FileName As String = String.Empty
        Dim UploadFileName As String = String.Empty

        Try
            Me.Cursor = Cursors.WaitCursor
            FileName = System.IO.Path.GetFileName(SourcePath)
            Dim fileInf As New IO.FileInfo(SourcePath)

            ' File size exceeds max
            If fileInf.Length > 5000000 Then '5MB
                Me.Cursor = Cursors.Default
                MessageBox.Show("File is too large to upload", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Check if file contains prohibited file types
            If FileName.ToLowerInvariant().Contains(".zip") Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.zip)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            If FileName.ToLowerInvariant().Contains(".exe") Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.exe)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' The stored name combines customer, battery and original name; for example, customer
            ' 7, battery 42 and "manual.pdf" give "doc7_BatteryID42! manual.pdf". This is the name
            ' the list shows and the name that download and delete use.
            UploadFileName = "doc" + GlobalCustomerID + "_BatteryID" + ScbaBatteryIDTextBox.Text + "! " + FileName

            Dim Uri As String = "ftp://" + ftpUrl + ":" + ftpPort + "/scba_attachments/" + UploadFileName
            Dim request As System.Net.FtpWebRequest = DirectCast(Net.WebRequest.Create(Uri), Net.FtpWebRequest)

            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New Net.NetworkCredential(ftpUser, ftpPW)
            request.Method = Net.WebRequestMethods.Ftp.UploadFile
            ' The whole file is read into memory, which the 5,000,000-byte limit above keeps
            ' bounded.
            Dim content As Byte() = IO.File.ReadAllBytes(SourcePath)
            Using str As IO.Stream = request.GetRequestStream()
            str.Write(content, 0, content.Length)
            str.Close()
            str.Dispose()
            End Using

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Adding Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' This second block runs only after the FTP upload succeeded. If the insert fails, the
        ' file stays on the server with no index row and does not appear in the list.
        Try
            ' Insert a record into the database
            Using dbCon As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ' The row links the stored file name to the customer, the battery ID and the battery's
            ' displayed number taken from ID_NumberTextBox.
            Dim sql As String = "INSERT INTO ScbaBatteryAttachments (Customers_CustomerID, ScbaBatteryInventory_ScbaBatteryID, BatteryNumber, AttachmentFileName) " &
                 " VALUES (@Customers_CustomerID, @ScbaBatteryInventory_ScbaBatteryID, @BatteryNumber, @AttachmentFileName)"

            Dim command As MySqlCommand = New MySqlCommand(sql, dbCon)
            command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            command.Parameters.Add("@ScbaBatteryInventory_ScbaBatteryID", MySqlDbType.VarChar).Value = ScbaBatteryIDTextBox.Text
            command.Parameters.Add("@BatteryNumber", MySqlDbType.VarChar).Value = ID_NumberTextBox.Text
            command.Parameters.Add("@AttachmentFileName", MySqlDbType.VarChar).Value = UploadFileName
            dbCon.Open()

            command.ExecuteNonQuery()
            dbCon.Close()
            End Using
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating database with new attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    Private Sub PicDeleteAttachment_Click(sender As Object, e As EventArgs) Handles PicDeleteAttachment.Click, DeleteToolStripMenuItem.Click

        Try
            If AttachmentsListBox.SelectedItem <> Nothing Then

                If MessageBox.Show("Are you sure you want to permanently delete this attachment?", "DELETE ATTACHMENT",
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                    ' The name and battery ID are captured on the UI thread before the worker
                    ' starts, so the worker never touches controls directly.
                    Dim DeleteFileName As String = AttachmentsListBox.SelectedItem.ToString
                    Dim ScbaBatteryID As String = ScbaBatteryIDTextBox.Text
                    Thread3 = New Thread(Sub() DeleteAttachment(DeleteFileName, ScbaBatteryID))
                    Thread3.IsBackground = True
                    Thread3.Start()

                End If
            Else
                MessageBox.Show("No file selected", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch
        End Try

    End Sub

    Private Sub DeleteAttachment(ByVal DeleteFileName As String, ByVal ScbaBatteryID As String)

        ' Delete current row from attachments table
        Try
            SetCursorFromWorker(Cursors.WaitCursor)
            Using dbCon As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ' Removes every index row with this stored name for this customer and battery.
            Dim sql As String = "DELETE FROM ScbaBatteryAttachments" &
            " WHERE Customers_CustomerID = @CustomerID" &
            " AND ScbaBatteryInventory_ScbaBatteryID = @ScbaBatteryID" &
            " AND AttachmentFileName = @AttachmentFileName "

            Dim command As MySqlCommand = New MySqlCommand(sql, dbCon)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@ScbaBatteryID", ScbaBatteryID)
            command.Parameters.AddWithValue("@AttachmentFileName", DeleteFileName)
            dbCon.Open()

            command.ExecuteNonQuery()
            dbCon.Close()
            dbCon.Dispose()
            End Using
            ' LoadAttachmentList reads and updates controls, so it is marshalled to the UI thread
            ' with Invoke.
            Me.Invoke(New Action(AddressOf LoadAttachmentList))
            SetCursorFromWorker(Cursors.Default)

        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Error deleting attacment from database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' The server delete runs only when the row delete above succeeded.
        Try
            ' Delete selected file from ftp web site
            Dim Uri As String = "ftp://" + ftpUrl + ":" + ftpPort + "/scba_attachments/" + DeleteFileName
            Dim request As System.Net.FtpWebRequest = DirectCast(Net.WebRequest.Create(Uri), Net.FtpWebRequest)

            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New Net.NetworkCredential(ftpUser, ftpPW)
            request.Method = Net.WebRequestMethods.Ftp.DeleteFile
            ' The delete request is sent when GetResponse is called; closing the response releases
            ' the connection.
            Dim response As System.Net.FtpWebResponse = DirectCast(request.GetResponse(), Net.FtpWebResponse)
            response.Close()

        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub AddAttachment_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddAttachment.MouseEnter

        Try
            ' The two attachment icons highlight independently of the main toolbar: the hovered
            ' one is framed and the other is cleared.
            PicAddAttachment.BorderStyle = BorderStyle.FixedSingle
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicDeleteAttachment_MouseEnter(sender As Object, e As EventArgs) Handles PicDeleteAttachment.MouseEnter
        Try
            ' Mirror of the add-attachment hover: only the delete icon is framed.
            PicDeleteAttachment.BorderStyle = BorderStyle.FixedSingle
            PicAddAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub


    Private Sub AttachmentsListBox_Click(sender As Object, e As EventArgs) Handles AttachmentsListBox.Click
        Try
            ' Clicking in the list clears both attachment icon borders, which is the only way a
            ' highlight is removed here.
            PicAddAttachment.BorderStyle = BorderStyle.None
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

End Class
