Imports System.Reflection
Imports Data_Demon

'Members: frmMembers and the forms it opens, driven as the program joins them.
Public Class MembersTests

    ''' <summary>
    ''' Raises the control's Click event the way a user's click does, by calling the protected
    ''' OnClick through reflection. DoEvents then handles the messages the handler queued before the
    ''' test reads the result. A modal dialog that the handler opens runs its own loop inside the
    ''' Invoke call, so this returns only after that dialog closes.
    ''' </summary>
    Private Shared Sub ClickOn(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    'A user's typing into a field that shows.
    Friend Shared Sub Type(c As Control, value As Object)
        ' A field the form hides fails the test here instead of silently taking a value no user
        ' could type.
        Assert.True(c.Visible, c.Name & " does not show")
        ' A NumericUpDown takes its number through Value, which raises ValueChanged as typing
        ' would. Every other control gets the value as text, so 4 becomes "4" in a text box or
        ' combo box.
        If TypeOf c Is NumericUpDown Then CType(c, NumericUpDown).Value = CDec(value) Else c.Text = CStr(value)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Keeps handling window messages for about ms milliseconds. This lets form loads, WinForms
    ''' timers and BeginInvoke'd work finish. The 20 ms sleep keeps the loop from spinning a core.
    ''' </summary>
    Private Shared Sub Pump(ms As Integer)
        Dim t = Date.Now.AddMilliseconds(ms)
        While Date.Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    'Behind the licence check with edit rights, a department with one member (none without idNumber); frmMembers open on it.
    Private Shared Function OpenMembers(ByRef customer As Integer, Optional idNumber As String = "101", Optional setup As Action(Of Integer) = Nothing) As frmMembers
        'a test that failed may have left its forms open
        For Each open As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.GetType().Assembly Is GetType(frmMembers).Assembly AndAlso o.GetType() IsNot GetType(frmLogin)).ToList()
            ' The list is copied with ToList first, because closing a form removes it from
            ' OpenForms while the loop would still be walking that collection. The login form is
            ' left open. Closing it would dispose its default instance, and the next read of
            ' My.Forms.frmLogin would build a fresh one without the flags the tests set on it.
            open.Close()
        Next
        ' customer is ByRef so the caller gets the new customer id back and can scope its own
        ' queries to it.
        customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' Set on the login's default instance, where the members form reads its edit rights,
        ' before the form is created.
        Data_Demon.My.MyProject.Forms.frmLogin.MembersButtonEdit = True
        ' With idNumber Nothing no member is inserted, and the form opens on an empty department.
        If idNumber IsNot Nothing Then Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, @p1, 'Smith', 'Ann', 'Active')", customer, idNumber)
        ' setup runs after member 101 exists and before the form is shown. Rows it inserts can
        ' therefore refer to MemberId(c, "101"), and the form's load already sees them.
        If setup IsNot Nothing Then setup(customer)
        ' The default instance. A test's f.Close disposes it, so the next test that reaches this
        ' line gets a newly built form.
        Dim f = Data_Demon.My.MyProject.Forms.frmMembers
        f.Show()
        ' Gives the form's load and its grid filling time to finish before any assertion reads the
        ' controls.
        Pump(2600)
        Return f
    End Function

    Private Shared Function MemberId(customer As Integer, idNumber As String) As Integer
        ' Looks a member up by the customer and the ID number the tests type. The tests' own data
        ' always carries a matching row, so the scalar is a single MemberID.
        Return CInt(Db.Scalar("SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = @p1", customer, idNumber))
    End Function

    'A member typed after Add and saved at once, twice: each is a member of its own and member 101 stays as it was.
    <Fact>
    Public Sub AddEditSaveAndDeleteAMember()
        ' Filled in by OpenMembers through its ByRef parameter.
        Dim customer As Integer
        ' The watcher records the text of each message box shown while it is alive. Seen must stay
        ' empty wherever a save is expected to pass silently.
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            'the member's flags and dates are NULL: the form opens on it all the same
            Assert.Equal("Smith", f.txtLastName.Text)
            Assert.False(f.FirefighterCheckBox.Checked)
            ' Two rounds of Add, fields, Save. If Add did not start a new record, the second round
            ' would overwrite 202 instead of adding 203, and the concatenation below would not
            ' list three members.
            For Each m In {("202", "Jones"), ("203", "Brown")}
                ClickOn(f.PicAdd)
                Type(f.txtIDNumber, m.Item1)
                Type(f.txtLastName, m.Item2)
                Type(f.txtFirstName, "Bob")
                ClickOn(f.PicSave)
            Next
            ' No message box at all, so neither save reported an error.
            Assert.Empty(watcher.Seen)
            ' The three members appear sorted by IDNumber, as "101 Smith Ann|202 Jones Bob|203
            ' Brown Bob". Member 101 therefore kept its names through both adds.
            Assert.Equal("101 Smith Ann|202 Jones Bob|203 Brown Bob", Db.Scalar("SELECT GROUP_CONCAT(CONCAT_WS(' ', IDNumber, LastName, FirstName) ORDER BY IDNumber SEPARATOR '|') FROM MemberInformation WHERE Customers_CustomerID = @p0", customer))
            ' Status was never typed, so a new member must get Active from the form itself.
            Assert.Equal("Active", Db.Scalar("SELECT Status FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '202'", customer))

            ' Moving the current cell to member 202's row moves the form's binding to that member,
            ' so the typing below edits 202 and not the last one added.
            f.tblEmployeeInformationDataGridView.CurrentCell = f.tblEmployeeInformationDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "202").Cells(0)
            Type(f.txtFirstName, "Robert")
            ClickOn(f.PicSave)
            Assert.Equal("Robert", Db.Scalar("SELECT FirstName FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '202'", customer))

            ' The delete asks a Yes/No question first. The watcher answers it with Yes.
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDelete)
            Assert.Equal("101|203", Db.Scalar("SELECT GROUP_CONCAT(IDNumber ORDER BY IDNumber SEPARATOR '|') FROM MemberInformation WHERE Customers_CustomerID = @p0", customer))
            ' A delete also writes one line to DeletedRecords. It is found by the text it starts
            ' with, "Deleted Member 202".
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM DeletedRecords WHERE Customers_CustomerID = @p0 AND DeletedRecord LIKE 'Deleted Member 202%'", customer)))
            f.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The department starts with no member at all: Add and Save on an empty grid must still create
    ''' the first one without a message.
    ''' </summary>
    <Fact>
    Public Sub AddTheFirstMemberOfADepartment()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            ' idNumber:=Nothing makes OpenMembers skip its member insert.
            Dim f = OpenMembers(customer, idNumber:=Nothing)
            ClickOn(f.PicAdd)
            Type(f.txtIDNumber, "1")
            Type(f.txtLastName, "Jones")
            ClickOn(f.PicSave)
            Assert.Empty(watcher.Seen)
            Assert.Equal("Jones", Db.Scalar("SELECT LastName FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '1'", customer))
            f.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Short access to the program's default form instances. The editors a click opens are read
    ''' through it.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Data_Demon.My.MyProject.MyForms
        Get
            Return Data_Demon.My.MyProject.Forms
        End Get
    End Property

    'Runs a job that opens a modal report viewer, and hands back its report lines when it shows.
    Private Shared Function ReportOf(formName As String, job As Action) As String()
        ' Stays Nothing until a visible form of the named type is found, so the first viewer that
        ' shows is the one read.
        Dim lines As String() = Nothing
        ' A WinForms timer ticks on the UI thread through the message loop. It therefore keeps
        ' firing while the job is blocked inside the viewer's modal ShowDialog.
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = formName AndAlso f.Visible AndAlso lines Is Nothing Then
                                           ' The viewer is found by control name anywhere in the
                                           ' form's control tree. Indexing (0) throws if the form
                                           ' has no ReportViewer1.
                                           Dim viewer = CType(f.Controls.Find("ReportViewer1", True)(0), Microsoft.Reporting.WinForms.ReportViewer)
                                           lines = viewer.RenderedLines
                                           ' Setting DialogResult on a form shown modally closes
                                           ' it. This ends the ShowDialog that job() is waiting
                                           ' in.
                                           f.DialogResult = DialogResult.Cancel
                                       End If
                                   Next
                               End Sub
            t.Start()
            ' Returns only after the modal viewer has been shown and closed by the tick above. The
            ' Using then disposes the timer so it stops ticking.
            job()
        End Using
        ' Still Nothing if no form of that name ever showed.
        Return lines
    End Function

    'Member 101 with one record already in the table (its columns and values after the customer and member ids).
    Private Shared Function OpenMembersWith(ByRef customer As Integer, table As String, columns As String, values As String) As frmMembers
        ' table and columns are joined into the SQL as text, and values must already be SQL
        ' literals. Only the customer and member ids are parameters. "Training", "CourseName,
        ' HoursOfTraining", "'First aid', 2" becomes INSERT INTO Training (Customers_CustomerID,
        ' MemberInformation_MemberID, CourseName, HoursOfTraining) VALUES (@p0, @p1, 'First aid',
        ' 2).
        Return OpenMembers(customer, setup:=Sub(c) Db.Exec("INSERT INTO " & table & " (Customers_CustomerID, MemberInformation_MemberID, " & columns & ") VALUES (@p0, @p1, " & values & ")", c, MemberId(c, "101")))
    End Function

    'Member 101's records of a table in the database: the columns joined by spaces, the records by "|", in order.
    Private Shared Function Records(customer As Integer, table As String, columns As String) As String
        ' Records are ordered by the joined text itself, not by insert order, so "First aid 2.00"
        ' sorts before "Hose Handling ...". CONCAT_WS skips NULL columns, so a record with no
        ' instructor or date shows only its filled columns.
        Return CStr(Db.Scalar("SELECT GROUP_CONCAT(CONCAT_WS(' ', " & columns & ") ORDER BY CONCAT_WS(' ', " & columns & ") SEPARATOR '|') FROM " & table & " WHERE MemberInformation_MemberID = @p0", MemberId(customer, "101")))
    End Function

    'Opens a record editor from its tab, types into it and saves at once.
    Private Shared Sub AddRecord(Of T As Form)(openPic As Control, editor As Func(Of T), fill As Action(Of T), savePic As Func(Of T, Control))
        ' The tab's add icon opens the editor.
        ClickOn(openPic)
        Pump(500)
        ' The editor is read only after the click and the pause, so it is the form the click
        ' showed.
        Dim form = editor()
        fill(form)
        ' The save control is a member of the editor, which is known only once the editor exists;
        ' that is why it comes through a function.
        ClickOn(savePic(form))
        ' Lets the save and the member form's refresh finish before the test queries the database.
        Pump(300)
    End Sub

    'A click on the grid's cell that holds the value, in the column bound to the named one.
    Private Shared Sub ClickCell(grid As DataGridView, column As String, value As String)
        ' Finds the cell by the column's DataPropertyName, not by its index, so the order of the
        ' grid's columns does not matter. First throws if no cell in that column holds the value.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)).First(Function(c) c.OwningColumn.DataPropertyName = column AndAlso CStr(c.Value) = value)
        Application.DoEvents()
    End Sub

    Private Shared ReadOnly Property TodayText As String
        Get
            ' The form a date column takes in the expected strings, where a date a new record gets
            ' from today is compared.
            Return Date.Today.ToString("yyyy-MM-dd")
        End Get
    End Property

    'A training added next to the one the member has; then opened from the grid, changed, and deleted.
    <Fact>
    Public Sub RecordTrainingAndPrintIt()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            ' Member 101 starts with a training of 2 hours that has no instructor and no date.
            Dim f = OpenMembersWith(customer, "Training", "CourseName, HoursOfTraining", "'First aid', 2")
            AddRecord(f.PicAddTraining, Function() Forms.frmEditTraining,
                      Sub(t)
                          Type(t.Course_NameComboBox, "Hose Handling")
                          Type(t.InstructorComboBox, "Chief Brown")
                          Type(t.Hours_of_TrainingNumericUpDown, 4)
                      End Sub, Function(t) t.PicSaveInventory)
            ' The old record shows as "First aid 2.00" because its NULL instructor and date are
            ' skipped. The new one carries the typed instructor, hours shown with two decimals and
            ' today's date.
            Assert.Equal("First aid 2.00|Hose Handling Chief Brown 4.00 " & TodayText, Records(customer, "Training", "CourseName, Instructor, HoursOfTraining, CompletionDate"))
            Dim grid = f.TblTrainingDataGridView
            ' The grid's blank new row, if it has one, is not counted.
            Assert.Equal(2, grid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

            Dim lines = ReportOf("frmMemberTrainingReportViewer", Sub() ClickOn(f.PicPrintTraining))
            ' The report the print icon shows must contain the newly added course.
            Assert.Contains(lines, Function(l) l.Contains("Hose Handling"))

            ClickCell(grid, "CourseName", "Hose Handling")
            ' Raises the grid's CellDoubleClick for the current cell through the protected
            ' OnCellDoubleClick. That opens the training editor on the picked record.
            GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(grid.CurrentCell.ColumnIndex, grid.CurrentCell.RowIndex)})
            Pump(500)
            Dim edit = Forms.frmEditTraining
            ' The editor must be loaded with the double-clicked record, not a blank one.
            Assert.Equal("Hose Handling", edit.Course_NameComboBox.Text)
            Type(edit.Hours_of_TrainingNumericUpDown, 5)
            ClickOn(edit.PicSaveInventory)
            Pump(300)
            ' Only the hours changed, from 4.00 to 5.00. The record was updated in place, not
            ' added a second time.
            Assert.Equal("First aid 2.00|Hose Handling Chief Brown 5.00 " & TodayText, Records(customer, "Training", "CourseName, Instructor, HoursOfTraining, CompletionDate"))

            ' Picks the Hose Handling record again so the delete acts on it and not on First aid.
            ClickCell(grid, "CourseName", "Hose Handling")
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDeleteTraining)
            ' Only the untouched First aid record remains.
            Assert.Equal("First aid 2.00", Records(customer, "Training", "CourseName, Instructor, HoursOfTraining, CompletionDate"))
            ' The delete question is the only message allowed.
            Assert.Empty(watcher.Seen.Where(Function(m) Not m.StartsWith("DELETE TRAINING")))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RecordAPhysicalAndAMaskFitTest()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer, setup:=Sub(c)
                                                    ' A physical with a physician and a date, and a fit
                                                    ' test whose TestDate stays NULL.
                                                    Db.Exec("INSERT INTO Physicals (Customers_CustomerID, MemberInformation_MemberID, Physician, PhysicalDate) VALUES (@p0, @p1, 'Dr. Abel', '2020-01-02')", c, MemberId(c, "101"))
                                                    Db.Exec("INSERT INTO MaskFitTest (Customers_CustomerID, MemberInformation_MemberID, TestResult, MaskSize) VALUES (@p0, @p1, 'Fail', 'Small')", c, MemberId(c, "101"))
                                                End Sub)
            AddRecord(f.PicAddPhysical, Function() Forms.frmEditPhysicals, Sub(p) Type(p.PhysicianComboBox, "Dr. Kay"), Function(p) p.PicSavePhysical)
            ' The new physical takes today as its date: "Dr. Abel 2020-01-02|Dr. Kay" followed by
            ' today.
            Assert.Equal("Dr. Abel 2020-01-02|Dr. Kay " & TodayText, Records(customer, "Physicals", "Physician, PhysicalDate"))
            Assert.Equal(2, f.TblMemberPhysicalsDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

            'the fit test on record has no date: the last fit test shows empty, as a physical's does
            f.MemberTabControl.SelectedTab = f.TabMaskFitTest
            Pump(300)
            ' A NULL test date must show as empty text, not fail or show a default date.
            Assert.Equal("", f.LastMaskFitTestTextBox1.Text)
            AddRecord(f.PicAddFitTest, Function() Forms.frmEditMaskFitTest,
                      Sub(m)
                          Type(m.TestResultComboBox, "Pass")
                          Type(m.MaskSizeComboBox, "Large")
                      End Sub, Function(m) m.PicSaveFitTest)
            ' "Fail Small" has no date because its NULL TestDate is skipped. The new test carries
            ' today's.
            Assert.Equal("Fail Small|Pass Large " & TodayText, Records(customer, "MaskFitTest", "TestResult, MaskSize, TestDate"))
            Assert.Equal(2, f.TblMemberMaskFitTestDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.Empty(watcher.Seen)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RecordAJournalEntryAndPrintIt()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            ' Member 101 starts with one journal entry, Award with the comment "Ten years".
            Dim f = OpenMembersWith(customer, "Journal", "Event, Comments", "'Award', 'Ten years'")
            AddRecord(f.PicAddJournal, Function() Forms.frmEditJournal,
                      Sub(j)
                          Type(j.EventComboBox, "Commendation")
                          Type(j.CommentsTextBox, "Rescue on Main St")
                      End Sub, Function(j) j.PicSaveInventory)
            ' The new entry takes today's date; the seeded one has none.
            Assert.Equal("Award Ten years|Commendation Rescue on Main St " & TodayText, Records(customer, "Journal", "Event, Comments, JournalDate"))
            Dim lines = ReportOf("frmMemberJournalReportViewer", Sub() ClickOn(f.PicPrintJournal))
            Assert.Contains(lines, Function(l) l.Contains("Rescue on Main St"))
            Assert.Empty(watcher.Seen)
            f.Close()
        End Using
    End Sub

    'A journal entry whose comments pass the 255 characters the journal keeps: the save fails with its message and the
    'editor stays open with what was typed; shortened, it saves.
    <Fact>
    Public Sub AJournalEntryThatFailsToSaveKeepsItsText()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer)
            ClickOn(f.PicAddJournal)
            Pump(500)
            Dim j = Forms.frmEditJournal
            ' The sentence is 77 characters. Four copies joined by single spaces make 4 × 77 + 3 =
            ' 311, past the 255 the journal keeps.
            Dim story = String.Join(" ", Enumerable.Repeat("Pulled the driver from the car on Main St and held C-spine until EMS arrived.", 4))
            Type(j.EventComboBox, "Commendation")
            Type(j.CommentsTextBox, story)
            ClickOn(j.PicSaveInventory)
            Pump(300)
            ' The failed save must say so in a message starting "Save Error".
            Assert.Contains(watcher.Seen, Function(m) m.StartsWith("Save Error"))
            ' The editor must not close on a failed save, or what was typed would be lost.
            Assert.True(j.Visible)
            Assert.Equal("Commendation", j.EventComboBox.Text)
            Assert.Equal(story, j.CommentsTextBox.Text)
            ' The first 77 characters are exactly one sentence, well under 255.
            Type(j.CommentsTextBox, story.Substring(0, 77))
            ClickOn(j.PicSaveInventory)
            Pump(300)
            ' A successful save closes the editor.
            Assert.False(j.Visible)
            ' Only the shortened entry reached the table. The failed attempt left no record
            ' behind.
            Assert.Equal("Commendation " & story.Substring(0, 77) & " " & TodayText, Records(customer, "Journal", "Event, Comments, JournalDate"))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RecordAQualificationAndPrintIt()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            ' Member 101 is already qualified on Brush 3, approved by Capt. Lee.
            Dim f = OpenMembersWith(customer, "MemberQualifications", "QualifiedToOperate, ApprovedBy", "'Brush 3', 'Capt. Lee'")
            AddRecord(f.PicAddQualified, Function() Forms.frmEditQualifications,
                      Sub(q)
                          Type(q.Qualified_to_OperateComboBox, "Engine 1")
                          Type(q.Approved_ByComboBox, "Chief Brown")
                      End Sub, Function(q) q.PicSaveInventory)
            ' The approver comes from the combo box typed in, and the date is today's.
            Assert.Equal("Brush 3 Capt. Lee|Engine 1 Chief Brown " & TodayText, Records(customer, "MemberQualifications", "QualifiedToOperate, ApprovedBy, QualifiedDate"))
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
            ' Member 101 already has one hour on Engine 1.
            Dim f = OpenMembersWith(customer, "DrivingHours", "Apparatus, DrivingHours", "'Engine 1', 1")
            ' PicAddCme is the icon that opens the driving hours editor.
            AddRecord(f.PicAddCme, Function() Forms.frmEditDrivingHours,
                      Sub(d)
                          Type(d.ApparatusComboBox, "Ladder 2")
                          Type(d.HoursOfTrainingNumericUpDown, 3)
                      End Sub, Function(d) d.PicSaveDrivingHours)
            ' Hours appear with two decimals, 1.00 and 3.00. Only the new record carries a date.
            Assert.Equal("Engine 1 1.00|Ladder 2 3.00 " & TodayText, Records(customer, "DrivingHours", "Apparatus, DrivingHours, DrivingDate"))
            Dim lines = ReportOf("frmDriverTrainingReportViewer", Sub() ClickOn(f.PicPrintCme))
            Assert.Contains(lines, Function(l) l.Contains("Ladder 2"))
            Assert.Empty(watcher.Seen)
            f.Close()
        End Using
    End Sub


    'Member 101 holds a helmet and boots: the helmet, picked on the Inventory tab and deleted, is gone; the boots stay.
    <Fact>
    Public Sub DeleteAnItemOfTheMembersInventory()
        Dim customer As Integer
        ' The watcher answers the delete question with Yes from the start.
        Using watcher As New DialogWatcher() With {.Answer = DialogResult.Yes}
            ' Both items are inserted in one statement. The same parameters serve both rows.
            Dim f = OpenMembers(customer, setup:=Sub(c) Db.Exec("INSERT INTO Inventory (Customers_CustomerID, MemberInformation_MemberID, InventoryItem, PersonalInventory) VALUES (@p0, @p1, 'Helmet', 1), (@p0, @p1, 'Boots', 1)", c, MemberId(c, "101")))
            ' The inventory grid is read only after its tab is selected and the form has had time
            ' to fill it.
            f.MemberTabControl.SelectedTab = f.TabInventory
            Pump(300)
            Dim grid = f.TblInventoryDataGridView
            ClickCell(grid, "InventoryItem", "Helmet")
            ClickOn(f.PicDeleteInventory)
            Assert.Equal("Boots", Db.Scalar("SELECT GROUP_CONCAT(InventoryItem) FROM Inventory WHERE Customers_CustomerID = @p0", customer))
            ' Rows.Count counts every row, so 1 means just the boots, with no blank new row.
            Assert.Equal(1, grid.Rows.Count)
            ' The delete question is the only message, in this exact wording.
            Assert.Equal({"DELETE INVENTORY: Would you like to delete selected item(s) ?"}, watcher.Seen)
            f.Close()
        End Using
    End Sub

    'The same in the member inventory window that the inventory screen opens.
    <Fact>
    Public Sub DeleteAnItemInTheMemberInventoryWindow()
        ' Opens the inventory screen directly rather than through OpenMembers, so the customer and
        ' member are set up here by hand.
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        ' Edit rights for the inventory screen, set on the login's default instance before the
        ' screen is built.
        Forms.frmLogin.InventoryButtonEdit = True
        Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '101', 'Smith', 'Ann', 'Active')", customer)
        Db.Exec("INSERT INTO Inventory (Customers_CustomerID, MemberInformation_MemberID, InventoryItem, PersonalInventory) VALUES (@p0, @p1, 'Helmet', 1), (@p0, @p1, 'Boots', 1)", customer, MemberId(customer, "101"))
        ' WhenShown runs the callback when frmMemberInventory shows. Because that window's show
        ' blocks the click below, all of its checks run inside the callback.
        Using watcher As New DialogWatcher() With {.Answer = DialogResult.Yes}, shown As New WhenShown("frmMemberInventory",
                Sub(d)
                    Dim m = CType(d, frmMemberInventory)
                    ' Lets the window fill its grid before a cell is picked.
                    Pump(600)
                    ClickCell(m.TblInventoryDataGridView, "InventoryItem", "Helmet")
                    ClickOn(m.PicDeleteInventory)
                    Assert.Equal(1, m.TblInventoryDataGridView.Rows.Count)
                    m.Close()
                End Sub)
            Dim inventory = Forms.frmEquipmentInventory
            inventory.Show()
            Pump(800)
            ClickOn(inventory.OpenMemberInventoryButton)
            ' Done confirms the callback ran. Failure holds any assertion that failed inside it,
            ' which would otherwise be lost in the window's own loop.
            Assert.True(shown.Done)
            Assert.Null(shown.Failure)
            Assert.Equal("Boots", Db.Scalar("SELECT GROUP_CONCAT(InventoryItem) FROM Inventory WHERE Customers_CustomerID = @p0", customer))
            ' This window's question has its own wording, which the test matches exactly.
            Assert.Equal({"DELETE INVENTORY: Would you Like To delete selected item(s) ?"}, watcher.Seen)
            inventory.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EnrolAnRfidCardRefusingOneGivenToAnotherMember()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            'this computer has a reader; member 102 already holds the card 0000012007 (bytes 0,0,0,0,0,1,200,7)
            Dim f = OpenMembers(customer, setup:=Sub(c)
                                                    ' The form's machine name matches the
                                                    ' RegisteredComputers row below, whose RFIDinstalled
                                                    ' flag is what lets the Enrol button show.
                                                    Forms.frmLogin.myMachineName = Environment.MachineName
                                                    Db.Exec("INSERT INTO RegisteredComputers (Customers_CustomerID, MachineName, RFIDinstalled) VALUES (@p0, @p1, 1)", c, Environment.MachineName)
                                                    Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status, CardNumber) VALUES (@p0, '102', 'Jones', 'Bob', 'Active', '0000012007')", c)
                                                End Sub)
            ' The button shows only because this computer is registered with a reader.
            Assert.True(f.EnroleButton.Visible)
            ' Member 101 is selected, so the enrolment is for 101 and not for 102.
            f.tblEmployeeInformationDataGridView.CurrentCell = f.tblEmployeeInformationDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "101").Cells(0)
            Pump(300)
            ' pcProxDLLAPI.CardOnReader holds the bytes the reader reports.
            pcProxDLLAPI.CardOnReader = {0, 0, 0, 0, 0, 1, 200, 7}
            'once the duplicate is refused, a new card is presented
            Using swap As New Timer With {.Interval = 100}
                ' The tick waits for the duplicate message and then puts a different card on the
                ' reader. An enrolment that keeps reading after refusing the first card then finds
                ' the new one.
                AddHandler swap.Tick, Sub()
                                          ' Checked on each tick. After the duplicate message it
                                          ' keeps setting the same second card.
                                          If watcher.Seen.Any(Function(m) m.StartsWith("Duplicate Credential")) Then pcProxDLLAPI.CardOnReader = {0, 0, 0, 0, 0, 0, 9, 9}
                                      End Sub
                swap.Start()
                ' Returns once the enrolment and every message it shows are done. The Using then
                ' disposes the swap timer.
                ClickOn(f.EnroleButton)
            End Using
            ' Cleared so no later test finds a card on the reader.
            pcProxDLLAPI.CardOnReader = Nothing
            ' The refusal names the member who already holds the card, with two spaces between the
            ' ID and the name.
            Assert.Contains(watcher.Seen, Function(m) m = "Duplicate Credential: 102  Bob Jones is already enrolled with this ID")
            ' Member 101 gets the second card's number.
            Assert.Equal("00000099", Db.Scalar("SELECT CardNumber FROM MemberInformation WHERE Customers_CustomerID = @p0 AND IDNumber = '101'", customer))
            ' Member 102 keeps the card it held.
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
            ' Each print icon opens a modal viewer, read and closed by ReportOf.
            Dim tags = ReportOf("frmAccountabilityTagsReportViewer", Sub() ClickOn(f.Print_Accountability_Tags_Pic))
            Assert.Empty(watcher.Seen)
            Assert.Contains(tags, Function(l) l.Contains("Smith"))
            ' The ID cards report must also name member 101.
            Dim cards = ReportOf("frmMemberID_CardReportViewer", Sub() ClickOn(f.Print_ID_Cards_Pic))
            Assert.Contains(cards, Function(l) l.Contains("Smith"))
            Assert.Empty(watcher.Seen)
            f.Close()
        End Using
    End Sub

    'A user's typing into a grid: a click on the cell (in the column bound to the named one), then the text.
    Friend Shared Sub TypeInCell(grid As DataGridView, row As Integer, column As String, value As String)
        ' Picks the cell of the given row whose column is bound to the named property, then hands
        ' the typing to Grids.TypeInCell.
        grid.CurrentCell = grid.Rows(row).Cells.Cast(Of DataGridViewCell).First(Function(c) c.OwningColumn.DataPropertyName = column)
        Grids.TypeInCell(grid, value)
    End Sub

    'In a list editor: Add clicked, the row it adds at the bottom typed into (bound column, text, ...), Save clicked at once.
    Friend Shared Sub AddToList(editor As Form, ParamArray cells() As String)
        ' Add and Save are found by control name anywhere in the editor, so every list editor used
        ' this way must name them PicAdd and PicSave.
        ClickOn(editor.Controls.Find("PicAdd", True)(0))
        ' Single throws unless the editor holds exactly one grid among its top-level controls.
        Dim grid = editor.Controls.OfType(Of DataGridView)().Single()
        ' cells come in pairs of bound column and text, so an odd count would index past the end.
        ' {"City", "Springfield", "State", "NY", "ZipCode", "12345"} fills three cells of the same
        ' row.
        For i = 0 To cells.Length - 1 Step 2
            ' The last row is the one Add appended, so each pair goes into the new entry.
            TypeInCell(grid, grid.Rows.Count - 1, cells(i), cells(i + 1))
        Next
        ClickOn(editor.Controls.Find("PicSave", True)(0))
    End Sub

    'A list's entries in the database, sorted, joined by "|".
    Friend Shared Function Listed(customer As Integer, table As String, column As String) As String
        ' Covers the whole customer's list, not one member. Sorting makes the expected text
        ' independent of insert order.
        Return CStr(Db.Scalar("SELECT GROUP_CONCAT(" & column & " ORDER BY " & column & " SEPARATOR '|') FROM " & table & " WHERE Customers_CustomerID = @p0", customer))
    End Function

    'The list editors opened from the member form's icons: an entry typed into a list beside the one it holds, saved,
    'reaches the member form's choices; the town icon then renames the town the zip code icon added.
    <Fact>
    Public Sub EditTheMemberFormsLists()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            ' Each tuple holds the table, its column, the entry seeded in the database and the
            ' entry the test types. Every typed entry sorts after its seed, so Listed gives
            ' seed|typed, e.g. "Captain|Lieutenant" or "11111|12345".
            Dim lists = {("RankList", "MemberRank", "Captain", "Lieutenant"), ("HazMatLevelList", "HazMatLevel", "Awareness", "Technician"),
                         ("StreetNameList", "StreetName", "Elm St", "Main St"), ("StationList", "StationName", "Station 1", "Station 2"),
                         ("City_ZipCodeList", "ZipCode", "11111", "12345")}
            Dim f = OpenMembers(customer, setup:=Sub(c)
                                                    For Each l In lists
                                                        ' Table and column names are joined into the SQL.
                                                        ' Only the customer and the seeded entry are
                                                        ' parameters.
                                                        Db.Exec("INSERT INTO " & l.Item1 & " (Customers_CustomerID, " & l.Item2 & ") VALUES (@p0, @p1)", c, l.Item3)
                                                    Next
                                                End Sub)
            ' Each tuple holds the member form's icon, the list editor's form name, the cells to
            ' type and the combo box that should then offer the entry. The CType on the first sets
            ' the tuple's element type to ComboBox for all five.
            For Each l In {(f.RankListPic, "frmRankList", {"MemberRank", "Lieutenant"}, CType(f.RankComboBox, ComboBox)),
                           (f.HazmatListPic, "frmHazMatList", {"HazMatLevel", "Technician"}, f.HAZ_MAT_LevelComboBox),
                           (f.PicEditStreetList, "frmStreetNameList", {"StreetName", "Main St"}, f.Street_NameComboBox),
                           (f.PicEditStationList, "frmStationNameList", {"StationName", "Station 2"}, f.StationComboBox),
                           (f.PicEditZipCodeList, "frmCity_ZipCodeList", {"City", "Springfield", "State", "NY", "ZipCode", "12345"}, f.ZipCodeComboBox)}
                ' The editor each icon opens blocks the click, so the typing and closing happen in
                ' the watcher's callback for that form name. Each round replaces the previous
                ' callback.
                watcher.OnShown(l.Item2) = Sub(form)
                                               AddToList(form, l.Item3)
                                               form.Close()
                                           End Sub
                ClickOn(l.Item1)
                ' After the editor closes, the member form's combo box must already offer the
                ' typed entry.
                Assert.Contains(l.Item3.Last(), l.Item4.Items.Cast(Of Object).Select(Function(i) i.ToString()))
            Next
            For Each l In lists
                Assert.Equal(l.Item3 & "|" & l.Item4, Listed(customer, l.Item1, l.Item2))
            Next
            ' The zip code row also kept the state typed into its own cell.
            Assert.Equal("NY", Db.Scalar("SELECT State FROM City_ZipCodeList WHERE Customers_CustomerID = @p0 AND City = 'Springfield' AND ZipCode = '12345'", customer))

            ' The town icon opens the same City_ZipCodeList editor. The callback renames the
            ' Springfield row rather than adding one.
            watcher.OnShown("frmCity_ZipCodeList") = Sub(form)
                                                         Dim grid = form.Controls.OfType(Of DataGridView)().Single()
                                                         ' The row is found by its first cell's value, the
                                                         ' city. The new city is typed into the column bound
                                                         ' to City.
                                                         TypeInCell(grid, grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value.ToString() = "Springfield").Index, "City", "Shelbyville")
                                                         ClickOn(form.Controls.Find("PicSave", True)(0))
                                                         form.Close()
                                                     End Sub
            ClickOn(f.PicEditTownList)
            Assert.Contains("Shelbyville", f.CityComboBox.Items.Cast(Of String))
            ' The rename kept the row's state and zip code.
            Assert.Equal("NY", Db.Scalar("SELECT State FROM City_ZipCodeList WHERE Customers_CustomerID = @p0 AND City = 'Shelbyville' AND ZipCode = '12345'", customer))
            ' None of the editors reported an error.
            Assert.DoesNotContain(watcher.Seen, Function(m) m.Contains("ERROR"))
            f.Close()
        End Using
    End Sub

    'The record editors' own lists (physician, journal entry, qualification, approved by): an entry typed into the list
    'editor the record editor opens, beside the one the list holds, reaches that editor's choices. Then a mask fit test
    'goes to the member selected then.
    <Fact>
    Public Sub EditTheRecordEditorsLookupLists()
        Dim customer As Integer
        Using watcher As New DialogWatcher()
            Dim f = OpenMembers(customer, setup:=Sub(c)
                                                    ' A second member, used at the end to check that a
                                                    ' record goes to whichever member is selected.
                                                    Db.Exec("INSERT INTO MemberInformation (Customers_CustomerID, IDNumber, LastName, FirstName, Status) VALUES (@p0, '102', 'Jones', 'Bob', 'Active')", c)
                                                    ' Each list is seeded with "A first", which sorts
                                                    ' before every entry typed below.
                                                    For Each l In {("PhysicianList", "Physician"), ("JournalList", "JournalEvent"), ("QualifiedToOperateList", "QualifiedToOperate"), ("ApprovedByList", "ApprovedBy")}
                                                        Db.Exec("INSERT INTO " & l.Item1 & " (Customers_CustomerID, " & l.Item2 & ") VALUES (@p0, 'A first')", c)
                                                    Next
                                                End Sub)
            ' Selects a member's row by the ID in its first cell and lets the form load that
            ' member.
            Dim pick = Sub(id As String)
                           f.tblEmployeeInformationDataGridView.CurrentCell = f.tblEmployeeInformationDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = id).Cells(0)
                           Pump(300)
                       End Sub
            pick("101")
            ' Each tuple holds the icon that opens the record editor, its form name, the editor's
            ' icon for its list, the list editor's form name, the table and column, the entry to
            ' add and the editor's combo box to check. Qualifications appear twice, once for each
            ' of its two lists.
            For Each l In {(f.PicAddPhysical, "frmEditPhysicals", "PicEditPhysicianList", "frmPhysicianList", "PhysicianList", "Physician", "Dr. Kay", "PhysicianComboBox"),
                           (f.PicAddJournal, "frmEditJournal", "PicEditJournalEntryList", "frmJournalEntryList", "JournalList", "JournalEvent", "Commendation", "EventComboBox"),
                           (f.PicAddQualified, "frmEditQualifications", "PicEditQualifiedList", "frmQualificationList", "QualifiedToOperateList", "QualifiedToOperate", "Engine 1", "Qualified_to_OperateComboBox"),
                           (f.PicAddQualified, "frmEditQualifications", "PicEditAprovedByList", "frmApprovedByList", "ApprovedByList", "ApprovedBy", "Chief Brown", "Approved_ByComboBox")}
                ' The list editor blocks the click that opens it, so its typing runs in this
                ' callback.
                watcher.OnShown(l.Item4) = Sub(form)
                                               AddToList(form, l.Item6, l.Item7)
                                               form.Close()
                                           End Sub
                ClickOn(l.Item1)
                Pump(500)
                ' The record editor is found among the open forms by type name, after the pause
                ' gave it time to show.
                Dim editor = Application.OpenForms.Cast(Of Form).First(Function(o) o.GetType().Name = l.Item2)
                ClickOn(editor.Controls.Find(l.Item3, True)(0))
                Assert.Contains(l.Item7, CType(editor.Controls.Find(l.Item8, True)(0), ComboBox).Items.Cast(Of Object).Select(Function(i) i.ToString()))
                ' The list in the database now holds the seed and the new entry, e.g. "A first|Dr.
                ' Kay".
                Assert.Equal("A first|" & l.Item7, Listed(customer, l.Item5, l.Item6))
                editor.Close()
                Pump(300)
            Next
            ' Member 102 is selected after all the editors above were opened for 101.
            pick("102")
            AddRecord(f.PicAddFitTest, Function() Forms.frmEditMaskFitTest, Sub(m) Type(m.TestResultComboBox, "Pass"), Function(m) m.PicSaveFitTest)
            ' The fit test was saved under member 102, the member selected when it was added.
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM MaskFitTest WHERE MemberInformation_MemberID = @p0", MemberId(customer, "102"))))
            Assert.DoesNotContain(watcher.Seen, Function(m) m.Contains("ERROR"))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub UploadOpenAndDeleteMemberAttachmentsOverFtps()
        Dim customer As Integer
        ' An FTPS server serving a folder named member_attachments, and the watcher, both live
        ' until the test ends.
        Using server As New FtpsServer("member_attachments"), watcher As New DialogWatcher()
            'what the main menu reads from Global_Messages, and the folder the login makes; the form copies them when made
            Dim f = OpenMembers(customer, setup:=Sub(c)
                                                    server.ServeTheMainMenu()
                                                End Sub)
            ' The local folder downloads go to must exist before the double-click below.
            IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Attachments"))
            Dim member = MemberId(customer, "101")
            Dim cert = IO.Path.Combine(server.Folder, "first aid.txt")
            ' A file in the server's folder serves as the source dropped on the list.
            IO.File.WriteAllText(cert, "First aid 2026")

            'upload: a file dropped on the Attachments tab's list
            Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, {cert}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
            ' Raises DragDrop on the list through the protected OnDragDrop, which uploads the
            ' dropped file.
            GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.AttachmentsListBox, {drop})
            Assert.Empty(watcher.Seen)
            ' The stored name joins the customer and member ids to the original file name. For
            ' customer 7 and member 12 it is "doc7_MID12! first aid.txt".
            Dim stored = "doc" & customer & "_MID" & member & "! first aid.txt"
            Assert.Equal("First aid 2026", IO.File.ReadAllText(server.PathOf(stored)))
            ' Exactly one attachment row under that name for this member.
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM MemberAttachments WHERE Customers_CustomerID = @p0 AND MemberInformation_MemberID = @p1 AND AttachmentFileName = @p2", customer, member, stored)))
            'an upper-case .EXE is refused as a lower-case one is
            Dim setup = IO.Path.Combine(server.Folder, "SETUP.EXE")
            IO.File.WriteAllText(setup, "MZ")
            GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.AttachmentsListBox, {New DragEventArgs(New DataObject(DataFormats.FileDrop, {setup}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
            ' The refusal names the extension in lower case. The block message is the only one
            ' shown.
            Assert.Equal({"FILE BLOCKED: Prohibited file type (.exe)"}, watcher.Seen.ToArray())
            ' The refused file never reached the list, which still holds only the first upload.
            Assert.Equal({stored}, f.AttachmentsListBox.Items.Cast(Of String).ToArray())

            'open: a double-click downloads it into the Attachments folder
            Dim local = IO.Path.Combine(Application.StartupPath, "Attachments", stored)
            ' The local copy is removed first, so only the download can make it exist.
            IO.File.Delete(local)
            f.AttachmentsListBox.SelectedIndex = 0
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.AttachmentsListBox, {EventArgs.Empty})
            ' The download ends asynchronously, so the test waits up to ten seconds for the file
            ' to appear.
            Dim until = Date.Now.AddSeconds(10)
            While Not IO.File.Exists(local) AndAlso Date.Now < until
                Pump(100)
            End While
            ' The file can exist before its contents are fully written. The extra pause comes
            ' before reading it.
            Pump(500)
            Assert.Equal("First aid 2026", IO.File.ReadAllText(local))
            IO.File.Delete(local)

            'delete: after the question, gone from the table, the list and the server
            f.AttachmentsListBox.SelectedIndex = 0
            watcher.Answer = DialogResult.Yes
            ClickOn(f.PicDeleteAttachment)
            until = Date.Now.AddSeconds(10)
            ' The server copy's removal also ends asynchronously, with the same ten-second limit.
            While IO.File.Exists(server.PathOf(stored)) AndAlso Date.Now < until
                Pump(100)
            End While
            Pump(300)
            Assert.False(IO.File.Exists(server.PathOf(stored)))
            ' No attachment row is left for the customer.
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM MemberAttachments WHERE Customers_CustomerID = @p0", customer)))
            Assert.Empty(f.AttachmentsListBox.Items)
            f.Close()
            'Under Mono, Process.Start of a data file finds no desktop handler and says "Access denied"; on Windows the default program opens it.
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error") AndAlso Not m.StartsWith("Error Opening Attachemts")))
        End Using
    End Sub

    'The photo: a picture chosen in frmUpdateImage's file dialog, cropped and saved in the crop form, goes to the
    'server's images folder and shows on the member.
    <Fact>
    Public Sub SetTheMemberPhotoOverFtps()
        ' leftOpen records whether frmUpdateImage was still showing once the crop form's Save had
        ' run.
        Dim customer As Integer, leftOpen As Boolean
        Using server As New FtpsServer("images"), watcher As New DialogWatcher()
            Dim f = OpenMembers(customer, setup:=Sub(c)
                                                    server.ServeTheMainMenu()
                                                End Sub)
            ' The stored photo name joins the customer and member ids, e.g. "pic7_MID12.jpg" for
            ' customer 7 and member 12.
            Dim name = "pic" & customer & "_MID" & MemberId(customer, "101") & ".jpg"
            'the folder the login makes
            IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Photos"))
            ' The local copy the photo save leaves behind, removed at the end.
            Dim saved = IO.Path.Combine(Application.StartupPath, "Photos", name)
            Dim picture = IO.Path.Combine(server.Folder, "ann.jpg")
            ' A plain 300 × 400 picture written as a JPEG into the server's folder, where the file
            ' dialog will pick it.
            Using b As New Drawing.Bitmap(300, 400)
                b.Save(picture, Drawing.Imaging.ImageFormat.Jpeg)
            End Using
            'Choose New Image, the picture picked in the file dialog, a box dragged over it in the crop form, Save
            watcher.OnShown("frmUpdateImage") = Sub(u) u.BeginInvoke(New Action(Sub()
                                                                                    StationUi.Click(CType(u, frmUpdateImage).PicChooseNewImage)
                                                                                    'the crop form's Save closes this form too
                                                                                    u.BeginInvoke(New Action(Sub()
                                                                                                                 ' Closes the update form if it is still open, so the
                                                                                                                 ' test can go on; the assertion below then fails on
                                                                                                                 ' leftOpen.
                                                                                                                 leftOpen = u.Visible
                                                                                                                 If leftOpen Then u.Close()
                                                                                                             End Sub))
                                                                                End Sub))
            ' The file dialog shows as a form named DialogForm. Its callback picks the prepared
            ' picture in frmUpdateImage's OpenFileDialog.
            watcher.OnShown("DialogForm") = Sub(d) DialogWatcher.PickFile(Forms.frmUpdateImage.OpenFileDialog, picture)
            watcher.OnShown("frmCropMemberPhoto") = Sub(c) c.BeginInvoke(New Action(Sub()
                                                                                        Dim crop = CType(c, frmCropMemberPhoto)
                                                                                        For Each m In {"OnMouseDown", "OnMouseMove", "OnMouseUp"}
                                                                                            ' Mouse down at (50, 50), then move and up at (250,
                                                                                            ' 250), all with the left button. This drags a box
                                                                                            ' over the picture as a user would.
                                                                                            GetType(Control).GetMethod(m, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(crop.cropPictureBox, {New MouseEventArgs(MouseButtons.Left, 1, If(m = "OnMouseDown", 50, 250), If(m = "OnMouseDown", 50, 250), 0)})
                                                                                        Next
                                                                                        ' Saves the crop once the box is drawn.
                                                                                        StationUi.Click(crop.SaveButton)
                                                                                    End Sub))
            ' Returns after frmUpdateImage and every dialog it opened have closed.
            ClickOn(f.PhotoButton)
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
            Assert.False(leftOpen)
            Using photo = Drawing.Image.FromFile(server.PathOf(name))
                ' The file on the server and the image on the member form must have the same size,
                ' so the form shows the uploaded photo.
                Assert.Equal(New Drawing.Size(255, 225), photo.Size)
            End Using
            Assert.Equal(New Drawing.Size(255, 225), f.PicMember.Image.Size)
            f.Close()
            'customer ids start again in a new database: a later run's member must not find this photo
            IO.File.Delete(saved)
        End Using
    End Sub

End Class
