Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions

'Submit incidents to NERIS: frmNERIS_Incidents' Check Errors button opens frmNERIS_Exporter, which checks
'the incident's modules, writes NERIS\Incident.json and sends it through NerisApiClient to the local NERIS stand-in
'(stubs/neris_api_server.py), which the NerisApiBaseUrl setting points at.
Public Class NerisExporterTests
    Implements IDisposable

    ''' <summary>
    ''' Python process serving the NERIS API for this test; it is started in the constructor and
    ''' killed in Dispose, and its first output line gives the base URL.
    ''' </summary>
    Private ReadOnly server As Process
    ''' <summary>
    ''' Each test gets its own empty folder because xUnit builds a new instance per test. It is
    ''' passed to the server as --store, the server keeps each request body it receives there, and
    ''' Received lists them.
    ''' </summary>
    Private ReadOnly store As String = Path.Combine(Path.GetTempPath(), "neris-standin-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Sibling of the store folder where the exporter is told to write NERIS\Incident.json; Dispose
    ''' deletes it along with the store.
    ''' </summary>
    Private ReadOnly work As String = store & "-exporter"
    ''' <summary>
    ''' Customer row created for this test; every insert and query below filters on it, so tests
    ''' never see each other's incidents.
    ''' </summary>
    Private ReadOnly customer As Integer

    Public Sub New()
        'The program's UI thread: NerisApiClient's awaits come back to it, as in the running program.
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        ' Searching starts at the test binary's folder and climbs parent folders until one holds
        ' stubs/neris_api_server.py.
        Dim script As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(script, "stubs", "neris_api_server.py"))
            ' The trailing separator is trimmed first so GetDirectoryName returns the parent, not
            ' the same folder: "C:\repo\bin\Debug\" becomes "C:\repo\bin\Debug", then
            ' "C:\repo\bin".
            script = Path.GetDirectoryName(script.TrimEnd("/"c, "\"c))
        Loop
        ' Paths are wrapped in double quotes so folders with spaces survive as one argument. The
        ' client id and secret must match those set on the main menu below, and UseShellExecute
        ' must be False for standard output to be redirected.
        server = Process.Start(New ProcessStartInfo("python3", """" & Path.Combine(script, "stubs", "neris_api_server.py") & """ --port 0 --client-id test-client --client-secret test-secret --store """ & store & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        ' ReadLine blocks until the server prints its first line; stripping "listening on " leaves
        ' the base URL. The setting has to be written before any submission.
        Data_Demon.My.MySettings.Default("NerisApiBaseUrl") = server.StandardOutput.ReadLine().Replace("listening on ", "")

        ' The value returned here is used as CustomerID by all the SQL that follows.
        customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' The department ID that every NERIS incident ID built below must start with; the Theory
        ' test overwrites it with malformed values.
        Db.Exec("UPDATE Customers SET neris_id = 'FD12345678' WHERE CustomerID = @p0", customer)
        Dim login = Data_Demon.My.MyProject.Forms.frmLogin
        ' SubmitUser is later expected to equal this name after a successful submission.
        login.UserNameComboBox.Text = "chief"
        login.SendIncidentReports = True
        login.IncidentsButtonEdit = True
        Dim menu = Data_Demon.My.MyProject.Forms.frmMainMenu
        ' These credentials match the server's --client-id and --client-secret, so token requests
        ' succeed unless a test changes them.
        menu.neris_client_id = "test-client"
        menu.neris_secret = "test-secret"
        'The main menu stays open behind the incident screen: its year is set, as its Load does (a save reloads its charts on close).
        menu.GetType().GetMethod("SetCurrentYear", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(menu, Nothing)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' OpenForms is copied to a list first because closing a form removes it from that
        ' collection while it is being enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf f Is Data_Demon.frmNERIS_Exporter OrElse TypeOf f Is Data_Demon.frmNERIS_Incidents Then f.Close()
        Next
        ' The process is waited on after Kill so it has ended before its store folder is deleted.
        server.Kill()
        server.WaitForExit()
        ' Either folder may be missing when a test ends before the server stored anything or
        ' before Submit created the output folder.
        If Directory.Exists(store) Then Directory.Delete(store, True)
        If Directory.Exists(work) Then Directory.Delete(work, True)
    End Sub

    'A public-service incident of today that passes every module check: incident, location and one unit.
    Private Function CompleteIncident() As Integer
        ' Every time in the incident derives from 10:00 today, so it closes at 11:00 and its unit
        ' times fall between 10:01 and 10:50.
        Dim t As Date = Date.Today.AddHours(10)
        ' The row starts with IncidentChecked and SubmitIncident at 0, and no incident_neris_id,
        ' so the first export is a POST. The final type and actions hold pipe-separated levels.
        Db.Exec("INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, Nature, DispatchDate, close_date_time, incident_final_type, incident_actions_taken, incident_aid_direction, incident_people_present, incident_rescue_animal, incident_displaced_number, IncidentChecked, SubmitIncident) " &
                "VALUES (@p0, '2600001', 'Lift assist', @p1, @p2, 'PUBSERV|CITIZEN_ASSIST|PERSON_ASSIST', 'PROVIDE_SERVICES|ASSIST_PERSON', 'NONE', 1, 0, 0, 0, 0)", customer, t, t.AddHours(1))
        ' The customer is new for each test, so the highest IncidentID for that customer is the
        ' row just inserted.
        Dim id As Integer = CInt(Db.Scalar("SELECT MAX(IncidentID) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0", customer))
        Db.Exec("INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, nl_site, nl_additional_info, an_number, sn_street_name, csop_postal_comm, csop_county, csop_state, csop_postal_code, csop_country) " &
                "VALUES (@p0, @p1, 'Home', 'ADDRESS', 12, 'Main Street', 'Springfield', 'Clark', 'NY', '12345', 'US')", customer, id)
        ' The stored durations agree with the times: dispatch 10:01 and enroute 10:03 give a
        ' turnout of 00:02:00; enroute 10:03 and on scene 10:09 give a travel time of 00:06:00.
        Db.Exec("INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_staffing_reported, time_dispatch, time_enroute_to_scene, time_turnout, time_on_scene, time_travel, time_unit_clear) " &
                "VALUES (@p0, @p1, 'E1', 3, @p2, @p3, '00:02:00', @p4, '00:06:00', @p5)", customer, id, t.AddMinutes(1), t.AddMinutes(3), t.AddMinutes(9), t.AddMinutes(50))
        Return id
    End Function

    'Opens the incident screen on the incident, clicks Check Errors and answers every question with Yes until the
    'dialog whose text holds waitFor has shown and the exporter has settled. Returns the exporter.
    Private Function Submit(incidentId As Integer, watcher As DialogWatcher, waitFor As String) As Data_Demon.frmNERIS_Exporter
        ' The default instance from My.Forms is the one the program's own code reaches, so the
        ' exporter and this form see each other.
        Dim incidents = Data_Demon.My.MyProject.Forms.frmNERIS_Incidents
        incidents.Show()
        Dim grid = incidents.IncidentListDataGridView
        'The incident list and the dropdowns load on the form's timers after Load.
        Dim row As DataGridViewRow = Nothing
        ' The deadline starts 10 seconds out. Once the row appears it is cut to 300 ms so the
        ' other timer-driven loads can finish. DoEvents lets the form's timers fire, and Sleep
        ' keeps the loop from spinning.
        Dim loaded As Date = Now.AddSeconds(10)
        Do Until Now > loaded
            If row Is Nothing Then
                ' Cell 0 holds the incident ID and is compared as text.
                row = grid.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) CStr(r.Cells(0).Value) = incidentId.ToString)
                If row IsNot Nothing Then loaded = Now.AddMilliseconds(300)
            End If
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.NotNull(row)
        ' The current cell is set and OnCellMouseClick is raised on column 1 of the row, which is
        ' the path a user's left click takes, so the form's own click handling selects the
        ' incident.
        grid.CurrentCell = row.Cells(1)
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellMouseEventArgs(1, row.Index, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
        ' The exporter instance is fetched and pointed at work\NERIS before Check Errors opens it.
        ' The folder is created first because Incident.json is written there.
        Dim exporter = Data_Demon.My.MyProject.Forms.frmNERIS_Exporter
        Directory.CreateDirectory(Path.Combine(work, "NERIS"))
        exporter.NERISFilePath = Path.Combine(work, "NERIS")
        ' Every Yes/No question, such as the submit confirmation, is answered Yes so the export
        ' goes ahead.
        watcher.Answer = DialogResult.Yes
        ' PicCheckErrors has no PerformClick, so its protected OnClick is invoked to raise Click.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(incidents.PicCheckErrors, {EventArgs.Empty})
        ' The loop waits up to 30 s. When the awaited text appears, the deadline becomes 500 ms
        ' away so the exporter can finish the work that follows the dialog. The "more than 1 s
        ' left" test makes this cut happen only once: seen at 4 s, the loop stops at 4.5 s. If the
        ' text never appears, the loop runs the full 30 s and the caller's asserts fail.
        Dim deadline As Date = Now.AddSeconds(30)
        Do Until Now > deadline
            If deadline > Now.AddSeconds(1) AndAlso watcher.Seen.Exists(Function(s) s.Contains(waitFor)) Then deadline = Now.AddMilliseconds(500)
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return exporter
    End Function

    Private Sub CloseAll(exporter As Form)
        ' The exporter may already have closed and disposed itself, and Close is only called on a
        ' live form.
        If Not exporter.IsDisposed Then exporter.Close()
        Data_Demon.My.MyProject.Forms.frmNERIS_Incidents.Close()
    End Sub

    ''' <summary>
    ''' Returns an empty array when the server has not created its store folder, meaning nothing was
    ''' received.
    ''' </summary>
    Private Function Received() As String()
        If Not Directory.Exists(store) Then Return {}
        ' Stored names begin with a three-digit sequence and the HTTP method, for example
        ' 001-POST-…, then 002-PUT-…, so sorting by name lists them in arrival order.
        Return Directory.GetFiles(store, "*.json").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
    End Function

    <Fact>
    Public Sub ExportingACompleteIncidentPostsItAndStoresTheReturnedNerisId()
        Dim id = CompleteIncident()
        Using watcher As New DialogWatcher()
            Dim exporter = Submit(id, watcher, "Incident submitted to NERIS.")
            Assert.Contains(watcher.Seen, Function(s) s.Contains("Incident submitted to NERIS."))
            CloseAll(exporter)
        End Using
        Dim nerisId = CStr(Db.Scalar("SELECT incident_neris_id FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
        ' With IncidentID 42, a matching value looks like FD12345678|DD42-1a2b3c4d|1234567890: the
        ' department ID, DD plus the IncidentID, eight hex digits, and ten digits, separated by
        ' pipes.
        Assert.Matches("^FD12345678\|DD" & id & "-[0-9a-f]{8}\|\d{10}$", nerisId)
        Assert.Equal("chief", Db.Scalar("SELECT SubmitUser FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
        ' Adding 0 makes the database return a number for CInt. The row was inserted with 0, so 1
        ' shows the export set it.
        Assert.Equal(1, CInt(Db.Scalar("SELECT IncidentChecked + 0 FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id)))
        'The stand-in kept the posted file: the Incident.json the exporter wrote.
        Assert.Single(Received(), Function(f) f.StartsWith("001-POST-FD12345678_DD" & id & "-"))
        Dim sent = File.ReadAllText(Directory.GetFiles(store, "001-POST-*")(0))
        Assert.Contains("""incident_number"": ""DD" & id & """", sent)
        ' Trimming on both sides makes the check ignore only leading and trailing whitespace, so
        ' the body sent must otherwise equal the file written to disk.
        Assert.Equal(File.ReadAllText(Path.Combine(work, "NERIS") & "\Incident.json").Trim(), sent.Trim())
    End Sub

    <Fact>
    Public Sub UpdatingASubmittedIncidentPutsItAndStoresTheDate()
        Dim id = CompleteIncident()
        Using watcher As New DialogWatcher()
            ' The first submission POSTs and stores the NERIS ID, which makes the next submission
            ' of this incident an update.
            CloseAll(Submit(id, watcher, "Incident submitted to NERIS."))
        End Using
        Dim nerisId = CStr(Db.Scalar("SELECT incident_neris_id FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
        ' SubmitTimestamp and SubmitUser are reset to old values so the asserts below pass only if
        ' the second submission rewrote them.
        Db.Exec("UPDATE NERIS_core_mod_incident SET incident_narrative_outcome = 'Helped back to bed on the second floor', SubmitTimestamp = '2020-01-01', SubmitUser = 'nobody' WHERE IncidentID = @p0", id)
        Using watcher As New DialogWatcher()
            Dim exporter = Submit(id, watcher, "Incident submitted to NERIS.")
            Assert.Contains(watcher.Seen, Function(s) s.Contains("Incident submitted to NERIS."))
            CloseAll(exporter)
        End Using
        ' An update keeps the NERIS ID it was given by the first POST.
        Assert.Equal(nerisId, Db.Scalar("SELECT incident_neris_id FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
        Assert.True(CDate(Db.Scalar("SELECT SubmitTimestamp FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id)) > #1/1/2021#)
        Assert.Equal("chief", Db.Scalar("SELECT SubmitUser FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
        ' Two bodies in total: the POST from the first submission and the PUT from the second.
        Assert.Equal(2, Received().Length)
        Assert.StartsWith("002-PUT-", Received()(1))
        Assert.Contains("second floor", File.ReadAllText(Path.Combine(store, Received()(1))))
        'An ID that NERIS doesn't know is refused (404): the user is told, and the submission isn't recorded.
        Db.Exec("UPDATE NERIS_core_mod_incident SET incident_neris_id = 'FD12345678|DD0-00000000|1700000000', SubmitTimestamp = '2020-01-01' WHERE IncidentID = @p0", id)
        Using watcher As New DialogWatcher()
            Dim exporter = Submit(id, watcher, "Incident not accepted by NERIS.")
            Assert.Contains(watcher.Seen, Function(s) s.Contains("Incident not found"))
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Incident submitted to NERIS."))
            CloseAll(exporter)
        End Using
        Assert.Equal(#1/1/2020#, CDate(Db.Scalar("SELECT SubmitTimestamp FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id)))
    End Sub

    'A complete incident filled through the incident screen only, as a user does it ("people present" untouched): Check
    'Errors passes it, it is posted to NERIS, and submitted again with its outcome narrative it is put whole.
    <Fact>
    Public Sub AnIncidentFilledOnTheScreenIsPostedAndThenPut()
        ' These lookup rows supply the type and action trees that the pick loop below walks, by
        ' the same description texts.
        Db.Exec("INSERT INTO type_incident_List (active, description_1, description_2, description_3, value_1, value_2, value_3) VALUES ('true', 'Public service', 'Citizen assist', 'Person assist', 'PUBSERV', 'CITIZEN_ASSIST', 'PERSON_ASSIST')")
        Db.Exec("INSERT INTO type_action_tactic_List (active, description_1, description_2, value_1, value_2) VALUES ('true', 'Provide services', 'Assist person', 'PROVIDE_SERVICES', 'ASSIST_PERSON')")
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '107', 'BAKER', 'BEN', 'ACTIVE')", customer)
        ' Unit E7 and member 107 are added so the attendance form can list them.
        Db.Exec("INSERT INTO NERIS_Unit (Customers_CustomerID, unit_name) VALUES (@p0, 'E7')", customer)
        Dim t As Date = Date.Today.AddHours(10)
        Dim id As Integer
        Using watcher As New DialogWatcher() With {.Answer = DialogResult.Yes}
            Dim form = NerisIncidentTests.OpenIncidents(customer)
            NerisIncidentTests.Click(form, "PicAdd_Click")
            ' The new incident's ID is read from the form after Add, since no row was inserted by
            ' SQL here.
            id = CInt(form.CurrentSelectedIncident)
            ' The helper is held in a local delegate so each call takes any control and any value:
            ' a Date, a string or an integer.
            Dim Type As Action(Of Control, Object) = AddressOf NerisIncidentTests.Type
            Type(form.DispatchDateDateTimePicker, t)
            Type(form.ClosedDatePicker, t.AddHours(1))
            Type(form.NatureComboBox, "CO ALARM")
            Type(form.LocationComboBox, "ADDRESS")
            Type(form.Loc_numberNumericUpDown, 7)
            Type(form.Street_NameComboBox, "BRIDGE")
            Type(form.LocStreetTypeComboBox, "RD")
            Type(form.CityComboBox, "CAIRO")
            Type(form.StateComboBox, "NY")
            Type(form.ZipCodeComboBox, "12413")
            Type(form.Csop_countyComboBox, "GREENE")
            Type(form.Csop_countryTextBox, "US")
            ' Aid direction is never typed; it must default to NONE, and the saved row is checked
            ' for the same value after export.
            Assert.Equal("NONE", form.Incident_aid_directionComboBox.Text)
            'The type and the action are picked in their trees.
            For Each pick In {(Button:="AddIncidentType_Click", Path:={"Public service", "Citizen assist", "Person assist"}), (Button:="AddActions_Click", Path:={"Provide services", "Assist person"})}
                ' The handler is registered before the click and runs when the tree form shows,
                ' using the current iteration's pick. Nodes(text) finds children by key, so it
                ' relies on the tree being keyed by these descriptions.
                watcher.OnShown("frmNERIS_TreeView_3") = Sub(f)
                                                            Dim tree = CType(f, Data_Demon.frmNERIS_TreeView_3).NERIS_TreeView_3
                                                            Dim node = tree.Nodes(pick.Path(0))
                                                            For Each level In pick.Path.Skip(1)
                                                                node = node.Nodes(level)
                                                            Next
                                                            tree.SelectedNode = node
                                                            ' The tree form may already have closed itself once
                                                            ' a node is selected, so it is closed only if still
                                                            ' visible.
                                                            If f.Visible Then f.Close()
                                                        End Sub
                NerisIncidentTests.ShowTabOf(form, form.IncidentTypeListBox)
                NerisIncidentTests.Click(form, pick.Button)
            Next
            'E7 and its member from the attendance form; E7's times in the unit times window.
            NerisIncidentTests.AddAttendance(watcher, form, {"E7", "<Auto>"})
            watcher.OnShown("frmNERIS_UnitTimes") = Sub(f)
                                                       Dim u = CType(f, Data_Demon.frmNERIS_UnitTimes)
                                                       u.Response_modeComboBox.SelectedItem = "EMERGENT"
                                                       ' OnDropDown is raised on each picker as if a user
                                                       ' opened its calendar, so whatever the form does on
                                                       ' drop-down happens before the values are set.
                                                       For Each p In {u.DispatchedDatePicker, u.EnrouteDatePicker, u.ArrivedDatePicker, u.ClearedDatePicker}
                                                           GetType(DateTimePicker).GetMethod("OnDropDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p, {EventArgs.Empty})
                                                       Next
                                                       ' These are the same offsets as CompleteIncident:
                                                       ' 10:01, 10:03, 10:09 and 10:50.
                                                       u.DispatchedDatePicker.Value = t.AddMinutes(1)
                                                       u.EnrouteDatePicker.Value = t.AddMinutes(3)
                                                       u.ArrivedDatePicker.Value = t.AddMinutes(9)
                                                       u.ClearedDatePicker.Value = t.AddMinutes(50)
                                                       u.SaveUnitResponseTimesButton.PerformClick()
                                                       If f.Visible Then f.Close()
                                                   End Sub
            NerisIncidentTests.ShowTabOf(form, form.NERIS_mod_unit_responseDataGridView)
            ' The first unit row, E7 from attendance, is made current so EditUnit_Click opens its
            ' times.
            form.NERIS_mod_unit_responseDataGridView.CurrentCell = form.NERIS_mod_unit_responseDataGridView.Rows(0).Cells(0)
            NerisIncidentTests.Click(form, "EditUnit_Click")
            ' No dialog shown while the incident was being filled may mention an error.
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))

            Dim exporter = Submit(id, watcher, "Incident submitted to NERIS.")
            ' Both error lists are captured before the exporter closes so a failed assert can
            ' print them with every dialog seen.
            Dim listed = String.Join(vbLf, exporter.ErrorListBox.Items.Cast(Of Object)) & vbLf & String.Join(vbLf, exporter.FileErrorListBox.Items.Cast(Of Object))
            CloseAll(exporter)
            Assert.True(watcher.Seen.Exists(Function(s) s.Contains("Incident submitted to NERIS.")), String.Join(vbLf, watcher.Seen) & vbLf & listed)
        End Using
        Assert.Equal("NONE", Db.Scalar("SELECT incident_aid_direction FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
        Dim nerisId = CStr(Db.Scalar("SELECT incident_neris_id FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
        Assert.Matches("^FD12345678\|DD" & id & "-[0-9a-f]{8}\|\d{10}$", nerisId)
        Using watcher As New DialogWatcher()
            ' The narrative is typed on a reopened incident screen; Submit then reuses that same
            ' default instance.
            NerisIncidentTests.Type(NerisIncidentTests.OpenIncidents(customer).Incident_narrative_outcomeTextBox, "Alarm reset, no CO found")
            CloseAll(Submit(id, watcher, "Incident submitted to NERIS."))
            Assert.Contains(watcher.Seen, Function(s) s.Contains("Incident submitted to NERIS."))
        End Using
        Assert.Equal(nerisId, Db.Scalar("SELECT incident_neris_id FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
        Assert.Equal(2, Received().Length)
        Assert.StartsWith("002-PUT-", Received()(1))
        ' The PUT carries the whole incident: the street entered at creation, people_present false
        ' although never touched, and the new narrative.
        Dim put = File.ReadAllText(Path.Combine(store, Received()(1)))
        Assert.Contains("BRIDGE", put)
        Assert.Contains("""people_present"": false", put)
        Assert.Contains("""outcome_narrative"": ""Alarm reset, no CO found""", put)
    End Sub

    'Casualty rescues as the casualty screens leave them: a firefighter and a civilian with no casualty type, rescue type
    'or primary mode, a civilian extricated (not removed from a structure) and one removed from a structure. Every row
    'is sent, as valid JSON (the stand-in keeps no other body).
    <Fact>
    Public Sub EveryCasualtyRescueIsSentWhateverItsModeOrCasualtyType()
        Dim id = CompleteIncident()
        ' The firefighter rescue has every flag at 0. The three civilian rows are an extrication,
        ' an all-NULL row, and a removal from a structure.
        Db.Exec("INSERT INTO NERIS_mod_rescue_ff (Customers_CustomerID, Incident_IncidentID, ff_rescue_mayday, ff_rescue_rit_activated, ff_rescue_gas_isolation, ff_casualty_unit_cont, ff_casualty_incident_command) VALUES (@p0, @p1, 0, 0, 0, 0, 0)", customer, id)
        For Each row In {New Object() {"RESCUED_BY_FIREFIGHTER", "EXTRICATION", "INJURED_NONFATAL"}, New Object() {DBNull.Value, DBNull.Value, DBNull.Value}, New Object() {"RESCUED_BY_FIREFIGHTER", "REMOVAL_FROM_STRUCTURE", "INJURED_FATAL"}}
            Db.Exec("INSERT INTO NERIS_mod_rescue_nonff (Customers_CustomerID, Incident_IncidentID, nonff_rescue_type, nonff_rescue_primary_mode, nonff_casualty_casualty_type, nonff_rescue_gas_isolation) VALUES (@p0, @p1, @p2, @p3, @p4, 0)", customer, id, row(0), row(1), row(2))
        Next
        Using watcher As New DialogWatcher()
            CloseAll(Submit(id, watcher, "Incident submitted to NERIS."))
        End Using
        Dim sent = File.ReadAllText(Directory.GetFiles(store, "001-POST-*").Single())
        ' The regexes match the exact "key": "value" spacing of the stored JSON; one FF and three
        ' NONFF mean no row was dropped, not even the all-NULL one.
        Assert.Equal(1, Regex.Matches(sent, """type"": ""FF""").Count)
        Assert.Equal(3, Regex.Matches(sent, """type"": ""NONFF""").Count)
        Assert.Contains("""type"": ""REMOVAL_FROM_STRUCTURE""", sent)
    End Sub

    'Rescues as the casualty screens save them when their check boxes are left alone (NULL): a firefighter injured and
    'removed from a structure during a mayday, another removed from a structure, then a civilian removed from a
    'structure. All three are sent whole.
    <Fact>
    Public Sub RescuesWithTheirCheckBoxesLeftAloneAreSentWhole()
        Dim id = CompleteIncident()
        ' One insert adds two firefighter rows: the first with a casualty type and mayday 1, the
        ' second with those left NULL.
        Db.Exec("INSERT INTO NERIS_mod_rescue_ff (Customers_CustomerID, Incident_IncidentID, ff_casualty_type, ff_rescue_primary_mode, ff_rescue_mayday) VALUES (@p0, @p1, 'INJURED_NONFATAL', 'REMOVAL_FROM_STRUCTURE', 1), (@p0, @p1, NULL, 'REMOVAL_FROM_STRUCTURE', NULL)", customer, id)
        Db.Exec("INSERT INTO NERIS_mod_rescue_nonff (Customers_CustomerID, Incident_IncidentID, nonff_rescue_primary_mode) VALUES (@p0, @p1, 'REMOVAL_FROM_STRUCTURE')", customer, id)
        Using watcher As New DialogWatcher()
            CloseAll(Submit(id, watcher, "Incident submitted to NERIS."))
        End Using
        Dim rescues = Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllText(Directory.GetFiles(store, "001-POST-*").Single()))("casualty_rescues")
        ' Order matters: the two firefighter rescues come before the civilian one.
        Assert.Equal({"FF", "FF", "NONFF"}, rescues.Select(Function(r) CStr(r("type"))))
        Assert.True(CBool(rescues(0)("rescue")("mayday")("mayday")))
        Assert.NotNull(rescues(2)("rescue")("ffrescue_or_nonffrescue")("removal_or_nonremoval")("fire_removal"))
    End Sub

    'Aid received from two departments of the mutual aid list, one listed without a NERIS ID (NULL): the incident is
    'sent with the aid of the one that has an ID.
    <Fact>
    Public Sub AidFromADepartmentListedWithoutANerisIdIsSentWithoutIt()
        Dim id = CompleteIncident()
        ' OLDTOWN FD has only an FDID number and no NERIS_ID, while NEWTOWN FD has a NERIS ID.
        Db.Exec("INSERT INTO MutualAidList (Customers_CustomerID, FDIDNumber, Department) VALUES (@p0, '54321', 'OLDTOWN FD')", customer)
        Db.Exec("INSERT INTO MutualAidList (Customers_CustomerID, Department, NERIS_ID) VALUES (@p0, 'NEWTOWN FD', 'FD87654321')", customer)
        ' Both departments are named, comma-separated, so the exporter must skip the one without
        ' an ID rather than send an empty one.
        Db.Exec("UPDATE NERIS_core_mod_incident SET incident_aid_direction = 'RECEIVED', incident_aid_type = 'AUTOMATIC_AID', incident_aid_department_name = 'OLDTOWN FD,NEWTOWN FD' WHERE IncidentID = @p0", id)
        Using watcher As New DialogWatcher()
            CloseAll(Submit(id, watcher, "Incident submitted to NERIS."))
        End Using
        Dim aids = Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllText(Directory.GetFiles(store, "001-POST-*").Single()))("aids")
        Assert.Equal({"FD87654321"}, aids.Select(Function(a) CStr(a("department_neris_id"))))
    End Sub

    'An outside fire whose emerging hazard module holds only a solar panel (no electric hazard, no CSST answer): the
    'panel is sent.
    <Fact>
    Public Sub AnOutsideFireSendsItsSolarPanelHazardWithoutAnElectricOne()
        Dim id = CompleteIncident()
        Db.Exec("UPDATE NERIS_core_mod_incident SET incident_final_type = '|FIRE, OUTSIDE_FIRE, VEGETATION_GRASS_FIRE|' WHERE IncidentID = @p0", id)
        Db.Exec("INSERT INTO NERIS_mod_fire (Customers_CustomerID, Incident_IncidentID, fire_water_supply, fire_investigation_need, outside_fire_cause, outside_fire_acres_burned) VALUES (@p0, @p1, 'HYDRANT', 'NO', 'NATURAL', 2)", customer, id)
        ' Only the power-generation columns are filled; the electric and CSST columns stay NULL.
        Db.Exec("INSERT INTO NERIS_mod_emerging_hazard (Customers_CustomerID, Incident_IncidentID, powergen_hardware_type, powergen_pv_ignition) VALUES (@p0, @p1, 'PHOTOVOLTAICS', 'ROOF_MOUNTED')", customer, id)
        Using watcher As New DialogWatcher()
            CloseAll(Submit(id, watcher, "Incident submitted to NERIS."))
        End Using
        Dim sent = File.ReadAllText(Directory.GetFiles(store, "001-POST-*").Single())
        Assert.Contains("""powergen_hazards""", sent)
        Assert.Contains("""type"": ""PHOTOVOLTAICS""", sent)
    End Sub

    <Fact>
    Public Sub AnIncidentThatFailsTheModuleCheckIsNotSentAndItsFailuresAreListed()
        Dim id = CompleteIncident()
        ' A NULL Nature and an empty county each produce one listed error, matched below after
        ' trimming.
        Db.Exec("UPDATE NERIS_core_mod_incident SET Nature = NULL WHERE IncidentID = @p0", id)
        Db.Exec("UPDATE NERIS_mod_civic_location SET csop_county = '' WHERE Incident_incidentID = @p0", id)
        Using watcher As New DialogWatcher()
            Dim exporter = Submit(id, watcher, "Incident contains errors that must be corrected.")
            Assert.Contains(watcher.Seen, Function(s) s.Contains("Incident contains errors that must be corrected."))
            ' The confirmation question never appears, so nothing can be sent and no NERIS ID is
            ' stored.
            Assert.DoesNotContain(watcher.Seen, Function(s) s.Contains("Submit Incident to NERIS?"))
            Dim listed = exporter.ErrorListBox.Items.Cast(Of Object).Select(Function(o) o.ToString.Trim).ToList()
            Assert.Contains("Incident Description can not be blank", listed)
            Assert.Contains("County can not be blank", listed)
            CloseAll(exporter)
        End Using
        Assert.Empty(Received())
        Assert.IsType(Of DBNull)(Db.Scalar("SELECT incident_neris_id FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
    End Sub

    <Theory>
    <InlineData("FD1234567X", "Entity ID is not complient with the NERIS standard.")>
    <InlineData("FD123", "Entity ID must contain 10 characters.")>
    Public Sub ADepartmentIdOfTheWrongFormIsRefusedWithItsMessage(departmentId As String, message As String)
        ' The ID is replaced before the incident is created. "FD1234567X" has ten characters with
        ' a letter last, while "FD123" has five; each yields its own message.
        Db.Exec("UPDATE Customers SET neris_id = @p0 WHERE CustomerID = @p1", departmentId, customer)
        Dim id = CompleteIncident()
        Using watcher As New DialogWatcher()
            Dim exporter = Submit(id, watcher, message)
            Assert.Contains(watcher.Seen, Function(s) s.Contains(message))
            CloseAll(exporter)
        End Using
        Assert.Empty(Received())
        Assert.IsType(Of DBNull)(Db.Scalar("SELECT incident_neris_id FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
    End Sub

    <Fact>
    Public Sub CredentialsTheApiRefusesGetNoTokenAndNothingIsSent()
        ' The secret is changed after the constructor, so it no longer matches the server's
        ' test-secret and the token request is refused.
        Data_Demon.My.MyProject.Forms.frmMainMenu.neris_secret = "not-the-secret"
        Dim id = CompleteIncident()
        Using watcher As New DialogWatcher()
            Dim exporter = Submit(id, watcher, "Error Calling NERIS API")
            ' StartsWith is used because more text follows this prefix in the same dialog.
            Assert.Contains(watcher.Seen, Function(s) s.StartsWith("Error Calling NERIS API"))
            CloseAll(exporter)
        End Using
        Assert.Empty(Received())
        Assert.IsType(Of DBNull)(Db.Scalar("SELECT incident_neris_id FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
    End Sub
End Class
