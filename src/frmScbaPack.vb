' Shows one customer's SCBA pack inventory with each pack's maintenance records and file
' attachments, and lets users with edit rights add, change, delete and print them. The load
' handler sets up the grids and arms a one-shot timer whose tick fills the inventory table and the
' location, manufacturer, model and station pick lists; selecting a pack then refills its
' maintenance rows and, on the attachments tab, its attachment names. Edits stay in the typed
' dataset until Save, a delete, a print or closing the form pushes them through the table adapter
' manager. Attachments are stored over FTPS in a scba_attachments folder, with one database row
' per file naming the stored copy. Downloads and deletions run on background threads that reach
' the form through Invoke.
Imports MySql.Data.MySqlClient
Imports System.Threading
Imports System.IO
Imports System.Net

Public Class frmScbaPack
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copied from the login form when this form is constructed; the four pick-list loaders and the
    ''' attachment code each open their own connection with it.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Each SQL statement and adapter fill written in this form passes this customer ID, either as
    ''' a filter or as the owner of a new row.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Edit rights are read once at construction. The load handler hides the editing buttons when
    ''' False, and Save, closing and the two print handlers write to the database only when True.
    ''' </summary>
    Friend ScbaButtonEdit As Boolean = frmLogin.ScbaButtonEdit
    Friend CurrentItemIndex As Integer
    ''' <summary>
    ''' Set True by the Add Maintenance button and False by a double-click on a maintenance row,
    ''' each time just before the maintenance editor is shown.
    ''' </summary>
    Friend AddNewMaintenance As Boolean = False
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Local folder under the program's start-up folder where downloaded attachments are written
    ''' before being opened; GetAttachmentLocalPath resolves every local name against it.
    ''' </summary>
    Friend AttachmentsFilePath As String = ApplicationPath & "\Attachments\"
    Friend ftpUrl As String = frmMainMenu.ftpUrl
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW
    Friend Thread1 As System.Threading.Thread
    Friend Thread2 As System.Threading.Thread
    ''' <summary>
    ''' Thread3 holds the latest attachment-deletion thread and Thread4 the latest download thread;
    ''' each click creates a new thread and overwrites the reference.
    ''' </summary>
    Friend Thread3 As System.Threading.Thread
    Friend Thread4 As System.Threading.Thread
    ''' <summary>
    ''' Source file for UploadAttachment. Each caller sets it immediately before the call, because
    ''' the upload reads the path from this field and takes no argument.
    ''' </summary>
    Friend SourcePath As String = String.Empty
    Private Sub frmScbaPack_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            'TURN CONTROLS OFF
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
            ' Read-only mode hides the save, add and delete buttons for packs and maintenance, and
            ' the edit icons for the pack number and the location, manufacturer and model lists.
            ' The print, attachment and station-list buttons are not changed here.
            If ScbaButtonEdit = False Then
                PackLabel.Text = "SCBA Pack Inventory and Maintenance (Read Only)"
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
                PicEditLocationList.Visible = False
                PicEditManufacturerList.Visible = False
                PicEditModelList.Visible = False
            Else
                PackLabel.Text = "SCBA Pack Inventory and Maintenance"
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
                PicEditLocationList.Visible = True
                PicEditManufacturerList.Visible = True
                PicEditModelList.Visible = True
            End If
            Cursor = Cursors.WaitCursor
            ID_NumberTextBox.ReadOnly = True 'LOCKS ID_NUMBER TEXTBOX SO IT CANNOT BE EDITED.
            TblScbaPackInventoryDataGridView.EnableHeadersVisualStyles = False
            TblScbaPackInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblScbaPackMaintDataGridView.EnableHeadersVisualStyles = False
            TblScbaPackMaintDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Maintenance column 0 shows as a short date and column 4 as currency; for example,
            ' 12.5 shows as $12.50 under a US culture.
            TblScbaPackMaintDataGridView.Columns(0).DefaultCellStyle.Format = "d"
            TblScbaPackMaintDataGridView.Columns(4).DefaultCellStyle.Format = "c"
            ' The data load runs in the timer tick, about 100 ms after Load returns, so the form
            ' is shown before the queries start.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True
            frmMainMenu.lblSCBA.Text = "SCBA"
            frmMainMenu.Cursor = Cursors.Default
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "LOAD ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LoadTimer_Tick(sender As Object, e As EventArgs) Handles LoadTimer.Tick
        Try
            ' The timer is disabled first, so the tick runs only once per form load.
            LoadTimer.Enabled = False
            ' Fills the inventory table with this customer's packs. Rows arriving in the bound
            ' grid can raise its SelectionChanged, which loads the current pack's maintenance
            ' rows.
            Me.ScbaPackInventoryTableAdapter.Fill(Me.DataDemonDataSet.ScbaPackInventory, GlobalCustomerID)
            TblScbaPackInventoryDataGridView.Focus()
            'LOAD LOCATION COMBO BOX SELECTION
            DatabaseConnection_Apparatus()
            'LOAD MANUFACTURE LIST
            LoadFormData_ManufactureList()
            'LOAD MODEL LIST
            LoadFormData_ModelList()
            'LOAD STATION COMBO BOX SELECTION
            DatabaseConnection_StationNames()
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading SCBA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TblScbaPackInventoryDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TblScbaPackInventoryDataGridView.SelectionChanged
        Try
            Cursor = Cursors.WaitCursor
            ' With at least one pack, the data controls are turned on and the maintenance table is
            ' refilled for the ID shown in ScbaPackIDTextBox, which follows the current row. With
            ' no packs, for example after the last one is deleted, the controls go off again.
            If TblScbaPackInventoryDataGridView.Rows.Count >= 1 Then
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
                Me.ScbaPackMaintTableAdapter.FillByPackID(Me.DataDemonDataSet.ScbaPackMaint, GlobalCustomerID, ScbaPackIDTextBox.Text)
            Else
                'TURN CONTROLS OFF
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
            ' This runs on every selection change, but LoadAttachmentList queries only while tab
            ' index 1 is selected.
            LoadAttachmentList()
            Cursor = Cursors.Default
            ' Re-locks the pack number after every selection change, so an unlock from the edit
            ' icon or from Add lasts only until another row is selected.
            ID_NumberTextBox.ReadOnly = True
            ' The pack picture is chosen by manufacturer name. Any name containing "scott" in any
            ' letter case, such as "Scott Safety", shows the Scott picture; anything else,
            ' including an empty box, shows the MSA picture.
            If ManufacturerComboBox.Text.ToUpper.Contains("SCOTT") Then
                PicMsaPack.Visible = False
                PicScottPack.Visible = True
            Else
                PicMsaPack.Visible = True
                PicScottPack.Visible = False
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click 'SAVE BUTTON
        Try
            If ScbaButtonEdit = True Then
                If TblScbaPackInventoryDataGridView.Rows.Count >= 1 Then
                    Cursor = Cursors.WaitCursor
                    ' Validate pushes the value in the control being edited into its binding, and
                    ' EndEdit commits the current row of each binding source, so UpdateAll also
                    ' sees edits the user has not yet finished.
                    Me.Validate()
                    Me.ScbaPackInventoryBindingSource.EndEdit()
                    Me.ScbaPackMaintBindingSource.EndEdit()
                    ' UpdateAll writes every pending insert, update and delete in the dataset, for
                    ' both tables, in one call.
                    Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                    TblScbaPackInventoryDataGridView.Refresh()
                    ' Reloads the current pack's maintenance rows from the database after the
                    ' write.
                    Me.ScbaPackMaintTableAdapter.FillByPackID(Me.DataDemonDataSet.ScbaPackMaint, GlobalCustomerID, ScbaPackIDTextBox.Text)
                    Cursor = Cursors.Default
                    ID_NumberTextBox.ReadOnly = True
                    Beep()
                End If
            End If
        Catch ex As Exception
            ' On failure only the pending edit on the inventory row is cancelled. The nested Try
            ' keeps an error from CancelEdit or the message box from escaping the handler.
            Try
                Me.ScbaPackInventoryBindingSource.CancelEdit()
                Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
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
            ' AddNew appends a blank row and makes it current, so the assignments below write into
            ' that row through the control bindings. Nothing reaches the database until Save, a
            ' delete, a print or closing the form calls UpdateAll.
            Me.ScbaPackInventoryBindingSource.AddNew()
            ID_NumberTextBox.Text = ""
            LoacationComboBox.Text = ""
            ManufacturerComboBox.Text = ""
            ModelComboBox.Text = ""
            Serial_NumberTextBox.Text = ""
            StationComboBox.Text = ""
            BarcodeTextBox.Text = ""
            ' Stamps the new row with this customer's ID, so later fills for this customer return
            ' it.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
            ' Both dates start as today: a pack added now has the same in-service and scheduled
            ' retire date until the user changes them.
            Inservice_DateDateTimePicker.Value = Date.Now.Date
            Scheduled_Retire_DateDateTimePicker.Value = Date.Now.Date
            ID_NumberTextBox.Focus()
            ' The pack number is editable for the new row only until the next selection change
            ' locks it again.
            ID_NumberTextBox.ReadOnly = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Would you like to delete selected pack", "DELETE PACK", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent marks the selected row as deleted in the dataset. UpdateAll then
                ' sends that delete to the database together with any other pending edits in
                ' either table.
                Me.ScbaPackInventoryBindingSource.RemoveCurrent()
                Me.Validate()
                Me.ScbaPackInventoryBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' With edit rights, pending changes are saved without asking when the form closes. If saving
    ''' fails, the error is shown and the user may keep the form open.
    ''' </summary>
    Private Sub frmLogs_Closing(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            Cursor = Cursors.WaitCursor
            If ScbaButtonEdit = True Then
                Me.Validate()
                Me.ScbaPackInventoryBindingSource.EndEdit()
                Me.ScbaPackMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            If MessageBox.Show(ex.Message & vbCrLf & "Close without saving changes?", "Save Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                ' The handler declares e as EventArgs, so it is cast back to FormClosingEventArgs
                ' to reach Cancel. The cast holds because the handler is attached only to
                ' FormClosing. Answering No keeps the form open.
                DirectCast(e, FormClosingEventArgs).Cancel = True
            End If
        End Try
    End Sub

    Private Sub PicAddMaintenance_Click(sender As Object, e As EventArgs) Handles PicAddMaintenance.Click 'ADD BUTTON (MAINTENANCE)
        Try
            Cursor = Cursors.WaitCursor
            AddNewMaintenance = True
            ' Show is modeless, so this form stays usable while the maintenance editor is open.
            frmEditScbaPackMaintenance.Show()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Attached to CellDoubleClick despite its name. It ignores which cell was hit; it only sets
    ''' the edit mode and shows the editor.
    ''' </summary>
    Private Sub TblScbaPackMaintDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblScbaPackMaintDataGridView.CellDoubleClick
        Try
            Cursor = Cursors.WaitCursor
            AddNewMaintenance = False
            frmEditScbaPackMaintenance.Show()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub PicDeleteMaintenance_Click(sender As Object, e As EventArgs) Handles PicDeleteMaintenance.Click
        Try
            If MessageBox.Show("Would you like to delete selected item ?", "DELETE MAINTENANCE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Same pattern as deleting a pack: the selected maintenance row is marked deleted,
                ' then UpdateAll writes it along with anything else pending.
                Me.ScbaPackMaintBindingSource.RemoveCurrent()
                Me.Validate()
                Me.ScbaPackMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub DatabaseConnection_Apparatus()
        Try
            ' The list is cleared first, so calling this again replaces the entries instead of
            ' adding duplicates.
            LoacationComboBox.Items.Clear()
            Using conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim selectCmd As String
            ' The customer ID is passed as a parameter rather than spliced into the SQL text.
            ' Names come back sorted by Apparatus.
            selectCmd = "SELECT Apparatus FROM ApparatusList" & " WHERE " & "Customers_CustomerID = @Customers_CustomerID" & " ORDER BY Apparatus"
            Dim command As New MySqlCommand(selectCmd, conn)
            command.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            ' CloseConnection ties the connection's lifetime to the reader. The explicit Close and
            ' Dispose calls and the Using block all release the same connection; Using also
            ' releases it when a read throws.
            Dim reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            ' An empty result leaves the combo box with no items.
            If reader.HasRows = True Then
                While reader.Read
                    LoacationComboBox.Items.Add(reader("Apparatus").ToString)
                End While
            End If
            reader.Close()
            conn.Close()
            command.Dispose()
            conn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Apparatus List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as DatabaseConnection_Apparatus, run against ManufacturerList and sorted by
    ''' Manufacturer.
    ''' </summary>
    Public Sub LoadFormData_ManufactureList()
        Try
            ManufacturerComboBox.Items.Clear()
            Using conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim selectCmd As String
            selectCmd = "SELECT Manufacturer FROM ManufacturerList" & " WHERE " & "Customers_CustomerID = @Customers_CustomerID " & " ORDER BY Manufacturer"
            Dim command As New MySqlCommand(selectCmd, conn)
            command.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            Dim reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                While reader.Read
                    ManufacturerComboBox.Items.Add(reader("Manufacturer").ToString)
                End While
            End If
            reader.Close()
            conn.Close()
            command.Dispose()
            conn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Manufacturer List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as DatabaseConnection_Apparatus, run against ModelList and sorted by Model.
    ''' </summary>
    Public Sub LoadFormData_ModelList()
        Try
            ModelComboBox.Items.Clear()
            Using conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim selectCmd As String
            selectCmd = "SELECT Model FROM ModelList" & " WHERE " & "Customers_CustomerID = @Customers_CustomerID " & " ORDER BY Model"
            Dim command As New MySqlCommand(selectCmd, conn)
            command.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            Dim reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                While reader.Read
                    ModelComboBox.Items.Add(reader("Model").ToString)
                End While
            End If
            reader.Close()
            conn.Close()
            command.Dispose()
            conn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Model List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as DatabaseConnection_Apparatus, run against StationList and sorted by
    ''' StationName.
    ''' </summary>
    Public Sub DatabaseConnection_StationNames()
        Try
            StationComboBox.Items.Clear()
            Using conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim selectCmd As String
            selectCmd = "SELECT StationName FROM StationList" & " WHERE " & "Customers_CustomerID = @Customers_CustomerID " & " ORDER BY StationName"
            Dim command As New MySqlCommand(selectCmd, conn)
            command.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            Dim reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows = True Then
                While reader.Read
                    StationComboBox.Items.Add(reader("StationName").ToString)
                End While
            End If
            reader.Close()
            conn.Close()
            command.Dispose()
            conn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Station List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Hover highlight: the hovered button gets a single-line border and the other six lose theirs,
    ''' so one of the seven pack and maintenance buttons is outlined at a time.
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
    ''' Same highlight scheme, outlining the Delete button.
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
    ''' Same highlight scheme, outlining the Print button.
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

    ''' <summary>
    ''' Clears all seven borders, leaving no button outlined.
    ''' </summary>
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
    ''' Same highlight scheme, outlining the Add Maintenance button.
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
    ''' Same highlight scheme, outlining the Delete Maintenance button.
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
    ''' Same highlight scheme, outlining the Print Maintenance button.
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
    ''' Handling DataError stops the grid from showing its default error dialog. Instead, the
    ''' pending edit on the current inventory row is cancelled.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblScbaPackInventoryDataGridView.DataError
        Try
            Me.ScbaPackInventoryBindingSource.CancelEdit()

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as the inventory grid's handler, cancelling the pending edit on the current maintenance
    ''' row.
    ''' </summary>
    Private Sub DataGridView_DataError1(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblScbaPackMaintDataGridView.DataError
        Try
            Me.ScbaPackMaintBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs after FormClosing has either saved the changes or been allowed to close without saving.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Unlocks the pack number for editing; the lock returns on the next selection change or on
    ''' Save.
    ''' </summary>
    Private Sub EditPackNumberPic_Click(sender As Object, e As EventArgs) Handles EditPackNumberPic.Click
        ID_NumberTextBox.ReadOnly = False
    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so this form waits until the list editor is closed.
    ''' </summary>
    Private Sub PicEditManufacturerList_Click(sender As Object, e As EventArgs) Handles PicEditManufacturerList.Click
        frmManufactureList.ShowDialog()
    End Sub

    Private Sub PicEditModelList_Click(sender As Object, e As EventArgs) Handles PicEditModelList.Click
        frmModelList.ShowDialog()
    End Sub

    Private Sub PicEditLocationList_Click(sender As Object, e As EventArgs) Handles PicEditLocationList.Click
        frmApparatusList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the cylinder form modally, like the list editors.
    ''' </summary>
    Private Sub OpenCylindersButton_Click(sender As Object, e As EventArgs) Handles OpenCylindersButton.Click
        frmScbaCylinder.ShowDialog()
    End Sub

    Private Sub OpenFaceMaskButton_Click(sender As Object, e As EventArgs) Handles OpenFaceMaskButton.Click
        frmScbaMask.ShowDialog()
    End Sub

    Private Sub OpenBatteryButton_Click(sender As Object, e As EventArgs) Handles OpenBatteryButton.Click
        frmScbaBattery.ShowDialog()

    End Sub

    ''' <summary>
    ''' With edit rights, pending pack edits are written to the database before the report viewer opens.
    ''' </summary>
    Private Sub PicPrint_Click(sender As Object, e As EventArgs) Handles PicPrint.Click
        Try
            If ScbaButtonEdit = True Then
                Me.Validate()
                Me.ScbaPackInventoryBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
            ' Without edit rights the viewer still opens and only the save is skipped. If the save
            ' throws, the catch shows the error and the viewer does not open.
            frmScbaPackInventoryReportViewer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' With edit rights, pending maintenance edits are written to the database before the report viewer opens.
    ''' </summary>
    Private Sub PicPrintMaintenance_Click(sender As Object, e As EventArgs) Handles PicPrintMaintenance.Click
        Try
            If ScbaButtonEdit = True Then
                Me.Validate()
                Me.ScbaPackMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
            ' Same flow as the pack report: if the save throws, the maintenance viewer does not
            ' open.
            frmScbaPackMaintenanceReportViewer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Any key press in the box closes its drop-down list.
    ''' </summary>
    Private Sub LoacationComboBox_keydown(sender As Object, e As EventArgs) Handles LoacationComboBox.KeyDown
        LoacationComboBox.DroppedDown = False
    End Sub

    Private Sub ManufacturerComboBox_keydown(sender As Object, e As EventArgs) Handles ManufacturerComboBox.KeyDown
        ManufacturerComboBox.DroppedDown = False
    End Sub

    Private Sub ModelComboBox_keydown(sender As Object, e As EventArgs) Handles ModelComboBox.KeyDown
        ModelComboBox.DroppedDown = False
    End Sub

    ''' <summary>
    ''' Opens the station list editor modally.
    ''' </summary>
    Private Sub PicEditStationList_Click(sender As Object, e As EventArgs) Handles PicEditStationList.Click
        frmStationNameList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Any tab change calls the loader, which fills the attachment list only when tab index 1 is
    ''' selected.
    ''' </summary>
    Private Sub ScbaTabControl_SelectionChanged(sender As Object, e As EventArgs) Handles ScbaTabControl.SelectedIndexChanged
        LoadAttachmentList()
    End Sub

    Private Sub LoadAttachmentList()
        Try
            ' Only tab index 1 loads attachments. On any other tab the method does nothing and the
            ' list keeps its old contents.
            If ScbaTabControl.SelectedIndex = 1 Then
                Cursor = Cursors.WaitCursor
                AttachmentsListBox.Items.Clear()
                Using conn2 = New MySqlConnection(MysqlDatabaseConnectionString)
                conn2.Open()
                ' DISTINCT lists a stored name once even if several rows carry it. Rows are
                ' matched by customer and by the pack ID in ScbaPackIDTextBox. The names are the
                ' full stored names built by UploadAttachment, for example "doc12_PackID345!
                ' report.pdf".
                Dim selectCmd2 = "SELECT DISTINCT(AttachmentFileName) FROM ScbaPackAttachments WHERE Customers_CustomerID = @Customers_CustomerID AND ScbaPackInventory_ScbaPackID = @ScbaPackInventory_ScbaPackID " & " ORDER BY AttachmentFileName"
                Dim command2 = New MySqlCommand(selectCmd2, conn2)
                command2.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
                command2.Parameters.AddWithValue("@ScbaPackInventory_ScbaPackID", ScbaPackIDTextBox.Text)
                Dim reader2 As MySqlDataReader = command2.ExecuteReader(CommandBehavior.CloseConnection)
                If reader2.HasRows = True Then
                    While reader2.Read
                        AttachmentsListBox.Items.Add(reader2("AttachmentFileName").ToString)
                    End While
                End If
                Cursor = Cursors.Default
                reader2.Close()
                conn2.Close()
                command2.Dispose()
                conn2.Dispose()
                End Using
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error reading attachment list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AttachmentsListBox_DoubleClick(sender As Object, e As EventArgs) Handles AttachmentsListBox.DoubleClick, Open_ToolStripMenuItem.Click 'SAME AS CLICK ON OPEN ICON
        Try
            ' The name is read here, on the form's thread, and passed to the worker thread, which
            ' does not read the list box itself.
            Dim remoteFile As String = AttachmentsListBox.SelectedItem.ToString()
            ' Resolving the local path first means a name that would land outside the attachments
            ' folder throws here, before any thread starts.
            Dim localPath As String = GetAttachmentLocalPath(AttachmentsListBox.SelectedItem.ToString)
            ' When no local copy exists, the download starts directly.
            If File.Exists(localPath) = False Then
                Thread4 = New Thread(Sub() OpenAttachments(remoteFile))
                Thread4.IsBackground = True
                Thread4.Start()
            Else
                ' Opening the existing copy with FileShare.None throws if another program still
                ' holds the file, for example a viewer from an earlier open. That exception goes
                ' to the catch, which shows the "already open" warning. If the open succeeds, the
                ' file is closed at once and downloaded again, replacing the local copy.
                File.Open(localPath, FileMode.Open, FileAccess.Read, FileShare.None).Close()
                Thread4 = New Thread(Sub() OpenAttachments(remoteFile))
                Thread4.IsBackground = True
                Thread4.Start()
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show("File is aready open", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub OpenAttachments(ByVal remoteFile As String)
        Try
            ' This runs on a worker thread, so the cursor is changed through Invoke on the form's
            ' thread.
            SetCursorFromWorker(Cursors.WaitCursor)
            ' In VB a String compares equal to Nothing when it is empty, so an empty name also
            ' skips the download.
            If remoteFile <> Nothing Then
                Dim localPath As String = GetAttachmentLocalPath(remoteFile)
                ' The remote path is the stored name under the scba_attachments folder, for
                ' example ".../scba_attachments/doc12_PackID345! report.pdf".
                Dim ftpRequest As FtpWebRequest = CType(WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/scba_attachments/" & remoteFile), FtpWebRequest)
                ' Sets the process-wide protocol to TLS 1.2. EnableSsl makes the FTP session
                ' switch to TLS before the credentials are sent.
                System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                ftpRequest.EnableSsl = True
                ftpRequest.Credentials = New NetworkCredential(ftpUser, ftpPW)
                ftpRequest.Method = WebRequestMethods.Ftp.DownloadFile
                Using response As FtpWebResponse = CType(ftpRequest.GetResponse(), FtpWebResponse)
                Dim responseStream As Stream = response.GetResponseStream()
                ' File.Create overwrites any earlier local copy, so the opened file matches the
                ' server's copy at the time of the download.
                Using fileStream As Stream = File.Create(localPath)
                responseStream.CopyTo(fileStream)
                fileStream.Close()
                End Using
                response.Close()
                End Using
                ' Process.Start on a document path opens the file with the program associated with
                ' its extension.
                Process.Start(localPath)
            End If
            SetCursorFromWorker(Cursors.Default)
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Error Opening Attachemts ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the cursor from an attachment thread through the form's thread; a form closed in the
    ''' meantime has no cursor left to set.
    ''' </summary>
    Private Sub SetCursorFromWorker(ByVal NewCursor As Cursor)
        Try
            Me.Invoke(New MethodInvoker(Sub() Cursor = NewCursor))
        Catch
        End Try
    End Sub

    Private Function GetAttachmentLocalPath(fileName As String) As String
        ' GetFullPath makes the folder absolute. The trailing separator is added so the prefix
        ' test below cannot match a sibling folder: without it, "C:\App\Attachments" would also
        ' match "C:\App\Attachments2\x".
        Dim basePath As String = Path.GetFullPath(AttachmentsFilePath)
        If Not basePath.EndsWith(Path.DirectorySeparatorChar.ToString) Then
            basePath &= Path.DirectorySeparatorChar
        End If
        ' Combining and normalizing resolves any ".." in the name. With the base
        ' "C:\App\Attachments\", the name "a.pdf" gives "C:\App\Attachments\a.pdf", while
        ' "..\a.pdf" gives "C:\App\a.pdf", which fails the prefix test and throws. An absolute
        ' name replaces the base in Combine and fails the same way. The comparison ignores case,
        ' as Windows paths do.
        Dim localPath As String = Path.GetFullPath(Path.Combine(basePath, fileName))
        If Not localPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase) Then
            Throw New InvalidOperationException("Invalid attachment file name: " & fileName)
        End If
        Return localPath
    End Function

    Private Sub AttachmentsListBox_DragEnter(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragEnter
        'SHOWS ICON
        Try
            ' Only file lists get the Copy effect. Other data keeps the effect None, so the drop
            ' is refused and DragDrop is not raised.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            End If
        Catch
        End Try
    End Sub

    Private Sub AttachmentsListBox_DragDrop(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragDrop
        Try
            Cursor = Cursors.WaitCursor
            ' Files are uploaded one after another on the form's thread, each passed through
            ' SourcePath. UploadAttachment catches its own errors, so a blocked or failed file
            ' shows its own message and the loop moves on to the next file.
            Dim files As String() = e.Data.GetData(DataFormats.FileDrop)
            For Each file As String In files
                SourcePath = file
                UploadAttachment()
            Next
            ' The list is reloaded once after all uploads, and it shows them only while tab index
            ' 1 is selected.
            LoadAttachmentList()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub AddAttachment_Click(sender As Object, e As EventArgs) Handles PicAddAttachment.Click, AddToolStripMenuItem.Click 'SAME AS CLICK ON ADD ICON
        Try
            ' The chosen file goes through the same upload path as dropped files.
            If OpenFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                SourcePath = OpenFileDialog.FileName
                UploadAttachment()
                LoadAttachmentList()
                Cursor = Cursors.Default
            End If
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Paste_Click(sender As Object, e As EventArgs) Handles Paste_ToolStripMenuItem.Click
        Try
            Cursor = Cursors.WaitCursor
            ' Copied files put a FileDrop list of paths on the clipboard, and each path is made
            ' absolute before upload. If the clipboard holds no file list, GetData returns Nothing
            ' and the loop throws; the catch only resets the cursor.
            Dim data As IDataObject = Clipboard.GetDataObject()
            For Each file As String In CType(data.GetData(DataFormats.FileDrop), IEnumerable)
                SourcePath = System.IO.Path.GetFullPath(file.ToString)
                UploadAttachment()
            Next
            LoadAttachmentList()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub UploadAttachment()
        ' Both names are declared outside the first Try, so the database step after it can use the
        ' stored name.
        Dim FileName As String = String.Empty
        Dim NewdbFileName As String = String.Empty
        Try
            Cursor = Cursors.WaitCursor
            FileName = Path.GetFileName(SourcePath)
            Dim fi As New FileInfo(SourcePath)
            ' The limit is 5,000,000 bytes: a 4,999,999-byte file uploads, while a 5,000,001-byte
            ' file is refused before any transfer starts.
            If fi.Length > 5000000 Then
                Cursor = Cursors.Default
                MessageBox.Show("File is too large to upload", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' The test looks for the text anywhere in the lower-cased name, so "Notes.ZIP" is
            ' refused as well.
            If FileName.ToLowerInvariant().Contains(".zip") Then
                Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.zip)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' The same substring test applies to ".exe", so "Setup.EXE" is refused.
            If FileName.ToLowerInvariant().Contains(".exe") Then
                Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.exe)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' The stored name is prefixed with the customer and pack IDs: customer "12", pack
            ' "345" and "report.pdf" give "doc12_PackID345! report.pdf". This full name is used on
            ' the server, in the database row, in the list box and as the local file name when the
            ' attachment is opened.
            NewdbFileName = "doc" & GlobalCustomerID & "_PackID" & ScbaPackIDTextBox.Text & "! " & FileName
            ' The upload uses the same FTPS settings as the download.
            Dim ftpRequest As FtpWebRequest = CType(WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/scba_attachments/" & NewdbFileName), FtpWebRequest)
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            ftpRequest.EnableSsl = True
            ftpRequest.Credentials = New NetworkCredential(ftpUser, ftpPW)
            ftpRequest.Method = WebRequestMethods.Ftp.UploadFile
            ' The whole file is read into memory and written in one Write call; the 5,000,000-byte
            ' cap bounds the size of that buffer.
            Dim fileToBupload() As Byte = File.ReadAllBytes(SourcePath)
            Using writer As Stream = ftpRequest.GetRequestStream
            writer.Write(fileToBupload, 0, fileToBupload.Length)
            writer.Close()
            writer.Dispose()
            End Using
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Adding Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' A failed upload exits before the insert, so no row is written for a file that did
            ' not reach the server.
            Exit Sub
        End Try
        ' The row links the stored name to the customer, the pack ID and the pack number shown on
        ' screen; LoadAttachmentList finds it by the customer and pack ID.
        Try
            Using addConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Dim addCommand = "INSERT INTO ScbaPackAttachments (Customers_CustomerID, ScbaPackInventory_ScbaPackID, PackNumber, AttachmentFileName)  VALUES (@Customers_CustomerID, @ScbaPackInventory_ScbaPackID, @PackNumber, @AttachmentFileName)"
            Dim addUserInfoSQL = New MySqlCommand(addCommand, addConnection)
            addUserInfoSQL.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            addUserInfoSQL.Parameters.Add("@ScbaPackInventory_ScbaPackID", MySqlDbType.VarChar).Value = ScbaPackIDTextBox.Text
            addUserInfoSQL.Parameters.Add("@PackNumber", MySqlDbType.VarChar).Value = ID_NumberTextBox.Text
            addUserInfoSQL.Parameters.Add("@AttachmentFileName", MySqlDbType.VarChar).Value = NewdbFileName
            addConnection.Open()
            addUserInfoSQL.ExecuteNonQuery()
            addConnection.Close()
            End Using
            Cursor = Cursors.Default
        Catch ex As Exception
            ' If only this insert fails, the file stays on the server without a row and does not
            ' appear in the list.
            MessageBox.Show(ex.Message, "Error updating database with new attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDeleteAttachment_Click(sender As Object, e As EventArgs) Handles PicDeleteAttachment.Click, DeleteToolStripMenuItem.Click
        Try
            ' With nothing selected, only a warning is shown.
            If AttachmentsListBox.SelectedItem <> Nothing Then
                ' Confirmation happens on the form's thread before the worker starts, so answering
                ' No leaves both the row and the file in place.
                If MessageBox.Show("Are you sure you want to permanently delete this attachment?", "DELETE ATTACHMENT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Dim ftpFilePath As String = AttachmentsListBox.SelectedItem.ToString
                    Dim ScbaPackID As String = ScbaPackIDTextBox.Text
                    Thread3 = New Thread(Sub() DeleteAttachment(ftpFilePath, ScbaPackID))
                    ' As a background thread, the delete does not block the form while the server
                    ' answers, and it does not keep the program running after the forms close.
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
    ''' Deletes the database row first and the FTP file second. The second block runs only when the
    ''' first succeeded, so a row that stays keeps its file.
    ''' </summary>
    Private Sub DeleteAttachment(ByVal ftpFilePath As String, ByVal ScbaPackID As String)
        ' Read once by the click handler, on the form's thread, so both steps use the same name,
        ' even after the list is reloaded below.
        Try
            SetCursorFromWorker(Cursors.WaitCursor)
            Dim command As MySqlCommand
            Dim deletetAttachmentSQL As String
            Using conn As New MySqlConnection(MysqlDatabaseConnectionString)
            ' Matching on customer, pack and stored name removes every row with that name for that
            ' pack, duplicates included.
            deletetAttachmentSQL = "DELETE FROM ScbaPackAttachments WHERE Customers_CustomerID = @Customers_CustomerID AND ScbaPackInventory_ScbaPackID = @ScbaPackInventory_ScbaPackID AND AttachmentFileName = @AttachmentFileName "
            command = New MySqlCommand(deletetAttachmentSQL, conn)
            command.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@ScbaPackInventory_ScbaPackID", ScbaPackID)
            command.Parameters.AddWithValue("@AttachmentFileName", ftpFilePath)
            conn.Open()
            command.ExecuteNonQuery()
            conn.Close()
            conn.Dispose()
            End Using
            ' LoadAttachmentList reads and updates form controls, so it is invoked on the form's
            ' thread. It reloads only while tab index 1 is selected.
            Me.Invoke(New MethodInvoker(AddressOf LoadAttachmentList))
            SetCursorFromWorker(Cursors.Default)
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Error deleting attacment from database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Try
            ' The server path is built from the same stored name the deleted row held, so the
            ' request targets the file that row pointed to.
            Dim reqDelete As FtpWebRequest = WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/scba_attachments/" & ftpFilePath)
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            reqDelete.EnableSsl = True
            reqDelete.Credentials = New NetworkCredential(ftpUser, ftpPW)
            reqDelete.Method = WebRequestMethods.Ftp.DeleteFile
            ' GetResponse sends the delete. An FTP error, such as a missing file, throws and is
            ' shown, but by then the database row is already gone.
            Dim respDelete As FtpWebResponse = reqDelete.GetResponse()
            respDelete.Close()
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Outlines the add-attachment button and clears the delete button's border, so only one of the
    ''' pair is highlighted.
    ''' </summary>
    Private Sub AddAttachment_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddAttachment.MouseEnter
        Try
            PicAddAttachment.BorderStyle = BorderStyle.FixedSingle
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Outlines the delete-attachment button and clears the add button's border.
    ''' </summary>
    Private Sub PicDeleteAttachment_MouseEnter(sender As Object, e As EventArgs) Handles PicDeleteAttachment.MouseEnter
        Try
            PicDeleteAttachment.BorderStyle = BorderStyle.FixedSingle
            PicAddAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the list clears both attachment-button outlines.
    ''' </summary>
    Private Sub AttachmentsListBox_Click(sender As Object, e As EventArgs) Handles AttachmentsListBox.Click
        Try
            PicAddAttachment.BorderStyle = BorderStyle.None
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

End Class
