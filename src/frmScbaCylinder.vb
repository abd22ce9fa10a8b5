' Runs the SCBA cylinder screen for the logged-in customer: a grid of cylinders bound to a typed
' data set, the selected cylinder's maintenance rows, and a tab of file attachments. Load locks
' the editors and shows or hides the edit tools by the edit permission, then a one-shot timer
' fills the inventory and the four pick lists. Selecting a row refills maintenance and attachments
' for the cylinder ID shown in ScbaCylinderIDTextBox. Saving, deleting, closing and printing all
' commit through Validate, EndEdit and TableAdapterManager.UpdateAll on the shared data set.
' Attachments live on an FTPS server under a customer- and cylinder-prefixed name, each with a
' database row; downloads and deletions run on background threads that send cursor and list
' updates back through Invoke.
Imports System.IO
Imports MySql.Data.MySqlClient
Public Class frmScbaCylinder
    Inherits Form

    ''' <summary>
    ''' These initializers run once, when the form instance is created, so the connection string,
    ''' customer ID and edit permission are the values frmLogin holds at that moment; later changes
    ''' to those members do not reach this form.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend ScbaButtonEdit As Boolean = frmLogin.ScbaButtonEdit
    Friend CurrentItemIndex As Integer
    ''' <summary>
    ''' Set True by the add-maintenance button and False by a double-click on a maintenance row,
    ''' just before the same editor form is shown; that flag is the only difference between the two
    ''' paths.
    ''' </summary>
    Friend AddNewMaintenance As Boolean = False
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Local cache folder for downloaded attachments; AttachmentLocalPath keeps every cached file
    ''' inside it.
    ''' </summary>
    Friend AttachmentsFilePath As String = ApplicationPath & "\Attachments\"
    Friend ftpUrl As String = frmMainMenu.ftpUrl
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW
    ''' <summary>
    ''' Thread4 holds the latest download worker and Thread3 the latest delete worker; each new
    ''' start replaces the reference without waiting for the previous thread.
    ''' </summary>
    Friend Thread1 As Threading.Thread
    Friend Thread2 As Threading.Thread
    Friend Thread3 As Threading.Thread
    Friend Thread4 As Threading.Thread
    ''' <summary>
    ''' Hand-off to UploadAttachment, which takes no parameters; each caller sets this to one file
    ''' path immediately before each call.
    ''' </summary>
    Friend SourcePath As String = String.Empty
    Private Sub frmScbaCylinder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Me.Controls holds only the controls placed directly on the form, so editors inside
            ' panels, group boxes or tab pages are not reached by this loop or by the matching
            ' loops below.
            For Each ctr As Windows.Forms.Control In Me.Controls
                If TypeOf ctr Is ComboBox Then
                    DirectCast(ctr, ComboBox).Enabled = False
                End If
                If TypeOf ctr Is TextBox Then
                    DirectCast(ctr, TextBox).Enabled = False
                End If
                If TypeOf ctr Is DateTimePicker Then
                    DirectCast(ctr, DateTimePicker).Enabled = False
                End If
                If TypeOf ctr Is NumericUpDown Then
                    DirectCast(ctr, NumericUpDown).Enabled = False
                End If
            Next ctr
            ' With editing denied, the save, add, delete, maintenance and list-editing tools are
            ' hidden, so the user can browse but not change data.
            If ScbaButtonEdit = False Then
                CylinderLabel.Text = "SCBA Cylinder Inventory and Maintenance (Read Only)"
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
                EditCylinderNumberPic.Visible = False
                PicEditLocationList.Visible = False
                PicEditManufacturerList.Visible = False
                PicEditModelList.Visible = False
            Else

                CylinderLabel.Text = "SCBA Cylinder Inventory and Maintenance"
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
                EditCylinderNumberPic.Visible = True
                PicEditLocationList.Visible = True
                PicEditManufacturerList.Visible = True
                PicEditModelList.Visible = True
            End If
            Cursor = Cursors.WaitCursor
            ID_NumberTextBox.ReadOnly = True
            ' Header back colors are ignored while visual styles are enabled, so visual styles are
            ' turned off before orange is applied.
            TblScbaCylinderInventoryDataGridView.EnableHeadersVisualStyles = False
            TblScbaCylinderInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblScbaCylinderMaintDataGridView.EnableHeadersVisualStyles = False
            TblScbaCylinderMaintDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Maintenance column 0 is shown as a short date and column 4 as currency, both
            ' formatted by the current culture.
            TblScbaCylinderMaintDataGridView.Columns(0).DefaultCellStyle.Format = "d"
            TblScbaCylinderMaintDataGridView.Columns(4).DefaultCellStyle.Format = "c"
            ' Loading is deferred to the first tick, 100 ms from now, so Load can return and the
            ' form can be shown before the database queries run.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True
            Cursor = Cursors.Default
            TblScbaCylinderInventoryDataGridView.Focus()
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "LOAD ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LoadTimer_Tick(sender As Object, e As EventArgs) Handles LoadTimer.Tick
        Try
            ' The timer is stopped first, so the load runs exactly once even if a query below
            ' throws.
            LoadTimer.Enabled = False
            ' Only inventory rows whose customer matches GlobalCustomerID are loaded into the data
            ' set.
            Me.ScbaCylinderInventoryTableAdapter.Fill(Me.DataDemonDataSet.ScbaCylinderInventory, GlobalCustomerID)
            TblScbaCylinderInventoryDataGridView.Focus()
            ' Each pick-list loader has its own Try and shows its own error, so a failure in one
            ' list does not stop the lists after it from loading.
            DatabaseConnection_Apparatus()
            LoadFormData_ManufactureList()
            LoadFormData_ModelList()
            DatabaseConnection_StationNames()
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading Cylinders", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the editors and the child lists in step with the grid: with at least one row the
    ''' editors are enabled and the maintenance rows are refetched, with none they are disabled.
    ''' </summary>
    Private Sub TblScbaCylinderInventoryDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TblScbaCylinderInventoryDataGridView.SelectionChanged
        Try
            Cursor = Cursors.WaitCursor
            If TblScbaCylinderInventoryDataGridView.Rows.Count >= 1 Then
                For Each ctr As Windows.Forms.Control In Me.Controls
                    If TypeOf ctr Is ComboBox Then
                        DirectCast(ctr, ComboBox).Enabled = True
                    End If
                    If TypeOf ctr Is TextBox Then
                        DirectCast(ctr, TextBox).Enabled = True
                    End If
                    If TypeOf ctr Is DateTimePicker Then
                        DirectCast(ctr, DateTimePicker).Enabled = True
                    End If
                    If TypeOf ctr Is NumericUpDown Then
                        DirectCast(ctr, NumericUpDown).Enabled = True
                    End If
                Next ctr
                ' The cylinder ID is read from the bound text box, which shows the current row's
                ' value, so maintenance rows follow whichever cylinder is selected.
                Me.ScbaCylinderMaintTableAdapter.FillByCylinderID(Me.DataDemonDataSet.ScbaCylinderMaint, GlobalCustomerID, ScbaCylinderIDTextBox.Text)
            Else
                For Each ctr2 As Windows.Forms.Control In Me.Controls
                    If TypeOf ctr2 Is ComboBox Then
                        DirectCast(ctr2, ComboBox).Enabled = False
                    End If
                    If TypeOf ctr2 Is TextBox Then
                        DirectCast(ctr2, TextBox).Enabled = False
                    End If
                    If TypeOf ctr2 Is DateTimePicker Then
                        DirectCast(ctr2, DateTimePicker).Enabled = False
                    End If
                    If TypeOf ctr2 Is NumericUpDown Then
                        DirectCast(ctr2, NumericUpDown).Enabled = False
                    End If
                Next ctr2
            End If
            ' Runs in both branches; LoadAttachmentList itself does nothing unless the attachments
            ' tab is showing.
            LoadAttachmentList()
            Cursor = Cursors.Default
            ' Any selection change locks the cylinder number again, including after an add or
            ' after the unlock button.
            ID_NumberTextBox.ReadOnly = True
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Commits both binding sources and writes every pending change in the data set, then refetches
    ''' the current cylinder's maintenance rows so the grid shows what the database now holds.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            If ScbaButtonEdit = True Then
                Cursor = Cursors.WaitCursor
                If TblScbaCylinderInventoryDataGridView.Rows.Count >= 1 Then
                    ' Order matters: Validate pushes the focused control's value into its binding,
                    ' EndEdit then commits the current row into its table, and only after that
                    ' does UpdateAll see the change.
                    Me.Validate()
                    Me.ScbaCylinderInventoryBindingSource.EndEdit()
                    Me.ScbaCylinderMaintBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                    TblScbaCylinderInventoryDataGridView.Refresh()
                    Me.ScbaCylinderMaintTableAdapter.FillByCylinderID(Me.DataDemonDataSet.ScbaCylinderMaint, GlobalCustomerID, ScbaCylinderIDTextBox.Text)
                    Cursor = Cursors.Default
                    ID_NumberTextBox.ReadOnly = True
                    Beep()
                End If
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            ' The inner Try keeps an exception from CancelEdit from escaping the handler; the
            ' error message is shown only if CancelEdit succeeds.
            Try
                Me.ScbaCylinderMaintBindingSource.CancelEdit()
                Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Enables the editors, appends a blank inventory row, and fills its defaults through the bound
    ''' controls.
    ''' </summary>
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            For Each ctr As Windows.Forms.Control In Me.Controls
                If TypeOf ctr Is ComboBox Then
                    DirectCast(ctr, ComboBox).Enabled = True
                End If
                If TypeOf ctr Is TextBox Then
                    DirectCast(ctr, TextBox).Enabled = True
                End If
                If TypeOf ctr Is DateTimePicker Then
                    DirectCast(ctr, DateTimePicker).Enabled = True
                End If
                If TypeOf ctr Is NumericUpDown Then
                    DirectCast(ctr, NumericUpDown).Enabled = True
                End If
            Next ctr
            ' AddNew makes the new row current, so the assignments below land in that row rather
            ' than in the row selected before.
            ScbaCylinderInventoryBindingSource.AddNew()
            ID_NumberTextBox.Text = ""
            LoacationComboBox.Text = ""
            ManufacturerComboBox.Text = ""
            ModelComboBox.Text = ""
            Serial_NumberTextBox.Text = ""
            StationComboBox.Text = ""
            BarcodeTextBox.Text = ""
            ' Both dates default to today rather than to whatever the picker last showed.
            Inservice_DateDateTimePicker.Value = DateTime.Now.Date
            Scheduled_Retire_DateDateTimePicker.Value = DateTime.Now.Date
            Hydro_Due_DateDateTimePicker.Value = DateTime.Now.Date
            ' The customer key is set here so the new row belongs to the logged-in customer when
            ' UpdateAll inserts it.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
            ID_NumberTextBox.Focus()
            ' The cylinder number is unlocked only for the new row; the next save or selection
            ' change locks it again.
            ID_NumberTextBox.ReadOnly = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            Dim intResponse As Integer = 0
            ' MessageBox.Show returns a DialogResult, which is stored as its integer value and
            ' compared with DialogResult.Yes below.
            intResponse = MessageBox.Show("Would you like to delete selected cylinder", "DELETE CYLINDER", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If intResponse = DialogResult.Yes Then
                ' RemoveCurrent marks the current row deleted in the data set, and UpdateAll then
                ' sends the delete to the database.
                Me.ScbaCylinderInventoryBindingSource.RemoveCurrent()
                Me.Validate()
                Me.ScbaCylinderInventoryBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Add and edit of maintenance open the same editor form; only AddNewMaintenance differs
    ''' between the two paths.
    ''' </summary>
    Private Sub PicAddMaintenance_Click_1(sender As Object, e As EventArgs) Handles PicAddMaintenance.Click
        Try
            Cursor = Cursors.WaitCursor
            AddNewMaintenance = True
            frmEditScbaCylinderMaintenance.Show()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub TblScbaPackMaintDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblScbaCylinderMaintDataGridView.CellDoubleClick
        Try
            Cursor = Cursors.WaitCursor
            AddNewMaintenance = False
            frmEditScbaCylinderMaintenance.Show()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub PicDeleteMaintenance_Click_1(sender As Object, e As EventArgs) Handles PicDeleteMaintenance.Click
        Try
            Dim intResponse As Integer = 0
            intResponse = MessageBox.Show("Would you like to delete selected item ?", "DELETE MAINTENANCE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If intResponse = DialogResult.Yes Then
                ' Same confirm, remove and UpdateAll sequence as the cylinder delete, applied to
                ' the current maintenance row.
                Me.ScbaCylinderMaintBindingSource.RemoveCurrent()
                Me.Validate()
                Me.ScbaCylinderMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' When editing is allowed, pending changes are saved silently on close. If saving fails, the
    ''' error is shown and the user may keep the form open.
    ''' </summary>
    Private Sub frmLogs_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            Cursor = Cursors.WaitCursor
            If ScbaButtonEdit = True Then
                Me.Validate()
                Me.ScbaCylinderInventoryBindingSource.EndEdit()
                Me.ScbaCylinderMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            If MessageBox.Show(ex.Message & vbCrLf & "Close without saving changes?", "Save Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                ' FormClosing passes a FormClosingEventArgs, so this cast holds; setting Cancel
                ' keeps the form open with the unsaved edits still in place.
                DirectCast(e, FormClosingEventArgs).Cancel = True
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the location pick list from the customer's ApparatusList rows, sorted by name.
    ''' </summary>
    Sub DatabaseConnection_Apparatus()
        Try
            ' Items are cleared first, so calling the loader again replaces the list rather than
            ' adding duplicates.
            LoacationComboBox.Items.Clear()
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim query As String
            query = "SELECT Apparatus FROM ApparatusList WHERE Customers_CustomerID = @Customers_CustomerID ORDER BY Apparatus"
            Dim SqlCommand As MySqlCommand = New MySqlCommand(query, MysqlConn)
            SqlCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            Dim SqlReader As MySqlDataReader
            ' CommandBehavior.CloseConnection makes closing the reader close the connection as
            ' well; the Using block disposes the connection in any case.
            SqlReader = SqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If SqlReader.HasRows Then
                Do While SqlReader.Read() = True
                    LoacationComboBox.Items.Add((SqlReader("Apparatus")).ToString)
                Loop
            End If
            SqlReader.Close()
            MysqlConn.Close()
            SqlCommand.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Apparatus List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the apparatus loader, filling the manufacturer pick list from
    ''' ManufacturerList.
    ''' </summary>
    Sub LoadFormData_ManufactureList()
        Try
            ManufacturerComboBox.Items.Clear()
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim query As String
            query = "SELECT Manufacturer FROM ManufacturerList WHERE Customers_CustomerID = @Customers_CustomerID  ORDER BY Manufacturer"
            Dim SqlCommand As MySqlCommand = New MySqlCommand(query, MysqlConn)
            SqlCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            Dim SqlReader As MySqlDataReader
            SqlReader = SqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If SqlReader.HasRows Then
                Do While SqlReader.Read() = True
                    ManufacturerComboBox.Items.Add((SqlReader("Manufacturer")).ToString)
                Loop
            End If
            SqlReader.Close()
            MysqlConn.Close()
            SqlCommand.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Manufacturer List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern, filling the model pick list from ModelList.
    ''' </summary>
    Sub LoadFormData_ModelList()
        Try
            ModelComboBox.Items.Clear()
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim query As String
            query = "SELECT Model FROM ModelList WHERE Customers_CustomerID = @Customers_CustomerID  ORDER BY Model"
            Dim SqlCommand As MySqlCommand = New MySqlCommand(query, MysqlConn)
            SqlCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            Dim SqlReader As MySqlDataReader
            SqlReader = SqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If SqlReader.HasRows Then
                Do While SqlReader.Read() = True
                    ModelComboBox.Items.Add((SqlReader("Model")).ToString)
                Loop
            End If
            SqlReader.Close()
            MysqlConn.Close()
            SqlCommand.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Model List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern, filling the station pick list from StationList.
    ''' </summary>
    Sub DatabaseConnection_StationNames()
        Try
            StationComboBox.Items.Clear()
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim query As String
            query = "SELECT StationName FROM StationList WHERE Customers_CustomerID = @Customers_CustomerID  ORDER BY StationName"
            Dim SqlCommand As MySqlCommand = New MySqlCommand(query, MysqlConn)
            SqlCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            Dim SqlReader As MySqlDataReader
            SqlReader = SqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If SqlReader.HasRows Then
                Do While SqlReader.Read() = True
                    StationComboBox.Items.Add((SqlReader("StationName")).ToString)
                Loop
            End If
            SqlReader.Close()
            MysqlConn.Close()
            SqlCommand.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Station List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A value the grid cannot convert cancels the current inventory row's edit, so the row returns
    ''' to its last committed values; any error from CancelEdit is swallowed.
    ''' </summary>
    Private Sub TblScbaCylniderMaintDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblScbaCylinderInventoryDataGridView.DataError
        Try
            Me.ScbaCylinderInventoryBindingSource.CancelEdit()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same handling for the maintenance grid and its binding source.
    ''' </summary>
    Private Sub DataGridView_DataError1(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblScbaCylinderMaintDataGridView.DataError
        Try
            Me.ScbaCylinderMaintBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each of the seven toolbar pictures has a MouseEnter handler that gives itself a single
    ''' border and clears the other six, so at most one of them looks highlighted.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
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
    ''' Unlocks the cylinder number of the current row for editing; selection changes and saves lock
    ''' it again.
    ''' </summary>
    Private Sub EditPackNumberPic_Click(sender As Object, e As EventArgs) Handles EditCylinderNumberPic.Click
        ID_NumberTextBox.ReadOnly = False
    End Sub

    Private Sub PicEditManufacturerList_Click(sender As Object, e As EventArgs) Handles PicEditManufacturerList.Click
        ' ShowDialog blocks this form until the list editor closes.
        frmManufactureList.ShowDialog()
    End Sub

    Private Sub PicEditModelList_Click(sender As Object, e As EventArgs) Handles PicEditModelList.Click
        frmModelList.ShowDialog()
    End Sub

    Private Sub PicEditLocationList_Click(sender As Object, e As EventArgs) Handles PicEditLocationList.Click
        frmApparatusList.ShowDialog()
    End Sub

    Private Sub CloseCylindersButton_Click(sender As Object, e As EventArgs) Handles CloseCylindersButton.Click
        ' Re-enables frmScbaPack before this form closes.
        frmScbaPack.Enabled = True
        Close()
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Disposes the form once it has closed.
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' When editing is allowed, pending cylinder edits are written to the database before the report opens.
    ''' </summary>
    Private Sub PicPrint_Click(sender As Object, e As EventArgs) Handles PicPrint.Click
        Try
            If ScbaButtonEdit = True Then
                Me.Validate()
                Me.ScbaCylinderInventoryBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
            ' If UpdateAll throws, the Catch skips this line, so the report is not opened after a
            ' failed save.
            frmScbaCylinderInventoryReportViewer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' When editing is allowed, pending maintenance edits are written to the database before the report opens.
    ''' </summary>
    Private Sub PicPrintMaintenance_Click_1(sender As Object, e As EventArgs) Handles PicPrintMaintenance.Click
        Try
            If ScbaButtonEdit = True Then
                Me.Validate()
                Me.ScbaCylinderMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
            frmScbaCylinderMaintenanceReportViewer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LoacationComboBox_keydown(sender As Object, e As EventArgs) Handles LoacationComboBox.KeyDown
        ' Any key press closes an open drop-down, so typing edits the text instead of browsing the
        ' list.
        LoacationComboBox.DroppedDown = False
    End Sub
    Private Sub ManufacturerComboBox_keydown(sender As Object, e As EventArgs) Handles ManufacturerComboBox.KeyDown
        ManufacturerComboBox.DroppedDown = False
    End Sub
    Private Sub ModelComboBox_keydown(sender As Object, e As EventArgs) Handles ModelComboBox.KeyDown
        ModelComboBox.DroppedDown = False
    End Sub

    Private Sub Cylinder_TypeComboBox_keydown(sender As Object, e As EventArgs) Handles Cylinder_TypeComboBox.KeyDown
        Cylinder_TypeComboBox.DroppedDown = False
    End Sub

    Private Sub Rated_PressureComboBox_keydown(sender As Object, e As EventArgs) Handles Rated_PressureComboBox.KeyDown
        Rated_PressureComboBox.DroppedDown = False
    End Sub

    Private Sub PicEditStationList_Click(sender As Object, e As EventArgs) Handles PicEditStationList.Click
        frmStationNameList.ShowDialog()
    End Sub

    Private Sub ScbaCylinderInventoryBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.ScbaCylinderInventoryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
    End Sub
    Private Sub ScbaTabControl_SelectionChanged(sender As Object, e As EventArgs) Handles ScbaTabControl.SelectedIndexChanged
        ' Switching tabs reloads attachments when the attachments tab is the one selected.
        LoadAttachmentList()
    End Sub
    ''' <summary>
    ''' Lists the stored attachment names for the current customer and cylinder, only while tab
    ''' index 1 is selected.
    ''' </summary>
    Private Sub LoadAttachmentList()
        Try
            If ScbaTabControl.SelectedIndex = 1 Then
                Cursor = Cursors.WaitCursor
                AttachmentsListBox.Items.Clear()
                Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()
                Dim query As String
                ' DISTINCT lists each name once; uploading the same file twice for a cylinder
                ' gives the same remote name and a second row, and it still appears once.
                query = "SELECT DISTINCT(AttachmentFileName) FROM ScbaCylinderAttachments WHERE Customers_CustomerID = @Customers_CustomerID AND ScbaCylinderInventory_ScbaCylinderID = @ScbaCylinderInventory_ScbaCylinderID  ORDER BY AttachmentFileName"
                Dim SqlCommand As MySqlCommand = New MySqlCommand(query, MysqlConn)
                SqlCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
                SqlCommand.Parameters.AddWithValue("@ScbaCylinderInventory_ScbaCylinderID", ScbaCylinderIDTextBox.Text)
                Dim SqlReader As MySqlDataReader
                SqlReader = SqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If SqlReader.HasRows Then
                    Do While SqlReader.Read() = True
                        AttachmentsListBox.Items.Add((SqlReader("AttachmentFileName")).ToString)
                    Loop
                End If
                Cursor = Cursors.Default
                SqlReader.Close()
                MysqlConn.Close()
                SqlCommand.Dispose()
                MysqlConn.Dispose()
                End Using
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error reading attachment list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Captures the selected name on the form's thread, then downloads and opens it on a background
    ''' thread. A cached copy that another program holds open makes File.Open with FileShare.None
    ''' throw, and the Catch reports it as already open.
    ''' </summary>
    Private Sub AttachmentsListBox_DoubleClick(sender As Object, e As EventArgs) Handles AttachmentsListBox.DoubleClick, Open_ToolStripMenuItem.Click
        Try
            Dim fileToDownload As String = AttachmentsListBox.SelectedItem.ToString()
            Dim FileName As String = AttachmentLocalPath(AttachmentsListBox.SelectedItem.ToString)
            If Not File.Exists(FileName) Then
                Thread4 = New Threading.Thread(Sub() OpenAttachments(fileToDownload))
                Thread4.IsBackground = True
                Thread4.Start()
            Else
                File.Open(FileName, FileMode.Open, FileAccess.Read, FileShare.None).Close()
                Thread4 = New Threading.Thread(Sub() OpenAttachments(fileToDownload))
                Thread4.IsBackground = True
                Thread4.Start()
            End If
        Catch
            Cursor = Cursors.Default
            MessageBox.Show("File is aready open", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a background thread, so cursor changes go through SetCursorFromWorker. It downloads
    ''' the stored name into the local cache and then passes the cached path to Process.Start.
    ''' </summary>
    Private Sub OpenAttachments(ByVal fileToDownload As String)
        Try
            SetCursorFromWorker(Cursors.WaitCursor)
            ' In Visual Basic a string compared with Nothing is compared as an empty string, so
            ' both Nothing and "" skip the download.
            If fileToDownload <> Nothing Then
                Dim FileName As String = AttachmentLocalPath(fileToDownload)
                Const ftpFolder = "scba_attachments"
                Dim reqFTP As Net.FtpWebRequest
                reqFTP = DirectCast(Net.FtpWebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/" & ftpFolder & "/" & fileToDownload), Net.FtpWebRequest)
                ' ServicePointManager settings apply to the whole process, so this also governs
                ' every other request the program makes after this point.
                Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
                reqFTP.EnableSsl = True
                reqFTP.Credentials = New Net.NetworkCredential(ftpUser, ftpPW)
                reqFTP.Method = Net.WebRequestMethods.Ftp.DownloadFile
                Using response As Net.FtpWebResponse = DirectCast(reqFTP.GetResponse(), Net.FtpWebResponse)
                    Using responsestream As Stream = response.GetResponseStream()
                        ' File.Create truncates an existing cached copy, so each open downloads
                        ' the file again and overwrites it.
                        Using writestream As Stream = File.Create(FileName)
                            responsestream.CopyTo(writestream)
                            writestream.Close()
                        End Using
                    End Using
                    response.Close()
                End Using
                Process.Start(FileName)
            End If
            SetCursorFromWorker(Cursors.Default)
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Error Opening Attachemts ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Invoke runs the cursor change on the thread that owns the form and waits for it; any
    ''' failure, such as the form already being disposed, is swallowed.
    ''' </summary>
    Private Sub SetCursorFromWorker(ByVal NewCursor As Windows.Forms.Cursor)
        Try
            Me.Invoke(New MethodInvoker(Sub() Cursor = NewCursor))
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Maps an attachment name to a path inside the cache folder and throws if it would land
    ''' anywhere else. With a base of C:\App\Attachments\, "a.pdf" gives C:\App\Attachments\a.pdf;
    ''' "..\a.pdf" resolves to C:\App\a.pdf and fails the prefix test; a rooted name replaces the
    ''' base in Path.Combine and fails too.
    ''' </summary>
    Private Function AttachmentLocalPath(ByVal AttachmentName As String) As String
        Dim BaseFolder As String = Path.GetFullPath(AttachmentsFilePath)
        ' The trailing separator makes the prefix test match whole folder names, so a sibling
        ' folder such as Attachments2 does not pass.
        If Not BaseFolder.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
            BaseFolder &= Path.DirectorySeparatorChar
        End If
        Dim FullName As String = Path.GetFullPath(Path.Combine(BaseFolder, AttachmentName))
        ' An empty name resolves to the base folder itself, which the length check rejects.
        If Not FullName.StartsWith(BaseFolder, StringComparison.OrdinalIgnoreCase) OrElse FullName.Length = BaseFolder.Length Then
            Throw New IOException("Invalid attachment file name")
        End If
        Return FullName
    End Function

    Private Sub AttachmentsListBox_DragEnter(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragEnter
        Try
            ' Only file drops get the Copy effect; any other data keeps the default effect of
            ' None, and the drop is refused.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            End If
        Catch
        End Try
    End Sub
    Private Sub AttachmentsListBox_DragDrop(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragDrop
        Try
            Cursor = Cursors.WaitCursor
            ' Each dropped path is uploaded in turn through SourcePath, and the list is refreshed
            ' once after the last one.
            Dim files() As String = e.Data.GetData(DataFormats.FileDrop)
            For Each DroppedPath As String In files
                SourcePath = DroppedPath
                UploadAttachment()
            Next
            LoadAttachmentList()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub AddAttachment_Click(sender As Object, e As EventArgs) Handles PicAddAttachment.Click, AddToolStripMenuItem.Click
        Try
            ' Only a confirmed dialog uploads; Cancel leaves everything as it was.
            If OpenFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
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
            Dim clipboardData As IDataObject = Clipboard.GetDataObject
            ' When the clipboard holds no file list, GetData returns Nothing, the loop throws, and
            ' the Catch only restores the cursor.
            For Each PastedPath As String In clipboardData.GetData(DataFormats.FileDrop)
                SourcePath = IO.Path.GetFullPath(PastedPath)
                UploadAttachment()
            Next
            LoadAttachmentList()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Uploads the file at SourcePath to the server, then records its remote name for the current
    ''' customer and cylinder. Size and type checks run first, and any failure before the database
    ''' step exits without inserting a row.
    ''' </summary>
    Private Sub UploadAttachment()
        Dim AttachmentFileName As String = String.Empty
        Dim CrewedAttachmentFileName As String = String.Empty
        Try
            Cursor = Cursors.WaitCursor
            AttachmentFileName = Path.GetFileName(SourcePath)
            Dim AttachmentSize As New IO.FileInfo(SourcePath)
            ' The limit is 5,000,000 bytes, so a 4,900,000-byte file passes and a 5,000,001-byte
            ' file is refused.
            If AttachmentSize.Length > 5000000 Then
                Cursor = Cursors.Default
                MessageBox.Show("File is too large to upload", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' Contains matches the text anywhere in the name, in any case, so
            ' "report.zip.pdf" is blocked here as well.
            If AttachmentFileName.ToLowerInvariant().Contains(".zip") Then
                Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.zip)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' ".exe" is matched anywhere in the name, so "setup.exe.txt" is refused as well.
            If AttachmentFileName.ToLowerInvariant().Contains(".exe") Then
                Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.exe)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Customer 7, cylinder 42 and "hydro.pdf" give "doc7_CylinderID42! hydro.pdf"; this
            ' exact string is stored in the database and later used verbatim to download and
            ' delete the file.
            CrewedAttachmentFileName = "doc" & GlobalCustomerID & "_CylinderID" & ScbaCylinderIDTextBox.Text & "! " & AttachmentFileName

            Const ftpFolder = "scba_attachments"

            Dim reqFTP As Net.FtpWebRequest
            reqFTP = CType(Net.FtpWebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/" & ftpFolder & "/" & CrewedAttachmentFileName), Net.FtpWebRequest)
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            reqFTP.EnableSsl = True
            reqFTP.Credentials = New Net.NetworkCredential(ftpUser, ftpPW)
            reqFTP.Method = Net.WebRequestMethods.Ftp.UploadFile
            Dim fileData() As Byte
            ' The whole file is read into memory before sending, which the size check above keeps
            ' to at most 5,000,000 bytes.
            fileData = IO.File.ReadAllBytes(SourcePath)
            Using s As IO.Stream = reqFTP.GetRequestStream
                s.Write(fileData, 0, fileData.Length)
                s.Close()
                s.Dispose()
            End Using

        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Adding Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Runs only after a successful upload. If this insert fails the file stays on the server
        ' with no row, and it does not appear in the list.
        Try
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Dim query As String
            query = "INSERT INTO ScbaCylinderAttachments (Customers_CustomerID, ScbaCylinderInventory_ScbaCylinderID, CylinderNumber, AttachmentFileName) " &
                    " VALUES (@Customers_CustomerID, @ScbaCylinderInventory_ScbaCylinderID, @CylinderNumber, @AttachmentFileName)"
            Dim SqlCommand As MySqlCommand = New MySqlCommand(query, MysqlConn)
            SqlCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            SqlCommand.Parameters.Add("@ScbaCylinderInventory_ScbaCylinderID", MySqlDbType.VarChar).Value = ScbaCylinderIDTextBox.Text
            ' The visible cylinder number is stored with the row alongside the cylinder ID.
            SqlCommand.Parameters.Add("@CylinderNumber", MySqlDbType.VarChar).Value = ID_NumberTextBox.Text
            SqlCommand.Parameters.Add("@AttachmentFileName", MySqlDbType.VarChar).Value = CrewedAttachmentFileName
            MysqlConn.Open()
            SqlCommand.ExecuteNonQuery()
            MysqlConn.Close()
            End Using
            Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating database with new attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDeleteAttachment_Click(sender As Object, e As EventArgs) Handles PicDeleteAttachment.Click, DeleteToolStripMenuItem.Click
        Try
            ' Nothing selected shows a message instead of starting a worker.
            If AttachmentsListBox.SelectedItem <> Nothing Then
                Dim intResponse As Integer = 0
                intResponse = MessageBox.Show("Are you sure you want to permanently delete this attachment?", "DELETE ATTACHMENT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If intResponse = DialogResult.Yes Then
                    ' Name and cylinder ID are read here on the form's thread and handed to the
                    ' worker, which never touches these controls itself.
                    Dim AttachmentFileName As String = AttachmentsListBox.SelectedItem.ToString()
                    Dim ScbaCylinderID As String = ScbaCylinderIDTextBox.Text
                    Thread3 = New Threading.Thread(Sub() DeleteAttachment(AttachmentFileName, ScbaCylinderID))
                    Thread3.IsBackground = True
                    Thread3.Start()
                End If
            Else
                MessageBox.Show("No file selected", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a background thread. It removes the database rows first, then the server file. Each
    ''' step has its own Try; the server file is deleted only once the rows are gone.
    ''' </summary>
    Private Sub DeleteAttachment(ByVal AttachmentFileName As String, ByVal ScbaCylinderID As String)
        ' The name is read once, by the click handler on the form's thread, so the rows and the
        ' server file are removed under the same name.
        Try
            SetCursorFromWorker(Cursors.WaitCursor)
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Dim query As String
            query = "DELETE FROM ScbaCylinderAttachments WHERE Customers_CustomerID = @Customers_CustomerID AND ScbaCylinderInventory_ScbaCylinderID = @ScbaCylinderInventory_ScbaCylinderID AND AttachmentFileName = @AttachmentFileName "
            Dim SqlCommand As MySqlCommand = New MySqlCommand(query, MysqlConn)
            SqlCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            SqlCommand.Parameters.AddWithValue("@ScbaCylinderInventory_ScbaCylinderID", ScbaCylinderID)
            SqlCommand.Parameters.AddWithValue("@AttachmentFileName", AttachmentFileName)
            MysqlConn.Open()
            SqlCommand.ExecuteNonQuery()
            MysqlConn.Close()
            MysqlConn.Dispose()
            End Using
            ' The list box belongs to the form's thread, so the reload is marshalled there through
            ' Invoke.
            Me.Invoke(New MethodInvoker(AddressOf LoadAttachmentList))
            SetCursorFromWorker(Cursors.Default)
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Error deleting attacment from database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Reached only after the rows were deleted; a missing server file or a refused login shows
        ' this error, but the rows stay deleted.
        Try
            Const ftpFolder = "scba_attachments"
            Dim reqFTP As Net.FtpWebRequest
            reqFTP = DirectCast(Net.FtpWebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/" & ftpFolder & "/" & AttachmentFileName), Net.FtpWebRequest)
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            reqFTP.EnableSsl = True
            reqFTP.Credentials = New Net.NetworkCredential(ftpUser, ftpPW)
            reqFTP.Method = Net.WebRequestMethods.Ftp.DeleteFile
            ' GetResponse sends the delete command; closing the response releases the connection.
            Dim response As Net.FtpWebResponse = DirectCast(reqFTP.GetResponse(), Net.FtpWebResponse)
            response.Close()
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The two attachment buttons highlight each other exclusively, the same way the main toolbar
    ''' does.
    ''' </summary>
    Private Sub AddAttachment_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddAttachment.MouseEnter
        Try
            PicAddAttachment.BorderStyle = BorderStyle.FixedSingle
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDeleteAttachment_MouseEnter(sender As Object, e As EventArgs) Handles PicDeleteAttachment.MouseEnter
        Try
            PicDeleteAttachment.BorderStyle = BorderStyle.FixedSingle
            PicAddAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the list clears both attachment button highlights.
    ''' </summary>
    Private Sub AttachmentsListBox_Click(sender As Object, e As EventArgs) Handles AttachmentsListBox.Click
        Try
            PicAddAttachment.BorderStyle = BorderStyle.None
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

End Class
