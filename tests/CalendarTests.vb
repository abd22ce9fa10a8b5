Imports System.Globalization
Imports System.IO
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

    Private Shared Sub DoubleClickOn(c As Control)
        Invoke(c, "OnDoubleClick", EventArgs.Empty)
    End Sub

    'Enters a value as a user does: the control's bindings take it when the user leaves the field.
    Private Shared Sub Typed(c As Control, text As String)
        c.Text = text
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    'Mono's ContainerControl.Validate does nothing, so the values on the form reach the row only as the user
    'leaves each field: this leaves them all, as tabbing through the form does.
    Private Shared Sub LeaveFields(bs As BindingSource)
        For Each b As Binding In bs.CurrencyManager.Bindings
            Try
                b.WriteValue()
            Catch
            End Try
        Next
    End Sub

    Private Shared Sub Pump(ms As Integer)
        Dim t = Date.Now.AddMilliseconds(ms)
        While Date.Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Shared ReadOnly Failures As New List(Of String)

    'Runs the action on the first shown form of type T (a modal dialog), on the UI thread.
    Private Shared Function WhenShown(Of T As Form)(action As Action(Of T)) As Timer
        Dim tick As New Timer With {.Interval = 150}
        AddHandler tick.Tick, Sub()
                                  Dim f = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
                                  If f IsNot Nothing Then
                                      tick.Stop()
                                      Try
                                          'Mono leaves ShowDialog's loop only on a DialogResult once the form disposes itself on close.
                                          f.DialogResult = DialogResult.None
                                          action(f)
                                          If Not f.Visible OrElse f.IsDisposed Then f.DialogResult = DialogResult.OK
                                      Catch ex As Exception
                                          Failures.Add(ex.ToString)
                                      End Try
                                      If f.Visible Then
                                          Failures.Add(f.Name & " stayed open")
                                          f.Close()
                                      End If
                                  End If
                              End Sub
        tick.Start()
        Return tick
    End Function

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
            Assert.True(Failures.Count = 0 AndAlso watcher.Seen.Count = 0, String.Join(vbLf, Failures.Concat(watcher.Seen)))
        End Using
    End Sub

    <Fact>
    Public Sub AddEditAndRepeatAnEventFromTheCalendar()
        Dim customer = NewDepartment()
        Db.Exec("INSERT INTO EventDescriptionList (Customers_CustomerID, EventDescription) VALUES (@p0, 'Pump drill')", customer)
        Dim day = New Date(Today.Year, Today.Month, 1).AddMonths(1).AddDays(13)
        Using watcher As New DialogWatcher()
            Dim f = OpenCalendar()
            ClickOn(f.NextMonthButton)
            Pump(500)

            'Double-clicking an empty day adds an event on it.
            WhenShown(Of frmEditCalendar)(Sub(d)
                                               Assert.Contains("Pump drill", d.DescriptionComboBox.Items.Cast(Of String))
                                               Typed(d.DescriptionComboBox, "Pump drill")
                                               Typed(d.StartTime, "18:30")
                                               LeaveFields(d.AttendanceBindingSource)
                                               ClickOn(d.PicSave)
                                           End Sub)
            DoubleClickOn(DayList(f, day))
            Pump(400)
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM Attendance WHERE Customers_CustomerID = @p0 AND EventDate = @p1 AND Description = 'Pump drill' AND StartTime = '18:30' AND DisplayOnCalendar = 1", customer, day)))
            Assert.StartsWith("18:30 Pump drill", DayList(f, day).Items(0).ToString)

            'Double-clicking the event opens it; the edit is saved on the same row.
            WhenShown(Of frmEditCalendar)(Sub(d)
                                               Assert.Equal("Pump drill", d.DescriptionComboBox.Text)
                                               Typed(d.DescriptionComboBox, "Pump drill at the lake")
                                               LeaveFields(d.AttendanceBindingSource)
                                               ClickOn(d.PicSave)
                                           End Sub)
            DayList(f, day).SelectedIndex = 0
            DoubleClickOn(DayList(f, day))
            Pump(400)
            Assert.Equal("Pump drill at the lake", Db.Scalar("SELECT Description FROM Attendance WHERE Customers_CustomerID = @p0 AND EventDate = @p1", customer, day))

            'Recurring: the same weekday of the same week in each of the next three months.
            Dim weekday = day.DayOfWeek
            Dim week = CInt(Math.Floor(day.Day / 7.01))
            WhenShown(Of frmEditCalendar)(Sub(d)
                                               ClickOn(d.RecurringPic)
                                               d.OccurancesNumericUpDown.Value = 3
                                               d.RadioButton1.Checked = True
                                               Assert.Equal(3, d.OccurenceCheckedListBox.Items.Count)
                                               ClickOn(d.okButton)
                                           End Sub)
            DayList(f, day).SelectedIndex = 0
            DoubleClickOn(DayList(f, day))
            Pump(400)
            Dim dates = New List(Of Date)
            For Each v In {1, 2, 3}
                Dim m = New Date(day.Year, day.Month, 1).AddMonths(v)
                Dim d = m
                Do Until d.DayOfWeek = weekday
                    d = d.AddDays(1)
                Loop
                dates.Add(d.AddDays(week * 7))
            Next
            For Each d In dates
                Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM Attendance WHERE Customers_CustomerID = @p0 AND EventDate = @p1 AND Description = 'Pump drill at the lake' AND StartTime = '18:30' AND DisplayOnCalendar = 1", customer, d)))
            Next
            f.Close()
            Assert.True(Failures.Count = 0 AndAlso watcher.Seen.Count = 0, String.Join(vbLf, Failures.Concat(watcher.Seen)))
        End Using
    End Sub

End Class
