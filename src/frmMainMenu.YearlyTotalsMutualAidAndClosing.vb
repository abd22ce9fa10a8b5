' Counts incidents per calendar year for the current customer and summarises mutual aid for a
' chosen year, all straight from MySQL. GetYearlyIncidentTotalsNFIRS sets the shared Year0Count
' through Year9Count from the Incidents table. GetYearlyIncidentTotalsNERIS then adds NERIS counts
' onto those same fields, so the NFIRS method has to run first for the totals to combine
' correctly. MutualAidGivenTotals clears MutualAidDataGridView and fills it with a count per
' department, and MutualAidReceivedTotals appends a single received total beneath it. Each query
' opens its own connection and filters by GlobalCustomerID, and errors are shown in a message box
' instead of being thrown. The closing handlers shut the login form and the other open forms when
' this menu closes.
Imports MySql.Data.MySqlClient
Imports System.Drawing
Imports System.Windows
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Imports System.Linq

Partial Public Class frmMainMenu
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter


    ''' <summary>
    ''' Fills Year0Count through Year9Count with Incidents counts for GlobalCustomerID, one calendar
    ''' year per field. Year0 is CurrentYear and YearN is N years before it. The ten queries run one
    ''' after another on a single open connection. Each field is overwritten with =, so this method
    ''' starts the yearly totals and GetYearlyIncidentTotalsNERIS finishes them by adding to the
    ''' same fields.
    ''' </summary>
    Public Sub GetYearlyIncidentTotalsNFIRS()
        ' Declared outside the Try so the Finally block can still dispose it when Open or any
        ' query throws.
        Dim CountConnection As MySqlConnection = Nothing
        Try
            'Gets the yearly incident count for each of the last 10 years.

            ' Initialize variables
            Dim StartDateString As String = String.Empty
            Dim EndDateString As String = String.Empty
            Dim CountCommand As String

            ' Open connection to MySQL
            CountConnection = New MySqlConnection(MySqlDatabaseConnectionString)
            CountConnection.Open()

            'Get Year0 Count (Current Year)
            StartDateString = CurrentYear & "-01" & "-01 00:00:00"
            EndDateString = CurrentYear & "-12" & "-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM Incidents " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
            ' Each year gets its own command object, disposed right after its value is read, while
            ' the connection stays open for all ten.
            Dim IncidentCountCommand1 As New MySqlCommand(CountCommand, CountConnection)
            ' Every query in this method filters on GlobalCustomerID, so only the current
            ' customer's incidents are counted.
            IncidentCountCommand1.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand1.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand1.Parameters.AddWithValue("@EndDate", EndDateString)
            ' COUNT(*) with no GROUP BY always returns exactly one row, so a year with no
            ' incidents stores 0 instead of nothing.
            Year0Count = IncidentCountCommand1.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand1.Dispose()

            'Get Year 1 Count
            StartDateString = (CurrentYear - 1) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 1) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM Incidents " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand2 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand2.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand2.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand2.Parameters.AddWithValue("@EndDate", EndDateString)
            Year1Count = IncidentCountCommand2.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand2.Dispose()

            'Get Year 2 Count
            StartDateString = (CurrentYear - 2) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 2) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM Incidents " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand3 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand3.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand3.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand3.Parameters.AddWithValue("@EndDate", EndDateString)
            Year2Count = IncidentCountCommand3.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand3.Dispose()

            'Get Year3 Count 
            StartDateString = (CurrentYear - 3) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 3) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM Incidents " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand4 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand4.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand4.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand4.Parameters.AddWithValue("@EndDate", EndDateString)
            Year3Count = IncidentCountCommand4.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand4.Dispose()

            'Get Year4 Count 
            StartDateString = (CurrentYear - 4) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 4) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM Incidents " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand5 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand5.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand5.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand5.Parameters.AddWithValue("@EndDate", EndDateString)
            Year4Count = IncidentCountCommand5.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand5.Dispose()

            'Get Year5 Count 
            StartDateString = (CurrentYear - 5) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 5) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM Incidents " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand6 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand6.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand6.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand6.Parameters.AddWithValue("@EndDate", EndDateString)
            Year5Count = IncidentCountCommand6.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand6.Dispose()

            'Get Year6 Count 
            StartDateString = (CurrentYear - 6) & "-01-01"
            EndDateString = (CurrentYear - 6) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM Incidents " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand7 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand7.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand7.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand7.Parameters.AddWithValue("@EndDate", EndDateString)
            Year6Count = IncidentCountCommand7.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand7.Dispose()

            'Get Year7 Count 
            StartDateString = (CurrentYear - 7) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 7) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM Incidents " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand8 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand8.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand8.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand8.Parameters.AddWithValue("@EndDate", EndDateString)
            Year7Count = IncidentCountCommand8.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand8.Dispose()

            'Get Year8 Count 
            StartDateString = (CurrentYear - 8) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 8) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM Incidents " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand9 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand9.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand9.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand9.Parameters.AddWithValue("@EndDate", EndDateString)
            Year8Count = IncidentCountCommand9.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand9.Dispose()

            'Get Year9 Count 
            StartDateString = (CurrentYear - 9) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 9) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM Incidents " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand10 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand10.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand10.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand10.Parameters.AddWithValue("@EndDate", EndDateString)
            ' Year9Count is the oldest year, CurrentYear - 9, which makes ten years counted in
            ' all.
            Year9Count = IncidentCountCommand10.ExecuteScalar()     'gets total yearly incidents
            IncidentCountCommand10.Dispose()

            ' Close and dispose of connections.
            CountConnection.Close()
            CountConnection.Dispose()

        Catch ex As Exception
            ' An exception ends the sequence early. Fields assigned before the failing query keep
            ' their new values, later fields keep whatever they held before, and nothing is
            ' rethrown to the caller.
            MessageBox.Show(ex.Message, "Error loading yearly NFIRS incident count", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If CountConnection IsNot Nothing Then CountConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Adds NERIS_core_mod_incident counts for the same ten years into Year0Count through
    ''' Year9Count using +=. The combined totals are only right when GetYearlyIncidentTotalsNFIRS
    ''' has just reset the fields; running this alone or twice adds onto old values. For example, an
    ''' NFIRS count of 120 plus a NERIS count of 30 for the current year leaves Year0Count at 150.
    ''' </summary>
    Public Sub GetYearlyIncidentTotalsNERIS()
        Dim CountConnection As MySqlConnection = Nothing
        Try
            'Adds the yearly incident count for each of the last 10 years from the NERIS incidents.

            ' Initialize variables
            Dim StartDateString As String = String.Empty
            Dim EndDateString As String = String.Empty
            Dim CountCommand As String

            ' Open connection to MySQL
            CountConnection = New MySqlConnection(MySqlDatabaseConnectionString)
            CountConnection.Open()

            'Get Year0 Count (Current Year)
            StartDateString = CurrentYear & "-01" & "-01 00:00:00"
            EndDateString = CurrentYear & "-12" & "-31 23:59:59"
            ' Same structure as the NFIRS query, but it reads NERIS_core_mod_incident and filters
            ' on its DispatchDate column.
            CountCommand = "SELECT Count(*) " &
                                      "FROM NERIS_core_mod_incident " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim IncidentCountCommand1 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand1.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand1.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand1.Parameters.AddWithValue("@EndDate", EndDateString)
            ' The += keeps the NFIRS count already stored for this year and adds the NERIS count
            ' to it.
            Year0Count += IncidentCountCommand1.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand1.Dispose()

            'Get Year 1 Count
            StartDateString = (CurrentYear - 1) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 1) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM NERIS_core_mod_incident " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand2 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand2.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand2.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand2.Parameters.AddWithValue("@EndDate", EndDateString)
            Year1Count += IncidentCountCommand2.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand2.Dispose()

            'Get Year 2 Count
            StartDateString = (CurrentYear - 2) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 2) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM NERIS_core_mod_incident " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand3 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand3.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand3.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand3.Parameters.AddWithValue("@EndDate", EndDateString)
            Year2Count += IncidentCountCommand3.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand3.Dispose()

            'Get Year3 Count 
            StartDateString = (CurrentYear - 3) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 3) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM NERIS_core_mod_incident " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand4 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand4.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand4.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand4.Parameters.AddWithValue("@EndDate", EndDateString)
            Year3Count += IncidentCountCommand4.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand4.Dispose()

            'Get Year4 Count 
            StartDateString = (CurrentYear - 4) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 4) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM NERIS_core_mod_incident " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand5 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand5.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand5.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand5.Parameters.AddWithValue("@EndDate", EndDateString)
            Year4Count += IncidentCountCommand5.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand5.Dispose()

            'Get Year5 Count 
            StartDateString = (CurrentYear - 5) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 5) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM NERIS_core_mod_incident " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand6 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand6.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand6.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand6.Parameters.AddWithValue("@EndDate", EndDateString)
            Year5Count += IncidentCountCommand6.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand6.Dispose()

            'Get Year6 Count 
            StartDateString = (CurrentYear - 6) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 6) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM NERIS_core_mod_incident " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand7 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand7.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand7.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand7.Parameters.AddWithValue("@EndDate", EndDateString)
            Year6Count += IncidentCountCommand7.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand7.Dispose()

            'Get Year7 Count 
            StartDateString = (CurrentYear - 7) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 7) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM NERIS_core_mod_incident " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand8 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand8.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand8.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand8.Parameters.AddWithValue("@EndDate", EndDateString)
            Year7Count += IncidentCountCommand8.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand8.Dispose()

            'Get Year8 Count 
            StartDateString = (CurrentYear - 8) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 8) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM NERIS_core_mod_incident " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand9 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand9.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand9.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand9.Parameters.AddWithValue("@EndDate", EndDateString)
            Year8Count += IncidentCountCommand9.ExecuteScalar()      'gets total yearly incidents
            IncidentCountCommand9.Dispose()

            'Get Year9 Count 
            StartDateString = (CurrentYear - 9) & "-01-01 00:00:00"
            EndDateString = (CurrentYear - 9) & "-12-31 23:59:59"
            CountCommand = "SELECT Count(*) " &
                                      "FROM NERIS_core_mod_incident " &
                                      "WHERE Customers_CustomerID = @CustomerID AND " &
                                      "DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim IncidentCountCommand10 As New MySqlCommand(CountCommand, CountConnection)
            IncidentCountCommand10.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            IncidentCountCommand10.Parameters.AddWithValue("@StartDate", StartDateString)
            IncidentCountCommand10.Parameters.AddWithValue("@EndDate", EndDateString)
            Year9Count += IncidentCountCommand10.ExecuteScalar()     'gets total yearly incidents
            IncidentCountCommand10.Dispose()

            ' Close and dispose of connections.
            CountConnection.Close()
            CountConnection.Dispose()

        Catch ex As Exception
            ' If a query fails partway, the years already processed include NERIS counts and the
            ' remaining years hold only their NFIRS totals.
            MessageBox.Show(ex.Message, "Error loading yearly NERIS incident count", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If CountConnection IsNot Nothing Then CountConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds MutualAidDataGridView as a list of department names, each with the number of times
    ''' it appears in GIVEN aid records dispatched during SelectedYear. Column 0 holds the shortened
    ''' name and column 1 the count. One record can name several departments separated by commas,
    ''' and each one is counted on its own.
    ''' </summary>
    Private Sub MutualAidGivenTotals()
        Dim CountConnection As MySqlConnection = Nothing
        Try
            ' Clearing first makes this method the start of the grid rebuild.
            ' MutualAidReceivedTotals later appends its rows below what this method leaves.
            MutualAidDataGridView.Rows.Clear()
            Dim DepartmentFound As Boolean = False
            Dim CompareDepartmentName As String
            Dim ThisCount As Integer = 0

            ' Uses SelectedYear rather than CurrentYear, so the list follows the year chosen for
            ' display and not the ten-year window above.
            Dim StartDateString As String = SelectedYear & "-01" & "-01  00:00:00"
            Dim EndDateString As String = SelectedYear & "-12" & "-31 23:59:59"

            CountConnection = New MySqlConnection(MySqlDatabaseConnectionString) 'connection for count lists
            CountConnection.Open()
            Dim LookupCommand As String = "SELECT incident_aid_department_name
                                  FROM NERIS_core_mod_incident 
                                  WHERE Customers_CustomerID = @CustomerID AND " &
                                           "incident_aid_direction = 'GIVEN' " &
                                           " AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim CountCommand As New MySqlCommand(LookupCommand, CountConnection)
            CountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            CountCommand.Parameters.AddWithValue("@StartDate", StartDateString)
            CountCommand.Parameters.AddWithValue("@EndDate", EndDateString)
            ' With CloseConnection, closing the reader also closes the underlying connection.
            Dim CountReader As MySqlDataReader = CountCommand.ExecuteReader(CommandBehavior.CloseConnection)
            Dim CountArray() As String

            ' When nothing matches, the grid stays empty after the Clear above.
            If CountReader.HasRows Then
                While CountReader.Read
                    ' A null department name becomes an empty string through ToString. Splitting
                    ' "A,,B" yields an empty middle part, which the check below skips.
                    CountArray = Split(CountReader("incident_aid_department_name").ToString, ",")

                    For Each element In CountArray
                        DepartmentFound = False
                        ' Empty parts, such as one left by a trailing comma or a null column, are
                        ' ignored and never add a row.
                        If element = "" Then
                        Else
                            ' Shortens a name by removing every "VOLUNTEER", keeping the first 20
                            ' characters, trimming, then cutting at the last space. Example: "EAST
                            ' VALLEY FIRE DISTRICT" becomes "EAST VALLEY FIRE DIS", whose last
                            ' space is at index 16, giving "EAST VALLEY FIRE". Any name that still
                            ' contains a space loses its last word, so "ABC DEF" becomes "ABC".
                            ' Names that shorten to the same text are counted together.
                            Try
                                element = element.Replace("VOLUNTEER", "")
                                element = Mid(element, 1, 20).Trim
                                ' With no space left, LastIndexOf returns -1 and Mid throws on the
                                ' negative length. The empty Catch then keeps the value from the
                                ' step before, so a one-word name stays as its first 20
                                ' characters. A part made only of spaces trims to empty this way
                                ' and is still added, because the empty check ran before
                                ' shortening.
                                element = Mid(element, 1, element.LastIndexOf(" ")).Trim
                            Catch
                            End Try

                            ' The first name of a load starts the list with a count of 1.
                            If MutualAidDataGridView.Rows.Count = 0 Then
                                MutualAidDataGridView.Rows.Add(element, 1)
                            Else
                                ' This first pass only decides whether the name is already
                                ' present. Matching is exact and case-sensitive, so names
                                ' differing only in case get separate rows.
                                For x As Integer = 0 To MutualAidDataGridView.Rows.Count - 1
                                    CompareDepartmentName = MutualAidDataGridView.Rows(x).Cells(0).Value.ToString
                                    If CompareDepartmentName = element Then
                                        DepartmentFound = True
                                    End If
                                Next

                                If DepartmentFound = False Then
                                    MutualAidDataGridView.Rows.Add(element, 1)
                                Else
                                    ' The second pass increments the matching row. A row is only
                                    ' added when no match exists, so each name appears in one row.
                                    For x As Integer = 0 To MutualAidDataGridView.Rows.Count - 1
                                        CompareDepartmentName = MutualAidDataGridView.Rows(x).Cells(0).Value.ToString
                                        If CompareDepartmentName = element Then
                                            ThisCount = CInt(MutualAidDataGridView.Rows(x).Cells(1).Value)

                                            ' Example: a row holding 2 becomes 3 for each further
                                            ' occurrence of that name.
                                            MutualAidDataGridView.Rows(x).Cells(1).Value = ThisCount + 1
                                        End If
                                    Next
                                End If
                            End If
                        End If
                    Next
                End While
            End If
            ' Closing the reader has already closed the connection through CloseConnection, so the
            ' Close that follows has nothing left to close.
            CountReader.Close()
            CountConnection.Close()
            CountCommand.Dispose()
            CountConnection.Dispose()

            ' The panel colour changes only when the whole load succeeds; any exception skips this
            ' line.
            Panel1.BackColor = Color.Black
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Mutual Aid Totals", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If CountConnection IsNot Nothing Then CountConnection.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Appends a blank row and a "MUTUAL AID RECEIVED" row holding the number of RECEIVED aid
    ''' entries in SelectedYear. It does not clear the grid, so calling it after
    ''' MutualAidGivenTotals places the total under the per-department list. Calling it again adds
    ''' another pair of rows.
    ''' </summary>
    Private Sub MutualAidReceivedTotals()
        Dim CountConnection As MySqlConnection = Nothing
        Try
            Dim ThisCount As Integer = 0

            Dim StartDateString As String = SelectedYear & "-01" & "-01  00:00:00"
            Dim EndDateString As String = SelectedYear & "-12" & "-31 23:59:59"

            CountConnection = New MySqlConnection(MySqlDatabaseConnectionString) 'connection for count lists
            CountConnection.Open()
            Dim LookupCommand As String = "SELECT incident_aid_department_name
                                  FROM NERIS_core_mod_incident 
                                  WHERE Customers_CustomerID = @CustomerID AND " &
                                           "incident_aid_direction = 'RECEIVED' " &
                                           " AND DispatchDate BETWEEN @StartDate AND @EndDate"
            Dim CountCommand As New MySqlCommand(LookupCommand, CountConnection)
            CountCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            CountCommand.Parameters.AddWithValue("@StartDate", StartDateString)
            CountCommand.Parameters.AddWithValue("@EndDate", EndDateString)
            Dim CountReader As MySqlDataReader = CountCommand.ExecuteReader(CommandBehavior.CloseConnection)
            Dim CountArray() As String

            If CountReader.HasRows Then
                While CountReader.Read
                    ' Counts comma-separated parts rather than records, and empty parts are not
                    ' skipped. "A,B" adds 2, "A," also adds 2, and a null column adds 1, because
                    ' Split on an empty string returns one empty element. Unlike the GIVEN list,
                    ' names are neither shortened nor grouped.
                    CountArray = Split(CountReader("incident_aid_department_name").ToString, ",")

                    For Each element In CountArray
                        ThisCount = ThisCount + 1
                    Next
                End While
            End If
            CountReader.Close()
            CountConnection.Close()
            CountCommand.Dispose()
            CountConnection.Dispose()

            ' The blank row separates the total from the department list above. Both rows are
            ' added only after the query succeeds, so on an error nothing is appended.
            MutualAidDataGridView.Rows.Add("", "")
            MutualAidDataGridView.Rows.Add("MUTUAL AID RECEIVED", ThisCount)

            Panel1.BackColor = Color.Black
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Mutual Aid ReceivedTotals", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If CountConnection IsNot Nothing Then CountConnection.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Closing the main menu also closes the default frmLogin instance. An exception here is only
    ''' shown; it does not cancel the close, because e.Cancel is never set.
    ''' </summary>
    Private Sub MainMenuForm_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            frmLogin.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Closing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Once the menu has closed, closes the other open forms, walking from the last index down to
    ''' 1. Counting down means that when a Close removes a form from OpenForms, the lower indices
    ''' still to be visited do not shift. The form at index 0 is never closed by this loop.
    ''' </summary>
    Private Sub MainMenuForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            For i As Integer = My.Application.OpenForms.Count - 1 To 1 Step -1
                My.Application.OpenForms.Item(i).Close()
            Next


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Close Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
