Imports System.Windows.Forms
Imports MySql.Data
Imports MySql.Data.MySqlClient


Public Class frmEditQualifications

    '*****************************************************
    '**************** Form Description *******************
    '******************************************************

    'This form will be used to update the Member Qualifications tabls.

#Region "Define Variables"

    ''' <summary>
    ''' These are copied once when the form is built. Later changes to the frmLogin or frmMembers
    ''' values are not seen by this instance.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalMemberId As String = frmMembers.GlobalMemberID 'MemberId
#End Region

#Region "Load Functions"
    Private Sub frmEditQualifications_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try

            'Disable the Members form
            frmMembers.Enabled = False

            'Connect to the databases
            Call DatabaseConnection_QualifiedList()
            Call DatabaseConnection_ApprovedByList()

            ' Edit mode needs frmMembers.MemberQualificationsIDTextBox to hold an integer. If CInt
            ' fails, the catch reports the error and no record is loaded.
            If frmMembers.AddNewQualified = False Then
                'Fill the Table Adapter with the Qualification Records selected
                MemberQualificationsTableAdapter.FillByQualifiedID(DataDemonDataSet.MemberQualifications, CInt(GlobalCustomerID), CInt(GlobalMemberId), CInt(frmMembers.MemberQualificationsIDTextBox.Text))
            Else
                MemberQualificationsBindingSource.RemoveFilter() 'Remove any previous filters
                ' AddNew makes the new row current, so the bound controls set below write into
                ' that row.
                MemberQualificationsBindingSource.AddNew() 'Add a New record to the end

                'Set add new Values
                MemberInformation_MemberIDTextBox.Text = GlobalMemberId
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                Qualified_to_OperateComboBox.Text = ""
                Approved_ByComboBox.Text = ""
                Qualified_DateDateTimePicker.Value = Today.Date.AddDays(-1) 'Set date to yesterday since the form place todays day at the end of the month
                Qualified_DateDateTimePicker.Value = Today.Date 'This then sets the current day to the true current date.
                ExpirationDateTimePicker.Value = Today.Date.AddDays(-1) 'Set date to yesterday since the form place todays day at the end of the month
                ExpirationDateTimePicker.Value = Today.Date 'This then sets the current day to the true current date.
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Qualification", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub frm_Loaded(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            'This will convert the null date to a blank when the date is null in the database
            Qualified_DateDateTimePicker.CustomFormat = "          " 'Enough spaces to equal the width of the control
            Dim qualifiedDateStringPosition As Integer = QualifiedDateTextBox.Text.LastIndexOf("/") 'start at the "/" and look forward 2 spaces
            ' Mid is 1-based and LastIndexOf is 0-based, so adding 2 starts just after the last
            ' "/". For "3/15/2024 12:00:00 AM" the last "/" is at index 4, Mid starts at 6 and
            ' reads "2024", which is above 1901, so the date is shown. The 1/1/1900 placeholder
            ' stays blank. Empty text makes CInt throw, and the catch leaves the picker blank.
            If CInt(Mid(QualifiedDateTextBox.Text, qualifiedDateStringPosition + 2, 4)) > 1901 Then 'This will set the format of the received Date to US mm/dd/yyyy
                Qualified_DateDateTimePicker.CustomFormat = "MM/dd/yyyy" 'set the display datetimepicker custom format to the US format (m/d/y)
            End If
        Catch
        End Try


        Try
            'This will convert the null date to a blank when the date is null in the database
            ExpirationDateTimePicker.CustomFormat = "          " 'Enough spaces to equal the width of the control
            Dim expirationDateStringPosition As Integer = ExpirationDateTextBox.Text.LastIndexOf("/") 'start at the "/" and look forward 2 spaces
            If CInt(Mid(ExpirationDateTextBox.Text, expirationDateStringPosition + 2, 4)) > 1901 Then 'This will set the format of the received Date to US mm/dd/yyyy
                ExpirationDateTimePicker.CustomFormat = "MM/dd/yyyy" 'set the display datetimepicker custom format to the US format (m/d/y)
            End If

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Despite the name this runs on Enter, so a blank-looking picker shows its date as soon as it
    ''' gets focus.
    ''' </summary>
    Private Sub Qualified_DateDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles Qualified_DateDateTimePicker.Enter
        Try
            Qualified_DateDateTimePicker.CustomFormat = "MM/dd/yyyy" 'This will set the date format regardless of the program date setting
        Catch

        End Try
    End Sub
    Private Sub ExpirationDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles ExpirationDateTimePicker.Enter
        Try
            ExpirationDateTimePicker.CustomFormat = "MM/dd/yyyy" 'This will set the date format regardless of the program date setting
        Catch

        End Try
    End Sub
    Private Sub ExpirationDate_ValueChanged(sender As Object, e As EventArgs) Handles ExpirationDateTimePicker.Enter
        'Just set the date field to the understandable date format.
        ExpirationDateTimePicker.CustomFormat = "MM/dd/yyyy" 'This will handle the direct date enter into the date field (just entering the 8 num or 10 digit date)

    End Sub

    Private Sub DeleteExporationDate_Click(sender As Object, e As EventArgs) Handles DeleteExporationDate.Click
        Try
            ' This placeholder goes into the bound ExpirationDate. It is below the 1901 cut-off,
            ' so the next Shown pass shows the picker blank again.
            ExpirationDateTimePicker.Value = #1/1/1900#
            ExpirationDateTimePicker.CustomFormat = "          " 'Enough spaces to equal the width of the control
        Catch

        End Try
    End Sub


    'Connect to the database through MySql
    Public Sub DatabaseConnection_QualifiedList()
        'This will poll the QualifiedToOperateList Table and return the list of qualifications that are unique to the company (Customer ID).

        Try
            Qualified_to_OperateComboBox.Items.Clear()

            Using MySqlConnector As New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlConnector.Open() 'Open the local MySqlConnector

            Dim retrieveData As String = "SELECT QualifiedToOperate FROM QualifiedToOperateList WHERE Customers_CustomerID = @CustomerID ORDER BY QualifiedToOperate"
            Dim readData As New MySqlCommand(retrieveData, MySqlConnector)
            readData.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection makes closing the reader close the connection as well.
            Dim dataReader = readData.ExecuteReader(CommandBehavior.CloseConnection)
            ' A customer with no list rows leaves the combobox empty, because it was cleared
            ' above.
            If dataReader.HasRows Then
                'read a record and get values 
                While dataReader.Read
                    Qualified_to_OperateComboBox.Items.Add(dataReader("QualifiedToOperate").ToString()) 'Read from the database and add it to th combobox
                End While
            End If
            dataReader.Close() 'Close the Data Reader
            MySqlConnector.Close() 'Close the Local MySqlConnector
            readData.Dispose() 'Dispose of the SQL instructions since they have been executed and passed to the mysql server.
            MySqlConnector.Dispose() 'Dispose of the connection.
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Qualified List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub DatabaseConnection_ApprovedByList()
        'This will poll the ApprovedByList Table and return the list of approvers for the company (Customer ID).
        Try
            Approved_ByComboBox.Items.Clear() 'clear the combobox to prevent duplicates

            Using MySqlConnector As New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlConnector.Open() 'Open the local MySqlConnector

            Dim retrieveData As String = "SELECT ApprovedBy FROM ApprovedByList WHERE Customers_CustomerID = @CustomerID ORDER BY ApprovedBy"
            Dim readData As New MySqlCommand(retrieveData, MySqlConnector)
            readData.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim dataReader = readData.ExecuteReader(CommandBehavior.CloseConnection)
            If dataReader.HasRows Then
                'read a record and get values 
                While dataReader.Read
                    Approved_ByComboBox.Items.Add(dataReader("ApprovedBy").ToString()) 'Read from the database and add it to th combobox
                End While
            End If
            dataReader.Close() 'Close the Data Reader
            MySqlConnector.Close() 'Close the Local MySqlConnector
            readData.Dispose() 'Dispose of the SQL instructions since they have been executed and passed to the mysql server.
            MySqlConnector.Dispose() 'Dispose of the connection.
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
#End Region

#Region "Save And Exit"

    Private Sub PicSaveInventory_Click(sender As Object, e As EventArgs) Handles PicSaveInventory.Click
        'Save the Qualification record
        Try
            ' Validate pushes any pending control edit into the row, and EndEdit commits it to the
            ' DataTable. UpdateAll only sends committed rows, so this order must hold.
            Me.Validate()
            MemberQualificationsBindingSource.EndEdit()
            ' Only the MemberQualifications adapter is set on the manager, so only that table is
            ' written.
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            'Refresh the Qualification DataGrid
            frmMembers.MemberQualificationsTableAdapter.FillBySelectedMember(frmMembers.DataDemonDataSet.MemberQualifications, CInt(GlobalCustomerID), CInt(GlobalMemberId))

            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try


        'Exit the current form
        Try
            ' This runs only after a successful save; a failed save keeps the form open with the edit.
            frmMembers.Show()
            frmMembers.Enabled = True
            Me.Close()
        Catch

        End Try
    End Sub

    Private Sub frmEditQualifications_closing(sender As Object, e As EventArgs) Handles Me.FormClosing

        Try
            ' Only uncommitted edits are dropped. After a successful save, EndEdit has already
            ' committed the row.
            MemberQualificationsBindingSource.CancelEdit() 'This will ignore changes
        Catch

        End Try

        'Exit the current form
        Try
            ' The Members form was disabled on load, so every way out of this form has to enable
            ' it again.
            frmMembers.Show()
            frmMembers.Enabled = True
            Me.Dispose()
        Catch

        End Try
    End Sub
#End Region

#Region "Form Button Navigation"
    ''' <summary>
    ''' The dialog is modal, so this form waits until the list form closes.
    ''' </summary>
    Private Sub PicQualifiedList_Click(sender As Object, e As EventArgs) Handles PicEditQualifiedList.Click
        'This will open the Qualified List Maintenance following either the Modal or Non Modal Forms. We must leave the form open since we return to it for input.
        Call frmQualificationList.ShowDialog() 'Open the Qualification list Form as a Modal Form
    End Sub

    Private Sub PicEditAprovedByList_Click(sender As Object, e As EventArgs) Handles PicEditAprovedByList.Click
        'This will open the Approved By List Maintenance following either the Modal or Non Modal Forms. We must leave the form open since we return to it for input.
        Call frmApprovedByList.ShowDialog() 'Open the Approved By list Form as a Modal Form
    End Sub

    ''' <summary>
    ''' The border on hover shows that the picture acts as a button.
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

    Private Sub Qualified_to_Operate_keydown(sender As Object, e As EventArgs) Handles Qualified_to_OperateComboBox.KeyDown
        ' Any key closes the open drop-down so the SuggestAppend autocomplete list is what shows
        ' while typing.
        Qualified_to_OperateComboBox.DroppedDown = False
    End Sub
#End Region


End Class
