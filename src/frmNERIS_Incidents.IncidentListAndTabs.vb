' Lists the current customer's incidents in a grid, loads whichever one is selected into the form,
' and keeps the tab headers and fire panels in step with its incident type. LoadIncidentList reads
' incidents with their civic location, builds a one-line location text for each row, puts the
' selection back at its old row position, and then calls LoadIncident. LoadIncident uses the
' IncidentID in column 0 of the current row to fill every module table, then refreshes the
' dependent list boxes and check boxes. The tab DrawItem handler sets the form's *TabActive flags
' from the final incident type, and ShowFirePanels reads those flags. As a result, the fire panels
' follow whatever flags the last tab paint left.
Imports MySql.Data.MySqlClient
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.Convert
Imports Microsoft.Win32
Imports MailBee.Mime
Imports MailBee
Imports Microsoft.Reporting.WinForms
Imports System.Text.Json
Imports System.Net.Http

Partial Public Class frmNERIS_Incidents
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the grid from the database on each call. Selection is kept by row position, not by
    ''' incident, so the restored row is whichever incident now sits at the saved index.
    ''' </summary>
    Public Sub LoadIncidentList()

        Try
            ' The grid stays disabled while its rows are cleared and re-added. This keeps mouse
            ' clicks from reaching the CellMouseClick handler, which would save and load an
            ' incident partway through the rebuild.
            Cursor = Cursors.WaitCursor
            IncidentListDataGridView.Enabled = False

            Try

                ' The index defaults to 0 for an empty grid. Any failure to read CurrentRow is
                ' swallowed, which also leaves the index at 0.
                CurrecntIncidentIndex = 0
                If IncidentListDataGridView.Rows.Count > 0 Then
                    CurrecntIncidentIndex = IncidentListDataGridView.CurrentRow.Index
                End If

            Catch
            End Try

            IncidentListDataGridView.Rows.Clear()
            Dim DispatchTime As Object
            Dim IncidentChecked As Boolean = False
            Dim SubmitIncident As Boolean = False
            Dim LocationString As String = String.Empty


            ' The Using block makes sure the connection is released if the query or any row throws
            ' partway through.
            Using conn1 As New MySqlConnection(MysqlDatabaseConnectionString)
            conn1.Open()
            ' Returns the customer's incidents dispatched between StartDate and EndDate, plus any
            ' incident whose internal id begins with the TwoYear text, whatever its dispatch date.
            ' The LEFT JOIN keeps incidents that have no civic location row; their location
            ' columns come back as DBNull, and ToString turns them into empty text. Newest
            ' internal id comes first.
            Dim sSQL As String = "SELECT NERIS_core_mod_incident.Customers_CustomerID, NERIS_core_mod_incident.IncidentID, NERIS_core_mod_incident.incident_neris_id,  NERIS_core_mod_incident.incident_internal_id, NERIS_core_mod_incident.DispatchDate, NERIS_core_mod_incident.Nature, 
                                        NERIS_mod_civic_location.an_number, NERIS_mod_civic_location.sn_pre_dir, NERIS_mod_civic_location.sn_street_name, NERIS_mod_civic_location.sn_post_type, NERIS_mod_civic_location.sn_post_directional, 
                                        NERIS_mod_civic_location.csop_postal_comm, NERIS_mod_civic_location.csop_state, NERIS_mod_civic_location.nl_additional_info, NERIS_mod_civic_location.nl_site, NERIS_mod_civic_location.nl_subsite,
                                        NERIS_mod_civic_location.cross_street, NERIS_mod_civic_location.sn_dir_of_travel, NERIS_mod_civic_location.an_distance_marker, NERIS_core_mod_incident.IncidentChecked, NERIS_core_mod_incident.SubmitIncident,cross_street, type_cross_street, cross_street1, cross_street2
                                FROM NERIS_core_mod_incident 
                                LEFT JOIN NERIS_mod_civic_location ON NERIS_core_mod_incident.IncidentID = NERIS_mod_civic_location.Incident_IncidentID
                                WHERE NERIS_core_mod_incident.Customers_CustomerID = @CustomerID AND ((NERIS_core_mod_incident.DispatchDate BETWEEN @StartDate AND @EndDate) OR (NERIS_core_mod_incident.incident_internal_id LIKE CONCAT(@TwoYear, '%'))) 
                                ORDER BY  NERIS_core_mod_incident.incident_internal_id DESC, DispatchDate DESC"
            Dim cmd1 As New MySqlCommand(sSQL, conn1)
            cmd1.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmd1.Parameters.AddWithValue("@StartDate", StartDate)
            cmd1.Parameters.AddWithValue("@EndDate", EndDate)
            cmd1.Parameters.AddWithValue("@TwoYear", TwoYear)
            Dim MyReader1 As MySqlDataReader
            ' With CloseConnection, closing the reader also closes conn1.
            MyReader1 = cmd1.ExecuteReader(CommandBehavior.CloseConnection)
            If MyReader1.HasRows Then
                While MyReader1.Read()
                    ' Both flags are declared outside the loop. They are reset for every row so a
                    ' NULL column cannot inherit the previous row's value.
                    IncidentChecked = False
                    SubmitIncident = False
                    If Not IsDBNull(MyReader1("IncidentChecked")) Then
                        IncidentChecked = CBool(MyReader1("IncidentChecked"))
                    End If
                    If Not IsDBNull(MyReader1("SubmitIncident")) Then
                        SubmitIncident = CBool(MyReader1("SubmitIncident"))
                    End If
                    ' Reset per row. A row whose nl_additional_info matches none of the four kinds
                    ' below ends up with only the community and state text.
                    LocationString = String.Empty
                    Dim IncidentID As String = (MyReader1("IncidentID")).ToString()
                    Dim incident_internal_id As String = (MyReader1("incident_internal_id")).ToString()
                    Dim Nature As String = (MyReader1("Nature")).ToString()

                    ' A non-date value, including DBNull, leaves DispatchTime as Nothing, so the
                    ' grid cell is blank.
                    DispatchTime = Nothing
                    If IsDate(MyReader1("DispatchDate")) = True Then

                        DispatchTime = CDate(MyReader1("DispatchDate"))

                    End If

                    Dim AddingInfo As String = (MyReader1("nl_additional_info")).ToString()


                    ' ADDRESS form: number, pre-directional, street name, post type and post
                    ' directional, each added only when non-empty and joined by single spaces. The
                    ' four spaces before the number are stripped by the Trim further down. For
                    ' example, number "A", street "B", community "C" and state "D" give "    A B
                    ' C,  D", which is trimmed to "A B     C,  D".
                    If AddingInfo = "ADDRESS" Then
                        LocationString = ""

                        Dim an_number As String = (MyReader1("an_number")).ToString()
                        If an_number <> "" Then
                            LocationString = LocationString & "    " & an_number
                        End If

                        Dim sn_pre_dir As String = (MyReader1("sn_pre_dir")).ToString()
                        If sn_pre_dir <> "" Then
                            LocationString = LocationString & " " & sn_pre_dir
                        End If

                        Dim sn_street_name As String = (MyReader1("sn_street_name")).ToString()
                        If sn_street_name <> "" Then
                            LocationString = LocationString & " " & sn_street_name
                        End If

                        Dim sn_post_type As String = (MyReader1("sn_post_type")).ToString()
                        If sn_post_type <> "" Then
                            LocationString = LocationString & " " & sn_post_type
                        End If

                        Dim sn_post_directional As String = (MyReader1("sn_post_directional")).ToString()
                        If sn_post_directional <> "" Then
                            LocationString = LocationString & " " & sn_post_directional
                        End If

                    End If

                    ' LOCALE form: the site, then three spaces and the subsite. If the site is
                    ' empty, the subsite starts with padding that the later Trim removes.
                    If AddingInfo = "LOCALE" Then
                        LocationString = ""

                        Dim site As String = (MyReader1("nl_site")).ToString()
                        If site <> "" Then
                            LocationString = site
                        End If

                        Dim subsite As String = (MyReader1("nl_subsite")).ToString()
                        If subsite <> "" Then
                            LocationString = LocationString & "   " & subsite
                        End If

                    End If

                    ' INTERSECTION form: the same street parts as ADDRESS but without a house
                    ' number. It then adds " / " and the cross_street column when that column is
                    ' non-empty.
                    If AddingInfo = "INTERSECTION" Then
                        LocationString = ""

                        Dim sn_pre_dir As String = (MyReader1("sn_pre_dir")).ToString()
                        If sn_pre_dir <> "" Then
                            LocationString = LocationString & " " & sn_pre_dir
                        End If

                        Dim sn_street_name As String = (MyReader1("sn_street_name")).ToString()
                        If sn_street_name <> "" Then
                            LocationString = LocationString & " " & sn_street_name
                        End If

                        Dim sn_post_type As String = (MyReader1("sn_post_type")).ToString()
                        If sn_post_type <> "" Then
                            LocationString = LocationString & " " & sn_post_type
                        End If

                        Dim sn_post_directional As String = (MyReader1("sn_post_directional")).ToString()
                        If sn_post_directional <> "" Then
                            LocationString = LocationString & " " & sn_post_directional
                        End If

                        Dim cross_street As String = (MyReader1("cross_street")).ToString()
                        If cross_street <> "" Then
                            LocationString = LocationString & " / " & cross_street
                        End If

                    End If

                    ' HIGHWAY form: street name, direction of travel, then "MILE-" followed by the
                    ' distance marker. For example, "B", "N" and "5" give "B   N    MILE-5".
                    If AddingInfo = "HIGHWAY" Then
                        LocationString = ""

                        Dim sn_street_name As String = (MyReader1("sn_street_name")).ToString()
                        If sn_street_name <> "" Then
                            LocationString = sn_street_name
                        End If

                        Dim sn_dir_of_travel As String = (MyReader1("sn_dir_of_travel")).ToString()
                        If sn_dir_of_travel <> "" Then
                            LocationString = LocationString & "   " & sn_dir_of_travel
                        End If

                        Dim an_distance_marker As String = (MyReader1("an_distance_marker")).ToString()
                        If an_distance_marker <> "" Then
                            LocationString = LocationString & "    MILE-" & an_distance_marker
                        End If

                    End If

                    ' Community and state are appended for every row, whichever location kind
                    ' matched. The ",  " goes in front of the state even when the community is
                    ' empty, so a row with only state "D" ends as ",  D".
                    Dim postal_comm As String = (MyReader1("csop_postal_comm")).ToString()
                    If postal_comm <> "" Then
                        LocationString = LocationString & "     " & postal_comm
                    End If

                    Dim state As String = (MyReader1("csop_state")).ToString()
                    If state <> "" Then
                        LocationString = LocationString & ",  " & state
                    End If


                    ' The Trim strips only the leading and trailing padding; the separators inside
                    ' the text stay as built.
                    LocationString = LocationString.Trim()

                    Try
                        ' The argument order must match the grid's column order. LoadIncident
                        ' reads the IncidentID back from column 0. If a row fails to add, only
                        ' that row is skipped, because the exception is swallowed.
                        IncidentListDataGridView.Rows.Add(IncidentID, DispatchTime, incident_internal_id, Nature, LocationString, IncidentChecked, SubmitIncident)

                    Catch
                    End Try

                End While
            End If
            MyReader1.Close()
            conn1.Close()
            cmd1.Dispose()
            conn1.Dispose()
            End Using

            ' After a new incident is added, the saved position is not reapplied, and the current
            ' row is whatever the grid settled on after the refill. The bounds check skips the
            ' restore when the list now has fewer rows than the saved index.
            If NewIncident = False Then
                If CurrecntIncidentIndex < IncidentListDataGridView.Rows.Count Then
                    ' Setting a cell in column 1 of the saved row makes that row the CurrentRow
                    ' that LoadIncident reads.
                    IncidentListDataGridView.CurrentCell = IncidentListDataGridView(1, CurrecntIncidentIndex)
                End If
            End If


            ' LoadIncident has to run after the selection is restored, because it takes its
            ' incident from IncidentListDataGridView.CurrentRow.
            LoadIncident()

            IncidentListDataGridView.Enabled = True
            Cursor = Cursors.Default
            ' NewIncident is cleared on both the success and error paths, so the next refresh
            ' restores the selection by position again.
            NewIncident = False

        Catch ex As Exception
            IncidentListDataGridView.Enabled = True

            Cursor = Cursors.Default
            NewIncident = False
            MessageBox.Show(ex.Message, "Load Insident List Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the customer's ImporterName into PriDispatchCounty; with several rows, the last row
    ''' read wins. The importer picture and label are shown only when the name contains "Importer",
    ''' "ADI" or "EMS" and IncidentsButtonEdit is True. An empty or missing name hides them.
    ''' </summary>
    Public Sub IncidentImporterName()

        Try

            PriDispatchCounty = String.Empty

            Dim conn2 As New MySqlConnection(MysqlDatabaseConnectionString)
            conn2.Open()
            Dim ssql As String = "SELECT ImporterName FROM Customers WHERE CustomerID = @CustomerID"
            Dim cmd As New MySqlCommand(ssql, conn2)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim MyReader2 As MySqlDataReader
            MyReader2 = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If MyReader2.HasRows Then
                While MyReader2.Read
                    PriDispatchCounty = (MyReader2("ImporterName")).ToString()
                End While
            End If
            MyReader2.Close()
            conn2.Close()
            cmd.Dispose()
            conn2.Dispose()

            If (PriDispatchCounty.Contains("Importer") Or PriDispatchCounty.Contains("ADI") Or PriDispatchCounty.Contains("EMS")) And IncidentsButtonEdit = True Then
                PicIncidentImporter1.Visible = True
                lblIncidentImporter1.Visible = True
            Else
                PicIncidentImporter1.Visible = False
                lblIncidentImporter1.Visible = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Incident Importer County", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to CellMouseClick, so it runs on every cell click,
    ''' including a click on the row that is already selected. SaveIncident runs before LoadIncident
    ''' refills the tables, so it sees the fields as they stood before the reload.
    ''' </summary>
    Private Sub tblAlarmsDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles IncidentListDataGridView.CellMouseClick

        SaveIncident()
        LoadIncident()

    End Sub

    ''' <summary>
    ''' Loads one incident into the data set and refreshes the form around it. An empty grid fills
    ''' every table with customer 0 and incident 0 and hides the add-module buttons and their
    ''' panels. Otherwise every table is filled for GlobalCustomerID and the IncidentID in the
    ''' current row.
    ''' </summary>
    Private Sub LoadIncident()
        Try
            Cursor = Cursors.WaitCursor
            ' Layout is suspended while the bound tables are refilled. The ResumeLayout and
            ' re-enable calls sit in both the success path and the Catch, so the panel is never
            ' left frozen.
            FlowLayoutPanel1.SuspendLayout()
            FlowLayoutPanel1.Enabled = False

            If IncidentListDataGridView.Rows.Count < 1 Then
                'This hides the fields on the form is theres no incident selected.


                NERIS_core_mod_incidentTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_core_mod_incident, 0, 0)
                NERIS_mod_civic_locationTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_civic_location, 0, 0)
                NERIS_mod_fireTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_fire, 0, 0)
                NERIS_mod_medicalTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_medical, 0, 0)
                NERIS_mod_hazardTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_hazard, 0, 0)
                NERIS_mod_emerging_hazardTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_emerging_hazard, 0, 0)
                NERIS_mod_risk_reductionTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_risk_reduction, 0, 0)
                NERIS_mod_unit_responseTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_unit_response, 0, 0)
                NERIS_mod_tactic_timestampsTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_tactic_timestamps, 0, 0)
                NERIS_mod_location_useTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_location_use, 0, 0)
                NERIS_mod_rescue_nonffTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_rescue_nonff, 0, 0)
                NERIS_mod_rescue_ffTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_rescue_ff, 0, 0)
                NERIS_mod_parcelTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_parcel, 0, 0)
                IncidentAttendanceTableAdapter.FillByNerisID(DataDemonDataSet.IncidentAttendance, 0, 0)
                ' The integer 0 is converted implicitly to the text "0".
                TotalAttendanceValueLabel.Text = 0

                AddFireModuleButton.Visible = False
                AllFiresPanel.Visible = False

                AddMedicalModuleButton.Visible = False
                MedicalPanel.Visible = False

                AddLocationUseModuleButton.Visible = False
                LocationUseHeadderPanel.Visible = False


            Else

                AddFireModuleButton.Visible = True
                AddMedicalModuleButton.Visible = True
                AddLocationUseModuleButton.Visible = True

                ' Column 0 holds the IncidentID that LoadIncidentList wrote with Rows.Add.
                CurrentSelectedIncident = IncidentListDataGridView.Item(0, IncidentListDataGridView.CurrentRow.Index).Value

                NERIS_core_mod_incidentTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_core_mod_incident, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_civic_locationTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_civic_location, GlobalCustomerID, CurrentSelectedIncident)

                NERIS_mod_fireTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_fire, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_medicalTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_medical, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_hazardTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_hazard, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_emerging_hazardTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_emerging_hazard, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_risk_reductionTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_risk_reduction, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_unit_responseTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_unit_response, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_tactic_timestampsTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_tactic_timestamps, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_location_useTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_location_use, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_rescue_nonffTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_rescue_nonff, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_rescue_ffTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_rescue_ff, GlobalCustomerID, CurrentSelectedIncident)
                NERIS_mod_parcelTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_parcel, GlobalCustomerID, CurrentSelectedIncident)
                IncidentAttendanceTableAdapter.FillByNerisID(DataDemonDataSet.IncidentAttendance, GlobalCustomerID, CurrentSelectedIncident)
                ' Counted from the attendance grid after its table has been refilled, so the total
                ' reflects the newly selected incident.
                TotalAttendanceValueLabel.Text = IncidentAttendanceDataGridView.RowCount.ToString()
            End If

            ' These helpers run after every table fill, so anything they read from the form
            ' already belongs to the newly loaded incident.
            Show_Hide_LocationFields()

            LoadIncidentTypeListbox()
            LoadActionsTakenListbox()
            CheckMutualAidBoxes()
            CheckFireSuppressionApplianceBoxes()
            CheckFireInvestigationTypeBoxes()
            CheckSmokeAlarmTypeBoxes()
            CheckOtherAlarmTypeBoxes()
            CheckFireSuppressionTypeBoxes()
            CheckCookingFireSuppressionTypeBoxes()
            HideLocationUse()
            LoadAttachmentList()
            HideEmptyDates()

            FlowLayoutPanel1.ResumeLayout()
            FlowLayoutPanel1.Enabled = True

            ' Gives empty aid-direction and LOSAP call-type boxes a default value after each load.
            If Incident_aid_directionComboBox.Text = Nothing Then
                Incident_aid_directionComboBox.Text = "NONE"
            End If

            If LOSAP_Call_TypeComboBox.Text = Nothing Then
                LOSAP_Call_TypeComboBox.Text = "FIRE / RESCUE"
            End If

            ' The error check runs last, once the fields, lists and defaults are all in place.
            RunErrorCheck()

            Cursor = Cursors.Default


        Catch ex As Exception
            FlowLayoutPanel1.ResumeLayout()
            FlowLayoutPanel1.Enabled = True
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Incident Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes only what the newly selected tab shows, keyed on hard-coded tab indexes. These
    ''' indexes, and the ones in ColorTabs, must change if tabs are reordered. Any exception here is
    ''' swallowed, and RunErrorCheck then does not run for that change.
    ''' </summary>
    Private Sub IncidentsTabControl_SelectionChanged(sender As Object, e As EventArgs) Handles IncidentsTabControl.SelectedIndexChanged

        Try

            Dim ActiveTabIndex As Integer = IncidentsTabControl.SelectedIndex

            If ActiveTabIndex = 1 Then
                CheckMutualAidBoxes()
            End If

            If ActiveTabIndex = 3 Then
                LoadIncidentTypeListbox()
                LoadActionsTakenListbox()
                HideEmptyDates()
            End If

            ' On the fire tab, ShowFirePanels reuses the flags left by the last tab paint; it does
            ' not recompute them.
            If ActiveTabIndex = 4 Then
                CheckFireSuppressionApplianceBoxes()
                CheckFireInvestigationTypeBoxes()
                ShowFirePanels()
            End If

            If ActiveTabIndex = 8 Then
                CheckSmokeAlarmTypeBoxes()
                CheckOtherAlarmTypeBoxes()
            End If

            If ActiveTabIndex = 9 Then
                CheckFireSuppressionTypeBoxes()
                CheckCookingFireSuppressionTypeBoxes()
            End If

            If ActiveTabIndex = 11 Then
                HideLocationUse()
            End If

            If ActiveTabIndex = 14 Then
                LoadAttachmentList()
            End If

            RunErrorCheck()

        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Owner-draw handler that runs once per tab header, so all flags are reset and recomputed on
    ''' every paint. The flags stay False when actions taken include "NO_ACTION" or aid direction is
    ''' "GIVEN", which greys the conditional tabs and makes ShowFirePanels clear and hide both fire
    ''' panels.
    ''' </summary>
    Private Sub ColorTabs(ByVal Sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles IncidentsTabControl.DrawItem

        AllFiresTabActive = False
        StructureFiresTabActive = False
        OutsideFiresTabActive = False
        MedicalTabActive = False
        HazardsTabActive = False
        EmergingHazardsTabActive = False
        FireAlarmTabActive = False
        AutomaticFireSuppressionTabActive = False
        ParcelTabActive = False
        EmergingHazzardsTabActive = False
        VehicleFiresTabActive = False
        CasualtiesTabActive = False
        NaritveTabActive = False
        AttachmentsTabActive = False
        LocationUseTabActive = False
        ExposuresTabActive = False


        'Active Tab
        Try


            If Incident_actions_takenTextBox.Text.Contains("NO_ACTION") = False AndAlso Incident_aid_directionTextBox.Text <> "GIVEN" Then


                Dim IncidentActive As String = Incident_final_typeTextBox.Text


                ' Flags follow substrings of the final type text. Text containing "|FIRE" but not
                ' "STRUCTURE_FIRE" sets all-fires, outside-fire and emerging-hazards. Text
                ' containing "STRUCTURE_FIRE" sets structure-fire, fire-alarm, suppression,
                ' location-use and parcel; outside-fire is then set only if "OUTSIDE_FIRE" also
                ' appears.
                If IncidentActive.Contains("|FIRE") Then
                    AllFiresTabActive = True
                End If
                If IncidentActive.Contains("STRUCTURE_FIRE") Then
                    StructureFiresTabActive = True
                End If
                If IncidentActive.Contains("OUTSIDE_FIRE") Then
                    OutsideFiresTabActive = True
                End If
                If IncidentActive.Contains("|FIRE") And IncidentActive.Contains("STRUCTURE_FIRE") = False Then
                    OutsideFiresTabActive = True
                End If
                If IncidentActive.Contains("|MEDICAL") Then
                    MedicalTabActive = True
                End If
                If IncidentActive.Contains("|HAZSIT") Then
                    HazardsTabActive = True
                End If
                If IncidentActive.Contains("|FIRE") Then
                    EmergingHazardsTabActive = True
                End If
                If IncidentActive.Contains("STRUCTURE_FIRE") Then
                    FireAlarmTabActive = True
                End If
                If IncidentActive.Contains("STRUCTURE_FIRE") Then
                    AutomaticFireSuppressionTabActive = True
                End If

                If IncidentActive.Contains("STRUCTURE_FIRE") Then
                    LocationUseTabActive = True
                End If
                If IncidentActive.Contains("STRUCTURE_FIRE") Then
                    ParcelTabActive = True
                End If

            End If


            ' Tabs 0 to 3 and 10 are always lime. Tabs 4 to 9 and 11 are lime when their flag is
            ' True and gainsboro when it is False. Tabs 12 to 15 are light blue. Any higher index
            ' gets no background fill.
            Select Case e.Index
                Case 0
                    e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                Case 1
                    e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                Case 2
                    e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                Case 3
                    e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                Case 4
                    If AllFiresTabActive = False Then
                        e.Graphics.FillRectangle(Brushes.Gainsboro, e.Bounds)
                    End If
                    If AllFiresTabActive = True Then
                        e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                    End If
                Case 5
                    If MedicalTabActive = False Then
                        e.Graphics.FillRectangle(Brushes.Gainsboro, e.Bounds)
                    End If
                    If MedicalTabActive = True Then
                        e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                    End If
                Case 6
                    If HazardsTabActive = False Then
                        e.Graphics.FillRectangle(Brushes.Gainsboro, e.Bounds)
                    End If
                    If HazardsTabActive = True Then
                        e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                    End If
                Case 7
                    If EmergingHazardsTabActive = False Then
                        e.Graphics.FillRectangle(Brushes.Gainsboro, e.Bounds)
                    End If
                    If EmergingHazardsTabActive = True Then
                        e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                    End If
                Case 8
                    If FireAlarmTabActive = False Then
                        e.Graphics.FillRectangle(Brushes.Gainsboro, e.Bounds)
                    End If
                    If FireAlarmTabActive = True Then
                        e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                    End If
                Case 9
                    If AutomaticFireSuppressionTabActive = False Then
                        e.Graphics.FillRectangle(Brushes.Gainsboro, e.Bounds)
                    End If
                    If AutomaticFireSuppressionTabActive = True Then
                        e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                    End If
                Case 10
                    e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                Case 11
                    If LocationUseTabActive = False Then
                        e.Graphics.FillRectangle(Brushes.Gainsboro, e.Bounds)
                    End If
                    If LocationUseTabActive = True Then
                        e.Graphics.FillRectangle(Brushes.Lime, e.Bounds)
                    End If
                Case 12
                    e.Graphics.FillRectangle(Brushes.LightBlue, e.Bounds)
                Case 13
                    e.Graphics.FillRectangle(Brushes.LightBlue, e.Bounds)
                Case 14
                    e.Graphics.FillRectangle(Brushes.LightBlue, e.Bounds)
                Case 15
                    e.Graphics.FillRectangle(Brushes.LightBlue, e.Bounds)
            End Select

            e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit

            Dim br As Brush = Brushes.Black

            Dim r As System.Drawing.Rectangle
            r = e.Bounds
            ' The text rectangle is shrunk by 2 pixels on every side, so the label does not touch
            ' the tab edge.
            r.Inflate(-2, -2)
            e.Graphics.DrawString(IncidentsTabControl.TabPages(e.Index).Text, Font, br, r)
            ' Called on every tab paint, right after the flags are computed, which keeps the fire
            ' panels in step with the current incident type.
            ShowFirePanels()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Show Tab Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Shows a fire panel and its label when its flag is True. Otherwise it first blanks that
    ''' panel's combo boxes and zeroes its numeric fields, then hides it. The flags come from
    ''' ColorTabs, so this only reflects the incident type as of the last tab paint.
    ''' </summary>
    Private Sub ShowFirePanels()

        Try

            If OutsideFiresTabActive = True Then
                OutsideFirePanel.Visible = True
                OutsideFiresLabel.Visible = True

            Else
                Outside_fire_causeComboBox.Text = ""
                Outside_fire_acres_burnedNumericUpDown.Value = 0

                OutsideFirePanel.Visible = False
                OutsideFiresLabel.Visible = False
            End If

            If StructureFiresTabActive = True Then
                StructureFirePanel.Visible = True
                StructureFiresLabel.Visible = True

            Else
                Structure_arrival_conditionsComboBox.Text = ""
                Structure_progression_conditionsComboBox.Text = ""
                Structure_damageComboBox.Text = ""
                Structure_floor_of_originNumericUpDown.Value = 0
                Structure_room_of_originComboBox.Text = ""
                Structure_fire_causeComboBox.Text = ""

                StructureFirePanel.Visible = False
                StructureFiresLabel.Visible = False
            End If

        Catch

        End Try

    End Sub

End Class
