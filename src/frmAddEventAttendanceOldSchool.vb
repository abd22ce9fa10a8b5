Imports MySql.Data.MySqlClient

''' <summary>
''' Adds attendees to the event selected in frmEventAttendance by typing their ID numbers, one
''' after the other. The event and its hours are read from frmEventAttendance when the form loads.
''' </summary>
Public Class frmAddEventAttendanceOldSchool
    ''' <summary>
    ''' These initializers read frmLogin once, when the instance is built. Load reads the customer
    ''' and user name again, so changes made on frmLogin after that still reach the save; the
    ''' connection string is not read again.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend UserName As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Holds the trimmed ID of the entry being saved. LookUpGlobalMemberIdNumber queries with it,
    ''' so SaveAttendance sets it before that call.
    ''' </summary>
    Friend idNumber As String = String.Empty
    ''' <summary>
    ''' Stays empty until LookUpGlobalMemberIdNumber finds a match. The insert runs CInt on it, so
    ''' an empty value throws there. The outer Catch then shows the error and no row is added.
    ''' </summary>
    Friend GlobalMemberID As String = String.Empty
    Friend GlobalEventID As String = String.Empty
    ''' <summary>
    ''' Hours credited to each attendee, copied from the event form's drill length at load. A later
    ''' change on that form is not seen until this form loads again.
    ''' </summary>
    Friend EventHours As Decimal = 0D

    Private Sub frmAddEventAttendanceOldSchool_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            lblEventDescription.Text = "Event:  " & frmEventAttendance.DescriptionComboBox.Text
            ' Kept as text and turned into a number by CInt only at insert time. Non-numeric text
            ' fails there, not here.
            GlobalEventID = frmEventAttendance.EventIDTextBox.Text
            GlobalCustomerID = frmLogin.GlobalCustomerID
            UserName = frmLogin.UserNameComboBox.Text
            EventHours = frmEventAttendance.Drill_Length__hrs_NumericUpDown.Value
            LoadMembers()
            ' The form opens with no ID in the box, so pressing Enter before typing saves nothing:
            ' SaveAttendance exits on empty text.
            ID_NumberComboBox.Text = ""

            ID_NumberComboBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading the form", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on the ID saves, so a whole list can be entered from the keyboard.
    ''' </summary>
    Private Sub ID_NumberComboBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ID_NumberComboBox.KeyDown
        Try
            ' The form stays open after each save, so IDs can be typed and entered one after
            ' another.
            If e.KeyCode = Keys.Enter Then
                SaveAttendance()
            End If
        Catch
            'do nothing
        End Try
    End Sub

    Private Sub AddMoreButton_Click(sender As Object, e As System.EventArgs) Handles AddMoreButton.Click
        SaveAttendance()
    End Sub

    Private Sub SaveAttendance()
        Try
            ' The saved timestamp is the machine's local time, taken as the save begins.
            Dim EasternNow As DateTime = Now

            If ID_NumberComboBox.Text = "" Then
                Exit Sub
            End If

            ' FindStringExact searches the displayed column (DisplayMember "ID") and ignores case.
            ' Typing " 12 " trims to "12" and passes when some member's ID is 12.
            If ID_NumberComboBox.FindStringExact(ID_NumberComboBox.Text.Trim) = -1 Then
                MessageBox.Show("Your selection is limited to the members listed", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ID_NumberComboBox.Text = ""
                ID_NumberComboBox.Focus()
                Exit Sub
            End If

            idNumber = ID_NumberComboBox.Text.Trim

            ' Must follow the idNumber assignment. It fills GlobalMemberID, which both the
            ' duplicate check and the insert use.
            LookUpGlobalMemberIdNumber()

            'Check to see if member is already in attendance for this event to prevent dupes
            Try
                Dim CheckDataBaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                Dim CheckDataBaseCommand As MySqlCommand
                Dim CheckDataBaseReader As MySqlDataReader

                CheckDataBaseConnection.Open()
                Dim CheckDataBaseQuery As String
                CheckDataBaseQuery = "SELECT AttendanceID FROM AttendanceLink WHERE Customers_CustomerID = @CustomerID AND MemberInformation_MemberID = @MemberID AND Attendance_EventID = @EventID"
                CheckDataBaseCommand = New MySqlCommand(CheckDataBaseQuery, CheckDataBaseConnection)
                CheckDataBaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                CheckDataBaseCommand.Parameters.AddWithValue("@MemberID", GlobalMemberID)
                CheckDataBaseCommand.Parameters.AddWithValue("@EventID", GlobalEventID)
                ' CloseConnection closes the connection when the reader closes, so the early Exit
                ' Sub path below still releases it.
                CheckDataBaseReader = CheckDataBaseCommand.ExecuteReader(CommandBehavior.CloseConnection)

                If CheckDataBaseReader.HasRows Then
                    CheckDataBaseReader.Close()
                    ID_NumberComboBox.Text = ""
                    ID_NumberComboBox.Focus()
                    Exit Sub
                End If

                CheckDataBaseReader.Close()
                CheckDataBaseCommand.Dispose()
                CheckDataBaseConnection.Dispose()

            Catch CheckDataBaseEx As Exception
                MessageBox.Show(CheckDataBaseEx.Message, "Error checking attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try

            ' The link row is written with the event, customer, member, typed ID, hours, time and
            ' user. When it throws, the outer Catch reports the error and the text is left in the
            ' box for correction.
            AttendanceLinkTableAdapter.InsertAttendance(CInt(GlobalEventID), CInt(GlobalCustomerID), CInt(GlobalMemberID), idNumber, EventHours, EasternNow, UserName)

            'clear inputs
            ID_NumberComboBox.Text = ""
            ID_NumberComboBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Adding Member Attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Resolves the typed ID number to MemberID for this customer into GlobalMemberID.
    ''' </summary>
    Private Sub LookUpGlobalMemberIdNumber()
        ' Cleared first, so a failed or empty lookup leaves no earlier member's ID behind for the
        ' insert.
        GlobalMemberID = String.Empty
        Try

            Dim CheckDataBaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim CheckDataBaseCommand As MySqlCommand
            Dim CheckDataBaseReader As MySqlDataReader

            CheckDataBaseConnection.Open()
            Dim CheckDataBaseQuery As String
            CheckDataBaseQuery = "SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDnumber"
            CheckDataBaseCommand = New MySqlCommand(CheckDataBaseQuery, CheckDataBaseConnection)
            CheckDataBaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            CheckDataBaseCommand.Parameters.AddWithValue("@IDnumber", idNumber)
            CheckDataBaseReader = CheckDataBaseCommand.ExecuteReader(CommandBehavior.CloseConnection)

            ' If several members of one customer share the ID number, the loop keeps the last
            ' row's MemberID.
            If CheckDataBaseReader.HasRows Then
                Do While CheckDataBaseReader.Read
                    GlobalMemberID = CheckDataBaseReader("MemberID").ToString
                Loop
            End If
            CheckDataBaseReader.Close()
            CheckDataBaseConnection.Close()
            CheckDataBaseCommand.Dispose()
            CheckDataBaseConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Members with the statuses frmAddEventAttendance lists are offered, ID first.
    ''' </summary>
    Sub LoadMembers()
        Try
            Dim Id As String = Nothing
            Dim MemberName As String = Nothing
            Dim Last As String = Nothing
            Dim First As String = Nothing
            Dim Mi As String = Nothing
            Dim Suffix As String = Nothing

            ' Two text columns. ID is what the combo shows and searches; MemberName is drawn to
            ' the right of each item by the DrawItem handler.
            Dim MemberList As New DataTable
            MemberList.Columns.Add("ID", GetType(String))
            MemberList.Columns.Add("MemberName", GetType(String))

            Dim UserConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            UserConnection.Open()

            Dim Query As String
            Query = "SELECT IDNumber, LastName, FirstName, MI, Suffix  FROM MemberInformation WHERE Customers_CustomerID = @CustomerID" _
                & " And (Status = 'ACTIVE'  OR Status = 'PROBATIONARY'  OR Status = 'MUTUAL AID' OR  Status = 'CAREER' OR  Status = 'INACTIVE' OR  Status = 'ASSOCIATE' OR  Status = 'MILITARY LEAVE' OR  Status = 'DISABILITY' OR  Status = 'MEDICAL LEAVE' OR  Status = 'SOCIAL' OR  Status = 'SUPPORT STAFF') ORDER BY LastName, FirstName"

            Dim Command As MySqlCommand
            Dim Reader As MySqlDataReader

            Command = New MySqlCommand(Query, UserConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Reader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                Do While Reader.Read

                    Id = Reader("IDNumber").ToString
                    Last = Reader("LastName").ToString
                    First = Reader("FirstName").ToString
                    Mi = Reader("MI").ToString
                    Suffix = Reader("Suffix").ToString

                    ' Parts are joined with three spaces even when MI or suffix is empty, e.g.
                    ' "Smith, Ann   R   Jr" or "Smith, Ann      ".
                    MemberName = Last & ", " & First & "   " & Mi & "   " & Suffix

                    MemberList.Rows.Add(Id, MemberName)

                Loop
            End If

            Reader.Close()
            UserConnection.Close()
            Command.Dispose()
            UserConnection.Dispose()

            ' The list is bound only after the reader has finished. If the query fails, the combo
            ' keeps no list, and every save is then refused by the FindStringExact check.
            ID_NumberComboBox.DataSource = MemberList
            ID_NumberComboBox.DisplayMember = "ID"
            ID_NumberComboBox.ValueMember = "MemberName"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The ID combo is OwnerDrawFixed: the ID in the first 50 px, a divider, then the name.
    ''' </summary>
    Private Sub ID_NumberComboBox_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles ID_NumberComboBox.DrawItem
        Try
            e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

            e.DrawBackground()

            ' e.Index is -1 when no item is being drawn. Items(-1) then throws, and the empty
            ' Catch leaves only the painted background.
            Dim row As DataRowView = CType(ID_NumberComboBox.Items(e.Index), DataRowView)

            Dim Id As String = row("ID").ToString
            Dim MemberName As String = row("MemberName").ToString

            Dim IdRect As Rectangle = e.Bounds
            ' The ID gets a fixed 50 px box at the item's left, so a longer ID is clipped or
            ' wrapped inside it.
            IdRect.Width = 50

            Using brush As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(Id, e.Font, brush, IdRect)
            End Using

            Using pen As New Pen(Color.Black)
                ' The divider's x is the item's left edge plus 50. Its y runs from 0 down to this
                ' item's bottom edge.
                e.Graphics.DrawLine(pen, IdRect.Right, 0, IdRect.Right, IdRect.Bottom)
            End Using

            Dim RestOfRect As Rectangle = e.Bounds
            ' The name box starts at x 50 of the control, not of the item, and is 200 px wide. A
            ' longer name is cut off.
            RestOfRect.X = 50
            RestOfRect.Width = 200

            Using brush As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(MemberName, e.Font, brush, RestOfRect)
            End Using

        Catch
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' When closing, the event screen is refilled and the event saved with the new count, as
    ''' frmAddEventAttendance does.
    ''' </summary>
    Private Sub frm_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' Nothing is touched on the event form when its handle has not been created.
            If frmEventAttendance.IsHandleCreated Then
                ' Refills that event's attendance rows so the grid holds the attendees added here.
                ' Its row count is copied into both total controls before SaveEvent stores the
                ' event.
                frmEventAttendance.AttendanceLinkTableAdapter.FillByEventID(frmEventAttendance.DataDemonDataSet.AttendanceLink, CInt(GlobalCustomerID), CInt(frmEventAttendance.EventIDTextBox.Text))
                frmEventAttendance.TotalAttendanceValueLabel.Text = frmEventAttendance.TblAttendanceLinkDataGridView.RowCount.ToString
                frmEventAttendance.TotalAttendanceNumericUpDown.Value = frmEventAttendance.TblAttendanceLinkDataGridView.RowCount

                frmEventAttendance.SaveEvent()
                frmEventAttendance.Show()
            End If
        Catch
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' The instance is disposed once closed.
    ''' </summary>
    Private Sub frm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Disposing on close means a later use of this form gets new fields and runs Load
            ' again, reading the currently selected event.
            Dispose()
        Catch
            'do nothing
        End Try
    End Sub
End Class
