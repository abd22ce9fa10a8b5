Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

''' <summary>
''' Every event and incident one member attended in the chosen dates, with points and hours.
''' Rebuilds this customer's rows in MemberPointsReport, then fills the member's rows.
''' </summary>
Public Class frmDetailedMemberAttendanceReportViewer

    ''' <summary>
    ''' These are read from frmLogin once, when the form instance is created.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Set by LookUpGlobalMemberIdNumber from IDNumber. It stays empty when no member matches.
    ''' </summary>
    Dim GlobalMemberID As String = String.Empty
    ''' <summary>
    ''' Holds the ID text cut from the chosen combo item and is the key for the MemberID lookup.
    ''' </summary>
    Dim IDNumber As String = String.Empty
    ''' <summary>
    ''' Set by a wheel event on the form and cleared by the next PageNavigation, which that event
    ''' then cancels.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    ''' <summary>
    ''' The dates are set before the members load. Each method shows its own errors, and this empty
    ''' Catch handles anything else.
    ''' </summary>
    Private Sub frmDetailedMemberAttendanceReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The prompt stays visible until a report has been generated.
            lblSelect.Visible = True
            SetDefaultDates()
            Load_Members()
        Catch
        End Try
    End Sub

    Private Sub SetDefaultDates()
        Try
            ' January 1 through December 31 of the current year.
            Dim CurrentDate As Date = Now.Date
            Dim Start_Date As Date = New Date(CurrentDate.Year, 1, 1)
            Dim End_Date As Date = New Date(CurrentDate.Year, 12, 31)
            StartDateTimePicker.Value = Start_Date
            EndDateTimePicker.Value = End_Date
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The steps run in order: cut the ID from the combo text, look up MemberID, set the report
    ''' parameters, rebuild MemberPointsReport, and then fill only this member's rows. The fill must
    ''' follow the rebuild or it would read the rows of the previous run.
    ''' </summary>
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            ' Combo items are "IDNumber  LastName, FirstName MI", so the ID is the text before the first space.
            If MemberComboBox.Text.Length > 4 And MemberComboBox.Text.Contains(" ") Then
                ' Mid is 1-based and IndexOf is 0-based, so the index doubles as the length. For
                ' example, "1234  Smith, John A" has its first space at 4, giving Mid(text, 1, 4)
                ' = "1234".
                IDNumber = Mid(MemberComboBox.Text, 1, MemberComboBox.Text.IndexOf(" "))
                ' Must run before FillByMember, which converts GlobalMemberID with CInt. If no
                ' member matches, the ID stays empty, CInt throws, and the Catch below shows the
                ' error.
                Call LookUpGlobalMemberIdNumber()

                lblSelect.Visible = True
                lblSelect.Text = "Please Wait...  Generating Report"
                ' Repaints now so the wait message shows before the fill blocks the UI thread.
                Refresh()

                Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
                ' The report parameters take the picker values as they are, while the queries use
                ' the whole-day bounds below.
                Dim StartDateParameter As New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
                Dim EndDateParameter As New ReportParameter("EndDateParameter", EndDateTimePicker.Value)
                ' 00:00:00 on the start date and 23:59:59 on the end date keep both whole days.
                Dim Sdate As Date = StartDateTimePicker.Value.ToString("yyyy-MM-dd") + " 00:00:00"
                Dim EDate As Date = EndDateTimePicker.Value.ToString("yyyy-MM-dd") + " 23:59:59"

                ReportViewer1.LocalReport.SetParameters(StationParameter)
                ReportViewer1.LocalReport.SetParameters(StartDateParameter)
                ReportViewer1.LocalReport.SetParameters(EndDateParameter)
                ' Carries the full combo text with the ID included, for example "1234  Smith, John
                ' A".
                Dim MemberNameParameter As New ReportParameter("MemberNameParameter", MemberComboBox.Text)
                ReportViewer1.LocalReport.SetParameters(MemberNameParameter)

                RebuildMemberPointsTable(Sdate, EDate)

                ' Of the rows just rebuilt for the whole customer, only this member's events,
                ' incidents and 'Drills' row are loaded.
                MemberPointsReportTableAdapter.FillByMember(DataDemonDataSet.MemberPointsReport, GlobalCustomerID, CInt(GlobalMemberID))

                ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 100
                ReportViewer1.RefreshReport()

                ' The label is hidden only after success. On failure the Catch restores the prompt
                ' text but leaves the label showing.
                lblSelect.Visible = False
                ' Resets the text for the next time the label is shown.
                lblSelect.Text = "Select start and end dates to generate report"
            Else
                ' Reached when the combo text is four characters or fewer, or when it has no
                ' space, as with a blank or short typed entry.
                MessageBox.Show("You must select a member!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Catch ex As Exception
            lblSelect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the ID first means a failed or empty lookup never keeps the previous member's ID.
    ''' If several rows match, the last one read wins.
    ''' </summary>
    Private Sub LookUpGlobalMemberIdNumber()
        GlobalMemberID = String.Empty
        Try

            Dim SearchMySQLDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            SearchMySQLDatabaseConnection.Open()

            Dim SearchMySqlString = "SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDNumber"

            Dim SearchMySQLCommand As New MySqlCommand(SearchMySqlString, SearchMySQLDatabaseConnection)
            SearchMySQLCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            SearchMySQLCommand.Parameters.AddWithValue("@IDNumber", IDNumber)

            ' CloseConnection ties the connection to the reader, so closing the reader also closes
            ' the connection.
            Dim SearchMySQLReader As MySqlDataReader = SearchMySQLCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If SearchMySQLReader.HasRows = True Then
                While SearchMySQLReader.Read
                    GlobalMemberID = SearchMySQLReader("MemberID").ToString
                End While
            End If
            SearchMySQLReader.Close()
            SearchMySQLDatabaseConnection.Close()
            SearchMySQLCommand.Dispose()
            SearchMySQLDatabaseConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The status list here matches the one in the last insert of RebuildMemberPointsTable, so
    ''' every member offered in the combo gets a row in the rebuilt table.
    ''' </summary>
    Public Sub Load_Members()
        Try
            Dim MySTATION_NUMBER As String = Nothing
            Dim MyFIRST_NAME As String = Nothing
            Dim MyLAST_NAME As String = Nothing
            Dim MyMI As String = Nothing

            ' The list is cleared first, so a second call does not add each member twice.
            MemberComboBox.Items.Clear()

            Dim MyMySqlConnection2 = New MySqlConnection(MysqlDatabaseConnectionString)
            MyMySqlConnection2.Open()
            ' Rows are sorted by last name only, so members who share a last name come in the
            ' order the database returns them.
            Dim MyMySqlQuery = "SELECT IDNumber, LastName, FirstName, MI FROM MemberInformation WHERE Customers_CustomerID = @CustomerID " & " AND (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'SOCIAL' OR Status = 'ASSOCIATE' OR Status = 'CAREER'  OR Status = 'SUPPORT STAFF') " & "ORDER BY LastName"

            Dim MyMySqlCommand2 As New MySqlCommand(MyMySqlQuery, MyMySqlConnection2)
            MyMySqlCommand2.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim MyMySqlDataReader2 As MySqlDataReader = MyMySqlCommand2.ExecuteReader(CommandBehavior.CloseConnection)

            If MyMySqlDataReader2.HasRows = True Then
                While MyMySqlDataReader2.Read
                    MySTATION_NUMBER = MyMySqlDataReader2("IDNumber").ToString
                    MyLAST_NAME = MyMySqlDataReader2("LastName").ToString
                    MyFIRST_NAME = MyMySqlDataReader2("FirstName").ToString
                    MyMI = MyMySqlDataReader2("MI").ToString
                    ' Same layout as frmEventAttendanceReportViewer: the ID is the text before the first space.
                    MemberComboBox.Items.Add(MySTATION_NUMBER & "  " & MyLAST_NAME & ", " & MyFIRST_NAME & " " & MyMI)
                End While
            End If
            MyMySqlDataReader2.Close()
            MyMySqlConnection2.Close()
            MyMySqlCommand2.Dispose()
            MyMySqlConnection2.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds this customer's rows in MemberPointsReport for the chosen dates, as
    ''' frmAttendancePercentagesReportViewer does: the old rows go first so a rerun does not
    ''' duplicate them, then one row per event attended (points, credit hours), one per NERIS
    ''' incident attended, and one empty row for every listed member so members with no
    ''' activity still show.
    ''' </summary>
    Private Sub RebuildMemberPointsTable(StartDate As Date, EndDate As Date)
        ' The delete has no date condition, so it removes every row of this customer whatever its
        ' EventDate.
        RunReportQuery("DELETE FROM MemberPointsReport WHERE Customers_CustomerID = @CustomerID", StartDate, EndDate, "Error Deleting Records")

        ' Each event attended gives one row per member, with LosapPoints as Points and that
        ' member's CreditHours from AttendanceLink. BETWEEN includes both bounds, so an event at
        ' 23:59:59 on the end date is still counted.
        RunReportQuery("INSERT INTO MemberPointsReport ( Members_MemberID, IDNumber, LastName, FirstName, MI, Suffix, Status, Activity, Description, Points, Hours, FundraiserCredit, EventDate, Customers_CustomerID ) " &
                       "SELECT MemberInformation.MemberID, MemberInformation.IDNumber, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI, MemberInformation.Suffix, MemberInformation.Status, " &
                       "Attendance.EventType, Attendance.Description, Attendance.LosapPoints, AttendanceLink.CreditHours, Attendance.FundraiserCredit, Attendance.EventDate, Attendance.Customers_CustomerID " &
                       "FROM Attendance INNER JOIN AttendanceLink ON Attendance.EventID = AttendanceLink.Attendance_EventID " &
                       "INNER JOIN MemberInformation ON AttendanceLink.MemberInformation_MemberID = MemberInformation.MemberID " &
                       "WHERE (Attendance.Customers_CustomerID = @CustomerID) AND (Attendance.EventDate BETWEEN @StartDate AND @EndDate)", StartDate, EndDate, "Error Updating Events")

        ' GROUP BY keeps one row per incident per member.
        RunReportQuery("INSERT INTO MemberPointsReport ( Members_MemberID, IDNumber, LastName, FirstName, MI, Suffix, Status, Activity, Description, Points, EventDate, Customers_CustomerID ) " &
                       "SELECT MemberInformation.MemberID, MemberInformation.IDNumber, MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI, MemberInformation.Suffix, MemberInformation.Status, " &
                       "'Incidents', NERIS_core_mod_incident.Nature, NERIS_core_mod_incident.AttendancePoints, NERIS_core_mod_incident.DispatchDate, NERIS_core_mod_incident.Customers_CustomerID " &
                       "FROM NERIS_core_mod_incident INNER JOIN IncidentAttendance ON NERIS_core_mod_incident.IncidentID = IncidentAttendance.NERIS_core_mod_incident_IncidentID " &
                       "INNER JOIN MemberInformation ON IncidentAttendance.MemberInformation_MemberID = MemberInformation.MemberID " &
                       "WHERE (NERIS_core_mod_incident.Customers_CustomerID = @CustomerID) AND (NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate) " &
                       "GROUP BY NERIS_core_mod_incident.IncidentID, MemberInformation.MemberID", StartDate, EndDate, "Error Updating Incidents")

        ' This insert gives no Points, Hours or EventDate, so each row carries only the member's
        ' identity and status under Activity 'Drills'.
        RunReportQuery("INSERT INTO MemberPointsReport ( Members_MemberID, IDNumber, LastName, FirstName, MI, Suffix, Status, Activity, Customers_CustomerID ) " &
                       "SELECT MemberID, IDNumber, LastName, FirstName, MI, Suffix, Status, 'Drills', Customers_CustomerID FROM MemberInformation " &
                       "WHERE (Customers_CustomerID = @CustomerID) AND (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'SOCIAL' OR Status = 'ASSOCIATE' OR Status = 'CAREER'  OR Status = 'SUPPORT STAFF')", StartDate, EndDate, "Error Inserting All Members")
    End Sub

    ''' <summary>
    ''' Runs one statement for this customer and the chosen dates. An error is shown and the steps
    ''' after it still run.
    ''' </summary>
    Private Sub RunReportQuery(Query As String, StartDate As Date, EndDate As Date, ErrorTitle As String)
        ' A new connection is opened for each statement. Every statement gets the same three
        ' parameters, and the DELETE refers only to @CustomerID.
        Try
            Dim MySqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim command As MySqlCommand = New MySqlCommand(Query, MySqlConn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDate)
            command.Parameters.AddWithValue("@EndDate", EndDate)
            ' The connection is opened after the parameters are added and closed straight after
            ' the statement runs.
            MySqlConn.Open()
            command.ExecuteNonQuery()
            MySqlConn.Close()
            command.Dispose()
            MySqlConn.Dispose()
        Catch ex As Exception
            ' This form's cursor is restored before the error box appears, and the caller then
            ' goes on to its next step.
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the form's own wheel event, not one raised by ReportViewer1.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    ''' <summary>
    ''' When the flag is not set, navigation goes ahead unchanged.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' The first page change after each wheel event is cancelled once.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dispose sits outside the Try, so it runs even if resetting the selector form's cursor fails.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' Restores the selector form's cursor when this viewer closes.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        MyBase.Dispose()
    End Sub

End Class
