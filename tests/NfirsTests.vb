Imports System.IO
Imports System.Reflection

'NFIRS incident reports: frmIncidents as the Incidents tile opens it for an NFIRS department, and
'the forms it opens, behind the licence check.
Public Class NfirsTests
    Implements IDisposable

    ''' <summary>
    ''' Type names, not titles, of the forms these tests may open. Dispose matches each open form's
    ''' GetType().Name against this list, so a form whose class is not listed stays open after a
    ''' failed test and can reach the next one.
    ''' </summary>
    Private Shared ReadOnly AreaForms As String() = {"frmIncidents", "frmNFIRSExporter", "frmEditIncidentNumber", "frmFirefighterCasualties", "frmCivilianCasualties",
        "frmAddIncidentAttendanceOldSchool", "frmIncidentReportViewer", "frmErie_Importer", "frmNERIS_Incidents"}

    ''' <summary>
    ''' Opens the incident screen for the given customer. After one message pump it calls the three
    ''' loaders directly, so the returned form already has its station and incident list without
    ''' waiting on the form's own timers. It returns the My.Forms default instance, so calling it
    ''' again after that form is closed gives a new form, which the reopen tests rely on.
    ''' </summary>
    Private Function OpenIncidents(customer As Integer) As Data_Demon.frmIncidents
        Db.BehindLicence(customer)
        ' Both login flags are set before Show, so any code that showing the form runs already
        ' sees them true.
        Data_Demon.My.MyProject.Forms.frmLogin.IncidentsButtonEdit = True
        Data_Demon.My.MyProject.Forms.frmLogin.SendIncidentReports = True
        Dim f = Data_Demon.My.MyProject.Forms.frmIncidents
        f.Show()
        ' Lets the messages queued by Show, such as Load, run before the loaders below are called.
        Application.DoEvents()
        f.IncidentImporterName()
        f.LoadStation()
        f.LoadIncidentList()
        Return f
    End Function

    ''' <summary>
    ''' Runs a private instance event handler by name, with the target itself as sender and
    ''' EventArgs.Empty. A misspelt name makes GetMethod return Nothing and the call throw
    ''' NullReferenceException. An overloaded name throws AmbiguousMatchException.
    ''' </summary>
    Private Shared Sub Invoke(target As Object, method As String)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {target, EventArgs.Empty})
    End Sub

    'A new incident through the Add picture; returns its IncidentID.
    Private Shared Function AddIncident(f As Data_Demon.frmIncidents, customer As Integer) As Integer
        ' The click is pumped so the add can finish. The new incident is then the customer's
        ' highest IncidentID, which holds because each test works on its own new customer.
        StationUi.Click(f.PicAdd)
        Application.DoEvents()
        Return CInt(Db.Scalar("SELECT MAX(IncidentID) FROM Incidents WHERE Customers_CustomerID = @p0", customer))
    End Function

    'Closes what a failed test may have left open, so the next test gets new forms.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied with ToList first, because closing a form removes it from
        ' Application.OpenForms, and changing a collection while enumerating it throws.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If AreaForms.Contains(f.GetType().Name) Then f.Close()
        Next
        ' Handles the close messages of the forms just closed before the next test begins.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AddPickCodesSaveAndDelete()
        ' A new customer per test keeps every count and MAX query below, each filtered by
        ' Customers_CustomerID, free of other tests' rows.
        Dim customer = Db.NewCustomer()
        Dim f = OpenIncidents(customer)
        Using watcher As New DialogWatcher()
            ' Every dialog the watcher catches is answered Yes, so confirmations raised by the add
            ' and the delete go ahead instead of blocking.
            watcher.Answer = DialogResult.Yes
            Invoke(f, "PicAdd_Click")
            Application.DoEvents()
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM Incidents WHERE Customers_CustomerID = @p0", customer)))
            ' The first incident of a new customer is numbered with the two-digit year followed by
            ' 00001, so in 2024 the box shows 2400001.
            Assert.Equal(Now.ToString("yy") & "00001", f.IncidentNFIRSTextBox.Text)

            'Code from the tree and from the code search.
            Assert.Equal("111 Structure fire", PickFromTree(f.IncidentTypeTreeViewButton, "frmIncidentTypeTree"))
            ' The tree pick writes its code into the incident type box as well as returning it.
            Assert.Equal("111 Structure fire", f.IncidentTypeComboBox.Text)
            'The heat source's search button opens the code search; the pick closes it (without pumping: it disposes itself).
            Using shown As New WhenShown("frmFindNfirs",
                    Sub(d)
                        Dim find = CType(d, Data_Demon.frmFindNfirs)
                        ' Setting Text raises no key event, so the keyup handler is invoked by
                        ' hand to run the search. Selecting the first result is then the pick.
                        find.SearchCriteriaTextBox.Text = "candle"
                        Invoke(find, "SearchCriteriaTextBox_keyup")
                        find.ResultListBox.SelectedIndex = 0
                    End Sub)
                StationUi.Click(f.SearchHeatSource)
                Assert.Null(shown.Failure)
            End Using
            ' Only the code prefix of the first match is checked, so the rest of the entry's text
            ' can change without failing the test.
            Assert.StartsWith("66", f.Heat_SourceComboBox.Text)

            f.Street_NameComboBox.Text = "MAIN"
            f.SmokeRadioButton.Checked = True
            ' Save writes the typed street name and the picked type to the row, as the two queries
            ' below read back.
            Invoke(f, "PicSave_Click")
            Assert.Equal("111 Structure fire", CStr(Db.Scalar("SELECT IncidentTypeNFIRS FROM Incidents WHERE Customers_CustomerID = @p0", customer)))
            Assert.Equal("MAIN", CStr(Db.Scalar("SELECT LocStreetName FROM Incidents WHERE Customers_CustomerID = @p0", customer)))

            ' With the watcher answering Yes, delete removes the incident and the customer's count
            ' goes from one to zero.
            Invoke(f, "PicDelete_Click")
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Incidents WHERE Customers_CustomerID = @p0", customer)))
        End Using
        ' Closing here leaves no frmIncidents open for the next test. A failure before this line
        ' is left to Dispose.
        f.Close()
    End Sub

    'Picks the first code of a code tree that the button opens (a blue node; headers are black) and returns it.
    'The tree closes and disposes itself on the pick, so the pick is made without pumping.
    Private Shared Function PickFromTree(button As Control, treeForm As String) As String
        ' Filled inside the callback, which runs while the click below is in progress, and read
        ' after the Using ends.
        Dim picked As String = Nothing
        Using shown As New WhenShown(treeForm,
                Sub(d)
                    Dim tree = d.Controls.Cast(Of Control).OfType(Of TreeView).Single()
                    Dim nodes = tree.Nodes
                    Dim node As TreeNode = Nothing
                    ' Starting from Nothing forces one pass. Each pass takes the first child and
                    ' goes one level down, so the pick is the first blue node on the leftmost
                    ' path. If that path has no blue node, indexing an empty collection throws.
                    While node Is Nothing OrElse node.ForeColor <> Drawing.Color.Blue
                        node = nodes(0)
                        nodes = node.Nodes
                    End While
                    picked = node.Text
                    ' Setting SelectedNode is what the tree form takes as the pick; nothing is
                    ' clicked.
                    tree.SelectedNode = node
                End Sub)
            StationUi.Click(button)
            ' Problems inside the callback are recorded rather than thrown during the click, so
            ' they are checked here.
            Assert.Null(shown.Failure)
        End Using
        Return picked
    End Function

    'Transport (34) is a code of the EMS & Transport group in both action-taken trees, next to ALS (33): picked
    'there, it is the incident's primary or additional action taken.
    <Fact>
    Public Sub TransportIsPickedFromTheEmsGroupOfBothActionTakenTrees()
        Dim customer = Db.NewCustomer()
        Dim f = OpenIncidents(customer)
        Using watcher As New DialogWatcher()
            watcher.Answer = DialogResult.Yes
            Invoke(f, "PicAdd_Click")
            Application.DoEvents()
            ' The primary tree fills the primary action box.
            PickTransport(f.PrimaryActionTakenTreeViewButton, "frmActionTakenTreePrimary")
            Assert.Equal("34 Transport person", f.Primary_Action_TakenComboBox.Text)
            ' The secondary tree fills the first additional action box rather than the primary
            ' one.
            PickTransport(f.SecondaryActionTakenTreeViewButton, "frmActionTakenTreeSecondary")
            Assert.Equal("34 Transport person", f.Additional_Action_Taken1ComboBox.Text)
        End Using
        f.Close()
    End Sub

    'Opens the EMS & Transport group of the tree that the button opens and clicks "34 Transport person" in it.
    Private Shared Sub PickTransport(button As Control, treeForm As String)
        Using shown As New WhenShown(treeForm,
                Sub(d)
                    Dim tree = d.Controls.Cast(Of Control).OfType(Of TreeView).Single()
                    ' Single throws when the group is missing or appears twice, so a renamed or
                    ' duplicated group fails the test instead of picking something else.
                    Dim ems = tree.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "EMS & Transport")
                    ems.Expand()
                    ' Selecting the child under the expanded group is the pick. Single again
                    ' requires exactly one node with that text.
                    tree.SelectedNode = ems.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "34 Transport person")
                    If d.Visible Then d.Close() 'a pick that is not taken leaves the tree open: closed, so the test can't hang
                End Sub)
            StationUi.Click(button)
            Assert.Null(shown.Failure)
        End Using
    End Sub

    'The fire, structure, equipment and mobile-property parts, filled from the code trees and the option buttons,
    'are saved and come back when the incident is reopened.
    <Fact>
    Public Sub FireStructureEquipmentAndMobilePropertyPartsSaveAndReopen()
        Dim customer = Db.NewCustomer()
        Dim f = OpenIncidents(customer)
        ' Keys are Incidents column names and values are the picked codes. Keys and Values
        ' enumerate in the same order, so the SELECT column list and the expected string below
        ' line up.
        Dim picked As New Dictionary(Of String, String)
        Using watcher As New DialogWatcher()
            Dim id = AddIncident(f, customer)
            'The user opens the parts' tabs.
            For Each page As TabPage In f.IncidentsTabControl.TabPages
                f.IncidentsTabControl.SelectedTab = page
                ' Each tab is selected and pumped in turn, so every page has been shown before its
                ' controls are set.
                Application.DoEvents()
            Next
            'Detector present, heat, battery powered, failed to operate because the battery was dead; mobile property
            'involved in ignition and burned (which shows the mobile property details).
            Dim options = Function(g As Data_Demon.frmIncidents) {g.DetectorPresentRadioButton, g.HeatRadioButton, g.BatteryRadioButton, g.FailedtoOperateRadioButton, g.BattDeadRadioButton, g.CausedIgnitionRadioButton}
            ' The buttons come from a function of the form rather than a fixed array, so after the
            ' reopen below options(f) yields the new form's buttons.
            For Each choice In options(f)
                choice.Checked = True
                Application.DoEvents()
            Next
            picked("AreaOfFireOrigin") = PickFromTree(f.FireOriginTreeViewButton, "frmFireOriginTree")
            picked("HeatSource") = PickFromTree(f.HeatSourceTreeViewButton, "frmHeatSourceTree")
            picked("ItemFirstIgnited") = PickFromTree(f.ItemFirstIgnitedTreeViewButton, "frmItemFirstIgnitedTree")
            picked("TypeOfMateialFirstIgnited") = PickFromTree(f.TypeOfMatFirstIgnitedTreeViewButton, "frmTypeOfMaterialFirstIgnitedTree")
            picked("ContributingFactors") = PickFromTree(f.ContubutingFactorsTreeViewButton, "frmContributingFactorsTree")
            picked("FireSuppressionFactors") = PickFromTree(f.FireSuppressionFactorsTreeViewButton, "frmFireSuppressionFactorsTree")
            picked("EquipmentInvolved") = PickFromTree(f.EquipmentInvolvedTreeButton, "frmEquipmentInvolvedTree")
            picked("PropertyUse") = PickFromTree(f.PropertyUseTreeButton, "frmPropertyUseTree")
            picked("MobilePropertyType") = PickFromTree(f.MobilePropertyTypeTreeButton, "frmMobilePropertyTypeTree")
            f.Structure_TypeComboBox.Text = "1 Enclosed building"
            f.Equipment_Power_SourceComboBox.Text = "21 Natural gas"
            f.Mobile_Property_MakeComboBox.Text = "FO Ford"
            StationUi.Click(f.PicSave)
            Dim columns = String.Join(", ", picked.Keys)
            ' CONCAT_WS skips NULLs, so a column left empty would shift the later values instead
            ' of leaving a gap. The last six values follow the six option buttons in order:
            ' DetectorPresent 1, DetectorType 2, DetectorPower 1, DetectorOperation 3,
            ' DetectorFailure 6, MobilePropertyInvolved 3.
            Assert.Equal(String.Join("|", picked.Values) & "|1 Enclosed building|21 Natural gas|FO Ford|1|2|1|3|6|3",
                         CStr(Db.Scalar("SELECT CONCAT_WS('|', " & columns & ", StructureType, EquipmentPowerSource, MobilePropertyMake, DetectorPresent, DetectorType, DetectorPower, DetectorOperation, DetectorFailure, MobilePropertyInvolved) FROM Incidents WHERE IncidentID = @p0", id)))
            f.Close()
            Application.DoEvents()

            ' The closed form's default instance is gone, so this opens a new frmIncidents that
            ' must load everything from the database.
            f = OpenIncidents(customer)
            Dim grid = f.IncidentListDataGridView
            ' The row is only picked once the list holds exactly this incident and the grid is
            ' enabled. PumpUntil keeps pumping up to its limit, and the assert fails if the
            ' condition never holds.
            Assert.True(DialogWatcher.PumpUntil(Function() grid.Rows.Count = 1 AndAlso grid.Enabled, 10))
            ' WinForms refuses to make a cell in a hidden column current, so the first visible
            ' column is used.
            grid.CurrentCell = grid.Rows(0).Cells(grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index)
            ' Waits until picking the row has loaded that incident into the form, shown by its ID
            ' in the ID box.
            Assert.True(DialogWatcher.PumpUntil(Function() f.IncidentIDTextBox.Text = CStr(id), 10))
            Assert.Equal(String.Join("|", picked.Values) & "|1 Enclosed building|21 Natural gas|FO Ford",
                         String.Join("|", {f.Area_of_Fire_OriginComboBox, f.Heat_SourceComboBox, f.Item_First_IgnitedComboBox, f.Type_of_Material_First_IgnitedComboBox,
                                           f.Contributing_FactorsComboBox, f.Fire_Suppression_FactorsComboBox, f.Equipment_InvolvedComboBox, f.Property_UseComboBox,
                                           f.Mobile_Property_TypeComboBox, f.Structure_TypeComboBox, f.Equipment_Power_SourceComboBox, f.Mobile_Property_MakeComboBox}.Select(Function(c) c.Text)))
            ' The same six buttons, now taken from the new form, must all be checked. Each
            ' button's Name is the failure message.
            Assert.All(options(f), Sub(r) Assert.True(r.Checked, r.Name))
        End Using
        f.Close()
    End Sub

    'The Incidents tile opens frmIncidents for a department whose importer writes NFIRS incidents, and its
    'importer picture opens that importer; the incident form waits, disabled, until the importer closes.
    <Fact>
    Public Sub TheTileOpensTheNfirsFormAndItsImporterPictureOpensTheNamedImporter()
        StationUi.InstallMailBee()
        Dim customer = Db.NewCustomer()
        ' The customer's importer name is the importer form's class name, which the picture later
        ' opens.
        Db.Exec("UPDATE Customers SET ImporterName = 'frmErie_Importer' WHERE CustomerID = @p0", customer)
        Db.BehindLicence(customer)
        Data_Demon.My.MyProject.Forms.frmLogin.IncidentsButtonEdit = True
        ' Assigning Nothing disposes the default main menu, so the next access creates a new one
        ' for this customer.
        Data_Demon.My.MyProject.Forms.frmMainMenu = Nothing
        ' These are set inside the callback and asserted together after the Using, so one failure
        ' message shows all four results.
        Dim pictureShown = False, importerShown = False, disabledMeanwhile = False, enabledAfter = False
        Using watcher As New DialogWatcher(), shown As New WhenShown("frmIncidents",
                Sub(f)
                    Dim incidents = CType(f, Data_Demon.frmIncidents)
                    'The form's load timer reads the importer name and shows the picture.
                    pictureShown = DialogWatcher.PumpUntil(Function() incidents.PriDispatchCounty <> "", 10) AndAlso incidents.PicIncidentImporter1.Visible
                    StationUi.Click(incidents.PicIncidentImporter1)
                    ' The importer is looked up by type among the open forms right after the
                    ' picture's click returns.
                    Dim importer = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) TypeOf x Is Data_Demon.frmErie_Importer)
                    importerShown = importer IsNot Nothing AndAlso importer.Visible
                    ' Read while the importer is still open, so it records the incident form's
                    ' state during the import.
                    disabledMeanwhile = Not incidents.Enabled
                    If importer IsNot Nothing Then importer.Close()
                    ' Read straight after the importer closes, so it records whether that close
                    ' enabled the incident form again.
                    enabledAfter = incidents.Enabled
                    ' The callback closes the incident form itself so that the tile click below
                    ' can return.
                    incidents.Close()
                End Sub)
            StationUi.Click(Data_Demon.My.MyProject.Forms.frmMainMenu.PicIncidents)
            ' The callback must have completed without an exception, and the watcher must have
            ' recorded nothing along the way.
            Assert.True(shown.Done)
            Assert.Null(shown.Failure)
            Assert.Empty(watcher.Seen)
        End Using
        Assert.Equal("shown True, importer True, disabled True, enabled after True",
                     String.Format("shown {0}, importer {1}, disabled {2}, enabled after {3}", pictureShown, importerShown, disabledMeanwhile, enabledAfter))
    End Sub

    'The importer name decides the form: a NERIS importer or none gives frmNERIS_Incidents, a Connector frmIncidents.
    <Theory>
    <InlineData("", "frmNERIS_Incidents")>
    <InlineData("frmBryx_Importer", "frmNERIS_Incidents")>
    <InlineData("County Connector", "frmIncidents")>
    Public Sub TheTileChoosesTheIncidentFormByTheImporterName(importerName As String, expected As String)
        Dim customer = Db.NewCustomer()
        ' The name is passed as a parameter, so the empty string is stored as it stands.
        Db.Exec("UPDATE Customers SET ImporterName = @p0 WHERE CustomerID = @p1", importerName, customer)
        Db.BehindLicence(customer)
        Data_Demon.My.MyProject.Forms.frmMainMenu = Nothing
        ' This watcher is given the two form names. After the click, Seen must hold the expected
        ' one and not the other.
        Using watcher As New DialogWatcher("frmIncidents", "frmNERIS_Incidents")
            StationUi.Click(Data_Demon.My.MyProject.Forms.frmMainMenu.PicIncidents)
            Assert.Contains(expected, watcher.Seen)
            ' The form that must not appear is found by flipping the expected one, since only
            ' these two are possible.
            Assert.DoesNotContain(If(expected = "frmIncidents", "frmNERIS_Incidents", "frmIncidents"), watcher.Seen)
        End Using
    End Sub

    'Renumber: the offered next number, then a number typed in by hand (a year-26 number too).
    <Fact>
    Public Sub RenumberTakesTheOfferedNumberOrOneTypedIn()
        Dim customer = Db.NewCustomer()
        Dim f = OpenIncidents(customer)
        Using watcher As New DialogWatcher()
            Dim id = AddIncident(f, customer)
            Dim yy = Now.ToString("yy")
            ' The callback accepts the offered number with Yes.
            Using shown As New WhenShown("frmEditIncidentNumber", Sub(d) StationUi.Click(CType(d, Data_Demon.frmEditIncidentNumber).YesButton))
                StationUi.Click(f.PicEditIncidentNumber)
            End Using
            ' After the add, the incident holds the year's 00001, so the offered next number is
            ' 00002, for example 2400002 in 2024.
            Assert.Equal(CInt(yy & "00002"), CInt(Db.Scalar("SELECT IncidentNFIRS FROM Incidents WHERE IncidentID = @p0", id)))
            Using shown As New WhenShown("frmEditIncidentNumber",
                    Sub(d)
                        Dim edit = CType(d, Data_Demon.frmEditIncidentNumber)
                        ' No declines the offer so a number can be typed in instead.
                        StationUi.Click(edit.NoButton)
                        ' Setting Value outside the box's Minimum and Maximum throws, so a
                        ' year-prefixed number such as 2400042 must fit its range.
                        edit.IncidentNumberNumericUpDown.Value = CInt(yy & "00042")
                        StationUi.Click(edit.SaveButton)
                    End Sub)
                StationUi.Click(f.PicEditIncidentNumber)
                Assert.Null(shown.Failure)
            End Using
            Assert.Equal(CInt(yy & "00042"), CInt(Db.Scalar("SELECT IncidentNFIRS FROM Incidents WHERE IncidentID = @p0", id)))
            ' Neither renumbering raised anything the watcher caught.
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    'Error check of an incomplete incident: the form marks the missing fields, the exporter lists the errors and
    'does not mark the incident checked.
    <Fact>
    Public Sub ErrorCheckOfAnIncompleteIncidentMarksTheMissingFields()
        StationUi.InstallMailBee()
        Dim customer = Db.NewCustomer()
        Dim f = OpenIncidents(customer)
        Using watcher As New DialogWatcher()
            Dim id = AddIncident(f, customer)
            ' The form's own check marks each blank required field with its ErrorProvider message.
            ' The number box has none because the add already numbered the incident.
            StationUi.Click(f.PicCheckErrors)
            Assert.Equal("Street name can not be blank", f.ErrorProvider1.GetError(f.Street_NameComboBox))
            Assert.Equal("Incident type can not be blank", f.ErrorProvider1.GetError(f.IncidentTypeComboBox))
            Assert.Equal("", f.ErrorProvider1.GetError(f.IncidentNFIRSTextBox))
            Dim exporter = Data_Demon.My.MyProject.Forms.frmNFIRSExporter
            ' The exporter's own check fills its error list, and the three texts below must be
            ' among its lines.
            StationUi.Click(exporter.PicCheckErrors)
            Dim errors = StationUi.Items(exporter.ErrorListBox)
            Assert.Contains("ERROR...INVALID INCIDENT TYPE", errors)
            Assert.Contains("ERROR...STREET NAME CAN NOT BE BLANK", errors)
            Assert.Contains("ERROR...INVALID OFFICER IN CHARGE", errors)
            ' Adding 0 in the query makes MySQL return a number, which CLng reads. It must still
            ' be 0 while errors remain.
            Assert.Equal(0L, CLng(Db.Scalar("SELECT ErrorChecked + 0 FROM Incidents WHERE IncidentID = @p0", id)))
            exporter.Close()
        End Using
    End Sub

    'Times across a month's end count from the dispatch: dispatched 23:50 on Jan 31, on scene 00:30 on Feb 1 is
    '40 minutes and warned of; closed 02:00 on Feb 2 is more than 24 hours and warned of.
    <Fact>
    Public Sub ErrorCheckWarnsOfLateArrivalAndLongDurationAcrossAMonthsEnd()
        StationUi.InstallMailBee()
        Dim customer = Db.NewCustomer()
        Dim f = OpenIncidents(customer)
        Using watcher As New DialogWatcher()
            AddIncident(f, customer)
            ' Times are typed and dates set separately. Taken together, 23:50 on Jan 31 to 02:00
            ' on Feb 2 spans 26 hours 10 minutes.
            StationUi.Type(f.DispatchTime, "23:50")
            StationUi.Type(f.OnSceneTime, "00:30")
            StationUi.Type(f.CloseTime, "02:00")
            f.DispatchDate.Value = New Date(2024, 1, 31)
            f.OnSceneDate.Value = New Date(2024, 2, 1)
            f.CloseDate.Value = New Date(2024, 2, 2)
            StationUi.Click(f.PicCheckErrors)
            ' StartsWith lets the warning text continue past these words.
            Assert.StartsWith("WARNING onscene time is greater than 20 minutes", f.WarningProvider1.GetError(f.OnSceneTime))
            Assert.StartsWith("WARNING incident duration is greater than 24 hours", f.WarningProvider1.GetError(f.CloseTime))
            Data_Demon.My.MyProject.Forms.frmNFIRSExporter.Close()
        End Using
    End Sub

    'A complete incident, aid given to another department's incident at a place where no detector was present, is
    'checked (its flat file stored), then the month's file is written and mailed to the state's address through the
    'local SMTP server; the incident is marked sent.
    <Fact>
    Public Sub ExportWritesTheFlatFileAndMailsItToTheState()
        StationUi.InstallMailBee()
        ' The folder is emptied first, so the single file asserted after sending is the one this
        ' send wrote.
        Dim nfirsDir = Path.Combine(Application.StartupPath, "NFIRS")
        Directory.CreateDirectory(nfirsDir)
        For Each old In Directory.GetFiles(nfirsDir)
            File.Delete(old)
        Next
        Dim customer = Db.NewCustomer()
        ' Points the customer's station at the local SMTP server on the port MailServers listens
        ' on, with a sender address and password for the send.
        Db.Exec("UPDATE FireStation SET smtpServerName = '127.0.0.1', smtpPortNumber = @p0, MyEmailAddress = 'chief@station.example', MyEmailPassword = 'pw' WHERE Customers_CustomerID = @p1", MailServers.SmtpPort, customer)
        ' The two-digit year plus 00007, for example 2400007 in 2024, so the row's number belongs
        ' to the current year.
        Dim number = CInt(Now.ToString("yy") & "00007")
        ' Every date column gets today (@p2). Dispatch is 14:00, on scene 14:10 and close 15:00,
        ' so on-scene time is 10 minutes and duration one hour, and neither time warning applies.
        Db.Exec("INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, State, TransactionType, MutualAidType, ThierFDIDNumber, MutualAidThierState, ThierIncidentNumber, DetectorPresent, DispatchDateNFIRS, DispatchTimeNFIRS, EnrouteDateNFIRS, EnrouteTimeNFIRS, " &
                "OnSceneDateNFIRS, OnsceneTimeNFIRS, CloseDateNFIRS, CloseTimeNFIRS, AthorizationDate, OfficerInCharge, OfficerFilingReport, IncidentTypeNFIRS, PrimaryActionTaken, " &
                "Direction, LocNumberPost, LocStreetName, LocStreetType, City, ZipCode, MyFDIDNumber, MyState, LosapPoints, ErrorChecked, SentToNFIRS) VALUES (@p0, @p1, 'NY', 0, 3, '54321', 'NY', '2600123', 0, @p2, '1400', @p2, '1402', @p2, '1410', @p2, '1500', @p2, " &
                "'SMITH', 'JONES', '311 Medical assist, assist EMS crew', '32 Provide basic life support (BLS)', 1, '12', 'MAIN', 'ST', 'TOWN', '12345', '12345', 'NY', 1, 0, 0)", customer, number, Today)
        Dim f = OpenIncidents(customer)
        Using servers As New MailServers(), watcher As New DialogWatcher()
            'The user picks the incident in the list.
            Dim grid = f.IncidentListDataGridView
            Assert.True(DialogWatcher.PumpUntil(Function() grid.Rows.Count = 1 AndAlso grid.Enabled, 10))
            ' As in the reopen test, the single row is picked only once the grid is filled and
            ' enabled, and in a visible column.
            grid.CurrentCell = grid.Rows(0).Cells(grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index)
            Assert.True(DialogWatcher.PumpUntil(Function() f.IncidentNFIRSTextBox.Text = CStr(number), 10))
            StationUi.Click(f.PicCheckErrors)
            Dim exporter = Data_Demon.My.MyProject.Forms.frmNFIRSExporter
            Assert.Equal("ofpc.nfirs5@dhses.ny.gov", exporter.lblEmailAddress.Text)
            StationUi.Click(exporter.PicCheckErrors)
            ' An empty error list is the clean check that the stored flat file and ErrorChecked
            ' below depend on.
            Assert.Equal("", StationUi.Items(exporter.ErrorListBox))
            ' The check stores the incident's flat file on the row. The fragments below tie its
            ' fields to the inserted values.
            Dim flat = CStr(Db.Scalar("SELECT FlatFileNFIRS FROM Incidents WHERE Customers_CustomerID = @p0", customer))
            ' Department 12345 and NY come from MyFDIDNumber and MyState, then today in yyyyMMdd,
            ' then the incident number.
            Assert.Contains("12345^NY^" & Today.ToString("yyyyMMdd") & "^" & number & "^000^1000^", flat)
            ' The street address from the row: number 12, MAIN, ST, TOWN, NY and zip 12345.
            Assert.Contains("^000^1010^^^1^12^^MAIN^ST^^^TOWN^NY^12345^", flat)
            ' The other department's FDID, state and incident number come from the mutual-aid
            ' columns.
            Assert.Contains("^000^1020^^54321^NY^2600123^", flat)
            'No deaths or injuries, the detector did not alert (2), no hazardous materials, property use none.
            Assert.Contains("^0^0^0^0^2^^NN^NNN^", flat)
            Assert.Equal(1L, CLng(Db.Scalar("SELECT ErrorChecked + 0 FROM Incidents WHERE Customers_CustomerID = @p0", customer)))

            ' Send writes the month's file into the NFIRS folder and mails it.
            StationUi.Click(exporter.PicSend)
            Dim written = Directory.GetFiles(nfirsDir)
            Assert.Single(written)
            ' The file name starts with the state and FDID, followed by a space.
            Assert.StartsWith("NY12345 ", Path.GetFileName(written(0)))
            ' The file is a caret line, a fixed second line, then the stored flat file
            ' upper-cased. CRLF becomes LF on both sides, so only content is compared.
            Assert.Equal("^" & vbLf & "QQUPMWVHWY^WQSTA^" & vbLf & flat.ToUpper().Replace(vbCrLf, vbLf) & vbLf, File.ReadAllText(written(0)).Replace(vbCrLf, vbLf))
            ' Two messages must reach the local server. The one with subject NFIRS is the one
            ' examined below.
            Assert.True(DialogWatcher.PumpUntil(Function() servers.Delivered() = 2, 10))
            ' Delivered mail lands in the Maildir's new folder, and each file there is loaded as a
            ' MimeMessage.
            Dim mail = Directory.GetFiles(Path.Combine(servers.Dir, "home", "Maildir", "new")).Select(Function(m) MimeKit.MimeMessage.Load(m)).First(Function(m) m.Subject = "NFIRS")
            Assert.Equal("ofpc.nfirs5@dhses.ny.gov", mail.To.Mailboxes.Single().Address)
            Dim attachment = CType(mail.Attachments.Single(), MimeKit.MimePart)
            ' The attachment carries the written file's name.
            Assert.Equal(Path.GetFileName(written(0)), attachment.FileName)
            Using content As New MemoryStream()
                ' The attachment is decoded from its transfer encoding before its text is read as
                ' ASCII.
                attachment.Content.DecodeTo(content)
                ' Only the flat file's first line, upper-cased, is required to appear in the
                ' attachment.
                Assert.Contains(flat.ToUpper().Split({vbCrLf}, StringSplitOptions.None)(0), Text.Encoding.ASCII.GetString(content.ToArray()))
            End Using
            ' A successful send marks the incident sent.
            Assert.Equal(1L, CLng(Db.Scalar("SELECT SentToNFIRS + 0 FROM Incidents WHERE Customers_CustomerID = @p0", customer)))
            exporter.Close()
        End Using
    End Sub

    'Firefighter and civilian casualties of the incident, from the casualties tab's buttons.
    <Fact>
    Public Sub CasualtiesAreAddedToTheIncident()
        Dim customer = Db.NewCustomer()
        ' Member 7 exists so the firefighter casualty form has that ID to accept.
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '7', 'ADAMS', 'AMY', 'ACTIVE')", customer)
        Dim f = OpenIncidents(customer)
        Using watcher As New DialogWatcher()
            Dim id = AddIncident(f, customer)
            StationUi.Click(f.EditFirefighterCasualtiesButton)
            Dim ff = Data_Demon.My.MyProject.Forms.frmFirefighterCasualties
            ff.IDNumberComboBox.Text = "7"
            ff.F_GenderComboBox.Text = "1 Male"
            ff.F_SeverityComboBox.Text = "2 Minor"
            StationUi.Click(ff.PicSave)
            ff.Close()
            StationUi.Click(f.EditCivilianCasualtiesButton)
            Dim civ = Data_Demon.My.MyProject.Forms.frmCivilianCasualties
            civ.C_Last_NameTextBox.Text = "DOE"
            civ.C_First_NameTextBox.Text = "JOHN"
            'where the casualty was when injured is an area code, as the area of fire origin
            civ.C_Specific_LocationComboBox.SelectedItem = civ.C_Specific_LocationComboBox.Items.Cast(Of String).First(Function(i) i.StartsWith("21 Bedroom"))
            StationUi.Click(civ.PicSAve)
            civ.Close()
            ' Joined with " / " so a failure shows every message the two casualty forms raised.
            Assert.Equal("", String.Join(" / ", watcher.Seen))
            ' Each casualty is numbered 1 within the incident, and the firefighter row holds the
            ' incident number shown on the form.
            Assert.Equal("7|1 Male|2 Minor|1|" & f.IncidentNFIRSTextBox.Text, CStr(Db.Scalar("SELECT CONCAT_WS('|', IDNumber, Gender, Severity, CasualtyNumber, IncidentNFIRS) FROM FireServiceCasualty WHERE Customers_CustomerID = @p0 AND Incidents_IncidentID = @p1", customer, id)))
            ' LEFT(...,2) keeps only the area code, 21, of the picked location text.
            Assert.Equal("DOE|JOHN|1|21", CStr(Db.Scalar("SELECT CONCAT_WS('|', LastName, FirstName, CasualtyNumber, LEFT(SpecificLocation, 2)) FROM CivillianFireCasualty WHERE Customers_CustomerID = @p0 AND Incidents_IncidentID = @p1", customer, id)))
        End Using
    End Sub

    'Attendance: a listed member is added to the incident (once), and an ID that is not listed is refused.
    <Fact>
    Public Sub AttendanceIsRecordedForListedMembersOnly()
        Dim customer = Db.NewCustomer()
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '7', 'ADAMS', 'AMY', 'ACTIVE')", customer)
        Dim f = OpenIncidents(customer)
        Using watcher As New DialogWatcher()
            Dim id = AddIncident(f, customer)
            Using shown As New WhenShown("frmAddIncidentAttendanceOldSchool",
                    Sub(d)
                        Dim add = CType(d, Data_Demon.frmAddIncidentAttendanceOldSchool)
                        ' Member 7 is entered twice and 99, an ID with no member row, once. Each
                        ' goes through Add More on unit E1.
                        For Each member In {"7", "7", "99"}
                            add.ID_NumberComboBox.Text = member
                            add.ApparatusComboBox.Text = "E1"
                            StationUi.Click(add.AddMoreButton)
                        Next
                        add.Close()
                    End Sub)
                StationUi.Click(f.PicAddAttendance1)
                Assert.Null(shown.Failure)
            End Using
            ' Only one row, for member 7, exists, so the repeated add stored nothing new.
            Assert.Equal("7|E1", CStr(Db.Scalar("SELECT GROUP_CONCAT(CONCAT_WS('|', IdNumber, ApparatusName)) FROM IncidentAttendance WHERE Customers_CustomerID = @p0 AND Incidents_IncidentID = @p1", customer, id)))
            Assert.Equal("1", f.TotalAttendanceValueLabel.Text)
            ' Exactly one message mentions the member list: the refusal of 99, not the repeat of
            ' 7.
            Assert.Single(watcher.Seen, Function(m) m.Contains("limited to the members listed"))
        End Using
    End Sub

    'Print saves the incident shown and prints it from its own record, with its attendance; the form's cursor is back afterwards.
    <Fact>
    Public Sub PrintSavesAndPrintsTheIncidentShown()
        Dim customer = Db.NewCustomer()
        ' The number 2600042 is fixed rather than built from the year, so its printed form is
        ' known in advance.
        Db.Exec("INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, DispatchDateNFIRS, LocStreetName) VALUES (@p0, '2600042', CURDATE(), 'OAK')", customer)
        Dim id = CInt(Db.Scalar("SELECT MAX(IncidentID) FROM Incidents WHERE Customers_CustomerID = @p0", customer))
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '7', 'ADAMS', 'AMY', 'ACTIVE')", customer)
        ' The attendance row takes the customer's highest MemberID, the member just inserted, on
        ' unit E9.
        Db.Exec("INSERT INTO IncidentAttendance (Customers_CustomerID, Incidents_IncidentID, MemberInformation_MemberID, IdNumber, ApparatusName) SELECT @p0, @p1, MAX(MemberID), '7', 'E9' FROM MemberInformation WHERE Customers_CustomerID = @p0", customer, id)
        Dim f = OpenIncidents(customer)
        ' Waits until both load timers have stopped, so a late load cannot overwrite the street
        ' typed below.
        Assert.True(DialogWatcher.PumpUntil(Function() Not f.LoadTimer.Enabled AndAlso Not f.LoadTimer1.Enabled, 10))
        Dim printed As String = Nothing
        'The report viewer's lines are read when it shows; it is closed at the watcher's next look.
        Using watcher As New DialogWatcher("frmIncidentReportViewer")
            ' The viewer's rendered lines are joined with LF for the Contains checks.
            watcher.OnShown("frmIncidentReportViewer") = Sub(v) printed = String.Join(vbLf, CType(v, Data_Demon.frmIncidentReportViewer).ReportViewer1.RenderedLines)
            f.IncidentsTabControl.SelectedTab = f.TabAllCalls
            ' Typed on the form only; the query below shows that Print saved it.
            f.Street_NameComboBox.Text = "ELM"
            StationUi.Click(f.PicPrint)
            Assert.Equal("ELM", CStr(Db.Scalar("SELECT LocStreetName FROM Incidents WHERE IncidentID = @p0", id)))
            ' The report is checked as table cells: the number, the street, and the attendance
            ' line of unit, first name and ID.
            For Each shown In {"| 2600042 |", "| ELM |", "| E9 | AMY | 7 |"}
                Assert.Contains(shown, printed)
            Next
            ' Only messages containing "Error" fail the test; other messages the print raises are
            ' allowed.
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
            Assert.Equal(Cursors.Default, f.Cursor)
        End Using
    End Sub

    'Renumbering on a freshly opened screen offers and stores the year's next number.
    <Fact>
    Public Sub RenumberOnAFreshScreenOffersTheYearsNextNumber()
        Dim customer = Db.NewCustomer()
        Dim yy = Now.ToString("yy")
        ' Two incidents of the current year, 00063 and 00005, are inserted with the higher one
        ' first.
        Db.Exec("INSERT INTO Incidents (Customers_CustomerID, IncidentNFIRS, DispatchDateNFIRS) VALUES (@p0, @p1, CURDATE()), (@p0, @p2, CURDATE())", customer, yy & "00063", yy & "00005")
        Dim f = OpenIncidents(customer)
        Using watcher As New DialogWatcher()
            Assert.True(DialogWatcher.PumpUntil(Function() f.IncidentListDataGridView.Rows.Count = 2 AndAlso f.IncidentListDataGridView.Enabled, 10))
            ' The lower number is picked so the offer can be told apart from that incident's own
            ' next number.
            Grids.ClickRow(f.IncidentListDataGridView, yy & "00005")
            Assert.True(DialogWatcher.PumpUntil(Function() f.IncidentNFIRSTextBox.Text = yy & "00005", 10))
            f.IncidentsTabControl.SelectedTab = f.TabAllCalls
            Dim offer As String = Nothing
            Using shown As New WhenShown("frmEditIncidentNumber",
                    Sub(d)
                        Dim edit = CType(d, Data_Demon.frmEditIncidentNumber)
                        offer = edit.lblMaxIncidentQuestion.Text
                        StationUi.Click(edit.YesButton)
                    End Sub)
                StationUi.Click(f.PicEditIncidentNumber)
            End Using
            ' The offer is the year's highest number plus one, 00064 (2400064 in 2024), not 00005
            ' plus one.
            Assert.Contains(" " & yy & "00064 ?", offer)
            ' Yes renumbers the picked incident, so the year holds 00063 and 00064 and no longer
            ' 00005.
            Assert.Equal(yy & "00063," & yy & "00064", CStr(Db.Scalar("SELECT GROUP_CONCAT(IncidentNFIRS ORDER BY IncidentNFIRS) FROM Incidents WHERE Customers_CustomerID = @p0", customer)))
            Assert.Empty(watcher.Seen)
        End Using
        f.Close()
    End Sub

    'A fire incident with detector present and mobile property involved and burned: the screen
    'opened again from the Incidents tile shows both codes, and closing it (which saves) keeps them.
    <Fact>
    Public Sub DetectorAndMobilePropertyCodesShowAndStayOnReopening()
        Dim customer = Db.NewCustomer()
        ' A Connector importer name makes the tile open frmIncidents, as the theory above checks.
        Db.Exec("UPDATE Customers SET ImporterName = 'County Connector' WHERE CustomerID = @p0", customer)
        Dim f = OpenIncidents(customer)
        Dim id = AddIncident(f, customer)
        Dim shownCodes As String = Nothing
        Using watcher As New DialogWatcher()
            ' Typed like a user, so the type box's own key handling runs.
            StationUi.Type(f.IncidentTypeComboBox, "111 Structure fire")
            f.IncidentsTabControl.SelectedTab = f.TabSmokeDetectors
            StationUi.Click(f.DetectorPresentRadioButton)
            f.IncidentsTabControl.SelectedTab = f.TabVehicelFires
            StationUi.Click(f.CausedIgnitionRadioButton)
            StationUi.Click(f.PicSave)
            f.Close()
            ' The main menu is reset so the tile below builds a new form that loads the saved
            ' incident from the database.
            Data_Demon.My.MyProject.Forms.frmMainMenu = Nothing
            Using shown As New WhenShown("frmIncidents",
                    Sub(g)
                        Dim incidents = CType(g, Data_Demon.frmIncidents)
                        ' The wait's result is not asserted. If the incident never loads, the
                        ' codes read below come out wrong instead.
                        DialogWatcher.PumpUntil(Function() incidents.IncidentIDTextBox.Text = CStr(id), 10)
                        ' Booleans concatenate as True or False, so both buttons checked gives
                        ' "True True".
                        shownCodes = incidents.DetectorPresentRadioButton.Checked & " " & incidents.CausedIgnitionRadioButton.Checked
                        incidents.Close()
                    End Sub)
                StationUi.Click(Data_Demon.My.MyProject.Forms.frmMainMenu.PicIncidents)
                Assert.Null(shown.Failure)
            End Using
            Assert.Empty(watcher.Seen)
        End Using
        Assert.Equal("True True", shownCodes)
        ' After the form closed, the row still holds the type, DetectorPresent 1 and
        ' MobilePropertyInvolved 3.
        Assert.Equal("111 Structure fire|1|3", CStr(Db.Scalar("SELECT CONCAT_WS('|', IncidentTypeNFIRS, DetectorPresent, MobilePropertyInvolved) FROM Incidents WHERE IncidentID = @p0", id)))
    End Sub

    'Add Attendance: unit E7, then members 7 and 12, double-clicked into the attendance tree are
    'saved to the incident and listed on the screen and in the tree when the dialog opens again.
    <Fact>
    Public Sub AttendanceTreeSavesTheMembersAddedToTheIncident()
        Dim customer = Db.NewCustomer()
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '7', 'ADAMS', 'AMY', 'ACTIVE'), (@p0, '12', 'BAKER', 'BOB', 'ACTIVE')", customer)
        Db.Exec("INSERT INTO NERIS_Unit (Customers_CustomerID, unit_name) VALUES (@p0, 'E7')", customer)
        Dim f = OpenIncidents(customer)
        ' FindString selects the first entry starting with the text, ignoring case. The trailing
        ' space in "7 " and "12 " keeps one ID from matching another that begins with the same
        ' digits. OnDoubleClick is protected, so reflection raises DoubleClick.
        Dim doubleClick = Sub(list As ListBox, item As String)
                              list.SelectedIndex = list.FindString(item)
                              GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
                          End Sub
        Using watcher As New DialogWatcher()
            Dim id = AddIncident(f, customer)
            Dim tree As String = Nothing
            ' The dialog opens twice. The first pass adds the unit and members; the second only
            ' reads the tree, so "E7:2" on that pass shows the members were saved and loaded back.
            For Each opening In {1, 2}
                Using shown As New WhenShown("frmIncidentAttendance",
                        Sub(d)
                            Dim a = CType(d, Data_Demon.frmIncidentAttendance)
                            If opening = 1 Then
                                doubleClick(a.ApparatusListBox, "E7")
                                doubleClick(a.MemberListBox, "7 ")
                                doubleClick(a.MemberListBox, "12 ")
                            End If
                            ' Each top node is a unit followed by its member count, as in "E7:2".
                            tree = String.Join("|", a.IncidentAttendanceTreeView.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text & ":" & n.Nodes.Count))
                            StationUi.Click(a.PicSave)
                        End Sub)
                    StationUi.Click(f.PicAddAttendance)
                    Assert.Null(shown.Failure)
                End Using
                Assert.Equal("E7:2", tree)
            Next
            Assert.Empty(watcher.Seen)
            ' In IncidentAttendanceID order, the first member added is Driver and the second
            ' Officer, each with the incident number from the form.
            Assert.Equal("E7|Driver|7|" & f.IncidentNFIRSTextBox.Text & ",E7|Officer|12|" & f.IncidentNFIRSTextBox.Text,
                         CStr(Db.Scalar("SELECT GROUP_CONCAT(CONCAT_WS('|', ApparatusName, Position, IdNumber, IncidentNumber) ORDER BY IncidentAttendanceID) FROM IncidentAttendance WHERE Customers_CustomerID = @p0 AND Incidents_IncidentID = @p1", customer, id)))
            ' The screen's total counts the two saved members.
            Assert.Equal("2", f.TotalAttendanceValueLabel.Text)
        End Using
        f.Close()
    End Sub

    'Removing from the tree a member whose list entry is short ("5  NG, J  ", which gets no attendance row) leaves the
    'attendance of the member added before it.
    <Fact>
    Public Sub RemovingAShortNamedMemberKeepsTheAttendanceOfTheMemberBefore()
        Dim customer = Db.NewCustomer()
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '7', 'ADAMS', 'AMY', 'ACTIVE'), (@p0, '5', 'NG', 'J', 'ACTIVE')", customer)
        Db.Exec("INSERT INTO NERIS_Unit (Customers_CustomerID, unit_name) VALUES (@p0, 'POV')", customer)
        Dim f = OpenIncidents(customer)
        ' Here the helper only raises DoubleClick; the selection is made before each call.
        Dim doubleClick = Sub(c As Control) GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Using watcher As New DialogWatcher()
            Dim id = AddIncident(f, customer)
            Using shown As New WhenShown("frmIncidentAttendance",
                    Sub(d)
                        Dim a = CType(d, Data_Demon.frmIncidentAttendance)
                        a.ApparatusListBox.SelectedIndex = a.ApparatusListBox.FindString("POV")
                        doubleClick(a.ApparatusListBox)
                        For Each member In {"7 ", "5 "}
                            a.MemberListBox.SelectedIndex = a.MemberListBox.FindString(member)
                            doubleClick(a.MemberListBox)
                        Next
                        ' Nodes(0) is the POV unit and Nodes(1) its second member, 5, the one with
                        ' the short list entry.
                        a.IncidentAttendanceTreeView.SelectedNode = a.IncidentAttendanceTreeView.Nodes(0).Nodes(1)
                        ' Double-clicking the selected node removes that member from the tree
                        ' before the save.
                        doubleClick(a.IncidentAttendanceTreeView)
                        StationUi.Click(a.PicSave)
                    End Sub)
                StationUi.Click(f.PicAddAttendance)
                Assert.Null(shown.Failure)
            End Using
            ' IFNULL turns GROUP_CONCAT's NULL on no rows into "", so losing every row fails
            ' against an empty string rather than a null.
            Assert.Equal("POV|7", CStr(Db.Scalar("SELECT IFNULL(GROUP_CONCAT(CONCAT_WS('|', ApparatusName, IdNumber)), '') FROM IncidentAttendance WHERE Customers_CustomerID = @p0 AND Incidents_IncidentID = @p1", customer, id)))
        End Using
        ' Closed here so the next test starts without this form; a failure before this line is
        ' left to Dispose.
        f.Close()
    End Sub
End Class
