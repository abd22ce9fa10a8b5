'NERIS incident reports (issue "NERIS incident reports"): frmNERIS_Incidents as the Incidents tile opens it.
Public Class NerisIncidentTests
    Implements IDisposable

    'Every message box of a job is answered Yes (the add, remove and delete questions) and kept.
    Private ReadOnly watcher As New DialogWatcher() With {.Answer = DialogResult.Yes}

    Public Sub Dispose() Implements IDisposable.Dispose
        watcher.Dispose()
    End Sub

    'Runs a form's own (private) handler, as the click on its control does.
    Private Shared Sub Click(form As Form, handler As String)
        form.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(form, New Object() {form, EventArgs.Empty})
    End Sub

    'What a user's leaving the field does: the typed value goes into the bound row.
    Private Shared Sub Type(c As Control, value As String)
        c.Text = value
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub


    'What .NET's binding does on a new row and Mono's stops at its first null check box: the bound controls the
    'program left empty show the current row's value (the new row's key, which Mono's close would refuse as blank).
    Private Shared Sub ShowRow(bs As BindingSource, root As Control)
        For Each c As Control In root.Controls
            For Each b As Binding In c.DataBindings
                If b.DataSource Is bs AndAlso c.Text = "" Then
                    Try
                        b.ReadValue()
                    Catch ex As InvalidCastException
                        'a null the control can't show stays as it is
                    End Try
                End If
            Next
            ShowRow(bs, c)
        Next
    End Sub

    Private Shared Function OpenIncidents(customer As Integer) As Data_Demon.frmNERIS_Incidents
        Db.BehindLicence(customer)
        Data_Demon.My.MyProject.Forms.frmLogin.IncidentsButtonEdit = True
        'The main menu stays open behind the incident screen: its year is set, as its Load does (a save reloads its charts on close).
        Dim menu = Data_Demon.My.MyProject.Forms.frmMainMenu
        menu.GetType().GetMethod("SetCurrentYear", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu, Nothing)
        Dim form = Data_Demon.My.MyProject.Forms.frmNERIS_Incidents
        form.Show()
        form.LoadIncidentList()
        Application.DoEvents()
        Return form
    End Function

    'A module button is clicked on its own tab, which the user opens first.
    Private Shared Sub ShowTabOf(form As Data_Demon.frmNERIS_Incidents, c As Control)
        While Not TypeOf c Is TabPage
            c = c.Parent
        End While
        form.IncidentsTabControl.SelectedTab = CType(c, TabPage)
        Application.DoEvents()
    End Sub

    Private Function AddIncident(form As Data_Demon.frmNERIS_Incidents) As Integer
        Click(form, "PicAdd_Click")
        Return CInt(form.CurrentSelectedIncident)
    End Function

    <Fact>
    Public Sub AddFillSaveReopenAndDeleteAnIncident()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0", customer)))
            Type(form.NatureComboBox, "STRUCTURE FIRE")
            Type(form.LocationComboBox, "ADDRESS")
            form.Loc_numberNumericUpDown.Value = 12
            form.Loc_numberNumericUpDown.DataBindings(0).WriteValue()
            Type(form.Street_NameComboBox, "MAIN")
            Type(form.CityComboBox, "SPRINGFIELD")
            Type(form.CommandDateTextBox, "2025-03-01 10:15")
            form.SaveIncident()
            Assert.Equal("STRUCTURE FIRE", Db.Scalar("SELECT Nature FROM NERIS_core_mod_incident WHERE IncidentID = @p0", id))
            Assert.Equal("MAIN", Db.Scalar("SELECT sn_street_name FROM NERIS_mod_civic_location WHERE Incident_IncidentID = @p0", id))
            Assert.NotNull(Db.Scalar("SELECT time_command_established FROM NERIS_mod_tactic_timestamps WHERE Incident_IncidentID = @p0", id))

            form.LoadIncidentList()
            Assert.Equal("12 MAIN     SPRINGFIELD", CStr(form.IncidentListDataGridView.Rows(0).Cells(4).Value))
            Assert.Equal("MAIN", form.Street_NameComboBox.Text)

            Click(form, "PicDelete_Click")
            Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0", customer)))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    <Fact>
    Public Sub EachModuleIsAddedAndRemoved()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            Dim modules = New (Button As Button, Table As String)() {
                (form.AddFireModuleButton, "NERIS_mod_fire"), (form.AddMedicalModuleButton, "NERIS_mod_medical"),
                (form.AddHazMatModuleButton, "NERIS_mod_hazard"), (form.AddEmergingHazardsButton, "NERIS_mod_emerging_hazard"),
                (form.AddFireAlarmModuleButton, "NERIS_mod_risk_reduction"), (form.AddLocationUseModuleButton, "NERIS_mod_location_use")}
            For Each m In modules
                ShowTabOf(form, m.Button)
                m.Button.PerformClick()
                Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM " & m.Table & " WHERE Incident_IncidentID = @p0", id)))
                Assert.Equal("Remove Module", m.Button.Text)
            Next
            'Suppression shares the risk-reduction row with the alarms.
            Assert.Equal("Remove Module", form.AddFireSuppressionButton.Text)
            For Each m In modules
                ShowTabOf(form, m.Button)
                m.Button.PerformClick()
                Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM " & m.Table & " WHERE Incident_IncidentID = @p0", id)))
            Next
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    <Fact>
    Public Sub ErrorCheckMarksTheMissingFieldsOfAnIncompleteIncident()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            AddIncident(form)
            form.LocationComboBox.Text = "HIGHWAY"
            form.IncidentTypeListBox.Items.Add("|FIRE, STRUCTURE_FIRE, ROOM_AND_CONTENTS_FIRE|")
            form.BuildIncidentTypeStringArray()
            'Check Errors also opens the NERIS exporter on the incident (its own tests); here it is closed as it shows.
            watcher.CloseForms.Add("frmNERIS_Exporter")
            Click(form, "PicCheckErrors_Click")
            Assert.Equal("Highway can not be blank", form.ErrorProvider1.GetError(form.HighwayComboBox))
            Assert.Equal("You must select at 1 to 5 actions taken", form.ErrorProvider1.GetError(form.ActionTakenListBox))
            Assert.Equal("", form.ErrorProvider1.GetError(form.IncidentTypeListBox))
            form.HighwayComboBox.Text = "I-90"
            form.RunErrorCheck()
            Assert.Equal("", form.ErrorProvider1.GetError(form.HighwayComboBox))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    <Fact>
    Public Sub CivilianAndFirefighterCasualtiesAreAdded()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            form.AddNewCasualty = True
            Dim civ = Data_Demon.My.MyProject.Forms.frmNERIS_CivilianCasualies
            civ.Show()
            ShowRow(civ.NERIS_mod_rescue_nonffBindingSource, civ)
            civ.Nonff_rescue_genderComboBox1.Text = "FEMALE"
            PullInto(civ.NERIS_mod_rescue_nonffBindingSource, civ)
            Click(civ, "PicSave_Click")
            Dim ff = Data_Demon.My.MyProject.Forms.frmNERIS_FirefighterCasualies
            ff.Show()
            ff.Ff_casualty_typeComboBox.Text = "INJURY"
            ff.Ff_rescue_maydayCheckBox.Checked = True
            PullInto(ff.NERIS_mod_rescue_ffBindingSource, ff)
            Click(ff, "PicSave_Click")
            Assert.Equal("FEMALE", Db.Scalar("SELECT nonff_rescue_gender FROM NERIS_mod_rescue_nonff WHERE Incident_IncidentID = @p0", id))
            Assert.Equal("INJURY", Db.Scalar("SELECT ff_casualty_type FROM NERIS_mod_rescue_ff WHERE Incident_IncidentID = @p0", id))
            Assert.Equal(1, form.NERIS_mod_rescue_ffDataGridView.RowCount)
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    <Fact>
    Public Sub UnitsComeFromTheIncidentAttendance()
        Dim customer = Db.NewCustomer()
        Dim form = OpenIncidents(customer)
        Try
            Dim id = AddIncident(form)
            Db.Exec("INSERT INTO IncidentAttendance (Customers_CustomerID, NERIS_core_mod_incident_IncidentID, MemberInformation_MemberID, ApparatusName) VALUES (@p0, @p1, 1, 'E1'), (@p0, @p1, 2, 'E1'), (@p0, @p1, 3, 'L2')", customer, id)
            form.UpdateUnitTimes()
            Assert.Equal(2, form.NERIS_mod_unit_responseDataGridView.RowCount)
            Assert.Equal(2, CInt(Db.Scalar("SELECT unit_staffing_reported FROM NERIS_mod_unit_response WHERE Incident_IncidentID = @p0 AND unit_id_reported = 'E1'", id)))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub
    <Fact>
    Public Sub TheImporterButtonOpensTheImporterThatTheCustomerNames()
        Dim customer = Db.NewCustomer()
        Db.Exec("UPDATE Customers SET ImporterName = 'Bryx_Importer' WHERE CustomerID = @p0", customer)
        Dim form = OpenIncidents(customer)
        Try
            form.IncidentImporterName()
            Assert.True(form.PicIncidentImporter1.Visible)
            watcher.CloseForms.Add("frmBryx_Importer")
            Click(form, "PicIncidentImporter1_Click")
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
            Dim number = CStr(form.IncidentNumberNumericUpDown.Value)
            Dim printed As New Dictionary(Of String, String)
            For Each viewer In {"frmIncidentReportViewer", "frmRipAndRunReportViewer"}
                watcher.OnShown(viewer) = Sub(f)
                                              Dim rv = CType(f.Controls.Find("ReportViewer1", True)(0), Microsoft.Reporting.WinForms.ReportViewer)
                                              printed(f.GetType().Name) = String.Join(vbLf, rv.RenderedLines)
                                              f.Close()
                                          End Sub
            Next
            Click(form, "PicPrint_Click")
            Click(form, "PicPrintRipAndRun_Click")
            For Each viewer In {"frmIncidentReportViewer", "frmRipAndRunReportViewer"}
                Assert.Contains("STRUCTURE FIRE", printed(viewer))
                Assert.Contains(number, printed(viewer))
            Next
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
            Dim lists = New (Handler As String, Editor As Form, Source As String, Column As String, Box As ComboBox)() {
                ("PicEditDispatchInformationList_Click", Data_Demon.My.MyProject.Forms.frmDispatchInformationList, "IncidentDescriptionListBindingSource", "IncidentDescription", form.NatureComboBox),
                ("PicEditSupplementalLocationList_Click", Data_Demon.My.MyProject.Forms.frmSupplementalLocationList, "SupplementalLocationListBindingSource", "SupplementalLocation", form.SupplementalLocationComboBox),
                ("PicEditStreetList_Click", Data_Demon.My.MyProject.Forms.frmStreetNameList, "StreetNameListBindingSource", "StreetName", form.Street_NameComboBox)}
            For Each l In lists
                Click(form, l.Handler)
                Dim editor = l.Editor
                Assert.True(editor.Visible)
                Click(editor, "PicAdd_Click")
                Dim bs = CType(editor.GetType().GetProperty(l.Source, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(editor), BindingSource)
                Dim idBox = CType(editor.Controls.Find("Customers_CustomerIDTextBox", True)(0), TextBox)
                Type(idBox, idBox.Text)
                CType(bs.Current, DataRowView)(l.Column) = "NEW " & l.Column
                Click(editor, "PicSave_Click")
                Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM " & l.Source.Replace("BindingSource", "") & " WHERE Customers_CustomerID = @p0 AND " & l.Column & " = @p1", customer, "NEW " & l.Column)))
                editor.Close()
                Application.DoEvents()
                Assert.Contains("NEW " & l.Column, l.Box.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                Assert.True(form.Enabled)
            Next
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub
End Class
