' Lets a user record who attended one event by moving members between two lists: the left list
' holds eligible members not yet marked, and the right list holds those already linked to the
' event. On load, the event ID, hours and customer come from frmEventAttendance and frmLogin.
' LoadMembers then fills the full list, and LoadEventAttendance moves attendees out of it by
' matching their display text. Double-clicking either list moves the item across, resolves the
' member's database key through LookUpGlobalMemberIdNumber, and inserts or deletes the
' AttendanceLink row at once. Closing refreshes and saves the calling event form.
Imports MySql.Data.MySqlClient
Public Class frmAddEventAttendance
    ''' <summary>
    ''' These fields are read from frmLogin when the form instance is created; Load reads the
    ''' customer ID and user name again so later changes on the login form are picked up.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend UserName As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' idNumber holds the IDNumber text parsed from the last double-clicked item and is the input
    ''' to LookUpGlobalMemberIdNumber; GlobalMemberID is that method's output and feeds the insert
    ''' and delete calls.
    ''' </summary>
    Friend idNumber As String = String.Empty
    Friend GlobalMemberID As String = String.Empty
    Friend GlobalEventID As String = String.Empty
    ''' <summary>
    ''' Hours credited to each attendee on insert, copied from the event form's drill length on
    ''' load.
    ''' </summary>
    Friend EventHours As Decimal = 0D

    ''' <summary>
    ''' LoadMembers must run before LoadEventAttendance, because the second call removes attendees
    ''' from the list the first one filled. Any error here is swallowed, leaving the lists as far as
    ''' they got.
    ''' </summary>
    Private Sub frmMemberAttendanceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            lblEventDescription.Text = "Event:  " & frmEventAttendance.DescriptionComboBox.Text
            GlobalEventID = frmEventAttendance.EventIDTextBox.Text
            GlobalCustomerID = frmLogin.GlobalCustomerID
            UserName = frmLogin.UserNameComboBox.Text
            EventHours = frmEventAttendance.Drill_Length__hrs_NumericUpDown.Value
            LoadMembers()
            LoadEventAttendance()

        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Toggling the sort order rebuilds both lists in the same order as Load, so attendees are
    ''' again removed from the member list after it is refilled.
    ''' </summary>
    Private Sub MemberOrderCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles MemberOrderCheckBox.CheckedChanged
        Try
            LoadMembers()
            LoadEventAttendance()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fills MemberListBox with each member of the current customer whose status is one of the
    ''' eleven listed values; other statuses never appear. Each item is the ID, two spaces, then
    ''' "Last, First MI Suffix", so 1234, Smith, John, A, Jr gives "1234  Smith, John A Jr". The
    ''' double-click handlers parse the ID back out of this text, and LoadEventAttendance matches on
    ''' it exactly, so the format must stay identical in both methods.
    ''' </summary>
    Public Sub LoadMembers()
        Try
            MemberListBox.Items.Clear()

            'Declare and initialize database variables 
            Dim GlobalMemberID As String = String.Empty
            Dim IDNumber As String = String.Empty
            Dim MemberLastName As String = String.Empty
            Dim MemberFirstName As String = String.Empty
            Dim MemberMI As String = String.Empty
            Dim MemberSuffix As String = String.Empty
            Dim FullAttendanceValue As String = String.Empty
            Dim MemberSql As String = String.Empty


            Using MemberConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            MemberConnection.Open()
            ' Unchecked sorts by last then first name; checked sorts by IDNumber.
            If MemberOrderCheckBox.Checked = False Then
                MemberSql = "SELECT IDNumber, LastName, FirstName, MI, Suffix  FROM MemberInformation WHERE Customers_CustomerID = @CustomerID" _
                & " And (Status = 'ACTIVE'  OR Status = 'PROBATIONARY'  OR Status = 'MUTUAL AID' OR  Status = 'CAREER' OR  Status = 'INACTIVE' OR  Status = 'ASSOCIATE' OR  Status = 'MILITARY LEAVE' OR  Status = 'DISABILITY' OR  Status = 'MEDICAL LEAVE' OR  Status = 'SOCIAL' OR  Status = 'SUPPORT STAFF') ORDER BY LastName, FirstName"
            Else
                MemberSql = "SELECT IDNumber, LastName, FirstName, MI, Suffix  FROM MemberInformation WHERE Customers_CustomerID = @CustomerID" _
