' Sets up the NERIS incident form and its add, delete and year-browsing actions. Load fixes which
' edit controls show, fills the shared year fields from today's date and starts two one-shot
' timers: LoadTimer (100 ms) fills the incident list, and LoadTimer1 (200 ms) loads the lookup
' lists, the incident and the customer neris_id. The year buttons move IncDecYear relative to
' CurrentDate and recompute TwoYear, ShortYear, StartDate and EndDate before reloading the list.
' Adding an incident relies on TwoYear and the rows in IncidentListDataGridView to pick the next
' number, then inserts child location and tactic timestamp rows keyed to the new IncidentID.
Imports MySql.Data.MySqlClient

Partial Public Class frmNERIS_Incidents
    Inherits System.Windows.Forms.Form

    Private Sub frmNERIS_Incidents_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Cursor = Cursors.WaitCursor
            Control.CheckForIllegalCrossThreadCalls = False

            SplitContainer1.SplitterDistance = 240
            NewIncident = False
            ' The tabs stay disabled until IncidentIDTextBox holds text; its TextChanged handler
            ' turns them on.
            IncidentsTabControl.Enabled = False
            ' With OwnerDrawFixed, Windows Forms leaves painting of the tab headers to a DrawItem
            ' handler.
            IncidentsTabControl.DrawMode = TabDrawMode.OwnerDrawFixed

            ' Save, Add, Delete and Check Errors are shown only when IncidentsButtonEdit is True;
            ' otherwise the form is labelled read only.
            If IncidentsButtonEdit = False Then
                IncidentsLabel.Text = "NERIS  Incident Reports (Read Only)"
                PicSave.Visible = False
                lblSave.Visible = False
                PicAdd.Visible = False
                lblAdd.Visible = False
                PicDelete.Visible = False
                lblDelete.Visible = False
                PicCheckErrors.Visible = False
                lblCheckErrors.Visible = False
            Else
                IncidentsLabel.Text = "NERIS  Incident Reports"
                PicSave.Visible = True
                lblSave.Visible = True
                PicAdd.Visible = True
                lblAdd.Visible = True
                PicDelete.Visible = True
                lblDelete.Visible = True
                PicCheckErrors.Visible = True
                lblCheckErrors.Visible = True
            End If

            ' The year fields are always recomputed together, here and in the year buttons, so
            ' TwoYear, StartDate, EndDate and lblIncidentYear describe the same year.
            CurrentDate = Now.Date
            SelectedDate = CurrentDate
            CurrentYear = CurrentDate.ToString("yyyy")
            TwoYear = CurrentDate.ToString("yy")
            ShortYear = CurrentDate.ToString("yy") + "%"
            StartDate = CurrentYear + "-01-01"
            EndDate = CurrentYear + "-12-31"
            lblIncidentYear.Text = CurrentYear

            ' Two staggered timers let the form appear before the database work; each tick handler
            ' disables its own timer, so each load runs once.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True
            LoadTimer1.Interval = 200
            LoadTimer1.Enabled = True

            Cursor = Cursors.Default
            frmMainMenu.lblIncidents.Text = "Incidents"
            frmMainMenu.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Panel sizes follow FlowLayoutPanel1 with fixed margins: for a width of 1000, the top panels
    ''' get 970, IncidentPanel and the tab control 940, and the alarm subpanels 900.
    ''' </summary>
    Private Sub NERIS_Incidents_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Try
            Dim Pwidth As Integer
            Dim Pheight As Integer

            Pwidth = FlowLayoutPanel1.Width
            Pheight = FlowLayoutPanel1.Height

            IncidentLocationHeaderPanel.Width = Pwidth - 30
            IncidentTypeHeaderPanel.Width = Pwidth - 30
            IncidentLocationPanel.Width = Pwidth - 30


            IncidentDetailsPanel.Width = Pwidth - 30
            IncidentDetailsPanel.Height = Pheight - 200

            IncidentPanel.Width = Pwidth - 60
            IncidentsTabControl.Width = Pwidth - 60
            IncidentsTabControl.Height = Pheight - 260

            'subheader panels
            SmokeAlarmHeadderPanel.Width = Pwidth - 100
            SmokeAlarmPanel.Width = Pwidth - 100
            FireAlarmHeadderPanel.Width = Pwidth - 100
            FireAlarmPanel.Width = Pwidth - 100
            OtherAlarmHeadderPanel.Width = Pwidth - 100
            OtherAlarmPanel.Width = Pwidth - 100

            ' The alarm panels are held at a fixed height of 40 on every resize.
            SmokeAlarmPanel.Height = 40
            FireAlarmPanel.Height = 40
            OtherAlarmPanel.Height = 40


        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Resize Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LoadTimer1_Tick(sender As Object, e As EventArgs) Handles LoadTimer1.Tick
        Try
            ' Disabling the timer first keeps a slow load from being started again by the next
            ' tick.
            LoadTimer1.Enabled = False
            Load_MutualAid()
            Load_Streets()
            Load_Towns_ZipCodes()
            Load_DispatchInfo()
            LoadSupplementalLocations()
            LoadIncident()
            IncidentImporterName()
            Load_Cusomer_neris_id()
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading all dropdown lists", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub IncidentIDTextBox_TextChanged(sender As Object, e As EventArgs) Handles IncidentIDTextBox.TextChanged
        Try
            If IncidentIDTextBox.Text.Length >= 1 Then
                IncidentsTabControl.Enabled = True
            Else
                IncidentsTabControl.Enabled = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all listed comboboxes; marking the wheel event Handled stops scrolling
    ''' from changing their selected item.
    ''' </summary>
    Private Sub ComboBox_MouseWheel(sender As Object, e As EventArgs) Handles Incident_aid_directionComboBox.MouseWheel, NatureComboBox.MouseWheel, LOSAP_Call_TypeComboBox.MouseWheel, nl_pre_typeComboBox.MouseWheel, Street_NameComboBox.MouseWheel, Csop_countyComboBox.MouseWheel, _
        LocationComboBox.MouseWheel, CityComboBox.MouseWheel, StateComboBox.MouseWheel, ZipCodeComboBox.MouseWheel, DirOfTravelComboBox.MouseWheel, _
        HighwayComboBox.MouseWheel, LocStreetTypeComboBox.MouseWheel, LocSuffixComboBox.MouseWheel, LocPrefixComboBox.MouseWheel
        'disables mouswheel changes to comboboxes
        CType(e, System.Windows.Forms.HandledMouseEventArgs).Handled = True
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            If MessageBox.Show("Would you like to add a new incident ?", "ADD INCIDENT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Cursor = Cursors.WaitCursor
                IncidentListDataGridView.Enabled = False
                NewIncident = True

                ' These locals hide the form-level SelectedDate and CurrentDate; shifting Now by
                ' IncDecYear gives the new incident a date in the year being browsed.
                Dim SelectedDate As DateTime = DateTime.Now.AddYears(IncDecYear)
                Dim CurrentDate As DateTime = SelectedDate
                Dim neris_id As String = ""
                ' Must run before the insert, because it sets MaxIncidentNumber, which becomes the
                ' new incident number.
                GetGreatestIncidentNumber()

                NERIS_core_mod_incidentTableAdapter.InsertIncident(CInt(GlobalCustomerID), neris_id, SelectedDate, CStr(MaxIncidentNumber), CurrentDate)

                Dim GetNewIncidentID As String = String.Empty
                Dim sSQLcmd As String

                Using myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                myConnection.Open()
                ' The new row's IncidentID is looked up by customer and neris_id. If several rows
                ' match, the last one read wins: in IncidentID order, the row just added.
                sSQLcmd = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND incident_neris_id = @neris_id ORDER BY IncidentID"
                Dim mysqlComm As New MySqlCommand(sSQLcmd, myConnection)
                mysqlComm.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                mysqlComm.Parameters.AddWithValue("@neris_id", neris_id)

                ' CloseConnection ties the connection to the reader, so closing the reader also
                ' closes the connection.
                Dim mysqlReader As MySqlDataReader = mysqlComm.ExecuteReader(CommandBehavior.CloseConnection)
                If mysqlReader.HasRows Then
                    Do While mysqlReader.Read
                        GetNewIncidentID = "" & mysqlReader.Item("IncidentID").ToString & ""
                    Loop
                End If

                mysqlReader.Close()
                myConnection.Close()
                mysqlComm.Dispose()
                myConnection.Dispose()
                End Using

                ' If no row matched, GetNewIncidentID keeps its initial value and these CInt
                ' conversions throw, so the Catch shows Add Error after the incident row has
                ' already been inserted.
                NERIS_mod_civic_locationTableAdapter.InsertIncidentLocation(CInt(GlobalCustomerID), CInt(GetNewIncidentID))
                NERIS_mod_tactic_timestampsTableAdapter.InsertTacticTimestamp(CInt(GlobalCustomerID), CInt(GetNewIncidentID))

                IndoorsCheckBox.Checked = False
                CiviliansCheckBox.Checked = False
                Csop_countryTextBox.Text = "US"
                Incident_displaced_numberNumericUpDown.Value = 0

                ' The list is reloaded so the new row appears and is counted by the next
                ' GetGreatestIncidentNumber call.
                LoadIncidentList()
                RunErrorCheck()
                Cursor = Cursors.Default
                IncidentListDataGridView.Enabled = True
                ' NewIncident is True only while the add runs; the Catch resets it, too.
                NewIncident = False
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            IncidentListDataGridView.Enabled = True
            NewIncident = False
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Scans column 2 of every grid row and keeps the largest integer, starting from a floor built
    ''' from TwoYear; with TwoYear "24" the floor is 2400000, and if the largest number shown is
    ''' 2400012 the result is 2400013.
    ''' </summary>
    Sub GetGreatestIncidentNumber()
        'Gets the highest incident number from the imported incidents
        Try
            Dim RowCount As Integer = IncidentListDataGridView.RowCount
            Dim SubjectString As String = ""
            Dim MaxInt As Integer = 0
            Dim CurrentInt As Integer = 0

            MaxIncidentNumber = CInt(TwoYear & "00000")

            For i = 0 To RowCount - 1 Step +1
                Try
                    ' Rows whose cell is empty or not a whole number are skipped, and the inner
                    ' Try lets one bad cell pass without stopping the scan.
                    SubjectString = IncidentListDataGridView.Rows(i).Cells(2).Value
                    If Integer.TryParse(SubjectString, 0) Then
                        CurrentInt = CInt(SubjectString)

                        If CurrentInt > MaxIncidentNumber Then
                            MaxIncidentNumber = CurrentInt
                        End If
                    End If
                Catch
                End Try
            Next i
            ' With no numbered rows, the result is the first number of the year, such as 2400001.
            MaxIncidentNumber = MaxIncidentNumber + 1
            IncidentNumberNumericUpDown.Value = MaxIncidentNumber
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Calculating the Max Incident Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the customer's neris_id, upper-cased, into the neris_id that is not declared in this
    ''' method; if several rows match, the last one read is kept, and if none match the value is
    ''' left unchanged.
    ''' </summary>
    Sub Load_Cusomer_neris_id()
        Try
            Dim sqlQuery As String

            'gets department info data
            Using myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            sqlQuery = "SELECT neris_id  FROM Customers WHERE CustomerID = @CustomerID"
            Dim mysqlComm As New MySqlCommand(sqlQuery, myConnection)
            mysqlComm.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Using mysqlReader As MySqlDataReader = mysqlComm.ExecuteReader(CommandBehavior.CloseConnection)

            If mysqlReader.HasRows Then
                While mysqlReader.Read()
                    neris_id = "" & mysqlReader.Item("neris_id").ToString.ToUpper & ""
                End While
            End If

            mysqlReader.Close()
            End Using
            myConnection.Close()
            mysqlComm.Dispose()
            myConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading NERIS ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            ' The Delete button is hidden in read-only mode; this check also blocks the delete in
            ' that case.
            If IncidentsButtonEdit = False Then Exit Sub

            If MessageBox.Show("Would you like to delete " & IncidentNumberNumericUpDown.Value & "?", "DELETE INCIDENT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Cursor = Cursors.WaitCursor
                IncidentListDataGridView.Enabled = False
                ' The row removed is the one keyed by CurrentSelectedIncident and the customer;
                ' the prompt shows the number from IncidentNumberNumericUpDown.
                NERIS_core_mod_incidentTableAdapter.DeleteIncident(CInt(CurrentSelectedIncident), CInt(GlobalCustomerID))
                LoadIncidentList()
                Cursor = Cursors.Default
                IncidentListDataGridView.Enabled = True
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            IncidentListDataGridView.Enabled = True
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LoadTimer_Tick(sender As Object, e As EventArgs) Handles LoadTimer.Tick
        Try
            LoadTimer.Enabled = False
            LoadIncidentList()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' There is no lower limit: each click moves back one more year from CurrentDate.
    ''' </summary>
    Private Sub PreviousYearButton_Click(sender As Object, e As EventArgs) Handles PreviousYearButton.Click
        Try
            IncDecYear = IncDecYear - 1

            ' The year is always rebuilt from CurrentDate plus the total offset, not from the
            ' previous SelectedDate.
            SelectedDate = CurrentDate.AddYears(IncDecYear)

            SelectedYear = SelectedDate.ToString("yyyy")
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
            ' Forward steps are taken only while the shown year is before today's date, so
            ' browsing never goes past the current year.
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
    ''' Despite its name, this runs on MouseHover; it starts a half-second timer instead of widening
    ''' the list at once.
    ''' </summary>
    Private Sub IncidentListDataGridView_Enter(sender As Object, e As EventArgs) Handles IncidentListDataGridView.MouseHover
        IncidentListExpandDelayTimer.Interval = 500   '---will wait half a second before expanding the incident list window
        IncidentListExpandDelayTimer.Enabled = True
    End Sub

    Private Sub IncidentListExpandDelayTimer_Tick(sender As Object, e As EventArgs) Handles IncidentListExpandDelayTimer.Tick
        ' The timer stops after one tick, so the list widens once per hover.
        SplitContainer1.SplitterDistance = 1200
        IncidentListExpandDelayTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Leaving the grid or releasing a mouse button cancels a pending expansion and restores the
    ''' 240 splitter distance that Load sets.
    ''' </summary>
    Private Sub IncidentListDataGridView_Leave(sender As Object, e As EventArgs) Handles IncidentListDataGridView.MouseLeave, IncidentListDataGridView.MouseUp
        IncidentListExpandDelayTimer.Enabled = False
        SplitContainer1.SplitterDistance = 240
    End Sub

End Class
