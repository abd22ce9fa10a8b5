Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Data.OleDb

Public Class frmIncidentImporter_ADI

    ''' <summary>
    ''' These four values are copied from frmLogin once, when this form is created, so later changes
    ''' on the login form are not seen here. GlobalCustomerID scopes every MySQL read and write
    ''' below.
    ''' </summary>
    Friend ApplicationPath As String = Application.StartupPath
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text

    ''' <summary>
    ''' Department code that ImportButton_Click compares to skip certain local incident numbers for
    ''' two departments.
    ''' </summary>
    Dim myFDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Set by the browse button and set again from AdiPathTextBox when an import starts. It is
    ''' spliced into the OLE DB connection string.
    ''' </summary>
    Dim AdiDatabasePath As String = String.Empty
    ''' <summary>
    ''' Built by TestConnectionButton_Click or ImportButton_Click. MarkIncidentsAsImported,
    ''' ImportCloseReport and ReadUnitTimes reuse whichever string was built last, so they must run
    ''' after one of those two methods.
    ''' </summary>
    Dim ADI_ConnectionString As String = String.Empty

    ''' <summary>
    ''' Per-incident state: ImportButton_Click fills these fields for the current source row and the
    ''' helper methods read them, so only one incident can be in progress at a time.
    ''' </summary>
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber2 As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' Midnight of the default date marks "no value" for every Date field here.
    ''' InsertUnitResponceTimes turns that marker into Nothing.
    ''' </summary>
    Dim incident_create As Date = #12:00:00 AM#
    Dim incident_close As Date = #12:00:00 AM#
    ''' <summary>
    ''' Holds the MySQL IncidentID read back after the insert. Location and unit rows are keyed by
    ''' it, and an empty value means the insert or the read-back did not succeed.
    ''' </summary>
    Dim myIncidentID As String = String.Empty

    ''' <summary>
    ''' Set by CheckForDuplicates. True makes InsertNewIncident skip the insert, but
    ''' ImportButton_Click still marks the source row as processed.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    Private MaxIncidentNumber As Integer = 0
    ''' <summary>
    ''' Raised for the length of an import and lowered again on every exit path.
    ''' </summary>
    Dim ImportRunning As Boolean = False

    ''' <summary>
    ''' Location fields are reset once per import run and overwritten per row where the source
    ''' supplies a value. They feed the three lookup methods and InsertIncidentLocation.
    ''' </summary>
    Private incident_location As String = String.Empty
    Private Municipality As String = String.Empty
    Private County As String = String.Empty
    Private Country As String = String.Empty
    Private State As String = String.Empty
    Private ZipCode As String = String.Empty
    Private LocationName As String = String.Empty
    Private StreetPrefix2 As String = String.Empty
    Private StreetNumber As String = String.Empty
    Private StreetName2 As String = String.Empty
    Private StreetSuffix2 As String = String.Empty
    Private StreetType2 As String = String.Empty
    Private PlaceType As String = String.Empty
    Private StructureName As String = String.Empty
    Private Site1 As String = String.Empty
    Private Subsite1 As String = String.Empty
    Private UnitPrefix As String = String.Empty
    Private UnitValue As String = String.Empty
    Private DirOfTravel As String = String.Empty
    Private DistanceMarker As String = String.Empty
    Private Description As String = String.Empty
    Private CrossStreet As String = String.Empty
    ''' <summary>
    ''' Text of the source close report, filled by ImportCloseReport.
    ''' </summary>
    Private IncidentCloseReport As String = String.Empty
    ''' <summary>
    ''' A "latitude, longitude" string that is cleared when it is shorter than four characters.
    ''' </summary>
    Private GpsPoint As String = String.Empty

    Private CommandEstablished As Date = #12:00:00 AM#
    Private CompletedSizeup As Date = #12:00:00 AM#
    Private ExtricationComplete As Date = #12:00:00 AM#
    Private SuppressionComplete As Date = #12:00:00 AM#
    Private WaterOnFire As Date = #12:00:00 AM#
    Private PriSearchBegin As Date = #12:00:00 AM#
    Private PriSearchCompleted As Date = #12:00:00 AM#
    Private FireUnderControl As Date = #12:00:00 AM#
    Private FireKnockedDown As Date = #12:00:00 AM#

    ''' <summary>
    ''' Unit-level fields, refilled for each tblUnitTimes row by ReadUnitTimes and consumed by
    ''' InsertUnitResponceTimes.
    ''' </summary>
    Private UnitID As String = String.Empty
    Private UnitNerisID As String = String.Empty
    Private UnitType As String = String.Empty
    Private ResponseMode As String = String.Empty
    Private UnitTransportMode As String = String.Empty
    Private UnitDispatch As Date = #12:00:00 AM#
    Private UnitEnroute As Date = #12:00:00 AM#
    Private UnitOnscene As Date = #12:00:00 AM#
    Private UnitClear As Date = #12:00:00 AM#
    Private UnitStaging As Date = #12:00:00 AM#
    Private UnitCanceled As Date = #12:00:00 AM#

    ''' <summary>
    ''' Hospital timestamps are reset for every unit row and are sent as Nothing unless they have
    ''' been set.
    ''' </summary>
    Private at_patient As DateTime = #12:00:00 AM#
    Private enroute_to_hospital As DateTime = #12:00:00 AM#
    Private arrived_at_hospital As DateTime = #12:00:00 AM#
    Private transfer_to_agency As DateTime = #12:00:00 AM#
    Private transfer_to_facility As DateTime = #12:00:00 AM#
    Private hospital_cleared As DateTime = #12:00:00 AM#
    Private hospital_destination As String = String.Empty

    ''' <summary>
    ''' Filled from the IncidentSeries column for each imported row.
    ''' </summary>
    Friend IncidentSeries As String = String.Empty

#Region "Form Events"

    ''' <summary>
    ''' Styles the preview grid, loads the RegisteredComputers data for this customer and machine,
    ''' and then tests MySQL. Any failure shows a single message and leaves the form open.
    ''' </summary>
    Private Sub frmOnondaga_ADI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ImportIncidentDataGridView.EnableHeadersVisualStyles = False
            ImportIncidentDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ImportIncidentDataGridView.RowHeadersDefaultCellStyle.BackColor = Color.LightBlue

            ' Filters by customer ID, frmLogin.cpu_ids and machine name. CInt throws if
            ' GlobalCustomerID is not numeric, and that error lands in the catch below.
            Me.RegisteredComputersTableAdapter.Fill(Me.DataDemonDataSet.RegisteredComputers, CInt(GlobalCustomerID), frmLogin.cpu_ids, frmLogin.myMachineName)

            ' The import button stays disabled unless this connection test succeeds.
            TestDatabaseConnection()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens and closes a MySQL connection only to prove that the connection string works. Import
    ''' is enabled only on success, so a failed test blocks imports for this form instance.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            ImportButton.Enabled = False

            Dim MySqlconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            MySqlconnection.Open()
            MySqlconnection.Close()
            MySqlconnection.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            ImportButton.Enabled = True

            ' Repaints so the log line appears before any further work starts.
            Refresh()
        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Only a confirmed dialog changes the path. Cancelling keeps the previous AdiDatabasePath.
    ''' </summary>
    Private Sub BrowseADIButton_Click(sender As Object, e As EventArgs) Handles BrowseADIButton.Click
        Try
            If OpenFileDialog.ShowDialog = DialogResult.OK Then
                ADI_PathComboBox.Text = OpenFileDialog.FileName
                AdiDatabasePath = ADI_PathComboBox.Text
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shows every tblIncidents row in the grid to prove that the source database opens, then saves
    ''' pending RegisteredComputers edits. It uses the path chosen with the browse button, not
    ''' AdiPathTextBox.
    ''' </summary>
    Private Sub TestConnectionButton_Click(sender As Object, e As EventArgs) Handles TestConnectionButton.Click
        Try
            Cursor = Cursors.WaitCursor
            ImportIncidentDataGridView.Rows.Clear()
            Dim myRow As Integer = 0

            ' Rebuilt on every test so that ADI_ConnectionString matches the last browsed path. A
            ' bad path makes Open throw into the outer catch, which reports a failed connection
            ' test.
            ADI_ConnectionString = "Provider=Microsoft.Ace.OleDb.12.0; Data Source = " + AdiDatabasePath + "; OLE DB Services=-1;  Jet OLEDB:Database Password=ADI_DB_PASSWORD;"

            Dim ADI_Connection As New OleDbConnection
            ADI_Connection.ConnectionString = ADI_ConnectionString
            ADI_Connection.Open()

            ' Unlike the import query, this one has no filter, so rows that were already processed
            ' are shown too.
            Dim ADISQLstring = "SELECT* FROM tblIncidents"

            Dim AdiSqlCommand As New OleDbCommand(ADISQLstring, ADI_Connection)
            Dim drA As OleDbDataReader
            ' CloseConnection ties the connection's lifetime to the reader, so closing drA also
            ' closes ADI_Connection.
            drA = AdiSqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If drA.HasRows Then
                While drA.Read()
                    Try
                        ' Each source row adds one grid row, and column indexes 0 to 19 must
                        ' follow the grid's column order. An error while filling a row is
                        ' swallowed, which leaves that row partly filled, and the loop continues.
                        ImportIncidentDataGridView.Rows.Add()
                        myRow = ImportIncidentDataGridView.Rows.Count - 1

                        ImportIncidentDataGridView.Item(0, myRow).Value = drA("IncidentNFIRS").ToString
                        ImportIncidentDataGridView.Item(1, myRow).Value = drA("FinalTypeText").ToString
                        ImportIncidentDataGridView.Item(2, myRow).Value = drA("LocNumberPost").ToString
                        ImportIncidentDataGridView.Item(3, myRow).Value = drA("LocPrefix").ToString
                        ImportIncidentDataGridView.Item(4, myRow).Value = drA("LocStreetName").ToString
                        ImportIncidentDataGridView.Item(5, myRow).Value = drA("LocStreetType").ToString
                        ImportIncidentDataGridView.Item(6, myRow).Value = drA("LocSuffix").ToString
                        ImportIncidentDataGridView.Item(7, myRow).Value = drA("LocApt").ToString
                        ImportIncidentDataGridView.Item(8, myRow).Value = drA("Municipality").ToString
                        ' The date columns are stored as raw values rather than strings.
                        ImportIncidentDataGridView.Item(9, myRow).Value = drA("DispatchDateNFIRS")
                        ImportIncidentDataGridView.Item(10, myRow).Value = drA("DispatchTimeNFIRS").ToString
                        ImportIncidentDataGridView.Item(11, myRow).Value = drA("DispatchDateNFIRS")
                        ImportIncidentDataGridView.Item(12, myRow).Value = drA("EnrouteTimeNFIRS").ToString
                        ImportIncidentDataGridView.Item(13, myRow).Value = drA("OnSceneDateNFIRS")
                        ImportIncidentDataGridView.Item(14, myRow).Value = drA("OnSceneTimeNFIRS").ToString
                        ImportIncidentDataGridView.Item(15, myRow).Value = drA("CloseDateNFIRS")
                        ImportIncidentDataGridView.Item(16, myRow).Value = drA("CloseTimeNFIRS").ToString
                        ImportIncidentDataGridView.Item(17, myRow).Value = drA("Incident").ToString
                        ImportIncidentDataGridView.Item(18, myRow).Value = drA("Name").ToString
                        ImportIncidentDataGridView.Item(19, myRow).Value = drA("Phone").ToString

                    Catch
                    End Try
                End While

            End If

            drA.Close()
            ADI_Connection.Close()
            AdiSqlCommand.Dispose()
            ADI_Connection.Dispose()

            Cursor = Cursors.Default
            MessageBox.Show("ADI Connection Successful", "Connection Test", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After the success message, this commits grid-bound edits and pushes
            ' RegisteredComputers changes through the TableAdapterManager. A save error is caught
            ' below and reported as a failed connection test.
            Validate()
            Me.RegisteredComputersBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

        Catch ex As Exception
            MessageBox.Show("ADI Connection Failed  " + ex.Message, "Connection Test", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Sets ProcessedByNFIRS for the current LocalIncidentNumber2 in the source. The import query
    ''' requires ProcessedByNFIRS = false, so the row is skipped on later runs. This uses its own
    ''' OLE DB connection while the import reader is still open on another one.
    ''' </summary>
    Private Sub MarkIncidentsAsImported()
        Try
            Dim ADI_Connection As New OleDbConnection
            ADI_Connection.ConnectionString = ADI_ConnectionString
            ' OLE DB binds "?" placeholders by position, so the "@Incident" name below is only a
            ' label.
            Dim SQLstring3 As String = "Update tblIncidents  SET ProcessedByNFIRS = true WHERE Incident = ?"
            Dim comm3 As New OleDbCommand(SQLstring3, ADI_Connection)
            comm3.Parameters.AddWithValue("@Incident", LocalIncidentNumber2)
            ADI_Connection.Open()
            comm3.ExecuteNonQuery()
            ADI_Connection.Close()
        Catch ex As Exception
            Cursor = Cursors.Default
            LogListBox.Items.Add("Update ADI Incident Proccessed Error" + ControlChars.Cr + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' On closing, refreshes the incident list form if it has been shown, so newly imported
    ''' incidents appear there. Any error is ignored so that closing is never blocked.
    ''' </summary>
    Private Sub frmOnondaga_ADI_Closed(sender As Object, e As EventArgs) Handles MyBase.FormClosing

        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.LoadIncidentList()
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form once it has closed, releasing its controls and components.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

#End Region

#Region "Import Data"

    ''' <summary>
    ''' Main import: checks the path, resets the shared fields, and then runs the per-row chain for
    ''' every closed, unprocessed source incident whose IncidentNFIRS is seven characters long. Each
    ''' row has its own Try, so a failing incident is logged and the loop moves on.
    ''' </summary>
    Private Sub ImportButton_Click(sender As Object, e As EventArgs) Handles ImportButton.Click

        Try
            ' The import takes its path from AdiPathTextBox, which overrides any path chosen with
            ' the browse button.
            AdiDatabasePath = AdiPathTextBox.Text
            If File.Exists(AdiDatabasePath) = False Then
                Cursor = Cursors.Default
                LogListBox.Items.Add("")
                LogListBox.Items.Add("ADI Path not valid")
                Exit Sub
            End If
            ' Rebuilt here so the helper methods that reuse ADI_ConnectionString open the same
            ' file this import reads.
            ADI_ConnectionString = "Provider=Microsoft.Ace.OleDb.12.0; Data Source = " + AdiDatabasePath + "; OLE DB Services=-1;  Jet OLEDB:Database Password=ADI_DB_PASSWORD;"
            Cursor = Cursors.WaitCursor

            ImportRunning = True
            neris_incident_id = String.Empty
            incident_internal_id = String.Empty
            Incident_Number = String.Empty
            LocalIncidentNumber2 = String.Empty
            incident_code = String.Empty
            incident_create = #12:00:00 AM#
            incident_close = #12:00:00 AM#
            myIncidentID = String.Empty

            incident_location = String.Empty
            Municipality = String.Empty
            County = String.Empty
            ' Country is the only field given a non-empty default, and no row changes it.
            Country = "US"
            State = String.Empty
            ZipCode = String.Empty
            LocationName = String.Empty
            StreetPrefix2 = String.Empty
            StreetNumber = String.Empty
            StreetName2 = String.Empty
            StreetSuffix2 = String.Empty
            StreetType2 = String.Empty
            PlaceType = String.Empty
            StructureName = String.Empty
            Site1 = String.Empty
            Subsite1 = String.Empty
            UnitPrefix = String.Empty
            UnitValue = String.Empty
            DirOfTravel = String.Empty
            DistanceMarker = String.Empty
            Description = String.Empty
            CrossStreet = String.Empty

            GpsPoint = String.Empty
            IncidentCloseReport = String.Empty
            IncidentSeries = String.Empty


            DuplicateIncident = False
            Dim Answer As String = String.Empty

            Dim ADI_Connection As New OleDbConnection
            ADI_Connection.ConnectionString = ADI_ConnectionString
            ADI_Connection.Open()

            ' The filter keeps closed transmissions that are not yet processed, have a local
            ' Incident value and have a seven-character IncidentNFIRS. MarkIncidentsAsImported
            ' flips ProcessedByNFIRS, and that is what removes a row from later runs.
            Dim ADISQLstring As String = "SELECT* FROM tblIncidents WHERE XmissionType = 'Closed' AND ProcessedByNFIRS = false AND Incident IS NOT NULL AND LEN(IncidentNFIRS) = 7"
            Dim AdiSqlCommand As New OleDbCommand(ADISQLstring, ADI_Connection)
            Dim drA As OleDbDataReader
            drA = AdiSqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If drA.HasRows Then
                While drA.Read()
                    Try
                        ' Resets the fields that a row might not overwrite, so values from the
                        ' previous incident do not carry into this one.
                        incident_create = #12:00:00 AM#
                        incident_close = #12:00:00 AM#
                        County = String.Empty
                        myIncidentID = String.Empty
                        LocalIncidentNumber2 = drA("Incident").ToString
                        Incident_Number = drA("IncidentNFIRS").ToString
                        IncidentSeries = drA("IncidentSeries").ToString
                        Description = drA("FinalTypeText").ToString

                        StreetNumber = drA("LocNumberPost").ToString
                        StreetPrefix2 = drA("LocPrefix").ToString
                        StreetName2 = drA("LocStreetName").ToString
                        StreetType2 = drA("LocStreetType").ToString
                        StreetSuffix2 = drA("LocSuffix").ToString
                        UnitPrefix = drA("LocApt").ToString
                        Municipality = drA("Municipality").ToString

                        ' CountyFormat holds a code that is mapped to a county name further down.
                        Dim CountyCode As String = drA("CountyFormat").ToString
                        ' Missing coordinates produce ", " (two characters), which the length
                        ' check below clears to empty.
                        GpsPoint = drA("Latitude").ToString + ", " + drA("Longitude").ToString

                        ' Strips the "_V" and "_T" markers and the surrounding spaces, so "ABC_V "
                        ' becomes "ABC". The cleaned text is also the first guess for the zip
                        ' code.
                        Municipality = Municipality.Replace("_V", "")
                        Municipality = Municipality.Replace("_T", "")
                        Municipality = Municipality.Trim
                        ' ZipCode starts as the municipality text because LookupMunicipality
                        ' searches City_ZipCodeList by ZipCode. If the source field already held a
                        ' zip code, that lookup replaces Municipality with the matching city name.
                        ZipCode = Municipality

                        ' Both the date and the time must be present. The date part and the time
                        ' part come from separate columns and are joined as text, so a date D and
                        ' a time 14:05:09 parse as "D 14:05:09".
                        If IsDBNull(drA("DispatchDate")) = False And IsDBNull(drA("DispatchTime")) = False Then
                            Dim myDispatchDate As String = drA("DispatchDate").ToShortDateString
                            Dim myDispatchTime As String = drA("DispatchTime").tolongTimeString
                            incident_create = DateTime.Parse(myDispatchDate + " " + myDispatchTime)
                            ' The close time defaults to the dispatch time, so an incident without
                            ' close columns gets a zero-length span.
                            incident_close = incident_create
                        End If
                        ' When the close date and close time are both present, they replace that
                        ' default.
                        If IsDBNull(drA("CloseDate")) = False And IsDBNull(drA("CloseTime")) = False Then
                            Dim myCloseDate As String = drA("CloseDate").ToShortDateString
                            Dim myCloseTime As String = drA("CloseTime").tolongTimeString
                            incident_close = DateTime.Parse(myCloseDate + " " + myCloseTime)
                        End If

                        ' Codes not listed here leave County empty, because it was reset at the
                        ' top of the row.
                        If CountyCode = "1" Then County = "ONONDAGA"
                        If CountyCode = "3" Then County = "LIVINGSTON"
                        If CountyCode = "5" Then County = "SOLNOLOR"
                        If CountyCode = "9" Then County = "CALDAVEL"
                        If CountyCode = "11" Then County = "MELDETEC"
                        If CountyCode = "16" Then County = "OSWEGO"

                        If GpsPoint.Length < 4 Then GpsPoint = ""

                        ' For department 34053, local numbers containing "TUE" are skipped, and
                        ' for department 34023, local numbers containing "LFE" are skipped. Exit
                        ' Try leaves such a row untouched: nothing is inserted and the row is not
                        ' marked processed, so it is skipped again on every run.
                        If (myFDID = "34053" And LocalIncidentNumber2.Contains("TUE")) Or (myFDID = "34023" And LocalIncidentNumber2.Contains("LFE")) Then
                            Exit Try
                        End If

                        ' Street names of five or more characters are checked for an intersection
                        ' separator, "/" first and then "@". Shorter names are treated as an
                        ' address.
                        If StreetName2.Length > 4 Then
                            Dim atSymbol As Integer = 0
                            If StreetName2.Contains("/") Then
                                atSymbol = StreetName2.IndexOf("/")
                                ' IndexOf is zero-based and Mid is one-based, so atSymbol + 2
                                ' starts just after the separator. For example, "MAIN ST/ELM ST"
                                ' has "/" at 7, which gives CrossStreet "ELM ST" (at most 25
                                ' characters) and StreetName2 "MAIN ST". The street number is
                                ' dropped for intersections.
                                CrossStreet = Trim(Mid(StreetName2, atSymbol + 2, 25)).Trim
                                StreetName2 = Trim(Mid(StreetName2, 1, atSymbol)).Trim
                                StreetNumber = ""
                                incident_location = "INTERSECTION"

                            ElseIf StreetName2.Contains("@") Then
                                ' Same split as above, with "@" as the separator.
                                atSymbol = StreetName2.IndexOf("@")
                                CrossStreet = Trim(Mid(StreetName2, atSymbol + 2, 25)).Trim
                                StreetName2 = Trim(Mid(StreetName2, 1, atSymbol)).Trim
                                StreetNumber = ""
                                incident_location = "INTERSECTION"

                            Else
                                ' With no separator this is a plain address, and any cross street
                                ' left from a previous row is cleared.
                                incident_location = "ADDRESS"
                                CrossStreet = ""
                            End If

                        Else
                            ' A short street name is treated as an address, and the cross street
                            ' is cleared.
                            incident_location = "ADDRESS"
                            CrossStreet = ""
                        End If

                        ' The order matters. The lookups must run before the display and the
                        ' insert that read their results. CheckForDuplicates must run just before
                        ' InsertNewIncident, which skips the insert when DuplicateIncident is set.
                        ImportCloseReport()
                        GetMaxIncidentNumber()
                        LookupMunicipality()
                        LookupZipCode()
                        LookupStreetType()
                        PopulateIncidentListBox()
                        CheckForDuplicates()
                        InsertNewIncident()
                        ' A row is marked processed when it was a duplicate (including a duplicate
                        ' check that failed) or when both the insert and the ID read-back
                        ' succeeded. A failed insert leaves the row unprocessed, so the next run
                        ' retries it.
                        If DuplicateIncident Or myIncidentID <> String.Empty Then MarkIncidentsAsImported()

                    Catch ex As Exception
                        ' The error is logged with the local number, and the loop continues with
                        ' the next row.
                        LogListBox.Items.Add("Incident " + LocalIncidentNumber2 + " Import Error" + ControlChars.Cr + ex.Message)
                    End Try
                End While

                ' The completion message appears only when at least one row matched the filter.
                Cursor = Cursors.Default
                LogListBox.Items.Add("")
                LogListBox.Items.Add("Incident Import Complete")
                ImportRunning = False
            Else
                ' No source row matched the filter.
                Cursor = Cursors.Default
                LogListBox.Items.Add("")
                LogListBox.Items.Add("No New Incidents to Import")
                ImportRunning = False
            End If
            ' Because of CloseConnection, closing the reader also closes ADI_Connection.
            drA.Close()
            ADI_Connection.Close()
            AdiSqlCommand.Dispose()
            ADI_Connection.Dispose()

            Cursor = Cursors.Default
            ImportRunning = False

        Catch ex As Exception
            ImportRunning = False
            Cursor = Cursors.Default
            LogListBox.Items.Add(ex.Message + "Import Error")
        Finally
            ' The cursor and the flag are restored on every path out of the import.
            Cursor = Cursors.Default
            ImportRunning = False
        End Try
    End Sub

    ''' <summary>
    ''' Looks up City_ZipCodeList by the current ZipCode for this customer. On a match, Municipality
    ''' becomes the upper-cased City and State is set, and with several matches the last row read
    ''' wins. No match, or any error, silently leaves both fields as they were.
    ''' </summary>
    Private Sub LookupMunicipality()
        Try
            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim SQLstring4 As String = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
            Dim sqlCommand4 As New MySqlCommand(SQLstring4, MysqlConn)
            sqlCommand4.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            sqlCommand4.Parameters.AddWithValue("@ZipCode", ZipCode)
            Dim MyReader4 As MySqlDataReader
            MyReader4 = sqlCommand4.ExecuteReader(CommandBehavior.CloseConnection)
            If MyReader4.HasRows Then
                While MyReader4.Read()
                    State = MyReader4("State").ToString
                    Municipality = MyReader4("City").ToString.ToUpper
                End While
            End If
            MyReader4.Close()
            MysqlConn.Close()
            sqlCommand4.Dispose()
            MysqlConn.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reverse lookup by city name, case-insensitive on both sides (LCASE in SQL, ToLower here),
    ''' that sets ZipCode and State from the last matching row. It runs after LookupMunicipality, so
    ''' a zip-code match there supplies the city name used here.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim SQLstring4 As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
            Dim sqlCommand4 As New MySqlCommand(SQLstring4, MysqlConn)
            sqlCommand4.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            sqlCommand4.Parameters.AddWithValue("@City", Municipality.ToLower)
            Dim MyReader4 As MySqlDataReader
            MyReader4 = sqlCommand4.ExecuteReader(CommandBehavior.CloseConnection)
            If MyReader4.HasRows Then
                While MyReader4.Read()
                    State = MyReader4("State").ToString
                    ZipCode = MyReader4("ZipCode").ToString
                End While
            End If
            MyReader4.Close()
            MysqlConn.Close()
            sqlCommand4.Dispose()
            MysqlConn.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Normalises StreetType2 to its long form. A value of two or more characters that matches
    ''' ShortStreetType or LongStreetType (compared in upper case) is replaced by that row's
    ''' LongStreetType. An unmatched value becomes empty, and a shorter value is left as it is.
    ''' </summary>
    Private Sub LookupStreetType()
        Try

            If StreetType2.Length >= 2 Then
                Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()
                Dim SQLstring As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim sqlCommand As New MySqlCommand(SQLstring, MysqlConn)
                sqlCommand.Parameters.AddWithValue("@StreetType", StreetType2.ToUpper)
                Dim myReader As MySqlDataReader
                myReader = sqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If myReader.HasRows Then
                    While myReader.Read()
                        StreetType2 = myReader("LongStreetType").ToString
                    End While
                Else
                    StreetType2 = ""
                End If
                myReader.Close()
                MysqlConn.Close()
                sqlCommand.Dispose()
                MysqlConn.Dispose()
            End If

        Catch ex As Exception
            ' This message box pauses the import loop until it is dismissed.
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sets DuplicateIncident when this customer already has an incident with the same
    ''' LocalIncidentNumber. Only the local number is compared, not the incident number or the
    ''' dates.
    ''' </summary>
    Private Sub CheckForDuplicates()

        Try
            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim SQLstring As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim sqlCommand As New MySqlCommand(SQLstring, MysqlConn)
            sqlCommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber2)
            sqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim myReader As MySqlDataReader
            myReader = sqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If myReader.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            MysqlConn.Close()
            sqlCommand.Dispose()
            MysqlConn.Dispose()

        Catch ex As Exception
            ' A failed check counts as a duplicate, so nothing is inserted, and the caller still
            ' marks the source row as processed.
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' When Incident_Number is not exactly seven characters, assigns the next internal number for
    ''' the dispatch year as MAX(incident_internal_id) + 1, so a maximum of 41 gives "42". A
    ''' seven-character source number is kept as it is.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Try

            If Incident_Number.Length <> 7 Then

                ' The year starts as the current year. incident_create is a Date, so IsDate
                ' accepts it and its year is used.
                Dim myYear As String = Now.Year
                If IsDate(incident_create) Then
                    myYear = Year(incident_create)

                ElseIf IsDate(incident_close) Then
                    myYear = Year(incident_close)
                End If

                Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()
                Dim newSQL As String = "SELECT MAX(incident_internal_id) FROM NERIS_core_mod_incident WHERE YEAR(DispatchDate) = @Year AND Customers_CustomerID = @CustomerID"
                Dim Command As New MySqlCommand(newSQL, MysqlConn)
                Command.Parameters.AddWithValue("@Year", myYear)
                Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' When the customer has no incident in that year, MAX returns DBNull, IsNumeric
                ' fails, and Incident_Number keeps its source value. The query runs twice, once to
                ' test the result and once to read it.
                If IsNumeric(Command.ExecuteScalar) Then
                    Dim myMaxIncidentNumber As Integer = CInt(Command.ExecuteScalar)
                    myMaxIncidentNumber = myMaxIncidentNumber + 1
                    Incident_Number = myMaxIncidentNumber.ToString
                End If
                MysqlConn.Close()
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" + ControlChars.Cr + ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the close-report text for the current local incident from tblXmissionText into
    ''' IncidentCloseReport. With several rows the last one read wins, and with no rows the field
    ''' stays empty from the reset above.
    ''' </summary>
    Private Sub ImportCloseReport()
        Try
            IncidentCloseReport = String.Empty

            Dim ADI_Connection As New OleDbConnection
            ADI_Connection.ConnectionString = ADI_ConnectionString
            ADI_Connection.Open()

            Dim ADISQLstring As String = "SELECT CompleteText FROM tblXmissionText WHERE Incident = ?"

            Dim AdiSqlCommand As New OleDbCommand(ADISQLstring, ADI_Connection)
            AdiSqlCommand.Parameters.AddWithValue("@Incident", LocalIncidentNumber2)
            Dim drA As OleDbDataReader

            drA = AdiSqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If drA.HasRows Then
                While drA.Read()

                    ' The value is assigned without ToString, so a DBNull value throws and is
                    ' logged by the catch below.
                    IncidentCloseReport = drA("CompleteText")

                End While
                LogListBox.Items.Add("Incident Close Report Complete")
            End If
            drA.Close()
            ADI_Connection.Close()
            AdiSqlCommand.Dispose()
            ADI_Connection.Dispose()

        Catch ex As Exception
            LogListBox.Items.Add("Error Adding Rip and Run" + ControlChars.Cr + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the prepared fields for the current incident into IncidentListBox before the
    ''' duplicate check, so duplicates are listed as well. The Date fields are concatenated as text
    ''' in the current culture's format.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Incident Number: " + Incident_Number)
            IncidentListBox.Items.Add("Local Incident Number: " + LocalIncidentNumber2)
            IncidentListBox.Items.Add("Incident Created: " + incident_create)
            IncidentListBox.Items.Add("Incident Cleared: " + incident_close)
            IncidentListBox.Items.Add("Dispatch Description: " + Description)
            IncidentListBox.Items.Add("Site Name: " + Site1)
            IncidentListBox.Items.Add("Street Number: " + StreetNumber)
            IncidentListBox.Items.Add("Street PreFix: " + StreetPrefix2)
            IncidentListBox.Items.Add("Street Name: " + StreetName2)
            IncidentListBox.Items.Add("Street Type: " + StreetType2)
            IncidentListBox.Items.Add("Street Suffix: " + StreetSuffix2)
            IncidentListBox.Items.Add("CrossStreet: " + CrossStreet)
            IncidentListBox.Items.Add("Municipality: " + Municipality)
            IncidentListBox.Items.Add("Zip Code: " + ZipCode)
            IncidentListBox.Items.Add("State: " + State)
            IncidentListBox.Items.Add("County: " + County)
            IncidentListBox.Items.Add("Country: " + Country)
            IncidentListBox.Items.Add("")
            ' The log gets a one-line note, while the detail goes to IncidentListBox.
            LogListBox.Items.Add("Incident " + LocalIncidentNumber2 + " Read from ADI")
            IncidentListBox.Refresh()
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Inserts the base incident row and, only on success, calls GetIncidentID to carry on with the
    ''' location and unit rows. Duplicates return early without touching the database.
    ''' </summary>
    Private Sub InsertNewIncident()
        Dim MysqlConn As MySqlConnection = Nothing
        Try

            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            MysqlConn = New MySqlConnection(MysqlDatabaseConnectionString)
            Dim SQLstring As String = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim SqlComm As New MySqlCommand(SQLstring, MysqlConn)
            SqlComm.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            SqlComm.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            SqlComm.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber2
            SqlComm.Parameters.Add("@DispatchDate", MySqlDbType.Datetime).Value = incident_create
            SqlComm.Parameters.Add("@close_date_time", MySqlDbType.Datetime).Value = incident_close
            SqlComm.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            ' Flags the row as having been imported from dispatch.
            SqlComm.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            SqlComm.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            ' GpsPoint is empty when the source had no usable coordinates.
            SqlComm.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint

            MysqlConn.Open()
            SqlComm.ExecuteNonQuery()
            MysqlConn.Close()

            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            ' The read-back must follow the insert, because the location and unit rows need the
            ' IncidentID that the insert produced.
            GetIncidentID()
        Catch ex As Exception
            ' On failure myIncidentID stays empty, so ImportButton_Click does not mark the source
            ' row and the next run tries it again.
            If MysqlConn IsNot Nothing Then MysqlConn.Close()
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " + ControlChars.Cr + ex.Message)
            IncidentListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads back the IncidentID of the incident just inserted by matching customer and local
    ''' number, then writes its location and unit times. With several rows for that local number,
    ''' the last one read wins.
    ''' </summary>
    Private Sub GetIncidentID()
        Try
            ' Cleared first, so a failed read leaves it empty, which stops the source row from
            ' being marked processed.
            myIncidentID = String.Empty

            Dim MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            Dim SQLstring As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim sqlCommand As New MySqlCommand(SQLstring, MysqlConn)
            sqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            sqlCommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber2)
            Dim myReader As MySqlDataReader
            myReader = sqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If myReader.HasRows Then
                While myReader.Read()
                    myIncidentID = myReader("IncidentID").ToString
                End While
            End If
            myReader.Close()
            MysqlConn.Close()
            sqlCommand.Dispose()
            MysqlConn.Dispose()

            ' Location is written first, then units. Both methods log their own errors instead of
            ' throwing, so the success lines below are still added when they fail.
            InsertIncidentLocation()
            ReadUnitTimes()

            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" + ControlChars.Cr + ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub

    ''' <summary>
    ''' Writes one civic-location row for the incident from the shared location fields. The place,
    ''' site, subsite, unit value, direction, distance and structure fields are sent as they were
    ''' reset at the start of the import, because this importer fills none of them.
    ''' </summary>
    Private Sub InsertIncidentLocation()
        Dim ADI_Connection As MySqlConnection = Nothing
        Try

            ' An empty street number, which every intersection has, is sent as Nothing instead of
            ' "".
            If StreetNumber = "" Then StreetNumber = Nothing

            ADI_Connection = New MySqlConnection(MysqlDatabaseConnectionString)
            Dim ADI_Insert As String = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim ADI_command As New MySqlCommand(ADI_Insert, ADI_Connection)
            ADI_command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            ADI_command.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            ADI_command.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            ADI_command.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix2
            ADI_command.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName2
            ADI_command.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix2
            ADI_command.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType2
            ADI_command.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            ADI_command.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            ADI_command.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            ADI_command.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            ADI_command.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            ADI_command.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            ADI_command.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            ADI_command.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            ' LocApt was stored in UnitPrefix and goes to the unit-type column.
            ADI_command.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            ADI_command.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            ADI_command.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            ADI_command.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            ' incident_location, which is "ADDRESS" or "INTERSECTION", goes into
            ' nl_additional_info.
            ADI_command.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            ADI_command.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            ADI_command.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet

            ADI_Connection.Open()
            ADI_command.ExecuteNonQuery()
            ADI_Connection.Close()

        Catch ex As Exception
            If ADI_Connection IsNot Nothing Then ADI_Connection.Close()
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " + ControlChars.Cr + ex.Message)
            IncidentListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try
    End Sub

#Region "Unit Times"

    ''' <summary>
    ''' Resets the unit and hospital fields, then reads every tblUnitTimes row for the current local
    ''' incident. It inserts one unit-response row per unit that has an enroute or an on-scene time.
    ''' </summary>
    Private Sub ReadUnitTimes()

        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty
        ' Response and transport modes default to "EMERGENT" for every unit, while UnitNerisID and
        ' UnitType stay empty.
        ResponseMode = "EMERGENT"
        UnitTransportMode = "EMERGENT"
        UnitDispatch = #12:00:00 AM#
        UnitEnroute = #12:00:00 AM#
        UnitOnscene = #12:00:00 AM#
        UnitClear = #12:00:00 AM#
        UnitStaging = #12:00:00 AM#
        UnitCanceled = #12:00:00 AM#

        at_patient = #12:00:00 AM#
        enroute_to_hospital = #12:00:00 AM#
        arrived_at_hospital = #12:00:00 AM#
        transfer_to_agency = #12:00:00 AM#
        transfer_to_facility = #12:00:00 AM#
        hospital_cleared = #12:00:00 AM#
        hospital_destination = String.Empty

        Try

            Dim ADI_Connection As New OleDbConnection
            ADI_Connection.ConnectionString = ADI_ConnectionString
            ADI_Connection.Open()

            Dim ADISQLstring As String = "SELECT * FROM tblUnitTimes WHERE Incident = ?"

            Dim AdiSqlCommand As New OleDbCommand(ADISQLstring, ADI_Connection)
            AdiSqlCommand.Parameters.AddWithValue("@Incident", LocalIncidentNumber2)
            Dim drA As OleDbDataReader

            drA = AdiSqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If drA.HasRows Then
                While drA.Read()

                    ' Per-row reset, so a unit that lacks a time does not inherit the previous
                    ' unit's value.
                    UnitID = String.Empty
                    UnitDispatch = #12:00:00 AM#
                    UnitEnroute = #12:00:00 AM#
                    UnitOnscene = #12:00:00 AM#
                    UnitClear = #12:00:00 AM#
                    UnitStaging = #12:00:00 AM#
                    UnitCanceled = #12:00:00 AM#

                    at_patient = #12:00:00 AM#
                    enroute_to_hospital = #12:00:00 AM#
                    arrived_at_hospital = #12:00:00 AM#
                    transfer_to_agency = #12:00:00 AM#
                    transfer_to_facility = #12:00:00 AM#
                    hospital_cleared = #12:00:00 AM#

                    UnitID = drA("Unit").ToString

                    ' Dispatch goes through Date.Parse on the column value, while the other three
                    ' columns are assigned directly. DBNull columns keep the midnight marker.
                    If IsDBNull(drA("Dispatch")) = False Then UnitDispatch = Date.Parse(drA("Dispatch"))
                    If IsDBNull(drA("Respond")) = False Then UnitEnroute = drA("Respond")
                    If IsDBNull(drA("OnScene")) = False Then UnitOnscene = drA("OnScene")
                    If IsDBNull(drA("Available")) = False Then UnitClear = drA("Available")

                    ' Units with neither an enroute nor an on-scene time are skipped, so a unit
                    ' with only Dispatch and Available set writes no row.
                    If UnitEnroute <> #12:00:00 AM# Or UnitOnscene <> #12:00:00 AM# Then
                        InsertUnitResponceTimes()
                    End If
                End While
                LogListBox.Items.Add("Unit Times Complete")
            End If
            drA.Close()
            ADI_Connection.Close()
            AdiSqlCommand.Dispose()
            ADI_Connection.Dispose()

        Catch ex As Exception
            ' Now() is concatenated as text in front of the message.
            LogListBox.Items.Add(Now() + "  ERROR READING TIMES" + ControlChars.Cr + ex.Message)
            LogListBox.Items.Add("")
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one NERIS_mod_unit_response row from the unit fields, together with turnout and
    ''' travel spans derived from the times.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()
        Dim ADI_Connection As MySqlConnection = Nothing
        Try
            ' Nothing stands for "no time" in the Datetime parameters below.
            Dim mynulldate As Object = Nothing
            ADI_Connection = New MySqlConnection(MysqlDatabaseConnectionString)
            If ADI_Connection.State = ConnectionState.Open Then ADI_Connection.Close()
            Dim ADI_Insert As String = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            Dim ADI_command As New MySqlCommand(ADI_Insert, ADI_Connection)
            ADI_command.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            ADI_command.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            ADI_command.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            ADI_command.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            ADI_command.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            ADI_command.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            ADI_command.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            ' Each timestamp equal to the midnight marker is sent as Nothing; otherwise its value
            ' is sent.
            If UnitDispatch = #12:00:00 AM# Then ADI_command.Parameters.Add("@UnitDispatch", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@UnitDispatch", MySqlDbType.Datetime).Value = UnitDispatch
            If UnitEnroute = #12:00:00 AM# Then ADI_command.Parameters.Add("@UnitEnroute", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@UnitEnroute", MySqlDbType.Datetime).Value = UnitEnroute
            If UnitOnscene = #12:00:00 AM# Then ADI_command.Parameters.Add("@UnitOnscene", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@UnitOnscene", MySqlDbType.Datetime).Value = UnitOnscene
            If UnitClear = #12:00:00 AM# Then ADI_command.Parameters.Add("@UnitClear", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@UnitClear", MySqlDbType.Datetime).Value = UnitClear
            If UnitStaging = #12:00:00 AM# Then ADI_command.Parameters.Add("@UnitStaging", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@UnitStaging", MySqlDbType.Datetime).Value = UnitStaging
            If UnitCanceled = #12:00:00 AM# Then ADI_command.Parameters.Add("@UnitCanceled", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@UnitCanceled", MySqlDbType.Datetime).Value = UnitCanceled

            If at_patient = #12:00:00 AM# Then ADI_command.Parameters.Add("@at_patient", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@at_patient", MySqlDbType.Datetime).Value = at_patient
            If enroute_to_hospital = #12:00:00 AM# Then ADI_command.Parameters.Add("@enroute_to_hospital", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@enroute_to_hospital", MySqlDbType.Datetime).Value = enroute_to_hospital
            If arrived_at_hospital = #12:00:00 AM# Then ADI_command.Parameters.Add("@arrived_at_hospital", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@arrived_at_hospital", MySqlDbType.Datetime).Value = arrived_at_hospital
            If transfer_to_agency = #12:00:00 AM# Then ADI_command.Parameters.Add("@transfer_to_agency", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@transfer_to_agency", MySqlDbType.Datetime).Value = transfer_to_agency
            If transfer_to_facility = #12:00:00 AM# Then ADI_command.Parameters.Add("@transfer_to_facility", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@transfer_to_facility", MySqlDbType.Datetime).Value = transfer_to_facility
            If hospital_cleared = #12:00:00 AM# Then ADI_command.Parameters.Add("@hospital_cleared", MySqlDbType.Datetime).Value = mynulldate Else ADI_command.Parameters.Add("@hospital_cleared", MySqlDbType.Datetime).Value = hospital_cleared

            Dim EnrouteTimespan As Object
            Try
                ' Turnout is enroute minus dispatch, computed only when both are set. For example,
                ' dispatch at 10:00:00 and enroute at 10:01:30 give 00:01:30.
                If UnitDispatch <> #12:00:00 AM# And UnitEnroute <> #12:00:00 AM# And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then EnrouteTimespan = UnitEnroute.Subtract(UnitDispatch) Else EnrouteTimespan = Nothing
            Catch
                EnrouteTimespan = Nothing
            End Try
            ADI_command.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteTimespan

            Dim ArrivedTimespan As Object
            Try
                ' Travel is on-scene minus enroute. For example, enroute at 10:01:30 and on scene
                ' at 10:07:30 give 00:06:00.
                If UnitEnroute <> #12:00:00 AM# And UnitOnscene <> #12:00:00 AM# And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then ArrivedTimespan = UnitOnscene.Subtract(UnitEnroute) Else ArrivedTimespan = Nothing
            Catch
                ArrivedTimespan = Nothing
            End Try
            ADI_command.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedTimespan

            ADI_Connection.Open()
            ADI_command.ExecuteNonQuery()
            ADI_Connection.Close()

        Catch ex As Exception
            ' Errors go to IncidentListBox, and ReadUnitTimes continues with the next unit row.
            If ADI_Connection IsNot Nothing Then ADI_Connection.Close()
            Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " + ControlChars.Cr + ex.Message)
            IncidentListBox.Items.Add("")
        End Try

    End Sub

#End Region


#End Region


End Class
