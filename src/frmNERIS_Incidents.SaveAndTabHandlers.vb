Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Threading

Partial Public Class frmNERIS_Incidents
    Inherits System.Windows.Forms.Form

#Region "Save"

    ''' <summary>
    ''' Writes the bound rows of the incident on screen (core, location, modules and timestamps)
    ''' back to the database. Called before another incident is loaded and before printing.
    ''' </summary>
    Public Sub SaveIncident()
        ' Nothing is saved while no incident is selected or for a user without edit rights. Both
        ' exits come before the wait cursor is set, so the cursor is left as it was.
        Try
            If CurrentSelectedIncident = "" Then Exit Sub
            If IncidentsButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor
            ' Validate commits the value in the focused control to its binding. Without it, a
            ' field still being typed in could miss the EndEdit calls below.
            Me.Validate()
            ' EndEdit pushes each binding source's pending control edits into its current DataSet
            ' row. UpdateAll only writes changes that have reached the rows, so every source must
            ' be ended first: core, location, fire, medical, hazard, emerging hazard, risk
            ' reduction, location use, timestamps and parcel.
            NERIS_core_mod_incidentBindingSource.EndEdit()
            NERIS_mod_civic_locationBindingSource.EndEdit()
            NERIS_mod_fireBindingSource.EndEdit()
            NERIS_mod_medicalBindingSource.EndEdit()
            NERIS_mod_hazardBindingSource.EndEdit()
            NERIS_mod_emerging_hazardBindingSource.EndEdit()
            NERIS_mod_risk_reductionBindingSource.EndEdit()
            NERIS_mod_location_useBindingSource.EndEdit()
            NERIS_mod_tactic_timestampsBindingSource.EndEdit()
            NERIS_mod_parcelBindingSource.EndEdit()
            ' The TableAdapterManager sends the inserts, updates and deletes of every changed
            ' table in DataDemonDataSet through its table adapters. Rows with no changes produce
            ' no statement.
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The flag is set only when UpdateAll returns without throwing. A failed save goes to
            ' the Catch and leaves IncidentSaved as it was.
            IncidentSaved = True
            Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset again here because an exception skips the reset at the end of
            ' the Try block.
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' This repeats SaveIncident's rights check, so a read-only user also skips the error
            ' check and the list reload.
            If IncidentsButtonEdit = False Then Exit Sub
            ' The save runs before the error check and the list reload, so both of them run after
            ' the changes have been written.
            SaveIncident()
            RunErrorCheck()
            LoadIncidentList()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicCheckErrors_Click(sender As Object, e As EventArgs) Handles PicCheckErrors.Click
        Try
            ' There is no edit-rights check here. SaveIncident still refuses to write for a
            ' read-only user, so the check and the exporter run on the values as they are.
            If CurrentSelectedIncident = "" Then Exit Sub
            SaveIncident()
            RunErrorCheck()
            ' Show opens the exporter without blocking, so this handler returns at once and the
            ' incident form stays usable beside it.
            frmNERIS_Exporter.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Checking Incident", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Dropdown lists"

    ''' <summary>
    ''' Runs a one-column query and returns the first column's text in read order, dropping empty
    ''' strings and repeats. For example, rows "MAIN", "", "MAIN", "OAK" give MAIN and OAK.
    ''' Exceptions are not caught here, so they reach the calling loader's message box.
    ''' </summary>
    Private Function ReadList(sql As String) As List(Of String)
        Dim values As New List(Of String)
        Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
        myConnection.Open()
        Dim mysqlComm As New MySqlCommand(sql, myConnection)
        ' Every query passed in filters on @CustomerID, and this binds it to GlobalCustomerID for
        ' each call.
        mysqlComm.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
        Dim mysqlReader As MySqlDataReader = mysqlComm.ExecuteReader(CommandBehavior.CloseConnection)
        While mysqlReader.Read()
            Dim value As String = mysqlReader.Item(0).ToString
            ' The first occurrence of a value keeps its place, so the query's ORDER BY survives.
            ' Removing repeats matters for the state query in Load_Towns_ZipCodes, which returns
            ' one row per town: ten towns in one state give one entry.
            If value <> "" AndAlso values.Contains(value) = False Then values.Add(value)
        End While
        mysqlReader.Close()
        myConnection.Close()
        mysqlComm.Dispose()
        myConnection.Dispose()
        Return values
    End Function

    Sub Load_MutualAid()
        Try
            ' Clear also drops every check mark. The department boxes are checked again from the
            ' saved text only after the list has been refilled.
            MutualAidCheckedListBox.Items.Clear()
            For Each Department As String In ReadList("SELECT Department FROM MutualAidList WHERE Customers_CustomerID = @CustomerID ORDER BY Department")
                MutualAidCheckedListBox.Items.Add(Department)
            Next
            ' This must run after the items are added, because CheckItems only sets items that are
            ' already in the list.
            CheckMutualAidBoxes()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Mutual Aid List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub Load_Streets()
        Try
            ' One query feeds three boxes: the street name, cross street and highway boxes share
            ' the same street list.
            Dim Streets As List(Of String) = ReadList("SELECT StreetName FROM StreetNameList WHERE Customers_CustomerID = @CustomerID ORDER BY StreetName")
            For Each Box As ComboBox In New ComboBox() {Street_NameComboBox, Cross_SteetComboBox, HighwayComboBox}
                ' The shown text is saved before the items are replaced and put back afterwards. A
                ' value that is already displayed is kept, even one missing from the new list.
                Dim CurrentText As String = Box.Text
                Box.Items.Clear()
                Box.Items.AddRange(Streets.ToArray)
                Box.Text = CurrentText
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Streets", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub Load_Towns_ZipCodes()
        Try
            ' Each box gets its own query on the same town table, so the city, state and zip lists
            ' are filled independently. A town's own state and zip code are filled by
            ' CityComboBox_SelectedIndexChanged when a city is picked.
            Dim Lists As New Dictionary(Of ComboBox, String) From {
                {CityComboBox, "SELECT City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID ORDER BY City"},
                {StateComboBox, "SELECT State FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID ORDER BY State"},
                {ZipCodeComboBox, "SELECT ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID ORDER BY ZipCode"}}
            ' An exception in one query ends the loop, and the boxes not yet reached keep their
            ' old items.
            For Each Item In Lists
                Dim CurrentText As String = Item.Key.Text
                Item.Key.Items.Clear()
                Item.Key.Items.AddRange(ReadList(Item.Value).ToArray)
                ' The restore step keeps a bound value that is shown but not in the list, as in
                ' Load_Streets.
                Item.Key.Text = CurrentText
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Towns and Zip Codes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub Load_DispatchInfo()
        Try
            ' The nature box uses the same save, refill and restore steps, with the incident
            ' description list as its source.
            Dim CurrentText As String = NatureComboBox.Text
            NatureComboBox.Items.Clear()
            NatureComboBox.Items.AddRange(ReadList("SELECT IncidentDescription FROM IncidentDescriptionList WHERE Customers_CustomerID = @CustomerID ORDER BY IncidentDescription").ToArray)
            NatureComboBox.Text = CurrentText
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Dispatch Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub LoadSupplementalLocations()
        Try
            ' The supplemental location box is refilled the same way, keeping its shown text.
            Dim CurrentText As String = SupplementalLocationComboBox.Text
            SupplementalLocationComboBox.Items.Clear()
            SupplementalLocationComboBox.Items.AddRange(ReadList("SELECT SupplementalLocation FROM SupplementalLocationList WHERE Customers_CustomerID = @CustomerID ORDER BY SupplementalLocation").ToArray)
            SupplementalLocationComboBox.Text = CurrentText
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Supplemental Locations", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CityComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CityComboBox.SelectedIndexChanged
        Try
            ' Picking a town fills its state and zip code from the town list.
            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            ' Read is called once, so only the first matching row is used. A town listed twice
            ' with different zip codes gets whichever row the database returns first, since the
            ' query has no ORDER BY.
            Dim mysqlComm As New MySqlCommand("SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City = @City", myConnection)
            mysqlComm.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            mysqlComm.Parameters.AddWithValue("@City", CityComboBox.Text)
            Dim mysqlReader As MySqlDataReader = mysqlComm.ExecuteReader(CommandBehavior.CloseConnection)
            ' If no row matches the typed or picked city, the state and zip boxes keep their
            ' current text.
            If mysqlReader.Read() Then
                StateComboBox.Text = mysqlReader.Item("State").ToString
                ZipCodeComboBox.Text = mysqlReader.Item("ZipCode").ToString
            End If
            mysqlReader.Close()
            myConnection.Close()
            mysqlComm.Dispose()
            myConnection.Dispose()
            ' The error check runs only after a successful lookup. Any exception, including a
            ' failed connection, is swallowed by the empty Catch and skips it.
            RunErrorCheck()
        Catch
        End Try
    End Sub

#End Region

#Region "Location"

    ''' <summary>
    ''' Shows the address, intersection, highway or locale fields for the chosen location type.
    ''' </summary>
    Sub Show_Hide_LocationFields()
        Try
            ' The comparisons are exact and case-sensitive. Any other text, including an empty
            ' box, sets all four flags False and hides every field group below.
            Dim LocationType As String = LocationComboBox.Text
            Dim IsAddress As Boolean = (LocationType = "ADDRESS")
            Dim IsIntersection As Boolean = (LocationType = "INTERSECTION")
            Dim IsHighway As Boolean = (LocationType = "HIGHWAY")
            Dim IsLocale As Boolean = (LocationType = "LOCALE")

            ' The house number belongs only to ADDRESS. The prefix, street name, street type and
            ' suffix below serve both ADDRESS and INTERSECTION.
            LocNumberLabel.Visible = IsAddress
            Loc_numberNumericUpDown.Visible = IsAddress
            LocPrefixLabel.Visible = IsAddress Or IsIntersection
            LocPrefixComboBox.Visible = IsAddress Or IsIntersection
            Street_NameLabel.Visible = IsAddress Or IsIntersection
            Street_NameComboBox.Visible = IsAddress Or IsIntersection
            PicEditStreetList.Visible = IsAddress Or IsIntersection
            LocStreetTypeLabel.Visible = IsAddress Or IsIntersection
            LocStreetTypeComboBox.Visible = IsAddress Or IsIntersection
            LocSuffixLabel.Visible = IsAddress Or IsIntersection
            LocSuffixComboBox.Visible = IsAddress Or IsIntersection
            ' The label is shared: it shows for an intersection or a highway. Which box sits
            ' beside it differs, the cross street for INTERSECTION and the highway for HIGHWAY.
            CrossSteet_HighwayLabel.Visible = IsIntersection Or IsHighway
            Cross_SteetComboBox.Visible = IsIntersection
            HighwayComboBox.Visible = IsHighway
            PicEditStreetList3.Visible = IsIntersection Or IsHighway
            DirectionOfTravelLabel.Visible = IsHighway
            DirOfTravelComboBox.Visible = IsHighway
            MarkerLabel.Visible = IsHighway
            markerTextBox.Visible = IsHighway
            ' LOCALE shows only the site label and panel. None of the street or highway fields
            ' appear for it.
            SiteLabel1.Visible = IsLocale
            SitePanel.Visible = IsLocale
        Catch
        End Try
    End Sub

    Private Sub LocationComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LocationComboBox.SelectedIndexChanged
        ' Visibility is updated before the error check runs on the new location type.
        Show_Hide_LocationFields()
        RunErrorCheck()
    End Sub

    ''' <summary>
    ''' Edits to the intersection, highway and locale fields each rerun the error check.
    ''' </summary>
    Private Sub LocationFields_TextChanged(sender As Object, e As EventArgs) Handles Cross_SteetComboBox.TextChanged, HighwayComboBox.TextChanged, DirOfTravelComboBox.TextChanged, markerTextBox.TextChanged, Nl_siteTextBox.TextChanged
        RunErrorCheck()
    End Sub

    Private Sub PicEditStreetList_Click(sender As Object, e As EventArgs) Handles PicEditStreetList.Click, PicEditStreetList3.Click
        ' The incident is saved before the street list editor opens without blocking. Setting
        ' Me.Enabled to False locks this form, and nothing in this handler turns it back on. Both
        ' street edit buttons open the same editor.
        Try
            SaveIncident()
            frmStreetNameList.Show()
            Me.Enabled = False
        Catch
        End Try
    End Sub

    Private Sub PicEditTownList_Click(sender As Object, e As EventArgs) Handles PicEditTownList.Click, PicEditZipCodeList.Click
        ' Same save, open and lock steps as the street list, for the town and zip code editor.
        ' Both buttons open it.
        Try
            SaveIncident()
            frmCity_ZipCodeList.Show()
            Me.Enabled = False
        Catch
        End Try
    End Sub

    Private Sub PicEditSupplementalLocationList_Click(sender As Object, e As EventArgs) Handles PicEditSupplementalLocationList.Click
        ' Same save, open and lock steps, for the supplemental location list editor.
        Try
            SaveIncident()
            frmSupplementalLocationList.Show()
            Me.Enabled = False
        Catch
        End Try
    End Sub

    Private Sub PicEditDispatchInformationList_Click(sender As Object, e As EventArgs) Handles PicEditDispatchInformationList.Click
        ' Same save, open and lock steps, for the dispatch information list editor.
        Try
            SaveIncident()
            frmDispatchInformationList.Show()
            Me.Enabled = False
        Catch
        End Try
    End Sub

    Private Sub PicEditMutualAidDepartmentList_Click(sender As Object, e As EventArgs) Handles PicEditMutualAidDepartmentList.Click
        ' Same save, open and lock steps, for the mutual aid department list editor.
        Try
            SaveIncident()
            frmMutualAidList.Show()
            Me.Enabled = False
        Catch
        End Try
    End Sub

#End Region

#Region "Incident types and actions"

    Private Shared Function SplitPipeList(value As String) As List(Of String)
        ' "|A, B|,|C|" gives the items "A, B" and "C".
        Dim Items As New List(Of String)
        ' Splitting "|A, B|,|C|" on the pipe gives "", "A, B", ",", "C" and "". Blank parts and
        ' lone commas are dropped, and each kept part is wrapped back in pipes, so the list holds
        ' "|A, B|" and "|C|". Parts are not trimmed when kept, so inner spacing survives.
        For Each Part As String In value.Split("|"c)
            If Part.Trim <> "" AndAlso Part.Trim <> "," Then Items.Add("|" & Part & "|")
        Next
        Return Items
    End Function

    Sub LoadIncidentTypeListbox()
        ' The list box is rebuilt from the bound text each time. Any exception is swallowed and
        ' leaves whatever items were added before it.
        Try
            IncidentTypeListBox.Items.Clear()
            For Each Item As String In SplitPipeList(Incident_final_typeTextBox.Text)
                IncidentTypeListBox.Items.Add(Item)
            Next
        Catch
        End Try
    End Sub

    Sub LoadActionsTakenListbox()
        ' Same rebuild as the incident type list, for the actions taken text.
        Try
            ActionTakenListBox.Items.Clear()
            For Each Item As String In SplitPipeList(Incident_actions_takenTextBox.Text)
                ActionTakenListBox.Items.Add(Item)
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This is the inverse of SplitPipeList: "|A|" and "|C|" join to "|A|,|C|", and an empty list
    ''' gives "". Writing the bound text box is what lets SaveIncident store the change. Invalidate
    ''' makes the owner-drawn tab headers repaint, and then the error check runs.
    ''' </summary>
    Public Sub BuildIncidentTypeStringArray()
        Dim Items As New List(Of String)
        For Each Item In IncidentTypeListBox.Items
            Items.Add(Item.ToString)
        Next
        Incident_final_typeTextBox.Text = String.Join(",", Items)
        IncidentsTabControl.Invalidate()
        RunErrorCheck()
    End Sub

    ''' <summary>
    ''' Same join as the incident types, writing the actions taken text, repainting the tabs and
    ''' rerunning the check.
    ''' </summary>
    Public Sub BuildActionTakenStringArray()
        Dim Items As New List(Of String)
        For Each Item In ActionTakenListBox.Items
            Items.Add(Item.ToString)
        Next
        Incident_actions_takenTextBox.Text = String.Join(",", Items)
        IncidentsTabControl.Invalidate()
        RunErrorCheck()
    End Sub

    Private Sub AddIncidentType_Click(sender As Object, e As EventArgs) Handles AddIncidentType.Click
        ' Both properties are set on the picker form's default instance before ShowDialog, so it
        ' opens on the incident type table. This call blocks until the dialog closes.
        frmNERIS_TreeView_3.tableName = "type_incident_List"
        frmNERIS_TreeView_3.myObject = "Incident_type"
        frmNERIS_TreeView_3.ShowDialog()
    End Sub

    Private Sub DeleteIncidentType_Click(sender As Object, e As EventArgs) Handles DeleteIncidentType.Click
        ' With nothing selected, SelectedIndex is -1 and RemoveAt would throw, so the handler
        ' returns.
        If IncidentTypeListBox.SelectedIndex < 0 Then Exit Sub
        IncidentTypeListBox.Items.RemoveAt(IncidentTypeListBox.SelectedIndex)
        ' Rebuilding writes the remaining items back to the bound text box, so the removal is
        ' stored on the next save.
        BuildIncidentTypeStringArray()
    End Sub

    Private Sub AddActions_Click(sender As Object, e As EventArgs) Handles AddActions.Click
        ' Same picker form as the incident types, pointed at the action and tactic table instead.
        frmNERIS_TreeView_3.tableName = "type_action_tactic_List"
        frmNERIS_TreeView_3.myObject = "Action_Taken"
        frmNERIS_TreeView_3.ShowDialog()
    End Sub

    Private Sub DeleteActions_Click(sender As Object, e As EventArgs) Handles DeleteActions.Click
        ' Same guard and rebuild as the incident type delete, for the actions list.
        If ActionTakenListBox.SelectedIndex < 0 Then Exit Sub
        ActionTakenListBox.Items.RemoveAt(ActionTakenListBox.SelectedIndex)
        BuildActionTakenStringArray()
    End Sub

    Private Sub Incident_actions_takenTextBox_TextChanged(sender As Object, e As EventArgs) Handles Incident_actions_takenTextBox.TextChanged
        ' This text can also change through data binding when another incident is shown, so the
        ' tab headers repaint on every change.
        IncidentsTabControl.Invalidate()
    End Sub

    Private Sub AddHazzard_Click(sender As Object, e As EventArgs) Handles AddHazzard.Click, Elec_categoryTextBox.DoubleClick, Elec_typeTextBox.DoubleClick, Elec_subtypeTextBox.DoubleClick
        ' The Add button and a double-click on any of the three hazard text boxes all open the
        ' same picker.
        frmNERIS_TreeView_3.tableName = "type_emerghaz_elec_List"
        frmNERIS_TreeView_3.myObject = "Emerging_Hazzard"
        frmNERIS_TreeView_3.ShowDialog()
    End Sub

    Private Sub RemoveHazzard_Click(sender As Object, e As EventArgs) Handles RemoveHazzard.Click
        ' Clearing the category and subtype raises Elec_TextChanged, which hides the vehicle
        ' status because neither text contains VEHICLE any more.
        Elec_categoryTextBox.Text = String.Empty
        Elec_typeTextBox.Text = String.Empty
        Elec_subtypeTextBox.Text = String.Empty
    End Sub

    Private Sub Elec_TextChanged(sender As Object, e As EventArgs) Handles Elec_categoryTextBox.TextChanged, Elec_subtypeTextBox.TextChanged
        ' The vehicle status only applies to an electric vehicle hazard.
        Dim IsVehicle As Boolean = Elec_categoryTextBox.Text.Contains("VEHICLE") Or Elec_subtypeTextBox.Text.Contains("VEHICLE")
        ' Contains is case-sensitive, so only the upper-case word VEHICLE shows the status.
        Elec_vehicle_statusLabel.Visible = IsVehicle
        Elec_vehicle_statusCheckBox.Visible = IsVehicle
    End Sub

    Private Sub Powergen_hardware_typeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Powergen_hardware_typeComboBox.SelectedIndexChanged
        ' The panel shows when the hardware type contains PV or SOLAR, matched case-sensitively.
        ' Any other choice hides it.
        PV_Panel.Visible = Powergen_hardware_typeComboBox.Text.Contains("PV") Or Powergen_hardware_typeComboBox.Text.Contains("SOLAR")
    End Sub

