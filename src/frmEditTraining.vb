' Adds or edits one training record for the member selected on frmMembers. The IDs are copied from
' frmLogin and frmMembers when the form instance is built. On load, frmMembers is locked, the
' course, instructor and location combo boxes are filled from lookup tables for the customer, and
' then either the existing Training row is fetched or a new prefilled row is added. Saving writes
' the dataset through TableAdapterManager, reloads the member's training rows on frmMembers and
' closes the form. Closing discards any uncommitted edit and hands control back to frmMembers.
Imports MySql.Data.MySqlClient
Public Class frmEditTraining

    ''' <summary>
    ''' These field initializers run once, when the instance is created, so later changes to the
    ''' source forms' values do not reach an open instance.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalMemberId As String = frmMembers.GlobalMemberID

    Private Sub frmEditTraining_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try
            ' frmMembers stays disabled while this form is open; it is re-enabled both after a
            ' save and in the FormClosed handler.
            frmMembers.Enabled = False
            LoadTrainingList()
            DatabaseConnection_InstructorList()
            LoadStationList()

            If frmMembers.AddNewTraining = False Then
                ' Editing fetches only the row whose ID is shown in frmMembers.TrainingIDTextBox,
                ' limited to the current customer.
                TrainingTableAdapter.FillByTrainingID(Me.DataDemonDataSet.Training, GlobalCustomerID, frmMembers.TrainingIDTextBox.Text)

            Else
                ' The filter is removed so the added row is not hidden; AddNew makes that row
                ' current, so the bound controls now edit it.
                TrainingBindingSource.RemoveFilter()
                TrainingBindingSource.AddNew()
                MemberInformation_MemberIDTextBox.Text = GlobalMemberId
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                Course_NameComboBox.Text = ""
                CourseNumberTextBox.Text = ""
                InstructorComboBox.Text = ""
                LocationComboBox.Text = ""
                ' The picker is set to yesterday and then to today, so Value really changes even
                ' when it already shows today's date; assigning the same value again would raise
                ' no change.
                Completion_DateDateTimePicker.Value = Today.Date.AddDays(-1)
                Completion_DateDateTimePicker.Value = Today.Date
                ' The same two-step trick is used here: 1 and then 0 forces a real change to 0
                ' hours.
                Hours_of_TrainingNumericUpDown.Value = 1
                Hours_of_TrainingNumericUpDown.Value = 0
                LocalTrainingCheckBox.Checked = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading training record", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub LoadTrainingList()

        Try
            ' The items are cleared first, so if the query fails midway the list keeps only the
            ' rows read before the error, and a message box reports it.
            Course_NameComboBox.Items.Clear()
            ' Using disposes the connection even if Open or the read throws. An empty TrainingList
            ' leaves the combo box with no items.
            Using ProgramConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ProgramConnection.Open()
            Dim MysqlQuery As String
            MysqlQuery = "SELECT TrainingDescription FROM TrainingList WHERE Customers_CustomerID = @CustomerID ORDER BY TrainingDescription"
            Dim ProgramCommand As New MySqlCommand(MysqlQuery, ProgramConnection)
            ProgramCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim ProgramReader As MySqlDataReader
            ProgramReader = ProgramCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If ProgramReader.HasRows Then
                Do While ProgramReader.Read()
                    Course_NameComboBox.Items.Add(ProgramReader("TrainingDescription").ToString)
                Loop
            End If
            ProgramReader.Close()
            ProgramConnection.Close()
            ProgramCommand.Dispose()
            ProgramConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading training list", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Works like LoadTrainingList, but reads InstructorList into InstructorComboBox.
    ''' </summary>
    Public Sub DatabaseConnection_InstructorList()

        Try
            InstructorComboBox.Items.Clear()
            Using ProgramConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ProgramConnection.Open()
            Dim MysqlQuery As String
            MysqlQuery = "SELECT InstructorName FROM InstructorList WHERE Customers_CustomerID = @CustomerID ORDER BY InstructorName"
            Dim ProgramCommand As New MySqlCommand(MysqlQuery, ProgramConnection)
            ProgramCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim ProgramReader As MySqlDataReader
            ProgramReader = ProgramCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If ProgramReader.HasRows Then
                Do While ProgramReader.Read()
                    InstructorComboBox.Items.Add(ProgramReader("InstructorName").ToString)
                Loop
            End If
            ProgramReader.Close()
            ProgramConnection.Close()
            ProgramCommand.Dispose()
            ProgramConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading instuctor list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works like LoadTrainingList, but reads StationList into LocationComboBox.
    ''' </summary>
    Public Sub LoadStationList()

        Try
            LocationComboBox.Items.Clear()
            Using ProgramConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ProgramConnection.Open()
            Dim MysqlQuery As String
            MysqlQuery = "SELECT StationName FROM StationList WHERE Customers_CustomerID = @CustomerID ORDER BY StationName"
            Dim ProgramCommand As New MySqlCommand(MysqlQuery, ProgramConnection)
            ProgramCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim ProgramReader As MySqlDataReader
            ProgramReader = ProgramCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If ProgramReader.HasRows Then
                Do While ProgramReader.Read()
                    LocationComboBox.Items.Add(ProgramReader("StationName").ToString)
                Loop
            End If
            ProgramReader.Close()
            ProgramConnection.Close()
            ProgramCommand.Dispose()
            ProgramConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Location List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs however the form closes. CancelEdit throws away an edit that was never committed; after
    ''' a successful save, EndEdit has already committed the row. Each step has its own Try, so a
    ''' failure here still re-enables frmMembers.
    ''' </summary>
    Private Sub frmEditTraining_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            TrainingBindingSource.CancelEdit()
        Catch
        End Try

        Try
            frmMembers.Show()
            frmMembers.Enabled = True
            Me.Dispose()
        Catch
        End Try
    End Sub

    Private Sub PicSaveInventory_Click(sender As Object, e As EventArgs) Handles PicSaveInventory.Click
        Try
            Cursor = Cursors.WaitCursor
            ' Copies the typed text into Value, because the text may not have been parsed yet.
            ' Non-numeric text, or a number outside the control's range, throws, and the Save
            ' Error branch shows the message.
            Hours_of_TrainingNumericUpDown.Value = Hours_of_TrainingNumericUpDown.Text
            ' Validate pushes the control values into the bound row, EndEdit commits it, and
            ' UpdateAll then writes the insert or update to the database.
            Me.Validate()
            Me.TrainingBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' Reloads frmMembers' Training table for this member, so the saved row appears there.
            frmMembers.TrainingTableAdapter.FillBySelectedMember(frmMembers.DataDemonDataSet.Training, GlobalCustomerID, GlobalMemberId)
            Beep()

        Catch ex As Exception
            Try
                Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Catch
            End Try
            Exit Sub
        End Try

        ' This runs only after a successful save; a failed save keeps the form open with the edit.
        Try
            Cursor = Cursors.Default
            frmMembers.Show()
            frmMembers.Enabled = True
            Close()

        Catch
        End Try
    End Sub

    Private Sub PicEditCourseList_Click(sender As Object, e As EventArgs) Handles PicEditCourseList.Click
        frmTrainingList.ShowDialog()
    End Sub
    Private Sub PicEditInstructorList_Click(sender As Object, e As EventArgs) Handles PicEditInstructorList.Click
        frmInstructorList.ShowDialog()
    End Sub
    Private Sub PicEditStationList_Click(sender As Object, e As EventArgs) Handles PicEditStationList.Click
        ' TopMost keeps the station list editor above other windows while it is open as a modal
        ' dialog.
        frmStationNameList.TopMost = True
        frmStationNameList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler runs on Enter; it sets CustomFormat each time the picker
    ''' receives focus.
    ''' </summary>
    Private Sub Completion_DateDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles Completion_DateDateTimePicker.Enter
        Completion_DateDateTimePicker.CustomFormat = "MM/dd/yyyy"
    End Sub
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

    Private Sub Hours_of_TrainingNumericUpDown_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Hours_of_TrainingNumericUpDown.GotFocus
        ' Selects all of the text on focus, so typing replaces the hours instead of adding to
        ' them.
        Hours_of_TrainingNumericUpDown.Select(0, Hours_of_TrainingNumericUpDown.Text.Length)
    End Sub
    Private Sub Course_NameComboBox_keydown(ByVal sender As Object, ByVal e As EventArgs) Handles Course_NameComboBox.KeyDown
        ' Any key press closes the open list; the same pattern is used for the instructor and
        ' location boxes below.
        Course_NameComboBox.DroppedDown = False
    End Sub
    Private Sub InstructorComboBox_Keydown(ByVal sender As Object, ByVal e As EventArgs) Handles InstructorComboBox.KeyDown
        InstructorComboBox.DroppedDown = False
    End Sub
    Private Sub LocationComboBox_Keydown(ByVal sender As Object, ByVal e As EventArgs) Handles LocationComboBox.KeyDown
        LocationComboBox.DroppedDown = False
    End Sub
    Private Sub Hours_of_TrainingNumericUpDown_keyup(ByVal sender As Object, ByVal e As EventArgs) Handles Hours_of_TrainingNumericUpDown.KeyUp
        ' Controls(1) is the inner text box of the NumericUpDown. If the user clears it, it is
        ' reset to "0", so the save step never converts an empty string.
        If Hours_of_TrainingNumericUpDown.Controls(1).Text = "" Then
            Hours_of_TrainingNumericUpDown.Controls(1).Text = "0"
            Hours_of_TrainingNumericUpDown.Value = 0
        End If
    End Sub
End Class
