Imports System.Globalization
Imports System.Reflection
Imports Data_Demon

'Calendar, event attendance and sharing (issue 8), driven as the program joins them.
Public Class CalendarTests

    Private Shared Sub Invoke(target As Object, method As String, ParamArray args() As Object)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, args)
        Application.DoEvents()
    End Sub

    Private Shared Sub ClickOn(c As Control)
        Invoke(c, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Sub Pump(ms As Integer)
        Dim t = Date.Now.AddMilliseconds(ms)
        While Date.Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    'Behind the licence check with calendar and attendance rights, a US department with one member.
    Private Shared Function NewDepartment() As Integer
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        Data_Demon.My.MyProject.Forms.frmLogin.CalendarButtonEdit = True
        Data_Demon.My.MyProject.Forms.frmLogin.AttendanceButtonEdit = True
        Return customer
    End Function

    Private Shared Function NewEvent(customer As Integer, day As Date, description As String, Optional time As String = "19:00") As Integer
        Db.Exec("INSERT INTO Attendance (Customers_CustomerID, EventDate, StartTime, Description, DrillLength, DisplayOnCalendar, Location, Reminder) VALUES (@p0, @p1, @p2, @p3, 2, 1, 'Station 1', '1 Hour')", customer, day, time, description)
        Return CInt(Db.Scalar("SELECT MAX(EventID) FROM Attendance"))
    End Function

    Private Shared Function DayList(f As frmCalendar, day As Date) As ListBox
        Return CType(f.Panel1.Controls("Day" & CInt((day - f.FirstDay).TotalDays) & "ListBox"), ListBox)
    End Function

    Private Shared Function OpenCalendar() As frmCalendar
        Dim f = Data_Demon.My.MyProject.Forms.frmCalendar
        f.Show()
        Pump(800)
        Return f
    End Function

    <Fact>
    Public Sub CalendarNavigatesMonthsAndYearsAndShowsTheMonthsEvents()
        Dim customer = NewDepartment()
        Dim first = New Date(Today.Year, Today.Month, 1)
        NewEvent(customer, first.AddMonths(1).AddDays(9), "Hose drill")
        NewEvent(customer, first.AddMonths(13).AddDays(2), "Annual meeting")
        Db.Exec("INSERT INTO Attendance (Customers_CustomerID, EventDate, StartTime, Description, DisplayOnCalendar) VALUES (@p0, @p1, '18:00', 'Hidden', 0)", customer, first.AddMonths(1).AddDays(9))
        Using watcher As New DialogWatcher()
            Dim f = OpenCalendar()
            Assert.Equal(first.ToString("MMMM yyyy"), f.lblMonth.Text)

            ClickOn(f.NextMonthButton)
            Pump(500)
            Assert.Equal(first.AddMonths(1).ToString("MMMM yyyy"), f.lblMonth.Text)
            Dim items = DayList(f, first.AddMonths(1).AddDays(9)).Items.Cast(Of String).ToList()
            Assert.Single(items)
            Assert.StartsWith("19:00 Hose drill", items(0))

            ClickOn(f.NextYearButton)
            Pump(500)
            Assert.Equal(first.AddMonths(13).ToString("MMMM yyyy"), f.lblMonth.Text)
            Assert.StartsWith("19:00 Annual meeting", DayList(f, first.AddMonths(13).AddDays(2)).Items(0).ToString)

            ClickOn(f.PreviousYearButton)
            ClickOn(f.PreviousMonthButton)
            Pump(500)
            Assert.Equal(first.ToString("MMMM yyyy"), f.lblMonth.Text)
            f.Close()
            Assert.Empty(watcher.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickingAnEmptyDayAddsAnEventThroughTheEditor()
        Dim customer = NewDepartment()
        Using watcher As New DialogWatcher(), shown As New WhenShown("frmEditCalendar",
                Sub(f)
                    Dim edit = CType(f, frmEditCalendar)
                    edit.DescriptionComboBox.Text = "Ladder drill"
                    edit.StartTime.Text = "18:30"
                    For Each c As Control In {edit.DescriptionComboBox, edit.StartTime, edit.Customers_CustomerIDTextBox, edit.DateDateTimePicker}
                        For Each b As Binding In c.DataBindings
                            b.WriteValue()
                        Next
                    Next
                    'Clicked without pumping messages: the editor disposes itself in FormClosed, and a pump
                    'before ShowDialog's loop looks again leaves Mono's loop waiting on a form without a window.
                    StationUi.Click(edit.PicSave)
                    'A failed save leaves the editor open; closing it keeps the test from hanging.
                    If Not edit.IsDisposed AndAlso edit.Visible Then edit.Close()
                End Sub)
            Dim cal = OpenCalendar()
            Dim list = DayList(cal, cal.FirstDay)
            list.ClearSelected()
            Invoke(list, "OnDoubleClick", EventArgs.Empty)
            Assert.True(shown.Done)
            Assert.Null(shown.Failure)
            Assert.Empty(watcher.Seen)
            Assert.True(cal.Enabled)
            Assert.Equal(cal.FirstDay.Date, CDate(Db.Scalar("SELECT EventDate FROM Attendance WHERE Customers_CustomerID = @p0 AND Description = 'Ladder drill'", customer)).Date)
            cal.Close()
        End Using
    End Sub
End Class
