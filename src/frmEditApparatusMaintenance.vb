''' <summary>
''' Edits one apparatus maintenance record, or creates a new one, using the customer ID, apparatus
''' ID and add/edit flag read from frmLogin and frmApparatus when the form instance is built. Load
''' disables frmApparatus and fills three combo boxes from per-customer MySQL lookup tables. It then
''' either loads the selected record or adds a blank row with defaults. A completed date of 1/1/1900
''' means "no date" and is shown blank through a space-only CustomFormat, which the Shown, delete
''' and ValueChanged handlers switch on and off. Saving writes through TableAdapterManager, refills
''' frmApparatus's maintenance table and closes, and closing re-enables frmApparatus.
''' </summary>
Public Class frmEditApparatusMaintenance
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Read once at construction, so a later change to frmApparatus's text box is not seen by this
    ''' instance.
    ''' </summary>
    Friend GlobalApparatusID As String = frmApparatus.ApparatusIDTextBox1.Text
    Friend CurrentItemIndex As Integer
    ''' <summary>
    ''' Decides in Load whether a new row is added or an existing record is shown.
    ''' </summary>
    Friend AddNewMaintenance As Boolean = frmApparatus.AddNewMaintenance
    Friend ApparatusMaintID As String = ""

    Private Sub frmEditApparatusMaintenance_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' frmApparatus stays disabled until the FormClosing handler re-enables it, so the user
            ' cannot change the parent while this record is open.
            frmApparatus.Enabled = False
            ' Lookup lists are loaded before the record so the combo boxes already hold their
            ' items when bound values arrive; a failing loader shows its own message and Load
            ' continues.
            LoadFormData_MaintenanceList()
            LoadFormData_WorkCompletedByList()
            LoadFormData_CommentsList()

            If AddNewMaintenance = False Then
                ' The filter narrows the rows filled on the next line to the single record chosen
                ' in frmApparatus, compared as a quoted string.
                ApparatusMaintBindingSource.Filter = "[ApparatusMaintID] = '" & frmApparatus.ApparatusMaintIDTextBox.Text & "'"
                Me.ApparatusMaintTableAdapter.FillByApparatusID(DataDemonDataSet.ApparatusMaint, GlobalCustomerID, GlobalApparatusID)

            Else
                ' A filter left from an earlier edit could hide the new row, so it is cleared
                ' before AddNew.
                ApparatusMaintBindingSource.RemoveFilter()
                ApparatusMaintBindingSource.AddNew()

                ' These assignments go into controls bound to the row AddNew just created, giving
                ' it its customer and apparatus keys and empty text fields.
                Apparatus_ApparatusIDTextBox.Text = GlobalApparatusID
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                MaintItemComboBox.Text = ""
                OdometerTextBox.Text = ""
                Work_Completed_ByComboBox.Text = ""
                CommentsComboBox.Text = ""
                ' Stepping to yesterday first makes the assignment to today a real change even
                ' when the picker already shows today.
                ScheduledDateDateTimePicker.Value = Today.Date.AddDays(-1)
                ScheduledDateDateTimePicker.Value = Today.Date
                ' This assignment also raises ValueChanged, which switches the format to
                ' MM/dd/yyyy; the Shown handler blanks it again afterwards.
                CompletedDateDateTimePicker.Value = #1/1/1900# 'This date is used in frmDataDemonDataSet_Applu sub as the null date when updating the dataset.

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frm_Loaded(sender As Object, e As EventArgs) Handles Me.Shown
        'This off chance that the scheduled date becomes a null date and shows the default date.  If this is the case then it is corrected to display the proper custom format text boxes.
        Try
            ' Shown runs after Load, so these formats override whatever ValueChanged set while the
            ' record was loading.
            ScheduledDateDateTimePicker.CustomFormat = "MM/dd/yyyy"
            CompletedDateDateTimePicker.CustomFormat = "          "

            ' The year is taken from the text after the last slash, e.g. "3/15/2021": i = 4, Mid
            ' from position 6 gives "2021" > 1901, so the date is shown, while "1/1/1900 ..."
            ' gives 1900 and stays blank. Empty text makes CInt throw, which the empty Catch
            ' absorbs, leaving it blank.
            Dim i As Integer = CompletedDateTextBox.Text.LastIndexOf("/")
            If CInt(Mid(CompletedDateTextBox.Text, i + 2, 4)) > 1901 Then
                CompletedDateDateTimePicker.CustomFormat = "MM/dd/yyyy"
            End If

        Catch
        End Try
    End Sub

    Private Sub DeleteManufacturedDate_Click(sender As Object, e As EventArgs) Handles DeleteCompletedDate.Click
        Try
            ' Changing the value fires ValueChanged, which sets the visible format, so the blank
            ' format must be set after this line.
            CompletedDateDateTimePicker.Value = #1/1/1900# 'BLANK DATE used in frmApparatus to classify CompletedDateDateTimePicker as null date
            CompletedDateDateTimePicker.CustomFormat = "          "
        Catch
        End Try
    End Sub

    Private Sub CompletedDateDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles CompletedDateDateTimePicker.ValueChanged
        ' Any change, including the user picking a date, makes the date visible again.
        CompletedDateDateTimePicker.CustomFormat = "MM/dd/yyyy"
    End Sub

    Private Sub PicSaveInventory_Click(sender As Object, e As EventArgs) Handles PicSaveInventory.Click
        Try
            Cursor = Cursors.WaitCursor
            ' Copies the typed text into Value so a cost not yet committed by the control is
            ' saved; non-numeric or empty text throws and is reported as a Save Error.
            CostNumericUpDown.Value = CDec(CostNumericUpDown.Text)
            ' Validate pushes control values into the bound row, EndEdit commits that row, and
            ' only then can UpdateAll write it to the database.
            Me.Validate()
            ApparatusMaintBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            'The following refreshes the dataset in the calling form
            frmApparatus.ApparatusMaintTableAdapter.FillByApparatusID(frmApparatus.DataDemonDataSet.ApparatusMaint, GlobalCustomerID, GlobalApparatusID)      'This line of code solves the data not appearing in the calling form after update
            Beep()
            Cursor = Cursors.Default

            ' Closing runs the FormClosing handler, which re-enables frmApparatus.
            Me.Close()
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the maintenance item combo box with this customer's items in name order; an empty
    ''' result leaves it empty.
    ''' </summary>
    Sub LoadFormData_MaintenanceList()
        Try
            ' Cleared first so a repeated load does not duplicate entries.
            MaintItemComboBox.Items.Clear()

            Using con As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            con.Open()
            'Build query
            Dim sSql As String = "SELECT * FROM MaintenanceList WHERE Customers_CustomerID = @CustomerID ORDER BY MaintenanceItem"
            Dim selectCMD = New MySql.Data.MySqlClient.MySqlCommand(sSql, con)
            selectCMD.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            ' CloseConnection makes closing the reader also close the connection.
            Dim resultsReader As MySql.Data.MySqlClient.MySqlDataReader = selectCMD.ExecuteReader(CommandBehavior.CloseConnection)
            If resultsReader.HasRows Then
                While (resultsReader.Read())
                    MaintItemComboBox.Items.Add(resultsReader("MaintenanceItem").ToString())
                End While
            End If
            resultsReader.Close()
            con.Close()
            selectCMD.Dispose()
            con.Dispose()
            End Using
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the maintenance list, reading WorkCompletedBy from WorkCompletedByList for
    ''' this customer.
    ''' </summary>
    Sub LoadFormData_WorkCompletedByList()
        Try
            Work_Completed_ByComboBox.Items.Clear()
            Using con As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            con.Open()
            'Build query
            Dim sSql As String = "SELECT * FROM WorkCompletedByList WHERE Customers_CustomerID = @CustomerID ORDER BY WorkCompletedBy"
            Dim selectCMD = New MySql.Data.MySqlClient.MySqlCommand(sSql, con)
            selectCMD.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            Dim resultsReader As MySql.Data.MySqlClient.MySqlDataReader = selectCMD.ExecuteReader(CommandBehavior.CloseConnection)
            If resultsReader.HasRows Then
                While (resultsReader.Read())
                    Work_Completed_ByComboBox.Items.Add(resultsReader("WorkCompletedBy").ToString())
                End While
            End If
            resultsReader.Close()
            con.Close()
            selectCMD.Dispose()
            con.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern again, reading Comments from CommentsList for this customer.
    ''' </summary>
    Sub LoadFormData_CommentsList()
        Try
            CommentsComboBox.Items.Clear()
            Using con As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            con.Open()
            'Build query
            Dim sSql As String = "SELECT * FROM CommentsList WHERE Customers_CustomerID = @CustomerID ORDER BY Comments"
            Dim selectCMD = New MySql.Data.MySqlClient.MySqlCommand(sSql, con)
            selectCMD.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            Dim resultsReader As MySql.Data.MySqlClient.MySqlDataReader = selectCMD.ExecuteReader(CommandBehavior.CloseConnection)
            If resultsReader.HasRows Then
                While (resultsReader.Read())
                    CommentsComboBox.Items.Add(resultsReader("Comments").ToString())
                End While
            End If
            resultsReader.Close()
            con.Close()
            selectCMD.Dispose()
            con.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmEditInventory_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' Discards edits not committed by EndEdit, so after a successful save nothing is lost,
            ' while an unsaved new row from AddNew is dropped.
            ApparatusMaintBindingSource.CancelEdit()
        Catch
        End Try
        Try
            frmApparatus.Show()
            frmApparatus.Enabled = True
            ' Lets frmApparatus re-hide its 1/1/1900 completed dates after its data was refilled.
            frmApparatus.HideNullCompletedDates()
            Dispose()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Border appears while the mouse is over the save image and is removed on leave.
    ''' </summary>
    Private Sub PicSaveInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSaveInventory.MouseEnter
        Try
            PicSaveInventory.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub PicSaveInventory_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSaveInventory.MouseLeave
        Try
            PicSaveInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicEditMaintItemList_Click(sender As Object, e As EventArgs) Handles PicEditMaintItemList.Click
        ' Each list is edited in a modal dialog, so this form waits until it closes.
        frmMaintenanceItemList.ShowDialog()
    End Sub

    Private Sub PicEditWorkCompletedByList_Click(sender As Object, e As EventArgs) Handles PicEditWorkCompletedByList.Click
        frmWorkCompletedByList.ShowDialog()
    End Sub

    Private Sub PicEditCommentsList_Click(sender As Object, e As EventArgs) Handles PicEditCommentsList.Click
        frmCommentsList.ShowDialog()
    End Sub

    Private Sub CostNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles CostNumericUpDown.GotFocus
        ' Selecting all text lets typing replace the whole cost instead of inserting into it.
        CostNumericUpDown.Select(0, Me.CostNumericUpDown.Text.Length)
    End Sub

    Private Sub MaintItemComboBox_keydown(sender As Object, e As EventArgs) Handles MaintItemComboBox.KeyDown
        ' Closing the drop-down on a key press keeps typed text in the editable box instead of the
        ' open list.
        MaintItemComboBox.DroppedDown = False
    End Sub

    Private Sub Work_Completed_ByComboBox_keydown(sender As Object, e As EventArgs) Handles Work_Completed_ByComboBox.KeyDown
        Work_Completed_ByComboBox.DroppedDown = False
    End Sub

    Private Sub CommentsComboBox_keydown(sender As Object, e As EventArgs) Handles CommentsComboBox.KeyDown
        CommentsComboBox.DroppedDown = False
    End Sub
    Private Sub CostNumericUpDown_keyup(sender As Object, e As EventArgs) Handles CostNumericUpDown.KeyUp
        'Bypassing the corruption of numeric up down.text box sometimes becomming empty

        If CostNumericUpDown.Controls(1).Text = "" Then
            CostNumericUpDown.Controls(1).Text = "0.00"
            CostNumericUpDown.Value = 0D
        End If

    End Sub
End Class
