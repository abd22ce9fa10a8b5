' Sets up the incident form and fills its incident list for one calendar year. The Load handler
' disables input fields, sets the shared year values (StartDate, EndDate, ShortYear, TwoYear),
' shows or hides every edit control according to IncidentsButtonEdit, and starts two one-shot
' timers. LoadTimer runs first and reads the customer's importer name and station, then calls
' LoadIncidentList. LoadTimer1 runs two seconds later and fills the dropdown lists.
' LoadIncidentList rebuilds the grid from the database, enables or disables the fields, and loads
' the selected incident into the dataset by the ID in grid column 11. The year buttons change that
' range and reload the list.
Imports MySql.Data.MySqlClient

Partial Public Class frmIncidents
    Inherits System.Windows.Forms.Form

    Private Sub frmIncidents_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Cursor = Cursors.WaitCursor 'Change mouse cursor to Windows Busy cursor

            ' CheckForIllegalCrossThreadCalls is a shared property, so turning it off affects
            ' every control in the application, not only this form.
            Control.CheckForIllegalCrossThreadCalls = False 'Allows filling tables with other threads.  Needed to fix a ADO.Net error

            'Disables all form fields
            For Each ctl As Control In Me.Controls
                ' Only the form's direct child controls are visited, so fields inside containers
                ' such as tab pages or panels are not disabled by this loop.
                If TypeOf (ctl) Is ComboBox Then
                    DirectCast(ctl, ComboBox).Enabled = False
                End If
                If TypeOf (ctl) Is TextBox Then
                    DirectCast(ctl, TextBox).Enabled = False
                End If
                If TypeOf (ctl) Is DateTimePicker Then
                    DirectCast(ctl, DateTimePicker).Enabled = False
                End If
                If TypeOf (ctl) Is NumericUpDown Then
                    DirectCast(ctl, NumericUpDown).Enabled = False
                End If
            Next

            ' The year values are built from today's date. For year YYYY, StartDate is
            ' "YYYY-01-01", EndDate is "YYYY-12-31", and ShortYear is the last two digits followed
            ' by "%". LoadIncidentList uses ShortYear as a LIKE pattern on the incident number.
            CurrentDate = Now().Date
            SelectedDate = CurrentDate
            CurrentYear = CurrentDate.ToString("yyyy")
            TwoYear = CurrentDate.ToString("yy")
            ShortYear = CurrentDate.ToString("yy") & "%"
            StartDate = CurrentYear & "-01-01"
            EndDate = CurrentYear & "-12-31"
            lblIncidentYear.Text = CurrentYear

            'Makes the tab control Owner-Drawn so that the tab headers can be colored 
            IncidentsTabControl.DrawMode = TabDrawMode.OwnerDrawFixed

            'Makes the dropdown lists Fixed Owner-Drawn so that the menu items can be colored 
            Thier_FDID_NumberComboBox.DrawMode = DrawMode.OwnerDrawFixed
            OfficeInChargeComboBox.DrawMode = DrawMode.OwnerDrawFixed
            MemberMakingReportComboBox.DrawMode = DrawMode.OwnerDrawFixed


            ' In read-only mode, every save, add, delete, error-check, list-edit, attendance,
            ' mutual-aid, casualty and attachment control is hidden. The Else branch shows the
            ' same set of controls again, so the two lists must stay matched when controls are
            ' added.
            If IncidentsButtonEdit = False Then
                IncidentsLabel.Text = "Incident Reports (Read Only)"
                PicSave.Visible = False
                lblSave.Visible = False
                PicAdd.Visible = False
                lblAdd.Visible = False
                PicDelete.Visible = False
                lblDelete.Visible = False
                PicCheckErrors.Visible = False
                lblCheckErrors.Visible = False

                PicEditIncidentNumber.Visible = False
                PicEditDispatchInformationList.Visible = False
                PicEditStreetList.Visible = False
                PicEditTownList.Visible = False
                PicEditZipCodeList.Visible = False
                PicEditCrossStreetList.Visible = False

                PicAddAttendance.Visible = False
                lblAddAttendance.Visible = False
                PicAddAttendance1.Visible = False
                lblAddAttendance1.Visible = False
                PicDeleteAttendance.Visible = False
                lblDeleteAttendance.Visible = False

                PicMutualAidList.Visible = False

                EditFirefighterCasualtiesButton.Visible = False
                EditCivilianCasualtiesButton.Visible = False

                AddAttachment.Visible = False
                lblAddAttachment.Visible = False
                PicDeleteAttachment.Visible = False
                lblDeleteAttachment.Visible = False


            Else
                IncidentsLabel.Text = "Incident Reports"
                PicSave.Visible = True
                lblSave.Visible = True
                PicAdd.Visible = True
                lblAdd.Visible = True
                PicDelete.Visible = True
                lblDelete.Visible = True
                PicCheckErrors.Visible = True
                lblCheckErrors.Visible = True

                PicEditIncidentNumber.Visible = True
                PicEditDispatchInformationList.Visible = True
                PicEditStreetList.Visible = True
                PicEditTownList.Visible = True
                PicEditZipCodeList.Visible = True
                PicEditCrossStreetList.Visible = True

                PicAddAttendance.Visible = True
                lblAddAttendance.Visible = True
                PicAddAttendance1.Visible = True
                lblAddAttendance1.Visible = True
                PicDeleteAttendance.Visible = True
                lblDeleteAttendance.Visible = True

                PicMutualAidList.Visible = True

                EditFirefighterCasualtiesButton.Visible = True
                EditCivilianCasualtiesButton.Visible = True

                AddAttachment.Visible = True
                lblAddAttachment.Visible = True
                PicDeleteAttachment.Visible = True
                lblDeleteAttachment.Visible = True


            End If

            'Change color of DataGridView header to Orange
            IncidentListDataGridView.EnableHeadersVisualStyles = False
            IncidentListDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Column 0 receives the dispatch date as the first value of each Rows.Add in
            ' LoadIncidentList. Format "d" shows it as a short date.
            IncidentListDataGridView.Columns(0).DefaultCellStyle.Format = "d"

            'Change color of DataGridView header to Orange
            tblAlarmLinkDataGridView.EnableHeadersVisualStyles = False
            tblAlarmLinkDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange


            IncidentListDataGridView.Focus()
            IncidentNFIRSTextBox.ReadOnly = True
            ' These custom formats only take effect while each picker's Format is set to Custom.
            DispatchDate.CustomFormat = "MM/dd/yyyy"
            EnrouteDate.CustomFormat = "MM/dd/yyyy"
            OnSceneDate.CustomFormat = "MM/dd/yyyy"
            CloseDate.CustomFormat = "MM/dd/yyyy"
            Authorization_Date.CustomFormat = "MM/dd/yyyy"


            ' The timers run the database loads after the Load handler returns, through the
            ' message loop. LoadTimer fires about 100 ms later and LoadTimer1 about 2 seconds
            ' later. Each tick handler disables its own timer, so each runs once.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True
            LoadTimer1.Interval = 2000  'DO NOT go faster than 1 second - IT WILL CRASH
            LoadTimer1.Enabled = True

            Cursor = Cursors.Default 'Set mouse cursor back to Default cursor

            ' These two lines set the main menu form's label text and its cursor.
            frmMainMenu.lblIncidents.Text = "Incidents" 'Sets ToolTip when moused over the Incident Icon on the MainMenu form

            frmMainMenu.Cursor = Cursors.Default 'Set mouse cursor back to Default cursor

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub LoadTimer_Tick(sender As Object, e As EventArgs) Handles LoadTimer.Tick
        Try
            ' The timer is disabled before any load runs, so it fires only once even if a load
            ' fails. The empty Catch hides any error from these three calls.
            LoadTimer.Enabled = False
            IncidentImporterName()
            LoadStation()
            LoadIncidentList()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reads ImporterName for GlobalCustomerID into PriDispatchCounty. If several rows match, the
    ''' last one read wins. If none match, PriDispatchCounty keeps whatever value it had before. The
    ''' name then decides whether the importer button and the TabRipAndRun tab are shown.
    ''' </summary>
    Public Sub IncidentImporterName()
        Try


            'Import Controls (Data Importers)
            Using connection As New MySqlConnection(MysqlDatabaseConnectionString)
            connection.Open()
            Dim sql As String = "SELECT ImporterName FROM Customers WHERE CustomerID = @CustomerID"
            Using command As New MySqlCommand(sql, connection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection makes the connection close when the reader closes. The explicit
            ' Close and Dispose calls run first, and the Using blocks dispose the objects again on
            ' exit.
            Using reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read
                    ' A NULL ImporterName becomes an empty string through DBNull.ToString, so none
                    ' of the Contains checks below match.
                    PriDispatchCounty = reader("ImporterName").ToString()
                End While
            End If
            reader.Close()
            connection.Close()
            command.Dispose()
            connection.Dispose()
            End Using
            End Using
            End Using

            ' The importer button is shown only to users who can edit and whose importer name
            ' contains "Importer", "ADI" or "EMS". For example, a name containing only "Connector"
            ' hides the button.
            If (PriDispatchCounty.Contains("Importer") Or PriDispatchCounty.Contains("ADI") Or PriDispatchCounty.Contains("EMS")) And IncidentsButtonEdit = True Then
                PicIncidentImporter1.Visible = True
                lblIncidentImporter1.Visible = True
            Else
                PicIncidentImporter1.Visible = False
                lblIncidentImporter1.Visible = False
            End If

            ' The Rip and Run tab is removed only for users who can edit and whose name contains
            ' none of the four markers. A "Connector" name keeps the tab, and read-only users
            ' always keep it regardless of the name.
            If Not (PriDispatchCounty.Contains("Importer") Or PriDispatchCounty.Contains("ADI") Or PriDispatchCounty.Contains("EMS") Or PriDispatchCounty.Contains("Connector")) And IncidentsButtonEdit = True Then
                IncidentsTabControl.TabPages.Remove(TabRipAndRun)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Station Info", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Reads FDID and State for the customer's fire station into MyFDIDNumber and MyState. If
    ''' several rows match, the last row wins. If none match, both values stay unchanged.
    ''' </summary>
    Public Sub LoadStation()
        Try
            'Firestation Information
            Using connection As New MySqlConnection(MysqlDatabaseConnectionString)
            connection.Open()
            Dim sql As String = "SELECT FDID, State FROM FireStation WHERE Customers_CustomerID = @CustomerID"
            Using command As New MySqlCommand(sql, connection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Using reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read
                    MyFDIDNumber = reader("FDID").ToString()
                    MyState = reader("State").ToString()
                End While
            End If
            reader.Close()
            connection.Close()
            command.Dispose()
            connection.Dispose()
            End Using
            End Using
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Station", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub PreviousYearButton_Click(sender As Object, e As EventArgs) Handles PreviousYearButton.Click
        Try


            ' IncDecYear is an offset in years from CurrentDate, not an absolute year. For
            ' example, after two clicks it is -2 and the list shows the year two before the
            ' current one. There is no lower limit.
            IncDecYear = IncDecYear - 1

            SelectedDate = CurrentDate.AddYears(IncDecYear)
            SelectedYear = SelectedDate.ToString("yyyy")
            ' These recompute the same values as the Load handler, but from SelectedDate, so
            ' LoadIncidentList queries the newly chosen year.
            TwoYear = SelectedDate.ToString("yy")
            ShortYear = SelectedDate.ToString("yy") & "%"
            StartDate = SelectedYear & "-01-01"
            EndDate = SelectedYear & "-12-31"
            lblIncidentYear.Text = SelectedYear
            LoadIncidentList()
        Catch
        End Try
    End Sub

    Private Sub NextYearButton_Click(sender As Object, e As EventArgs) Handles NextYearButton.Click
        Try
            ' The forward step is allowed only while the selected date is before today. Once
            ' IncDecYear returns to 0, SelectedDate equals CurrentDate and further clicks do
            ' nothing, so the list never moves past the current year.
            If SelectedDate < CurrentDate Then
                IncDecYear = IncDecYear + 1

                SelectedDate = CurrentDate.AddYears(IncDecYear)
                SelectedYear = SelectedDate.ToString("yyyy")
                TwoYear = SelectedDate.ToString("yy")
                ShortYear = SelectedDate.ToString("yy") & "%"
                StartDate = SelectedYear & "-01-01"
                EndDate = SelectedYear & "-12-31"
                lblIncidentYear.Text = SelectedYear
                LoadIncidentList()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the incident grid for the year range held in StartDate, EndDate and ShortYear. It
    ''' keeps the previously selected row position, then loads the selected incident and its
    ''' attendance through the table adapters. On an empty result it loads ID 0 instead. On any
    ''' error the Catch resets the grid, cursor and totals without showing a message.
    ''' </summary>
    Public Sub LoadIncidentList()
        Try
            Cursor = Cursors.WaitCursor 'Change mouse cursor to Windows Busy cursor
            IncidentListDataGridView.Enabled = False 'Disables the ability to select from the DataGridView

            'Gets the Row Index for the currently selected Incident if one is selected
            Try
                ' The old row index is saved before the grid is cleared so the same position can
                ' be reselected afterwards. If CurrentRow is Nothing, the exception is swallowed
                ' and the index stays 0.
                CurrecntIncidentIndex = 0
                If IncidentListDataGridView.Rows.Count > 0 Then
                    CurrecntIncidentIndex = IncidentListDataGridView.CurrentRow.Index
                End If
            Catch
            End Try

            'Clears the Incident DataGridView 
            IncidentListDataGridView.Rows.Clear()

            ' Nothing gives a Date its minimum value and a Boolean the value False. These are
            ' reset for every row at the top of the loop, so values never carry over from the
            ' previous record.
            Dim IncidentDate As Date = Nothing
            Dim IncidentChecked As Boolean = Nothing
            Dim SentChecked As Boolean = Nothing

            'Declares the database connection
            Using connection As New MySqlConnection(MysqlDatabaseConnectionString)
            connection.Open()

            'Declares the incident database connection query and adds found records to variables
            Dim sql As String = "SELECT IncidentID, IncidentNFIRS, LocNumberPost, LocPrefix, LocStreetName, LocStreetType, LocSuffix, DispatchDateNFIRS, City, ErrorChecked, SentToNFIRS, IncidentDescription FROM Incidents WHERE Customers_CustomerID = @CustomerID AND ((DispatchDateNFIRS BETWEEN @StartDate AND @EndDate) OR IncidentNFIRS LIKE @ShortYear) ORDER BY DispatchDateNFIRS DESC, IncidentNFIRS DESC"
            Using command As New MySqlCommand(sql, connection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@StartDate", StartDate)
            command.Parameters.AddWithValue("@EndDate", EndDate)
            command.Parameters.AddWithValue("@ShortYear", ShortYear)
            Using reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read

                    'Declared and initializes the IncidentChecked and SentChecked Booleans to False
                    IncidentChecked = False
                    SentChecked = False
                    IncidentDate = Nothing

                    Dim IncidentID As String = reader("IncidentID").ToString()
                    Dim IncidentNFIRS As String = reader("IncidentNFIRS").ToString()
                    Dim IncidentDescription As String = reader("IncidentDescription").ToString
                    Dim LocPrefix As String = reader("LocPrefix").ToString()
                    Dim LocNumberPost As String = reader("LocNumberPost").ToString()
                    Dim LocStreetName As String = reader("LocStreetName").ToString()
                    Dim LocStreetType As String = reader("LocStreetType").ToString()
                    Dim LocSuffix As String = reader("LocSuffix").ToString()
                    Dim City As String = reader("City").ToString()
                    ' IsDate returns False for a NULL or non-date value, so such rows keep the
                    ' Nothing date set above.
                    If IsDate(reader("DispatchDateNFIRS")) = True Then
                        IncidentDate = CDate(reader("DispatchDateNFIRS"))
                    End If

                    ' NULL flags are treated as unchecked.
                    If IsDBNull(reader("ErrorChecked")) = False Then
                        IncidentChecked = CBool(reader("ErrorChecked"))
                    End If
                    If IsDBNull(reader("SentToNFIRS")) = False Then
                        SentChecked = CBool(reader("SentToNFIRS"))
                    End If

                    'Adds found records to DataGridView                       
                    IncidentListDataGridView.Rows.Add(IncidentDate, IncidentNFIRS, IncidentDescription, LocPrefix, LocNumberPost, LocStreetName, LocStreetType, LocSuffix, City, IncidentChecked, SentChecked, IncidentID)
                End While
            End If
            reader.Close() 'Closes the database connection
            connection.Close() 'Closes the database connection
            command.Dispose()
            connection.Dispose()
            End Using
            End Using
            End Using

            'Checks if there are greater than 0 rows in the DataGridView and either disables or Enables
            If IncidentListDataGridView.Rows.Count >= 1 Then
                'Enables all form fields
                For Each ctl As Control In Me.Controls
                    If TypeOf (ctl) Is ComboBox Then
                        DirectCast(ctl, ComboBox).Enabled = True
                    End If
                    If TypeOf (ctl) Is TextBox Then
                        DirectCast(ctl, TextBox).Enabled = True
                    End If
                    If TypeOf (ctl) Is DateTimePicker Then
                        DirectCast(ctl, DateTimePicker).Enabled = True
                    End If
                    If TypeOf (ctl) Is NumericUpDown Then
                        DirectCast(ctl, NumericUpDown).Enabled = True
                    End If
                Next
            Else
                'Disables all form fields
                For Each ctl As Control In Me.Controls
                    If TypeOf (ctl) Is ComboBox Then
                        DirectCast(ctl, ComboBox).Enabled = False
                    End If
                    If TypeOf (ctl) Is TextBox Then
                        DirectCast(ctl, TextBox).Enabled = False
                    End If
                    If TypeOf (ctl) Is DateTimePicker Then
                        DirectCast(ctl, DateTimePicker).Enabled = False
                    End If
                    If TypeOf (ctl) Is NumericUpDown Then
                        DirectCast(ctl, NumericUpDown).Enabled = False
                    End If
                Next
            End If

            'If not rows are present in the LoadIncident DataGridView
            If IncidentListDataGridView.Rows.Count < 1 Then

                'Loads Incident Table
                IncidentsTableAdapter.FillByIncidentID(Me.DataDemonDataSet.Incidents, GlobalCustomerID, 0)

                'Loads Incident Attendance Table
                IncidentAttendanceTableAdapter.FillByMember(Me.DataDemonDataSet.IncidentAttendance, 0, 0)

                ' The number 0 is turned into the text "0" when assigned to Text.
                TotalAttendanceValueLabel.Text = 0
                TotalPersonnelValueLabel.Text = 0

                LoadDirectionRadioButtons()
                LoadMutualAidRadioButtons()
                LoadIncidentTransactionRadioButtons()
                LoadSmokeDetectorRadioButtons()
                LoadSprinklerRadioButtons()
                LoadMobilePropertyRadioButtons()
                LoadHazMatRadioButtons()


                Cursor = Cursors.Default
                Exit Sub
            End If
            'If rows are present in the DataGridView and the Add New Incident button was not clicked, select the Current Incident from the DataGridView
            If NewIncident = False Then
                'Sets the current cell in the DataGrid based on CurrecntIncidentIndex
                If CurrecntIncidentIndex < IncidentListDataGridView.Rows.Count Then
                    IncidentListDataGridView.CurrentCell = IncidentListDataGridView.Item(1, CurrecntIncidentIndex)
                End If

            End If

            'Gets the current Row Index based on what Incident is selected in the DataGridView and sets CurrentSelectedIncident
            Dim RowIndex As Integer = IncidentListDataGridView.CurrentRow.Index
            ' The ID from column 11 keys both table adapter fills below.
            CurrentSelectedIncident = IncidentListDataGridView.Item(11, RowIndex).Value

            'Adds records of the Current Selected Incident to the Incident Dataset
            IncidentsTableAdapter.FillByIncidentID(Me.DataDemonDataSet.Incidents, GlobalCustomerID, CurrentSelectedIncident)

            'Adds records of the Current Selected Incident to the Incident Attendance Dataset
            IncidentAttendanceTableAdapter.FillByMember(Me.DataDemonDataSet.IncidentAttendance, GlobalCustomerID, CurrentSelectedIncident)

            ' Attendance is counted from the rows now shown in tblAlarmLinkDataGridView, and both
            ' totals labels receive that same count.
            TotalAttendanceValueLabel.Text = tblAlarmLinkDataGridView.RowCount.ToString
            TotalPersonnelValueLabel.Text = TotalAttendanceValueLabel.Text


            LoadDirectionRadioButtons()
            LoadMutualAidRadioButtons()
            LoadIncidentTransactionRadioButtons()
            LoadSmokeDetectorRadioButtons()
            LoadSprinklerRadioButtons()
            LoadMobilePropertyRadioButtons()
            LoadHazMatRadioButtons()

            IncidentsTabControl.Refresh()

            'Resets the ErrorProviders 
            ErrorProvider2.SetError(CityComboBox, "")
            ErrorProvider2.SetError(ZipCodeComboBox, "")
            ErrorProvider1.SetError(DispatchTime, "")
            ErrorProvider1.SetError(EnrouteTime, "")
            ErrorProvider1.SetError(OnSceneTime, "")
            ErrorProvider1.SetError(CloseTime, "")
            ErrorProvider1.SetError(Authorization_Date, "")

            IncidentListDataGridView.Enabled = True 'Enables the ability to select from the DataGridView
            Cursor = Cursors.Default
            ' NewIncident is reset so that the next reload restores the remembered row again.
            NewIncident = False

        Catch ex As Exception
            ' Failure path. The grid and cursor are restored and the attendance is refilled with
            ' zeros, but no message is shown and the incident list keeps whatever rows were added
            ' before the error.
            Cursor = Cursors.Default
            IncidentListDataGridView.Enabled = True
            NewIncident = False
            IncidentAttendanceTableAdapter.FillByMember(Me.DataDemonDataSet.IncidentAttendance, 0, 0)
            TotalAttendanceValueLabel.Text = 0
            TotalPersonnelValueLabel.Text = 0
        End Try

    End Sub

    Private Sub LoadTimer1_Tick(sender As Object, e As EventArgs) Handles LoadTimer1.Tick
        Try
            ' This handler runs once. The dropdown lists load in this order, and the first failure
            ' stops all the later ones and shows a single message.
            LoadTimer1.Enabled = False
            DatabaseConnection_DispatchInfo()
            DatabaseConnection_Streets()
            DatabaseConnection_Towns_ZipCodes()
            LoadSupplementalLocations()
            DatabaseConnection_MutualAid()
            DatabaseConnection_Members()
            DatabaseConnection_Members1()
            DatabaseConnection_LOSAP()
        Catch ex As Exception
            Cursor = Cursors.Default 'Set mouse cursor back to Default cursor
            MessageBox.Show(ex.Message, "Error loading all dropdown lists", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles IncidentListDataGridView.DataError
        Try
            ' Handling DataError stops the grid from showing its default error dialog. The pending
            ' edit on the bound source is cancelled instead, and any failure of that cancel is
            ' ignored.
            Me.IncidentsBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    Private Sub DataGridView_DataError1(sender As Object, e As DataGridViewDataErrorEventArgs) Handles tblAlarmLinkDataGridView.DataError
        Try
            ' Same handling for the attendance grid, cancelling the edit on its binding source.
            Me.IncidentAttendanceBindingSource.CancelEdit()
        Catch
        End Try

    End Sub

End Class
