Imports MySql.Data
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports MySql.Data.MySqlClient
Imports iTextSharp
Imports System.Linq
Partial Public Class frmCalendar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Day0ListBox with the customer's calendar events on FirstDay. Any error, from opening
    ''' the connection to reading rows, is caught and shown in a message box rather than passed to
    ''' the caller.
    ''' </summary>
    Public Sub LoadDay0() ' load 0 day
        ' The whole load runs inside this Try. A failure at any step, whether opening the
        ' connection, running the query or reading a row, jumps to the Catch below. The method
        ' then returns normally, with no value or flag to tell its caller that the day did not
        ' load.
        Try
            Dim DateStringForMySql As String

            ' FirstDay is the anchor for all ten LoadDay methods. This one uses it unchanged, and
            ' LoadDay1 to LoadDay9 add one to nine days to it. The ten list boxes therefore show
            ' ten consecutive days, and the first of them is FirstDay itself.
            Dim EventDate As DateTime = FirstDay
            ' The custom format pads month and day to two digits, so the fifth day of the third
            ' month gives "03" for the month and "05" for the day. Any time-of-day part of
            ' FirstDay is dropped here and never reaches the query.
            DateStringForMySql = EventDate.ToString("yyyy-MM-dd")
            ' When the date is not in DateListString the list box is not cleared, so whatever it
            ' held before stays on screen.
            If DateListString.Contains(EventDate) Then

                ' Clearing before the query means a day with no matching rows ends up empty.
                Day0ListBox.Items.Clear()

                ' Every call opens a new connection, so loading all ten days opens and closes ten
                ' connections one after another. End Using disposes MysqlConn even when an
                ' exception leaves the block early.
                Using MysqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()


                Dim query As String
                ' Only rows flagged DisplayOnCalendar are listed, earliest StartTime first. The
                ' list box keeps the order the rows arrive in.
                query = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand(query, MysqlConn)
                ' The date goes in as a yyyy-MM-dd string, the form MySQL accepts for a DATE
                ' value.
                sqlCmd.Parameters.AddWithValue("@EventDate", DateStringForMySql)
                ' GlobalCustomerID is read when the command is built, not when the form is
                ' created. Setting it to another customer and calling this method again fills the
                ' list box with that customer's events for the same day.
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                ' With CloseConnection, closing the reader also closes MysqlConn.
                reader = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                ' These three strings hold one row at a time. Each pass of the loop below
                ' overwrites them, so nothing from an earlier row is kept.
                Dim TempDay0ID As String
                Dim TempDay0Description As String
                Dim TempDay0StartTime As String
                ' With no rows the loop is skipped and the list box stays empty after the clear
                ' above.
                If reader.HasRows Then
                    Do While reader.Read
                        ' A NULL description comes back as DBNull, whose ToString gives an empty
                        ' string, so the event is listed with its time and ID only.
                        TempDay0Description = reader("Description").ToString()

                        ' Rows are sorted on the StartTime column in the database, not on this
                        ' text form of it.
                        TempDay0StartTime = reader("StartTime").ToString()
                        ' EventID is turned into text so it can be joined onto the end of each
                        ' list box item.
                        TempDay0ID = reader("EventID").ToString()
                        ' TempInt is the split point. Zero means one line; otherwise the first
                        ' line holds the first TempInt characters and a second line holds the text
                        ' after them.
                        Dim TempInt As Integer = 0
                        ' The underscore test runs before the length test, so a marked description
                        ' is never cut at 20 characters, however long the part before the marker
                        ' is.
                        If TempDay0Description.Contains("_") Then
                            ' An underscore marks where to break. IndexOf is zero-based, so for
                            ' "Team_Lunch" TempInt is 4 and the first line shows "Team". An
                            ' underscore at the very start gives 0, and the whole text stays on
                            ' one line, underscore included.
                            TempInt = TempDay0Description.IndexOf("_")


                        Else
                            ' Without an underscore, text longer than 20 characters breaks after
                            ' the 20th. Text of exactly 20 characters stays on one line.
                            If TempDay0Description.Length > 20 Then
                                ' This 20 and the 25 used for the second line are counts of
                                ' characters, not measured widths. How far the text reaches on
                                ' screen depends on the list box font.
                                TempInt = 20
                            End If

                        End If
                        ' An empty description, including one that was NULL, has no underscore and
                        ' a length of 0, so it takes this branch. The item is then just the start
                        ' time, one space, the padding and the EventID.
                        If TempInt = 0 Then
                            ' Every item ends with the same fixed run of spaces followed by the
                            ' EventID.
                            Day0ListBox.Items.Add(TempDay0StartTime & " " & TempDay0Description _
                                                  & "                                              " & TempDay0ID)
                        Else
                            ' Mid is one-based, so Mid(text, 1, TempInt) takes exactly the
                            ' characters before the break point.
                            Day0ListBox.Items.Add(TempDay0StartTime & " " & Mid(TempDay0Description, 1, TempInt) _
                            & "                                              " & TempDay0ID)

                            ' Removing underscores before the second Mid makes position TempInt +
                            ' 1 the first character after the marker. "Team_Lunch" becomes
                            ' "TeamLunch", and Mid from 5 gives "Lunch". Any later underscores are
                            ' removed too and do not cause another break.
                            TempDay0Description = Replace(TempDay0Description, "_", "")
                            ' The second line holds at most 25 characters. An unmarked description
                            ' therefore shows at most 20 + 25 = 45 characters, so a 50-character
                            ' one loses its last 5. This line repeats the EventID, so either line
                            ' of an event carries it.
                            Day0ListBox.Items.Add(Mid(TempDay0Description, TempInt + 1, 25) _
                            & "                                              " & TempDay0ID)

                        End If


                    Loop
                End If
                ' These closing calls run only when the loop finishes without an exception. If
                ' reading throws, control goes straight to the Catch, and the End Using is what
                ' disposes MysqlConn.
                reader.Close()
                MysqlConn.Close()
                sqlCmd.Dispose()
                MysqlConn.Dispose()
                End Using

            End If

        Catch ex As Exception
            ' The caption names Day0. The other LoadDay methods share one caption without a day
            ' number, so their messages do not say which day failed.
            MessageBox.Show(ex.Message, "Database Connection Error Day0", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadDay0 for FirstDay plus 1 day, filling Day1ListBox. The split rules are
    ''' explained there.
    ''' </summary>
    Public Sub LoadDay1() ' load 1 day

        ' As in LoadDay0, a failure anywhere below is shown in a message box and not passed on, so
        ' the caller cannot tell that this day failed to load.
        Try
            Dim DateStringForMySql As String

            ' AddDays rolls over the ends of months and years. If FirstDay is the 31st of a 31-day
            ' month, EventDate is the 1st of the next month. If that month was the 12th, the year
            ' in the formatted string also goes up by one.
            Dim EventDate As DateTime = FirstDay.AddDays(1)
            DateStringForMySql = EventDate.ToString("yyyy-MM-dd")
            If DateListString.Contains(EventDate) Then

                Day1ListBox.Items.Clear()

                Using MysqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()


                Dim query As String
                ' The query text is the same in all ten methods, and only the @EventDate value
                ' differs. Changing a column, a filter or the sort order means changing it in each
                ' method, or the ten days will no longer be loaded alike.
                query = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand(query, MysqlConn)
                sqlCmd.Parameters.AddWithValue("@EventDate", DateStringForMySql)
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                ' The reader moves forward only, one row at a time. Each row is turned into list
                ' box items as soon as it is read, not collected first.
                reader = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                Dim TempDay1ID As String
                Dim TempDay1Description As String
                Dim TempDay1StartTime As String
                If reader.HasRows Then
                    Do While reader.Read
                        TempDay1Description = reader("Description").ToString()

                        ' Only the first line of a split event carries this start time. The second
                        ' line starts directly with the rest of the description.
                        TempDay1StartTime = reader("StartTime").ToString()
                        TempDay1ID = reader("EventID").ToString()
                        ' The Dim with its initializer sits inside the loop, so TempInt goes back
                        ' to 0 for every row. A split point found for one event never carries over
                        ' to the next.
                        Dim TempInt As Integer = 0
                        If TempDay1Description.Contains("_") Then
                            ' For "Morning_Standup_Meeting", IndexOf finds only the first
                            ' underscore and returns 7, so the first line shows "Morning".
                            TempInt = TempDay1Description.IndexOf("_")


                        Else
                            If TempDay1Description.Length > 20 Then
                                TempInt = 20
                            End If

                        End If
                        If TempInt = 0 Then
                            Day1ListBox.Items.Add(TempDay1StartTime & " " & TempDay1Description _
                                                  & "                                              " & TempDay1ID)
                        Else
                            Day1ListBox.Items.Add(TempDay1StartTime & " " & Mid(TempDay1Description, 1, TempInt) _
                            & "                                              " & TempDay1ID)

                            ' For the same example the text becomes "MorningStandupMeeting". Mid
                            ' from position 8 then gives "StandupMeeting", and the second
                            ' underscore never produces a third line.
                            TempDay1Description = Replace(TempDay1Description, "_", "")
                            Day1ListBox.Items.Add(Mid(TempDay1Description, TempInt + 1, 25) _
                            & "                                              " & TempDay1ID)

                        End If


                    Loop
                End If
                reader.Close()
                MysqlConn.Close()
                sqlCmd.Dispose()
                MysqlConn.Dispose()
                End Using

            End If

        Catch ex As Exception
            ' Only ex.Message is shown. The exception's type and stack trace are neither displayed
            ' nor kept.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadDay0 for FirstDay plus 2 days, filling Day2ListBox. The split rules are
    ''' explained there.
    ''' </summary>
    Public Sub LoadDay2() ' load 2 day

        ' Each LoadDay method stands alone. None of them calls another, and none keeps state
        ' between calls beyond the items it writes into its own list box.
        Try
            Dim DateStringForMySql As String

            ' If FirstDay is the 30th of a 30-day month, adding 2 days makes EventDate the 2nd of
            ' the next month.
            Dim EventDate As DateTime = FirstDay.AddDays(2)
            DateStringForMySql = EventDate.ToString("yyyy-MM-dd")
            If DateListString.Contains(EventDate) Then

                Day2ListBox.Items.Clear()

                Using MysqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()


                Dim query As String
                ' Rows for another customer, another date, or with DisplayOnCalendar false are
                ' left out. An event can therefore exist for this day and this customer and still
                ' not be listed.
                query = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand(query, MysqlConn)
                sqlCmd.Parameters.AddWithValue("@EventDate", DateStringForMySql)
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                reader = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                Dim TempDay2ID As String
                Dim TempDay2Description As String
                Dim TempDay2StartTime As String
                If reader.HasRows Then
                    Do While reader.Read
                        TempDay2Description = reader("Description").ToString()

                        TempDay2StartTime = reader("StartTime").ToString()
                        TempDay2ID = reader("EventID").ToString()
                        Dim TempInt As Integer = 0
                        If TempDay2Description.Contains("_") Then
                            ' A trailing underscore, as in "Lunch_", gives TempInt 5, so the first
                            ' line shows "Lunch".
                            TempInt = TempDay2Description.IndexOf("_")


                        Else
                            If TempDay2Description.Length > 20 Then
                                TempInt = 20
                            End If

                        End If
                        If TempInt = 0 Then
                            Day2ListBox.Items.Add(TempDay2StartTime & " " & TempDay2Description _
                                                  & "                                              " & TempDay2ID)
                        Else
                            Day2ListBox.Items.Add(TempDay2StartTime & " " & Mid(TempDay2Description, 1, TempInt) _
                            & "                                              " & TempDay2ID)

                            ' After the replace that example is "Lunch", 5 characters long. Mid
                            ' from position 6 starts past the end and returns an empty string
                            ' instead of failing. The second item is then only the padding and the
                            ' EventID.
                            TempDay2Description = Replace(TempDay2Description, "_", "")
                            Day2ListBox.Items.Add(Mid(TempDay2Description, TempInt + 1, 25) _
                            & "                                              " & TempDay2ID)

                        End If


                    Loop
                End If
                reader.Close()
                MysqlConn.Close()
                sqlCmd.Dispose()
                MysqlConn.Dispose()
                End Using

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadDay0 for FirstDay plus 3 days, filling Day3ListBox. The split rules are
    ''' explained there.
    ''' </summary>
    Public Sub LoadDay3() ' load 3 day

        Try
            Dim DateStringForMySql As String

            ' FirstDay plus 3 days. If FirstDay is the 29th of a 31-day month, this is the 1st of
            ' the next month.
            Dim EventDate As DateTime = FirstDay.AddDays(3)
            DateStringForMySql = EventDate.ToString("yyyy-MM-dd")
            If DateListString.Contains(EventDate) Then

                Day3ListBox.Items.Clear()

                Using MysqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()


                Dim query As String
                ' When two events share a StartTime, ORDER BY leaves their relative order to the
                ' database. They can appear in either order from one load to the next.
                query = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand(query, MysqlConn)
                sqlCmd.Parameters.AddWithValue("@EventDate", DateStringForMySql)
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                reader = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                Dim TempDay3ID As String
                Dim TempDay3Description As String
                Dim TempDay3StartTime As String
                If reader.HasRows Then
                    Do While reader.Read
                        TempDay3Description = reader("Description").ToString()

                        TempDay3StartTime = reader("StartTime").ToString()
                        TempDay3ID = reader("EventID").ToString()
                        Dim TempInt As Integer = 0
                        If TempDay3Description.Contains("_") Then
                            TempInt = TempDay3Description.IndexOf("_")


                        Else
                            ' The test is strictly greater than 20. A 21-character description
                            ' with no underscore splits into a first line of 20 characters and a
                            ' second line holding only the 21st.
                            If TempDay3Description.Length > 20 Then
                                TempInt = 20
                            End If

                        End If
                        If TempInt = 0 Then
                            Day3ListBox.Items.Add(TempDay3StartTime & " " & TempDay3Description _
                                                  & "                                              " & TempDay3ID)
                        Else
                            ' For that 21-character example, Mid from 1 for 20 takes every
                            ' character except the last.
                            Day3ListBox.Items.Add(TempDay3StartTime & " " & Mid(TempDay3Description, 1, TempInt) _
                            & "                                              " & TempDay3ID)

                            TempDay3Description = Replace(TempDay3Description, "_", "")
                            ' Replace changes nothing in that example. Mid from position 21 asks
                            ' for 25 characters but stops at the end of the string, so the second
                            ' line holds just the one remaining character.
                            Day3ListBox.Items.Add(Mid(TempDay3Description, TempInt + 1, 25) _
                            & "                                              " & TempDay3ID)

                        End If


                    Loop
                End If
                reader.Close()
                MysqlConn.Close()
                sqlCmd.Dispose()
                MysqlConn.Dispose()
                End Using

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadDay0 for FirstDay plus 4 days, filling Day4ListBox. The split rules are
    ''' explained there.
    ''' </summary>
    Public Sub LoadDay4() ' load 4 day

        ' The catch-all handler below keeps this method from throwing, so a caller that loads
        ' several days in a row goes on to the next day after a failure here.
        Try
            Dim DateStringForMySql As String

            Dim EventDate As DateTime = FirstDay.AddDays(4)
            DateStringForMySql = EventDate.ToString("yyyy-MM-dd")
            ' When this check fails, no connection is opened and nothing is queried for this day.
            If DateListString.Contains(EventDate) Then

                Day4ListBox.Items.Clear()

                Using MysqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()


                Dim query As String
                ' DisplayOnCalendar = true matches rows whose flag is 1, since MySQL treats TRUE
                ' as 1.
                query = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand(query, MysqlConn)
                sqlCmd.Parameters.AddWithValue("@EventDate", DateStringForMySql)
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                reader = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                Dim TempDay4ID As String
                Dim TempDay4Description As String
                Dim TempDay4StartTime As String
                If reader.HasRows Then
                    Do While reader.Read
                        TempDay4Description = reader("Description").ToString()

                        TempDay4StartTime = reader("StartTime").ToString()
                        TempDay4ID = reader("EventID").ToString()
                        Dim TempInt As Integer = 0
                        If TempDay4Description.Contains("_") Then
                            TempInt = TempDay4Description.IndexOf("_")


                        Else
                            If TempDay4Description.Length > 20 Then
                                ' A 45-character description with no underscore fits exactly. The
                                ' first line holds characters 1 to 20 and the second line
                                ' characters 21 to 45, which is 25, so nothing is lost.
                                TempInt = 20
                            End If

                        End If
                        If TempInt = 0 Then
                            Day4ListBox.Items.Add(TempDay4StartTime & " " & TempDay4Description _
                                                  & "                                              " & TempDay4ID)
                        Else
                            Day4ListBox.Items.Add(TempDay4StartTime & " " & Mid(TempDay4Description, 1, TempInt) _
                            & "                                              " & TempDay4ID)

                            TempDay4Description = Replace(TempDay4Description, "_", "")
                            ' Each event adds one or two items to Day4ListBox, so the item count
                            ' is not the event count. Three events, one of them split, show as
                            ' four items.
                            Day4ListBox.Items.Add(Mid(TempDay4Description, TempInt + 1, 25) _
                            & "                                              " & TempDay4ID)

                        End If


                    Loop
                End If
                reader.Close()
                MysqlConn.Close()
                sqlCmd.Dispose()
                MysqlConn.Dispose()
                End Using

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadDay0 for FirstDay plus 5 days, filling Day5ListBox. The split rules are
    ''' explained there.
    ''' </summary>
    Public Sub LoadDay5() ' load 5 day

        ' A failure after some rows have been read leaves those rows in Day5ListBox, because the
        ' list was cleared before the query. The message box then appears over a partly filled
        ' day.
        Try
            Dim DateStringForMySql As String

            ' FirstDay plus 5 days, the sixth day of the span. The month and year roll over the
            ' same way as for the other offsets.
            Dim EventDate As DateTime = FirstDay.AddDays(5)
            DateStringForMySql = EventDate.ToString("yyyy-MM-dd")
            If DateListString.Contains(EventDate) Then

                Day5ListBox.Items.Clear()

                Using MysqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()


                Dim query As String
                query = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand(query, MysqlConn)
                sqlCmd.Parameters.AddWithValue("@EventDate", DateStringForMySql)
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                reader = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                Dim TempDay5ID As String
                Dim TempDay5Description As String
                Dim TempDay5StartTime As String
                If reader.HasRows Then
                    Do While reader.Read
                        TempDay5Description = reader("Description").ToString()

                        TempDay5StartTime = reader("StartTime").ToString()
                        TempDay5ID = reader("EventID").ToString()
                        Dim TempInt As Integer = 0
                        If TempDay5Description.Contains("_") Then
                            TempInt = TempDay5Description.IndexOf("_")


                        Else
                            If TempDay5Description.Length > 20 Then
                                TempInt = 20
                            End If

                        End If
                        If TempInt = 0 Then
                            Day5ListBox.Items.Add(TempDay5StartTime & " " & TempDay5Description _
                                                  & "                                              " & TempDay5ID)
                        Else
                            ' When the split comes from an underscore, the marker appears on
                            ' neither line. Mid stops just before it here, and Replace removes it
                            ' before the second line is cut.
                            Day5ListBox.Items.Add(TempDay5StartTime & " " & Mid(TempDay5Description, 1, TempInt) _
                            & "                                              " & TempDay5ID)

                            TempDay5Description = Replace(TempDay5Description, "_", "")
                            Day5ListBox.Items.Add(Mid(TempDay5Description, TempInt + 1, 25) _
                            & "                                              " & TempDay5ID)

                        End If


                    Loop
                End If
                reader.Close()
                MysqlConn.Close()
                sqlCmd.Dispose()
                MysqlConn.Dispose()
                End Using

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadDay0 for FirstDay plus 6 days, filling Day6ListBox. The split rules are
    ''' explained there.
    ''' </summary>
    Public Sub LoadDay6() ' load 6 day

        Try
            Dim DateStringForMySql As String

            ' FirstDay plus 6 days. This is the seventh day, the last one before the span reaches
            ' FirstDay's weekday again.
            Dim EventDate As DateTime = FirstDay.AddDays(6)
            DateStringForMySql = EventDate.ToString("yyyy-MM-dd")
            If DateListString.Contains(EventDate) Then

                Day6ListBox.Items.Clear()

                Using MysqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()


                Dim query As String
                query = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand(query, MysqlConn)
                sqlCmd.Parameters.AddWithValue("@EventDate", DateStringForMySql)
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                reader = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                Dim TempDay6ID As String
                Dim TempDay6Description As String
                Dim TempDay6StartTime As String
                If reader.HasRows Then
                    Do While reader.Read
                        TempDay6Description = reader("Description").ToString()

                        TempDay6StartTime = reader("StartTime").ToString()
                        TempDay6ID = reader("EventID").ToString()
                        Dim TempInt As Integer = 0
                        If TempDay6Description.Contains("_") Then
                            ' A description made only of underscores, such as "__", has IndexOf 0.
                            ' It is shown unsplit, underscores included, exactly as an unmarked
                            ' short text would be.
                            TempInt = TempDay6Description.IndexOf("_")


                        Else
                            If TempDay6Description.Length > 20 Then
                                TempInt = 20
                            End If

                        End If
                        If TempInt = 0 Then
                            ' The padding has a fixed length, so a longer start time or
                            ' description pushes the EventID further right. The IDs line up across
                            ' items only when the text before the padding has the same length.
                            Day6ListBox.Items.Add(TempDay6StartTime & " " & TempDay6Description _
                                                  & "                                              " & TempDay6ID)
                        Else
                            Day6ListBox.Items.Add(TempDay6StartTime & " " & Mid(TempDay6Description, 1, TempInt) _
                            & "                                              " & TempDay6ID)

                            TempDay6Description = Replace(TempDay6Description, "_", "")
                            Day6ListBox.Items.Add(Mid(TempDay6Description, TempInt + 1, 25) _
                            & "                                              " & TempDay6ID)

                        End If


                    Loop
                End If
                reader.Close()
                MysqlConn.Close()
                sqlCmd.Dispose()
                MysqlConn.Dispose()
                End Using

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadDay0 for FirstDay plus 7 days, filling Day7ListBox. The split rules are
    ''' explained there.
    ''' </summary>
    Public Sub LoadDay7() ' load 7 day

        Try
            Dim DateStringForMySql As String

            ' Adding 7 days lands on FirstDay's weekday one week later, so Day7ListBox and
            ' Day0ListBox always show the same day of the week.
            Dim EventDate As DateTime = FirstDay.AddDays(7)
            DateStringForMySql = EventDate.ToString("yyyy-MM-dd")
            If DateListString.Contains(EventDate) Then

                Day7ListBox.Items.Clear()

                Using MysqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()


                Dim query As String
                query = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand(query, MysqlConn)
                sqlCmd.Parameters.AddWithValue("@EventDate", DateStringForMySql)
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                reader = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                Dim TempDay7ID As String
                Dim TempDay7Description As String
                Dim TempDay7StartTime As String
                If reader.HasRows Then
                    Do While reader.Read
                        TempDay7Description = reader("Description").ToString()

                        TempDay7StartTime = reader("StartTime").ToString()
                        TempDay7ID = reader("EventID").ToString()
                        Dim TempInt As Integer = 0
                        If TempDay7Description.Contains("_") Then
                            TempInt = TempDay7Description.IndexOf("_")


                        Else
                            If TempDay7Description.Length > 20 Then
                                TempInt = 20
                            End If

                        End If
                        If TempInt = 0 Then
                            Day7ListBox.Items.Add(TempDay7StartTime & " " & TempDay7Description _
                                                  & "                                              " & TempDay7ID)
                        Else
                            Day7ListBox.Items.Add(TempDay7StartTime & " " & Mid(TempDay7Description, 1, TempInt) _
                            & "                                              " & TempDay7ID)

                            TempDay7Description = Replace(TempDay7Description, "_", "")
                            ' The 25-character limit also applies to marked text. For "Plan_"
                            ' followed by 40 characters, the second line shows only the first 25
                            ' of those 40, and the last 15 are dropped.
                            Day7ListBox.Items.Add(Mid(TempDay7Description, TempInt + 1, 25) _
                            & "                                              " & TempDay7ID)

                        End If


                    Loop
                End If
                reader.Close()
                MysqlConn.Close()
                sqlCmd.Dispose()
                MysqlConn.Dispose()
                End Using

            End If

        Catch ex As Exception
            ' Like the other days after LoadDay0, this caption carries no day number. Two failures
            ' while loading the span show identical message boxes apart from their messages.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadDay0 for FirstDay plus 8 days, filling Day8ListBox. The split rules are
    ''' explained there.
    ''' </summary>
    Public Sub LoadDay8() ' load 8 day

        Try
            Dim DateStringForMySql As String

            ' FirstDay plus 8 days, the ninth day of the span. It falls on the weekday after
            ' FirstDay's.
            Dim EventDate As DateTime = FirstDay.AddDays(8)
            DateStringForMySql = EventDate.ToString("yyyy-MM-dd")
            If DateListString.Contains(EventDate) Then

                Day8ListBox.Items.Clear()

                Using MysqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()


                Dim query As String
                query = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand(query, MysqlConn)
                sqlCmd.Parameters.AddWithValue("@EventDate", DateStringForMySql)
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                reader = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                Dim TempDay8ID As String
                Dim TempDay8Description As String
                Dim TempDay8StartTime As String
                If reader.HasRows Then
                    Do While reader.Read
                        TempDay8Description = reader("Description").ToString()

                        TempDay8StartTime = reader("StartTime").ToString()
                        TempDay8ID = reader("EventID").ToString()
                        Dim TempInt As Integer = 0
                        If TempDay8Description.Contains("_") Then
                            ' A long text before the marker is not shortened. With 30 characters
                            ' before the first underscore, TempInt is 30 and all 30 appear on the
                            ' first line, 10 more than an unmarked description would get.
                            TempInt = TempDay8Description.IndexOf("_")


                        Else
                            If TempDay8Description.Length > 20 Then
                                TempInt = 20
                            End If

                        End If
                        If TempInt = 0 Then
                            Day8ListBox.Items.Add(TempDay8StartTime & " " & TempDay8Description _
                                                  & "                                              " & TempDay8ID)
                        Else
                            Day8ListBox.Items.Add(TempDay8StartTime & " " & Mid(TempDay8Description, 1, TempInt) _
                            & "                                              " & TempDay8ID)

                            TempDay8Description = Replace(TempDay8Description, "_", "")
                            Day8ListBox.Items.Add(Mid(TempDay8Description, TempInt + 1, 25) _
                            & "                                              " & TempDay8ID)

                        End If


                    Loop
                End If
                reader.Close()
                MysqlConn.Close()
                sqlCmd.Dispose()
                MysqlConn.Dispose()
                End Using

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadDay0 for FirstDay plus 9 days, filling Day9ListBox. The split rules are
    ''' explained there.
    ''' </summary>
    Public Sub LoadDay9() ' load 9 day

        Try
            Dim DateStringForMySql As String

            ' Adding 9 days is the largest offset, so Day9ListBox shows the tenth and last day of
            ' the span. If FirstDay falls within the last nine days of a year, this day is in the
            ' next year.
            Dim EventDate As DateTime = FirstDay.AddDays(9)
            DateStringForMySql = EventDate.ToString("yyyy-MM-dd")
            If DateListString.Contains(EventDate) Then

                Day9ListBox.Items.Clear()

                Using MysqlConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                MysqlConn.Open()


                Dim query As String
                ' Nothing in the query limits the number of rows. A day with many events adds one
                ' or two items for each event, and the list box grows to match.
                query = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand(query, MysqlConn)
                sqlCmd.Parameters.AddWithValue("@EventDate", DateStringForMySql)
                sqlCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim reader As MySql.Data.MySqlClient.MySqlDataReader
                reader = sqlCmd.ExecuteReader(CommandBehavior.CloseConnection)
                Dim TempDay9ID As String
                Dim TempDay9Description As String
                Dim TempDay9StartTime As String
                If reader.HasRows Then
                    Do While reader.Read
                        TempDay9Description = reader("Description").ToString()

                        TempDay9StartTime = reader("StartTime").ToString()
                        TempDay9ID = reader("EventID").ToString()
                        Dim TempInt As Integer = 0
                        If TempDay9Description.Contains("_") Then
                            TempInt = TempDay9Description.IndexOf("_")


                        Else
                            If TempDay9Description.Length > 20 Then
                                TempInt = 20
                            End If

                        End If
                        If TempInt = 0 Then
                            ' The item text starts with the start time, then one space and the
                            ' description, so the two run together with no other separator.
                            Day9ListBox.Items.Add(TempDay9StartTime & " " & TempDay9Description _
                                                  & "                                              " & TempDay9ID)
                        Else
                            Day9ListBox.Items.Add(TempDay9StartTime & " " & Mid(TempDay9Description, 1, TempInt) _
                            & "                                              " & TempDay9ID)

                            TempDay9Description = Replace(TempDay9Description, "_", "")
                            Day9ListBox.Items.Add(Mid(TempDay9Description, TempInt + 1, 25) _
                            & "                                              " & TempDay9ID)

                        End If


                    Loop
                End If
                reader.Close()
                MysqlConn.Close()
                sqlCmd.Dispose()
                MysqlConn.Dispose()
                End Using

            End If

        Catch ex As Exception
            ' This is the last of the ten loaders. As in the others, the error is shown here and
            ' not passed on, so a caller cannot see which day failed or why.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
