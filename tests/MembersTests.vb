Imports System.Reflection
Imports Data_Demon

'Members (issue 7): frmMembers and the forms it opens, driven as the program joins them.
Public Class MembersTests

    Private Shared Sub ClickOn(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    'A user's typing: the text, then what leaving the field writes into the row (Mono's Validate does nothing).
    Private Shared Sub Type(c As Control, value As String)
        c.Text = value
        Pull(c)
    End Sub

    'What .NET's EndEdit takes from fields whose text the form set itself; Mono's takes nothing.
    Private Shared Sub Pull(ParamArray controls() As Control)
        For Each c In controls
            For Each b As Binding In c.DataBindings
                b.WriteValue()
            Next
        Next
    End Sub

    'What .NET's EndEdit does and Mono's doesn't: every control bound to the source writes its value into the row.
    Private Shared Sub PullInto(bs As BindingSource, root As Control)
        For Each c As Control In root.Controls
            For Each b As Binding In c.DataBindings
                If b.DataSource Is bs Then
                    Try
                        b.WriteValue()
                    Catch ex As Exception
                        'a value the column can't take (an empty number box) is left out, as .NET's pull does
                    End Try
                End If
            Next
            PullInto(bs, c)
        Next
    End Sub

    Private Shared Sub Pump(ms As Integer)
        Dim t = Date.Now.AddMilliseconds(ms)
        While Date.Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    'Behind the licence check with edit rights, a department with one member; frmMembers open on it.
    Private Shared Function OpenMembers(ByRef customer As Integer, Optional idNumber As String = "101", Optional setup As Action(Of Integer) = Nothing) As frmMembers
        'a test that failed may have left its forms open
        For Each open As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.GetType().Assembly Is GetType(frmMembers).Assembly AndAlso o.GetType() IsNot GetType(frmLogin)).ToList()
            open.Close()
        Next
        customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        Data_Demon.My.MyProject.Forms.frmLogin.MembersButtonEdit = True
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, @p1, 'Smith', 'Ann', 'Active')", customer, idNumber)
        If setup IsNot Nothing Then setup(customer)
        Dim f = Data_Demon.My.MyProject.Forms.frmMembers
        f.Show()
        Pump(2600)
        Return f
    End Function

    Private Shared Function MemberId(customer As Integer, idNumber As String) As Integer
        Return CInt(Db.Scalar("SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = @p1", customer, idNumber))
    End Function

    <Fact>
    Public Sub AddEditSaveAndDeleteAMember()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            'the member's flags and dates are NULL: the form opens on it all the same
            Assert.Equal("Smith", f.txtLastName.Text)
            Assert.False(f.FirefighterCheckBox.Checked)
            ClickOn(f.PicAdd)
            Pull(f.Customers_CustomerIDTextBox, f.MemberStatusComboBox)
            Type(f.txtIDNumber, "202")
            Type(f.txtLastName, "Jones")
            Type(f.txtFirstName, "Bob")
            ClickOn(f.PicSave)
            Assert.Empty(watcher.Seen)
            Assert.Equal("Jones", Db.Scalar("SELECT LastName FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '202'", customer))
            Assert.Equal("Active", Db.Scalar("SELECT Status FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '202'", customer))

            f.tblEmployeeInformationDataGridView.CurrentCell = f.tblEmployeeInformationDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "202").Cells(0)
            Type(f.txtFirstName, "Robert")
            ClickOn(f.PicSave)
            Assert.Equal("Robert", Db.Scalar("SELECT FirstName FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '202'", customer))

            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDelete)
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '202'", customer)))
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM DeletedRecords WHERE Customers_CustomerID = @p0 AND DeletedRecord LIKE 'Deleted Member 202%'", customer)))
            f.Close()
        End Using
    End Sub


    Private Shared ReadOnly Property Forms As Data_Demon.My.MyProject.MyForms
        Get
            Return Data_Demon.My.MyProject.Forms
        End Get
    End Property

    'Runs a job that opens a modal report viewer, and hands back its report lines when it shows.
    Private Shared Function ReportOf(formName As String, job As Action) As String()
        Dim lines As String() = Nothing
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = formName AndAlso f.Visible AndAlso lines Is Nothing Then
                                           Dim viewer = CType(f.Controls.Find("ReportViewer1", True)(0), Microsoft.Reporting.WinForms.ReportViewer)
                                           lines = viewer.RenderedLines
                                           f.DialogResult = DialogResult.Cancel
                                       End If
                                   Next
                               End Sub
            t.Start()
            job()
        End Using
        Return lines
    End Function

    <Fact>
    Public Sub RecordTrainingAndPrintIt()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            ClickOn(f.PicAddTraining)
            Pump(500)
            Dim t = Forms.frmEditTraining
            Type(t.Course_NameComboBox, "Hose Handling")
            Type(t.InstructorComboBox, "Chief Brown")
            t.Hours_of_TrainingNumericUpDown.Value = 4
            PullInto(t.TrainingBindingSource, t)
            ClickOn(t.PicSaveInventory)
            Dim member = MemberId(customer, "101")
            Assert.Equal(4D, CDec(Db.Scalar("SELECT HoursOfTraining FROM Training WHERE MemberInformation_MemberID = @p0 AND CourseName = 'Hose Handling'", member)))
            Assert.Equal(Today, CDate(Db.Scalar("SELECT CompletionDate FROM Training WHERE MemberInformation_MemberID = @p0", member)))
            Assert.Equal(1, f.TblTrainingDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

            Dim lines = ReportOf("frmMemberTrainingReportViewer", Sub() ClickOn(f.PicPrintTraining))
            Assert.Contains(lines, Function(l) l.Contains("Hose Handling"))
            Assert.Empty(watcher.Seen)
            f.Close()
        End Using
    End Sub


    'Opens a record editor from its tab, fills it, pulls its fields (Mono's EndEdit doesn't) and saves.
    Private Shared Sub AddRecord(Of T As Form)(openPic As Control, editor As Func(Of T), bs As Func(Of T, BindingSource), fill As Action(Of T), savePic As Func(Of T, Control))
        ClickOn(openPic)
        Pump(500)
        Dim form = editor()
        fill(form)
        PullInto(bs(form), form)
        ClickOn(savePic(form))
        Pump(300)
    End Sub

    <Fact>
    Public Sub RecordAPhysicalAndAMaskFitTest()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            Dim member = MemberId(customer, "101")
            AddRecord(f.PicAddPhysical, Function() Forms.frmEditPhysicals, Function(p) p.PhysicalsBindingSource,
                      Sub(p) p.PhysicianComboBox.Text = "Dr. Kay", Function(p) p.PicSavePhysical)
            Assert.Equal(Today, CDate(Db.Scalar("SELECT PhysicalDate FROM Physicals WHERE MemberInformation_MemberID = @p0 AND Physician = 'Dr. Kay'", member)))
            Assert.Equal(1, f.TblMemberPhysicalsDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

            AddRecord(f.PicAddFitTest, Function() Forms.frmEditMaskFitTest, Function(m) m.MaskFitTestBindingSource,
                      Sub(m)
                          m.TestResultComboBox.Text = "Pass"
                          m.MaskSizeComboBox.Text = "Large"
                      End Sub, Function(m) m.PicSaveFitTest)
            Assert.Equal("Large", Db.Scalar("SELECT MaskSize FROM MaskFitTest WHERE MemberInformation_MemberID = @p0 AND TestResult = 'Pass'", member))
            Assert.Equal(Today, CDate(Db.Scalar("SELECT TestDate FROM MaskFitTest WHERE MemberInformation_MemberID = @p0", member)))
            Assert.Equal(1, f.TblMemberMaskFitTestDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.Empty(watcher.Seen)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RecordAJournalEntryAndPrintIt()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            AddRecord(f.PicAddJournal, Function() Forms.frmEditJournal, Function(j) j.JournalBindingSource,
                      Sub(j)
                          j.EventComboBox.Text = "Commendation"
                          j.CommentsTextBox.Text = "Rescue on Main St"
                      End Sub, Function(j) j.PicSaveInventory)
            Assert.Equal("Rescue on Main St", Db.Scalar("SELECT Comments FROM Journal WHERE MemberInformation_MemberID = @p0 AND Event = 'Commendation'", MemberId(customer, "101")))
            Dim lines = ReportOf("frmMemberJournalReportViewer", Sub() ClickOn(f.PicPrintJournal))
            Assert.Contains(lines, Function(l) l.Contains("Rescue on Main St"))
            Assert.Empty(watcher.Seen)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RecordAQualificationAndPrintIt()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            AddRecord(f.PicAddQualified, Function() Forms.frmEditQualifications, Function(q) q.MemberQualificationsBindingSource,
                      Sub(q)
                          q.Qualified_to_OperateComboBox.Text = "Engine 1"
                          q.Approved_ByComboBox.Text = "Chief Brown"
                      End Sub, Function(q) q.PicSaveInventory)
            Assert.Equal("Chief Brown", Db.Scalar("SELECT ApprovedBy FROM MemberQualifications WHERE MemberInformation_MemberID = @p0 AND QualifiedToOperate = 'Engine 1'", MemberId(customer, "101")))
            Dim lines = ReportOf("frmMembersQualificationsReportViewer", Sub() ClickOn(f.PicPrintQualified))
            Assert.Contains(lines, Function(l) l.Contains("Engine 1"))
            Assert.Empty(watcher.Seen)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RecordDrivingHoursAndPrintThem()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            AddRecord(f.PicAddCme, Function() Forms.frmEditDrivingHours, Function(d) d.DrivingHoursBindingSource,
                      Sub(d)
                          d.ApparatusComboBox.Text = "Ladder 2"
                          d.HoursOfTrainingNumericUpDown.Value = 3
                      End Sub, Function(d) d.PicSaveDrivingHours)
            Assert.Equal(3D, CDec(Db.Scalar("SELECT DrivingHours FROM DrivingHours WHERE MemberInformation_MemberID = @p0 AND Apparatus = 'Ladder 2'", MemberId(customer, "101"))))
            Dim lines = ReportOf("frmDriverTrainingReportViewer", Sub() ClickOn(f.PicPrintCme))
            Assert.Contains(lines, Function(l) l.Contains("Ladder 2"))
            Assert.Empty(watcher.Seen)
            f.Close()
        End Using
    End Sub


    <Fact>
    Public Sub EnrolAnRfidCardRefusingOneGivenToAnotherMember()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            'this computer has a reader; member 102 already holds the card 0000012007 (bytes 0,0,0,0,0,1,200,7)
            Dim f = OpenMembers(customer, setup:=Sub(c)
                                                    Forms.frmLogin.myMachineName = Environment.MachineName
                                                    Db.Exec("INSERT INTO RegisteredComputers (Customers_CustomerID, MachineName, RFIDinstalled) VALUES (@p0, @p1, 1)", c, Environment.MachineName)
                                                    Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status, CardNumber) VALUES (@p0, '102', 'Jones', 'Bob', 'Active', '0000012007')", c)
                                                End Sub)
            Assert.True(f.EnroleButton.Visible)
            f.tblEmployeeInformationDataGridView.CurrentCell = f.tblEmployeeInformationDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "101").Cells(0)
            Pump(300)
            pcProxDLLAPI.CardOnReader = {0, 0, 0, 0, 0, 1, 200, 7}
            'the enrol form puts the card in the member's field and saves through EndEdit, which pulls it in .NET only
            AddHandler f.CardNumberTextBox.TextChanged, Sub() Pull(f.CardNumberTextBox)
            'once the duplicate is refused, a new card is presented
            Using swap As New Timer With {.Interval = 100}
                AddHandler swap.Tick, Sub()
                                          If watcher.Seen.Any(Function(m) m.StartsWith("Duplicate Credential")) Then pcProxDLLAPI.CardOnReader = {0, 0, 0, 0, 0, 0, 9, 9}
                                      End Sub
                swap.Start()
                ClickOn(f.EnroleButton)
            End Using
            pcProxDLLAPI.CardOnReader = Nothing
            Assert.Contains(watcher.Seen, Function(m) m = "Duplicate Credential: 102  Bob Jones is already enrolled with this ID")
            Assert.Equal("00000099", Db.Scalar("SELECT CardNumber FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '101'", customer))
            Assert.Equal("0000012007", Db.Scalar("SELECT CardNumber FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '102'", customer))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PrintAccountabilityTagsAndIdCards()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            'a tag needs the blue light flag and the hire date filled in
            Dim f = OpenMembers(customer, setup:=Sub(c) Db.Exec("UPDATE MemberInformation SET BlueLightApproved = 0, HireDate = '2009-06-15', DateOfBirth = '1985-03-14', Rank = 'Captain' WHERE Customers_CustomerID = @p0", c))
            Dim tags = ReportOf("frmAccountabilityTagsReportViewer", Sub() ClickOn(f.Print_Accountability_Tags_Pic))
            Assert.Empty(watcher.Seen)
            Assert.Contains(tags, Function(l) l.Contains("Smith"))
            Dim cards = ReportOf("frmMemberID_CardReportViewer", Sub() ClickOn(f.Print_ID_Cards_Pic))
            Assert.Contains(cards, Function(l) l.Contains("Smith"))
            Assert.Empty(watcher.Seen)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EditTheRankList()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            watcher.OnShown("frmRankList") = Sub(form)
                                                 Dim r = CType(form, frmRankList)
                                                 ClickOn(r.PicAdd)
                                                 CType(r.RankListBindingSource.Current, DataRowView)("MemberRank") = "Captain"
                                                 Pull(r.Customers_CustomerIDTextBox)
                                                 ClickOn(r.PicSave)
                                                 r.Close()
                                             End Sub
            ClickOn(f.RankListPic)
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM RankList WHERE Customers_CustomerID = @p0 AND MemberRank = 'Captain'", customer)))
            Assert.Contains("Captain", f.RankComboBox.Items.Cast(Of Object).Select(Function(i) i.ToString()))
            Assert.DoesNotContain(watcher.Seen, Function(m) m.Contains("ERROR"))
            f.Close()
        End Using
    End Sub

    'The HazMat list editor opened from its icon: a new level, saved, lands in the department's list.
    <Fact>
    Public Sub EditTheHazMatList()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            For Each l In {({"frmHazMatList", "HazMatLevelListBindingSource", "HazMatLevel", "Technician", "HazMatLevelList"}, CType(f.HazmatListPic, Control))}
                Dim n = l.Item1
                watcher.OnShown(n(0)) = Sub(form)
                                            ClickOn(form.Controls.Find("PicAdd", True)(0))
                                            Dim bs = CType(form.GetType().GetProperty(n(1), BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(form), BindingSource)
                                            CType(bs.Current, DataRowView)(n(2)) = n(3)
                                            Pull(form.Controls.Find("Customers_CustomerIDTextBox", True)(0))
                                            ClickOn(form.Controls.Find("PicSave", True)(0))
                                            form.Close()
                                        End Sub
                ClickOn(l.Item2)
                Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM " & n(4) & " WHERE Customers_CustomerID = @p0 AND " & n(2) & " = @p1", customer, n(3))))
            Next
            Assert.DoesNotContain(watcher.Seen, Function(m) m.Contains("ERROR"))
            f.Close()
        End Using
    End Sub

    'The street, station and town / zip code editors opened from their icons: a new entry, saved, reaches the member form's choices.
    <Fact>
    Public Sub EditTheStreetStationTownAndZipCodeLists()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            'the zip code icon adds a town, the town icon then renames it
            For Each l In {(f.PicEditStreetList, "frmStreetNameList", "StreetNameListBindingSource", True, {"StreetName", "Main St"}, f.Street_NameComboBox, "Main St"),
                           (f.PicEditStationList, "frmStationNameList", "StationListBindingSource", True, {"StationName", "Station 1"}, f.StationComboBox, "Station 1"),
                           (f.PicEditZipCodeList, "frmCity_ZipCodeList", "City_ZipCodeListBindingSource", True, {"City", "Springfield", "State", "NY", "ZipCode", "12345"}, f.ZipCodeComboBox, "12345"),
                           (f.PicEditTownList, "frmCity_ZipCodeList", "City_ZipCodeListBindingSource", False, {"City", "Shelbyville"}, f.CityComboBox, "Shelbyville")}
                watcher.OnShown(l.Item2) = Sub(form)
                                               If l.Item4 Then ClickOn(form.Controls.Find("PicAdd", True)(0))
                                               Dim bs = CType(form.GetType().GetProperty(l.Item3, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(form), BindingSource)
                                               For i = 0 To l.Item5.Length - 1 Step 2
                                                   CType(bs.Current, DataRowView)(l.Item5(i)) = l.Item5(i + 1)
                                               Next
                                               Pull(form.Controls.Find("Customers_CustomerIDTextBox", True)(0))
                                               ClickOn(form.Controls.Find("PicSave", True)(0))
                                               form.Close()
                                           End Sub
                ClickOn(l.Item1)
                Assert.Contains(l.Item7, l.Item6.Items.Cast(Of Object).Select(Function(i) i.ToString()))
            Next
            Assert.Equal({"Shelbyville"}, f.CityComboBox.Items.Cast(Of String).ToArray())
            Assert.Equal("NY", Db.Scalar("SELECT State FROM City_ZipCodeList WHERE Customers_CustomerID = @p0 AND City = 'Shelbyville' AND ZipCode = '12345'", customer))
            Assert.DoesNotContain(watcher.Seen, Function(m) m.Contains("ERROR"))
            f.Close()
        End Using
    End Sub

    'The record editors' own lists (physician, journal entry, qualification, approved by): a new entry, saved in the list
    'editor the record editor opens, reaches that editor's choices. Then a mask fit test goes to the member selected then.
    <Fact>
    Public Sub EditTheRecordEditorsLookupLists()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer, setup:=Sub(c) Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '102', 'Jones', 'Bob', 'Active')", c))
            Dim pick = Sub(id As String)
                           f.tblEmployeeInformationDataGridView.CurrentCell = f.tblEmployeeInformationDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = id).Cells(0)
                           Pump(300)
                       End Sub
            pick("101")
            For Each l In {(f.PicAddPhysical, "frmEditPhysicals", "PicEditPhysicianList", "frmPhysicianList", "PhysicianListBindingSource", "Physician", "Dr. Kay", "PhysicianComboBox"),
                           (f.PicAddJournal, "frmEditJournal", "PicEditJournalEntryList", "frmJournalEntryList", "JournalListBindingSource", "JournalEvent", "Commendation", "EventComboBox"),
                           (f.PicAddQualified, "frmEditQualifications", "PicEditQualifiedList", "frmQualificationList", "QualifiedToOperateListBindingSource", "QualifiedToOperate", "Engine 1", "Qualified_to_OperateComboBox"),
                           (f.PicAddQualified, "frmEditQualifications", "PicEditAprovedByList", "frmApprovedByList", "ApprovedByListBindingSource", "ApprovedBy", "Chief Brown", "Approved_ByComboBox")}
                watcher.OnShown(l.Item4) = Sub(form)
                                               ClickOn(form.Controls.Find("PicAdd", True)(0))
                                               Dim bs = CType(form.GetType().GetProperty(l.Item5, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(form), BindingSource)
                                               CType(bs.Current, DataRowView)(l.Item6) = l.Item7
                                               Pull(form.Controls.Find("Customers_CustomerIDTextBox", True)(0))
                                               ClickOn(form.Controls.Find("PicSave", True)(0))
                                               form.Close()
                                           End Sub
                ClickOn(l.Item1)
                Pump(500)
                Dim editor = Application.OpenForms.Cast(Of Form).First(Function(o) o.GetType().Name = l.Item2)
                ClickOn(editor.Controls.Find(l.Item3, True)(0))
                Assert.Contains(l.Item7, CType(editor.Controls.Find(l.Item8, True)(0), ComboBox).Items.Cast(Of Object).Select(Function(i) i.ToString()))
                editor.Close()
                Pump(300)
            Next
            pick("102")
            AddRecord(f.PicAddFitTest, Function() Forms.frmEditMaskFitTest, Function(m) m.MaskFitTestBindingSource, Sub(m) m.TestResultComboBox.Text = "Pass", Function(m) m.PicSaveFitTest)
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM MaskFitTest WHERE MemberInformation_MemberID = @p0", MemberId(customer, "102"))))
            Assert.DoesNotContain(watcher.Seen, Function(m) m.Contains("ERROR"))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub UploadOpenAndDeleteMemberAttachmentsOverFtps()
        Dim customer As Integer
        Using server As New FtpsServer("member_attachments"), watcher As New DialogWatcher()
            'what the main menu reads from Global_Messages, and the folder the login makes; the form copies them when made
            Dim f = OpenMembers(customer, setup:=Sub(c)
                                                    server.ServeTheMainMenu()
                                                End Sub)
            IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Attachments"))
            Dim member = MemberId(customer, "101")
            Dim cert = IO.Path.Combine(server.Folder, "first aid.txt")
            IO.File.WriteAllText(cert, "First aid 2026")

            'upload: a file dropped on the Attachments tab's list
            Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, {cert}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
            GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.AttachmentsListBox, {drop})
            Assert.Empty(watcher.Seen)
            Dim stored = "doc" & customer & "_MID" & member & "! first aid.txt"
            Assert.Equal("First aid 2026", IO.File.ReadAllText(server.PathOf(stored)))
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM MemberAttachments WHERE Customers_CustomerID = @p0 AND MemberInformation_MemberID = @p1 AND AttachmentFileName = @p2", customer, member, stored)))
            Assert.Equal({stored}, f.AttachmentsListBox.Items.Cast(Of String).ToArray())

            'open: a double-click downloads it into the Attachments folder
            Dim local = IO.Path.Combine(Application.StartupPath, "Attachments", stored)
            IO.File.Delete(local)
            f.AttachmentsListBox.SelectedIndex = 0
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.AttachmentsListBox, {EventArgs.Empty})
            Dim until = Date.Now.AddSeconds(10)
            While Not IO.File.Exists(local) AndAlso Date.Now < until
                Pump(100)
            End While
            Pump(500)
            Assert.Equal("First aid 2026", IO.File.ReadAllText(local))
            IO.File.Delete(local)

            'delete: after the question, gone from the table, the list and the server
            f.AttachmentsListBox.SelectedIndex = 0
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDeleteAttachment)
            until = Date.Now.AddSeconds(10)
            While IO.File.Exists(server.PathOf(stored)) AndAlso Date.Now < until
                Pump(100)
            End While
            Pump(300)
            Assert.False(IO.File.Exists(server.PathOf(stored)))
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM MemberAttachments WHERE Customers_CustomerID = @p0", customer)))
            Assert.Empty(f.AttachmentsListBox.Items)
            f.Close()
            'Under Mono, Process.Start of a data file finds no desktop handler and says "Access denied"; on Windows the default program opens it.
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error") AndAlso Not m.StartsWith("Error Opening Attachemts")))
        End Using
    End Sub

    'The photo: a picture chosen in frmUpdateImage, saved by the crop form as it is, goes to the server's images folder and shows on the member.
    <Fact>
    Public Sub SetTheMemberPhotoOverFtps()
        Dim customer As Integer
        Using server As New FtpsServer("images"), watcher As New DialogWatcher()
            Dim f = OpenMembers(customer, setup:=Sub(c)
                                                    server.ServeTheMainMenu()
                                                End Sub)
            'Mono starts loading an ImageLocation at once and refuses a second start while the first still runs (on a slow
            'machine: "WebClient does not support concurrent I/O operations"); .NET loads it at the next paint. The crop
            'form's Save and frmUpdateImage's close each call LoadPhoto, so the picture box loads as it is set.
            f.PicMember.WaitOnLoad = True
            Dim name = "pic" & customer & "_MID" & MemberId(customer, "101") & ".jpg"
            'Mono's GDI+ writes and reads the photo under the literal names "...\Photos\pic...jpg" (the crop form) and
            '"...\Photos\\pic...jpg" (LoadPhoto), while Mono's file calls read "\" as "/": links join them
            IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Photos"))
            Dim saved = IO.Path.Combine(Application.StartupPath, "Photos", name)
            Dim literals = {Application.StartupPath & "\Photos\" & name, Application.StartupPath & "\Photos\\" & name}
            For Each literal In literals
                'Mono's argument parsing would fold "\\" into "\": the names go through the environment
                Dim link As New ProcessStartInfo("sh", "-c 'ln -sf ""$SAVED"" ""$LITERAL""'") With {.UseShellExecute = False}
                link.EnvironmentVariables("SAVED") = saved
                link.EnvironmentVariables("LITERAL") = literal
                Process.Start(link).WaitForExit()
            Next
            Dim picture = IO.Path.Combine(server.Folder, "ann.jpg")
            Using b As New Drawing.Bitmap(300, 400)
                b.Save(picture, Drawing.Imaging.ImageFormat.Jpeg)
            End Using
            'the picture the file dialog hands to the crop form (PicChooseNewImage), which is saved as it is
            watcher.OnShown("frmCropMemberPhoto") = Sub(c) c.BeginInvoke(New Action(Sub() StationUi.Click(CType(c, frmCropMemberPhoto).SaveButton)))
            watcher.OnShown("frmUpdateImage") = Sub(u)
                                                    CType(u, frmUpdateImage).SelectedImage = picture
                                                    u.BeginInvoke(New Action(Sub()
                                                                                 Forms.frmCropMemberPhoto.ShowDialog()
                                                                                 'the crop form's Save closes this form too; Mono ignores Close on a form disabled under a modal dialog
                                                                                 If u.Visible Then u.Close()
                                                                             End Sub))
                                                End Sub
            ClickOn(f.PhotoButton)
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
            Using photo = Drawing.Image.FromFile(server.PathOf(name))
                Assert.Equal(New Drawing.Size(255, 225), photo.Size)
            End Using
            Assert.EndsWith(name, f.PicMember.ImageLocation)
            f.Close()
            'customer ids start again in a new database: a later run's member must not find this photo
            IO.File.Delete(saved)
        End Using
    End Sub

End Class
