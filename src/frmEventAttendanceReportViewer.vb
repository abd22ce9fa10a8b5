' Shows a member's event attendance report in a ReportViewer for the logged-in customer. Loading
' sets the date pickers to the current calendar year and fills the member list. Refresh takes the
' ID number from the chosen entry, looks up that member's MemberID, passes report parameters,
' fills the dataset through the table adapter and filters it to the event type held by
' frmReportSelectorTree. A mouse wheel over the form sets a flag that cancels the viewer's next
' page change.
Imports Microsoft.Reporting.WinForms

Imports MySql.Data.MySqlClient

Public Class frmEventAttendanceReportViewer

    ''' <summary>
    ''' Both values are copied from frmLogin when this form is created, so later changes on the
    ''' login form are not seen here.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim GlobalMemberID As String = String.Empty
    ''' <summary>
    ''' Written by RefreshButton_Click and read by LookUpGlobalMemberIdNumber, so the ID must be set
    ''' before that lookup runs.
    ''' </summary>
    Dim IDNumber As String = String.Empty
    ''' <summary>
    ''' Set by the form's mouse wheel handler and cleared by the viewer's page navigation handler.
    ''' </summary>
    Dim MouseScroll As Boolean = False
    Private Sub rptEventAttendanceReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            lblSelect.Visible = True

            ' Both helpers show their own error boxes, so this outer Catch only hides anything
            ' they let through.
            Call SetDefaultDates()
            Call Load_Members()

        Catch

        End Try

    End Sub
    Private Sub SetDefaultDates()
        Try

            Dim CurrentDate As Date = Now.Date
            ' The range covers the current year: if today falls in year Y, the pickers run from 1
            ' January Y to 31 December Y.
            Dim LastYearStartDate As Date = New Date(CurrentDate.Year, 1, 1)
            Dim LastYearEndDate As Date = New Date(CurrentDate.Year, 12, 31)

            StartDateTimePicker.Value = LastYearStartDate
            EndDateTimePicker.Value = LastYearEndDate

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Repaints now so the wait message appears before the database work holds the UI
            ' thread.
            Refresh()

            Dim MemberNameValue As String = String.Empty

            ' Combo entries are built by Load_Members as "ID  Last, First MI". Text with no space,
            ' or of four characters or fewer, gets the warning instead of a report.
            If MemberComboBox.Text.Length > 4 And MemberComboBox.Text.Contains(" ") Then
                ' Mid is 1-based and IndexOf is 0-based, so this keeps everything before the first
                ' space. For "1234  SMITH, JOHN A", IndexOf gives 4 and Mid(text, 1, 4) gives
                ' "1234".
                IDNumber = Mid(MemberComboBox.Text, 1, MemberComboBox.Text.IndexOf(" "))

                ' This sets GlobalMemberID for the Fill below. If no row matches, it is left
                ' empty.
                Call LookUpGlobalMemberIdNumber()  'convert the ID number to Globalmemberid

                ' Each name must match a parameter declared in the report definition, or
                ' SetParameters throws and the Catch below shows the message.
                Dim StationReportParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
                Dim EventTypeReportParameter As New ReportParameter("EventTypeParameter", frmReportSelectorTree.EventType)
                Dim StartDateReportParameter As New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
                Dim EndDateReportParameter As New ReportParameter("EndDateParameter", EndDateTimePicker.Value)
                Dim MemberNameReportParameter As New ReportParameter("MemberNameParameter", MemberComboBox.Text)

                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EventTypeReportParameter})
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EndDateReportParameter})
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StartDateReportParameter})
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {MemberNameReportParameter})
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationReportParameter})

                ' Customer, member and date range are applied by the query. The event type is
                ' applied afterwards by the binding source filter.
                EventAttendanceByMemberReportTableAdapter.Fill(DataDemonDataSet.EventAttendanceByMemberReport, GlobalCustomerID, GlobalMemberID, StartDateTimePicker.Value, EndDateTimePicker.Value)
                ' Only the event type the selector entry chose.
                EventAttendanceByMemberReportBindingSource.Filter = "EventType = '" & frmReportSelectorTree.EventType & "'"

                ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 100

                ReportViewer1.RefreshReport()
                lblSelect.Visible = False
                ' Hides the label and restores its prompt so it is ready for the next run.
                lblSelect.Text = "Select start and end dates to generate report"
            Else

                MessageBox.Show("You must select a member!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If

        Catch ex As Exception
            ' The label stays visible here, now showing the prompt instead of the wait message.
            lblSelect.Text = "Select start and end dates to generate report"
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Clears GlobalMemberID first, so a failed or empty lookup cannot leave the previous member's
    ''' ID behind. When several rows match, the loop keeps the last one read.
    ''' </summary>
    Private Sub LookUpGlobalMemberIdNumber()
        GlobalMemberID = String.Empty
        Try

            Dim SearchMySQLDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            SearchMySQLDatabaseConnection.Open()

            Dim SearchMySqlString = "SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDNumber"

            Dim SearchMySQLCommand As New MySql.Data.MySqlClient.MySqlCommand(SearchMySqlString, SearchMySQLDatabaseConnection)
            SearchMySQLCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            SearchMySQLCommand.Parameters.AddWithValue("@IDNumber", IDNumber)

            ' CloseConnection closes the connection when the reader is closed.
            Dim SearchMySQLReader As MySql.Data.MySqlClient.MySqlDataReader = SearchMySQLCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If SearchMySQLReader.HasRows = True Then

                While SearchMySQLReader.Read 'Read data from MEMBER INFORMATION table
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
    ''' Fills the combo box with members of the listed statuses, ordered by last name. The ID comes
    ''' first and is followed by two spaces, which lets RefreshButton_Click split it off at the
    ''' first space.
    ''' </summary>
    Public Sub Load_Members()

        Try
            Dim MySTATION_NUMBER As String = Nothing
            Dim MyFIRST_NAME As String = Nothing
            Dim MyLAST_NAME As String = Nothing
            Dim MyMI As String = Nothing

            ' Clearing first stops a second call from adding every member twice.
            MemberComboBox.Items.Clear()

            Dim MyMySqlConnection2 = New MySqlConnection(MysqlDatabaseConnectionString)
            MyMySqlConnection2.Open()
            Dim MyMySqlQuery = "SELECT IDNumber, LastName, FirstName, MI FROM MemberInformation WHERE Customers_CustomerID = @CustomerID " & " AND (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'SOCIAL' OR Status = 'ASSOCIATE' OR Status = 'CAREER'  OR Status = 'SUPPORT STAFF') " & "ORDER BY LastName"

            Dim MyMySqlCommand2 As New MySqlCommand(MyMySqlQuery, MyMySqlConnection2)
            MyMySqlCommand2.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim MyMySqlDataReader2 As MySqlDataReader = MyMySqlCommand2.ExecuteReader(CommandBehavior.CloseConnection)

            If MyMySqlDataReader2.HasRows = True Then
                While MyMySqlDataReader2.Read 'Read data from MEMBER INFORMATION table
                    MySTATION_NUMBER = MyMySqlDataReader2("IDNumber").ToString
                    MyLAST_NAME = MyMySqlDataReader2("LastName").ToString
                    MyFIRST_NAME = MyMySqlDataReader2("FirstName").ToString
                    MyMI = MyMySqlDataReader2("MI").ToString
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
    ''' This handles the form's wheel events, not ReportViewer1's. It only arms the flag that
    ''' ReportViewer_PageNavigation checks.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel

        MouseScroll = True

    End Sub
    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try

            ' Only the first page change following each mouse wheel over the form is cancelled.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If

        Catch
        End Try
    End Sub
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' Sets the selector form's cursor back to the default, whatever it was while this
            ' report was open.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch

        End Try
        MyBase.Dispose()
    End Sub

End Class
