' Draws a six-week month grid on the calendar form, lets the user step it by month or year, and
' then loads which dates have events from a MySQL table. Each navigation handler changes the
' shared SelectedMonth offset, calls LoadCalendar to compute FirstDay and set the 42 day labels
' and today's highlight, and then calls FillDates to clear the 42 list boxes and start LoadTimer.
' When the timer ticks it stops itself, rebuilds DateListString for the grid's date range, and
' calls LoadDay0 through LoadDay41 in index order. FirstDay must already be set by LoadCalendar
' when the timer fires, because both the query range and the grid start from it.
Imports MySql.Data.MySqlClient
Partial Public Class frmCalendar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties every cell's list box and then arms LoadTimer. The event loading itself happens
    ''' later, in LoadTimer_Tick. Callers run LoadCalendar first, so FirstDay is already correct for
    ''' the new month when the tick builds its query.
    ''' </summary>
    Sub FillDates()
        Try

            ' The boxes are cleared here, before the timer fires, so entries from the month just
            ' left do not stay visible while the new month's events are fetched. Cells are
            ' numbered 0 to 41 across six rows of seven, left to right and top to bottom.
            Day0ListBox.Items.Clear()
            Day1ListBox.Items.Clear()
            Day2ListBox.Items.Clear()
            Day3ListBox.Items.Clear()
            Day4ListBox.Items.Clear()
            Day5ListBox.Items.Clear()
            Day6ListBox.Items.Clear()
            Day7ListBox.Items.Clear()
            Day8ListBox.Items.Clear()
            Day9ListBox.Items.Clear()
            Day10ListBox.Items.Clear()
            Day11ListBox.Items.Clear()
            Day12ListBox.Items.Clear()
            Day13ListBox.Items.Clear()
            Day14ListBox.Items.Clear()
            Day15ListBox.Items.Clear()
            Day16ListBox.Items.Clear()
            Day17ListBox.Items.Clear()
            Day18ListBox.Items.Clear()
            Day19ListBox.Items.Clear()
            Day20ListBox.Items.Clear()
            Day21ListBox.Items.Clear()
            Day22ListBox.Items.Clear()
            Day23ListBox.Items.Clear()
            Day24ListBox.Items.Clear()
            Day25ListBox.Items.Clear()
            Day26ListBox.Items.Clear()
            Day27ListBox.Items.Clear()
            Day28ListBox.Items.Clear()
            Day29ListBox.Items.Clear()
            Day30ListBox.Items.Clear()
            Day31ListBox.Items.Clear()
            Day32ListBox.Items.Clear()
            Day33ListBox.Items.Clear()
            Day34ListBox.Items.Clear()
            Day35ListBox.Items.Clear()
            Day36ListBox.Items.Clear()
            Day37ListBox.Items.Clear()
            Day38ListBox.Items.Clear()
            Day39ListBox.Items.Clear()
            Day40ListBox.Items.Clear()
            Day41ListBox.Items.Clear()


            ' Enabling the timer instead of loading directly lets this method return to the
            ' message loop, so the relabelled grid can repaint first. The tick handler then runs
            ' about 100 ms later and disables the timer again, so each call produces one load.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' SelectedMonth is an offset in months from the current real month, not a month number, so it
    ''' can go past 12 or below 1. For example, three clicks from today's month give an offset of 3,
    ''' and LoadCalendar turns that into a date with AddMonths.
    ''' </summary>
    Private Sub NextMonthButton_Click(sender As Object, e As EventArgs) Handles NextMonthButton.Click
        SelectedMonth += 1
        LoadCalendar()
        ' LoadCalendar must run before FillDates. FillDates starts the timer whose query reads
        ' FirstDay, and LoadCalendar is what moves FirstDay to the new month.
        FillDates()

    End Sub

    ''' <summary>
    ''' Lowers the month offset by one; going below zero shows months before the current one.
    ''' </summary>
    Private Sub PreviousMonthButton_Click(sender As Object, e As EventArgs) Handles PreviousMonthButton.Click
        SelectedMonth -= 1
        LoadCalendar()
        FillDates()
    End Sub

    ''' <summary>
    ''' A year step is twelve months added to the same offset, so the displayed month name stays the
    ''' same and only the year changes.
    ''' </summary>
    Private Sub NextYearButton_Click(sender As Object, e As EventArgs) Handles NextYearButton.Click
        SelectedMonth += 12
        LoadCalendar()
        FillDates()
    End Sub

    ''' <summary>
    ''' Moves back twelve months. The following LoadCalendar and FillDates calls keep the same order
    ''' as the other navigation handlers.
    ''' </summary>
    Private Sub PreviousYearButton_Click(sender As Object, e As EventArgs) Handles PreviousYearButton.Click
        SelectedMonth -= 12
        LoadCalendar()
        FillDates()
    End Sub

    ''' <summary>
    ''' Labels all 42 cells and sets FirstDay, the date shown in cell 0, which CreateEventDateList
    ''' also uses. Cell i shows FirstDay plus i days. Six weeks always cover the whole month,
    ''' because at most six leading days plus 31 month days is 37, which is 42 or fewer. Errors
    ''' reset the cursor and are shown in a message box instead of propagating.
    ''' </summary>
    Private Sub LoadCalendar()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim NewDate As New Date
            Dim NewDay As Integer

            ' Builds the first day of the current real month and shifts it by SelectedMonth
            ' months. If SelectedMonth is 0, the grid shows the current month.
            Dim CurrentMonth As Date = DateSerial(Year(Now), Month(Now), 1).AddMonths(SelectedMonth)
            CurrentMonth = CurrentMonth.Date
            ' Weekday with Sunday as the first day returns 1 for Sunday up to 7 for Saturday, so
            ' adding 1 minus that value steps back to the Sunday on or before the 1st. For
            ' example, if the 1st is a Wednesday, Weekday is 4, and FirstDay becomes the 1st minus
            ' 3 days. If the 1st is a Sunday, the offset is 0 and cell 0 is the 1st itself.
            FirstDay = DateAdd("d", 1 - Weekday(CurrentMonth, FirstDayOfWeek.Sunday), CurrentMonth)
            ' Keeps FirstDay at midnight so that FirstDay plus whole days compares exactly with
            ' Date.Today in the highlight checks below.
            FirstDay = FirstDay.Date

            'Get a string for the current month
            lblMonth.Text = CurrentMonth.ToString("MMMM yyyy")

            ' Cell 0 is the Sunday that starts the grid. It usually falls in the previous month,
            ' unless the 1st is itself a Sunday.
            NewDate = FirstDay
            ' ToString("dd") gives a two-digit day such as 07, which is converted to the Integer 7
            ' on assignment. This number decides the label format below.
            NewDay = NewDate.ToString("dd")

            'Set the string on the label control
            If NewDay > 1 Then
                ' Most cells show only the day number.
                D0.Text = NewDay.ToString
            Else
                ' A day number of 1 marks where a month begins, so that cell gets the month name
                ' as well, for example "March 1". Within the six weeks this happens for the
                ' displayed month's first day and for the following month's first day, and for the
                ' displayed month's first day only when it falls in cell 0.
                D0.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            ' Only the cell whose date equals today's date gets the pale yellow background. Every
            ' other cell is set back to white, so a highlight left from the previous month is
            ' cleared.
            If NewDate = Date.Today Then
                Day0ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day0ListBox.BackColor = Color.White
            End If

            ' From here on every cell repeats cell 0's steps with its own offset from FirstDay:
            ' cell n shows FirstDay plus n days, in label Dn, with list box DaynListBox.
            NewDate = FirstDay.AddDays(1)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D1.Text = NewDay.ToString
            Else

                D1.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day1ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day1ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(2)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D2.Text = NewDay.ToString
            Else
                D2.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day2ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day2ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(3)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D3.Text = NewDay.ToString
            Else
                D3.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day3ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day3ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(4)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D4.Text = NewDay.ToString
            Else
                D4.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day4ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day4ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(5)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D5.Text = NewDay.ToString
            Else
                D5.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day5ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day5ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(6)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D6.Text = NewDay.ToString
            Else
                D6.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day6ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day6ListBox.BackColor = Color.White
            End If

            ' Cell 7 starts the second row, so it is always a Sunday, exactly one week after
            ' FirstDay.
            NewDate = FirstDay.AddDays(7)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D7.Text = NewDay.ToString
            Else
                D7.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day7ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day7ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(8)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D8.Text = NewDay.ToString
            Else
                D8.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day8ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day8ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(9)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D9.Text = NewDay.ToString
            Else
                D9.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day9ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day9ListBox.BackColor = Color.White
            End If
            ' Cells 10 to 41 follow the same pattern. The displayed month's 1st always falls in
            ' cells 0 to 6, so its last day falls no later than cell 36.
            NewDate = FirstDay.AddDays(10)
            NewDay = NewDate.ToString("dd")
            If NewDay > 1 Then
                D10.Text = NewDay.ToString
            Else
                D10.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day10ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day10ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(11)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D11.Text = NewDay.ToString
            Else
                D11.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day11ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day11ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(12)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D12.Text = NewDay.ToString
            Else
                D12.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day12ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day12ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(13)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D13.Text = NewDay.ToString
            Else
                D13.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day13ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day13ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(14)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D14.Text = NewDay.ToString
            Else
                D14.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day14ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day14ListBox.BackColor = Color.White
            End If
            NewDate = FirstDay.AddDays(15)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D15.Text = NewDay.ToString
            Else
                D15.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day15ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day15ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(16)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D16.Text = NewDay.ToString
            Else
                D16.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day16ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day16ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(17)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D17.Text = NewDay.ToString
            Else
                D17.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day17ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day17ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(18)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D18.Text = NewDay.ToString
            Else
                D18.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day18ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day18ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(19)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D19.Text = NewDay.ToString
            Else
                D19.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day19ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day19ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(20)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D20.Text = NewDay.ToString
            Else
                D20.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day20ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day20ListBox.BackColor = Color.White
            End If

            ' Cell 21 starts the fourth row, three weeks after FirstDay.
            NewDate = FirstDay.AddDays(21)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D21.Text = NewDay.ToString
            Else
                D21.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day21ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day21ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(22)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D22.Text = NewDay.ToString
            Else
                D22.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day22ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day22ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(23)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D23.Text = NewDay.ToString
            Else
                D23.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day23ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day23ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(24)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D24.Text = NewDay.ToString
            Else
                D24.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day24ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day24ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(25)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D25.Text = NewDay.ToString
            Else
                D25.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day25ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day25ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(26)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D26.Text = NewDay.ToString
            Else
                D26.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day26ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day26ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(27)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D27.Text = NewDay.ToString
            Else
                D27.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day27ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day27ListBox.BackColor = Color.White
            End If

            ' From about cell 28 onward, the cells can belong to the following month. The cell
            ' where that month's 1st lands shows the month-name label.
            NewDate = FirstDay.AddDays(28)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D28.Text = NewDay.ToString
            Else
                D28.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day28ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day28ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(29)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D29.Text = NewDay.ToString
            Else
                D29.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day29ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day29ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(30)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D30.Text = NewDay.ToString
            Else
                D30.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day30ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day30ListBox.BackColor = Color.White
            End If
            NewDate = FirstDay.AddDays(31)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D31.Text = NewDay.ToString
            Else
                D31.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day31ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day31ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(32)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D32.Text = NewDay.ToString
            Else
                D32.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day32ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day32ListBox.BackColor = Color.White
            End If
            NewDate = FirstDay.AddDays(33)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D33.Text = NewDay.ToString
            Else
                D33.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day33ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day33ListBox.BackColor = Color.White
            End If
            NewDate = FirstDay.AddDays(34)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D34.Text = NewDay.ToString
            Else
                D34.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day34ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day34ListBox.BackColor = Color.White
            End If
            ' Cell 35 starts the sixth row, which can be entirely in the following month when the
            ' displayed month ends before that row.
            NewDate = FirstDay.AddDays(35)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D35.Text = NewDay.ToString
            Else
                D35.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day35ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day35ListBox.BackColor = Color.White
            End If
            NewDate = FirstDay.AddDays(36)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D36.Text = NewDay.ToString
            Else
                D36.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day36ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day36ListBox.BackColor = Color.White
            End If

            NewDate = FirstDay.AddDays(37)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D37.Text = NewDay.ToString
            Else
                D37.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day37ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day37ListBox.BackColor = Color.White
            End If
            NewDate = FirstDay.AddDays(38)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D38.Text = NewDay.ToString
            Else
                D38.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day38ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day38ListBox.BackColor = Color.White
            End If
            NewDate = FirstDay.AddDays(39)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D39.Text = NewDay.ToString
            Else
                D39.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day39ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day39ListBox.BackColor = Color.White
            End If
            NewDate = FirstDay.AddDays(40)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D40.Text = NewDay.ToString
            Else
                D40.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day40ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day40ListBox.BackColor = Color.White
            End If

            ' Cell 41, the last Saturday of the grid, is FirstDay plus 41 days. It is also the
            ' upper bound that CreateEventDateList uses for its query.
            NewDate = FirstDay.AddDays(41)
            NewDay = NewDate.ToString("dd")

            If NewDay > 1 Then
                D41.Text = NewDay.ToString
            Else
                D41.Text = NewDate.ToString("MMMM") & " " & NewDay.ToString
            End If

            If NewDate = Date.Today Then
                Day41ListBox.BackColor = Color.LightGoldenrodYellow
            Else
                Day41ListBox.BackColor = Color.White
            End If

            ' Resets the locals to their default values before the cursor is restored.
            NewDate = Nothing
            NewDay = Nothing

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is restored in the error path too, so a failure partway through does not
            ' leave the wait cursor showing. Cells after the failing one keep their previous
            ' labels.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Populating Calendar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs once per FillDates call. The date list is rebuilt first, and then the 42 per-cell
    ''' loaders run in cell order from 0 to 41.
    ''' </summary>
    Private Sub LoadTimer_Tick(sender As Object, e As EventArgs) Handles LoadTimer.Tick

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Disabling the timer first stops further ticks from starting the same load again
            ' while this one is still running.
            LoadTimer.Enabled = False
            ' Fills DateListString from the database for the current grid range before any LoadDay
            ' call runs.
            CreateEventDateList()
            ' The cell loaders are called by index, matching the Day0 to Day41 list boxes that
            ' FillDates cleared.
            LoadDay0()
            LoadDay1()
            LoadDay2()
            LoadDay3()
            LoadDay4()
            LoadDay5()
            LoadDay6()
            LoadDay7()
            LoadDay8()
            LoadDay9()
            LoadDay10()
            LoadDay11()
            LoadDay12()
            LoadDay13()
            LoadDay14()
            LoadDay15()
            LoadDay16()
            LoadDay17()
            LoadDay18()
            LoadDay19()
            LoadDay20()
            LoadDay21()
            LoadDay22()
            LoadDay23()
            LoadDay24()
            LoadDay25()
            LoadDay26()
            LoadDay27()
            LoadDay28()
            LoadDay29()
            LoadDay30()
            LoadDay31()
            LoadDay32()
            LoadDay33()
            LoadDay34()
            LoadDay35()
            LoadDay36()
            LoadDay37()
            LoadDay38()
            LoadDay39()
            LoadDay40()
            LoadDay41()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Any exception from the date list or a cell loader ends the remaining loads. The
            ' cursor is reset and the message is shown under the "Error Populating Events" title.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Populating Events", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds DateListString, a space-separated list of the dates in the grid that have rows to
    ''' show for the current customer. It covers FirstDay through FirstDay plus 41 days, the same 42
    ''' cells that LoadCalendar labels. If there are no matching rows, the string stays empty. Two
    ''' rows with the same date add that date twice.
    ''' </summary>
    Sub CreateEventDateList()
        Try
            ' The string is reset at the start, so dates from the previous month's query are not
            ' carried into the new list.
            DateListString = String.Empty

            ' Together with FirstDay, this sets the grid's first and last dates; these are the
            ' query bounds.
            Dim DateForList As Date = FirstDay.AddDays(41)
            ' Both bounds are passed as yyyy-MM-dd text, the date form MySQL reads for a DATE
            ' comparison. They are bound as parameters rather than written into the SQL text.
            Dim FirstDateString As String = FirstDay.ToString("yyyy-MM-dd")
            Dim LastDateString As String = DateForList.ToString("yyyy-MM-dd")

            Using MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            ' BETWEEN includes both ends, so events on FirstDay and on the 42nd cell's date are
            ' both included. Only rows for GlobalCustomerID that have DisplayOnCalendar set to
            ' true are returned.
            Dim StatusSql As String = "SELECT EventDate  FROM Attendance WHERE EventDate BETWEEN @FirstDate AND @LastDate AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true"
            Using StatusSqlCommand As New MySqlCommand(StatusSql, MysqlConn)
            StatusSqlCommand.Parameters.AddWithValue("@FirstDate", FirstDateString)
            StatusSqlCommand.Parameters.AddWithValue("@LastDate", LastDateString)
            StatusSqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CommandBehavior.CloseConnection closes the MySQL connection when this reader is
            ' closed, so the connection's lifetime follows the reader's.
            Using StatusReader As MySqlDataReader = StatusSqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' HasRows is false when no event falls in the range. In that case the loop is skipped,
            ' and DateListString is left empty.
            If StatusReader.HasRows = True Then
                Do While StatusReader.Read()
                    ' EventDate is read as a Date for each row, in the order the server returns
                    ' the rows, since the query has no ORDER BY.
                    Dim NewDate As Date = StatusReader.Item("EventDate")
                    ' M/d/yyyy drops leading zeros. In a .NET custom date format, the slash is the
                    ' current culture's date separator, so the exact text depends on the machine's
                    ' culture settings.
                    Dim NewString As String = NewDate.ToString("M/d/yyyy")
                    ' Each date is added with a space in front of it. With two events, the result
                    ' has the form " M/d/yyyy M/d/yyyy", with a space at the start and one between
                    ' entries.
                    DateListString = DateListString & " " & NewString
                Loop
            End If
            StatusReader.Close()
            End Using
            MysqlConn.Close()
            StatusSqlCommand.Dispose()
            End Using
            MysqlConn.Dispose()
            End Using
        Catch EX As Exception
            ' A failed connection or query is reported in a message box and not rethrown.
            ' LoadTimer_Tick then continues to its cell loaders with DateListString in whatever
            ' state it reached before the failure.
            MessageBox.Show(EX.Message, "Error Creating the date list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