& " And (Status = 'ACTIVE'  OR Status = 'PROBATIONARY'  OR Status = 'MUTUAL AID' OR  Status = 'CAREER' OR  Status = 'INACTIVE' OR  Status = 'ASSOCIATE' OR  Status = 'MILITARY LEAVE' OR  Status = 'DISABILITY' OR  Status = 'MEDICAL LEAVE' OR  Status = 'SOCIAL' OR  Status = 'SUPPORT STAFF') ORDER BY IDNumber"
            End If
            Dim cmd As New MySqlCommand(MemberSql, MemberConnection)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection makes closing the reader also close the connection; the Using block
            ' disposes it again regardless.
            Dim MemberReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If MemberReader.HasRows Then
                Do While MemberReader.Read

                    IDNumber = MemberReader("IDNumber").ToString
                    MemberLastName = MemberReader("LastName").ToString
                    MemberFirstName = MemberReader("FirstName").ToString
                    MemberMI = MemberReader("MI").ToString
                    MemberSuffix = MemberReader("Suffix").ToString

                    MemberListBox.Items.Add(IDNumber & "  " & MemberLastName & ", " & MemberFirstName & " " & MemberMI & " " & MemberSuffix)

                Loop
            End If
            MemberReader.Close()
            MemberConnection.Close()
            cmd.Dispose()
            MemberConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Lists the members linked to the current event through AttendanceLink and removes each one
    ''' from MemberListBox. The join takes the name fields from MemberInformation so the item text
    ''' is built exactly as in LoadMembers.
    ''' </summary>
    Public Sub LoadEventAttendance()
        Try
            EventAttendanceListBox.Items.Clear()

            'Declare and initialize database variables 
            Dim GlobalMemberID As String = String.Empty
            Dim IDNumber As String = String.Empty
            Dim MemberLastName As String = String.Empty
            Dim MemberFirstName As String = String.Empty
            Dim MemberMI As String = String.Empty
            Dim MemberSuffix As String = String.Empty
            Dim FullAttendanceValue As String = String.Empty
            Dim MemberSql As String = String.Empty


            Using MemberConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            MemberConnection.Open()
            ' Filtering on both customer and event keeps rows of other customers that share the
            ' same event ID out of the list.
            MemberSql = "SELECT  AttendanceLink.MemberInformation_MemberID, MemberInformation.LastName, MemberInformation.FirstName, 
                                MemberInformation.MI, MemberInformation.Suffix, MemberInformation.IDNumber, AttendanceLink.Customers_CustomerID, AttendanceLink.AttendanceID, AttendanceLink.AttendanceID, AttendanceLink.Attendance_EventID 
                                FROM  AttendanceLink 
                                INNER JOIN MemberInformation ON AttendanceLink.MemberInformation_MemberID = MemberInformation.MemberID
                                WHERE AttendanceLink.Customers_CustomerID = @CustomerID AND AttendanceLink.Attendance_EventID = @EventID
                                ORDER BY MemberInformation.LastName, MemberInformation.FirstName"

            Dim cmd As New MySqlCommand(MemberSql, MemberConnection)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmd.Parameters.AddWithValue("@EventID", GlobalEventID)
            Dim MemberReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If MemberReader.HasRows Then
                Do While MemberReader.Read

                    IDNumber = MemberReader("IDNumber").ToString
                    MemberLastName = MemberReader("LastName").ToString
                    MemberFirstName = MemberReader("FirstName").ToString
                    MemberMI = MemberReader("MI").ToString
                    MemberSuffix = MemberReader("Suffix").ToString
                    ' This assigns the local declared above, which hides the field of the same
                    ' name, so loading does not change the GlobalMemberID field.
                    GlobalMemberID = MemberReader("MemberInformation_MemberID").ToString

                    FullAttendanceValue = IDNumber & "  " & MemberLastName & ", " & MemberFirstName & " " & MemberMI & " " & MemberSuffix
                    EventAttendanceListBox.Items.Add(FullAttendanceValue)

                    Try
                        ' IndexOf returns -1 when the attendee is not in the member list, for
                        ' example when their status is outside the filter; RemoveAt(-1) then
                        ' throws, and the empty Catch ignores it so the loop continues.
                        MemberListBox.Items.RemoveAt(MemberListBox.Items.IndexOf(FullAttendanceValue))
                    Catch

                    End Try

                Loop
            End If
            MemberReader.Close()
            MemberConnection.Close()
            cmd.Dispose()
            MemberConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Event Attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Callers must set the idNumber field first; the only result is written to the GlobalMemberID
    ''' field, which the calling handler then reads.
    ''' </summary>
    Private Sub LookUpGlobalMemberIdNumber()

        'COMMENT LOOK UP MEMBER ID NUMBER
        ' This routine looks up the GlobalMemberId using the IDNumber that was selected from the list.
        ' This is done to protect from members with the same account number from different locals
        GlobalMemberID = String.Empty
        Try
            Dim connection As New MySqlConnection(MysqlDatabaseConnectionString)
            connection.Open()
            Dim sql As String = "SELECT MemberID FROM MemberInformation WHERE " _
                                & "Customers_CustomerID = @CustomerID AND " _
                                & "IDnumber = @IDNumber"
            Dim cmd As New MySqlCommand(sql, connection)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmd.Parameters.AddWithValue("@IDNumber", idNumber)
            Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                Do While reader.Read
                    GlobalMemberID = reader("MemberID").ToString
                Loop
            End If
            reader.Close()
            connection.Close()
            cmd.Dispose()
            connection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' The item is added to the attendance list before anything is parsed or saved, so the list
    ''' shows the move even when a later step stops.
    ''' </summary>
    Private Sub MemberListBox_DoubleClick(sender As Object, e As EventArgs) Handles MemberListBox.DoubleClick
        'COMMENT DOUBLECLICK NEW MEMBER

        'THE CODE BELOW REMOVES A MEMBER FROM THE MEMBER LIST AND PLACES
        ' THAT MEMBER INTO THE LIST OF ATTENDEES
        Try
            Dim selectedName As String = String.Empty
            Dim EasternNow As DateTime = Now

            'This if statement triggers if something has been selected from the memberlistbox
            If Not MemberListBox.SelectedItem = Nothing Then

                selectedName = CType(MemberListBox.SelectedItem, String)
                EventAttendanceListBox.Items.Add(selectedName)
                Dim selectedMemberString As String = CStr(MemberListBox.SelectedItem)
                ' Items of ten characters or fewer, or with no space, skip parsing, removal and
                ' the database write.
                If Not selectedMemberString.Length <= 10 Then

                    If selectedMemberString.Contains(" ") Then


                        ' The ID is everything before the first space; for "1234  Smith, John A
                        ' Jr", indx is 4 and Mid(s, 1, 4) gives "1234". An ID containing a space
                        ' would be cut short here.
                        Dim indx As Integer = selectedMemberString.IndexOf(" ")
                        idNumber = Mid(selectedMemberString, 1, indx).Trim

                        ' SelectedIndex is read before any other change to MemberListBox, so it
                        ' still points at the double-clicked item.
                        MemberListBox.Items.RemoveAt(MemberListBox.SelectedIndex)


                        ' This sets the GlobalMemberID field that the duplicate check and the
                        ' insert below use. If no row matches, the field is left empty. If several
                        ' rows match, the last one read wins.
                        LookUpGlobalMemberIdNumber()

                        'This SQL Statement checks to make sure a member cannot be inserted twice
                        Try

                            Dim connection As New MySqlConnection(MysqlDatabaseConnectionString)
                            connection.Open()
                            Dim sql As String = "SELECT AttendanceID FROM AttendanceLink WHERE " _
                                                   & "Customers_CustomerID = @CustomerID AND " _
                                                   & "MemberInformation_MemberID = @MemberID AND " _
                                                   & "AttendanceLink.Attendance_EventID = @EventID"
                            Dim cmd As New MySqlCommand(sql, connection)
                            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                            cmd.Parameters.AddWithValue("@MemberID", GlobalMemberID)
                            cmd.Parameters.AddWithValue("@EventID", GlobalEventID)
                            Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                            ' An existing row for this customer, member and event ends the handler
                            ' before the insert.
                            If reader.HasRows Then
                                reader.Close()
                                Exit Sub
                            End If

                            cmd.Dispose()
                            connection.Dispose()
                        Catch ex As Exception
                            MessageBox.Show(ex.Message, "Error checking attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                        ' CInt throws on an empty GlobalMemberID, such as when the lookup found no
                        ' match, and the outer Catch reports it. The timestamp is the local clock
                        ' time taken at the start of the handler.
                        AttendanceLinkTableAdapter.InsertAttendance(CInt(GlobalEventID), CInt(GlobalCustomerID), CInt(GlobalMemberID), idNumber, EventHours, EasternNow, UserName)
                    End If

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Adding Member Attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the add handler: it moves the item back to the member list, then deletes the
    ''' AttendanceLink row for this event, member and customer. No existence check is made before
    ''' the delete.
    ''' </summary>
    Private Sub EventAttendanceListBox_DoubleClick(sender As Object, e As EventArgs) Handles EventAttendanceListBox.DoubleClick
        Try
            Dim selectedName As String = String.Empty

            'This if statement triggers if something has been selected from the eventattendancelistbox
            If Not EventAttendanceListBox.SelectedItem = Nothing Then

                selectedName = CType(EventAttendanceListBox.SelectedItem, String)
                MemberListBox.Items.Add(selectedName)
                Dim selectedMemberString As String = CStr(EventAttendanceListBox.SelectedItem)
                If Not selectedMemberString.Length <= 10 Then

                    If selectedMemberString.Contains(" ") Then


                        Dim indx As Integer = selectedMemberString.IndexOf(" ")
                        idNumber = Mid(selectedMemberString, 1, indx).Trim

                        EventAttendanceListBox.Items.RemoveAt(EventAttendanceListBox.SelectedIndex)


                        LookUpGlobalMemberIdNumber()
                        ' As with the insert, an empty GlobalMemberID makes CInt throw, and the
                        ' outer Catch shows the error.
                        AttendanceLinkTableAdapter.DeleteAttendanceByMemberId(CInt(GlobalEventID), CInt(GlobalMemberID), CInt(GlobalCustomerID))
                    End If

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Deleting Member Attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Attendance is already written on each double-click, so closing is all this button needs to
    ''' do; the Closing handler then refreshes the event form.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Refreshes frmEventAttendance only if its window handle exists: it reloads that event's
    ''' AttendanceLink rows into its dataset, sets both attendance totals from the grid row count,
    ''' saves the event and shows it again.
    ''' </summary>
    Private Sub frm_Closing(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            If frmEventAttendance.IsHandleCreated Then
                frmEventAttendance.AttendanceLinkTableAdapter.FillByEventID(frmEventAttendance.DataDemonDataSet.AttendanceLink, CInt(GlobalCustomerID), CInt(frmEventAttendance.EventIDTextBox.Text))
                ' The totals come from the refreshed grid, so they count rows as stored, not the
                ' items in this form's lists.
                frmEventAttendance.TotalAttendanceValueLabel.Text = frmEventAttendance.TblAttendanceLinkDataGridView.RowCount.ToString
                frmEventAttendance.TotalAttendanceNumericUpDown.Value = frmEventAttendance.TblAttendanceLinkDataGridView.RowCount

                frmEventAttendance.SaveEvent()
                Me.Cursor = Cursors.Default
                frmEventAttendance.Show()
            End If
            ' An error anywhere in the refresh jumps to the empty Catch, so Dispose is skipped
            ' silently in that case.
            Me.Dispose()
        Catch

        End Try
    End Sub
End Class