#End Region

#Region "Checked lists"

    ''' <summary>
    ''' Joins the checked items of a list into a comma list, e.g. A and C checked gives "A,C".
    ''' </summary>
    Private Shared Function CheckedItemsString(List As CheckedListBox) As String
        Dim Items As New List(Of String)
        ' Items are joined in list order, not click order. With none checked the result is "".
        For i = 0 To List.Items.Count - 1
            If List.GetItemChecked(i) Then Items.Add(List.Items(i).ToString)
        Next
        Return String.Join(",", Items)
    End Function

    Private Shared Sub CheckItems(List As CheckedListBox, value As String)
        ' Each item is checked exactly when its text matches a whole comma-separated entry. "A,C"
        ' checks A and C and clears B. Entries are not trimmed, so "A, C" checks A but not C,
        ' because " C" differs from "C". Entries not found in the list are ignored.
        Dim Values As String() = value.Split(","c)
        For i = 0 To List.Items.Count - 1
            ' SetItemChecked is called for every item, so checks that no longer match are cleared.
            ' An empty string unchecks every item whose text is not empty.
            List.SetItemChecked(i, Values.Contains(List.Items(i).ToString))
        Next
    End Sub

    Sub CheckMutualAidBoxes()
        Try
            ' Errors are swallowed, leaving the boxes as far as they got.
            CheckItems(MutualAidCheckedListBox, Incident_aid_department_nameTextBox.Text)
        Catch
        End Try
    End Sub

    Sub CheckFireSuppressionApplianceBoxes()
        Try
            ' Each Check...Boxes method pairs one checked list with the bound text box that stores
            ' its checks. It is called to show the stored value after the list or the text has
            ' changed.
            CheckItems(FireSuppressionApplianceCheckedListBox, Fire_suppression_applianceTextBox.Text)
        Catch
        End Try
    End Sub

    Sub CheckFireInvestigationTypeBoxes()
        Try
            CheckItems(FireInvestigationTypeCheckedListBox, Fire_investigation_typeTextBox.Text)
        Catch
        End Try
    End Sub

    Sub CheckSmokeAlarmTypeBoxes()
        Try
            CheckItems(SmokeAlarmTypeCheckedListBox, Smoke_alarm_typeTextBox.Text)
        Catch
        End Try
    End Sub

    Sub CheckOtherAlarmTypeBoxes()
        Try
            CheckItems(OtherAlarmTypeCheckedListBox, Other_alarm_typeTextBox.Text)
        Catch
        End Try
    End Sub

    Sub CheckFireSuppressionTypeBoxes()
        Try
            CheckItems(FireSuppressionTypeCheckedListBox, Fire_suppression_typeTextBox.Text)
        Catch
        End Try
    End Sub

    Sub CheckCookingFireSuppressionTypeBoxes()
        Try
            CheckItems(CookingFireSuppressionTypeCheckedListBox, Cooking_fire_suppression_typeTextBox.Text)
        Catch
        End Try
    End Sub

    Private Sub MutualAidCheckedListBox_MouseUp(sender As Object, e As EventArgs) Handles MutualAidCheckedListBox.MouseUp, MutualAidCheckedListBox.KeyUp
        ' MouseUp and KeyUp come after a click or key press has changed the check, so the text
        ' built here includes it. Writing the bound text box stores the checked departments with
        ' the incident.
        Incident_aid_department_nameTextBox.Text = CheckedItemsString(MutualAidCheckedListBox)
    End Sub

    Private Sub FireSuppressionApplianceCheckedListBox_MouseUp(sender As Object, e As EventArgs) Handles FireSuppressionApplianceCheckedListBox.MouseUp, FireSuppressionApplianceCheckedListBox.KeyUp
        ' Same rebuild from the checked items into the bound text, for the suppression appliances.
        Fire_suppression_applianceTextBox.Text = CheckedItemsString(FireSuppressionApplianceCheckedListBox)
    End Sub

    Private Sub FireInvestigationTypeCheckedListBox_MouseUp(sender As Object, e As EventArgs) Handles FireInvestigationTypeCheckedListBox.MouseUp, FireInvestigationTypeCheckedListBox.KeyUp
        ' Same rebuild, for the investigation types.
        Fire_investigation_typeTextBox.Text = CheckedItemsString(FireInvestigationTypeCheckedListBox)
    End Sub

    Private Sub SmokeAlarmTypeCheckedListBox_MouseUp(sender As Object, e As EventArgs) Handles SmokeAlarmTypeCheckedListBox.MouseUp, SmokeAlarmTypeCheckedListBox.KeyUp
        ' Same rebuild, for the smoke alarm types.
        Smoke_alarm_typeTextBox.Text = CheckedItemsString(SmokeAlarmTypeCheckedListBox)
    End Sub

    Private Sub OtherAlarmTypeCheckedListBox_MouseUp(sender As Object, e As EventArgs) Handles OtherAlarmTypeCheckedListBox.MouseUp, OtherAlarmTypeCheckedListBox.KeyUp
        ' Same rebuild, for the other alarm types.
        Other_alarm_typeTextBox.Text = CheckedItemsString(OtherAlarmTypeCheckedListBox)
    End Sub

    Private Sub FireSuppressionTypeCheckedListBox_MouseUp(sender As Object, e As EventArgs) Handles FireSuppressionTypeCheckedListBox.MouseUp, FireSuppressionTypeCheckedListBox.KeyUp
        ' Same rebuild, for the suppression types.
        Fire_suppression_typeTextBox.Text = CheckedItemsString(FireSuppressionTypeCheckedListBox)
    End Sub

    Private Sub CookingFireSuppressionTypeCheckedListBox_MouseUp(sender As Object, e As EventArgs) Handles CookingFireSuppressionTypeCheckedListBox.MouseUp, CookingFireSuppressionTypeCheckedListBox.KeyUp
        ' Same rebuild, for the cooking fire suppression types.
        Cooking_fire_suppression_typeTextBox.Text = CheckedItemsString(CookingFireSuppressionTypeCheckedListBox)
    End Sub

    Private Sub CheckedListText_TextChanged(sender As Object, e As EventArgs) Handles Incident_aid_department_nameTextBox.TextChanged, Fire_suppression_applianceTextBox.TextChanged, Fire_investigation_typeTextBox.TextChanged,
        Smoke_alarm_typeTextBox.TextChanged, Other_alarm_typeTextBox.TextChanged, Fire_suppression_typeTextBox.TextChanged, Cooking_fire_suppression_typeTextBox.TextChanged
        ' Any change to these texts, whether from a checked list or from binding, reruns the error
        ' check.
        RunErrorCheck()
    End Sub

#End Region

#Region "Module fields"

    Private Sub Incident_aid_directionComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Incident_aid_directionComboBox.SelectedIndexChanged
        ' The hidden direction box feeds the tab colours; NONE clears the departments.
        Incident_aid_directionTextBox.Text = Incident_aid_directionComboBox.Text
        ' For NONE, emptying the department text and then reapplying it unchecks every department
        ' box, since an empty string matches no item.
        If Incident_aid_directionComboBox.Text = "NONE" Then
            Incident_aid_department_nameTextBox.Text = String.Empty
            CheckMutualAidBoxes()
        End If
        IncidentsTabControl.Invalidate()
        RunErrorCheck()
    End Sub

    Private Sub Chemical_release_occurredCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Chemical_release_occurredCheckBox.CheckedChanged
        ' The chemical release panel shows only while the box is checked.
        ChemicalReleasePanel.Visible = Chemical_release_occurredCheckBox.Checked
    End Sub

    Private Sub Smoke_alarm_presenceComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Smoke_alarm_presenceComboBox.SelectedIndexChanged, Smoke_alarm_presenceComboBox.TextChanged
        ' TextChanged is handled as well as SelectedIndexChanged, so text set by binding also
        ' updates the layout.
        Dim Present As Boolean = (Smoke_alarm_presenceComboBox.Text = "PRESENT")
        SmokeAlarmPresentPanel.Visible = Present
        ' When present, the panel grows to the inner panel's bottom edge plus a 10-pixel margin: a
        ' bottom of 180 gives 190. Otherwise it returns to 40, the height the resize handler also
        ' sets.
        SmokeAlarmPanel.Height = If(Present, SmokeAlarmPresentPanel.Bottom + 10, 40)
        ' Clearing the stored types raises the checked-list TextChanged handler and its error
        ' check. The check marks themselves are not reset here.
        If Present = False Then Smoke_alarm_typeTextBox.Text = String.Empty
        RunErrorCheck()
    End Sub

    Private Sub Smoke_alarm_operationComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Smoke_alarm_operationComboBox.SelectedIndexChanged
        ' The match is case-sensitive. Any value containing FAIL shows the failure reason, and
        ' every other value shows the action box instead.
        Dim Failed As Boolean = Smoke_alarm_operationComboBox.Text.Contains("FAIL")
        Smoke_alarm_operation_failLabel.Visible = Failed
        Smoke_alarm_operation_failComboBox.Visible = Failed
        Smoke_alarm_operation_actionLabel.Visible = Not Failed
        Smoke_alarm_operation_actionComboBox.Visible = Not Failed
    End Sub

    Private Sub Fire_alarm_presenceComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Fire_alarm_presenceComboBox.SelectedIndexChanged, Fire_alarm_presenceComboBox.TextChanged
        Dim Present As Boolean = (Fire_alarm_presenceComboBox.Text = "PRESENT")
        FireAlarmPresentPanel.Visible = Present
        ' Only visibility and height change for the fire alarm. No stored text is cleared here.
        FireAlarmPanel.Height = If(Present, FireAlarmPresentPanel.Bottom + 10, 40)
        RunErrorCheck()
    End Sub

    Private Sub Other_alarm_presenceComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Other_alarm_presenceComboBox.SelectedIndexChanged, Other_alarm_presenceComboBox.TextChanged
        Dim Present As Boolean = (Other_alarm_presenceComboBox.Text = "PRESENT")
        OtherAlarmPresentPanel.Visible = Present
        ' Same sizing as the smoke alarm: the inner panel's bottom plus 10, or 40.
        OtherAlarmPanel.Height = If(Present, OtherAlarmPresentPanel.Bottom + 10, 40)
        ' As with smoke alarms, the stored types are emptied when the alarm is not present.
        If Present = False Then Other_alarm_typeTextBox.Text = String.Empty
        RunErrorCheck()
    End Sub

    Private Sub Fire_suppression_presenceComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Fire_suppression_presenceComboBox.SelectedIndexChanged, Fire_suppression_presenceComboBox.TextChanged
        ' The details panel shows only for PRESENT, and any other value empties the stored
        ' suppression types.
        AutomaticSuppressionDetailsPanel.Visible = (Fire_suppression_presenceComboBox.Text = "PRESENT")
        If Fire_suppression_presenceComboBox.Text <> "PRESENT" Then Fire_suppression_typeTextBox.Text = String.Empty
        RunErrorCheck()
    End Sub

    Private Sub Fire_suppression_operationComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Fire_suppression_operationComboBox.SelectedIndexChanged
        ' FAIL or NOT_EFFECTIVE anywhere in the text shows the failure reason. Other values hide
        ' it.
        Dim Failed As Boolean = Fire_suppression_operationComboBox.Text.Contains("FAIL") Or Fire_suppression_operationComboBox.Text.Contains("NOT_EFFECTIVE")
        Fire_suppression_operation_failureLabel.Visible = Failed
        Fire_suppression_operation_failureComboBox.Visible = Failed
    End Sub

    Private Sub Cooking_fire_suppression_presenceComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cooking_fire_suppression_presenceComboBox.SelectedIndexChanged, Cooking_fire_suppression_presenceComboBox.TextChanged
        ' Same rule as the automatic suppression, for cooking fire suppression and its stored
        ' types.
        CookingFireSuppressionPanel.Visible = (Cooking_fire_suppression_presenceComboBox.Text = "PRESENT")
        If Cooking_fire_suppression_presenceComboBox.Text <> "PRESENT" Then Cooking_fire_suppression_typeTextBox.Text = String.Empty
        RunErrorCheck()
    End Sub

    Private Sub Fire_investigation_needComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Fire_investigation_needComboBox.SelectedIndexChanged, Fire_investigation_needComboBox.TextChanged
        ' Only the error check runs here. No field visibility depends on this box.
        RunErrorCheck()
    End Sub

    ''' <summary>
    ''' The combo boxes rerun the check on every text change. The two numeric boxes rerun it only on
    ''' MouseUp, so a value typed from the keyboard does not trigger this handler.
    ''' </summary>
    Private Sub RequiredFields_Changed(sender As Object, e As EventArgs) Handles Fire_water_supplyComboBox.TextChanged, Outside_fire_causeComboBox.TextChanged, Structure_arrival_conditionsComboBox.TextChanged,
        Structure_progression_conditionsComboBox.TextChanged, Structure_damageComboBox.TextChanged, Structure_room_of_originComboBox.TextChanged, Structure_fire_causeComboBox.TextChanged,
        Structure_floor_of_originNumericUpDown.MouseUp, Outside_fire_acres_burnedNumericUpDown.MouseUp, Medical_dispositionComboBox.TextChanged, Patient_evaluation_careComboBox.TextChanged,
        Patient_improved_statusComboBox.TextChanged, LOSAP_Call_TypeComboBox.TextChanged
        RunErrorCheck()
    End Sub

#End Region

#Region "Location use"

    Private Sub AddLocationUseModuleButton_Click(sender As Object, e As EventArgs) Handles AddLocationUseModuleButton.Click
        Try
            ' The button's caption holds its mode: "Add Module" inserts a row, and "Remove Module"
            ' deletes one after confirmation.
            If AddLocationUseModuleButton.Text = "Add Module" Then
                LocationUsePanel.Visible = True
                ' The insert goes straight to the database. FillByIncidentID then reloads this
                ' incident's location use rows, so the new row and its ID bind to the panel's
                ' controls.
                Me.NERIS_mod_location_useTableAdapter.InsertLocationUseModule(GlobalCustomerID, CurrentSelectedIncident)
                Me.NERIS_mod_location_useTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_location_use, GlobalCustomerID, CurrentSelectedIncident)
                AddLocationUseModuleButton.Text = "Remove Module"
                ' The defaults are set after the fill, so they land on the freshly bound row
                ' rather than being overwritten by it.
                Use_statusCheckBox.Checked = True
                Use_intendedCheckBox.Checked = False
                Use_secondaryCheckBox.Checked = False
                HideLocationUse()
            ElseIf AddLocationUseModuleButton.Text = "Remove Module" Then
                If MessageBox.Show("Would you like to remove the location use module?",
                                     "DELETE MODULE", MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Question) = DialogResult.Yes Then
                    LocationUsePanel.Visible = False
                    ' The module ID comes from the bound ID text box of the row on screen.
                    Dim moduleID As String = LocationUseIDTextBox.Text
                    Me.NERIS_mod_location_useTableAdapter.DeleteLocationUseModule(moduleID, GlobalCustomerID)
                    ' The reload uses customer 0 and incident 0 in place of this incident's IDs,
                    ' so the deleted module's row is no longer bound to the panel.
                    Me.NERIS_mod_location_useTableAdapter.FillByIncidentID(Me.DataDemonDataSet.NERIS_mod_location_use, 0, 0)
                    AddLocationUseModuleButton.Text = "Add Module"
                End If
            End If
            ' The error check runs in both modes, and also after a declined removal.
            RunErrorCheck()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add/Remove Module Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LocationUseIDTextBox_TextChanged(sender As Object, e As EventArgs) Handles LocationUseIDTextBox.TextChanged
        Try
            ' An empty bound ID means the incident has no location use module. This keeps the
            ' caption and panel in step whenever the bound row changes, including when another
            ' incident loads.
            If LocationUseIDTextBox.Text = "" Then
                AddLocationUseModuleButton.Text = "Add Module"
                LocationUsePanel.Visible = False
            Else
                AddLocationUseModuleButton.Text = "Remove Module"
                LocationUsePanel.Visible = True
            End If
            RunErrorCheck()
        Catch
        End Try
    End Sub

    Private Sub Use_typeTextBox_MouseClick(sender As Object, e As MouseEventArgs) Handles Use_typeTextBox.MouseClick, Use_subtypeTextBox.MouseClick
        Try
            ' Clicking either the type or the subtype box opens the same location use picker.
            frmNERIS_TreeView_2.tableName = "type_location_use_List"
            frmNERIS_TreeView_2.myObject = "Primary_Location_Use"
            frmNERIS_TreeView_2.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Location Use", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Tactic timestamps"

    ''' <summary>
    ''' Each timestamp is a bound text box with a picker beside it. An empty text box shows a blank
    ''' picker; opening the picker writes its value into the text box.
    ''' </summary>
    Sub HideEmptyDates()
        ' Each ShowDate call sets up one picker and stores whether its timestamp is empty in the
        ' matching flag. An exception stops the remaining calls silently.
        Try
            CommandEstablishedNull = ShowDate(CommandDatePicker, CommandDateTextBox, DeleteCommand)
            SizeupCompletedNull = ShowDate(SizeupCompletedDatePicker, SizeupCompletedDateTextBox, DeleteSizeup)
            SearchStartedNull = ShowDate(SearchStartedDatePicker, SearchStartDateTextBox, DeleteSearchStart)
            SearchCompletedNull = ShowDate(SearchCompletedDatePicker, SearchCompletedDateTextBox, DeleteSearchEnd)
            WaterNull = ShowDate(WaterDatePicker, WaterDateTextBox, DeleteWaterOnFire)
            KnockedDownNull = ShowDate(KnockedDownDatePicker, KnockedDownDateTextBox, DeleteKnockedDown)
            UnderControlNull = ShowDate(UnderControlDatePicker, UnderControlDateTextBox, DeleteUnderControl)
            SuppressionCompleteNull = ShowDate(SuppressionCompleteDatePicker, SuppressionCompleteDateTextBox, DeleteSuppressionCompleted)
            ExtricationCompletedNull = ShowDate(ExtricationCompletedDatePicker, ExtricationCompletedDateTextBox, DeleteExtrication)
        Catch
        End Try
    End Sub

    ''' <summary>Returns True when the timestamp is empty.</summary>
    Private Function ShowDate(Picker As DateTimePicker, DateTextBox As TextBox, DeleteButton As PictureBox) As Boolean
        ' IsDate accepts any text the current culture can read as a date. Anything else, including
        ' an empty box, is treated as no timestamp.
        If IsDate(DateTextBox.Text) Then
            Picker.CustomFormat = "MM/dd/yyyy HH:mm"
            ' CDate reads the text with the current culture, the same rules IsDate used.
            Picker.Value = CDate(DateTextBox.Text)
            DeleteButton.Visible = True
            Return False
        End If
        ' A custom format of one space makes the picker display nothing, while its Value still
        ' holds a date.
        Picker.CustomFormat = " "
        DeleteButton.Visible = False
        Return True
    End Function

    Private Sub SetDate(Picker As DateTimePicker, DateTextBox As TextBox)
        ' SetDate runs on both DropDown and CloseUp. Opening the picker on a blank timestamp
        ' writes the dispatch time at once, and closing it writes the chosen value.
        If DateTextBox.Text = "" Then
            ' A blank timestamp starts from the dispatch time.
            Picker.Value = DispatchDateDateTimePicker.Value
        End If
        ' Seconds are dropped, so a picker at 14:05:37 writes 14:05 into the bound text box.
        DateTextBox.Text = Picker.Value.ToString("yyyy-MM-dd HH:mm")
        ' The text now holds a date, so HideEmptyDates shows the time format and the delete
        ' button.
        HideEmptyDates()
    End Sub

    Private Sub CommandDatePicker_DropDown(sender As Object, e As EventArgs) Handles CommandDatePicker.DropDown, CommandDatePicker.CloseUp
        ' Each picker handler passes its own picker and text box to SetDate.
        SetDate(CommandDatePicker, CommandDateTextBox)
    End Sub
    Private Sub SizeupCompletedDatePicker_DropDown(sender As Object, e As EventArgs) Handles SizeupCompletedDatePicker.DropDown, SizeupCompletedDatePicker.CloseUp
        SetDate(SizeupCompletedDatePicker, SizeupCompletedDateTextBox)
    End Sub
    Private Sub SearchStartedDatePicker_DropDown(sender As Object, e As EventArgs) Handles SearchStartedDatePicker.DropDown, SearchStartedDatePicker.CloseUp
        SetDate(SearchStartedDatePicker, SearchStartDateTextBox)
    End Sub
    Private Sub SearchCompletedDatePicker_DropDown(sender As Object, e As EventArgs) Handles SearchCompletedDatePicker.DropDown, SearchCompletedDatePicker.CloseUp
        SetDate(SearchCompletedDatePicker, SearchCompletedDateTextBox)
    End Sub
    Private Sub WaterDatePicker_DropDown(sender As Object, e As EventArgs) Handles WaterDatePicker.DropDown, WaterDatePicker.CloseUp
        SetDate(WaterDatePicker, WaterDateTextBox)
    End Sub
    Private Sub KnockedDownDatePicker_DropDown(sender As Object, e As EventArgs) Handles KnockedDownDatePicker.DropDown, KnockedDownDatePicker.CloseUp
        SetDate(KnockedDownDatePicker, KnockedDownDateTextBox)
    End Sub
    Private Sub UnderControlDatePicker_DropDown(sender As Object, e As EventArgs) Handles UnderControlDatePicker.DropDown, UnderControlDatePicker.CloseUp
        SetDate(UnderControlDatePicker, UnderControlDateTextBox)
    End Sub
    Private Sub SuppressionCompleteDatePicker_DropDown(sender As Object, e As EventArgs) Handles SuppressionCompleteDatePicker.DropDown, SuppressionCompleteDatePicker.CloseUp
        SetDate(SuppressionCompleteDatePicker, SuppressionCompleteDateTextBox)
    End Sub
    Private Sub ExtricationCompletedDatePicker_DropDown(sender As Object, e As EventArgs) Handles ExtricationCompletedDatePicker.DropDown, ExtricationCompletedDatePicker.CloseUp
        SetDate(ExtricationCompletedDatePicker, ExtricationCompletedDateTextBox)
    End Sub

    Private Sub CommandDateTextBox_TextChanged(sender As Object, e As EventArgs) Handles CommandDateTextBox.TextChanged
        ' Only the command flag follows every text change, including loads by binding. The other
        ' flags change only through HideEmptyDates.
        CommandEstablishedNull = (CommandDateTextBox.Text = "")
    End Sub

    Private Sub ClearDate(DateTextBox As TextBox)
        ' After confirmation the text is emptied, and HideEmptyDates blanks the picker, hides its
        ' delete button and sets its flag.
        If MessageBox.Show("Would you like to delete this time?", "DELETE TIME", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            DateTextBox.Text = String.Empty
            HideEmptyDates()
        End If
    End Sub

    Private Sub DeleteCommand_Click(sender As Object, e As EventArgs) Handles DeleteCommand.Click
        ' Each delete button clears only its own timestamp's text box.
        ClearDate(CommandDateTextBox)
    End Sub
    Private Sub DeleteSizeup_Click(sender As Object, e As EventArgs) Handles DeleteSizeup.Click
        ClearDate(SizeupCompletedDateTextBox)
    End Sub
    Private Sub DeleteSearchStart_Click(sender As Object, e As EventArgs) Handles DeleteSearchStart.Click
        ClearDate(SearchStartDateTextBox)
    End Sub
    Private Sub DeleteSearchEnd_Click(sender As Object, e As EventArgs) Handles DeleteSearchEnd.Click
        ClearDate(SearchCompletedDateTextBox)
    End Sub
    Private Sub DeleteWaterOnFire_Click(sender As Object, e As EventArgs) Handles DeleteWaterOnFire.Click
        ClearDate(WaterDateTextBox)
    End Sub
    Private Sub DeleteKnockedDown_Click(sender As Object, e As EventArgs) Handles DeleteKnockedDown.Click
        ClearDate(KnockedDownDateTextBox)
    End Sub
    Private Sub DeleteUnderControl_Click(sender As Object, e As EventArgs) Handles DeleteUnderControl.Click
        ClearDate(UnderControlDateTextBox)
    End Sub
    Private Sub DeleteSuppressionCompleted_Click(sender As Object, e As EventArgs) Handles DeleteSuppressionCompleted.Click
        ClearDate(SuppressionCompleteDateTextBox)
    End Sub
    Private Sub DeleteExtrication_Click(sender As Object, e As EventArgs) Handles DeleteExtrication.Click
        ClearDate(ExtricationCompletedDateTextBox)
    End Sub

#End Region

#Region "Units"

    ''' <summary>
    ''' Adds a unit response row for every apparatus named in the incident's attendance that has
    ''' none yet, and sets each unit's staffing to the number of members on it.
    ''' </summary>
    Public Sub UpdateUnitTimes()
        Try
            ' Without a selected incident there is nothing to count, so the method returns before
            ' opening a connection.
            If CurrentSelectedIncident = "" Then Exit Sub
            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            Dim Units As New Dictionary(Of String, Integer)
            ' The attendance is counted per apparatus. Three members on E1 and two on L2 give E1
            ' with 3 and L2 with 2. Members with an empty apparatus name are left out, and so are
            ' NULL names, because the comparison with '' is not true for them.
            Dim mysqlComm As New MySqlCommand("SELECT ApparatusName, COUNT(*) AS Staffing FROM IncidentAttendance WHERE Customers_CustomerID = @CustomerID AND NERIS_core_mod_incident_IncidentID = @IncidentID AND ApparatusName <> '' GROUP BY ApparatusName", myConnection)
            mysqlComm.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            mysqlComm.Parameters.AddWithValue("@IncidentID", CurrentSelectedIncident)
            ' No CloseConnection here, because the same connection serves the per-unit queries
            ' below. The reader is closed first, since a MySQL connection allows one open reader
            ' at a time.
            Dim mysqlReader As MySqlDataReader = mysqlComm.ExecuteReader()
            While mysqlReader.Read()
                ' The indexer assigns rather than adds, so a repeated name would overwrite its
                ' count instead of throwing.
                Units(mysqlReader.Item("ApparatusName").ToString) = CInt(mysqlReader.Item("Staffing"))
            End While
            mysqlReader.Close()
            mysqlComm.Dispose()

            ' Each counted unit is either inserted or has its staffing updated. Unit rows for
            ' apparatus no longer in the attendance are not touched.
            For Each Unit In Units
                Dim countComm As New MySqlCommand("SELECT COUNT(*) FROM NERIS_mod_unit_response WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID AND unit_id_reported = @Unit", myConnection)
                countComm.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                countComm.Parameters.AddWithValue("@IncidentID", CurrentSelectedIncident)
                countComm.Parameters.AddWithValue("@Unit", Unit.Key)
                Dim Found As Integer = CInt(countComm.ExecuteScalar())
                countComm.Dispose()
                Dim writeComm As MySqlCommand
                ' A count of 0 means the unit has no row for this incident yet. The new row gets
                ' only the customer, incident, unit name and staffing.
                If Found = 0 Then
                    writeComm = New MySqlCommand("INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_IncidentID, unit_id_reported, unit_staffing_reported) VALUES (@CustomerID, @IncidentID, @Unit, @Staffing)", myConnection)
                Else
                    writeComm = New MySqlCommand("UPDATE NERIS_mod_unit_response SET unit_staffing_reported = @Staffing WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID AND unit_id_reported = @Unit", myConnection)
                End If
                writeComm.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                writeComm.Parameters.AddWithValue("@IncidentID", CurrentSelectedIncident)
                writeComm.Parameters.AddWithValue("@Unit", Unit.Key)
                writeComm.Parameters.AddWithValue("@Staffing", Unit.Value)
                writeComm.ExecuteNonQuery()
                writeComm.Dispose()
            Next
            myConnection.Close()
            myConnection.Dispose()
            ' The refill lets the unit grid show the inserted rows and the new staffing figures.
            NERIS_mod_unit_responseTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_unit_response, GlobalCustomerID, CurrentSelectedIncident)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Updating Units", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UpdateFromAttendance_Click(sender As Object, e As EventArgs) Handles UpdateFromAttendance.Click
        UpdateUnitTimes()
    End Sub

    Private Sub EditUnit_Click(sender As Object, e As EventArgs) Handles EditUnit.Click, NERIS_mod_unit_responseDataGridView.CellDoubleClick
        Try
            ' Editing is refused without edit rights or with no current row. The save runs before
            ' the modal unit editor opens.
            If IncidentsButtonEdit = False Then Exit Sub
            If NERIS_mod_unit_responseDataGridView.CurrentRow Is Nothing Then Exit Sub
            SaveIncident()
            frmNERIS_UnitTimes.ShowDialog()
        Catch
        End Try
    End Sub

    Private Sub DeleteUnit_Click(sender As Object, e As EventArgs) Handles DeleteUnit.Click
        Try
            If IncidentsButtonEdit = False Then Exit Sub
            If NERIS_mod_unit_responseDataGridView.CurrentRow Is Nothing Then Exit Sub
            ' Every selected row is deleted over one connection, and the grid is refilled once
            ' afterwards.
            If MessageBox.Show("Would you like to delete the selected unit(s)?", "DELETE UNIT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                myConnection.Open()
                For Each row As DataGridViewRow In NERIS_mod_unit_responseDataGridView.SelectedRows
                    Dim mysqlComm As New MySqlCommand("DELETE FROM NERIS_mod_unit_response WHERE UnitResponseID = @UnitResponseID AND Customers_CustomerID = @CustomerID", myConnection)
                    ' The ID is read from column position 11, so the delete depends on the grid's
                    ' column order.
                    mysqlComm.Parameters.AddWithValue("@UnitResponseID", row.Cells(11).Value)
                    mysqlComm.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                    mysqlComm.ExecuteNonQuery()
                    mysqlComm.Dispose()
                Next
                myConnection.Close()
                myConnection.Dispose()
                NERIS_mod_unit_responseTableAdapter.FillByIncidentID(DataDemonDataSet.NERIS_mod_unit_response, GlobalCustomerID, CurrentSelectedIncident)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Attendance"

    Private Sub AddAttendance_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddAttendance_ToolStripMenuItem.Click
        Try
            ' Or evaluates both tests; either one alone stops the add.
            If IncidentsButtonEdit = False Or CurrentSelectedIncident = "" Then Exit Sub
            SaveIncident()
            ' The incident is saved before the modal attendance form opens.
            frmIncidentAttendance.ShowDialog()
        Catch
        End Try
    End Sub

    Private Sub EditAttendance_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditAttendance_ToolStripMenuItem.Click, IncidentAttendanceDataGridView.CellDoubleClick
        Try
            If IncidentsButtonEdit = False Then Exit Sub
            If IncidentAttendanceDataGridView.CurrentRow Is Nothing Then Exit Sub
            ' Column 0 holds IncidentAttendanceID.
            SelectedAttendanceID = IncidentAttendanceDataGridView.Item(0, IncidentAttendanceDataGridView.CurrentRow.Index).Value.ToString
            ' A row whose ID cell is empty does not open the editor. A Nothing cell makes ToString
            ' throw, and the empty Catch ends the handler.
            If SelectedAttendanceID <> "" Then frmEditIncidentAttendance.ShowDialog()
        Catch
        End Try
    End Sub

    Private Sub DeleteAttendance_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteAttendance_ToolStripMenuItem.Click
        Try
            If IncidentsButtonEdit = False Or CurrentSelectedIncident = "" Then Exit Sub
            If MessageBox.Show("Would you like to delete the selected member(s) from this incident?", "DELETE ATTENDANCE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                For Each row As DataGridViewRow In IncidentAttendanceDataGridView.SelectedRows
                    ' Column 10 holds MemberInformation_MemberID.
                    IncidentAttendanceTableAdapter.DeleteIncidentAttendance(CInt(CurrentSelectedIncident), CInt(GlobalCustomerID), CInt(row.Cells(10).Value))
                Next
                ' After the deletes, the attendance rows are refilled and the total label is set
                ' from the grid's row count. UpdateUnitTimes then recounts staffing for the units
                ' that still have members.
                IncidentAttendanceTableAdapter.FillByNerisID(DataDemonDataSet.IncidentAttendance, GlobalCustomerID, CurrentSelectedIncident)
                TotalAttendanceValueLabel.Text = IncidentAttendanceDataGridView.RowCount.ToString()
                UpdateUnitTimes()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PrintIncidentAttendance_Click(sender As Object, e As EventArgs) Handles PrintIncidentAttendance_ToolStripMenuItem.Click, PicPrintAttendance.Click
        ' The attendance list prints with the incident report.
        PicPrint_Click(sender, e)
    End Sub

#End Region

#Region "Attachments"

    ''' <summary>
    ''' Attachments live in the FTPS folder /incident_attachments/, named
    ''' "doc{customer}_NID{incident}! {file}", so the list is read from that folder.
    ''' </summary>
    Private Function AttachmentPrefix() As String
        ' Customer 12 and incident 345 give "doc12_NID345! ", so report.pdf is stored as
        ' "doc12_NID345! report.pdf". The "!" after the ID keeps incident 34's prefix from
        ' matching incident 345's files.
        Return "doc" & GlobalCustomerID & "_NID" & CurrentSelectedIncident & "! "
    End Function

    Private Function AttachmentRequest(FileName As String, Method As String) As System.Net.FtpWebRequest
        ' An empty file name gives the folder URL itself, which the directory listing uses.
        Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" + ftpUrl + ":" + ftpPort + "/incident_attachments/" + FileName)
        ' ServicePointManager is process-wide, so this sets TLS 1.2 for every later connection in
        ' the program, not only this request.
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        request.EnableSsl = True
        request.Credentials = New System.Net.NetworkCredential(ftpUser, ftpPW)
        request.Method = Method
        Return request
    End Function

    Private Sub LoadAttachmentList()
        Try
            ' The list is read only while tab index 14 is selected. From any other tab this
            ' returns without touching the list.
            If IncidentsTabControl.SelectedIndex <> 14 Then Exit Sub
            ' The list is cleared before the incident check, so it shows empty when no incident is
            ' selected.
            AttachmentsListBox.Items.Clear()
            If CurrentSelectedIncident = "" Then Exit Sub
            ' ListDirectory returns one name per line. GetFileName drops any path the server puts
            ' in front of a name.
            Dim response As System.Net.FtpWebResponse = AttachmentRequest("", System.Net.WebRequestMethods.Ftp.ListDirectory).GetResponse()
            Dim reader As New StreamReader(response.GetResponseStream())
            Dim Line As String = reader.ReadLine()
            While Line IsNot Nothing
                Dim FileName As String = Path.GetFileName(Line)
                ' The prefix match limits the shared folder's files to this customer and incident.
                If FileName.StartsWith(AttachmentPrefix()) Then AttachmentsListBox.Items.Add(FileName)
                Line = reader.ReadLine()
            End While
            reader.Close()
            response.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error reading attachment list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UploadAttachment()
        Try
            Cursor = Cursors.WaitCursor
            ' The file comes from the SourcePath field, which each caller sets before calling.
            Dim fileName As String = Path.GetFileName(SourcePath)
            Dim info As New IO.FileInfo(SourcePath)
            ' The limit is 5,000,000 bytes: a file of exactly that size uploads, and one byte more
            ' is refused.
            If info.Length > 5000000 Then
                Cursor = Cursors.Default
                MessageBox.Show("File is too large to upload", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            ElseIf fileName.ToLowerInvariant().Contains(".zip") Or fileName.ToLowerInvariant().Contains(".exe") Then
                Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' The remote name is the prefix followed by the local file name, which is what
            ' LoadAttachmentList later filters on.
            Dim request As System.Net.FtpWebRequest = AttachmentRequest(AttachmentPrefix() & fileName, System.Net.WebRequestMethods.Ftp.UploadFile)
            ' The whole file is read into memory, which the size check above keeps to at most
            ' 5,000,000 bytes.
            Dim bytes() As Byte = File.ReadAllBytes(SourcePath)
            Dim uploadStream As Stream = request.GetRequestStream()
            uploadStream.Write(bytes, 0, bytes.Length)
            uploadStream.Close()
            ' GetResponse finishes the upload, and closing the response releases it.
            request.GetResponse().Close()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Adding Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AddToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddToolStripMenuItem.Click
        Try
            If CurrentSelectedIncident = "" Then Exit Sub
            If OpenFileDialog.ShowDialog = DialogResult.OK Then
                ' Each chosen file is uploaded in turn. UploadAttachment catches its own errors,
                ' so one failed file still lets the rest upload. The list reloads once at the end.
                For Each FileName As String In OpenFileDialog.FileNames
                    SourcePath = FileName
                    UploadAttachment()
                Next
                LoadAttachmentList()
            End If
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Paste_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Paste_ToolStripMenuItem.Click
        Try
            If CurrentSelectedIncident = "" Then Exit Sub
            Dim data As IDataObject = Clipboard.GetDataObject()
            ' If the clipboard holds no file list, the cast yields Nothing and the loop throws.
            ' The empty Catch then only restores the cursor.
            For Each FileName As String In CType(data.GetData(DataFormats.FileDrop), String())
                SourcePath = Path.GetFullPath(FileName)
                UploadAttachment()
            Next
            LoadAttachmentList()
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub AttachmentsListBox_DragEnter(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragEnter
        ' Only a file drop gets the Copy effect. Other data keeps the default of no effect, so it
        ' cannot be dropped.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub AttachmentsListBox_DragDrop(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragDrop
        Try
            If CurrentSelectedIncident = "" Then Exit Sub
            ' Dropped files follow the same upload path as files chosen in the dialog, with a
            ' single list reload at the end.
            For Each FileName As String In CType(e.Data.GetData(DataFormats.FileDrop), String())
                SourcePath = FileName
                UploadAttachment()
            Next
            LoadAttachmentList()
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub AttachmentsListBox_DoubleClick(sender As Object, e As EventArgs) Handles AttachmentsListBox.DoubleClick, Open_ToolStripMenuItem.Click
        Try
            If AttachmentsListBox.SelectedItem Is Nothing Then Exit Sub
            Cursor = Cursors.WaitCursor
            Dim FileName As String = AttachmentsListBox.SelectedItem.ToString
            ' The local copy keeps the prefixed name. File.Create replaces an earlier download of
            ' the same attachment.
            Dim LocalPath As String = Path.Combine(AttachmentsFilePath, Path.GetFileName(FileName))
            Dim response As System.Net.FtpWebResponse = AttachmentRequest(FileName, System.Net.WebRequestMethods.Ftp.DownloadFile).GetResponse()
            Dim stream As Stream = response.GetResponseStream()
            Dim WriteStream As Stream = File.Create(LocalPath)
            stream.CopyTo(WriteStream)
            WriteStream.Close()
            response.Close()
            Cursor = Cursors.Default
            ' The downloaded file's path is passed to Process.Start once the write stream is
            ' closed.
            Process.Start(LocalPath)
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Opening Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        Try
            ' Deleting needs both a selected attachment and edit rights. Opening one needs
            ' neither.
            If AttachmentsListBox.SelectedItem Is Nothing Or IncidentsButtonEdit = False Then Exit Sub
            If MessageBox.Show("Would you like to delete " & AttachmentsListBox.SelectedItem.ToString & "?", "DELETE ATTACHMENT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The remote file is deleted before the list is read again from the folder.
                AttachmentRequest(AttachmentsListBox.SelectedItem.ToString, System.Net.WebRequestMethods.Ftp.DeleteFile).GetResponse().Close()
                LoadAttachmentList()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Deleting Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Importer and tool tips"

    ''' <summary>
    ''' Opens the importer that Customers.ImporterName (PriDispatchCounty, read by IncidentImporterName)
    ''' names: the importer form's name, with or without its "frm" prefix. A name holding "ADI" opens the
    ''' ADI log importer. The importers reload this form's incident list after an import.
    ''' </summary>
    Private Sub PicIncidentImporter1_Click(sender As Object, e As EventArgs) Handles PicIncidentImporter1.Click
        Try
            ' The incident is saved before any importer opens.
            SaveIncident()
            Dim ImporterForm As String = PriDispatchCounty.Trim
            ' A value without the "frm" prefix gains it, so both spellings reach the same Case.
            ' The match is exact and case-sensitive after trimming.
            If Not ImporterForm.StartsWith("frm") Then ImporterForm = "frm" & ImporterForm
            Select Case ImporterForm
                Case "frmBryx_Importer"
                    frmBryx_Importer.Show()
                Case "frmCaldavel_Importer"
                    frmCaldavel_Importer.Show()
                Case "frmDutches_Importer"
                    frmDutches_Importer.Show()
                Case "frmErie_CHARMS_Importer"
                    frmErie_CHARMS_Importer.Show()
                Case "frmGalnolix_Importer"
                    frmGalnolix_Importer.Show()
                Case "frmIxnoto_Importer"
                    frmIxnoto_Importer.Show()
                Case "frmIxsatra_Importer"
                    frmIxsatra_Importer.Show()
                Case "frmJefferson_Importer"
                    frmJefferson_Importer.Show()
                Case "frmMeldetec_Importer"
                    frmMeldetec_Importer.Show()
                Case "frmOnondaga_Importer"
                    frmOnondaga_Importer.Show()
                Case "frmOswego_Importer"
                    frmOswego_Importer.Show()
                Case "frmPelrinor_Importer"
                    frmPelrinor_Importer.Show()
                Case "frmSolnolor_Importer"
                    frmSolnolor_Importer.Show()
                Case "frmStLawrence_Importer"
                    frmStLawrence_Importer.Show()
                Case "frmTioga_Importer"
                    frmTioga_Importer.Show()
                Case "frmTorlavex_Importer"
                    frmTorlavex_Importer.Show()
                Case "frmWelvivia_Importer"
                    frmWelvivia_Importer.Show()
                Case "frmWyoming_Importer"
                    frmWyoming_Importer.Show()
                Case Else
                    ' The ADI test reads the untrimmed value. A name that matches no Case and
                    ' holds no "ADI" opens nothing and shows no message.
                    If PriDispatchCounty.Contains("ADI") Then frmIncidentImporter_ADI.Show()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Opening Incident Importer", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Pic_MouseEnter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter, PicDelete.MouseEnter, PicSave.MouseEnter, PicCheckErrors.MouseEnter, PicFind.MouseEnter,
        PicMapView.MouseEnter, PicPrint.MouseEnter, PicIncidentImporter1.MouseEnter
        Try
            ' The hovered picture gets a single border and all the others lose theirs, so at most
            ' one shows a border. No border is removed when the pointer leaves.
            For Each Pic As PictureBox In New PictureBox() {PicAdd, PicDelete, PicSave, PicCheckErrors, PicFind, PicMapView, PicPrint, PicIncidentImporter1}
                Pic.BorderStyle = If(Pic Is sender, BorderStyle.FixedSingle, BorderStyle.None)
            Next
        Catch
        End Try
    End Sub

#End Region

End Class
