' Fills the list boxes for the day cells at offsets 40 and 41 from FirstDay with this customer's
' displayable Attendance events. It also opens the edit dialog when any cell from offset 0 to 21
' is double-clicked. The loaders write each event as a start time, description text and a padded
' EventID, and the double-click handlers read that ID back from the last ten characters of the
' selected line. Before showing frmEditCalendar modally, each handler sets the shared values
' RefreshDay, SelectedEventNumber and AddNewEvent, plus SelectedDate when adding. The loaders read
' FirstDay, DateListString, MysqlDatabaseConnectionString and GlobalCustomerID, which must be set
' before either is called.
Imports MySql.Data.MySqlClient

Partial Public Class frmCalendar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the cell for FirstDay plus 40 days. It does anything only when DateListString contains
    ''' that date; otherwise the list box keeps whatever it already shows.
    ''' </summary>
    Sub LoadDay40()
        Try
            Dim FortiethDay As DateTime
            ' AddDays rolls over month and year ends, so offset 40 can fall in a later month than
            ' FirstDay.
            FortiethDay = FirstDay.AddDays(40)
            ' This "yyyy-MM-dd" text is what is bound to @EventDate, so the time part of
            ' FortiethDay plays no part in the match.
            Dim FortiethDayString As String = FortiethDay.ToString("yyyy-MM-dd")
            If DateListString.Contains(FortiethDay) Then
                ' Clearing happens only inside this branch, so a date missing from DateListString
                ' leaves the old items in place.
                Day40ListBox.Items.Clear()
                Using myConnection40 As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                myConnection40.Open()
                ' Only rows for this date, for GlobalCustomerID and with DisplayOnCalendar true
                ' are read, ordered by StartTime so the list runs earliest first.
                Dim strSql40 As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using mySqlCommand40 As MySqlCommand = New MySqlCommand(strSql40, myConnection40)
                ' The date and customer go in as parameters rather than being spliced into the SQL
                ' text.
                mySqlCommand40.Parameters.AddWithValue("@EventDate", FortiethDayString)
                mySqlCommand40.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' CloseConnection makes closing the reader also close myConnection40.
                Using myReader40 As MySqlDataReader = mySqlCommand40.ExecuteReader(CommandBehavior.CloseConnection)
                ' With no rows the list stays empty after the clear above.
                If myReader40.HasRows = True Then
                    While myReader40.Read()
                        Dim rowDescription40 As String = myReader40("Description").ToString
                        Dim rowStartTime40 As String = myReader40("StartTime").ToString
                        Dim rowEventId40 As String = myReader40("EventID").ToString
                        ' UnderscoreIndex40 is where a description is split across two list lines;
                        ' 0 means no split.
                        Dim UnderscoreIndex40 As Integer = 0
                        ' An underscore marks a chosen break and takes priority over the length
                        ' rule. IndexOf is zero-based, so "Piano_Lesson" gives 5, the count of
                        ' characters before the underscore.
                        If rowDescription40.Contains("_") Then
                            UnderscoreIndex40 = rowDescription40.IndexOf("_")
                        ElseIf rowDescription40.Length > 20 Then
                            UnderscoreIndex40 = 20
                        End If
                        ' This branch is also reached when the description starts with an
                        ' underscore, because IndexOf then returns 0. In that case the whole text,
                        ' underscore included, goes on one line.
                        If UnderscoreIndex40 = 0 Then
                            ' The 46 spaces push the EventID to the end of the line so the
                            ' handlers can recover it with Right(…, 10).Trim. For example, with ID
                            ' 123 the last ten characters are seven spaces and "123".
                            Day40ListBox.Items.Add(rowStartTime40 & " " & rowDescription40 & "                                              " & rowEventId40)
                        Else
                            ' Mid is one-based, so Mid(text, 1, n) takes the first n characters:
                            ' "Piano" for "Piano_Lesson", or the first 20 characters of a long
                            ' description.
                            Day40ListBox.Items.Add(rowStartTime40 & " " & Mid(rowDescription40, 1, UnderscoreIndex40) & "                                              " & rowEventId40)
                            ' All underscores are removed before the second slice, so a start of
                            ' UnderscoreIndex40 + 1 lands just after the first break.
                            ' "Piano_Lesson" becomes "PianoLesson", and position 6 starts
                            ' "Lesson".
                            rowDescription40 = Replace(rowDescription40, "_", "")
                            ' The continuation line has no start time and holds at most 25
                            ' characters; anything beyond is not shown. For example, a
                            ' 33-character description with no underscore shows characters 1 to 20
                            ' above and 21 to 33 here. It carries the same EventID, so
                            ' double-clicking either line opens the same event.
                            Day40ListBox.Items.Add(Mid(rowDescription40, UnderscoreIndex40 + 1, 25) & "                                              " & rowEventId40)
                        End If
                    End While
                End If
                ' These explicit closes run only when the loop finishes normally. If an exception
                ' is thrown earlier, the Using blocks still dispose the reader, command and
                ' connection on the way out.
                myReader40.Close()
                myConnection40.Close()
                mySqlCommand40.Dispose()
                myConnection40.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' Any failure, such as a bad connection or query, ends here. Items added before the
            ' failure stay in the list.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as LoadDay40 for FirstDay plus 41 days, writing to Day41ListBox. A change to
    ''' the line format has to be made in both loaders and kept in step with the handlers that read
    ''' the trailing EventID.
    ''' </summary>
    Sub LoadDay41()
        Try
            Dim FortyFirstDay As DateTime
            FortyFirstDay = FirstDay.AddDays(41)
            Dim FortyFirstDayString As String = FortyFirstDay.ToString("yyyy-MM-dd")
            ' As with day 40, a date not in DateListString leaves this list untouched.
            If DateListString.Contains(FortyFirstDay) Then
                Day41ListBox.Items.Clear()
                Using myConnection41 As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                myConnection41.Open()
                ' Uses the same filter and StartTime order as the day-40 query.
                Dim strSql41 As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using mySqlCommand41 As MySqlCommand = New MySqlCommand(strSql41, myConnection41)
                mySqlCommand41.Parameters.AddWithValue("@EventDate", FortyFirstDayString)
                mySqlCommand41.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' Closing this reader also closes myConnection41 through CloseConnection.
                Using myReader41 As MySqlDataReader = mySqlCommand41.ExecuteReader(CommandBehavior.CloseConnection)
                If myReader41.HasRows = True Then
                    While myReader41.Read()
                        Dim rowDescription41 As String = myReader41("Description").ToString
                        Dim rowStartTime41 As String = myReader41("StartTime").ToString
                        Dim rowEventId41 As String = myReader41("EventID").ToString
                        Dim UnderscoreIndex41 As Integer = 0
                        ' The split rule matches day 40: split at the first underscore, otherwise
                        ' after 20 characters for longer text.
                        If rowDescription41.Contains("_") Then
                            UnderscoreIndex41 = rowDescription41.IndexOf("_")
                        ElseIf rowDescription41.Length > 20 Then
                            UnderscoreIndex41 = 20
                        End If
                        ' Zero covers both "no split" and an underscore at the very first
                        ' position.
                        If UnderscoreIndex41 = 0 Then
                            Day41ListBox.Items.Add(rowStartTime41 & " " & rowDescription41 & "                                              " & rowEventId41)
                        Else
                            Day41ListBox.Items.Add(rowStartTime41 & " " & Mid(rowDescription41, 1, UnderscoreIndex41) & "                                              " & rowEventId41)
                            rowDescription41 = Replace(rowDescription41, "_", "")
                            ' The second line holds up to 25 characters after the break, with
                            ' underscores removed, followed by the same padded EventID.
                            Day41ListBox.Items.Add(Mid(rowDescription41, UnderscoreIndex41 + 1, 25) & "                                              " & rowEventId41)
                        End If
                    End While
                End If
                ' Reached only on normal completion; on an exception, the Using blocks handle
                ' disposal.
                myReader41.Close()
                myConnection41.Close()
                mySqlCommand41.Dispose()
                myConnection41.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' Same error path as day 40: the message is shown and any items already added remain.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a double-click in the day-0 cell, which is FirstDay itself. With no line selected it
    ''' opens frmEditCalendar to add an event on FirstDay; with a line selected it opens it to edit
    ''' the event whose ID ends that line.
    ''' </summary>
    Private Sub Day0ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day0ListBox.DoubleClick
        Try
            ' RefreshDay records which cell started the dialog, as "Refresh" followed by its
            ' offset.
            RefreshDay = "Refresh0"
            ' Cleared first so an add never carries an ID left over from an earlier edit.
            SelectedEventNumber = String.Empty
            ' SelectedItem is Nothing when the list is empty or no line is selected, and that is
            ' what turns a double-click into an add.
            If Day0ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' SelectedDate is set only on the add path; the edit path leaves its previous
                ' value unchanged.
                SelectedDate = FirstDay
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                ' Trimming the last ten characters yields the EventID written by the loaders. This
                ' relies on their padding and on the ID being no longer than ten characters.
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day0ListBox.Text, 10).Trim
                ' ShowDialog blocks until frmEditCalendar closes, so the values set above stay in
                ' place while it is open.
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            ' Errors in this handler show a message box instead of propagating out of the event.
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-1 cell: adds an event on the day after FirstDay, or edits the selected event.
    ''' </summary>
    Private Sub Day1ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day1ListBox.DoubleClick
        Try
            RefreshDay = "Refresh1"
            SelectedEventNumber = String.Empty
            If Day1ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' AddDays(1) crosses a month end when FirstDay is the last day of a month.
                SelectedDate = FirstDay.AddDays(1)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                ' Uses the same trailing-ID rule as the day-0 handler, so it depends on the
                ' loaders' padding.
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day1ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The DayN handlers differ only in their list box, their RefreshDay text and the offset N
    ''' passed to AddDays. All three must match when adding or editing one.
    ''' </summary>
    Private Sub Day2ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day2ListBox.DoubleClick
        Try
            RefreshDay = "Refresh2"
            SelectedEventNumber = String.Empty
            If Day2ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' Offset 2 from FirstDay.
                SelectedDate = FirstDay.AddDays(2)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                ' Either line of a split event gives the same ID here.
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day2ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-3 cell, offset 3; behaves like the day-0 handler.
    ''' </summary>
    Private Sub Day3ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day3ListBox.DoubleClick
        Try
            RefreshDay = "Refresh3"
            SelectedEventNumber = String.Empty
            If Day3ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                SelectedDate = FirstDay.AddDays(3)
                frmEditCalendar.ShowDialog()
            Else
                ' AddNewEvent is False only on this path, where an existing line was chosen.
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day3ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-4 cell, offset 4.
    ''' </summary>
    Private Sub Day4ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day4ListBox.DoubleClick
        Try
            RefreshDay = "Refresh4"
            SelectedEventNumber = String.Empty
            If Day4ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' The new event's date is FirstDay plus 4 days.
                SelectedDate = FirstDay.AddDays(4)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day4ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-5 cell, offset 5; an empty selection means add, otherwise edit.
    ''' </summary>
    Private Sub Day5ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day5ListBox.DoubleClick
        Try
            RefreshDay = "Refresh5"
            SelectedEventNumber = String.Empty
            If Day5ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 5 days.
                SelectedDate = FirstDay.AddDays(5)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day5ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-6 cell, offset 6.
    ''' </summary>
    Private Sub Day6ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day6ListBox.DoubleClick
        Try
            RefreshDay = "Refresh6"
            SelectedEventNumber = String.Empty
            If Day6ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 6 days, the last day of the first seven-day span starting at
                ' FirstDay.
                SelectedDate = FirstDay.AddDays(6)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day6ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-7 cell, offset 7.
    ''' </summary>
    Private Sub Day7ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day7ListBox.DoubleClick
        Try
            RefreshDay = "Refresh7"
            SelectedEventNumber = String.Empty
            If Day7ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 7 days, the same weekday as FirstDay one week later.
                SelectedDate = FirstDay.AddDays(7)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day7ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-8 cell, offset 8.
    ''' </summary>
    Private Sub Day8ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day8ListBox.DoubleClick
        Try
            RefreshDay = "Refresh8"
            SelectedEventNumber = String.Empty
            If Day8ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 8 days.
                SelectedDate = FirstDay.AddDays(8)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day8ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-9 cell, offset 9.
    ''' </summary>
    Private Sub Day9ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day9ListBox.DoubleClick
        Try
            RefreshDay = "Refresh9"
            SelectedEventNumber = String.Empty
            If Day9ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 9 days.
                SelectedDate = FirstDay.AddDays(9)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day9ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-10 cell. The Right length of 10 below is the ID width, unrelated to the offset of 10.
    ''' </summary>
    Private Sub Day10ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day10ListBox.DoubleClick
        Try
            RefreshDay = "Refresh10"
            SelectedEventNumber = String.Empty
            If Day10ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 10 days.
                SelectedDate = FirstDay.AddDays(10)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day10ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-11 cell, offset 11.
    ''' </summary>
    Private Sub Day11ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day11ListBox.DoubleClick
        Try
            RefreshDay = "Refresh11"
            SelectedEventNumber = String.Empty
            If Day11ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 11 days.
                SelectedDate = FirstDay.AddDays(11)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day11ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-12 cell, offset 12.
    ''' </summary>
    Private Sub Day12ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day12ListBox.DoubleClick
        Try
            RefreshDay = "Refresh12"
            SelectedEventNumber = String.Empty
            If Day12ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 12 days.
                SelectedDate = FirstDay.AddDays(12)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day12ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-13 cell, offset 13.
    ''' </summary>
    Private Sub Day13ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day13ListBox.DoubleClick
        Try
            RefreshDay = "Refresh13"
            SelectedEventNumber = String.Empty
            If Day13ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 13 days, the end of the second seven-day span.
                SelectedDate = FirstDay.AddDays(13)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day13ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-14 cell, offset 14.
    ''' </summary>
    Private Sub Day14ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day14ListBox.DoubleClick
        Try
            RefreshDay = "Refresh14"
            SelectedEventNumber = String.Empty
            If Day14ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 14 days.
                SelectedDate = FirstDay.AddDays(14)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day14ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-15 cell, offset 15.
    ''' </summary>
    Private Sub Day15ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day15ListBox.DoubleClick
        Try
            RefreshDay = "Refresh15"
            SelectedEventNumber = String.Empty
            If Day15ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 15 days.
                SelectedDate = FirstDay.AddDays(15)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day15ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-16 cell, offset 16.
    ''' </summary>
    Private Sub Day16ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day16ListBox.DoubleClick
        Try
            RefreshDay = "Refresh16"
            SelectedEventNumber = String.Empty
            If Day16ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 16 days.
                SelectedDate = FirstDay.AddDays(16)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day16ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-17 cell, offset 17.
    ''' </summary>
    Private Sub Day17ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day17ListBox.DoubleClick
        Try
            RefreshDay = "Refresh17"
            SelectedEventNumber = String.Empty
            If Day17ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 17 days.
                SelectedDate = FirstDay.AddDays(17)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day17ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-18 cell, offset 18.
    ''' </summary>
    Private Sub Day18ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day18ListBox.DoubleClick
        Try
            RefreshDay = "Refresh18"
            SelectedEventNumber = String.Empty
            If Day18ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 18 days.
                SelectedDate = FirstDay.AddDays(18)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day18ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-19 cell, offset 19.
    ''' </summary>
    Private Sub Day19ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day19ListBox.DoubleClick
        Try
            RefreshDay = "Refresh19"
            SelectedEventNumber = String.Empty
            If Day19ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 19 days.
                SelectedDate = FirstDay.AddDays(19)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day19ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-20 cell, offset 20.
    ''' </summary>
    Private Sub Day20ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day20ListBox.DoubleClick
        Try
            RefreshDay = "Refresh20"
            SelectedEventNumber = String.Empty
            If Day20ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 20 days, the end of the third seven-day span.
                SelectedDate = FirstDay.AddDays(20)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day20ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Day-21 cell, offset 21; the highest offset handled by the handlers shown here.
    ''' </summary>
    Private Sub Day21ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day21ListBox.DoubleClick
        Try
            RefreshDay = "Refresh21"
            SelectedEventNumber = String.Empty
            If Day21ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' FirstDay plus 21 days.
                SelectedDate = FirstDay.AddDays(21)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                ' The trailing ID is read the same way as in every other handler, so a change to
                ' the loaders' line format affects this one too.
                SelectedEventNumber = Microsoft.VisualBasic.Right(Day21ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            ' A failure here shows "Selection Error" and leaves the shared values as they were
            ' last set.
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
