' Assigns members to apparatus for the incident open on another screen, and writes each assignment
' or removal to the IncidentAttendance table as soon as it is made. On load it takes the incident
' ID from whichever incident screen has a handle. It then fills the member, apparatus and position
' lists and rebuilds the tree from stored attendance, taking out of the lists whatever is already
' in the tree. Double-clicks move apparatus and members between the lists and the tree, and the
' member moves insert or delete rows. LoadTreeApparatus and LoadIncidentAttendance talk through
' the ApparatusName and ApparatusIndex fields, and LookUpGlobalMemberIdNumber reads idNumber and
' writes GlobalMemberID, so those fields must be set before each call.
Imports MySql.Data.MySqlClient

Public Class frmIncidentAttendance
    ''' <summary>
    ''' These initializers copy login values when the form object is created; Load reads the
    ''' customer ID and user name again, but the connection string is only read here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend UserName As String = frmLogin.UserNameComboBox.Text
    Friend GlobalIncidentID As String = String.Empty
    Friend GlobalIncidentNumber As String = String.Empty
    ''' <summary>
    ''' Position among the tree's top-level nodes that LoadIncidentAttendance adds member nodes
    ''' under; LoadTreeApparatus resets it to 0 and advances it once per apparatus node it adds.
    ''' </summary>
    Friend ApparatusIndex As Integer = 0
    Friend ApparatusName As String = String.Empty
    ''' <summary>
    ''' The text before the first space of a member entry, for example "1234" from "1234  Smith,
    ''' John A Jr"; it is set just before each lookup.
    ''' </summary>
    Friend idNumber As String = String.Empty
    ''' <summary>
    ''' Result of LookUpGlobalMemberIdNumber, used as the member key for inserts and deletes; it is
    ''' empty when the lookup finds no row or fails.
    ''' </summary>
    Friend GlobalMemberID As String = String.Empty

    Private Sub frmIncidentAttendance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Read again here because the field initializers ran when the form object was created,
            ' not when it is shown.
            GlobalCustomerID = frmLogin.GlobalCustomerID
            UserName = frmLogin.UserNameComboBox.Text
            ApparatusIndex = 0
            ' The incident ID and number come from the incident screen that is open; the NERIS one wins
            ' when both are.
            If frmIncidents.IsHandleCreated = True Then
                GlobalIncidentID = frmIncidents.CurrentSelectedIncident
                GlobalIncidentNumber = frmIncidents.IncidentNFIRSTextBox.Text
            End If
            If frmNERIS_Incidents.IsHandleCreated = True Then
                GlobalIncidentID = frmNERIS_Incidents.CurrentSelectedIncident
                GlobalIncidentNumber = frmNERIS_Incidents.NerisIncidentIDTextBox.Text
            End If
            ' Order matters: the member and apparatus lists must be filled before
            ' LoadTreeApparatus, because tree loading removes attending members and used apparatus
            ' from those lists; run the other way round, entries would show in both places.
            LoadMembers()
            LoadApparatus()
            LoadPossitions()
            LoadTreeApparatus()
            lblIncidentNumber.Text = "Incident: " & GlobalIncidentNumber
            ' LoadPossitions always puts "<Auto>" at index 0, even when its query fails, so this
            ' index is valid and the default role is automatic.
            PossitionListBox.SelectedIndex = 0
        Catch
        End Try
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Keeps every node expanded on each tick, including member nodes added after the last
        ' explicit ExpandAll.
        IncidentAttendanceTreeView.ExpandAll()
    End Sub


    ''' <summary>
    ''' Moves an apparatus from the list into the tree as a new top-level node. Nothing is written
    ''' to the database here: an apparatus is stored only as the ApparatusName of its members'
    ''' attendance rows, so one with no members is gone the next time the tree is rebuilt.
    ''' </summary>
    Private Sub ApparatusListBox_DoubleClick(sender As Object, e As EventArgs) Handles ApparatusListBox.DoubleClick
        Try
            If Not ApparatusListBox.SelectedItem = Nothing Then ' just in case something goes really wrong in the tree

                IncidentAttendanceTreeView.Nodes.Add(ApparatusListBox.SelectedItem)
                IncidentAttendanceTreeView.ExpandAll()

                ' The item is removed after it is copied into the tree, while SelectedIndex still
                ' points at it.
                ApparatusListBox.Items.RemoveAt(ApparatusListBox.SelectedIndex)

                ' New top-level nodes are added at the end, so the last node is the one just
                ' added; selecting it lets the next member double-click land under it.
                IncidentAttendanceTreeView.SelectedNode = IncidentAttendanceTreeView.Nodes(IncidentAttendanceTreeView.Nodes.Count - 1)
                ' Resets the role choice to "<Auto>" for the new apparatus.
                PossitionListBox.SelectedIndex = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reading FullPath throws when no tree node is selected, and that exception is what triggers
    ''' the warning and early exit.
    ''' </summary>
    Private Sub MemberListBox_DoubleClick(sender As Object, e As EventArgs) Handles MemberListBox.DoubleClick
        Try
            Dim Path As String = IncidentAttendanceTreeView.SelectedNode.FullPath
        Catch
            MessageBox.Show("You need to select apparatus in the tree when adding members", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try

        Try
            Dim MemberWithID As String = String.Empty
            Dim MemberWithRole As String = String.Empty
            Dim NodeCount As Integer = 0 ' for driver/crew
            ' The role chosen here decides both the prefix shown in the tree and the Position
            ' value saved with the attendance row.
            Dim PossitionSelectedItem As String = PossitionListBox.SelectedItem ' for roles
            Dim CurrentDateAndTime As DateTime = Now

            If Not MemberListBox.SelectedItem = Nothing Then
                ' A path containing the tree's "\" separator means a member node is selected, not
                ' a top-level apparatus, and members may only be added under apparatus.
                If (IncidentAttendanceTreeView.SelectedNode.FullPath.Contains("\")) = True Then
                    MessageBox.Show("You need to select apparatus in the tree when adding members", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    Dim Path As String = IncidentAttendanceTreeView.SelectedNode.FullPath
                    Dim UpperPath As String = Path.ToUpper
                    ' Chief, station, stand-by and personal vehicle nodes get no automatic role:
                    ' "<Auto>" acts like "<None>", so for "STATION" with "<Auto>" the node text is
                    ' the bare member entry and the saved role is empty.
                    If UpperPath.Contains("CHIEF") Then
                        If PossitionSelectedItem = "<Auto>" Or PossitionSelectedItem = "<None>" Then
                            MemberWithID = MemberListBox.SelectedItem
                            MemberWithRole = ""
                        Else
                            MemberWithID = "(" & PossitionSelectedItem & ") " & MemberListBox.SelectedItem
                            MemberWithRole = PossitionSelectedItem
                        End If
                    ElseIf UpperPath.Contains("STATION") Or UpperPath.Contains("STAND-BY") Then
                        If PossitionSelectedItem = "<Auto>" Or PossitionSelectedItem = "<None>" Then
                            MemberWithID = MemberListBox.SelectedItem
                            MemberWithRole = ""
                        Else
                            MemberWithID = "(" & PossitionSelectedItem & ") " & MemberListBox.SelectedItem
                            MemberWithRole = PossitionSelectedItem
                        End If
                    ElseIf UpperPath.Contains("PERSONAL") Or UpperPath.Contains("POV") Or UpperPath.Contains("PRIVATE") Then
                        If PossitionSelectedItem = "<Auto>" Or PossitionSelectedItem = "<None>" Then
                            MemberWithID = MemberListBox.SelectedItem
                            MemberWithRole = ""
                        Else
                            MemberWithID = "(" & PossitionSelectedItem & ") " & MemberListBox.SelectedItem
                            MemberWithRole = PossitionSelectedItem
                        End If
                    Else
                        ' For any other apparatus, "<Auto>" picks a role from the number of
                        ' members already under the node. The first block gives Driver, and the
                        ' NodeCount blocks below replace it: with 0 the new member is "(Driver)",
                        ' with 1 "(Officer)", and with 2 or more "(Crew)".
                        NodeCount = IncidentAttendanceTreeView.SelectedNode.Nodes.Count
                        If PossitionSelectedItem = "<None>" Then
                            MemberWithID = MemberListBox.SelectedItem
                            MemberWithRole = ""
                        ElseIf PossitionSelectedItem = "<Auto>" Then
                            If NodeCount = 0 Then
                                ' The padding after the role is removed by Trim when the node is
                                ' later double-clicked and parsed back into a member entry.
                                MemberWithID = "(Driver)   " & MemberListBox.SelectedItem
                            End If
                            MemberWithRole = "Driver"
                        Else
                            MemberWithID = "(" & PossitionSelectedItem & ") " & MemberListBox.SelectedItem
                            MemberWithRole = PossitionSelectedItem
                        End If

                        ' Overrides the first block when one member is already present, so the
                        ' second member added with "<Auto>" becomes Officer.
                        If NodeCount = 1 Then
                            If PossitionSelectedItem = "<None>" Then
                                MemberWithID = MemberListBox.SelectedItem
                                MemberWithRole = ""
                            ElseIf PossitionSelectedItem = "<Auto>" Then
                                MemberWithID = "(Officer)  " & MemberListBox.SelectedItem
                                MemberWithRole = "Officer"
                            Else
                                MemberWithID = "(" & PossitionSelectedItem & ") " & MemberListBox.SelectedItem
                                MemberWithRole = PossitionSelectedItem
                            End If
                        End If

                        ' From the third member on, "<Auto>" gives Crew; an engine with two
                        ' members gets "(Crew)    1234  Smith, John" and role "Crew".
                        If NodeCount >= 2 Then
                            If PossitionSelectedItem = "<None>" Then
                                MemberWithID = MemberListBox.SelectedItem
                                MemberWithRole = ""
                            ElseIf PossitionSelectedItem = "<Auto>" Then
                                MemberWithID = "(Crew)    " & MemberListBox.SelectedItem
                                MemberWithRole = "Crew"
                            Else
                                MemberWithID = "(" & PossitionSelectedItem & ") " & MemberListBox.SelectedItem
                                MemberWithRole = PossitionSelectedItem
                            End If
                        End If
                    End If
                    ' The selected node was checked above to be top-level, so its Index is its
                    ' position in the root Nodes collection.
                    IncidentAttendanceTreeView.Nodes(IncidentAttendanceTreeView.SelectedNode.Index).Nodes.Add(MemberWithID)
                    IncidentAttendanceTreeView.ExpandAll()

                    ' Update DB
                    Try
                        Dim SelectedMember As String = MemberListBox.SelectedItem

                        ' Entries of 10 characters or fewer are neither removed from the list nor
                        ' saved, though the tree node above has already been added.
                        If SelectedMember.Length > 10 Then
                            If SelectedMember.Contains(" ") Then
                                ' Member entries start with the ID number followed by two spaces,
                                ' as LoadMembers builds them, so the text before the first space
                                ' is the ID number.
                                Dim Space As Integer = SelectedMember.IndexOf(" ")
                                idNumber = Mid(SelectedMember, 1, Space).Trim
                                ' The entry leaves the list before the duplicate check, so an exit
                                ' on a duplicate still removes it from the list.
                                MemberListBox.Items.RemoveAt(MemberListBox.SelectedIndex)

                                ' Turns idNumber into GlobalMemberID, which the duplicate check
                                ' and the insert both use.
                                LookUpGlobalMemberIdNumber()

                                ' Check to see if member is already attending - just in case
                                Try
                                    Dim ConnectionMain As New MySqlConnection(MysqlDatabaseConnectionString)
                                    Dim CommandMain As MySqlCommand
                                    ConnectionMain.Open()
                                    Dim MainSelectQuery As String = String.Empty ' options for all members 
                                    ' The incident key column depends on which incident screen is
                                    ' open. If neither has a handle the query stays empty, the
                                    ' command fails into the catch below, and the guarded inserts
                                    ' below do nothing.
                                    If frmIncidents.IsHandleCreated = True Then
                                        MainSelectQuery = "SELECT IncidentAttendanceID FROM IncidentAttendance WHERE Customers_CustomerID = @CustomerID AND MemberInformation_MemberID = @MemberID AND Incidents_IncidentID = @IncidentID"
                                    End If

                                    If frmNERIS_Incidents.IsHandleCreated = True Then
                                        MainSelectQuery = "SELECT IncidentAttendanceID FROM IncidentAttendance WHERE Customers_CustomerID = @CustomerID AND MemberInformation_MemberID = @MemberID AND NERIS_core_mod_incident_IncidentID = @IncidentID"
                                    End If
                                    CommandMain = New MySqlCommand(MainSelectQuery, ConnectionMain) ' get values from the member information table
                                    CommandMain.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                                    CommandMain.Parameters.AddWithValue("@MemberID", GlobalMemberID)
                                    CommandMain.Parameters.AddWithValue("@IncidentID", GlobalIncidentID)
                                    ' With CloseConnection, closing this reader also closes the
                                    ' connection.
                                    Dim AttendanceReaderMain As MySqlDataReader = CommandMain.ExecuteReader(CommandBehavior.CloseConnection)

                                    ' An existing row for this member and incident ends the
                                    ' handler without inserting.
                                    If AttendanceReaderMain.HasRows Then ' just in case
                                        AttendanceReaderMain.Close()
                                        Exit Sub
                                    End If

                                    CommandMain.Dispose()
                                    ConnectionMain.Dispose()
                                Catch ex As Exception
                                    ' After a failed check, execution goes on to the insert.
                                    MessageBox.Show(ex.Message, "Error checking attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                End Try


                                If frmIncidents.IsHandleCreated = True Then ' need to move to incident form and add by incident number
                                    ' Path is the selected apparatus node's text and is saved as
                                    ' the apparatus name; the time saved is the one captured when
                                    ' the double-click began.
                                    IncidentAttendanceTableAdapter.InsertIncidentAttendance(GlobalIncidentID, GlobalCustomerID, GlobalMemberID, idNumber, Path, MemberWithRole, UserName, 0, CurrentDateAndTime, GlobalIncidentNumber)
                                End If
                                If frmNERIS_Incidents.IsHandleCreated = True Then ' need to move to NERIS form and add by incident number
                                    IncidentAttendanceTableAdapter.Insert_NERIS_IncidentAttendance(GlobalIncidentID, GlobalCustomerID, GlobalMemberID, idNumber, Path, MemberWithRole, UserName, 0, CurrentDateAndTime, GlobalIncidentNumber)

                                End If
                            End If
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Error saving attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If

            End If
        Catch ex As Exception
            MessageBox.Show("You need to select apparatus in the tree when adding members", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub
    ''' <summary>
    ''' Double-clicking a member node returns the member to the list and deletes the attendance row.
    ''' Double-clicking an apparatus node returns it to the apparatus list, but only when it has no
    ''' members.
    ''' </summary>
    Private Sub IncidentAttendanceTreeView_DoubleClick(sender As Object, e As EventArgs) Handles IncidentAttendanceTreeView.DoubleClick
        Try
            Dim MemberID As String = String.Empty
            ' When no node is selected, reading Text throws and the catch at the end shows the
            ' error.
            If IncidentAttendanceTreeView.SelectedNode.Text = Nothing Then
                ' do nothing
            Else
                If (IncidentAttendanceTreeView.SelectedNode.FullPath.Contains("\")) = True Then
                    Dim Str As String = IncidentAttendanceTreeView.SelectedNode.Text
                    ' Node texts of 10 characters or fewer are left in place; MemberID then stays
                    ' empty, so the space check below exits without deleting anything.
                    If Str.Length > 10 Then ' cause if not false positive
                        If Str.Contains(")") Then
                            Dim BrackIndex As Integer = Str.IndexOf(")")
                            ' Removes the role prefix. For "(Officer)  1234  Smith, John", ")" is
                            ' at index 8, so Mid starts at position 11 and Trim leaves "1234
                            ' Smith, John", matching the list entry format.
                            MemberID = Mid(Str, BrackIndex + 3, Str.Length - BrackIndex).Trim
                            ' The member goes back at the end of the list, outside the sort order,
                            ' until LoadMembers runs again.
                            MemberListBox.Items.Add(MemberID)
                            IncidentAttendanceTreeView.SelectedNode.Remove()
                        Else
                            MemberID = Str
                            MemberListBox.Items.Add(Str)
                            IncidentAttendanceTreeView.SelectedNode.Remove()
                        End If

                    End If
                    ' delete member from database
                    If MemberID.Contains(" ") Then
                        ' Same ID number extraction as when adding, so the lookup finds the same
                        ' member row.
                        Dim Space As Integer = MemberID.IndexOf(" ")
                        idNumber = Mid(MemberID, 1, Space).Trim
                        LookUpGlobalMemberIdNumber()
                    Else
                        Exit Sub
                    End If
                    If frmIncidents.IsHandleCreated = True Then
                        ' The delete is keyed by incident, customer and member ID only, not by
                        ' apparatus name.
                        IncidentAttendanceTableAdapter.DeleteIncidentAttendance(GlobalIncidentID, GlobalCustomerID, GlobalMemberID)

                    End If
                    If frmNERIS_Incidents.IsHandleCreated = True Then
                        IncidentAttendanceTableAdapter.Delete_NERIS_IncidentAttendance(GlobalIncidentID, GlobalCustomerID, GlobalMemberID)

                    End If
                Else
                    ' An apparatus with member nodes must be emptied first, one member at a time.
                    If IncidentAttendanceTreeView.SelectedNode.Nodes.Count > 0 Then
                        MessageBox.Show("You can't delete apparatus with members", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Else
                        ' An empty apparatus has no rows to delete, so it only returns to the
                        ' list.
                        ApparatusListBox.Items.Add(IncidentAttendanceTreeView.SelectedNode.Text)
                        IncidentAttendanceTreeView.SelectedNode.Remove()
                    End If

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Deleting Member Attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the member key for the ID number in idNumber, within the current customer.
    ''' </summary>
    Private Sub LookUpGlobalMemberIdNumber()
        ' Cleared first so that a failed or empty lookup cannot leave the previous member's ID in
        ' place.
        GlobalMemberID = String.Empty
        Try
            Dim Connection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim Command As MySqlCommand
            Connection.Open()
            Dim SelectQuery As String = "SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDNumber"
            Command = New MySqlCommand(SelectQuery, Connection) ' get values from the member information table
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@IDNumber", idNumber)
            Dim NewReader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If NewReader.HasRows Then
                While NewReader.Read
                    ' If several rows match, the last one read wins. If none match, GlobalMemberID
                    ' is left empty.
                    GlobalMemberID = NewReader.Item("MemberID").ToString
                End While
            End If
            NewReader.Close()
            Connection.Close()
            Command.Dispose()
            Connection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub MemberOrderCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles MemberOrderCheckBox.CheckedChanged
        Try
            ' The member list is refilled in full, including attending members, so the tree must
            ' be rebuilt to remove them again. Apparatus nodes with no members are lost in the
            ' rebuild because they exist only in the tree.
            LoadMembers()
            LoadTreeApparatus()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fills the member list with members whose status is one of the four listed, for the current
    ''' customer only.
    ''' </summary>
    Public Sub LoadMembers()
        Try
            Me.MemberListBox.Items.Clear()
            Dim MemberIDNumber As String = String.Empty
            Dim MemberLastName As String = String.Empty
            Dim MemberFirstName As String = String.Empty
            Dim MemberMI As String = String.Empty
            Dim MemberSuffix As String = String.Empty
            Dim MemberGlobal As String = String.Empty
            Dim SelectQuery As String = String.Empty

            Dim ConnectionMain As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim CommandMain As MySqlCommand
            ConnectionMain.Open()
            ' Checked orders by ID number; unchecked orders by last name and then first name.
            If MemberOrderCheckBox.Checked = False Then ' options for all members 
                SelectQuery = "SELECT IDNumber,LastName, FirstName, MI, Suffix  FROM MemberInformation WHERE Customers_CustomerID = @CustomerID  AND (Status = 'ACTIVE'  OR Status = 'PROBATIONARY'  OR Status = 'MUTUAL AID' OR  Status = 'CAREER') ORDER BY LastName, FirstName"
            Else
                SelectQuery = "SELECT IDNumber,LastName, FirstName, MI, Suffix  FROM MemberInformation WHERE Customers_CustomerID = @CustomerID  AND (Status = 'ACTIVE'  OR Status = 'PROBATIONARY'  OR Status = 'MUTUAL AID' OR  Status = 'CAREER') ORDER BY IDNumber"
            End If

            CommandMain = New MySqlCommand(SelectQuery, ConnectionMain) ' get values from the member information table
            CommandMain.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim ReaderMain As MySqlDataReader = CommandMain.ExecuteReader(CommandBehavior.CloseConnection)

            If ReaderMain.HasRows Then
                While ReaderMain.Read
                    MemberIDNumber = ReaderMain.Item("IDNumber").ToString
                    MemberLastName = ReaderMain.Item("LastName").ToString
                    MemberFirstName = ReaderMain.Item("FirstName").ToString
                    MemberMI = ReaderMain.Item("MI").ToString
                    MemberSuffix = ReaderMain.Item("Suffix").ToString
                    ' This format must match the string built in LoadIncidentAttendance exactly,
                    ' because that string is used to find and remove attending members. The
                    ' parsing elsewhere also relies on the ID number coming before the first
                    ' space.
                    MemberListBox.Items.Add(MemberIDNumber + "  " + MemberLastName + ", " + MemberFirstName + " " + MemberMI + " " + MemberSuffix)
                End While
            End If
            ReaderMain.Close()
            ConnectionMain.Close()

            CommandMain.Dispose()
            ConnectionMain.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the apparatus list with the customer's NERIS unit names in name order, then appends
    ''' "STATION" as the last entry.
    ''' </summary>
    Public Sub LoadApparatus()
        Try
            Me.ApparatusListBox.Items.Clear()
            Dim Connection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim Command As MySqlCommand
            Connection.Open()

            Dim SelectQuery As String = "SELECT unit_name FROM NERIS_Unit WHERE Customers_CustomerID = @CustomerID ORDER BY unit_name"

            Command = New MySqlCommand(SelectQuery, Connection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                While Reader.Read
                    ApparatusListBox.Items.Add(Reader.Item("unit_name").ToString)
                End While
            End If
            Reader.Close()
            Connection.Close()

            Command.Dispose()
            Connection.Dispose()
            ' "STATION" is added only when the query succeeds, since an earlier exception skips
            ' this line.
            ApparatusListBox.Items.Add("STATION")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading apparatus", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the role list: "&lt;Auto&gt;" and "&lt;None&gt;" come first, followed by the
    ''' customer's positions in alphabetical order.
    ''' </summary>
    Public Sub LoadPossitions()
        Try
            Me.PossitionListBox.Items.Clear()
            ' Added before any database access, so both entries are there even when the query
            ' below fails.
            PossitionListBox.Items.Add("<Auto>")
            PossitionListBox.Items.Add("<None>")
            Dim Connection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim Command As MySqlCommand
            Connection.Open()
            Dim SelectQuery As String = "SELECT Possition FROM PossitionList WHERE Customers_CustomerID = @CustomerID ORDER BY Possition"
            Command = New MySqlCommand(SelectQuery, Connection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                While Reader.Read
                    PossitionListBox.Items.Add(Reader.Item("Possition").ToString)
                End While
            End If
            Reader.Close()
            Connection.Close()
            Command.Dispose()
            Connection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading possitions", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the tree from stored attendance, with one top-level node for each distinct
    ''' apparatus name. Member nodes are loaded under each node before the next one is added.
    ''' </summary>
    Public Sub LoadTreeApparatus()

        Try
            ' Nodes are appended in read order, so the counter matches the position of the node
            ' just added as long as it starts at 0 here.
            ApparatusIndex = 0
            Me.IncidentAttendanceTreeView.Nodes.Clear()
            Dim Connection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim Command As MySqlCommand
            Connection.Open()

            Dim SelectQuery As String = String.Empty
            If frmIncidents.IsHandleCreated = True Then
                SelectQuery = "SELECT DISTINCT ApparatusName FROM IncidentAttendance WHERE Customers_CustomerID = @CustomerID AND Incidents_IncidentID = @IncidentID ORDER BY ApparatusName"
            End If
            If frmNERIS_Incidents.IsHandleCreated = True Then
                SelectQuery = "SELECT DISTINCT ApparatusName FROM IncidentAttendance WHERE Customers_CustomerID = @CustomerID AND IncidentAttendance. NERIS_core_mod_incident_IncidentID = @IncidentID ORDER BY ApparatusName"
            End If
            Command = New MySqlCommand(SelectQuery, Connection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@IncidentID", GlobalIncidentID)
            Dim Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                While Reader.Read
                    ApparatusName = Reader.Item("ApparatusName").ToString
                    ' A blank name is shown as "NO APPARATUS SELECTED", but ApparatusName stays
                    ' blank, so the member query still matches the blank-named rows.
                    If ApparatusName = "" Then ' handles blank name
                        IncidentAttendanceTreeView.Nodes.Add("NO APPARATUS SELECTED")
                    Else
                        IncidentAttendanceTreeView.Nodes.Add(ApparatusName)
                    End If

                    ' Called while ApparatusName and ApparatusIndex still describe the node just
                    ' added; it uses its own connection while this reader is still open.
                    LoadIncidentAttendance()
                    Try
                        ' IndexOf returns -1 when the name is not in the list, for example a blank
                        ' name or one not among the NERIS units. RemoveAt(-1) then throws, and the
                        ' empty catch ignores it.
                        ApparatusListBox.Items.RemoveAt(ApparatusListBox.Items.IndexOf(ApparatusName))
                    Catch ex As Exception
                    End Try
                    ApparatusIndex += 1
                End While
            End If
            Reader.Close()
            Connection.Close()
            Command.Dispose()
            Connection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading Incident Apparatus", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Adds the attending members of apparatus ApparatusName as children of tree node
    ''' ApparatusIndex, in IncidentAttendanceID order, and removes each one from the member list.
    ''' </summary>
    Public Sub LoadIncidentAttendance()
        Try
            Dim MemberIDNumber As String = String.Empty
            Dim MemberLastName As String = String.Empty
            Dim MemberFirstName As String = String.Empty
            Dim MemberMI As String = String.Empty
            Dim MemberSuffix As String = String.Empty
            Dim MemberGlobal As String = String.Empty
            Dim MemberID As String = String.Empty
            Dim Position As String = String.Empty
            Dim MemberListBoxStr As String = String.Empty
            Dim MemberTreeStr As String = String.Empty

            Dim Connection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim Command As MySqlCommand
            Connection.Open()
            Dim SelectQuery As String = String.Empty
            If frmIncidents.IsHandleCreated = True Then
                SelectQuery = "SELECT IncidentAttendance.Position, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI, MemberInformation.Suffix, MemberInformation.IDNumber, IncidentAttendance.MemberInformation_MemberID
                         FROM IncidentAttendance INNER JOIN MemberInformation ON IncidentAttendance.MemberInformation_MemberID = MemberInformation.MemberID
                         WHERE IncidentAttendance.Customers_CustomerID = @CustomerID AND IncidentAttendance.Incidents_IncidentID = @IncidentID AND IncidentAttendance.ApparatusName = @ApparatusName
                         ORDER BY IncidentAttendance.IncidentAttendanceID"
            End If
            If frmNERIS_Incidents.IsHandleCreated = True Then

                SelectQuery = "SELECT IncidentAttendance.ApparatusName, IncidentAttendance.Position, IncidentAttendance.MemberInformation_MemberID, IncidentAttendance.IncidentNumber, MemberInformation.LastName, MemberInformation.FirstName, 
                         MemberInformation.MI, MemberInformation.Suffix, MemberInformation.IDNumber, IncidentAttendance.Customers_CustomerID, IncidentAttendance.IncidentAttendanceID, IncidentAttendance.Incidents_IncidentID 
                         FROM IncidentAttendance INNER JOIN
                         MemberInformation ON IncidentAttendance.MemberInformation_MemberID = MemberInformation.MemberID
                         WHERE IncidentAttendance.Customers_CustomerID = @CustomerID   AND IncidentAttendance.NERIS_core_mod_incident_IncidentID = @IncidentID AND IncidentAttendance.ApparatusName = @ApparatusName
                         ORDER BY IncidentAttendance.IncidentAttendanceID"
            End If

            Command = New MySqlCommand(SelectQuery, Connection) ' get values from the incident attendance table
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@IncidentID", GlobalIncidentID)
            ' The apparatus name filter relies on LoadTreeApparatus having set the field for the
            ' node being filled.
            Command.Parameters.AddWithValue("@ApparatusName", ApparatusName)
            Dim Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                While Reader.Read
                    Position = Reader.Item("Position").ToString ' used as a role in the system
                    MemberIDNumber = Reader.Item("IDNumber").ToString
                    MemberLastName = Reader.Item("LastName").ToString
                    MemberFirstName = Reader.Item("FirstName").ToString
                    MemberMI = Reader.Item("MI").ToString
                    MemberSuffix = Reader.Item("Suffix").ToString
                    MemberID = Reader.Item("MemberInformation_MemberID").ToString
                    ' Built in the same format as LoadMembers so the IndexOf below can find the
                    ' matching list entry.
                    MemberListBoxStr = MemberIDNumber + "  " + MemberLastName + ", " + MemberFirstName + " " + MemberMI + " " + MemberSuffix
                    Try
                        If Position = "" Then
                            MemberTreeStr = MemberListBoxStr
                        Else
                            ' A saved role is shown as a bracketed prefix; the tree double-click
                            ' handler strips it through the ")" and Trim.
                            MemberTreeStr = "(" + Position + ")    " + MemberListBoxStr
                        End If
                        IncidentAttendanceTreeView.Nodes(ApparatusIndex).Nodes.Add(MemberTreeStr)
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Error Adding Attendance Node", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                    Try
                        ' Members not in the list, for example those whose status is not among the
                        ' four loaded, give -1 and the exception is ignored.
                        MemberListBox.Items.RemoveAt(MemberListBox.Items.IndexOf(MemberListBoxStr))
                    Catch
                    End Try


                End While
            End If
            Reader.Close()
            Connection.Close()
            Command.Dispose()
            Connection.Dispose()
            IncidentAttendanceTreeView.ExpandAll()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Incident Attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the position editor modally; the role list on this form is refilled only by
    ''' LoadPossitions, which runs on load.
    ''' </summary>
    Private Sub PicPossitionList_Click(sender As Object, e As EventArgs) Handles PicEditPossitionList.Click
        frmPossitionList.ShowDialog()
    End Sub
    Private Sub PicEditPossitionList_Mouse_Enter(sender As Object, e As EventArgs) Handles PicEditPossitionList.MouseEnter
        Try
            ' Shows a border while the pointer is over the picture, as hover feedback.
            PicEditPossitionList.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub
    Private Sub PicEditPossitionList_Mouse_Leave(sender As Object, e As EventArgs) Handles PicEditPossitionList.MouseLeave
        Try
            PicEditPossitionList.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing the form, whether by the save picture or otherwise, refreshes the open incident screen's
    ''' attendance grid and totals (and the NERIS unit times). Each change was already saved when it was made.
    ''' </summary>
    Private Sub frmIncidentAttendance_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If frmIncidents.IsHandleCreated = True Then
                ' Refills the incident screen's attendance table so its grid shows the rows
                ' inserted and deleted here.
                frmIncidents.IncidentAttendanceTableAdapter.FillByMember(frmIncidents.DataDemonDataSet.IncidentAttendance, GlobalCustomerID, GlobalIncidentID)
                frmIncidents.TotalAttendanceValueLabel.Text = frmIncidents.tblAlarmLinkDataGridView.RowCount.ToString
                ' The personnel total is set to the same value as the attendance total.
                frmIncidents.TotalPersonnelValueLabel.Text = frmIncidents.TotalAttendanceValueLabel.Text
            End If
            If frmNERIS_Incidents.IsHandleCreated = True Then
                ' Unit times are updated before the attendance table is refilled and the total
                ' recounted from the grid.
                frmNERIS_Incidents.UpdateUnitTimes()
                frmNERIS_Incidents.IncidentAttendanceTableAdapter.FillByNerisID(frmNERIS_Incidents.DataDemonDataSet.IncidentAttendance, GlobalCustomerID, GlobalIncidentID)

                frmNERIS_Incidents.TotalAttendanceValueLabel.Text = frmNERIS_Incidents.IncidentAttendanceDataGridView.RowCount.ToString
            End If
        Catch
        End Try

    End Sub


End Class
