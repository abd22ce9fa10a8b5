' Edits one driving-hours record for the member chosen on frmMembers, or adds a new one, and keeps
' frmMembers disabled while it is open. On load it either fills the dataset with the record whose
' ID frmMembers shows, or starts a new bound row preset with the customer and member IDs. It then
' fills the apparatus and instructor combo boxes from per-customer lookup tables. Saving commits
' the row, writes the dataset, refreshes frmMembers' driving-hours table and closes; every close
' cancels any uncommitted edit and re-enables frmMembers.
Imports MySql.Data.MySqlClient

Public Class frmEditDrivingHours

    ''' <summary>
    ''' These initializers run once, when the form instance is created, so later changes to the
    ''' frmLogin or frmMembers values are not seen by an instance that already exists.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalMemberId As String = frmMembers.GlobalMemberID

    Private Sub frmEditDrivingHours_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try
            ' Stops the member selection from changing while this record is edited; the FormClosed
            ' handler and a successful save enable it again.
            frmMembers.Enabled = False

            If Not frmMembers.AddNewDrivingHours = True Then
                ' Loads only the rows matching this customer, this member and the driving-hours ID
                ' taken from frmMembers' text box.
                Me.DrivingHoursTableAdapter.FillByDrivingHoursID(Me.DataDemonDataSet.DrivingHours, GlobalCustomerID, GlobalMemberId, frmMembers.DrivingHoursIDTextBox.Text)
            Else
                ' The filter is cleared before AddNew so the new row is visible and becomes the
                ' current row that the bound controls edit.
                DrivingHoursBindingSource.RemoveFilter()
                DrivingHoursBindingSource.AddNew()
                MemberInformation_MemberIDTextBox.Text = GlobalMemberId
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                ApparatusComboBox.Text = ""
                InstructorComboBox.Text = ""
                CommentsTextBox.Text = ""
                HoursOfTrainingNumericUpDown.Value = 0
                ' The date is set to yesterday and then to today so the picker raises a value
                ' change even when it already shows today, which pushes today's date into the new
                ' bound row.
                TrainingDateDateTimePicker.Value = Today.Date.AddDays(-1)
                TrainingDateDateTimePicker.Value = Today.Date
            End If
            Call LoadFormData_ApparatusList()
            Call LoadFormData_instructorList()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Driving Hours", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The close is posted rather than run inside Load, so it happens after Load returns
            ' and the user is left with no half-loaded form.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
        End Try
    End Sub

    Public Sub LoadFormData_ApparatusList()

        'goal: add items from Apparatus list in database into the apparatus combo box
        Dim Conn As MySqlConnection = Nothing
        Dim cmd As MySqlCommand = Nothing
        Try
            Dim GetData As String
            ' Clearing first means each call rebuilds the list, and an empty result leaves the box
            ' empty.
            ApparatusComboBox.Items.Clear()

            Conn = New MySqlConnection(MysqlDatabaseConnectionString)

            Conn.Open()
            GetData = "SELECT Apparatus FROM ApparatusList WHERE Customers_CustomerID = @CustomerID ORDER BY Apparatus"

            cmd = New MySqlCommand(GetData, Conn)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection makes closing the reader also close the connection.
            Dim TableReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            If TableReader.HasRows = True Then
                While TableReader.Read
                    ApparatusComboBox.Items.Add(TableReader("Apparatus").ToString)
                End While
            End If
            TableReader.Close()
            Conn.Close()
            cmd.Dispose()
            Conn.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Apparatus", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Releases the command and connection on the error path too, where the disposal calls
            ' inside the Try are skipped.
            If cmd IsNot Nothing Then cmd.Dispose()
            If Conn IsNot Nothing Then Conn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the apparatus list, reading instructor names for the current customer in
    ''' name order.
    ''' </summary>
    Public Sub LoadFormData_instructorList()

        'goal: add items from instructor database table to instructor combo box
        Dim Conn As MySqlConnection = Nothing
        Dim cmd As MySqlCommand = Nothing
        Try
            Dim GetData As String
            InstructorComboBox.Items.Clear()
            Conn = New MySqlConnection(MysqlDatabaseConnectionString)
            Conn.Open()
            GetData = "SELECT InstructorName FROM InstructorList WHERE Customers_CustomerID = @CustomerID ORDER BY InstructorName"

            cmd = New MySqlCommand(GetData, Conn)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim TableReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            If TableReader.HasRows = True Then
                While TableReader.Read
                    InstructorComboBox.Items.Add(TableReader("InstructorName").ToString)
                End While
            End If
            TableReader.Close()
            Conn.Close()
            cmd.Dispose()
            Conn.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Instructor List", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            If cmd IsNot Nothing Then cmd.Dispose()
            If Conn IsNot Nothing Then Conn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every close, including after a save and after a failed load. CancelEdit discards
    ''' bound changes not yet committed, and the empty Catch blocks let frmMembers be shown and
    ''' enabled even if that fails.
    ''' </summary>
    Private Sub frmEditCME_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Try
            DrivingHoursBindingSource.CancelEdit()
        Catch
        End Try
        Try
            frmMembers.Show()
            frmMembers.Enabled = True
            Dispose()
        Catch
        End Try
    End Sub

    Private Sub PicSaveDrivingHours_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSaveDrivingHours.Click
        Try
            ' Validate pushes the focused control's text into its binding before EndEdit commits
            ' the current row to the DataTable; UpdateAll then writes the inserted or changed rows
            ' to the database.
            Validate()
            DrivingHoursBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            ' Reloads frmMembers' own driving-hours table so its list shows the saved record.
            frmMembers.DrivingHoursTableAdapter.FillBySelectedMember(frmMembers.DataDemonDataSet.DrivingHours, GlobalCustomerID, GlobalMemberId)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' This runs only after a successful save; a failed save keeps the form open with the edit.
        Try
            frmMembers.Show()
            frmMembers.Enabled = True
            Me.Close()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Both list editors are shown modally and on top.
    ''' </summary>
    Private Sub PicEditCourseList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEditApparatusList.Click
        frmApparatusList.TopMost = True
        frmApparatusList.ShowDialog()
    End Sub

    Private Sub PicEditInstructorList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicEditInstructorList.Click
        frmInstructorList.TopMost = True
        frmInstructorList.ShowDialog()
    End Sub

    Private Sub PicSaveInventory_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSaveDrivingHours.MouseEnter
        Try
            PicSaveDrivingHours.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub PicSaveInventory_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSaveDrivingHours.MouseLeave
        Try
            PicSaveDrivingHours.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub ApparatusComboBox_Keydown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ApparatusComboBox.KeyDown
        ' Closing the drop-down on a key press lets typed text go into the box without the list
        ' opening over it.
        ApparatusComboBox.DroppedDown = False
    End Sub

    Private Sub InstructorComboBox_Keydown(ByVal sender As Object, ByVal e As System.EventArgs) Handles InstructorComboBox.KeyDown
        InstructorComboBox.DroppedDown = False
    End Sub

    Private Sub HoursOfTrainingNumericUpDown_keyup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoursOfTrainingNumericUpDown.KeyUp

        ' Controls(1) is the NumericUpDown's text part. If the user deletes its text, for example
        ' "2.5", it is put back to "0" and Value is set to 0, so the field is never left blank.
        If HoursOfTrainingNumericUpDown.Controls(1).Text = "" Then
            HoursOfTrainingNumericUpDown.Controls(1).Text = "0"
            HoursOfTrainingNumericUpDown.Value = 0
        End If
    End Sub


End Class
