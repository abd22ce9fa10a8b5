Imports MySql.Data.MySqlClient

Partial Public Class frmCalendar
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

#Region " Loading Day Pods "
    ''' <summary>
    ''' Fills Day20ListBox with the events of FirstDay plus 20 days for GlobalCustomerID. Each event
    ''' takes one or two rows.
    ''' </summary>
    Sub LoadDay20()

        ' The whole body, from the date offset to the last Dispose, sits inside one Try. Any
        ' failure, including one from the late-bound Contains call, reaches the same message box,
        ' and the method then returns normally.
        Try
            ' The offset counts FirstDay as day 0, so this pod shows the date 20 days after
            ' FirstDay.
            Dim TempDate = FirstDay.AddDays(20)
            ' These locals are declared once and overwritten for each row the reader returns, so
            ' after the loop they hold only the values of the last event read.
            Dim StartTime As String
            Dim Description As String
            Dim EventID As String
            Dim SearchIndex As Integer

            ' The hyphens in this custom format are literal. The date goes to MySQL as text in
            ' year-month-day order for the EventDate comparison.
            Dim TempDateString As String = TempDate.ToString("yyyy-MM-dd")
            ' The day is reloaded only when DateListString contains this date. Otherwise the
            ' method leaves without touching the box, so it keeps whatever it showed before.
            ' Contains is bound at run time and receives the Date itself, not TempDateString. If
            ' DateListString is Nothing, the call throws and the Catch below reports it.
            If (DateListString.Contains(TempDate)) Then

                ' The box is cleared before the connection opens. If opening or the query fails,
                ' the box stays empty while the error message is shown.
                Day20ListBox.Items.Clear()
                ' Each call builds its own connection from MysqlDatabaseConnectionString, so pods
                ' share no connection. The Using block disposes it even when a later step throws.
                Using MySqlDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                ' Open must succeed before ExecuteReader can run. If the server cannot be reached,
                ' it throws here and control passes straight to the Catch.
                MySqlDatabaseConnection.Open()

                ' Only rows for the current customer that have DisplayOnCalendar set are read.
                ' ORDER BY StartTime sets the order in which rows are added to the box.
                Dim sql As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                ' The SQL text is the same for every pod. Only the date parameter changes between
                ' them, while the customer parameter comes from GlobalCustomerID each time.
                Using MySqlCommandSearch As New MySqlCommand(sql, MySqlDatabaseConnection)
                ' Sending the date as a parameter keeps the value out of the SQL text, and MySQL
                ' compares the yyyy-MM-dd string with EventDate.
                MySqlCommandSearch.Parameters.AddWithValue("@EventDate", TempDateString)
                ' AddWithValue takes the parameter type and value from GlobalCustomerID at the
                ' moment of this call. If the customer changes between pod loads, pods loaded
                ' later show the new customer's events.
                MySqlCommandSearch.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' The query runs here, so an error in the SQL or a lost connection throws at this
                ' point, after the box has already been cleared.
                Using MysqlDataReaderSearch As MySqlDataReader = MySqlCommandSearch.ExecuteReader(CommandBehavior.CloseConnection)

                ' When no rows match, the box stays cleared, so a day with no shown events appears
                ' as an empty list.
                If MysqlDataReaderSearch.HasRows Then
                    ' Read returns False after the last row, which ends the loop. Rows that share
                    ' a StartTime come back in no set order relative to each other.
                    While MysqlDataReaderSearch.Read
                        ' Columns are looked up by name. If a name here no longer matches the
                        ' SELECT, the lookup throws inside the loop; rows already added stay in
                        ' the box and the Catch shows the message.
                        Description = MysqlDataReaderSearch("Description").ToString
                        ' StartTime becomes text through the ToString of whatever .NET type the
                        ' reader returns for that column, so its format follows that type. A NULL
                        ' gives an empty string, and the row then starts with a single space.
                        StartTime = MysqlDataReaderSearch("StartTime").ToString
                        ' EventID goes at the end of every row this event produces. Both rows of a
                        ' split event therefore end with the same ID, and a box of five items may
                        ' hold only three events.
                        EventID = MysqlDataReaderSearch("EventID").ToString
                        ' Reset for each row so that a split point from the previous event does
                        ' not carry over.
                        SearchIndex = 0

                        ' Only the first underscore decides the split. Its zero-based index equals
                        ' the number of characters before it, so "Piano_Lesson" gives SearchIndex
                        ' 5 and a first row of "Piano". An underscore in the first position gives
                        ' 0, which counts as no split, so the single row keeps that underscore.
                        If Description.Contains("_") Then
                            SearchIndex = Description.IndexOf("_")
                        Else
                            ' Without an underscore, the split falls at a fixed 20 characters. A
                            ' description of exactly 20 characters stays on one row.
                            If Description.Length > 20 Then SearchIndex = 20
                        End If

                        ' Only two inputs give 0 here: no underscore with at most 20 characters,
                        ' or an underscore in the first position. "Team Meeting" has 12 characters
                        ' and no underscore, so it stays on one row.
                        If SearchIndex = 0 Then
                            ' SearchIndex 0 means one row holding the whole description. A NULL
                            ' Description reads as an empty string through DBNull.ToString and
                            ' also lands here.
                            Day20ListBox.Items.Add(StartTime & " " & Description & Space(46) & EventID)
                        Else
                            ' Mid counts from 1, so this takes the first SearchIndex characters.
                            ' When the split comes from an underscore, the first row has no length
                            ' limit; an underscore at index 30 gives a 30-character first row.
                            Day20ListBox.Items.Add(StartTime & " " & Mid(Description, 1, SearchIndex) & Space(46) & EventID)
                            ' Every underscore is removed before the second row is cut, so the
                            ' text after the first underscore starts at position SearchIndex + 1.
                            ' "Piano_Lesson" becomes "PianoLesson", and the second row is
                            ' "Lesson". Any later underscores disappear from the shown text.
                            Description = Replace(Description, "_", "")
                            ' The continuation row has no start time and holds at most 25
                            ' characters. A 50-character description with no underscore shows
                            ' characters 1 to 20 on the first row and 21 to 45 on the second; the
                            ' last 5 are not shown.
                            Day20ListBox.Items.Add(Mid(Description, SearchIndex + 1, 25) & Space(46) & EventID)
                        End If

                    End While
                End If

                ' Because of CommandBehavior.CloseConnection, closing the reader also closes the
                ' connection.
                MysqlDataReaderSearch.Close()
                ' These calls run only when nothing has thrown. On an exception, the End Using
                ' lines release the reader, then the command, then the connection.
                MySqlDatabaseConnection.Close()
                MySqlCommandSearch.Dispose()
                MySqlDatabaseConnection.Dispose()
                End Using
                End Using
                End Using

            Else
                ' No connection or command exists on this path, so nothing needs releasing, and
                ' the Catch is not reached.
                Exit Sub
            End If

        Catch ex As Exception
            ' Every exception in the method ends here under the same title, not only connection
            ' failures. The method then returns normally, and the other days still load if called.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works as LoadDay20 does, for FirstDay plus 21 days and Day21ListBox. A date missing from
    ''' DateListString leaves the box unchanged.
    ''' </summary>
    Sub LoadDay21()
        ' As in LoadDay20, one Try covers the whole body, so a failure at any step shows the same
        ' message and the method returns normally.
        Try
            ' AddDays crosses month and year ends. If FirstDay falls ten days before the last day
            ' of its month, this pod shows the 11th of the next month.
            Dim TempDate = FirstDay.AddDays(21)
            Dim StartTime As String
            Dim Description As String
            Dim EventID As String
            Dim SearchIndex As Integer

            Dim TempDateString As String = TempDate.ToString("yyyy-MM-dd")
            ' When the date is present, the box is cleared and rebuilt from the database even if
            ' the query then returns no rows.
            If (DateListString.Contains(TempDate)) Then

                Day21ListBox.Items.Clear()
                ' In this method, only the connection is held by a Using block. The reader and
                ' command are closed and disposed by the explicit calls after the loop.
                Using MySqlDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlDatabaseConnection.Open()

                ' DisplayOnCalendar = true matches rows where the column holds 1, since MySQL
                ' treats true as 1.
                Dim sql As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim MySqlCommandSearch As New MySqlCommand(sql, MySqlDatabaseConnection)
                MySqlCommandSearch.Parameters.AddWithValue("@EventDate", TempDateString)
                MySqlCommandSearch.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' Closing this reader at the end of the method also closes its connection.
                Dim MysqlDataReaderSearch As MySqlDataReader = MySqlCommandSearch.ExecuteReader(CommandBehavior.CloseConnection)

                If MysqlDataReaderSearch.HasRows Then
                    While MysqlDataReaderSearch.Read
                        Description = MysqlDataReaderSearch("Description").ToString
                        StartTime = MysqlDataReaderSearch("StartTime").ToString
                        EventID = MysqlDataReaderSearch("EventID").ToString
                        SearchIndex = 0

                        If Description.Contains("_") Then
                            ' "Yoga_Class_Evening" gives 4, so the first row is "Yoga". Removing
                            ' the underscores leaves "YogaClassEvening", and the second row takes
                            ' it from position 5, giving "ClassEvening".
                            SearchIndex = Description.IndexOf("_")
                        Else
                            ' The 20-character split and 25-character second row match LoadDay20.
                            ' They must stay aligned across all ten methods for the pods to look
                            ' alike.
                            If Description.Length > 20 Then SearchIndex = 20
                        End If

                        If SearchIndex = 0 Then
                            Day21ListBox.Items.Add(StartTime & " " & Description & Space(46) & EventID)
                        Else
                            ' Whenever this branch runs, SearchIndex is below Description's
                            ' length: it is either a position inside the string or 20 with a
                            ' length above 20. The first row therefore never holds the full text.
                            Day21ListBox.Items.Add(StartTime & " " & Mid(Description, 1, SearchIndex) & Space(46) & EventID)
                            Description = Replace(Description, "_", "")
                            ' Mid returns an empty string when the start lies past the end.
                            ' "Piano_" gives SearchIndex 5 and becomes "Piano" after Replace, so
                            ' the second row holds only the spaces and the EventID.
                            Day21ListBox.Items.Add(Mid(Description, SearchIndex + 1, 25) & Space(46) & EventID)
                        End If
                    End While
                End If

                ' On an exception these calls are skipped. The connection's Using block still
                ' disposes the connection when control leaves it for the Catch.
                MysqlDataReaderSearch.Close()
                MySqlDatabaseConnection.Close()
                MySqlCommandSearch.Dispose()
                MySqlDatabaseConnection.Dispose()
                End Using

            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' Each pod shows its own box on failure. If the server is down and several pods are
            ' loaded one after another, one message appears per pod.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works as LoadDay20 does, for FirstDay plus 22 days and Day22ListBox.
    ''' </summary>
    Sub LoadDay22()
        Try
            ' Only this offset and the list box set this method apart from LoadDay20. Twenty-two
            ' days is three weeks and one day, so a Monday FirstDay gives a Tuesday here.
            Dim TempDate = FirstDay.AddDays(22)
            Dim StartTime As String
            Dim Description As String
            Dim EventID As String
            Dim SearchIndex As Integer

            Dim TempDateString As String = TempDate.ToString("yyyy-MM-dd")
            ' A date missing from DateListString leaves the pod showing what it held before, even
            ' if those items were loaded for an earlier FirstDay.
            If (DateListString.Contains(TempDate)) Then

                Day22ListBox.Items.Clear()
                Using MySqlDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlDatabaseConnection.Open()

                Dim sql As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim MySqlCommandSearch As New MySqlCommand(sql, MySqlDatabaseConnection)
                MySqlCommandSearch.Parameters.AddWithValue("@EventDate", TempDateString)
                MySqlCommandSearch.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim MysqlDataReaderSearch As MySqlDataReader = MySqlCommandSearch.ExecuteReader(CommandBehavior.CloseConnection)

                If MysqlDataReaderSearch.HasRows Then
                    While MysqlDataReaderSearch.Read
                        ' "Quarterly planning review" has 25 characters and no underscore, so it
                        ' splits at 20. The first row holds "Quarterly planning r" and the second
                        ' holds "eview", so the cut can fall inside a word.
                        Description = MysqlDataReaderSearch("Description").ToString
                        StartTime = MysqlDataReaderSearch("StartTime").ToString
                        EventID = MysqlDataReaderSearch("EventID").ToString
                        SearchIndex = 0

                        If Description.Contains("_") Then
                            SearchIndex = Description.IndexOf("_")
                        Else
                            If Description.Length > 20 Then SearchIndex = 20
                        End If

                        If SearchIndex = 0 Then
                            Day22ListBox.Items.Add(StartTime & " " & Description & Space(46) & EventID)
                        Else
                            Day22ListBox.Items.Add(StartTime & " " & Mid(Description, 1, SearchIndex) & Space(46) & EventID)
                            Description = Replace(Description, "_", "")
                            ' "Art_Club_Room" gives SearchIndex 3 and the first row "Art". Replace
                            ' leaves "ArtClubRoom", so the second row, starting at position 4,
                            ' reads "ClubRoom".
                            Day22ListBox.Items.Add(Mid(Description, SearchIndex + 1, 25) & Space(46) & EventID)
                        End If
                    End While
                End If

                MysqlDataReaderSearch.Close()
                MySqlDatabaseConnection.Close()
                MySqlCommandSearch.Dispose()
                MySqlDatabaseConnection.Dispose()
                End Using

            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' The message is ex.Message alone, so it names neither the pod nor the date, and the
            ' title is the same whatever step failed.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works as LoadDay20 does, for FirstDay plus 23 days and Day23ListBox.
    ''' </summary>
    Sub LoadDay23()
        Try
            ' Twenty-three days is three weeks and two days, so a Monday FirstDay gives a
            ' Wednesday here.
            Dim TempDate = FirstDay.AddDays(23)
            Dim StartTime As String
            Dim Description As String
            Dim EventID As String
            Dim SearchIndex As Integer

            Dim TempDateString As String = TempDate.ToString("yyyy-MM-dd")
            If (DateListString.Contains(TempDate)) Then

                Day23ListBox.Items.Clear()
                Using MySqlDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlDatabaseConnection.Open()

                ' Rows for this date with DisplayOnCalendar false stay in Attendance but never
                ' reach the pod.
                Dim sql As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim MySqlCommandSearch As New MySqlCommand(sql, MySqlDatabaseConnection)
                MySqlCommandSearch.Parameters.AddWithValue("@EventDate", TempDateString)
                MySqlCommandSearch.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim MysqlDataReaderSearch As MySqlDataReader = MySqlCommandSearch.ExecuteReader(CommandBehavior.CloseConnection)

                If MysqlDataReaderSearch.HasRows Then
                    While MysqlDataReaderSearch.Read
                        Description = MysqlDataReaderSearch("Description").ToString
                        StartTime = MysqlDataReaderSearch("StartTime").ToString
                        EventID = MysqlDataReaderSearch("EventID").ToString
                        SearchIndex = 0

                        ' Contains and IndexOf look for the same single character. Whenever
                        ' Contains is True, IndexOf returns a position from 0 up to one less than
                        ' the length.
                        If Description.Contains("_") Then
                            SearchIndex = Description.IndexOf("_")
                        Else
                            ' The test is strictly greater than 20. A 21-character description
                            ' splits, putting its last character alone on the second row.
                            If Description.Length > 20 Then SearchIndex = 20
                        End If

                        If SearchIndex = 0 Then
                            ' Space(46) puts the EventID 46 spaces after the text, so the column
                            ' where the ID begins moves with the length of the text before it.
                            Day23ListBox.Items.Add(StartTime & " " & Description & Space(46) & EventID)
                        Else
                            Day23ListBox.Items.Add(StartTime & " " & Mid(Description, 1, SearchIndex) & Space(46) & EventID)
                            Description = Replace(Description, "_", "")
                            Day23ListBox.Items.Add(Mid(Description, SearchIndex + 1, 25) & Space(46) & EventID)
                        End If
                    End While
                End If

                MysqlDataReaderSearch.Close()
                MySqlDatabaseConnection.Close()
                MySqlCommandSearch.Dispose()
                MySqlDatabaseConnection.Dispose()
                End Using

            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works as LoadDay20 does, for FirstDay plus 24 days and Day24ListBox.
    ''' </summary>
    Sub LoadDay24()
        Try
            ' Twenty-four days is three weeks and three days, so a Monday FirstDay gives a
            ' Thursday here.
            Dim TempDate = FirstDay.AddDays(24)
            Dim StartTime As String
            Dim Description As String
            Dim EventID As String
            Dim SearchIndex As Integer

            Dim TempDateString As String = TempDate.ToString("yyyy-MM-dd")
            If (DateListString.Contains(TempDate)) Then

                Day24ListBox.Items.Clear()
                Using MySqlDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlDatabaseConnection.Open()

                Dim sql As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim MySqlCommandSearch As New MySqlCommand(sql, MySqlDatabaseConnection)
                MySqlCommandSearch.Parameters.AddWithValue("@EventDate", TempDateString)
                MySqlCommandSearch.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' With CommandBehavior.CloseConnection, the reader owns the connection from here
                ' on. Closing the reader after the loop is what closes the connection.
                Dim MysqlDataReaderSearch As MySqlDataReader = MySqlCommandSearch.ExecuteReader(CommandBehavior.CloseConnection)

                If MysqlDataReaderSearch.HasRows Then
                    While MysqlDataReaderSearch.Read
                        Description = MysqlDataReaderSearch("Description").ToString
                        StartTime = MysqlDataReaderSearch("StartTime").ToString
                        EventID = MysqlDataReaderSearch("EventID").ToString
                        SearchIndex = 0

                        If Description.Contains("_") Then
                            SearchIndex = Description.IndexOf("_")
                        Else
                            If Description.Length > 20 Then SearchIndex = 20
                        End If

                        If SearchIndex = 0 Then
                            ' A one-row event adds a single item. The loop then moves to the next
                            ' row, where SearchIndex is reset before the next description is
                            ' examined.
                            Day24ListBox.Items.Add(StartTime & " " & Description & Space(46) & EventID)
                        Else
                            Day24ListBox.Items.Add(StartTime & " " & Mid(Description, 1, SearchIndex) & Space(46) & EventID)
                            Description = Replace(Description, "_", "")
                            ' With an underscore at index 5, the shown text ends at the 30th
                            ' character of the stripped description: 5 on the first row and 25 on
                            ' the second.
                            Day24ListBox.Items.Add(Mid(Description, SearchIndex + 1, 25) & Space(46) & EventID)
                        End If
                    End While
                End If

                MysqlDataReaderSearch.Close()
                MySqlDatabaseConnection.Close()
                MySqlCommandSearch.Dispose()
                MySqlDatabaseConnection.Dispose()
                End Using

            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works as LoadDay20 does, for FirstDay plus 25 days and Day25ListBox.
    ''' </summary>
    Sub LoadDay25()
        Try
            ' Twenty-five days is three weeks and four days, so a Monday FirstDay gives a Friday
            ' here.
            Dim TempDate = FirstDay.AddDays(25)
            Dim StartTime As String
            Dim Description As String
            Dim EventID As String
            Dim SearchIndex As Integer

            Dim TempDateString As String = TempDate.ToString("yyyy-MM-dd")
            If (DateListString.Contains(TempDate)) Then

                Day25ListBox.Items.Clear()
                Using MySqlDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlDatabaseConnection.Open()

                ' ORDER BY StartTime sorts by the column's own type in MySQL, not by the text that
                ' ToString produces afterwards.
                Dim sql As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim MySqlCommandSearch As New MySqlCommand(sql, MySqlDatabaseConnection)
                MySqlCommandSearch.Parameters.AddWithValue("@EventDate", TempDateString)
                MySqlCommandSearch.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim MysqlDataReaderSearch As MySqlDataReader = MySqlCommandSearch.ExecuteReader(CommandBehavior.CloseConnection)

                If MysqlDataReaderSearch.HasRows Then
                    While MysqlDataReaderSearch.Read
                        Description = MysqlDataReaderSearch("Description").ToString
                        StartTime = MysqlDataReaderSearch("StartTime").ToString
                        ' A NULL EventID reads as an empty string, so every row of that event ends
                        ' in the 46 spaces alone.
                        EventID = MysqlDataReaderSearch("EventID").ToString
                        SearchIndex = 0

                        If Description.Contains("_") Then
                            SearchIndex = Description.IndexOf("_")
                        Else
                            If Description.Length > 20 Then SearchIndex = 20
                        End If

                        If SearchIndex = 0 Then
                            ' This single-row form is the only one where the shown text is
                            ' complete. For any split, the parts are limited to the first row and
                            ' 25 further characters.
                            Day25ListBox.Items.Add(StartTime & " " & Description & Space(46) & EventID)
                        Else
                            Day25ListBox.Items.Add(StartTime & " " & Mid(Description, 1, SearchIndex) & Space(46) & EventID)
                            Description = Replace(Description, "_", "")
                            Day25ListBox.Items.Add(Mid(Description, SearchIndex + 1, 25) & Space(46) & EventID)
                        End If
                    End While
                End If

                MysqlDataReaderSearch.Close()
                MySqlDatabaseConnection.Close()
                MySqlCommandSearch.Dispose()
                MySqlDatabaseConnection.Dispose()
                End Using

            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' After this message the method ends normally. Any items added before the failure stay
            ' in the box, so a pod can show part of a day.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works as LoadDay20 does, for FirstDay plus 26 days and Day26ListBox.
    ''' </summary>
    Sub LoadDay26()
        Try
            ' Twenty-six days is three weeks and five days, so a Monday FirstDay gives a Saturday
            ' here.
            Dim TempDate = FirstDay.AddDays(26)
            Dim StartTime As String
            Dim Description As String
            Dim EventID As String
            Dim SearchIndex As Integer

            Dim TempDateString As String = TempDate.ToString("yyyy-MM-dd")
            ' The check runs before any database work. A date outside DateListString costs no
            ' connection and leaves the box untouched.
            If (DateListString.Contains(TempDate)) Then

                Day26ListBox.Items.Clear()
                Using MySqlDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlDatabaseConnection.Open()

                Dim sql As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim MySqlCommandSearch As New MySqlCommand(sql, MySqlDatabaseConnection)
                MySqlCommandSearch.Parameters.AddWithValue("@EventDate", TempDateString)
                MySqlCommandSearch.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' This reader runs on the connection opened just above, which must still be open
                ' when ExecuteReader is called.
                Dim MysqlDataReaderSearch As MySqlDataReader = MySqlCommandSearch.ExecuteReader(CommandBehavior.CloseConnection)

                If MysqlDataReaderSearch.HasRows Then
                    While MysqlDataReaderSearch.Read
                        Description = MysqlDataReaderSearch("Description").ToString
                        StartTime = MysqlDataReaderSearch("StartTime").ToString
                        ' EventID is turned into text with ToString. A numeric ID of 137 becomes
                        ' "137" and is appended after the spaces on each row of the event.
                        EventID = MysqlDataReaderSearch("EventID").ToString
                        SearchIndex = 0

                        If Description.Contains("_") Then
                            SearchIndex = Description.IndexOf("_")
                        Else
                            If Description.Length > 20 Then SearchIndex = 20
                        End If

                        If SearchIndex = 0 Then
                            ' Items are added as plain strings, so the text the box shows for each
                            ' item is exactly the concatenated string built here.
                            Day26ListBox.Items.Add(StartTime & " " & Description & Space(46) & EventID)
                        Else
                            Day26ListBox.Items.Add(StartTime & " " & Mid(Description, 1, SearchIndex) & Space(46) & EventID)
                            Description = Replace(Description, "_", "")
                            ' The start time appears only on the first row. A continuation row
                            ' begins directly with description text and carries no time.
                            Day26ListBox.Items.Add(Mid(Description, SearchIndex + 1, 25) & Space(46) & EventID)
                        End If
                    End While
                End If

                MysqlDataReaderSearch.Close()
                MySqlDatabaseConnection.Close()
                MySqlCommandSearch.Dispose()
                MySqlDatabaseConnection.Dispose()
                End Using

            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works as LoadDay20 does, for FirstDay plus 27 days and Day27ListBox.
    ''' </summary>
    Sub LoadDay27()
        Try
            ' Twenty-seven days is three weeks and six days, so a Monday FirstDay gives a Sunday
            ' here.
            Dim TempDate = FirstDay.AddDays(27)
            Dim StartTime As String
            Dim Description As String
            Dim EventID As String
            Dim SearchIndex As Integer

            Dim TempDateString As String = TempDate.ToString("yyyy-MM-dd")
            If (DateListString.Contains(TempDate)) Then

                Day27ListBox.Items.Clear()
                Using MySqlDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlDatabaseConnection.Open()

                Dim sql As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim MySqlCommandSearch As New MySqlCommand(sql, MySqlDatabaseConnection)
                MySqlCommandSearch.Parameters.AddWithValue("@EventDate", TempDateString)
                MySqlCommandSearch.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' A database error while rows are being read surfaces inside the loop, after some
                ' items may already have been added to the box.
                Dim MysqlDataReaderSearch As MySqlDataReader = MySqlCommandSearch.ExecuteReader(CommandBehavior.CloseConnection)

                If MysqlDataReaderSearch.HasRows Then
                    While MysqlDataReaderSearch.Read
                        Description = MysqlDataReaderSearch("Description").ToString
                        StartTime = MysqlDataReaderSearch("StartTime").ToString
                        EventID = MysqlDataReaderSearch("EventID").ToString
                        SearchIndex = 0

                        If Description.Contains("_") Then
                            ' Only the first underscore matters for the split position. Later
                            ' underscores affect the output only through Replace, which drops them
                            ' from the second row.
                            SearchIndex = Description.IndexOf("_")
                        Else
                            If Description.Length > 20 Then SearchIndex = 20
                        End If

                        If SearchIndex = 0 Then
                            Day27ListBox.Items.Add(StartTime & " " & Description & Space(46) & EventID)
                        Else
                            ' The first row joins StartTime, one space, the head of the
                            ' description, 46 spaces and the EventID, in that order.
                            Day27ListBox.Items.Add(StartTime & " " & Mid(Description, 1, SearchIndex) & Space(46) & EventID)
                            Description = Replace(Description, "_", "")
                            Day27ListBox.Items.Add(Mid(Description, SearchIndex + 1, 25) & Space(46) & EventID)
                        End If
                    End While
                End If

                MysqlDataReaderSearch.Close()
                MySqlDatabaseConnection.Close()
                MySqlCommandSearch.Dispose()
                MySqlDatabaseConnection.Dispose()
                End Using

            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' The same title is used for every failure in this method, whether it comes from the
            ' database, the date check or a column lookup.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works as LoadDay20 does, for FirstDay plus 28 days and Day28ListBox.
    ''' </summary>
    Sub LoadDay28()
        Try
            ' Twenty-eight days is exactly four weeks, so this pod falls on the same weekday as
            ' FirstDay.
            Dim TempDate = FirstDay.AddDays(28)
            Dim StartTime As String
            Dim Description As String
            Dim EventID As String
            Dim SearchIndex As Integer

            Dim TempDateString As String = TempDate.ToString("yyyy-MM-dd")
            If (DateListString.Contains(TempDate)) Then

                Day28ListBox.Items.Clear()
                Using MySqlDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlDatabaseConnection.Open()

                Dim sql As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim MySqlCommandSearch As New MySqlCommand(sql, MySqlDatabaseConnection)
                MySqlCommandSearch.Parameters.AddWithValue("@EventDate", TempDateString)
                MySqlCommandSearch.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' The reader is closed only by the explicit call after the loop. Until then, it
                ' keeps the connection busy.
                Dim MysqlDataReaderSearch As MySqlDataReader = MySqlCommandSearch.ExecuteReader(CommandBehavior.CloseConnection)

                If MysqlDataReaderSearch.HasRows Then
                    While MysqlDataReaderSearch.Read
                        Description = MysqlDataReaderSearch("Description").ToString
                        StartTime = MysqlDataReaderSearch("StartTime").ToString
                        EventID = MysqlDataReaderSearch("EventID").ToString
                        SearchIndex = 0

                        If Description.Contains("_") Then
                            ' A description such as "_Memo" has its underscore at index 0. That
                            ' counts as no split, so the underscore stays on the single row, and
                            ' Replace is never reached.
                            SearchIndex = Description.IndexOf("_")
                        Else
                            If Description.Length > 20 Then SearchIndex = 20
                        End If

                        If SearchIndex = 0 Then
                            Day28ListBox.Items.Add(StartTime & " " & Description & Space(46) & EventID)
                        Else
                            Day28ListBox.Items.Add(StartTime & " " & Mid(Description, 1, SearchIndex) & Space(46) & EventID)
                            Description = Replace(Description, "_", "")
                            ' For a split at 20, the second row covers positions 21 to 45. A
                            ' 30-character description shows its last 10 characters there.
                            Day28ListBox.Items.Add(Mid(Description, SearchIndex + 1, 25) & Space(46) & EventID)
                        End If
                    End While
                End If

                MysqlDataReaderSearch.Close()
                MySqlDatabaseConnection.Close()
                MySqlCommandSearch.Dispose()
                MySqlDatabaseConnection.Dispose()
                End Using

            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' After this message, control returns to whatever called LoadDay28, so any further pod
            ' loads it makes still run.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Works as LoadDay20 does, for FirstDay plus 29 days and Day29ListBox. This is the last pod in
    ''' the set.
    ''' </summary>
    Sub LoadDay29()
        Try
            ' Twenty-nine days is four weeks and one day, so a Monday FirstDay gives a Tuesday
            ' here, the thirtieth date counting FirstDay as the first.
            Dim TempDate = FirstDay.AddDays(29)
            Dim StartTime As String
            Dim Description As String
            Dim EventID As String
            Dim SearchIndex As Integer

            Dim TempDateString As String = TempDate.ToString("yyyy-MM-dd")
            If (DateListString.Contains(TempDate)) Then

                Day29ListBox.Items.Clear()
                Using MySqlDatabaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySqlDatabaseConnection.Open()

                ' Besides the offset, the query matches LoadDay20 word for word, so a change to
                ' the SELECT or its filters has to be made in each pod's copy.
                Dim sql As String = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate " & " AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Dim MySqlCommandSearch As New MySqlCommand(sql, MySqlDatabaseConnection)
                MySqlCommandSearch.Parameters.AddWithValue("@EventDate", TempDateString)
                MySqlCommandSearch.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim MysqlDataReaderSearch As MySqlDataReader = MySqlCommandSearch.ExecuteReader(CommandBehavior.CloseConnection)

                If MysqlDataReaderSearch.HasRows Then
                    While MysqlDataReaderSearch.Read
                        Description = MysqlDataReaderSearch("Description").ToString
                        StartTime = MysqlDataReaderSearch("StartTime").ToString
                        EventID = MysqlDataReaderSearch("EventID").ToString
                        SearchIndex = 0

                        If Description.Contains("_") Then
                            ' The split rules here match the other pods: first underscore if there
                            ' is one, otherwise 20 characters for descriptions longer than that.
                            SearchIndex = Description.IndexOf("_")
                        Else
                            If Description.Length > 20 Then SearchIndex = 20
                        End If

                        If SearchIndex = 0 Then
                            ' The whole description goes into one item, so an underscore-free text
                            ' of up to 20 characters appears unchanged after the start time.
                            Day29ListBox.Items.Add(StartTime & " " & Description & Space(46) & EventID)
                        Else
                            Day29ListBox.Items.Add(StartTime & " " & Mid(Description, 1, SearchIndex) & Space(46) & EventID)
                            Description = Replace(Description, "_", "")
                            ' Carries the text after the split. As in every pod, it holds at most
                            ' 25 characters and repeats the EventID of the row above.
                            Day29ListBox.Items.Add(Mid(Description, SearchIndex + 1, 25) & Space(46) & EventID)
                        End If
                    End While
                End If

                ' These calls are skipped when an exception occurs. Control then leaves the Using
                ' block, which disposes the connection on the way to the Catch.
                MysqlDataReaderSearch.Close()
                MySqlDatabaseConnection.Close()
                MySqlCommandSearch.Dispose()
                MySqlDatabaseConnection.Dispose()
                End Using

            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' Like every pod, this one reports failure only through this message box and returns
            ' no value, so callers cannot tell whether it succeeded.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

End Class
