Imports MySql.Data.MySqlClient

Partial Public Class frmCalendar
    Inherits System.Windows.Forms.Form

#Region "Load Schedule Events"
    ''' <summary>
    ''' Rebuilds Day10ListBox from the database for FirstDay plus 10 days. LoadDay11 to LoadDay19
    ''' repeat these steps exactly, changing only the offset and the target box, so a change here
    ''' has to be made in all ten.
    ''' </summary>
    Sub LoadDay10()
        ' The Try covers the date arithmetic and the list check as well as the database work, so
        ' an exception from any of them ends in the same message box and does not reach the
        ' caller.
        Try
            ' AddDays carries across month and year ends: with FirstDay on the 25th of a 30-day
            ' month, plus 10 lands on the 5th of the next month. Any time of day in FirstDay is
            ' kept here but dropped by the format on the next line.
            Dim Day10 As Date = FirstDay.AddDays(10)
            ' This text feeds only the query parameter. The membership check below is made with
            ' the Date value itself.
            Dim Day10DateString As String = Day10.ToString("yyyy-MM-dd")

            ' The box is cleared only when this check is True. For a day not found in
            ' DateListString the method does nothing, and the box keeps whatever items it already
            ' had.
            If DateListString.Contains(Day10) = True Then
                ' Clearing happens before the connection opens, so a failed connection leaves the
                ' box empty instead of showing the previous list.
                Day10ListBox.Items.Clear()
                ' Each call opens and closes a connection of its own, built from
                ' MysqlDatabaseConnectionString, and shares none with the other LoadDay methods.
                Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
                ' Open has to succeed before ExecuteReader can run, so a server that cannot be
                ' reached throws here rather than at the query.
                cn.Open()
                ' ORDER BY StartTime puts the lines in time order. Rows with DisplayOnCalendar
                ' false never appear.
                Dim SQL As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " &
                             " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                ' The command is tied to cn, which must already be open when ExecuteReader runs.
                ' cmd has no Using block of its own.
                Dim cmd As New MySqlCommand(SQL, cn)
                ' The date is passed as yyyy-MM-dd text. Both values go in as parameters rather
                ' than being joined into the SQL text.
                cmd.Parameters.AddWithValue("@EventDate", Day10DateString)
                ' Filtering on GlobalCustomerID limits the box to one customer's rows, whatever
                ' other customers have on the same date.
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                ' The reader is forward-only, so the rows are read once, in the order the query
                ' returns them.
                Dim myData As MySqlDataReader
                ' With CloseConnection, closing the reader also closes cn.
                myData = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

                ' With no rows, Read would return False at once anyway. Either way the box stays
                ' empty after the Clear.
                If myData.HasRows Then
                    ' Read moves to the next row and returns False after the last one, which ends
                    ' the loop. Each row adds one or two items, so Items.Count can be larger than
                    ' the number of events.
                    While myData.Read()
                        ' A NULL Description arrives as DBNull, whose ToString is an empty string,
                        ' so the entry shows on one line with no text.
                        Dim DescriptionText As String = myData.Item("Description").ToString()
                        ' The start time shows as whatever ToString gives for the column's value,
                        ' so its format follows the column's type and not a format set here.
                        Dim StartTimeText As String = myData.Item("StartTime").ToString()
                        ' Items are added as plain strings, so this trailing ID text is the only
                        ' part of an item that ties it back to an Attendance row.
                        Dim IDText As String = myData.Item("EventID").ToString()
                        ' Zero means one line. IndexOf is zero-based, so an underscore as the very
                        ' first character also gives 0 and the text is shown whole, underscore
                        ' included.
                        Dim SplitPosition As Integer = 0
                        ' An underscore marks the break and takes priority over the length rule,
                        ' even in text of 20 characters or fewer.
                        If DescriptionText.Contains("_") Then
                            ' IndexOf finds only the first underscore: "A_B_C" gives 1, so the
                            ' first item shows "A", and once the underscores are removed the
                            ' second item reads "BC".
                            SplitPosition = DescriptionText.IndexOf("_")
                        ElseIf DescriptionText.Length > 20 Then
                            ' Only text of more than 20 characters splits here. Exactly 20 stays
                            ' on one item, while 21 puts characters 1 to 20 on the first item and
                            ' the 21st alone on the second.
                            SplitPosition = 20
                        End If
                        ' Zero comes from text of at most 20 characters with no underscore, such
                        ' as "Staff meeting", or from a leading underscore. Both print as a single
                        ' item.
                        If SplitPosition = 0 Then
                            ' Every line ends with the padded event number, so both lines of a
                            ' split entry carry the same ID.
                            Day10ListBox.Items.Add(StartTimeText & " " & DescriptionText & "                                              " & IDText)
                        Else
                            ' Mid is one-based, so taking SplitPosition characters stops just
                            ' before the underscore. For example, "Team_Meeting" gives IndexOf 4
                            ' and the first line "Team". This first part has no length limit.
                            Day10ListBox.Items.Add(StartTimeText & " " & Mid(DescriptionText, 1, SplitPosition) & "                                              " & IDText)
                            ' Removing every underscore shifts the text left by one at the break,
                            ' so SplitPosition + 1 now points at the character just after the
                            ' underscore: "TeamMeeting" from position 5 gives "Meeting". Any later
                            ' underscores are dropped from the second line as well.
                            DescriptionText = Replace(DescriptionText, "_", "")
                            ' The second line is at most 25 characters, and the rest is not shown.
                            ' A 50-character description with no underscore shows characters 1 to
                            ' 20, then 21 to 45. If the underscore was the last character, as in
                            ' "Lunch_", the start position is past the end, so Mid returns an
                            ' empty string and the line holds only the padding and ID.
                            Day10ListBox.Items.Add(Mid(DescriptionText, SplitPosition + 1, 25) & "                                              " & IDText)
                        End If
                    End While
                End If
                ' These lines run only when nothing above threw. If something does throw, End
                ' Using still closes the connection, and with it the reader.
                myData.Close()
                ' The reader has already closed cn through CloseConnection, so this Close finds
                ' the connection closed and has no further effect.
                cn.Close()
                ' cmd is disposed only here, because it is not inside a Using block.
                cmd.Dispose()
                ' End Using disposes cn once more straight after this line. A second Dispose on a
                ' connection has no further effect.
                cn.Dispose()
                End Using
            End If

        Catch myerror As Exception
            ' Every failure lands here, not only connection trouble: a Nothing DateListString or a
            ' missing column shows the same title. After the message the method returns, leaving
            ' the box as it then stands.
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same steps as LoadDay10 for FirstDay plus 11 days and fills Day11ListBox.
    ''' </summary>
    Sub LoadDay11()
        Try
            ' The offset 11 and the box name are the only things that set this method apart from
            ' LoadDay10. With FirstDay on the 25th of a 31-day month, it lands on the 5th of the
            ' next month.
            Dim Day11 As Date = FirstDay.AddDays(11)
            Dim Day11DateString As String = Day11.ToString("yyyy-MM-dd")

            ' When this test fails, no connection is opened and no query is sent, so a skipped day
            ' costs no trip to the database.
            If DateListString.Contains(Day11) = True Then
                ' This method changes only Day11ListBox. No other day's box is touched.
                Day11ListBox.Items.Clear()
                Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
                cn.Open()
                Dim SQL As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " &
                             " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim cmd As New MySqlCommand(SQL, cn)
                cmd.Parameters.AddWithValue("@EventDate", Day11DateString)
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                Dim myData As MySqlDataReader
                ' ExecuteReader sends the query and returns before any row is consumed. Rows are
                ' then fetched one at a time as Read is called.
                myData = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

                If myData.HasRows Then
                    ' ORDER BY StartTime does not fix the order of two events with the same start
                    ' time, so such events may appear in either order.
                    While myData.Read()
                        Dim DescriptionText As String = myData.Item("Description").ToString()
                        Dim StartTimeText As String = myData.Item("StartTime").ToString()
                        Dim IDText As String = myData.Item("EventID").ToString()
                        Dim SplitPosition As Integer = 0
                        ' For "Art_Class", IndexOf gives 3, so the first item shows "Art". The
                        ' second item is read from position 4 of "ArtClass" and shows "Class".
                        If DescriptionText.Contains("_") Then
                            SplitPosition = DescriptionText.IndexOf("_")
                        ElseIf DescriptionText.Length > 20 Then
                            SplitPosition = 20
                        End If
                        If SplitPosition = 0 Then
                            ' The padding after the text is the same fixed run of spaces in every
                            ' item, so where the ID ends up shifts with the length of the text
                            ' before it.
                            Day11ListBox.Items.Add(StartTimeText & " " & DescriptionText & "                                              " & IDText)
                        Else
                            Day11ListBox.Items.Add(StartTimeText & " " & Mid(DescriptionText, 1, SplitPosition) & "                                              " & IDText)
                            DescriptionText = Replace(DescriptionText, "_", "")
                            ' The second item has no start time in front, so it reads as a
                            ' continuation of the item above it.
                            Day11ListBox.Items.Add(Mid(DescriptionText, SplitPosition + 1, 25) & "                                              " & IDText)
                        End If
                    End While
                End If
                myData.Close()
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                End Using
            End If

        Catch myerror As Exception
            ' The exception is caught inside this method, so the caller carries on with whatever
            ' it does next. Only this day's load is cut short.
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same steps as LoadDay10 for FirstDay plus 12 days and fills Day12ListBox.
    ''' </summary>
    Sub LoadDay12()
        Try
            ' AddDays adds 12 whole days, so any time of day in FirstDay carries over. The string
            ' below keeps only the year, month and day.
            Dim Day12 As Date = FirstDay.AddDays(12)
            Dim Day12DateString As String = Day12.ToString("yyyy-MM-dd")

            ' Whatever DateListString holds must match the Date Day12 for the box to be rebuilt.
            ' The formatted text above plays no part in this test.
            If DateListString.Contains(Day12) = True Then
                Day12ListBox.Items.Clear()
                Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
                cn.Open()
                Dim SQL As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " &
                             " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim cmd As New MySqlCommand(SQL, cn)
                cmd.Parameters.AddWithValue("@EventDate", Day12DateString)
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                Dim myData As MySqlDataReader
                myData = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

                If myData.HasRows Then
                    While myData.Read()
                        ' With "Parent teacher meeting" (22 characters, no underscore), the split
                        ' falls at 20: the first item shows "Parent teacher meeti" and the second
                        ' shows "ng".
                        Dim DescriptionText As String = myData.Item("Description").ToString()
                        Dim StartTimeText As String = myData.Item("StartTime").ToString()
                        Dim IDText As String = myData.Item("EventID").ToString()
                        Dim SplitPosition As Integer = 0
                        If DescriptionText.Contains("_") Then
                            ' If the underscore comes after the 20th character, the first item
                            ' still holds everything before it, so a 30-character first part
                            ' prints in full.
                            SplitPosition = DescriptionText.IndexOf("_")
                        ElseIf DescriptionText.Length > 20 Then
                            SplitPosition = 20
                        End If
                        If SplitPosition = 0 Then
                            Day12ListBox.Items.Add(StartTimeText & " " & DescriptionText & "                                              " & IDText)
                        Else
                            Day12ListBox.Items.Add(StartTimeText & " " & Mid(DescriptionText, 1, SplitPosition) & "                                              " & IDText)
                            DescriptionText = Replace(DescriptionText, "_", "")
                            ' After the removal, reading starts just past the first part: with a
                            ' 30-character first part, the second item begins at character 31 of
                            ' the joined text.
                            Day12ListBox.Items.Add(Mid(DescriptionText, SplitPosition + 1, 25) & "                                              " & IDText)
                        End If
                    End While
                End If
                myData.Close()
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                End Using
            End If

        Catch myerror As Exception
            ' Only the exception's Message text is shown, under the same title that every LoadDay
            ' method uses, so the dialog alone does not say which day failed.
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same steps as LoadDay10 for FirstDay plus 13 days and fills Day13ListBox.
    ''' </summary>
    Sub LoadDay13()
        Try
            ' The offset is 13 days from FirstDay. Everything else follows LoadDay10 step for
            ' step.
            Dim Day13 As Date = FirstDay.AddDays(13)
            Dim Day13DateString As String = Day13.ToString("yyyy-MM-dd")

            ' The test is made with the Date value Day13, not with the yyyy-MM-dd text built just
            ' above.
            If DateListString.Contains(Day13) = True Then
                Day13ListBox.Items.Clear()
                Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
                cn.Open()
                ' The SQL text is identical in all ten methods. Only the date parameter's value
                ' differs between them.
                Dim SQL As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " &
                             " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim cmd As New MySqlCommand(SQL, cn)
                cmd.Parameters.AddWithValue("@EventDate", Day13DateString)
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                Dim myData As MySqlDataReader
                myData = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

                If myData.HasRows Then
                    While myData.Read()
                        Dim DescriptionText As String = myData.Item("Description").ToString()
                        Dim StartTimeText As String = myData.Item("StartTime").ToString()
                        Dim IDText As String = myData.Item("EventID").ToString()
                        Dim SplitPosition As Integer = 0
                        ' An underscore at index 0, as in "_Swim", sets SplitPosition to 0, so the
                        ' whole text "_Swim" prints on one item with the underscore kept.
                        If DescriptionText.Contains("_") Then
                            SplitPosition = DescriptionText.IndexOf("_")
                        ElseIf DescriptionText.Length > 20 Then
                            SplitPosition = 20
                        End If
                        If SplitPosition = 0 Then
                            ' A short text such as "Gym" becomes the start time text, one space,
                            ' "Gym", the padding and then the ID, all in one item.
                            Day13ListBox.Items.Add(StartTimeText & " " & DescriptionText & "                                              " & IDText)
                        Else
                            Day13ListBox.Items.Add(StartTimeText & " " & Mid(DescriptionText, 1, SplitPosition) & "                                              " & IDText)
                            DescriptionText = Replace(DescriptionText, "_", "")
                            ' For "Gym_5pm", the first item shows "Gym". Reading "Gym5pm" from
                            ' position 4 gives "5pm" for the second item.
                            Day13ListBox.Items.Add(Mid(DescriptionText, SplitPosition + 1, 25) & "                                              " & IDText)
                        End If
                    End While
                End If
                myData.Close()
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                End Using
            End If

        Catch myerror As Exception
            ' A failure on this day leaves Day13ListBox as it stood when the exception was thrown.
            ' That can be empty, or part-filled if a row failed partway through the loop.
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same steps as LoadDay10 for FirstDay plus 14 days and fills Day14ListBox.
    ''' </summary>
    Sub LoadDay14()
        Try
            ' Fourteen days after FirstDay always falls on the same weekday as FirstDay.
            Dim Day14 As Date = FirstDay.AddDays(14)
            Dim Day14DateString As String = Day14.ToString("yyyy-MM-dd")

            ' This is the only gate before the box is cleared and reloaded. A True result always
            ' leads to a fresh query, even if the box already held this day's items.
            If DateListString.Contains(Day14) = True Then
                Day14ListBox.Items.Clear()
                Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
                cn.Open()
                Dim SQL As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " &
                             " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim cmd As New MySqlCommand(SQL, cn)
                cmd.Parameters.AddWithValue("@EventDate", Day14DateString)
                ' AddWithValue takes each parameter's type from its value: a String for the date,
                ' and whatever type GlobalCustomerID holds for the customer.
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                Dim myData As MySqlDataReader
                myData = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

                If myData.HasRows Then
                    While myData.Read()
                        Dim DescriptionText As String = myData.Item("Description").ToString()
                        Dim StartTimeText As String = myData.Item("StartTime").ToString()
                        Dim IDText As String = myData.Item("EventID").ToString()
                        ' The initializer resets SplitPosition to 0 for each row. Without it, a
                        ' Dim inside a VB loop would keep the previous row's value.
                        Dim SplitPosition As Integer = 0
                        If DescriptionText.Contains("_") Then
                            SplitPosition = DescriptionText.IndexOf("_")
                        ElseIf DescriptionText.Length > 20 Then
                            ' A 30-character text with no underscore shows characters 1 to 20 on
                            ' the first item and the remaining 10 on the second.
                            SplitPosition = 20
                        End If
                        If SplitPosition = 0 Then
                            Day14ListBox.Items.Add(StartTimeText & " " & DescriptionText & "                                              " & IDText)
                        Else
                            Day14ListBox.Items.Add(StartTimeText & " " & Mid(DescriptionText, 1, SplitPosition) & "                                              " & IDText)
                            DescriptionText = Replace(DescriptionText, "_", "")
                            ' When the part after the underscore is longer than 25 characters, as
                            ' with "Trip_" followed by 40 characters, the second item shows only
                            ' the first 25 of those 40.
                            Day14ListBox.Items.Add(Mid(DescriptionText, SplitPosition + 1, 25) & "                                              " & IDText)
                        End If
                    End While
                End If
                myData.Close()
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                End Using
            End If

        Catch myerror As Exception
            ' The title names a connection error whatever the cause, so the message text is the
            ' part that tells what went wrong.
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same steps as LoadDay10 for FirstDay plus 15 days and fills Day15ListBox.
    ''' </summary>
    Sub LoadDay15()
        Try
            ' The offset is 15 days from FirstDay. The box is Day15ListBox.
            Dim Day15 As Date = FirstDay.AddDays(15)
            Dim Day15DateString As String = Day15.ToString("yyyy-MM-dd")

            ' A day not found in DateListString leaves Day15ListBox unchanged, with no database
            ' access.
            If DateListString.Contains(Day15) = True Then
                Day15ListBox.Items.Clear()
                Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
                cn.Open()
                Dim SQL As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " &
                             " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim cmd As New MySqlCommand(SQL, cn)
                cmd.Parameters.AddWithValue("@EventDate", Day15DateString)
                ' GlobalCustomerID is read at the moment this line runs. If the value changes and
                ' this method is called again, the box reloads for the new customer.
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                Dim myData As MySqlDataReader
                myData = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

                If myData.HasRows Then
                    While myData.Read()
                        Dim DescriptionText As String = myData.Item("Description").ToString()
                        Dim StartTimeText As String = myData.Item("StartTime").ToString()
                        Dim IDText As String = myData.Item("EventID").ToString()
                        Dim SplitPosition As Integer = 0
                        If DescriptionText.Contains("_") Then
                            ' For "Swim_Lessons for beginners", IndexOf gives 4, so the split
                            ' falls after "Swim".
                            SplitPosition = DescriptionText.IndexOf("_")
                        ElseIf DescriptionText.Length > 20 Then
                            SplitPosition = 20
                        End If
                        If SplitPosition = 0 Then
                            Day15ListBox.Items.Add(StartTimeText & " " & DescriptionText & "                                              " & IDText)
                        Else
                            ' This first item shows "Swim", with the start time in front and the
                            ' ID at the end.
                            Day15ListBox.Items.Add(StartTimeText & " " & Mid(DescriptionText, 1, SplitPosition) & "                                              " & IDText)
                            DescriptionText = Replace(DescriptionText, "_", "")
                            ' Reading "SwimLessons for beginners" from position 5 gives "Lessons
                            ' for beginners", 21 characters, which fits within the 25-character
                            ' limit in full.
                            Day15ListBox.Items.Add(Mid(DescriptionText, SplitPosition + 1, 25) & "                                              " & IDText)
                        End If
                    End While
                End If
                myData.Close()
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                End Using
            End If

        Catch myerror As Exception
            ' The message box is modal, so this method does not return until the user closes it.
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same steps as LoadDay10 for FirstDay plus 16 days and fills Day16ListBox.
    ''' </summary>
    Sub LoadDay16()
        Try
            ' The offset is 16 days from FirstDay. The box is Day16ListBox.
            Dim Day16 As Date = FirstDay.AddDays(16)
            Dim Day16DateString As String = Day16.ToString("yyyy-MM-dd")

            ' The box is cleared before anything else is fetched, so no item from an earlier load
            ' of this day can remain next to the new items.
            If DateListString.Contains(Day16) = True Then
                Day16ListBox.Items.Clear()
                Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
                cn.Open()
                Dim SQL As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " &
                             " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim cmd As New MySqlCommand(SQL, cn)
                cmd.Parameters.AddWithValue("@EventDate", Day16DateString)
                ' The customer filter and the DisplayOnCalendar test apply together, so a row must
                ' pass both to appear.
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                Dim myData As MySqlDataReader
                myData = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

                If myData.HasRows Then
                    While myData.Read()
                        ' Description, StartTime and EventID are looked up by column name, so a
                        ' renamed column throws here and ends up in the Catch.
                        Dim DescriptionText As String = myData.Item("Description").ToString()
                        Dim StartTimeText As String = myData.Item("StartTime").ToString()
                        Dim IDText As String = myData.Item("EventID").ToString()
                        Dim SplitPosition As Integer = 0
                        If DescriptionText.Contains("_") Then
                            ' Any underscore switches to the underscore rule. "Bus_7" has only 5
                            ' characters but still splits into "Bus" and "7".
                            SplitPosition = DescriptionText.IndexOf("_")
                        ElseIf DescriptionText.Length > 20 Then
                            SplitPosition = 20
                        End If
                        If SplitPosition = 0 Then
                            Day16ListBox.Items.Add(StartTimeText & " " & DescriptionText & "                                              " & IDText)
                        Else
                            Day16ListBox.Items.Add(StartTimeText & " " & Mid(DescriptionText, 1, SplitPosition) & "                                              " & IDText)
                            DescriptionText = Replace(DescriptionText, "_", "")
                            Day16ListBox.Items.Add(Mid(DescriptionText, SplitPosition + 1, 25) & "                                              " & IDText)
                        End If
                    End While
                End If
                ' Closing the reader releases cn through CloseConnection. The explicit calls that
                ' follow add nothing further to the connection.
                myData.Close()
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                End Using
            End If

        Catch myerror As Exception
            ' After the dialog closes, the method ends. Nothing retries the load for this day.
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same steps as LoadDay10 for FirstDay plus 17 days and fills Day17ListBox.
    ''' </summary>
    Sub LoadDay17()
        Try
            ' The offset is 17 days from FirstDay. The box is Day17ListBox.
            Dim Day17 As Date = FirstDay.AddDays(17)
            Dim Day17DateString As String = Day17.ToString("yyyy-MM-dd")

            ' As in the other days, the test uses the Date value, and only a True result clears
            ' and reloads the box.
            If DateListString.Contains(Day17) = True Then
                Day17ListBox.Items.Clear()
                Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
                cn.Open()
                Dim SQL As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " &
                             " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim cmd As New MySqlCommand(SQL, cn)
                ' The date goes to the server as yyyy-MM-dd text built from Day17.
                cmd.Parameters.AddWithValue("@EventDate", Day17DateString)
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                Dim myData As MySqlDataReader
                myData = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

                If myData.HasRows Then
                    While myData.Read()
                        Dim DescriptionText As String = myData.Item("Description").ToString()
                        Dim StartTimeText As String = myData.Item("StartTime").ToString()
                        Dim IDText As String = myData.Item("EventID").ToString()
                        Dim SplitPosition As Integer = 0
                        If DescriptionText.Contains("_") Then
                            ' For "Read_me_first", IndexOf gives 4, so the first item shows
                            ' "Read". The second item reads "Readmefirst" from position 5 and
                            ' shows "mefirst", because the later underscore vanishes and joins the
                            ' words.
                            SplitPosition = DescriptionText.IndexOf("_")
                        ElseIf DescriptionText.Length > 20 Then
                            SplitPosition = 20
                        End If
                        If SplitPosition = 0 Then
                            Day17ListBox.Items.Add(StartTimeText & " " & DescriptionText & "                                              " & IDText)
                        Else
                            ' Both items from one row are added one after the other, so they stay
                            ' next to each other in the box.
                            Day17ListBox.Items.Add(StartTimeText & " " & Mid(DescriptionText, 1, SplitPosition) & "                                              " & IDText)
                            DescriptionText = Replace(DescriptionText, "_", "")
                            Day17ListBox.Items.Add(Mid(DescriptionText, SplitPosition + 1, 25) & "                                              " & IDText)
                        End If
                    End While
                End If
                myData.Close()
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                End Using
            End If

        Catch myerror As Exception
            ' A failure here stops only the load of Day17ListBox.
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same steps as LoadDay10 for FirstDay plus 18 days and fills Day18ListBox.
    ''' </summary>
    Sub LoadDay18()
        Try
            ' The offset is 18 days from FirstDay. The box is Day18ListBox.
            Dim Day18 As Date = FirstDay.AddDays(18)
            Dim Day18DateString As String = Day18.ToString("yyyy-MM-dd")

            ' A False result skips the Using block entirely, so no connection object is created.
            If DateListString.Contains(Day18) = True Then
                Day18ListBox.Items.Clear()
                Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
                cn.Open()
                Dim SQL As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " &
                             " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim cmd As New MySqlCommand(SQL, cn)
                cmd.Parameters.AddWithValue("@EventDate", Day18DateString)
                ' The customer value and the date are both bound as parameters, so neither changes
                ' the SQL text.
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                Dim myData As MySqlDataReader
                myData = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

                If myData.HasRows Then
                    While myData.Read()
                        Dim DescriptionText As String = myData.Item("Description").ToString()
                        Dim StartTimeText As String = myData.Item("StartTime").ToString()
                        Dim IDText As String = myData.Item("EventID").ToString()
                        Dim SplitPosition As Integer = 0
                        If DescriptionText.Contains("_") Then
                            ' IndexOf counts from 0, and Mid below counts from 1. That is why the
                            ' same SplitPosition gives the text before the underscore on the first
                            ' item.
                            SplitPosition = DescriptionText.IndexOf("_")
                        ElseIf DescriptionText.Length > 20 Then
                            ' For a long text that has no underscore, 20 is a fixed cut, so a word
                            ' can be broken across the two items.
                            SplitPosition = 20
                        End If
                        If SplitPosition = 0 Then
                            Day18ListBox.Items.Add(StartTimeText & " " & DescriptionText & "                                              " & IDText)
                        Else
                            Day18ListBox.Items.Add(StartTimeText & " " & Mid(DescriptionText, 1, SplitPosition) & "                                              " & IDText)
                            DescriptionText = Replace(DescriptionText, "_", "")
                            ' Because the second item starts at SplitPosition + 1 of the joined
                            ' text, no character is lost or repeated between the two items.
                            Day18ListBox.Items.Add(Mid(DescriptionText, SplitPosition + 1, 25) & "                                              " & IDText)
                        End If
                    End While
                End If
                myData.Close()
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                End Using
            End If

        Catch myerror As Exception
            ' The caught exception stops here, so no error reaches the method that called
            ' LoadDay18.
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same steps as LoadDay10 for FirstDay plus 19 days and fills Day19ListBox. This is
    ''' the last day this region loads.
    ''' </summary>
    Sub LoadDay19()
        Try
            ' Nineteen is the largest offset among these methods, so FirstDay plus 19 is the
            ' furthest day they load.
            Dim Day19 As Date = FirstDay.AddDays(19)
            Dim Day19DateString As String = Day19.ToString("yyyy-MM-dd")

            ' The check against DateListString decides whether Day19ListBox is cleared and
            ' reloaded, or left exactly as it was.
            If DateListString.Contains(Day19) = True Then
                Day19ListBox.Items.Clear()
                Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
                cn.Open()
                Dim SQL As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " &
                             " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim cmd As New MySqlCommand(SQL, cn)
                cmd.Parameters.AddWithValue("@EventDate", Day19DateString)
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

                Dim myData As MySqlDataReader
                ' With no matching rows, the reader still opens and is closed below, and the box
                ' stays empty.
                myData = cmd.ExecuteReader(System.Data.CommandBehavior.CloseConnection)

                If myData.HasRows Then
                    While myData.Read()
                        Dim DescriptionText As String = myData.Item("Description").ToString()
                        Dim StartTimeText As String = myData.Item("StartTime").ToString()
                        Dim IDText As String = myData.Item("EventID").ToString()
                        Dim SplitPosition As Integer = 0
                        If DescriptionText.Contains("_") Then
                            SplitPosition = DescriptionText.IndexOf("_")
                        ElseIf DescriptionText.Length > 20 Then
                            SplitPosition = 20
                        End If
                        If SplitPosition = 0 Then
                            ' A one-item entry keeps its whole description, however short.
                            Day19ListBox.Items.Add(StartTimeText & " " & DescriptionText & "                                              " & IDText)
                        Else
                            Day19ListBox.Items.Add(StartTimeText & " " & Mid(DescriptionText, 1, SplitPosition) & "                                              " & IDText)
                            DescriptionText = Replace(DescriptionText, "_", "")
                            ' A split entry never shows more than 25 characters on its second
                            ' item, while the first item has no such limit.
                            Day19ListBox.Items.Add(Mid(DescriptionText, SplitPosition + 1, 25) & "                                              " & IDText)
                        End If
                    End While
                End If
                ' This Close also closes cn, because the reader was opened with CloseConnection.
                myData.Close()
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                End Using
            End If

        Catch myerror As Exception
            ' The dialog reports the failure for FirstDay plus 19, under the same title as every
            ' other day.
            MessageBox.Show(myerror.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

End Class
