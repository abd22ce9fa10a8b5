' Keeps one customer's apparatus records and their maintenance history in a form bound to typed
' dataset tables, which table adapters fill from MySQL and TableAdapterManager.UpdateAll writes
' back. Load only sets up the controls and starts a one-shot timer, and the timer's tick does the
' first fill. Picking an apparatus refills its maintenance rows and, when the attachments tab is
' showing, its attachment list. Saving, or adding after a save, also puts the apparatus name into
' three lookup tables when it is not already there. Attachments go to an FTP folder under a
' prefixed name, with a database row recording that name; opening and deleting run on background
' threads that return to the form through Invoke.
Imports System.IO
Imports System.Net
Imports System.Threading
Imports System.Windows
Imports MySql.Data.MySqlClient

Partial Public Class frmApparatus
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Read from the login form when this form is created. When False, Load hides every add, save
    ''' and delete picture and label, and the save handler, the closing save and the three copy
    ''' routines skip their work.
    ''' </summary>
    Friend ApparatusButtonEdit As Boolean = frmLogin.ApparatusButtonEdit
    ''' <summary>
    ''' Recorded as the user in the deleted-records entry that PicDelete_Click writes.
    ''' </summary>
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Local folder where downloaded attachments are written before they are opened;
    ''' AttachmentLocalPath refuses any path that resolves outside it.
    ''' </summary>
    Friend AttachmentsFilePath As String = ApplicationPath & "\Attachments\"
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Passed to the apparatus and maintenance fills, the station lookup, the copy routines and
    ''' every attachment query, so each of these sees only this customer's rows.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Set just before the maintenance editor form is shown: True from the add-maintenance picture,
    ''' False from a double-click on a maintenance row.
    ''' </summary>
    Friend AddNewMaintenance As Boolean = False
    ''' <summary>
    ''' Binding position saved by PicSave_Click before the apparatus table is refilled, then used to
    ''' put the grid's current cell back on the same row index.
    ''' </summary>
    Friend CurrentApparatusIndex As Integer
    Friend ftpUrl As String = frmMainMenu.ftpUrl
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW
    ''' <summary>
    ''' Thread4 holds the latest download worker and Thread3 the latest delete worker; each click
    ''' replaces the reference with a newly started background thread, so closing the form does not
    ''' wait for them.
    ''' </summary>
    Friend Thread1 As Thread
    Friend Thread2 As Thread
    Friend Thread3 As Thread
    Friend Thread4 As Thread
    ''' <summary>
    ''' Shared hand-off to UploadAttachment: the drop, dialog and paste handlers each set it to one
    ''' file's path just before calling it, one file at a time.
    ''' </summary>
    Friend SourcePath As String = String.Empty
    ''' <summary>
    ''' Prepares the controls only; the database fill waits for LoadTimer so that Load returns
    ''' first.
    ''' </summary>
    Private Sub Street_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Turns the debugger's cross-thread check off for the whole program. OpenAttachments
            ' and DeleteAttachment, on their background threads, reach the cursor and list box
            ' through Invoke.
            Control.CheckForIllegalCrossThreadCalls = False
            ' The header text and the visibility of the five action pictures and their labels
            ' follow the edit right read from the login form.
            If ApparatusButtonEdit = False Then
                ApparatusLabel.Text = "Apparatus and Maintenance (Read Only)"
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
            Else
                ApparatusLabel.Text = "Apparatus and Maintenance"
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
            End If
            TblApparatusDataGridView.EnableHeadersVisualStyles = False
            TblApparatusDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblApparatusMaintDataGridView.EnableHeadersVisualStyles = False
            TblApparatusMaintDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Standard .NET format strings: columns 0 and 2 show short dates and column 4 shows
            ' currency. Column 2 is the completed date that HideNullCompletedDates checks.
            TblApparatusMaintDataGridView.Columns(0).DefaultCellStyle.Format = "d"
            TblApparatusMaintDataGridView.Columns(2).DefaultCellStyle.Format = "d"
            TblApparatusMaintDataGridView.Columns(4).DefaultCellStyle.Format = "c"
            ' The 100 ms timer can only tick after Load has returned and the message loop is
            ' running, and that tick does the first fill.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True
            Me.Cursor = Cursors.Default
            TblApparatusDataGridView.Focus()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "LOAD ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub LoadTimer_Tick(sender As Object, e As EventArgs) Handles LoadTimer.Tick
        Try
            ' Turned off before any other step so the tick runs once, even if the fill below
            ' throws.
            LoadTimer.Enabled = False
            ' The apparatus rows are loaded before the station names, and HideNullCompletedDates
            ' then works on whatever maintenance rows the grid holds at that moment.
            Me.ApparatusTableAdapter.Fill(Me.DataDemonDataSet.Apparatus, GlobalCustomerID)
            HideNullCompletedDates()
            DatabaseConnection_StationNames()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading Apparatus", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Each move to another apparatus refetches its maintenance rows by the ID shown in the bound
    ''' text box, then re-applies the completed-date padding and reloads attachments.
    ''' </summary>
    Private Sub TblApparatusDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TblApparatusDataGridView.SelectionChanged
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Skips the fetch when the ID box is empty or holds text that is not a number, so the
            ' maintenance fill never gets a non-numeric ID.
            If IsNumeric(ApparatusIDTextBox1.Text) Then
                Me.ApparatusMaintTableAdapter.FillByApparatusID(Me.DataDemonDataSet.ApparatusMaint, GlobalCustomerID, ApparatusIDTextBox1.Text)
                HideNullCompletedDates()
                ' Does nothing unless the attachments tab, index 1, is the one selected.
                LoadAttachmentList()
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Maintenance", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Because a handler is attached, the grid does not show its own error dialog for a bad cell
    ''' value; the pending edit of the current apparatus is cancelled instead, and any failure of
    ''' that cancel is ignored.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblApparatusDataGridView.DataError
        Try
            Me.ApparatusBindingSource.CancelEdit()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same handling for the maintenance grid, cancelling the current maintenance edit.
    ''' </summary>
    Private Sub DataGridView_DataError1(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblApparatusMaintDataGridView.DataError
        Try
            Me.ApparatusMaintBindingSource.CancelEdit()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Walks every maintenance row and gives the completed-date cell (column 2) 20 pixels of
    ''' padding on each side when its date is on or before 1 January 1901, and 2 pixels otherwise,
    ''' which crowds those placeholder dates out of a normal-height cell.
    ''' </summary>
    Public Sub HideNullCompletedDates()
        Try
            Dim iRowCount = TblApparatusMaintDataGridView.RowCount
            Dim CompletedDateTime As DateTime = Nothing
            For i As Integer = 0 To iRowCount - 1
                Try
                    ' The per-row Try means a value CDate cannot convert, such as DBNull, leaves
                    ' that row's padding as it was and the loop goes on to the next row.
                    If CDate(TblApparatusMaintDataGridView.Rows(i).Cells(2).Value) <= CDate("#1/1/1901#") Then
                        TblApparatusMaintDataGridView.Rows(i).Cells(2).Style.Padding = New Padding(20)
                    Else
                        TblApparatusMaintDataGridView.Rows(i).Cells(2).Style.Padding = New Padding(2)
                    End If
                Catch
                End Try
            Next
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the station drop-down from the StationList table for this customer, sorted by name;
    ''' the list is cleared first so a repeat call does not add duplicates.
    ''' </summary>
    Public Sub DatabaseConnection_StationNames()
        Try
            StationComboBox.Items.Clear()
            Dim con As New MySqlConnection(MysqlDatabaseConnectionString)
            con.Open()
            Dim mysql As String = "SELECT StationName FROM StationList WHERE Customers_CustomerID = @GlobalCustomerID ORDER BY StationName"
            Dim MysqlCMD As MySqlCommand = New MySqlCommand(mysql, con)
            MysqlCMD.Parameters.AddWithValue("@GlobalCustomerID", GlobalCustomerID)
            ' CloseConnection ties the connection to the reader, so closing the reader also closes
            ' the connection.
            Dim Reader As MySqlDataReader = MysqlCMD.ExecuteReader(CommandBehavior.CloseConnection)
            ' With no stations the drop-down simply stays empty.
            If Reader.HasRows = True Then
                While Reader.Read
                    StationComboBox.Items.Add(Reader("StationName").ToString())
                End While
            End If
            Reader.Close()
            con.Close()
            MysqlCMD.Dispose()
            con.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Station Names", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the current apparatus with its maintenance edits, copies its name into the lookup
    ''' lists, reloads the table and tries to put the selection back on the same row.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            If ApparatusButtonEdit = True Then
                ' A blank name cancels the pending edit instead of saving; when the current item
                ' is one just made by AddNew, the cancel discards that new row.
                If ApparatusNameTextBox.Text = "" Then
                    Me.ApparatusBindingSource.CancelEdit()
                    Exit Sub
                Else
                    ' Remembered so the same row can be reselected after the refill.
                    CurrentApparatusIndex = Me.ApparatusBindingSource.Position
                    Me.Cursor = Cursors.WaitCursor
                    ' Validate pushes the focused control's value into its binding, and EndEdit on
                    ' both binding sources commits the rows to the dataset; UpdateAll after them
                    ' sends those changes, while an edit still open in a control would not be
                    ' sent.
                    Me.Validate()
                    Me.ApparatusBindingSource.EndEdit()
                    Me.ApparatusMaintBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                    ' The three copies read the name from ApparatusNameTextBox, so they must run
                    ' before the refill below, which can move the binding to another row.
                    CopyApparatus()
                    CopyApparatusToQualificationList()
                    CopyApparatusToInventoryLocations()
                    Me.ApparatusTableAdapter.Fill(Me.DataDemonDataSet.Apparatus, GlobalCustomerID)
                    ' Example: saving from position 5 in a grid with 8 rows makes cell (1, 5)
                    ' current again; if the grid now has 5 rows or fewer, the selection stays
                    ' where the refill left it.
                    If CurrentApparatusIndex < TblApparatusDataGridView.Rows.Count Then TblApparatusDataGridView.CurrentCell = TblApparatusDataGridView.Item(1, CurrentApparatusIndex)
                    ' Refetches maintenance for whichever apparatus is now current, with the same
                    ' numeric guard as the selection handler.
                    If IsNumeric(ApparatusIDTextBox1.Text) Then
                        Me.ApparatusMaintTableAdapter.FillByApparatusID(Me.DataDemonDataSet.ApparatusMaint, GlobalCustomerID, ApparatusIDTextBox1.Text)
                    End If
                    Me.Cursor = Cursors.Default
                    ' A beep is the only success signal; errors go to the catch below instead.
                    Beep()
                End If
            End If
        Catch ex As Exception
            ' Inner Try so that an error while cancelling or showing the message cannot escape the
            ' handler.
            Try
                Me.ApparatusBindingSource.CancelEdit()
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Saves the current apparatus as a save does, then starts a new blank row with default values.
    ''' </summary>
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            ' Example: a first click adds a blank row with an empty name; a second click then
            ' finds an empty name and a count of at least 1, so it cancels that blank row instead
            ' of adding another.
            If ApparatusNameTextBox.Text = "" AndAlso Me.ApparatusBindingSource.Count > 0 Then
                Me.ApparatusBindingSource.CancelEdit()
                Exit Sub
            Else
                Me.Cursor = Cursors.WaitCursor
                ' An empty list has no record to save first.
                If Me.ApparatusBindingSource.Count > 0 Then
                    Me.Validate()
                    Me.ApparatusBindingSource.EndEdit()
                    Me.ApparatusMaintBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                    CopyApparatus()
                    CopyApparatusToQualificationList()
                    CopyApparatusToInventoryLocations()
                    Me.ApparatusTableAdapter.Fill(Me.DataDemonDataSet.Apparatus, GlobalCustomerID)
                End If
                ' The new row starts with today's date as in-service date and the customer ID
                ' typed into its bound box, so when saved it belongs to this customer.
                Me.ApparatusBindingSource.AddNew()
                Inservice_DateDateTimePicker.Value = Date.Now.Date
                ApparatusNameTextBox.Text = ""
                ApparatusNameTextBox.Focus()
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                ' A new apparatus has no attachments, so the list left over from the previous row
                ' is cleared.
                AttachmentsListBox.Items.Clear()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Needs two Yes answers, then writes a deleted-records entry and removes the apparatus; the
    ''' second prompt warns that its maintenance records are deleted as well.
    ''' </summary>
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Would you like to delete selected apparatus", "DELETE APPARATUS", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If MessageBox.Show("Are you sure? You can't undo delete!" & vbNewLine & "You are also deleting all the maintenace records for this Apparatus!", "DELETE APPARATUS", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Dim CurrentDate As DateTime = Now()
                    ' The name is read before RemoveCurrent, because afterwards the text box shows
                    ' a different apparatus.
                    Dim Description As String = "Deleted Apparatus " & ApparatusNameTextBox.Text
                    ' The log entry is written straight to the database; it stays even if the
                    ' UpdateAll that follows throws.
                    Me.DeletedRecordsTableAdapter.InsertNewDeletedRecord(GlobalCustomerID, CurrentDate, CurrentUser, Description)
                    Me.ApparatusBindingSource.RemoveCurrent()
                    Me.Validate()
                    Me.ApparatusBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' When the form closes, pending apparatus and maintenance edits are saved if the user may
    ''' edit; any error is swallowed so the close is never blocked.
    ''' </summary>
    Private Sub frmLogs_Closing(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosing
        Try
            Me.Cursor = Cursors.WaitCursor
            If ApparatusButtonEdit = True Then
                Me.Validate()
                Me.ApparatusBindingSource.EndEdit()
                Me.ApparatusMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Disposes the form once it is closed.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosed
        Dispose()
    End Sub
    ''' <summary>
    ''' Adds the current apparatus name to ApparatusList for this customer unless a row with that
    ''' exact name is already there; the lookup and the insert use separate connections.
    ''' </summary>
    Private Sub CopyApparatus()
        Try
            If ApparatusButtonEdit = True Then
                Dim mysqlcon As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                mysqlcon.Open()
                Dim mysql As String = "SELECT Apparatus FROM ApparatusList WHERE (Customers_CustomerID = @GlobalCustomerID AND  Apparatus = @Apparatus)"
                Dim MysqlCMD As MySqlCommand = New MySqlCommand(mysql, mysqlcon)
                MysqlCMD.Parameters.AddWithValue("@GlobalCustomerID", GlobalCustomerID)
                MysqlCMD.Parameters.AddWithValue("@Apparatus", ApparatusNameTextBox.Text)
                Dim Reader As MySqlDataReader = MysqlCMD.ExecuteReader(CommandBehavior.CloseConnection)
                ' Example: saving "Engine 1" a second time finds the existing row and leaves here;
                ' closing the reader also closes the first connection because of CloseConnection.
                If Reader.HasRows = True Then
                    Reader.Close()
                    Exit Sub
                Else
                    Reader.Close()
                    mysqlcon.Close()
                    mysqlcon.Dispose()
                    ' The insert opens its own connection, as the lookup connection has just been
                    ' closed and disposed.
                    Dim newCon As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                    Dim Insertmysql As String = "INSERT INTO ApparatusList (Apparatus, Customers_CustomerID) VALUES (@Apparatus, @GlobalCustomerID)"
                    Dim Insertcmd As New MySqlCommand(Insertmysql, newCon)
                    Insertcmd.Parameters.AddWithValue("@Apparatus", ApparatusNameTextBox.Text)
                    Insertcmd.Parameters.AddWithValue("@GlobalCustomerID", GlobalCustomerID)
                    newCon.Open()
                    Insertcmd.ExecuteNonQuery()
                    newCon.Close()
                    newCon.Dispose()
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Apparatus Copy Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same check-then-insert as CopyApparatus, with the apparatus name stored as a
    ''' QualifiedToOperate entry.
    ''' </summary>
    Private Sub CopyApparatusToQualificationList()
        Try
            If ApparatusButtonEdit = True Then
                Dim mysqlcon As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                mysqlcon.Open()
                Dim mysql As String = "SELECT QualifiedToOperate FROM QualifiedToOperateList WHERE (Customers_CustomerID = @GlobalCustomerID AND  QualifiedToOperate = @Apparatus)"
                Dim MysqlCMD As MySqlCommand = New MySqlCommand(mysql, mysqlcon)
                MysqlCMD.Parameters.AddWithValue("@GlobalCustomerID", GlobalCustomerID)
                MysqlCMD.Parameters.AddWithValue("@Apparatus", ApparatusNameTextBox.Text)
                Dim Reader As MySqlDataReader = MysqlCMD.ExecuteReader(CommandBehavior.CloseConnection)
                If Reader.HasRows = True Then
                    Reader.Close()
                    Exit Sub
                Else
                    Reader.Close()
                    mysqlcon.Close()
                    mysqlcon.Dispose()
                    Dim newCon As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                    Dim Insertmysql As String = "INSERT INTO QualifiedToOperateList (QualifiedToOperate, Customers_CustomerID) VALUES (@Apparatus, @GlobalCustomerID)"
                    Dim Insertcmd As New MySqlCommand(Insertmysql, newCon)
                    Insertcmd.Parameters.AddWithValue("@Apparatus", ApparatusNameTextBox.Text)
                    Insertcmd.Parameters.AddWithValue("@GlobalCustomerID", GlobalCustomerID)
                    newCon.Open()
                    Insertcmd.ExecuteNonQuery()
                    newCon.Close()
                    newCon.Dispose()
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "QualifiedToOperate Copy Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same check-then-insert again, with the apparatus name stored as an EquipmentLocation entry.
    ''' </summary>
    Private Sub CopyApparatusToInventoryLocations()
        Try
            If ApparatusButtonEdit = True Then
                Dim mysqlcon As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                mysqlcon.Open()
                Dim mysql As String = "SELECT EquipmentLocation FROM EquipmentLocations WHERE (Customers_CustomerID = @GlobalCustomerID AND  EquipmentLocation = @Apparatus)"
                Dim MysqlCMD As MySqlCommand = New MySqlCommand(mysql, mysqlcon)
                MysqlCMD.Parameters.AddWithValue("@GlobalCustomerID", GlobalCustomerID)
                MysqlCMD.Parameters.AddWithValue("@Apparatus", ApparatusNameTextBox.Text)
                Dim Reader As MySqlDataReader = MysqlCMD.ExecuteReader(CommandBehavior.CloseConnection)
                If Reader.HasRows = True Then
                    Reader.Close()
                    Exit Sub
                Else
                    Reader.Close()
                    mysqlcon.Close()
                    mysqlcon.Dispose()
                    Dim newCon As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                    Dim Insertmysql As String = "INSERT INTO EquipmentLocations (EquipmentLocation, Customers_CustomerID) VALUES (@Apparatus, @GlobalCustomerID)"
                    Dim Insertcmd As New MySqlCommand(Insertmysql, newCon)
                    Insertcmd.Parameters.AddWithValue("@Apparatus", ApparatusNameTextBox.Text)
                    Insertcmd.Parameters.AddWithValue("@GlobalCustomerID", GlobalCustomerID)
                    newCon.Open()
                    Insertcmd.ExecuteNonQuery()
                    newCon.Close()
                    newCon.Dispose()
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Equipment Locations Copy Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the flag to True and shows the maintenance editor without waiting for it to close.
    ''' </summary>
    Private Sub PicAddMaintenance_Click(sender As Object, e As EventArgs) Handles PicAddMaintenance.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            AddNewMaintenance = True
            frmEditApparatusMaintenance.Show()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Although named for content clicks, this handles a double-click on any maintenance cell,
    ''' clearing the flag before the editor is shown.
    ''' </summary>
    Private Sub TblApparatusMaintDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblApparatusMaintDataGridView.CellDoubleClick
        Try
            Me.Cursor = Cursors.WaitCursor
            AddNewMaintenance = False
            frmEditApparatusMaintenance.Show()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' One confirmation, then the current maintenance row is removed and saved; unlike apparatus
    ''' deletion, no deleted-records entry is written.
    ''' </summary>
    Private Sub PicDeleteMaintenance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDeleteMaintenance.Click
        Try
            If MessageBox.Show("Would you like to delete selected item ?", "DELETE MAINTENANCE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Me.ApparatusMaintBindingSource.RemoveCurrent()
                Me.Validate()
                Me.ApparatusMaintBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Deleting Maintenance", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Each hover handler gives its own picture a single-line border and sets the other action
    ''' pictures it lists to no border, so one picture at a time looks highlighted.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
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
            PicAddMaintenance.BorderStyle = BorderStyle.None
            PicDeleteMaintenance.BorderStyle = BorderStyle.FixedSingle
            PicPrintMaintenance.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicPicPrint_Mouse_Enter(sender As Object, e As EventArgs) Handles PicPrintMaintenance.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicAddMaintenance.BorderStyle = BorderStyle.None
            PicDeleteMaintenance.BorderStyle = BorderStyle.None
            PicPrintMaintenance.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Commits and saves any pending maintenance edits; errors are ignored.
    ''' </summary>
    Private Sub PicPrintMaintenance_Click(sender As Object, e As EventArgs) Handles PicPrintMaintenance.Click
        Try
            Me.Validate()
            Me.ApparatusMaintBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens the station name list modally.
    ''' </summary>
    Private Sub PicEditStationList_Click(sender As Object, e As EventArgs) Handles PicEditStationList.Click
        frmStationNameList.ShowDialog()
    End Sub
    ''' <summary>
    ''' Switching tabs reloads attachments, which only happens when the attachments tab becomes the
    ''' selected one.
    ''' </summary>
    Private Sub ApparatusTabControl_SelectionChanged(sender As Object, e As EventArgs) Handles ApparatusTabControl.SelectedIndexChanged
        LoadAttachmentList()
    End Sub
    ''' <summary>
    ''' Lists this customer's attachment names for the apparatus whose ID is in the bound text box,
    ''' sorted and with duplicates shown once. The names listed are the stored FTP names, prefix
    ''' included, which open and delete then use as they are.
    ''' </summary>
    Private Sub LoadAttachmentList()
        Try
            If ApparatusTabControl.SelectedIndex = 1 Then
                Me.Cursor = Cursors.WaitCursor
                AttachmentsListBox.Items.Clear()
                ' The Using block also disposes the connection if the query throws, and the catch
                ' then resets the cursor.
                Using con As New MySqlConnection(MysqlDatabaseConnectionString)
                con.Open()
                Dim mysql As String = "SELECT DISTINCT(AttachmentFileName) FROM ApparatusAttachments WHERE Customers_CustomerID = @GlobalCustomerID AND Apparatus_ApparatusID = @ApparatusID  ORDER BY AttachmentFileName"
                Dim MysqlCMD As MySqlCommand = New MySqlCommand(mysql, con)
                MysqlCMD.Parameters.AddWithValue("@GlobalCustomerID", GlobalCustomerID)
                MysqlCMD.Parameters.AddWithValue("@ApparatusID", ApparatusIDTextBox1.Text)
                Dim Reader As MySqlDataReader = MysqlCMD.ExecuteReader(CommandBehavior.CloseConnection)
                If Reader.HasRows = True Then
                    While Reader.Read
                        AttachmentsListBox.Items.Add(Reader("AttachmentFileName").ToString())
                    End While
                End If
                Me.Cursor = Cursors.Default
                Reader.Close()
                con.Close()
                MysqlCMD.Dispose()
                con.Dispose()
                End Using
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error reading attachment list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Handles both a double-click and the Open menu item. Opening an existing local copy with
    ''' FileShare.None and closing it at once throws if another program has the file open; that
    ''' error, like any other here, including an empty selection, ends in the "already open"
    ''' message.
    ''' </summary>
    Private Sub AttachmentsListBox_DoubleClick(sender As Object, e As EventArgs) Handles AttachmentsListBox.DoubleClick, Open_ToolStripMenuItem.Click
        Try
            ' The name is captured here on the form's thread so the worker never reads the list
            ' box.
            Dim FileName As String = AttachmentsListBox.SelectedItem.ToString
            ' Throws for a name that would resolve outside the attachments folder, which ends in
            ' the catch below.
            Dim FilePath = AttachmentLocalPath(AttachmentsListBox.SelectedItem.ToString)
            If Not File.Exists(FilePath) Then
                ' Whether or not a local copy exists, the file is downloaded again on a background
                ' thread, replacing any existing copy.
                Thread4 = New Thread(Sub() OpenAttachments(FileName))
                Thread4.IsBackground = True
                Thread4.Start()
            Else
                File.Open(FilePath, FileMode.Open, FileAccess.Read, FileShare.None).Close()
                Thread4 = New Thread(Sub() OpenAttachments(FileName))
                Thread4.IsBackground = True
                Thread4.Start()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show("File is aready open", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on Thread4: downloads the named file over FTP with SSL to the local attachments folder,
    ''' then hands the local path to Process.Start.
    ''' </summary>
    Private Sub OpenAttachments(ByVal FileName As String)
        Try
            SetCursorFromWorker(Cursors.WaitCursor)
            ' In VB, comparing a string with Nothing treats Nothing as an empty string, so both
            ' Nothing and "" skip the download.
            If FileName <> Nothing Then
                Dim FilePath = AttachmentLocalPath(FileName)

                Dim downloadUrl As String = "ftp://" & ftpUrl & ":" & ftpPort & "/apparatus_attachments/" & FileName
                Dim request As FtpWebRequest = DirectCast(WebRequest.Create(downloadUrl), FtpWebRequest)
                ' SecurityProtocol is process-wide, so this also applies to any other web request
                ' the program makes afterwards.
                Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
                request.EnableSsl = True
                request.Credentials = New NetworkCredential(ftpUser, ftpPW)
                request.Method = WebRequestMethods.Ftp.DownloadFile
                Using response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
                Dim ftpResponseStream As IO.Stream = response.GetResponseStream()
                ' File.Create overwrites an existing local copy, and the stream is flushed and
                ' closed before Process.Start opens the file.
                Using fcreate As IO.Stream = File.Create(FilePath)
                ftpResponseStream.CopyTo(fcreate)
                fcreate.Close()
                End Using
                response.Close()
                End Using
                Process.Start(FilePath)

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
            Me.Invoke(New MethodInvoker(Sub() Me.Cursor = NewCursor))
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Example with base C:\App\Attachments\: "pump.pdf" gives C:\App\Attachments\pump.pdf;
    ''' "..\x.txt" resolves to C:\App\x.txt, which does not start with the base, and "" resolves to
    ''' the base itself, so both throw an IOException. A rooted name replaces the base in
    ''' Path.Combine and fails the same test.
    ''' </summary>
    Private Function AttachmentLocalPath(ByVal FileName As String) As String
        Dim BaseFolder As String = Path.GetFullPath(AttachmentsFilePath)
        Dim FullPath As String = Path.GetFullPath(Path.Combine(BaseFolder, FileName))
        If Not FullPath.StartsWith(BaseFolder, StringComparison.OrdinalIgnoreCase) OrElse FullPath.Length = BaseFolder.Length Then
            Throw New IOException("Invalid attachment file name")
        End If
        Return FullPath
    End Function
    ''' <summary>
    ''' Only file-list drags get the Copy effect; for anything else the effect stays None and the
    ''' list box refuses the drop.
    ''' </summary>
    Private Sub AttachmentsListBox_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles AttachmentsListBox.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Uploads the dropped files one after another through SourcePath and refreshes the list once
    ''' at the end; errors inside UploadAttachment are reported there, and the outer catch only
    ''' resets the cursor.
    ''' </summary>
    Private Sub AttachmentsListBox_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles AttachmentsListBox.DragDrop
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim files() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
            For Each File In files
                SourcePath = File
                UploadAttachment()
            Next
            LoadAttachmentList()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Serves both the add picture and the Add menu item, uploading the single file chosen in the
    ''' dialog.
    ''' </summary>
    Private Sub AddAttachment_Click(sender As Object, e As EventArgs) Handles PicAddAttachment.Click, AddToolStripMenuItem.Click
        Try
            If OpenFileDialog.ShowDialog = DialogResult.OK Then
                SourcePath = OpenFileDialog.FileName
                UploadAttachment()
                LoadAttachmentList()
                Me.Cursor = Cursors.Default
            End If
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Uploads each file in a clipboard file list; when the clipboard has no file list, GetData
    ''' returns Nothing, the For Each throws, and the catch only resets the cursor.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Paste_Click(sender As Object, e As EventArgs) Handles Paste_ToolStripMenuItem.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim DataObject As System.Windows.Forms.IDataObject
            DataObject = Clipboard.GetDataObject
            For Each FilePathAndName As String In DataObject.GetData(DataFormats.FileDrop)
                SourcePath = Path.GetFullPath(FilePathAndName.ToString)
                UploadAttachment()
            Next
            LoadAttachmentList()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Two phases: the file is sent to the FTP folder under a prefixed name, then a database row
    ''' records that name. A failure in the first phase returns before any row is written; a failure
    ''' in the second leaves the uploaded file without a row, so it does not appear in the list.
    ''' </summary>
    Private Sub UploadAttachment()
        Dim FileName As String = String.Empty
        Dim FTPFileName As String = String.Empty
        Try
            Me.Cursor = Cursors.WaitCursor
            FileName = System.IO.Path.GetFileName(SourcePath)
            Dim oFileInfo = New FileInfo(SourcePath)
            ' The limit is in bytes: a file of exactly 5,000,000 bytes passes and a 6 MB file is
            ' refused before any upload.
            If oFileInfo.Length > 5000000 Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("File is too large to upload", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' Contains matches the text anywhere in the name, in any case, so
            ' "plan.zip.pdf" is blocked as well.
            If FileName.ToLowerInvariant().Contains(".zip") Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.zip)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' Same substring test, so "setup.EXE.txt" is refused as well.
            If FileName.ToLowerInvariant().Contains(".exe") Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.exe)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Example: customer "12", apparatus ID "7" and file "pump.pdf" give "doc12_VID7!
            ' pump.pdf", which becomes both the remote name and the AttachmentFileName stored
            ' below.
            FTPFileName = "doc" & GlobalCustomerID & "_VID" & ApparatusIDTextBox1.Text & "! " & FileName

            Dim request As FtpWebRequest = DirectCast(WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/apparatus_attachments/" & FTPFileName), FtpWebRequest)
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New NetworkCredential(ftpUser, ftpPW)
            request.Method = WebRequestMethods.Ftp.UploadFile

            ' The whole file is read into memory, which the 5,000,000-byte limit above keeps
            ' small.
            Dim bytes As Byte() = System.IO.File.ReadAllBytes(SourcePath)

            Using Stream As System.IO.Stream = request.GetRequestStream
            Stream.Write(bytes, 0, bytes.Length)
            Stream.Close()
            Stream.Dispose()
            End Using
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Adding Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' The row stores the prefixed FTP name, the apparatus ID and its current name, all typed
        ' as VarChar parameters.
        Try
            Using con As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim mysql As String = "INSERT INTO ApparatusAttachments (Customers_CustomerID, Apparatus_ApparatusID, ApparatusName, AttachmentFileName) " & _
                                          " VALUES (@Customers_CustomerID, @Apparatus_ApparatusID, @ApparatusName, @AttachmentFileName)"
            Dim cmd As MySqlCommand = New MySqlCommand(mysql, con)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            cmd.Parameters.Add("@Apparatus_ApparatusID", MySqlDbType.VarChar).Value = ApparatusIDTextBox1.Text
            cmd.Parameters.Add("@ApparatusName", MySqlDbType.VarChar).Value = ApparatusNameTextBox.Text
            cmd.Parameters.Add("@AttachmentFileName", MySqlDbType.VarChar).Value = FTPFileName
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            End Using
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating database with new attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Handles the delete picture and the Delete menu item; the selected name and the apparatus ID
    ''' are captured here on the form's thread and passed to the worker.
    ''' </summary>
    Private Sub PicDeleteAttachment_Click(sender As Object, e As EventArgs) Handles PicDeleteAttachment.Click, DeleteToolStripMenuItem.Click
        Try
            If AttachmentsListBox.SelectedItem <> Nothing Then
                If MessageBox.Show("Are you sure you want to permanently delete this attachment?", "DELETE ATTACHMENT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Dim FTPFileName As String = AttachmentsListBox.SelectedItem.ToString
                    Dim ApparatusID As String = ApparatusIDTextBox1.Text
                    Thread3 = New Thread(Sub() DeleteAttachment(FTPFileName, ApparatusID))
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
    ''' Runs on Thread3: removes the database row first, refreshes the list on the form's thread,
    ''' and only then deletes the remote file. An FTP error at that last step leaves the file on the
    ''' server with its row already gone.
    ''' </summary>
    Private Sub DeleteAttachment(ByVal FTPFileName As String, ByVal ApparatusID As String)
        ' The selection is read by the click handler, on the form's thread, because
        ' LoadAttachmentList further down clears the list, after which SelectedItem is Nothing.
        Try
            SetCursorFromWorker(Cursors.WaitCursor)
            Using con As New MySqlConnection(MysqlDatabaseConnectionString)
            ' All three conditions must match, so an identical file name under another apparatus
            ' or another customer is left alone.
            Dim mysql As String = "DELETE FROM ApparatusAttachments WHERE Customers_CustomerID = @GlobalCustomerID AND Apparatus_ApparatusID = @ApparatusID AND AttachmentFileName = @AttachmentFileName "
            Dim cmd As MySqlCommand = New MySqlCommand(mysql, con)
            cmd.Parameters.AddWithValue("@GlobalCustomerID", GlobalCustomerID)
            cmd.Parameters.AddWithValue("@ApparatusID", ApparatusID)
            cmd.Parameters.AddWithValue("@AttachmentFileName", FTPFileName)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            con.Dispose()
            End Using
            ' Refreshes the list on the form's thread once the row is gone.
            Me.Invoke(New MethodInvoker(AddressOf LoadAttachmentList))
            SetCursorFromWorker(Cursors.Default)
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Error deleting attacment from database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' Runs only when the database delete succeeded.
        Try
            ' The stored name is the remote name as well, so it is used in the URL as it is.
            Dim DeleteUrl As String = "ftp://" & ftpUrl & ":" & ftpPort & "/apparatus_attachments/" & FTPFileName
            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(DeleteUrl), FtpWebRequest)
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New NetworkCredential(ftpUser, ftpPW)
            request.Method = WebRequestMethods.Ftp.DeleteFile
            Dim response = CType(request.GetResponse, FtpWebResponse)
            response.Close()
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Hovering the add-attachment picture highlights it and clears the delete picture's border;
    ''' the next handler does the reverse.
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
    ''' Clicking the list removes the border from both attachment pictures.
    ''' </summary>
    Private Sub AttachmentsListBox_Click(sender As Object, e As EventArgs) Handles AttachmentsListBox.Click
        Try
            PicAddAttachment.BorderStyle = BorderStyle.None
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
End Class
