'NERIS incident reports: frmNERIS_Incidents as the Incidents tile opens it.
Public Class NerisIncidentTests
    Implements IDisposable

    'Every message box of a job is answered Yes (the add, remove and delete questions) and kept.
    Private ReadOnly watcher As New DialogWatcher() With {.Answer = DialogResult.Yes}

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and disposes it afterwards. Each
    ''' test therefore gets its own watcher, with its own Seen list and OnShown handlers, and the
    ''' watcher is released when the test ends.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        watcher.Dispose()
    End Sub

    'Runs a form's own (private) handler, as the click on its control does.
    Friend Shared Sub Click(form As Form, handler As String)
        ' GetMethod looks the handler up by its name among public and non-public instance methods.
        ' Invoke then calls it with the form as sender and empty event args, which is what a click
        ' on the control passes. If the name is wrong, GetMethod returns Nothing and Invoke
        ' throws. An exception thrown inside the handler comes back wrapped in a
        ' TargetInvocationException.
        form.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(form, New Object() {form, EventArgs.Empty})
    End Sub

    'Types into a field as the user does, on the tab that holds it (which the user opens first).
    Friend Shared Sub Type(c As Control, value As Object)
        ' A control on a tab page that is not selected reports Visible as False. Its tab is opened
        ' first so the check below can hold for any field on any tab. FindForm also makes this
        ' work for fields on dialogs, not only on the incident screen.
        ShowTabOf(c.FindForm(), c)
        ' If the field is still hidden after its tabs are opened, the user could not type into it,
        ' so the test stops here instead of writing to it.
        Assert.True(c.Visible, c.Name & " is not visible")
        ' The value is converted to the type the control holds. For example,
        ' Type(Loc_numberNumericUpDown, 12) sets Value to the Decimal 12. Text boxes and combo
        ' boxes, including the command date text box, get CStr of the value as their Text.
        If TypeOf c Is NumericUpDown Then
            CType(c, NumericUpDown).Value = CDec(value)
        ElseIf TypeOf c Is DateTimePicker Then
            CType(c, DateTimePicker).Value = CDate(value)
        Else
            c.Text = CStr(value)
        End If
    End Sub

    ''' <summary>
    ''' Opens the incident screen for a customer the way the Incidents tile does, and returns it
    ''' only after its timed loading has finished. Tests that must not be able to edit pass
    ''' edit:=False.
    ''' </summary>
    Friend Shared Function OpenIncidents(customer As Integer, Optional edit As Boolean = True) As Data_Demon.frmNERIS_Incidents
        Db.BehindLicence(customer)
        ' The incident screen reads this login-form flag for the user's edit right.
        ' AReadOnlyUserDeletesNoCasualty opens the screen with it False.
        Data_Demon.My.MyProject.Forms.frmLogin.IncidentsButtonEdit = edit
        'The main menu stays open behind the incident screen: its year is set, as its Load does (a save reloads its charts on close).
        Dim menu = Data_Demon.My.MyProject.Forms.frmMainMenu
        ' SetCurrentYear takes no parameters, so Invoke is given Nothing for its arguments.
        menu.GetType().GetMethod("SetCurrentYear", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu, Nothing)
        Dim form = Data_Demon.My.MyProject.Forms.frmNERIS_Incidents
        ' The default instance is shown before LoadIncidentList is called, so the list is filled
        ' on a visible form.
        form.Show()
        form.LoadIncidentList()
        'The screen finishes loading on its own timers (list, dropdowns and the incident); a user starts after that,
        'else the timed load puts the stored incident back over what was typed.
        Assert.True(DialogWatcher.PumpUntil(Function() Not form.LoadTimer.Enabled AndAlso Not form.LoadTimer1.Enabled, 10))
        Return form
    End Function

    'A module button or a field is used on its own tab, which the user opens first.
    Friend Shared Sub ShowTabOf(form As Form, c As Control)
        ' The loop walks from the control up through its parents to the form. At every TabPage it
        ' passes, it selects that page in its parent TabControl, so tabs nested inside other tabs
        ' are all opened. The control must be on the given form; otherwise the walk runs past the
        ' top parent.
        While c IsNot form
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
        ' DoEvents lets the tab switches be processed, including the layout and any selection
        ' handlers, before the caller reads Visible or clicks.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Add makes the new incident the selected one. Its id is read back from
    ''' CurrentSelectedIncident, and the tests use it to query that incident's rows.
    ''' </summary>
    Private Function AddIncident(form As Data_Demon.frmNERIS_Incidents) As Integer
        Click(form, "PicAdd_Click")
        Return CInt(form.CurrentSelectedIncident)
    End Function

    'Add Attendance from the grid's menu, as a user fills the attendance form: for each unit and duty, the unit is
    'double-clicked, the duty picked and the first member in the list double-clicked into the tree (<Auto> makes the
    'first one on a unit its Driver); then Save.
    Friend Shared Sub AddAttendance(watcher As DialogWatcher, form As Data_Demon.frmNERIS_Incidents, ParamArray unitAndDuty As String()())
        ' Control's protected OnDoubleClick raises the DoubleClick event, which runs the
        ' attendance form's own double-click handlers on the list.
        Dim doubleClick = Sub(c As Control) GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        ' The handler is registered before the menu click that opens the attendance form, so it is
        ' in place when that form appears. unitAndDuty is captured by the lambda and read only
        ' then.
        watcher.OnShown("frmIncidentAttendance") = Sub(f)
                                                      Dim a = CType(f, Data_Demon.frmIncidentAttendance)
                                                      ' Each pick is a pair: index 0 is the unit's list
                                                      ' text and index 1 is the duty's list text. For
                                                      ' example, {"E7", "<Auto>"} puts the first member on
                                                      ' E7 with the duty chosen automatically.
                                                      For Each pick In unitAndDuty
                                                          a.ApparatusListBox.SelectedItem = pick(0)
                                                          doubleClick(a.ApparatusListBox)
                                                          ' The duty is picked after the unit's double-click
                                                          ' and before the member's double-click, so the
                                                          ' member goes into the tree under that unit with
                                                          ' that duty.
                                                          a.PossitionListBox.SelectedItem = pick(1)
                                                          ' The first member is always taken. A member already
                                                          ' placed in the tree is expected to be gone from the
                                                          ' list, so the next pick's index 0 is the next
                                                          ' member: ADAMS then BAKER in
                                                          ' PrintAttendancePrintsTheMembersWithTheirUnits.
                                                          a.MemberListBox.SelectedIndex = 0
                                                          doubleClick(a.MemberListBox)
                                                      Next
                                                      ' Save runs once, after every pair is in the tree,
                                                      ' so all units and members are stored together.
                                                      StationUi.Click(a.PicSave)
                                                  End Sub
        ' This menu handler opens the attendance form, and the handler registered above then fills
        ' it.
        Click(form, "AddAttendance_ToolStripMenuItem_Click")
    End Sub

    <Fact>
    Public Sub AddFillSaveReopenAndDeleteAnIncident()
        ' Each test makes its own customer. Counts filtered on Customers_CustomerID therefore
        ' start at zero, whatever other tests left in the database.
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        ' CONCAT_WS joins the nature, location, number and street of one incident with '|', taken
        ' from the incident row and its civic location row. Because CONCAT_WS skips NULLs, a field
        ' that is missing simply drops out of the string.
        Dim shown = "SELECT CONCAT_WS('|', Nature, nl_additional_info, an_number, sn_street_name) FROM NERIS_core_mod_incident JOIN NERIS_mod_civic_location ON Incident_IncidentID = IncidentID WHERE IncidentID = @p0"
        Try
            'The first incident of an empty list, then a second one.
            Dim first = AddIncident(form)
            ' A count of 1 straight after Add shows that the incident row is written when it is
            ' added, before any save.
            Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0", customer)))
            Type(form.NatureComboBox, "STRUCTURE FIRE")
            Type(form.LocationComboBox, "ADDRESS")
            Type(form.Loc_numberNumericUpDown, 12)
            Type(form.Street_NameComboBox, "MAIN")
            Type(form.CityComboBox, "SPRINGFIELD")
            Type(form.CommandDateTextBox, "2025-03-01 10:15")
            Click(form, "PicSave_Click")
            ' The asserted string shows where the typed values land: the Location combo's
            ' "ADDRESS" is stored in nl_additional_info, and the number 12 in an_number.
            Assert.Equal("STRUCTURE FIRE|ADDRESS|12|MAIN", Db.Scalar(shown, first))
            Assert.NotNull(Db.Scalar("SELECT time_command_established FROM NERIS_mod_tactic_timestamps WHERE Incident_IncidentID = @p0", first))

            'Save reloads the list and the incident from the database.
            Assert.Equal("12 MAIN     SPRINGFIELD", CStr(form.IncidentListDataGridView.Rows(0).Cells(4).Value))
            ' The street combo shows MAIN again after the save has reloaded the incident from the
            ' database, so the value went to the database and came back.
            Assert.Equal("MAIN", form.Street_NameComboBox.Text)

            ' Adding the second incident selects it. The fields typed next belong to it, and the
            ' save writes only its rows.
            Dim second = AddIncident(form)
            Type(form.NatureComboBox, "CO ALARM")
            Type(form.LocationComboBox, "ADDRESS")
            Type(form.Loc_numberNumericUpDown, 7)
            Type(form.Street_NameComboBox, "BRIDGE")
            Click(form, "PicSave_Click")
            Assert.Equal("CO ALARM|ADDRESS|7|BRIDGE", Db.Scalar(shown, second))
            ' The first incident is unchanged after the second one is saved, so the save did not
            ' write over the other incident's row.
            Assert.Equal("STRUCTURE FIRE|ADDRESS|12|MAIN", Db.Scalar(shown, first))

            ' Delete acts on the selected incident, which is the second one because Add selected
            ' it. The watcher answers Yes to the delete question.
            Click(form, "PicDelete_Click")
            ' Scalar returns a single value, and it has to be the first incident's id. That shows
            ' the delete removed the second incident's row and not the first.
            Assert.Equal(first, CInt(Db.Scalar("SELECT IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0", customer)))
        Finally
            ' This runs even when an assert above has failed, so the form never stays open into
            ' the next test.
            form.Close()
            ' Every message box text the watcher saw during the test is checked; any text
            ' containing "Error" fails the test.
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    <Fact>
    Public Sub EachModuleIsAddedAndRemoved()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            ' Each module button is paired with the table its module row goes into. The fire alarm
            ' button writes to NERIS_mod_risk_reduction.
            Dim modules = New (Button As Button, Table As String)() {
                (form.AddFireModuleButton, "NERIS_mod_fire"), (form.AddMedicalModuleButton, "NERIS_mod_medical"),
                (form.AddHazMatModuleButton, "NERIS_mod_hazard"), (form.AddEmergingHazardsButton, "NERIS_mod_emerging_hazard"),
                (form.AddFireAlarmModuleButton, "NERIS_mod_risk_reduction"), (form.AddLocationUseModuleButton, "NERIS_mod_location_use")}
            For Each m In modules
                ShowTabOf(form, m.Button)
                ' PerformClick works only on a visible, enabled button, which is why ShowTabOf
                ' opens the button's tab first.
                m.Button.PerformClick()
                Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM " & m.Table & " WHERE Incident_IncidentID = @p0", id)))
                ' After an add, the same button turns into the remove button. The second loop
                ' depends on this, because its click on the same button removes the row.
                Assert.Equal("Remove Module", m.Button.Text)
            Next
            'Suppression shares the risk-reduction row with the alarms.
            Assert.Equal("Remove Module", form.AddFireSuppressionButton.Text)
            For Each m In modules
                ShowTabOf(form, m.Button)
                ' The modules are removed in the same order they were added. Each click must leave
                ' no row in that module's table.
                m.Button.PerformClick()
                Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM " & m.Table & " WHERE Incident_IncidentID = @p0", id)))
            Next
            'The suppression tab's own button adds and removes that row too.
            ShowTabOf(form, form.AddFireSuppressionButton)
            form.AddFireSuppressionButton.PerformClick()
            Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_mod_risk_reduction WHERE Incident_IncidentID = @p0", id)))
            Assert.Equal("Remove Module", form.AddFireAlarmModuleButton.Text)
            ' A second click on the suppression button deletes the same shared row.
            form.AddFireSuppressionButton.PerformClick()
            Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_mod_risk_reduction WHERE Incident_IncidentID = @p0", id)))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    <Fact>
    Public Sub AnIncidentWithoutModulesOpenedAfterOneWithThemShowsNone()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        ' Three of the module buttons, reused on both incidents.
        Dim buttons = {form.AddFireModuleButton, form.AddHazMatModuleButton, form.AddLocationUseModuleButton}
        ' The same @p0 is used in all three subqueries. The sum is 3 exactly when the incident has
        ' one fire, one hazard and one location use row.
        Dim count = "SELECT (SELECT COUNT(*) FROM NERIS_mod_fire WHERE Incident_IncidentID = @p0) + (SELECT COUNT(*) FROM NERIS_mod_hazard WHERE Incident_IncidentID = @p0) + (SELECT COUNT(*) FROM NERIS_mod_location_use WHERE Incident_IncidentID = @p0)"
        Try
            ' Incident A is added and gets all three modules. The buttons then show "Remove
            ' Module".
            Dim a = AddIncident(form)
            For Each b In buttons
                ShowTabOf(form, b)
                b.PerformClick()
            Next
            ' Adding B selects it. The module ID boxes must be cleared of A's ids, or the buttons
            ' would act on A's rows.
            Dim b2 = AddIncident(form)
            ' Empty ID boxes mean that no module of A is shown as belonging to B.
            Assert.Equal({"", "", ""}, {form.FireIDTextBox.Text, form.HazardIDTextBox.Text, form.LocationUseIDTextBox.Text})
            'the buttons add B's own modules; A keeps its modules
            For Each b In buttons
                ' The buttons must read "Add Module" again for B. If they still read "Remove
                ' Module", these clicks would delete A's modules instead.
                Assert.Equal("Add Module", b.Text)
                ShowTabOf(form, b)
                b.PerformClick()
            Next
            ' A still has its three modules and B now has three of its own, so the clicks on B
            ' added rows and did not remove A's.
            Assert.Equal(3, CInt(Db.Scalar(count, a)))
            Assert.Equal(3, CInt(Db.Scalar(count, b2)))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    <Fact>
    Public Sub ErrorCheckMarksTheMissingFieldsOfAnIncompleteIncident()
        ' Two incident-type paths are inserted into the shared type list. Their three descriptions
        ' become the node keys that the tree handler below follows.
        Db.Exec("INSERT INTO type_incident_List (active, description_1, description_2, description_3, value_1, value_2, value_3) VALUES ('true', 'Fire', 'Structure fire', 'Room and contents fire', 'FIRE', 'STRUCTURE_FIRE', 'ROOM_AND_CONTENTS_FIRE'), ('true', 'Hazardous situation', 'Hazardous materials', 'Gas leak', 'HAZSIT', 'HAZARDOUS_MATERIALS', 'GAS_LEAK')")
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            form.LocationComboBox.Text = "HIGHWAY"
            ' Each pick is a three-level path in the incident-type tree: category, type and
            ' subtype.
            For Each pick In {({"Fire", "Structure fire", "Room and contents fire"}), ({"Hazardous situation", "Hazardous materials", "Gas leak"})}
                ' The handler is set again for each pick before the click that opens the tree. It
                ' captures the current pick, so every click adds a different type.
                watcher.OnShown("frmNERIS_TreeView_3") = Sub(f)
                                                            Dim tree = CType(f, Data_Demon.frmNERIS_TreeView_3).NERIS_TreeView_3
                                                            ' Nodes(key) finds each child by its key, taken from
                                                            ' the descriptions inserted above. Selecting the
                                                            ' leaf is what hands the type back to the incident
                                                            ' screen.
                                                            tree.SelectedNode = tree.Nodes(pick(0)).Nodes(pick(1)).Nodes(pick(2))
                                                            ' If picking the node did not close the tree window,
                                                            ' the handler closes it, so the click below returns.
                                                            If f.Visible Then f.Close()
                                                        End Sub
                ShowTabOf(form, form.IncidentTypeListBox)
                Click(form, "AddIncidentType_Click")
            Next
            'The fire, hazard and location use modules are added and left empty.
            For Each b In {form.AddFireModuleButton, form.AddHazMatModuleButton, form.AddLocationUseModuleButton}
                ShowTabOf(form, b)
                b.PerformClick()
            Next
            'Check Errors also opens the NERIS exporter on the incident, which lists what is to be corrected.
            Click(form, "PicCheckErrors_Click")
            ' PumpUntil is called without a limit here. It keeps messages flowing until the
            ' watcher has seen a message containing "must be corrected".
            Assert.True(DialogWatcher.PumpUntil(Function() watcher.Seen.Exists(Function(m) m.Contains("must be corrected"))))
            ' The exporter is the project's default instance, the one that Check Errors opened.
            Dim exporter = Data_Demon.My.MyProject.Forms.frmNERIS_Exporter
            ' The list items are trimmed before comparing, so padding in the list text does not
            ' matter.
            Dim listed = exporter.ErrorListBox.Items.Cast(Of Object).Select(Function(o) o.ToString.Trim).ToList()
            ' Each expected correction comes from one of the empty modules: the fire module's
            ' floor of origin is 0, the hazard's outcome is blank, and the location use's type is
            ' blank.
            For Each correction In {"Floor of origin must not be 0", "Outcome of the hazard can not be blank", "Use type can not be blank"}
                Assert.Contains(correction, listed)
            Next
            ' The exporter is closed before the incident screen is checked, so it does not stay
            ' open past this test.
            exporter.Close()
            ' The error provider marks fields on the incident screen itself, separate from the
            ' exporter's list.
            Assert.Equal("Highway can not be blank", form.ErrorProvider1.GetError(form.HighwayComboBox))
            ' No action taken was picked, so the action list carries this text exactly as the
            ' screen sets it.
            Assert.Equal("You must select at 1 to 5 actions taken", form.ErrorProvider1.GetError(form.ActionTakenListBox))
            ' The incident type list has no error because two types were added above.
            Assert.Equal("", form.ErrorProvider1.GetError(form.IncidentTypeListBox))
            form.HighwayComboBox.Text = "I-90"
            ' RunErrorCheck checks the fields again without opening the exporter. With a highway
            ' filled in, its mark is cleared.
            form.RunErrorCheck()
            Assert.Equal("", form.ErrorProvider1.GetError(form.HighwayComboBox))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    <Fact>
    Public Sub CivilianAndFirefighterCasualtiesAreAddedAndDeleted()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            'Each dialog comes from the casualty grids' Add or Edit menu; its Save stores the row and closes it.
            Dim gender = ""
            watcher.OnShown("frmNERIS_CivilianCasualies") = Sub(f)
                                                               Dim civ = CType(f, Data_Demon.frmNERIS_CivilianCasualies)
                                                               ' Type works on dialogs too: FindForm gives
                                                               ' ShowTabOf the casualty form, not the incident
                                                               ' screen.
                                                               Type(civ.Nonff_rescue_genderComboBox1, gender)
                                                               Click(civ, "PicSave_Click")
                                                               If f.Visible Then f.Close() 'a failed save or pick leaves it open: closed, so the test can't hang
                                                           End Sub
            ' Without an As clause, this For Each uses the gender variable declared above as its
            ' loop variable. So the handler sees FEMALE, then MALE.
            For Each gender In {"FEMALE", "MALE"}
                Click(form, "Add_Civ_CasualtyToolStripMenuItem_Click")
            Next
            Dim civilians = form.NERIS_mod_rescue_nonffDataGridView
            ' Column 2 of the civilian grid shows the gender. The FEMALE row is made current so
            ' that Edit opens that casualty.
            civilians.CurrentCell = civilians.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(2).Value) = "FEMALE").Cells(2)
            ' gender is changed before Edit is clicked, so the edit dialog types UNKNOWN over
            ' FEMALE.
            gender = "UNKNOWN"
            Click(form, "Edit_Civ_CasualtyToolStripMenuItem_Click")
            ' GROUP_CONCAT with ORDER BY gives a fixed order. "MALE,UNKNOWN" shows that the edit
            ' replaced FEMALE and did not add a third row.
            Assert.Equal("MALE,UNKNOWN", Db.Scalar("SELECT GROUP_CONCAT(nonff_rescue_gender ORDER BY nonff_rescue_gender) FROM NERIS_mod_rescue_nonff WHERE Incident_IncidentID = @p0", id))
            watcher.OnShown("frmNERIS_FirefighterCasualies") = Sub(f)
                                                                  Dim ff = CType(f, Data_Demon.frmNERIS_FirefighterCasualies)
                                                                  Type(ff.Ff_casualty_typeComboBox, "INJURY")
                                                                  ' The mayday box is checked as well, so the save
                                                                  ' writes a casualty with both fields set.
                                                                  ff.Ff_rescue_maydayCheckBox.Checked = True
                                                                  Click(ff, "PicSave_Click")
                                                                  If f.Visible Then f.Close()
                                                              End Sub
            Click(form, "Add_FF_CasualtyToolStripMenuItem_Click")
            ' The incident screen must be enabled again after the firefighter dialog has closed.
            Assert.True(form.Enabled)
            Assert.Equal("INJURY", Db.Scalar("SELECT ff_casualty_type FROM NERIS_mod_rescue_ff WHERE Incident_IncidentID = @p0", id))
            ' The firefighter grid shows the new casualty straight after the save.
            Assert.Equal(1, form.NERIS_mod_rescue_ffDataGridView.RowCount)
            'The rescue rows go again with the casualty grids' Delete.
            form.NERIS_mod_rescue_ffDataGridView.CurrentCell = form.NERIS_mod_rescue_ffDataGridView.Rows(0).Cells(1)
            ' Delete acts on the current row of the firefighter grid. The watcher answers Yes to
            ' the question.
            Click(form, "Delete_FF_CasualtyToolStripMenuItem_Click")
            ' The MALE row is made current, so the civilian delete removes MALE and keeps the
            ' UNKNOWN row.
            civilians.CurrentCell = civilians.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(2).Value) = "MALE").Cells(2)
            Click(form, "Delete_Civ_CasualtyToolStripMenuItem_Click")
            Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_mod_rescue_ff WHERE Incident_IncidentID = @p0", id)))
            ' Only UNKNOWN is left, so exactly the chosen civilian row was deleted.
            Assert.Equal("UNKNOWN", Db.Scalar("SELECT GROUP_CONCAT(nonff_rescue_gender) FROM NERIS_mod_rescue_nonff WHERE Incident_IncidentID = @p0", id))
            ' The firefighter grid is reloaded after the delete and now shows no rows.
            Assert.Equal(0, form.NERIS_mod_rescue_ffDataGridView.RowCount)
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    'A rescue action checked with the space bar is saved with the civilian casualty.
    <Fact>
    Public Sub ARescueActionCheckedWithTheKeyboardIsSaved()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            watcher.OnShown("frmNERIS_CivilianCasualies") = Sub(f)
                                                               Dim civ = CType(f, Data_Demon.frmNERIS_CivilianCasualies)
                                                               ' Setting a rescue type of RESCUED_BY_FIREFIGHTER
                                                               ' goes with rescue actions being recorded for the
                                                               ' casualty.
                                                               Type(civ.Nonff_rescue_typeComboBox1, "RESCUED_BY_FIREFIGHTER")
                                                               Dim list = civ.rescue_actionCheckedListBox
                                                               ' The list gets focus and item 1 is selected, so the
                                                               ' space bar acts on that item, as it would for a
                                                               ' user.
                                                               list.Focus()
                                                               list.SelectedIndex = 1
                                                               'The space bar's key down, character and key up, as the list gets them.
                                                               For Each m In {&H100, &H102, &H101}
                                                                   ' WndProc is looked up on Control but invoked on the
                                                                   ' list. The call dispatches to the CheckedListBox's
                                                                   ' own override, which toggles the check as it does
                                                                   ' for a real key press. Reading list.Handle creates
                                                                   ' the window handle if there is none yet.
                                                                   GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {Message.Create(list.Handle, m, New IntPtr(32), IntPtr.Zero)})
                                                               Next
                                                               Click(civ, "PicSave_Click")
                                                               If f.Visible Then f.Close()
                                                           End Sub
            Click(form, "Add_Civ_CasualtyToolStripMenuItem_Click")
            ' Item 1 of the action list is stored under its code, HYDRAULIC_TOOL_USE, and it is
            ' the only action saved.
            Assert.Equal("HYDRAULIC_TOOL_USE", Db.Scalar("SELECT nonff_rescue_actions FROM NERIS_mod_rescue_nonff WHERE Incident_IncidentID = @p0", id))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    'A user without edit rights deletes no casualty from the grid's menu.
    <Fact>
    Public Sub AReadOnlyUserDeletesNoCasualty()
        Dim customer = Db.NewCustomer()
        ' The incident and its casualty are written straight to the database, because a read-only
        ' user cannot add them on the screen.
        Db.Exec("INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, DispatchDate) VALUES (@p0, '1', NOW())", customer)
        ' The new incident's id is taken as the highest IncidentID in the table.
        Dim id = Db.Scalar("SELECT MAX(IncidentID) FROM NERIS_core_mod_incident")
        Db.Exec("INSERT INTO NERIS_mod_rescue_ff (Customers_CustomerID, Incident_IncidentID, ff_casualty_type) VALUES (@p0, @p1, 'INJURY')", customer, id)
        ' edit:=False opens the screen as a user without edit rights.
        Dim form = OpenIncidents(customer, edit:=False)
        Try
            Dim grid = form.NERIS_mod_rescue_ffDataGridView
            ShowTabOf(form, grid)
            grid.CurrentCell = grid.Rows(0).Cells(1)
            ' The Delete handler is run directly. This shows that the handler itself refuses to
            ' delete, not just that a menu is hidden.
            Click(form, "Delete_FF_CasualtyToolStripMenuItem_Click")
            ' The firefighter casualty row is still there.
            Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_mod_rescue_ff WHERE Incident_IncidentID = @p0", id)))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    'Attendance: the unit and then a member are double-clicked into the tree (Auto makes the first one Driver),
    'and the edit dialog changes the member's duty; the incident screen's grid and units follow.
    <Fact>
    Public Sub AttendanceIsRecordedAndEditedThroughTheAttendanceForms()
        Dim customer = Db.NewCustomer()
        ' A single active member, 101, and a single unit, E1, give the attendance form exactly one
        ' choice of each.
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '101', 'ADAMS', 'AMY', 'ACTIVE')", customer)
        Db.Exec("INSERT INTO NERIS_Unit (Customers_CustomerID, unit_name) VALUES (@p0, 'E1')", customer)
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            AddAttendance(watcher, form, {"E1", "<Auto>"})
            ' The watcher's Seen list also records form names, so this shows that the attendance
            ' form really opened.
            Assert.Contains("frmIncidentAttendance", watcher.Seen)
            Assert.Equal("E1|Driver|101", CStr(Db.Scalar("SELECT CONCAT_WS('|', ApparatusName, Position, IdNumber) FROM IncidentAttendance WHERE Customers_CustomerID = @p0 AND NERIS_core_mod_incident_IncidentID = @p1", customer, id)))
            ' The total on the incident screen counts the one member in attendance.
            Assert.Equal("1", form.TotalAttendanceValueLabel.Text)
            ' The attendance also creates E1's unit response row, with the staffing set to the one
            ' member.
            Assert.Equal(1, CInt(Db.Scalar("SELECT unit_staffing_reported FROM NERIS_mod_unit_response WHERE Incident_IncidentID = @p0 AND unit_id_reported = 'E1'", id)))

            ' The edit dialog sets the member's duty to Officer and saves. It is closed if the
            ' save left it open.
            watcher.OnShown("frmEditIncidentAttendance") = Sub(f)
                                                              Dim edit = CType(f, Data_Demon.frmEditIncidentAttendance)
                                                              edit.PossitionComboBox.Text = "Officer"
                                                              StationUi.Click(edit.PicSaveInventory)
                                                              If f.Visible Then f.Close()
                                                          End Sub
            ' The first attendance row is made current, so Edit opens ADAMS.
            form.IncidentAttendanceDataGridView.CurrentCell = form.IncidentAttendanceDataGridView.Rows(0).Cells(0)
            Click(form, "EditAttendance_ToolStripMenuItem_Click")
            ' Only the position changes; the row is the same one written by the attendance form.
            Assert.Equal("Officer", CStr(Db.Scalar("SELECT Position FROM IncidentAttendance WHERE NERIS_core_mod_incident_IncidentID = @p0", id)))
            ' The incident screen must be enabled again once the edit dialog has closed.
            Assert.True(form.Enabled)
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    <Fact>
    Public Sub UnitsComeFromTheIncidentAttendanceAndTheirTimesAreEdited()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            ' Three attendance rows are inserted directly: two on E1 and one on L2.
            ' UpdateUnitTimes builds the unit rows from them.
            Db.Exec("INSERT INTO IncidentAttendance (Customers_CustomerID, NERIS_core_mod_incident_IncidentID, MemberInformation_MemberID, ApparatusName) VALUES (@p0, @p1, 1, 'E1'), (@p0, @p1, 2, 'E1'), (@p0, @p1, 3, 'L2')", customer, id)
            ' One unit row is made per distinct ApparatusName, so the grid shows 2 rows and E1's
            ' staffing is the 2 members on it.
            form.UpdateUnitTimes()
            Assert.Equal(2, form.NERIS_mod_unit_responseDataGridView.RowCount)
            Assert.Equal(2, CInt(Db.Scalar("SELECT unit_staffing_reported FROM NERIS_mod_unit_response WHERE Incident_IncidentID = @p0 AND unit_id_reported = 'E1'", id)))

            'A unit's times are set in the unit times window (a blank time takes the dispatch time when its calendar opens).
            watcher.OnShown("frmNERIS_UnitTimes") = Sub(f)
                                                       ' The dialog sets the response mode, opens each
                                                       ' calendar, sets three times and saves.
                                                       Dim t = CType(f, Data_Demon.frmNERIS_UnitTimes)
                                                       t.Response_modeComboBox.SelectedItem = "EMERGENT"
                                                       ' OnDropDown raises DropDown as if each calendar had
                                                       ' been opened. By the rule stated above, each blank
                                                       ' time then takes the dispatch time before the
                                                       ' values are set.
                                                       For Each p In {t.DispatchedDatePicker, t.EnrouteDatePicker, t.ArrivedDatePicker}
                                                           GetType(DateTimePicker).GetMethod("OnDropDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p, {EventArgs.Empty})
                                                       Next
                                                       t.DispatchedDatePicker.Value = #2025-03-01 10:00:00#
                                                       t.EnrouteDatePicker.Value = #2025-03-01 10:02:00#
                                                       t.ArrivedDatePicker.Value = #2025-03-01 10:09:30#
                                                       t.SaveUnitResponseTimesButton.PerformClick()
                                                       If f.Visible Then f.Close()
                                                   End Sub
            Dim grid = form.NERIS_mod_unit_responseDataGridView
            ' Column 0 holds the unit name. The L2 row is made current so that EditUnit opens L2's
            ' times.
            grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "L2").Cells(0)
            Click(form, "EditUnit_Click")
            Assert.Contains("frmNERIS_UnitTimes", watcher.Seen)
            ' CONCAT_WS gives "EMERGENT|00:02:00|00:07:30", which holds the mode and the two
            ' durations worked out from the three times.
            Assert.Equal("EMERGENT|00:02:00|00:07:30", CStr(Db.Scalar("SELECT CONCAT_WS('|', response_mode, time_turnout, time_travel) FROM NERIS_mod_unit_response WHERE Incident_IncidentID = @p0 AND unit_id_reported = 'L2'", id)))
            'The cleared time was left blank, so none is stored.
            Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(time_unit_clear) FROM NERIS_mod_unit_response WHERE Incident_IncidentID = @p0", id)))
            'A unit saved with its times left blank has no turnout or travel time (NULL, not 00:00:00).
            watcher.OnShown("frmNERIS_UnitTimes") = Sub(f)
                                                       ' This time no calendar is opened and no time is
                                                       ' set, so every time stays blank when it is saved.
                                                       Dim t = CType(f, Data_Demon.frmNERIS_UnitTimes)
                                                       t.Response_modeComboBox.SelectedItem = "EMERGENT"
                                                       t.SaveUnitResponseTimesButton.PerformClick()
                                                       If f.Visible Then f.Close()
                                                   End Sub
            grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "E1").Cells(0)
            Click(form, "EditUnit_Click")
            ' CONCAT_WS skips NULLs, so a result of just "EMERGENT" shows that both durations are
            ' NULL. A stored 00:00:00 would show up as "EMERGENT|00:00:00|00:00:00".
            Assert.Equal("EMERGENT", CStr(Db.Scalar("SELECT CONCAT_WS('|', response_mode, time_turnout, time_travel) FROM NERIS_mod_unit_response WHERE Incident_IncidentID = @p0 AND unit_id_reported = 'E1'", id)))
            ' The incident screen must be enabled again after the unit times window has closed.
            Assert.True(form.Enabled)
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub
    <Fact>
    Public Sub TheImporterButtonOpensTheImporterThatTheCustomerNames()
        Dim customer = Db.NewCustomer()
        ' The customer's ImporterName chooses which importer the button opens.
        Db.Exec("UPDATE Customers SET ImporterName = 'Bryx_Importer' WHERE CustomerID = @p0", customer)
        Dim form = OpenIncidents(customer)
        Try
            ' IncidentImporterName reads the customer's importer setting and makes the importer
            ' button visible.
            form.IncidentImporterName()
            Assert.True(form.PicIncidentImporter1.Visible)
            ' The importer's form name is added to the watcher's CloseForms list before the button
            ' opens it.
            watcher.CloseForms.Add("frmBryx_Importer")
            Click(form, "PicIncidentImporter1_Click")
            ' The importer opens after the click returns, so messages are pumped until the watcher
            ' has seen its form.
            Assert.True(DialogWatcher.PumpUntil(Function() watcher.Seen.Contains("frmBryx_Importer"), 10))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    'Print and Print Rip and Run save the incident and show its rows in the report viewer.
    <Fact>
    Public Sub TheIncidentAndTheRipAndRunSheetArePrinted()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            AddIncident(form)
            Type(form.NatureComboBox, "STRUCTURE FIRE")
            ' The incident number is read from the screen and must appear in both printouts.
            Dim number = CStr(form.IncidentNumberNumericUpDown.Value)
            Dim printed As New Dictionary(Of String, String)
            ' One handler is set per viewer form. Each handler stores the viewer's rendered lines
            ' under its form type name, which matches the name it was registered under.
            For Each viewer In {"frmIncidentReportViewer", "frmRipAndRunReportViewer"}
                watcher.OnShown(viewer) = Sub(f)
                                              ' Find with True searches nested controls too. Index
                                              ' 0 is the first match, which the cast below
                                              ' requires to be a ReportViewer.
                                              Dim rv = CType(f.Controls.Find("ReportViewer1", True)(0), Microsoft.Reporting.WinForms.ReportViewer)
                                              printed(f.GetType().Name) = String.Join(vbLf, rv.RenderedLines)
                                              f.Close()
                                          End Sub
            Next
            ' Print saves the incident first, so the nature just typed shows up in both outputs
            ' without a separate save.
            Click(form, "PicPrint_Click")
            Click(form, "PicPrintRipAndRun_Click")
            For Each viewer In {"frmIncidentReportViewer", "frmRipAndRunReportViewer"}
                ' Both outputs must contain the nature and the number.
                Assert.Contains("STRUCTURE FIRE", printed(viewer))
                Assert.Contains(number, printed(viewer))
            Next
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    'The printed incident counts its rescues: two civilians and a firefighter added from the casualty grids print as
    'one incident row with the two counts.
    <Fact>
    Public Sub ThePrintedIncidentCountsItsRescuedCiviliansAndFirefighters()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            AddIncident(form)
            Dim gender = ""
            ' As in CivilianAndFirefighterCasualtiesAreAddedAndDeleted, gender is captured by the
            ' handler and used as the loop variable below. Each add therefore types the next
            ' gender.
            watcher.OnShown("frmNERIS_CivilianCasualies") = Sub(f)
                                                               Dim civ = CType(f, Data_Demon.frmNERIS_CivilianCasualies)
                                                               Type(civ.Nonff_rescue_genderComboBox1, gender)
                                                               Click(civ, "PicSave_Click")
                                                               If f.Visible Then f.Close()
                                                           End Sub
            For Each gender In {"FEMALE", "MALE"}
                Click(form, "Add_Civ_CasualtyToolStripMenuItem_Click")
            Next
            watcher.OnShown("frmNERIS_FirefighterCasualies") = Sub(f)
                                                                  Dim ff = CType(f, Data_Demon.frmNERIS_FirefighterCasualies)
                                                                  Type(ff.Ff_casualty_typeComboBox, "INJURY")
                                                                  Click(ff, "PicSave_Click")
                                                                  If f.Visible Then f.Close()
                                                              End Sub
            ' One firefighter casualty and, above, two civilians. These give the counts 1 and 2
            ' that the report must show.
            Click(form, "Add_FF_CasualtyToolStripMenuItem_Click")
            Dim printed As String() = Nothing
            ' The viewer's rendered lines are kept for the checks, and the viewer is closed so
            ' PicPrint_Click returns.
            watcher.OnShown("frmIncidentReportViewer") = Sub(f)
                                                            printed = CType(f, Data_Demon.frmIncidentReportViewer).ReportViewer1.RenderedLines
                                                            f.Close()
                                                        End Sub
            Click(form, "PicPrint_Click")
            ' Assert.Single requires the report to have exactly one data row: the incident, with
            ' its rescues counted and not listed as extra rows.
            Dim incident = Assert.Single(ReportsTests.DataRows(printed))
            ' The column names are read as the report spells them.
            Assert.Equal("1", ReportsTests.Cell(printed, incident, "Resuce_FF_Count"))
            Assert.Equal("2", ReportsTests.Cell(printed, incident, "Rescue_NonFF_Count"))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    'Print Attendance prints the incident with its attendance: each member with the unit and duty given in the attendance form.
    <Fact>
    Public Sub PrintAttendancePrintsTheMembersWithTheirUnits()
        Dim customer = Db.NewCustomer()
        ' Two active members, two units and the Officer position are set up for the two attendance
        ' picks below.
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '101', 'ADAMS', 'AMY', 'ACTIVE'), (@p0, '102', 'BAKER', 'BEN', 'ACTIVE')", customer)
        Db.Exec("INSERT INTO NERIS_Unit (Customers_CustomerID, unit_name) VALUES (@p0, 'E7'), (@p0, 'T9')", customer)
        Db.Exec("INSERT INTO PossitionList (Customers_CustomerID, Possition) VALUES (@p0, 'Officer')", customer)
        Dim form = OpenIncidents(customer)
        Try
            AddIncident(form)
            'ADAMS goes on E7 as Driver (Auto), then BAKER on T9 with Officer picked.
            AddAttendance(watcher, form, {"E7", "<Auto>"}, {"T9", "Officer"})
            ' The total counts both members added through the attendance form.
            Assert.Equal("2", form.TotalAttendanceValueLabel.Text)
            Dim printed As String() = Nothing
            watcher.OnShown("frmIncidentReportViewer") = Sub(f)
                                                            printed = CType(f, Data_Demon.frmIncidentReportViewer).ReportViewer1.RenderedLines
                                                            f.Close()
                                                        End Sub
            ' The print button is on its own tab, so the tab is opened before the click.
            ShowTabOf(form, form.PicPrintAttendance)
            StationUi.Click(form.PicPrintAttendance)
            ' Assert.Single with a condition means exactly one rendered line has E7, AMY, 101,
            ' ADAMS and Driver, so the member is printed once with their unit and duty.
            Assert.Single(printed, Function(l) l.Contains("| E7 | AMY | 101 |") AndAlso l.Contains("| ADAMS |") AndAlso l.Contains("| Driver |"))
            ' Likewise, exactly one line puts BAKER on T9 with the Officer duty that was picked.
            Assert.Single(printed, Function(l) l.Contains("| T9 | BEN | 102 |") AndAlso l.Contains("| BAKER |") AndAlso l.Contains("| Officer |"))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    'An entry added and saved in a list editor is in the incident screen's list when the editor closes.
    <Fact>
    Public Sub TheLookupListsAreEditedFromTheIncidentScreen()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            AddIncident(form)
            ' Each entry gives the screen's edit handler, the editor form it opens, the table and
            ' column that the editor saves to, and the incident screen combo that must show the
            ' new entry.
            Dim lists = New (Handler As String, Editor As Form, Table As String, Column As String, Box As ComboBox)() {
                ("PicEditDispatchInformationList_Click", Data_Demon.My.MyProject.Forms.frmDispatchInformationList, "IncidentDescriptionList", "IncidentDescription", form.NatureComboBox),
                ("PicEditSupplementalLocationList_Click", Data_Demon.My.MyProject.Forms.frmSupplementalLocationList, "SupplementalLocationList", "SupplementalLocation", form.SupplementalLocationComboBox),
                ("PicEditStreetList_Click", Data_Demon.My.MyProject.Forms.frmStreetNameList, "StreetNameList", "StreetName", form.Street_NameComboBox)}
            For Each l In lists
                Click(form, l.Handler)
                Dim editor = l.Editor
                ' The edit handler must have shown the editor form.
                Assert.True(editor.Visible)
                'Add, then the new row's cell is clicked, typed into and left with Enter.
                Click(editor, "PicAdd_Click")
                ' Single requires exactly one DataGridView among the editor's direct controls.
                Dim grid = editor.Controls.OfType(Of DataGridView).Single()
                ' Add appends a row, so the last row is the new one, and its cell 0 is made
                ' current.
                grid.CurrentCell = grid.Rows(grid.RowCount - 1).Cells(0)
                ' BeginEdit(True) opens the cell's editing control with its text selected, so the
                ' text set below replaces it.
                grid.BeginEdit(True)
                grid.EditingControl.Text = "NEW " & l.Column
                ' ProcessDialogKey with Enter ends the edit and commits the cell, as a user
                ' leaving with Enter does.
                GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {Keys.Enter})
                Click(editor, "PicSave_Click")
                ' For the street editor, the stored value is "NEW StreetName" in StreetNameList
                ' for this customer. The count must be exactly 1.
                Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM " & l.Table & " WHERE Customers_CustomerID = @p0 AND " & l.Column & " = @p1", customer, "NEW " & l.Column)))
                editor.Close()
                ' DoEvents lets the editor's closing be handled, and the incident screen's lists
                ' are refreshed during it.
                Application.DoEvents()
                ' The incident screen's combo must now list the new entry.
                Assert.Contains("NEW " & l.Column, l.Box.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                Assert.True(form.Enabled)
            Next
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    'The NERIS code trees: a leaf picked in the incident-type tree goes into the incident's types, one picked in the
    'location-use tree into the location use module; both are saved with the incident.
    <Fact>
    Public Sub TheNerisTreesFillTheIncidentTypeAndLocationUse()
        ' The type list row gives a three-level path for the incident-type tree. The location-use
        ' row below gives a two-level path.
        Db.Exec("INSERT INTO type_incident_List (active, description_1, description_2, description_3, value_1, value_2, value_3) VALUES ('true', 'Fire', 'Structure fire', 'Room and contents fire', 'FIRE', 'STRUCTURE_FIRE', 'ROOM_AND_CONTENTS_FIRE')")
        Db.Exec("INSERT INTO type_location_use_List (active, description_1, description_2, value_1, value_2) VALUES ('true', 'Residential', 'Single family', 'RESIDENTIAL', 'DETACHED_SINGLE_FAMILY_DWELLING')")
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            watcher.OnShown("frmNERIS_TreeView_3") = Sub(f)
                                                        Dim tree = CType(f, Data_Demon.frmNERIS_TreeView_3).NERIS_TreeView_3
                                                        tree.SelectedNode = tree.Nodes("Fire").Nodes("Structure fire").Nodes("Room and contents fire")
                                                        If f.Visible Then f.Close()
                                                    End Sub
            ShowTabOf(form, form.IncidentTypeListBox)
            Click(form, "AddIncidentType_Click")
            ' The three value codes of the picked path are joined with ", " and wrapped in '|'.
            ' That is the incident's final type text.
            Assert.Equal("|FIRE, STRUCTURE_FIRE, ROOM_AND_CONTENTS_FIRE|", form.Incident_final_typeTextBox.Text)

            ShowTabOf(form, form.AddLocationUseModuleButton)
            ' The location use module is added first, so its fields are there for the tree to
            ' fill.
            form.AddLocationUseModuleButton.PerformClick()
            watcher.OnShown("frmNERIS_TreeView_2") = Sub(f)
                                                        Dim tree = CType(f, Data_Demon.frmNERIS_TreeView_2).NERIS_TreeView_2
                                                        tree.SelectedNode = tree.Nodes("Residential").Nodes("Single family")
                                                        If f.Visible Then f.Close()
                                                    End Sub
            ' The use type box's MouseClick handler is called with a left click, and it opens the
            ' location-use tree.
            form.GetType().GetMethod("Use_typeTextBox_MouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form.Use_typeTextBox, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
            Assert.Equal("DETACHED_SINGLE_FAMILY_DWELLING", form.Use_subtypeTextBox.Text)

            Click(form, "PicSave_Click")
            ' The save stores the final type text exactly as the screen showed it.
            Assert.Equal("|FIRE, STRUCTURE_FIRE, ROOM_AND_CONTENTS_FIRE|", Db.Scalar("SELECT incident_final_type FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
            Assert.Equal("RESIDENTIAL", Db.Scalar("SELECT use_type FROM NERIS_mod_location_use WHERE Incident_IncidentID = @p0", id))
            ' The incident screen must be enabled again after the tree windows and the save.
            Assert.True(form.Enabled)
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    'Attachments are the incident's files in the FTPS folder incident_attachments: a dropped file is uploaded and
    'listed, a double-click downloads it into the Attachments folder, Delete removes it from the server.
    <Fact>
    Public Sub AttachmentsAreAddedOpenedAndDeletedOverFtps()
        Dim customer = Db.NewCustomer()
        ' Using disposes the FTPS server after the test, even when an assert fails.
        Using server As New FtpsServer("incident_attachments")
            'what the main menu reads from Global_Messages, copied by the incident screen when it is made
            server.ServeTheMainMenu()
            ' Double-click downloads into this Attachments folder under the startup path, so the
            ' folder has to exist first.
            IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Attachments"))
            Dim form = OpenIncidents(customer)
            Try
                Dim id = AddIncident(form)
                ' The dropped file is written inside the server's folder and dropped from that
                ' path.
                Dim photo = IO.Path.Combine(server.Folder, "scene photo.txt")
                IO.File.WriteAllText(photo, "Side A")
                ' The attachments list sits on the Attachments tab. Selecting the tab and pumping
                ' messages shows it before the drop.
                form.IncidentsTabControl.SelectedTab = form.Attachments
                Application.DoEvents()

                ' The data object holds one path in FileDrop format. It is offered and accepted as
                ' a copy, with no keys held and at point 0,0.
                Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, {photo}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
                ' OnDragDrop is protected on Control. Invoking it raises the list's DragDrop
                ' event, which uploads the file.
                GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.AttachmentsListBox, {drop})
                ' Worked example of the server name: customer 5 and incident 9 give "doc5_NID9!
                ' scene photo.txt".
                Dim stored = "doc" & customer & "_NID" & id & "! scene photo.txt"
                ' The uploaded file on the server must have the same text as the dropped file.
                Assert.Equal("Side A", IO.File.ReadAllText(server.PathOf(stored)))
                ' The list shows only the server name of the upload.
                Assert.Equal({stored}, form.AttachmentsListBox.Items.Cast(Of String).ToArray())

                Dim local = IO.Path.Combine(Application.StartupPath, "Attachments", stored)
                ' Any local copy is deleted first, so a file found afterwards can only have come
                ' from this download.
                IO.File.Delete(local)
                form.AttachmentsListBox.SelectedIndex = 0
                GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.AttachmentsListBox, {EventArgs.Empty})
                ' The download finishes after the double-click returns, so messages are pumped
                ' until the local file exists.
                Assert.True(DialogWatcher.PumpUntil(Function() IO.File.Exists(local), 10))
                ' The condition is never true, so messages are pumped for the whole limit. This
                ' gives the download time to finish writing before the text is read.
                DialogWatcher.PumpUntil(Function() False, 1)
                Assert.Equal("Side A", IO.File.ReadAllText(local))
                ' The downloaded copy is removed again, so the Attachments folder is left without
                ' this test's file.
                IO.File.Delete(local)

                form.AttachmentsListBox.SelectedIndex = 0
                ' The watcher answers Yes to the delete question, and the file is removed from the
                ' server.
                Click(form, "DeleteToolStripMenuItem_Click")
                Assert.False(IO.File.Exists(server.PathOf(stored)))
                ' After the delete, the list has no entries left.
                Assert.Empty(form.AttachmentsListBox.Items)
            Finally
                ' The screen is closed inside the Using block, before the server is disposed.
                form.Close()
                'Under Mono, Process.Start of a data file finds no desktop handler ("Access denied"); on Windows the default program opens it.
                Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error") AndAlso Not m.StartsWith("Error Opening Attachment: Access denied")))
            End Try
        End Using
    End Sub
End Class
