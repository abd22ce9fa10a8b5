Imports MySql.Data.MySqlClient
Imports System.IO

Partial Public Class frmIncidents
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mutual aid codes are 0 none, 1 received, 2 automatic received, 3 given and 4 automatic
    ''' given. Checking a button raises its handler, which shows or hides the other department's
    ''' fields.
    ''' </summary>
    Public Sub LoadMutualAidRadioButtons()
        ' Any exception while syncing the buttons is swallowed, so a bad value leaves the controls
        ' as they were and does not stop the incident load that calls this method.
        Try
            ' The stored code is compared as text, so only the exact strings "1" to "4" pick a
            ' button; "0", a blank or anything else such as " 1" falls to the Else branch and
            ' selects None.
            If Mutual_Aid_TypeTextBox.Text = "1" Then
                ' Setting Checked raises that button's CheckedChanged handler when the check
                ' actually changes, so the handler can write the same code back into the text box.
                RadioButtonReceived.Checked = True
            ElseIf Mutual_Aid_TypeTextBox.Text = "2" Then
                RadioButtonAutomaticReceived.Checked = True
            ElseIf Mutual_Aid_TypeTextBox.Text = "3" Then
                RadioButtonGiven.Checked = True
            ElseIf Mutual_Aid_TypeTextBox.Text = "4" Then
                RadioButtonAutomaticGiven.Checked = True
            Else
                RadioButtonNone.Checked = True
            End If
            ' Read after the button is set, so it reflects the choice just made: codes 3 and 4
            ' give True, while codes 0, 1 and 2 give False.
            Dim Given As Boolean = RadioButtonGiven.Checked Or RadioButtonAutomaticGiven.Checked
            ' The department number and state fields are shown only for aid given, and hidden
            ' again for every other code.
            Thier_FDID_NumberLabel.Visible = Given
            Thier_FDID_NumberComboBox.Visible = Given
            Mutual_Aid_Thier_StateLabel.Visible = Given
            Mutual_Aid_StateComboBox.Visible = Given
            ' The list editor button also needs IncidentsButtonEdit, so a user without edit rights
            ' sees the other department's fields but not the button that edits their list.
            PicMutualAidList.Visible = Given And IncidentsButtonEdit
        Catch
        End Try
    End Sub

    Private Sub RadioButtonAutomaticGiven_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonAutomaticGiven.CheckedChanged
        ' Errors are ignored so a failed redraw cannot interrupt the user's click.
        Try
            ' The button that loses its check also raises CheckedChanged; only the one that
            ' becomes checked writes a code, and both paths still refresh the tabs.
            If RadioButtonAutomaticGiven.Checked = True Then
                ' Writing the code into the bound text box is what saves the choice with the
                ' incident row on the next UpdateAll.
                Mutual_Aid_TypeTextBox.Text = "4"
                Thier_FDID_NumberLabel.Visible = True
                Thier_FDID_NumberComboBox.Visible = True
                Mutual_Aid_Thier_StateLabel.Visible = True
                Mutual_Aid_StateComboBox.Visible = True
                PicMutualAidList.Visible = True
            End If
            ' Redrawing the tab headers makes IncidentsTabControl_DrawItem recompute which tabs
            ' are highlighted.
            IncidentsTabControl.Refresh()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Transaction codes are 0 new, 1 change, 2 delete and 3 no activity. A blank code is a new
    ''' report.
    ''' </summary>
    Public Sub LoadIncidentTransactionRadioButtons()
        ' Failures are ignored, as in the other button loaders, so the incident still loads if the
        ' buttons cannot be set.
        Try
            ' Each Checked assignment can raise that button's CheckedChanged handler, which writes
            ' its code back and runs RunErrorCheck.
            If Transaction_TypeTextBox.Text = "1" Then
                ChangeIncidentRadioButton.Checked = True
            ElseIf Transaction_TypeTextBox.Text = "2" Then
                DeleteIncidentRadioButton.Checked = True
            ElseIf Transaction_TypeTextBox.Text = "3" Then
                NoCallsThisMonthRadioButton.Checked = True
            Else
                ' A blank, "0" or any unknown code lands here; if New was not already checked, its
                ' handler stores "0", so a blank code can turn into "0" in the row.
                NewIncidentRadioButton.Checked = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' "No activity" marks the month as having no calls: the transaction becomes 3 and the incident
    ''' type the "no calls" entry.
    ''' </summary>
    Private Sub NoCallsThisMonthRadioButton_Click(sender As Object, e As EventArgs) Handles NoCallsThisMonthRadioButton.Click
        ' The Click event is handled instead of CheckedChanged, so this runs only on a user click
        ' and not when LoadIncidentTransactionRadioButtons checks the button in code.
        Try
            ' A click on an already checked button still passes this test and rewrites "3", which
            ' does no harm.
            If NoCallsThisMonthRadioButton.Checked = True Then
                Transaction_TypeTextBox.Text = "3"
                ' The error check is re-run so its results match the new transaction code at once.
                RunErrorCheck()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Mobile property involvement codes are 1 not involved in ignition but burned, 2 involved in
    ''' ignition but did not burn, 3 involved and burned, N none. The mobile property details show
    ''' only when property was involved, and only for fire incidents (1xx).
    ''' </summary>
    Public Sub LoadMobilePropertyRadioButtons()
        ' Errors are ignored so a bad stored value cannot stop the incident load.
        Try
            ' Codes are compared as text; "N", a blank or any other value falls through to None.
            If Mobile_Property_InvolvedTextBox.Text = "1" Then
                NotInvolvedRadioButton.Checked = True
            ElseIf Mobile_Property_InvolvedTextBox.Text = "2" Then
                InvolvedInIgnitionRadioButton.Checked = True
            ElseIf Mobile_Property_InvolvedTextBox.Text = "3" Then
                CausedIgnitionRadioButton.Checked = True
            Else
                ' This is also the state for a new record, whose stored value is blank.
                NoneRadioButton.Checked = True
            End If
            ' Panel16 holds the mobile property details; for example, code "2" shows it and "N"
            ' hides it.
            Panel16.Visible = Not NoneRadioButton.Checked
            ' The label follows the panel so the two are never out of step.
            Label6.Visible = Panel16.Visible
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fills the dispatch information list with this customer's descriptions in alphabetical order.
    ''' </summary>
    Public Sub DatabaseConnection_DispatchInfo()
        ' Any database error is shown to the user; the list then stays empty because it was
        ' cleared first.
        Try
            ' Cleared first so repeated calls, for instance after the list editor closes, do not
            ' add duplicates.
            DispatchInformationComboBox.Items.Clear()
            Dim mysqlCon As New MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()
            Dim mysqlSelect As String = "SELECT IncidentDescription FROM IncidentDescriptionList WHERE Customers_CustomerID = @CustomerID ORDER BY IncidentDescription"
            Dim mysqlCommand As New MySqlCommand(mysqlSelect, mysqlCon)
            ' GlobalCustomerID limits the rows to the current customer; every query in this class
            ' filters the same way except the street type query.
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' With CloseConnection, closing the reader also closes the connection, so the later
            ' Close call on the connection has nothing left to do.
            Dim mysqlReader As MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' With no rows the loop is skipped and the list stays empty.
            If mysqlReader.HasRows Then
                While mysqlReader.Read()
                    DispatchInformationComboBox.Items.Add(mysqlReader("IncidentDescription").ToString)
                End While
            End If
            ' The reader is closed before the connection is disposed.
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Dispatch Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The street list fills both the street and the cross street, and the street types come
    ''' from StreetTypeList.
    ''' </summary>
    Public Sub DatabaseConnection_Streets()
        ' Both street lists and the street type list are rebuilt together, so a failure in either
        ' query shows one message and may leave the later lists empty.
        Try
            Street_NameComboBox.Items.Clear()
            Cross_StreetComboBox.Items.Clear()
            ' All three lists are cleared before any query runs, so a failed first query leaves
            ' all of them empty.
            LocStreetTypeComboBox.Items.Clear()
            Dim mysqlCon As New MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()
            Dim mysqlSelect As String = "SELECT StreetName FROM StreetNameList WHERE Customers_CustomerID = @CustomerID ORDER BY StreetName"
            Dim mysqlCommand As New MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' This reader is opened without CloseConnection because the same connection is used
            ' again for the street types below.
            Dim mysqlReader As MySqlDataReader = mysqlCommand.ExecuteReader()
            If mysqlReader.HasRows Then
                While mysqlReader.Read()
                    ' The same name goes into both lists, so the street and cross street always
                    ' offer the same choices.
                    Street_NameComboBox.Items.Add(mysqlReader("StreetName").ToString)
                    ' Each row is read twice from the reader by column name; both calls return the
                    ' same value for the current row.
                    Cross_StreetComboBox.Items.Add(mysqlReader("StreetName").ToString)
                End While
            End If
            ' The first reader must be closed before the second command runs on the same
            ' connection, since a MySQL connection allows only one open reader at a time.
            mysqlReader.Close()
            mysqlCommand.Dispose()
            ' Street types are not filtered by customer, so every customer sees the same short
            ' street types.
            mysqlCommand = New MySqlCommand("SELECT ShortStreetType FROM StreetTypeList ORDER BY ShortStreetType", mysqlCon)
            ' CloseConnection is used here because this is the last query on the connection.
            mysqlReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If mysqlReader.HasRows Then
                While mysqlReader.Read()
                    LocStreetTypeComboBox.Items.Add(mysqlReader("ShortStreetType").ToString)
                End While
            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Streets", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the city and zip lists from one query ordered by city, so the zip codes appear in city
    ''' order and a zip shared by two cities appears twice.
    ''' </summary>
    Public Sub DatabaseConnection_Towns_ZipCodes()
        Try
            CityComboBox.Items.Clear()
            ZipCodeComboBox.Items.Clear()
            Dim mysqlCon As New MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()
            ' Ordering by city alone keeps each city and its zip code at the same position in
            ' their lists.
            Dim mysqlSelect As String = "SELECT City, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID ORDER BY City"
            Dim mysqlCommand As New MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim mysqlReader As MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If mysqlReader.HasRows Then
                While mysqlReader.Read()
                    CityComboBox.Items.Add(mysqlReader("City").ToString)
                    ' The zip list is not deduplicated, so a city with two zip codes adds two
                    ' entries to each list.
                    ZipCodeComboBox.Items.Add(mysqlReader("ZipCode").ToString)
                End While
            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Citys and Zipcodes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills state and zip from the chosen city each time the selection changes.
    ''' </summary>
    Private Sub CityComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CityComboBox.SelectedIndexChanged
        Try
            Dim mysqlCon As New MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()
            ' The state comes from this query, so the city list itself never needs to carry it.
            Dim mysqlSelect As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City = @City"
            Dim mysqlCommand As New MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' The text is used rather than the selected item, so the match depends on the text
            ' exactly equalling a stored City value.
            mysqlCommand.Parameters.AddWithValue("@City", CityComboBox.Text)
            Dim mysqlReader As MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' When no row matches, the state and zip fields keep whatever they held.
            If mysqlReader.HasRows Then
                ' If a city has several rows, each one overwrites the fields, so the last row read
                ' wins; for example, two rows for one city with zips A and B leave B.
                While mysqlReader.Read()
                    StateComboBox.Text = mysqlReader("State").ToString
                    ZipCodeComboBox.Text = mysqlReader("ZipCode").ToString
                End While
            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up Zipcodes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the supplemental location list for the current customer, sorted by name.
    ''' </summary>
    Public Sub LoadSupplementalLocations()
        Try
            ' Cleared first so the reload after the list editor closes does not double the
            ' entries.
            SupplementalLocationComboBox.Items.Clear()
            Dim mysqlCon As New MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()
            Dim mysqlSelect As String = "SELECT SupplementalLocation FROM SupplementalLocationList WHERE Customers_CustomerID = @CustomerID ORDER BY SupplementalLocation"
            Dim mysqlCommand As New MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim mysqlReader As MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If mysqlReader.HasRows Then
                While mysqlReader.Read()
                    SupplementalLocationComboBox.Items.Add(mysqlReader("SupplementalLocation").ToString)
                End While
            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Supplemental Locations", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the other department's number list from this customer's mutual aid list.
    ''' </summary>
    Public Sub DatabaseConnection_MutualAid()
        Try
            Thier_FDID_NumberComboBox.Items.Clear()
            Dim mysqlCon As New MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()
            ' FDIDNumber is sorted as stored, so text values sort character by character.
            Dim mysqlSelect As String = "SELECT FDIDNumber FROM MutualAidList WHERE Customers_CustomerID = @CustomerID ORDER BY FDIDNumber"
            Dim mysqlCommand As New MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim mysqlReader As MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If mysqlReader.HasRows Then
                While mysqlReader.Read()
                    Thier_FDID_NumberComboBox.Items.Add(mysqlReader("FDIDNumber").ToString)
                End While
            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Mutual Aid Departments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Officer in charge lists the current members; the member making the report is filled by
    ''' DatabaseConnection_Members1 from the same roster.
    ''' </summary>
    Public Sub DatabaseConnection_Members()
        ' Exceptions from ReadMemberNames end up here and are shown to the user, leaving the list
        ' empty.
        Try
            OfficeInChargeComboBox.Items.Clear()
            ' The roster is read fresh on each call; this list and the report maker's list each
            ' make their own query.
            For Each Member As String In ReadMemberNames()
                OfficeInChargeComboBox.Items.Add(Member)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same roster as the officer in charge list, filling the member making the report.
    ''' </summary>
    Public Sub DatabaseConnection_Members1()
        Try
            MemberMakingReportComboBox.Items.Clear()
            ' A failure here does not affect the officer list, because each list is filled by its
            ' own call.
            For Each Member As String In ReadMemberNames()
                MemberMakingReportComboBox.Items.Add(Member)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns current members as display names; it has no error handling, so each caller catches
    ''' and reports its own failure.
    ''' </summary>
    Private Function ReadMemberNames() As List(Of String)
        Dim Members As New List(Of String)
        Dim mysqlCon As New MySqlConnection(MysqlDatabaseConnectionString)
        mysqlCon.Open()
        ' Only ACTIVE, PROBATIONARY, MUTUAL AID and CAREER members are listed; any other status is
        ' left out.
        Dim mysqlSelect As String = "SELECT LastName, FirstName, MI FROM MemberInformation WHERE Customers_CustomerID = @CustomerID" &
            " AND (Status = 'ACTIVE' OR Status = 'PROBATIONARY' OR Status = 'MUTUAL AID' OR Status = 'CAREER') ORDER BY LastName, FirstName"
        Dim mysqlCommand As New MySqlCommand(mysqlSelect, mysqlCon)
        mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
        Dim mysqlReader As MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
        ' With no matching members the loop is skipped and an empty list is returned.
        While mysqlReader.Read()
            ' Builds "Last, First MI" and trims the end, so a member with no middle initial gives
            ' "LAST, FIRST" with no trailing space.
            Members.Add(Trim(mysqlReader("LastName").ToString & ", " & mysqlReader("FirstName").ToString & " " & mysqlReader("MI").ToString))
        End While
        ' The reader is closed here; the connection closes with it because of CloseConnection.
        mysqlReader.Close()
        mysqlCon.Close()
        mysqlCommand.Dispose()
        mysqlCon.Dispose()
        ' Names keep the query's order, by last name and then first name.
        Return Members
    End Function

    ''' <summary>
    ''' The LOSAP call types, and the EMS credit that decides whether EMS calls get their own type
    ''' (MaxLosapCredit.EMS; 0 counts EMS calls as fire / rescue).
    ''' </summary>
    Public Sub DatabaseConnection_LOSAP()
        ' The two call types are added on every call, so the list always has exactly these entries
        ' after a successful clear.
        Try
            LOSAP_Call_TypeComboBox.Items.Clear()
            LOSAP_Call_TypeComboBox.Items.Add("FIRE / RESCUE")
            LOSAP_Call_TypeComboBox.Items.Add("EMS / MEDICAL")
            Dim mysqlCon As New MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()
            ' Reads the EMS credit setting for this customer only.
            Dim mysqlSelect As String = "SELECT EMS FROM MaxLosapCredit WHERE Customers_CustomerID = @CustomerID"
            Dim mysqlCommand As New MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim mysqlReader As MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' If several rows match, the last non-null value read wins.
            While mysqlReader.Read()
                ' A null EMS leaves MaxEmsCredit unchanged, and so does having no row at all.
                If IsDBNull(mysqlReader("EMS")) = False Then MaxEmsCredit = CInt(mysqlReader("EMS"))
            End While
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading LOSAP Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting an incident in the list loads it and its attendance, then its option buttons.
    ''' </summary>
    Private Sub IncidentListDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles IncidentListDataGridView.SelectionChanged
        ' Errors are ignored so a failed load does not show a message on every selection change.
        Try
            ' The handler does nothing while the grid is disabled or has no current row, as
            ' happens while the list is being filled.
            If IncidentListDataGridView.Enabled = False Or IncidentListDataGridView.CurrentRow Is Nothing Then Exit Sub
            ' Column 11 of the grid holds the incident ID used by the fills below; a change to the
            ' grid's column order would break this index.
            Dim Selected As String = IncidentListDataGridView.Item(11, IncidentListDataGridView.CurrentRow.Index).Value.ToString
            ' Selecting the same incident again skips the reload; other methods clear
            ' CurrentSelectedIncident to force a fresh load.
            If Selected = CurrentSelectedIncident Then Exit Sub
            CurrentSelectedIncident = Selected
            ' The incident must be filled first, because the loaders below read its bound text
            ' boxes.
            IncidentsTableAdapter.FillByIncidentID(Me.DataDemonDataSet.Incidents, GlobalCustomerID, CurrentSelectedIncident)
            ' Attendance is filled before its count is read from the attendance grid below.
            IncidentAttendanceTableAdapter.FillByMember(Me.DataDemonDataSet.IncidentAttendance, GlobalCustomerID, CurrentSelectedIncident)
            ' The total is the attendance grid's row count, so it matches the attendance just
            ' loaded.
            TotalAttendanceValueLabel.Text = tblAlarmLinkDataGridView.RowCount.ToString
            ' Both totals show the same count.
            TotalPersonnelValueLabel.Text = TotalAttendanceValueLabel.Text
            ' The button loaders run after the fill so they reflect the newly loaded codes rather
            ' than the previous incident's.
            LoadDirectionRadioButtons()
            LoadMutualAidRadioButtons()
            LoadIncidentTransactionRadioButtons()
            LoadSmokeDetectorRadioButtons()
            LoadSprinklerRadioButtons()
            LoadMobilePropertyRadioButtons()
            LoadHazMatRadioButtons()
            ' The tabs are redrawn after the codes are loaded so their highlighting matches this
            ' incident.
            IncidentsTabControl.Refresh()
            ' LoadAttachmentList does nothing unless the Attachments tab is showing.
            LoadAttachmentList()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Adds a report for today with the next incident number of the year (two-digit year and a
    ''' five-digit sequence), this department's FDID and state, and a new transaction.
    ''' </summary>
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        ' On any failure the cursor is reset and the error shown; the insert may already have run
        ' by then.
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Pending edits to the current incident are saved before the new row is inserted so
            ' they are not lost when the list reloads.
            If DataDemonDataSet.Incidents.Rows.Count > 0 Then
                ' Validate commits the value of the control that has focus, EndEdit moves binding
                ' edits into the dataset, and UpdateAll writes them to the database, in that
                ' order.
                Me.Validate()
                Me.IncidentsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
            ' The year digits come from the clock, the same way HighestIncidentNumber builds its
            ' prefix.
            Dim YearPrefix As String = Now.ToString("yy")
            ' The number is read from the database just before the insert; two users adding at the
            ' same moment could both read the same highest number.
            MaxIncidentNumber = HighestIncidentNumber() + 1
            Dim connection As New MySqlConnection(MysqlDatabaseConnectionString)
            connection.Open()
            ' All five date fields get today's date, and the numeric defaults give transaction 0
            ' (new) and mutual aid 0 (none).
            Dim command As New MySqlCommand("INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, MyFDIDNumber, MyState, DispatchDateNFIRS, EnrouteDateNFIRS, OnSceneDateNFIRS, CloseDateNFIRS, AthorizationDate, TransactionType, MutualAidType, Direction, LosapPoints, ErrorChecked, SentToNFIRS) " &
                                       "VALUES (@CustomerID, @IncidentNFIRS, @FDID, @State, @Today, @Today, @Today, @Today, @Today, 0, 0, 1, 1, 0, 0)", connection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@IncidentNFIRS", MaxIncidentNumber)
            command.Parameters.AddWithValue("@FDID", MyFDIDNumber)
            command.Parameters.AddWithValue("@State", MyState)
            ' Now.Date drops the time of day, so the dates are stored at midnight.
            command.Parameters.AddWithValue("@Today", Now.Date)
            command.ExecuteNonQuery()
            command.Dispose()
            connection.Close()
            connection.Dispose()
            ' The year navigation values are reset to the current year so the list shows the year
            ' that holds the new report.
            IncDecYear = 0
            SelectedDate = CurrentDate
            ' For a current year value such as YYYY, the range runs from YYYY-01-01 to YYYY-12-31.
            StartDate = CurrentYear & "-01-01"
            EndDate = CurrentYear & "-12-31"
            ' A LIKE pattern that matches incident numbers starting with this year's two digits.
            ShortYear = YearPrefix & "%"
            lblIncidentYear.Text = CurrentYear
            ' Marks that a report has just been added.
            NewIncident = True
            ' Cleared so the next selection change in the list loads an incident even if its ID
            ' matches the previous one.
            CurrentSelectedIncident = String.Empty
            LoadIncidentList()
            ' Switches to the All Calls tab so the user starts on the general fields of the
            ' report.
            IncidentsTabControl.SelectedTab = TabAllCalls
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes every pending change in the dataset, then reloads the incident list so the grid shows
    ''' the saved values.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Validate commits the focused control, EndEdit moves the binding edits into the
            ' dataset, and UpdateAll then writes them; skipping a step can drop the last edit.
            Me.Validate()
            Me.IncidentsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            LoadIncidentList()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset before the message so the user is not left with a wait cursor.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected incident with its attendance and casualty records.
    ''' </summary>
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        ' Errors are shown to the user; any deletes that already ran stay done, since the
        ' statements share no transaction.
        Try
            ' An empty ID means no incident is loaded, so there is nothing to delete.
            If IncidentIDTextBox.Text = "" Then Exit Sub
            ' Any answer other than Yes, including closing the box, cancels the delete.
            If MessageBox.Show("Would you like to delete incident " & IncidentNFIRSTextBox.Text & " ?", "DELETE INCIDENT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Dim connection As New MySqlConnection(MysqlDatabaseConnectionString)
            connection.Open()
            ' The attendance and casualty rows are removed before the incident row; all four
            ' statements use the same customer and incident parameters.
            For Each sql As String In New String() {"DELETE FROM IncidentAttendance WHERE Customers_CustomerID = @CustomerID AND Incidents_IncidentID = @IncidentID",
                                                    "DELETE FROM FireServiceCasualty WHERE Customers_CustomerID = @CustomerID AND Incidents_IncidentID = @IncidentID",
                                                    "DELETE FROM CivillianFireCasualty WHERE Customers_CustomerID = @CustomerID AND Incidents_IncidentID = @IncidentID",
                                                    "DELETE FROM Incidents WHERE Customers_CustomerID = @CustomerID AND IncidentID = @IncidentID"}
                Dim command As New MySqlCommand(sql, connection)
                command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' The ID is sent as text from the bound text box and matched to both the linking
                ' columns and IncidentID.
                command.Parameters.AddWithValue("@IncidentID", IncidentIDTextBox.Text)
                command.ExecuteNonQuery()
                command.Dispose()
            Next
            connection.Close()
            connection.Dispose()
            ' The rows were deleted straight in the database, so AcceptChanges clears the local
            ' pending changes to keep the next UpdateAll from writing them back.
            DataDemonDataSet.Incidents.AcceptChanges()
            ' Cleared so the reloaded list reloads whichever incident is selected next.
            CurrentSelectedIncident = String.Empty
            LoadIncidentList()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Saves, then opens the NFIRS exporter, which checks the incidents and sends the month's file.
    ''' </summary>
    Private Sub PicCheckErrors_Click(sender As Object, e As EventArgs) Handles PicCheckErrors.Click
        ' A failed save shows the error and does not open the exporter.
        Try
            Me.Validate()
            Me.IncidentsBindingSource.EndEdit()
            ' Saving first means the exporter reads the same values the user sees.
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The form's own checks run again before the exporter opens.
            RunErrorCheck()
            ' Show is not modal, so this form stays usable while the exporter is open.
            frmNFIRSExporter.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The highest incident number of this year in use (the year's two digits and 00000 when none is).
    ''' </summary>
    Private Function HighestIncidentNumber() As Integer
        ' Two-digit year of the current clock, matched against the start of each incident number.
        Dim YearPrefix As String = Now.ToString("yy")
        ' The Using block disposes the command and the connection even when the query throws, and
        ' the exception then reaches the caller.
        Using connection As New MySqlConnection(MysqlDatabaseConnectionString), command As New MySqlCommand("SELECT MAX(IncidentNFIRS) FROM Incidents WHERE Customers_CustomerID = @CustomerID AND IncidentNFIRS LIKE @Year", connection)
            connection.Open()
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' The pattern is the year digits followed by %, so only this year's incident numbers
            ' are considered.
            command.Parameters.AddWithValue("@Year", YearPrefix & "%")
            Dim Found As Object = command.ExecuteScalar()
            ' MAX returns DBNull when no row matches, so the first report of a year starts from
            ' the digits yy followed by 00000 and PicAdd_Click then adds one, giving yy00001.
            Return If(IsDBNull(Found) Or Found Is Nothing, CInt(YearPrefix & "00000"), CInt(Found))
        End Using
    End Function

    Private Sub PicEditIncidentNumber_Click(sender As Object, e As EventArgs) Handles PicEditIncidentNumber.Click
        ' A failed save shows the error and does not open the dialog.
        Try
            ' Without a loaded incident there is no number to edit.
            If IncidentIDTextBox.Text = "" Then Exit Sub
            Me.Validate()
            Me.IncidentsBindingSource.EndEdit()
            ' The current incident is saved before its number can be changed in the dialog.
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The dialog offers one past this.
            MaxIncidentNumber = HighestIncidentNumber()
            ' ShowDialog is modal, so this form waits until the dialog closes.
            frmEditIncidentNumber.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the incident address in the default browser's map.
    ''' </summary>
    Private Sub PicMapView_Click(sender As Object, e As EventArgs) Handles PicMapView.Click
        ' A failure to build the address or start the browser is shown to the user.
        Try
            ' The address parts are joined with spaces and commas, trimmed at both ends, and
            ' escaped so spaces and commas travel safely in the query string; empty parts leave
            ' extra spaces inside the text.
            IncidentLocationURL = "https://www.google.com/maps/search/?api=1&query=" & Uri.EscapeDataString(Trim(LocNumberPostTextBox.Text & " " & LocPrefixComboBox.Text & " " & Street_NameComboBox.Text & " " & LocStreetTypeComboBox.Text & " " & LocSuffixComboBox.Text & ", " & CityComboBox.Text & ", " & StateComboBox.Text & " " & ZipCodeComboBox.Text))
            ' Process.Start with a URL opens it in the default browser.
            Process.Start(IncidentLocationURL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Map Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both street buttons, because both lists share the same street name list.
    ''' </summary>
    Private Sub PicEditStreetList_Click(sender As Object, e As EventArgs) Handles PicEditStreetList.Click, PicEditCrossStreetList.Click
        ' The lists on this form are not reloaded here after the dialog closes.
        frmStreetNameList.ShowDialog()
    End Sub

    Private Sub PicEditDispatchInformationList_Click(sender As Object, e As EventArgs) Handles PicEditDispatchInformationList.Click
        frmDispatchInformationList.ShowDialog()
    End Sub

    Private Sub PicEditSupplementalLocationList_Click(sender As Object, e As EventArgs) Handles PicEditSupplementalLocationList.Click
        ' ShowDialog blocks until the editor closes, so the reload on the next line picks up its
        ' changes.
        frmSupplementalLocationList.ShowDialog()
        ' Reloaded so entries added or removed in the editor show up at once.
        LoadSupplementalLocations()
    End Sub

    Private Sub PicPrintRipAndRun_Click(sender As Object, e As EventArgs) Handles PicPrintRipAndRun.Click
        ' Cancelling the print dialog prints nothing; printer errors are shown to the user.
        Try
            Dim RipAndRunDocument As New Printing.PrintDocument()
            ' The page handler draws all the text once inside the page margins; HasMorePages is
            ' never set, so only one page is produced.
            AddHandler RipAndRunDocument.PrintPage, Sub(s As Object, p As Printing.PrintPageEventArgs)
                                                        ' The text box's own font is used, so the printout
                                                        ' looks like the text on screen.
                                                        p.Graphics.DrawString(TextBoxRipAndRun.Text, TextBoxRipAndRun.Font, Brushes.Black, p.MarginBounds)
                                                    End Sub
            Dim Dialog As New PrintDialog()
            Dialog.Document = RipAndRunDocument
            ' The document is printed only when the user presses OK.
            If Dialog.ShowDialog() = DialogResult.OK Then RipAndRunDocument.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicPrintRipAndRun_MouseLeave(sender As Object, e As EventArgs) Handles PicPrintRipAndRun.MouseLeave
        ' Restores the flat border that MouseEnter replaced with a 3D one.
        PicPrintRipAndRun.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Colors the tab headers: the parts that the incident type calls for are orange, and their
    ''' Active flags turn on the fire checks of RunErrorCheck. Fires are 1xx, structure fires
    ''' 111-123, mobile property fires 130-138, hazardous conditions 4xx.
    ''' </summary>
    Private Sub IncidentsTabControl_DrawItem(sender As Object, e As DrawItemEventArgs) Handles IncidentsTabControl.DrawItem
        ' Any error is ignored, so a failed paint leaves that header as it was drawn before.
        Try
            ' Stays 0 when the incident type text is shorter than three characters or does not
            ' start with a number, which leaves every code-based flag False.
            Dim IncidentCode As Integer = 0
            ' The first three characters of the incident type are the code; for example, "111 ..."
            ' gives 111 and "4xx ..." gives 0.
            If IncidentTypeComboBox.Text.Length >= 3 AndAlso IsNumeric(Mid(IncidentTypeComboBox.Text, 1, 3)) Then IncidentCode = CInt(Mid(IncidentTypeComboBox.Text, 1, 3))
            ' For example, code 111 sets AllFires and StructureFires, code 131 sets AllFires and
            ' VehicleFires, and code 412 sets only HazMat.
            AllFiresTabActive = IncidentCode >= 100 And IncidentCode < 200
            StructureFiresTabActive = IncidentCode >= 111 And IncidentCode <= 123
            PropertyLossTabActive = AllFiresTabActive
            SmokeDetectorsTabActive = StructureFiresTabActive
            SprinklersTabActive = StructureFiresTabActive
            ' The equipment tab also needs a heat source whose code starts with 1, so a fire with
            ' no heat source does not highlight it.
            EquipmentInvolvedTabActive = AllFiresTabActive And Heat_SourceComboBox.Text.StartsWith("1")
            ' A mobile property involvement other than None highlights the vehicle fires tab even
            ' for an incident that is not a fire.
            VehicleFiresTabActive = (IncidentCode >= 130 And IncidentCode <= 138) Or Not NoneRadioButton.Checked
            HazMatTabActive = IncidentCode >= 400 And IncidentCode < 500
            ' The total of the four casualty counts must exceed zero; a single civilian injury is
            ' enough.
            CasualtiesTabActive = ffInjuriesNumericUpDown.Value + ffDeathsNumericUpDown.Value + CivInjuriesNumericUpDown.Value + CivDeathsNumericUpDown.Value > 0
            AttendanceTabActive = True
            ' The narrative tab is highlighted once any supplemental text has been entered.
            NaritveTabActive = SupplementalEntryTextBox.Text <> ""
            ' DrawItem is raised once per tab, so all the flags above are recomputed for every
            ' header that is painted.
            Dim Page As TabPage = IncidentsTabControl.TabPages(e.Index)
            ' A tab is orange when it is the page paired with a set flag; All Calls is orange in
            ' every case.
            Dim Active As Boolean = (Page Is TabAllFires And AllFiresTabActive) Or (Page Is TabStructureFires And StructureFiresTabActive) Or
                (Page Is TabPropertyLoss And PropertyLossTabActive) Or (Page Is TabSmokeDetectors And SmokeDetectorsTabActive) Or
                (Page Is TabSprinklers And SprinklersTabActive) Or (Page Is TabEquipmentInvolved And EquipmentInvolvedTabActive) Or
                (Page Is TabVehicelFires And VehicleFiresTabActive) Or (Page Is TabHazMat And HazMatTabActive) Or
                (Page Is TabCasualties And CasualtiesTabActive) Or (Page Is TabNarritive And NaritveTabActive) Or Page Is TabAllCalls
            ' Pages with no set flag use the normal control color.
            Dim Back As Brush = If(Active, Brushes.Orange, SystemBrushes.Control)
            e.Graphics.FillRectangle(Back, e.Bounds)
            ' Text is centered in the header in black on both colors.
            TextRenderer.DrawText(e.Graphics, Page.Text, e.Font, e.Bounds, Color.Black, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Errors are ignored so switching tabs never shows a message.
    ''' </summary>
    Private Sub IncidentsTabControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IncidentsTabControl.SelectedIndexChanged
        Try
            ' These flags record which tab is showing, for use elsewhere in the form.
            AttachmentsTabActive = IncidentsTabControl.SelectedTab Is TabAttachments
            RipAndRunTabActive = IncidentsTabControl.SelectedTab Is TabRipAndRun
            ' Only the Attachments tab triggers a fresh FTP listing, so other tabs cost no network
            ' call.
            If AttachmentsTabActive Then LoadAttachmentList()
            ' The checks run again on every tab change so their results match the page being
            ' shown.
            RunErrorCheck()
        Catch
        End Try
    End Sub

    Private Sub frmIncidents_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Errors are ignored so a failed save can never block the form from closing.
        Try
            ' Saves only for users with edit rights and only when an incident is loaded.
            If IncidentsButtonEdit = True And DataDemonDataSet.Incidents.Rows.Count > 0 Then
                Me.Validate()
                Me.IncidentsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch
        End Try
    End Sub

    Private Sub frmIncidents_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The main menu's cursor is set back when this form closes.
            frmMainMenu.Cursor = Cursors.Default
            ' The form is disposed after closing.
            Me.Dispose()
        Catch
        End Try
    End Sub

#Region "Attachments"

    ''' <summary>
    ''' Incident attachments are kept on the FTP server in /incident_attachments/, each named
    ''' doc{customer}_IID{incident}! {file name}; the list shows this incident's files.
    ''' </summary>
    Private Sub LoadAttachmentList()
        ' Listing errors are shown to the user, and the list stays empty.
        Try
            ' The FTP listing is made only while the Attachments tab is showing.
            If IncidentsTabControl.SelectedTab IsNot TabAttachments Then Exit Sub
            ' The list is cleared before the ID check, so an empty incident leaves an empty list.
            AttachmentsListBox.Items.Clear()
            If IncidentIDTextBox.Text = "" Then Exit Sub
            ' The prefix ends with "! " so one incident's files never match another's; for
            ' example, customer 7 and incident 4 give "doc7_IID4! ", which does not match
            ' "doc7_IID42! report.pdf".
            Dim Prefix As String = "doc" & GlobalCustomerID & "_IID" & IncidentIDTextBox.Text & "! "
            Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" + ftpUrl + ":" + ftpPort + "/incident_attachments/")
            ' TLS 1.2 is set process-wide before each request, together with EnableSsl, so the FTP
            ' session is encrypted.
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New System.Net.NetworkCredential(ftpUser, ftpPW)
            ' ListDirectory returns one name per line, with no sizes or dates.
            request.Method = System.Net.WebRequestMethods.Ftp.ListDirectory
            Dim response As System.Net.FtpWebResponse = request.GetResponse()
            Dim reader As New StreamReader(response.GetResponseStream())
            ' Reads until the stream is empty.
            Do While reader.Peek() >= 0
                ' GetFileName strips any folder part the server includes, so the prefix test sees
                ' only the name.
                Dim Name As String = Path.GetFileName(reader.ReadLine())
                ' Files that belong to other customers or incidents are skipped.
                If Name.StartsWith(Prefix) Then AttachmentsListBox.Items.Add(Name)
            Loop
            reader.Close()
            response.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error reading attachment list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the local path for a downloaded attachment and throws ArgumentException when the
    ''' name would resolve outside the attachments folder, for example "..\x.pdf".
    ''' </summary>
    Private Function GetAttachmentLocalPath(fileName As String) As String
        ' If AttachmentsFilePath is Nothing, the empty string and "." make the base the process's
        ' current directory.
        Dim baseFolder As String = Path.GetFullPath(Path.Combine(If(AttachmentsFilePath, String.Empty), "."))
        Dim fullPath As String = Path.GetFullPath(Path.Combine(baseFolder, fileName))
        ' A trailing separator is added so a sibling folder such as "Files2" does not pass as
        ' being inside "Files".
        Dim prefix As String = baseFolder.TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        ' The comparison ignores case, as Windows paths do.
        If Not fullPath.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) Then
            Throw New ArgumentException("Invalid attachment file name")
        End If
        Return fullPath
    End Function

    Private Sub AttachmentsListBox_DoubleClick(sender As Object, e As EventArgs) Handles AttachmentsListBox.DoubleClick, Open_ToolStripMenuItem.Click
        ' Any failure resets the cursor and shows the error.
        Try
            ' Double-clicking empty space selects nothing, so the handler returns.
            If AttachmentsListBox.SelectedItem Is Nothing Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Dim SearchTerm As String = AttachmentsListBox.SelectedItem.ToString
            ' The local path is checked before any download, so a bad name throws before a file is
            ' written.
            Dim currentFilePath As String = GetAttachmentLocalPath(SearchTerm)
            ' Creates the attachments folder if it does not exist yet.
            Directory.CreateDirectory(Path.GetDirectoryName(currentFilePath))
            ' The list item is the server file name, so it is appended to the folder URL
            ' unchanged.
            Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" + ftpUrl + ":" + ftpPort + "/incident_attachments/" + SearchTerm)
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New System.Net.NetworkCredential(ftpUser, ftpPW)
            request.Method = System.Net.WebRequestMethods.Ftp.DownloadFile
            Dim response As System.Net.FtpWebResponse = request.GetResponse()
            Dim stream As Stream = response.GetResponseStream()
            ' File.Create overwrites an earlier download of the same name.
            Dim WriteSteam As Stream = File.Create(currentFilePath)
            ' The whole file is copied before it is opened.
            stream.CopyTo(WriteSteam)
            ' The local file is closed before the process is started so the opening program can
            ' read it.
            WriteSteam.Close()
            response.Close()
            ' Process.Start on a file path opens it with the program Windows links to its
            ' extension.
            Process.Start(currentFilePath)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Opening Attachemts ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AttachmentsListBox_DragEnter(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragEnter
        Try
            ' Only file drops are accepted; for any other data the effect stays None and the drop
            ' is refused.
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                e.Effect = DragDropEffects.Copy
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Exceptions are caught without a message, but each upload reports its own errors.
    ''' </summary>
    Private Sub AttachmentsListBox_DragDrop(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragDrop
        Try
            ' FileDrop data is an array of full paths, one per dropped file.
            For Each i As String In CType(e.Data.GetData(DataFormats.FileDrop), String())
                ' UploadAttachment reads the shared SourcePath, so it must be set before each
                ' call.
                SourcePath = i
                UploadAttachment()
            Next
            ' The list is reloaded once after all uploads rather than after each file.
            LoadAttachmentList()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub AddAttachment_Click(sender As Object, e As EventArgs) Handles AddAttachment.Click, AddToolStripMenuItem.Click
        ' A cancelled dialog leaves the list untouched.
        Try
            If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' UploadAttachment takes its input from SourcePath rather than from a parameter.
                SourcePath = OpenFileDialog.FileName
                UploadAttachment()
                LoadAttachmentList()
                Me.Cursor = Cursors.Default
            End If
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Paste_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Paste_ToolStripMenuItem.Click
        ' If the clipboard holds no file list, GetData returns Nothing and the loop throws; the
        ' catch then just resets the cursor.
        Try
            Dim data As IDataObject = Clipboard.GetDataObject()
            ' Each pasted item is turned into a full path before upload.
            For Each i In data.GetData(DataFormats.FileDrop)
                SourcePath = Path.GetFullPath(i.ToString)
                UploadAttachment()
            Next
            ' The list is refreshed once after all pasted files.
            LoadAttachmentList()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Uploads SourcePath with the same limits as the other attachment lists: 5 MB, no .zip or
    ''' .exe files.
    ''' </summary>
    Private Sub UploadAttachment()
        ' Errors in reading or sending are shown with the file name's failure message, and the
        ' cursor is reset.
        Try
            ' Without a loaded incident there is no ID to put in the server name, so nothing is
            ' uploaded.
            If IncidentIDTextBox.Text = "" Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Dim fileName As String = Path.GetFileName(SourcePath)
            ' Reading Length throws when the file does not exist, which lands in the catch below.
            Dim info As New IO.FileInfo(SourcePath)
            ' The limit is 5,000,000 bytes, so a file of exactly 5,000,000 bytes is allowed and
            ' one byte more is blocked.
            If info.Length > 5000000 Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("File is too large to upload", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            ElseIf fileName.ToLowerInvariant().Contains(".zip") Or fileName.ToLowerInvariant().Contains(".exe") Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' The same prefix that LoadAttachmentList filters on is put before the original file
            ' name.
            Dim ServerFileName As String = "doc" & GlobalCustomerID & "_IID" & IncidentIDTextBox.Text & "! " & fileName
            ' An upload with the same server name replaces the existing file.
            Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" + ftpUrl + ":" + ftpPort + "/incident_attachments/" + ServerFileName)
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New System.Net.NetworkCredential(ftpUser, ftpPW)
            request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            ' The whole file is read into memory before sending.
            Dim bytes() As Byte = File.ReadAllBytes(SourcePath)
            Dim uploadStream As Stream = request.GetRequestStream()
            uploadStream.Write(bytes, 0, bytes.Length)
            ' Closing the request stream completes the upload.
            uploadStream.Close()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Adding Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDeleteAttachment_Click(sender As Object, e As EventArgs) Handles PicDeleteAttachment.Click, DeleteToolStripMenuItem.Click
        ' Delete errors are shown to the user, and the list is not refreshed.
        Try
            ' A warning is shown rather than a silent return, because this also runs from the
            ' menu.
            If AttachmentsListBox.SelectedItem Is Nothing Then
                MessageBox.Show("No file selected", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' Anything but Yes cancels the delete.
            If MessageBox.Show("Are you sure you want to permanently delete this attachment?", "DELETE ATTACHMENT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            ' The selected item is the full server name, so it identifies the file directly.
            Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" + ftpUrl + ":" + ftpPort + "/incident_attachments/" + AttachmentsListBox.SelectedItem.ToString)
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New System.Net.NetworkCredential(ftpUser, ftpPW)
            request.Method = System.Net.WebRequestMethods.Ftp.DeleteFile
            Dim response As System.Net.FtpWebResponse = request.GetResponse()
            ' Closing the response completes the delete command.
            response.Close()
            ' The list is reloaded so the deleted name disappears.
            LoadAttachmentList()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AttachmentsListBox_Click(sender As Object, e As EventArgs) Handles AttachmentsListBox.Click
        ' Resets both attachment buttons to their flat border when the list is clicked.
        AddAttachment.BorderStyle = BorderStyle.FixedSingle
        PicDeleteAttachment.BorderStyle = BorderStyle.FixedSingle
    End Sub

#End Region

    ''' <summary>
    ''' Each detector handler writes its code into the bound text box and then calls
    ''' LoadSmokeDetectorRadioButtons so dependent controls follow the new value.
    ''' </summary>
    Private Sub DetectorPresentRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles DetectorPresentRadioButton.CheckedChanged
        Try
            ' The button losing its check also raises this event, and only the newly checked one
            ' writes a code.
            If DetectorPresentRadioButton.Checked = True Then
                ' Code 1 means a detector was present, 0 that none was, and 9 that it is
                ' undetermined.
                Detector_PresentTextBox.Text = "1"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub NonePresentRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles NonePresentRadioButton.CheckedChanged
        Try
            If NonePresentRadioButton.Checked = True Then
                Detector_PresentTextBox.Text = "0"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub UndeterminedRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles UndeterminedRadioButton.CheckedChanged
        Try
            If UndeterminedRadioButton.Checked = True Then
                ' Undetermined is stored as 9 in this field and in the other detector fields.
                Detector_PresentTextBox.Text = "9"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub SmokeRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SmokeRadioButton.CheckedChanged
        Try
            If SmokeRadioButton.Checked = True Then
                ' Detector type codes run 1 to 5, with 0 for other and 9 for undetermined.
                Detector_TypeTextBox.Text = "1"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub HeatRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HeatRadioButton.CheckedChanged
        Try
            If HeatRadioButton.Checked = True Then
                Detector_TypeTextBox.Text = "2"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub SmokeHeatRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SmokeHeatRadioButton.CheckedChanged
        Try
            If SmokeHeatRadioButton.Checked = True Then
                Detector_TypeTextBox.Text = "3"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub SprinklerFlowRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SprinklerFlowRadioButton.CheckedChanged
        Try
            If SprinklerFlowRadioButton.Checked = True Then
                Detector_TypeTextBox.Text = "4"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub MoreDetRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles MoreDetRadioButton.CheckedChanged
        Try
            If MoreDetRadioButton.Checked = True Then
                Detector_TypeTextBox.Text = "5"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub OtherDetRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles OtherDetRadioButton.CheckedChanged
        Try
            If OtherDetRadioButton.Checked = True Then
                ' Other is stored as 0, which a text comparison still tells apart from a blank
                ' field.
                Detector_TypeTextBox.Text = "0"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub UndetermindDetRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles UndetermindDetRadioButton.CheckedChanged
        Try
            If UndetermindDetRadioButton.Checked = True Then
                Detector_TypeTextBox.Text = "9"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub BatteryRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles BatteryRadioButton.CheckedChanged
        Try
            If BatteryRadioButton.Checked = True Then
                ' Power supply codes run 1 to 7, with 0 for other and 9 for undetermined.
                Detector_PowerTextBox.Text = "1"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub HardwiredRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HardwiredRadioButton.CheckedChanged
        Try
            If HardwiredRadioButton.Checked = True Then
                Detector_PowerTextBox.Text = "2"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub PluginRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles PluginRadioButton.CheckedChanged
        Try
            If PluginRadioButton.Checked = True Then
                Detector_PowerTextBox.Text = "3"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub HardwiredBatteryRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles HardwiredBatteryRadioButton.CheckedChanged
        Try
            If HardwiredBatteryRadioButton.Checked = True Then
                Detector_PowerTextBox.Text = "4"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub PlugBatteryRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles PlugBatteryRadioButton.CheckedChanged
        Try
            If PlugBatteryRadioButton.Checked = True Then
                Detector_PowerTextBox.Text = "5"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub MechanicalRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles MechanicalRadioButton.CheckedChanged
        Try
            If MechanicalRadioButton.Checked = True Then
                Detector_PowerTextBox.Text = "6"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub MultiplePowerRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles MultiplePowerRadioButton.CheckedChanged
        Try
            If MultiplePowerRadioButton.Checked = True Then
                Detector_PowerTextBox.Text = "7"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub OtherPowerRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles OtherPowerRadioButton.CheckedChanged
        Try
            If OtherPowerRadioButton.Checked = True Then
                Detector_PowerTextBox.Text = "0"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub UndeterminedPowerRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles UndeterminedPowerRadioButton.CheckedChanged
        Try
            If UndeterminedPowerRadioButton.Checked = True Then
                Detector_PowerTextBox.Text = "9"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub FireTooSmallRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles FireTooSmallRadioButton.CheckedChanged
        Try
            If FireTooSmallRadioButton.Checked = True Then
                ' Operation codes are 1, 2 and 3, with 9 for undetermined.
                Detector_OperationTextBox.Text = "1"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub OperatedProperlyRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles OperatedProperlyRadioButton.CheckedChanged
        Try
            If OperatedProperlyRadioButton.Checked = True Then
                Detector_OperationTextBox.Text = "2"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub FailedtoOperateRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles FailedtoOperateRadioButton.CheckedChanged
        Try
            If FailedtoOperateRadioButton.Checked = True Then
                Detector_OperationTextBox.Text = "3"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub UndeterminedOperationRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles UndeterminedOperationRadioButton.CheckedChanged
        Try
            If UndeterminedOperationRadioButton.Checked = True Then
                Detector_OperationTextBox.Text = "9"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub AlertedOccupantsRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles AlertedOccupantsRadioButton.CheckedChanged
        Try
            If AlertedOccupantsRadioButton.Checked = True Then
                ' Effectiveness codes run 1 to 4, with 9 for undetermined.
                Detector_EffectivenessTextBox.Text = "1"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub FailedToResponedRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles FailedToResponedRadioButton.CheckedChanged
        Try
            If FailedToResponedRadioButton.Checked = True Then
                Detector_EffectivenessTextBox.Text = "2"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub NoOccupantsRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles NoOccupantsRadioButton.CheckedChanged
        Try
            If NoOccupantsRadioButton.Checked = True Then
                Detector_EffectivenessTextBox.Text = "3"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub FailedToAlertRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles FailedToAlertRadioButton.CheckedChanged
        Try
            If FailedToAlertRadioButton.Checked = True Then
                Detector_EffectivenessTextBox.Text = "4"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub UndeterminedEffectivnessRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles UndeterminedEffectivnessRadioButton.CheckedChanged
        Try
            If UndeterminedEffectivnessRadioButton.Checked = True Then
                Detector_EffectivenessTextBox.Text = "9"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub PowerFailureRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles PowerFailureRadioButton.CheckedChanged
        Try
            If PowerFailureRadioButton.Checked = True Then
                ' Failure reason codes run 1 to 6, with 0 for other and 9 for undetermined.
                Detector_FailureTextBox.Text = "1"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub InstallationRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles InstallationRadioButton.CheckedChanged
        Try
            If InstallationRadioButton.Checked = True Then
                Detector_FailureTextBox.Text = "2"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub DefectiveRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles DefectiveRadioButton.CheckedChanged
        Try
            If DefectiveRadioButton.Checked = True Then
                Detector_FailureTextBox.Text = "3"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub LackMaintenanceRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles LackMaintenanceRadioButton.CheckedChanged
        Try
            If LackMaintenanceRadioButton.Checked = True Then
                Detector_FailureTextBox.Text = "4"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub BattMissingRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles BattMissingRadioButton.CheckedChanged
        Try
            If BattMissingRadioButton.Checked = True Then
                Detector_FailureTextBox.Text = "5"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub BattDeadRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles BattDeadRadioButton.CheckedChanged
        Try
            If BattDeadRadioButton.Checked = True Then
                Detector_FailureTextBox.Text = "6"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub OtherFailureRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles OtherFailureRadioButton.CheckedChanged
        Try
            If OtherFailureRadioButton.Checked = True Then
                Detector_FailureTextBox.Text = "0"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub UndeterminedFailureRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles UndeterminedFailureRadioButton.CheckedChanged
        Try
            If UndeterminedFailureRadioButton.Checked = True Then
                Detector_FailureTextBox.Text = "9"
                LoadSmokeDetectorRadioButtons()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The mobile property handlers write the involvement code and call
    ''' LoadMobilePropertyRadioButtons, which shows or hides the property details panel.
    ''' </summary>
    Private Sub NotInvolvedRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles NotInvolvedRadioButton.CheckedChanged
        Try
            If NotInvolvedRadioButton.Checked = True Then
                ' Setting a button that is already checked raises no event, so the reload does not
                ' loop back into this handler.
                Mobile_Property_InvolvedTextBox.Text = "1"
                LoadMobilePropertyRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub InvolvedInIgnitionRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles InvolvedInIgnitionRadioButton.CheckedChanged
        Try
            If InvolvedInIgnitionRadioButton.Checked = True Then
                Mobile_Property_InvolvedTextBox.Text = "2"
                LoadMobilePropertyRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub CausedIgnitionRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles CausedIgnitionRadioButton.CheckedChanged
        Try
            If CausedIgnitionRadioButton.Checked = True Then
                Mobile_Property_InvolvedTextBox.Text = "3"
                LoadMobilePropertyRadioButtons()
            End If
        Catch
        End Try
    End Sub
    Private Sub NoneRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles NoneRadioButton.CheckedChanged
        Try
            If NoneRadioButton.Checked = True Then
                ' None is stored as "N", not a number; LoadMobilePropertyRadioButtons reads it as
                ' None and hides the details panel.
                Mobile_Property_InvolvedTextBox.Text = "N"
                LoadMobilePropertyRadioButtons()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each transaction handler writes its code and re-runs the error checks;
    ''' LoadIncidentTransactionRadioButtons reaches these handlers when it checks a button.
    ''' </summary>
    Private Sub NewIncidentRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles NewIncidentRadioButton.CheckedChanged
        Try
            If NewIncidentRadioButton.Checked = True Then
                ' A new report is stored as 0.
                Transaction_TypeTextBox.Text = "0"
                RunErrorCheck()
            End If
        Catch
        End Try
    End Sub
    Private Sub ChangeIncidentRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles ChangeIncidentRadioButton.CheckedChanged
        Try
            If ChangeIncidentRadioButton.Checked = True Then
                Transaction_TypeTextBox.Text = "1"
                RunErrorCheck()
            End If
        Catch
        End Try
    End Sub
    Private Sub DeleteIncidentRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles DeleteIncidentRadioButton.CheckedChanged
        Try
            If DeleteIncidentRadioButton.Checked = True Then
                ' Code 2 marks the report as a delete transaction; the incident row itself stays
                ' in the database.
                Transaction_TypeTextBox.Text = "2"
                RunErrorCheck()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Selecting the whole value when the box gets focus means typing replaces the number rather
    ''' than adding digits to it.
    ''' </summary>
    Private Sub CivDeathsNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles CivDeathsNumericUpDown.GotFocus
        CivDeathsNumericUpDown.Select(0, CivDeathsNumericUpDown.Text.Length)
    End Sub
    Private Sub CivInjuriesNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles CivInjuriesNumericUpDown.GotFocus
        CivInjuriesNumericUpDown.Select(0, CivInjuriesNumericUpDown.Text.Length)
    End Sub
    Private Sub Equipment_YearNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles Equipment_YearNumericUpDown.GotFocus
        Equipment_YearNumericUpDown.Select(0, Equipment_YearNumericUpDown.Text.Length)
    End Sub
    Private Sub Moble_Property_YearNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles Moble_Property_YearNumericUpDown.GotFocus
        Moble_Property_YearNumericUpDown.Select(0, Moble_Property_YearNumericUpDown.Text.Length)
    End Sub
    Private Sub Number_of_Buildings_InvolvedNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles Number_of_Buildings_InvolvedNumericUpDown.GotFocus
        Number_of_Buildings_InvolvedNumericUpDown.Select(0, Number_of_Buildings_InvolvedNumericUpDown.Text.Length)
    End Sub
    Private Sub Number_of_Residential_Units_in_BuildingNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles Number_of_Residential_Units_in_BuildingNumericUpDown.GotFocus
        Number_of_Residential_Units_in_BuildingNumericUpDown.Select(0, Number_of_Residential_Units_in_BuildingNumericUpDown.Text.Length)
    End Sub
    Private Sub Wildland_Acres_BurnedNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles Wildland_Acres_BurnedNumericUpDown.GotFocus
        Wildland_Acres_BurnedNumericUpDown.Select(0, Wildland_Acres_BurnedNumericUpDown.Text.Length)
    End Sub
    Private Sub ffDeathsNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles ffDeathsNumericUpDown.GotFocus
        ffDeathsNumericUpDown.Select(0, ffDeathsNumericUpDown.Text.Length)
    End Sub
    Private Sub ffInjuriesNumericUpDown_GotFocus(sender As Object, e As EventArgs) Handles ffInjuriesNumericUpDown.GotFocus
        ffInjuriesNumericUpDown.Select(0, ffInjuriesNumericUpDown.Text.Length)
    End Sub
    ''' <summary>
    ''' Marks typed text that matches no list entry; FindStringExact ignores case, and the text is
    ''' trimmed before the search.
    ''' </summary>
    Private Sub Equipment_InvolvedComboBox_KeyUp(sender As Object, e As EventArgs) Handles Equipment_InvolvedComboBox.KeyUp
        Try
            ' An empty box clears the error, so a blank field is allowed.
            If Equipment_InvolvedComboBox.Text <> "" And Equipment_InvolvedComboBox.FindStringExact(Equipment_InvolvedComboBox.Text.Trim) = -1 Then
                ' The value is only flagged, not blocked; the typed text can still be saved.
                ErrorProvider2.SetError(Equipment_InvolvedComboBox, "Your selection is limited to the list items")
            Else
                ' An empty message removes the error icon from the control.
                ErrorProvider2.SetError(Equipment_InvolvedComboBox, "")
            End If
        Catch
        End Try
    End Sub
    Private Sub Equipment_PortabilityComboBox_KeyUp(sender As Object, e As EventArgs) Handles Equipment_PortabilityComboBox.KeyUp
        Try
            If Equipment_PortabilityComboBox.Text <> "" And Equipment_PortabilityComboBox.FindStringExact(Equipment_PortabilityComboBox.Text.Trim) = -1 Then
                ErrorProvider2.SetError(Equipment_PortabilityComboBox, "Your selection is limited to the list items")
            Else
                ErrorProvider2.SetError(Equipment_PortabilityComboBox, "")
            End If
        Catch
        End Try
    End Sub
    Private Sub Equipment_Power_SourceComboBox_KeyUp(sender As Object, e As EventArgs) Handles Equipment_Power_SourceComboBox.KeyUp
        Try
            If Equipment_Power_SourceComboBox.Text <> "" And Equipment_Power_SourceComboBox.FindStringExact(Equipment_Power_SourceComboBox.Text.Trim) = -1 Then
                ErrorProvider2.SetError(Equipment_Power_SourceComboBox, "Your selection is limited to the list items")
            Else
                ErrorProvider2.SetError(Equipment_Power_SourceComboBox, "")
            End If
        Catch
        End Try
    End Sub
    Private Sub Mobile_Property_MakeComboBox_KeyUp(sender As Object, e As EventArgs) Handles Mobile_Property_MakeComboBox.KeyUp
        Try
            If Mobile_Property_MakeComboBox.Text <> "" And Mobile_Property_MakeComboBox.FindStringExact(Mobile_Property_MakeComboBox.Text.Trim) = -1 Then
                ErrorProvider2.SetError(Mobile_Property_MakeComboBox, "Your selection is limited to the list items")
            Else
                ErrorProvider2.SetError(Mobile_Property_MakeComboBox, "")
            End If
        Catch
        End Try
    End Sub
    Private Sub Mobile_Property_TypeComboBox_KeyUp(sender As Object, e As EventArgs) Handles Mobile_Property_TypeComboBox.KeyUp
        Try
            If Mobile_Property_TypeComboBox.Text <> "" And Mobile_Property_TypeComboBox.FindStringExact(Mobile_Property_TypeComboBox.Text.Trim) = -1 Then
                ErrorProvider2.SetError(Mobile_Property_TypeComboBox, "Your selection is limited to the list items")
            Else
                ErrorProvider2.SetError(Mobile_Property_TypeComboBox, "")
            End If
        Catch
        End Try
    End Sub
    Private Sub Moble_Property_StateComboBox_KeyUp(sender As Object, e As EventArgs) Handles Moble_Property_StateComboBox.KeyUp
        Try
            If Moble_Property_StateComboBox.Text <> "" And Moble_Property_StateComboBox.FindStringExact(Moble_Property_StateComboBox.Text.Trim) = -1 Then
                ErrorProvider2.SetError(Moble_Property_StateComboBox, "Your selection is limited to the list items")
            Else
                ErrorProvider2.SetError(Moble_Property_StateComboBox, "")
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The error checks re-run on every change of text, including each keystroke.
    ''' </summary>
    Private Sub LOSAP_Call_TypeComboBox_TextChanged(sender As Object, e As EventArgs) Handles LOSAP_Call_TypeComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub LocPrefixComboBox_TextChanged(sender As Object, e As EventArgs) Handles LocPrefixComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub LocStreetTypeComboBox_TextChanged(sender As Object, e As EventArgs) Handles LocStreetTypeComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub LocSuffixComboBox_TextChanged(sender As Object, e As EventArgs) Handles LocSuffixComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Mixed_Property_UseComboBox_TextChanged(sender As Object, e As EventArgs) Handles Mixed_Property_UseComboBox.TextChanged
        RunErrorCheck()
    End Sub
    Private Sub Property_UseComboBox_TextChanged(sender As Object, e As EventArgs) Handles Property_UseComboBox.TextChanged
        RunErrorCheck()
    End Sub
    ''' <summary>
    ''' Closes the drop-down on each key press so the open list does not cover the typing.
    ''' </summary>
    Private Sub CityComboBox_KeyDown(sender As Object, e As EventArgs) Handles CityComboBox.KeyDown
        CityComboBox.DroppedDown = False
    End Sub
    Private Sub LocStreetTypeComboBox_KeyDown(sender As Object, e As EventArgs) Handles LocStreetTypeComboBox.KeyDown
        LocStreetTypeComboBox.DroppedDown = False
    End Sub
    Private Sub Street_NameComboBox_KeyDown(sender As Object, e As EventArgs) Handles Street_NameComboBox.KeyDown
        Street_NameComboBox.DroppedDown = False
    End Sub
    ''' <summary>
    ''' The tree dialogs open modally and the form waits until each one closes.
    ''' </summary>
    Private Sub FireOriginTreeViewButton_Click(sender As Object, e As EventArgs) Handles FireOriginTreeViewButton.Click
        frmFireOriginTree.ShowDialog()
    End Sub
    Private Sub HeatSourceTreeViewButton_Click(sender As Object, e As EventArgs) Handles HeatSourceTreeViewButton.Click
        frmHeatSourceTree.ShowDialog()
    End Sub
    Private Sub ItemFirstIgnitedTreeViewButton_Click(sender As Object, e As EventArgs) Handles ItemFirstIgnitedTreeViewButton.Click
        frmItemFirstIgnitedTree.ShowDialog()
    End Sub
    Private Sub TypeOfMatFirstIgnitedTreeViewButton_Click(sender As Object, e As EventArgs) Handles TypeOfMatFirstIgnitedTreeViewButton.Click
        frmTypeOfMaterialFirstIgnitedTree.ShowDialog()
    End Sub
    Private Sub ContubutingFactorsTreeViewButton_Click(sender As Object, e As EventArgs) Handles ContubutingFactorsTreeViewButton.Click
        frmContributingFactorsTree.ShowDialog()
    End Sub
    Private Sub FireSuppressionFactorsTreeViewButton_Click(sender As Object, e As EventArgs) Handles FireSuppressionFactorsTreeViewButton.Click
        frmFireSuppressionFactorsTree.ShowDialog()
    End Sub
    Private Sub EquipmentInvolvedTreeButton_Click(sender As Object, e As EventArgs) Handles EquipmentInvolvedTreeButton.Click
        frmEquipmentInvolvedTree.ShowDialog()
    End Sub
    Private Sub PropertyUseTreeButton_Click(sender As Object, e As EventArgs) Handles PropertyUseTreeButton.Click
        frmPropertyUseTree.ShowDialog()
    End Sub
    Private Sub MobilePropertyTypeTreeButton_Click(sender As Object, e As EventArgs) Handles MobilePropertyTypeTreeButton.Click
        frmMobilePropertyTypeTree.ShowDialog()
    End Sub
    ''' <summary>
    ''' The copy buttons put the attendance total into a personnel count; errors are ignored.
    ''' </summary>
    Private Sub CopyFireAttendanceCountButton_Click(sender As Object, e As EventArgs) Handles CopyFireAttendanceCountButton.Click
        Try
            ' CInt fails on non-numeric text, and a value above the box's Maximum throws
            ' ArgumentOutOfRangeException; both leave the old value in place.
            Personel_SupressionNumericUpDown.Value = CInt(TotalAttendanceValueLabel.Text)
        Catch
        End Try
    End Sub
    Private Sub CopyEmsAttendanceCountButton_Click(sender As Object, e As EventArgs) Handles CopyEmsAttendanceCountButton.Click
        Try
            Personel_EMSNumericUpDown.Value = CInt(TotalAttendanceValueLabel.Text)
        Catch
        End Try
    End Sub
    Private Sub CopyOtherAttendanceCountButton_Click(sender As Object, e As EventArgs) Handles CopyOtherAttendanceCountButton.Click
        Try
            Personel_OtherNumericUpDown.Value = CInt(TotalAttendanceValueLabel.Text)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The list is owner-drawn, so each item must be painted here.
    ''' </summary>
    Private Sub Thier_FDID_NumberComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Thier_FDID_NumberComboBox.DrawItem
        Try
            ' Index is -1 when nothing is drawn from the list, as with an empty selection.
            If e.Index < 0 Then Exit Sub
            e.DrawBackground()
            ' Selected items are drawn in white over the highlight color, all others in black.
            Dim ItemBrush As Brush = If((e.State And DrawItemState.Selected) = DrawItemState.Selected, Brushes.White, Brushes.Black)
            e.Graphics.DrawString(Thier_FDID_NumberComboBox.GetItemText(Thier_FDID_NumberComboBox.Items(e.Index)), e.Font, ItemBrush, e.Bounds.X, e.Bounds.Y)
            ' The focus rectangle marks the item that has keyboard focus.
            e.DrawFocusRectangle()
        Catch
        End Try
    End Sub
    Private Sub OfficeInChargeComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles OfficeInChargeComboBox.DrawItem
        Try
            If e.Index < 0 Then Exit Sub
            e.DrawBackground()
            Dim ItemBrush As Brush = If((e.State And DrawItemState.Selected) = DrawItemState.Selected, Brushes.White, Brushes.Black)
            e.Graphics.DrawString(OfficeInChargeComboBox.GetItemText(OfficeInChargeComboBox.Items(e.Index)), e.Font, ItemBrush, e.Bounds.X, e.Bounds.Y)
            e.DrawFocusRectangle()
        Catch
        End Try
    End Sub
    Private Sub MemberMakingReportComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles MemberMakingReportComboBox.DrawItem
        Try
            If e.Index < 0 Then Exit Sub
            e.DrawBackground()
            Dim ItemBrush As Brush = If((e.State And DrawItemState.Selected) = DrawItemState.Selected, Brushes.White, Brushes.Black)
            e.Graphics.DrawString(MemberMakingReportComboBox.GetItemText(MemberMakingReportComboBox.Items(e.Index)), e.Font, ItemBrush, e.Bounds.X, e.Bounds.Y)
            e.DrawFocusRectangle()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The 3D border on mouse enter marks the button under the pointer.
    ''' </summary>
    Private Sub AddAttachment_MouseEnter(sender As Object, e As EventArgs) Handles AddAttachment.MouseEnter
        AddAttachment.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PicDeleteAttachment_MouseEnter(sender As Object, e As EventArgs) Handles PicDeleteAttachment.MouseEnter
        PicDeleteAttachment.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PicAddAttendance_MouseEnter(sender As Object, e As EventArgs) Handles PicAddAttendance.MouseEnter
        PicAddAttendance.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PicAddAttendance1_MouseEnter(sender As Object, e As EventArgs) Handles PicAddAttendance1.MouseEnter
        PicAddAttendance1.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PicDeleteAttendance_MouseEnter(sender As Object, e As EventArgs) Handles PicDeleteAttendance.MouseEnter
        PicDeleteAttendance.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PicPrintAttendance_MouseEnter(sender As Object, e As EventArgs) Handles PicPrintAttendance.MouseEnter
        PicPrintAttendance.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PicPrintRipAndRun_MouseEnter(sender As Object, e As EventArgs) Handles PicPrintRipAndRun.MouseEnter
        PicPrintRipAndRun.BorderStyle = BorderStyle.Fixed3D
    End Sub
    Private Sub PicFind_MouseEnter(sender As Object, e As EventArgs) Handles PicFind.MouseEnter
        PicFind.BorderStyle = BorderStyle.Fixed3D
    End Sub

#Region "Importer, print and lists"

    ''' <summary>
    ''' The importers that write NFIRS incidents (table Incidents) and close back into this form.
    ''' Customers.ImporterName holds the importer's form name. The Incidents tile opens this form
    ''' for these customers and for "Connector" ones, which keep the Rip and Run tab here; every
    ''' other customer gets frmNERIS_Incidents.
    ''' </summary>
    Friend Shared ReadOnly NfirsImporters As String() = {"frmCaldavel_Ixsatra_Importer", "frmCalnoLio_Importer", "frmDalnovio_Importer", "frmErie_Importer",
        "frmGalnolix_Torlavex_Importer", "frmMontgomery_Galnolix_Importer", "frmMontgomery_Importer", "frmOnondaga_Oswego_Importer", "frmOntario_Importer", "frmIxtatec_Importer"}

    ''' <summary>
    ''' True when this customer's importer writes NFIRS incidents, judged by Customers.ImporterName.
    ''' </summary>
    Friend Shared Function NfirsCustomer(ConnectionString As String, CustomerID As String) As Boolean
        Dim connection As New MySqlConnection(ConnectionString)
        ' The caller supplies the connection string, since this Shared method has no form instance
        ' to read one from.
        connection.Open()
        Dim command As New MySqlCommand("SELECT ImporterName FROM Customers WHERE CustomerID = @CustomerID", connection)
        command.Parameters.AddWithValue("@CustomerID", CustomerID)
        ' Convert.ToString turns Nothing and DBNull into an empty string, so a missing customer or
        ' a null ImporterName gives "" and the method returns False.
        Dim ImporterName As String = Convert.ToString(command.ExecuteScalar())
        command.Dispose()
        connection.Close()
        connection.Dispose()
        ' The name matches either an exact entry in NfirsImporters or any name that contains
        ' "Connector", with case taken into account.
        Return NfirsImporters.Contains(ImporterName) Or ImporterName.Contains("Connector")
    End Function

    ''' <summary>
    ''' Saves, then opens the importer form that Customers.ImporterName (PriDispatchCounty) names.
    ''' This form stays disabled until the importer closes; the importer's closing re-enables it.
    ''' </summary>
    Private Sub PicIncidentImporter1_Click(sender As Object, e As EventArgs) Handles PicIncidentImporter1.Click
        ' An importer failure re-enables this form and shows the error.
        Try
            Dim Importer As Form = Nothing
            ' PriDispatchCounty holds the importer form name; each case maps it to that form's
            ' default instance.
            Select Case PriDispatchCounty
                Case "frmCaldavel_Ixsatra_Importer" : Importer = frmCaldavel_Ixsatra_Importer
                Case "frmCalnoLio_Importer" : Importer = frmCalnoLio_Importer
                Case "frmDalnovio_Importer" : Importer = frmDalnovio_Importer
                Case "frmErie_Importer" : Importer = frmErie_Importer
                Case "frmGalnolix_Torlavex_Importer" : Importer = frmGalnolix_Torlavex_Importer
                Case "frmMontgomery_Galnolix_Importer" : Importer = frmMontgomery_Galnolix_Importer
                Case "frmMontgomery_Importer" : Importer = frmMontgomery_Importer
                Case "frmOnondaga_Oswego_Importer" : Importer = frmOnondaga_Oswego_Importer
                Case "frmOntario_Importer" : Importer = frmOntario_Importer
                Case "frmIxtatec_Importer" : Importer = frmIxtatec_Importer
            End Select
            ' An unknown or blank name leaves Importer as Nothing, so nothing opens and the form
            ' stays enabled.
            If Importer Is Nothing Then Exit Sub
            ' The current incident is saved first so the importer works from the stored data.
            If DataDemonDataSet.Incidents.Rows.Count > 0 Then
                Me.Validate()
                Me.IncidentsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
            ' The form is disabled before the importer opens, which blocks edits while the import
            ' runs.
            Me.Enabled = False
            ' Show is not modal, so control returns here at once while the importer stays open.
            Importer.Show()
        Catch ex As Exception
            Me.Enabled = True
            MessageBox.Show(ex.Message, "Importer Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Saves, then opens the incident report; the viewer sets this form's cursor back when it closes.
    ''' The attendance list prints with the incident report.
    ''' </summary>
    Private Sub PicPrint_Click(sender As Object, e As EventArgs) Handles PicPrint.Click, PicPrintAttendance.Click
        Try
            ' Saving only when an incident is loaded keeps UpdateAll from running on an empty
            ' dataset.
            If DataDemonDataSet.Incidents.Rows.Count > 0 Then
                Me.Validate()
                Me.IncidentsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
            Cursor = Cursors.WaitCursor
            ' The viewer is given the binding sources, so it prints the incident and attendance
            ' positioned as on this form.
            frmIncidentReportViewer.NfirsIncident = IncidentsBindingSource
            frmIncidentReportViewer.NfirsAttendance = IncidentAttendanceBindingSource
            ' ShowDialog blocks until the viewer closes, and only then is the cursor reset.
            frmIncidentReportViewer.ShowDialog()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Printing Incident", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' One editor serves both buttons, because towns and zip codes live in the same list.
    ''' </summary>
    Private Sub PicEditTownList_Click(sender As Object, e As EventArgs) Handles PicEditTownList.Click, PicEditZipCodeList.Click
        ' The town and zip lists on this form are not reloaded here after the editor closes.
        frmCity_ZipCodeList.ShowDialog()
    End Sub

    Private Sub PicMutualAidList_Click(sender As Object, e As EventArgs) Handles PicMutualAidList.Click
        ' Opens the mutual aid list editor modally.
        frmMutualAidList.ShowDialog()
    End Sub

#End Region

End Class
