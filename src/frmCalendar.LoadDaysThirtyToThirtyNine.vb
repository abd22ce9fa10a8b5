' Ten near-identical routines fill the per-day ListBoxes for days 30 through 39 counted from
' FirstDay, each showing one customer's calendar-visible attendance events for its date. Each
' routine adds its fixed offset to FirstDay and goes on only if DateListString contains the
' result. It then clears its own ListBox and runs one parameterized MySQL query filtered by that
' date, GlobalCustomerID and DisplayOnCalendar, ordered by StartTime. Each row becomes one or two
' ListBox lines: the start time and the description, split at the first underscore or at character
' 20, with the EventID appended after a run of spaces on every line. The routines only read the
' form's fields and each writes to its own ListBox, so they can run in any order, but FirstDay,
' DateListString, MysqlDatabaseConnectionString and GlobalCustomerID must be set first. Any
' exception is caught inside the routine and shown in a message box rather than raised to the
' caller.
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D

Partial Public Class frmCalendar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Day30ListBox with the events on the day 30 days after FirstDay; LoadDay31 through
    ''' LoadDay39 repeat this body with only the offset and the target ListBox changed, so a change
    ''' to the query or line layout here has to be made in all ten to keep the days consistent.
    ''' </summary>
    Public Sub LoadDay30()
        Try
            ' Counting FirstDay as day 0, AddDays(30) gives the 31st day; AddDays returns a new
            ' DateTime, so FirstDay itself is not changed.
            Dim Day30Date As DateTime = FirstDay.AddDays(30)
            ' The yyyy-MM-dd text is the layout MySQL accepts for a DATE value, and it goes in as
            ' a query parameter rather than being pasted into the SQL.
            Dim SearchDate As String = Day30Date.ToString("yyyy-MM-dd")

            ' When the date is not in DateListString the whole body is skipped, Clear included, so
            ' the ListBox keeps whatever items it already held and no query runs.
            If DateListString.Contains(Day30Date) Then
                ' Clearing before the query makes a repeat call rebuild the list instead of
                ' appending duplicates; if the query then fails, the list is left empty or holds
                ' only the rows added before the failure.
                Day30ListBox.Items.Clear()

                Using attendanceDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                attendanceDatabaseConnection.Open()
                Dim attendanceDatabaseQuery As String
                ' Only this customer's rows flagged for calendar display come back, sorted by
                ' StartTime so the ListBox reads in time order.
                attendanceDatabaseQuery = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using attendanceDatabaseCommand As New MySql.Data.MySqlClient.MySqlCommand(attendanceDatabaseQuery, attendanceDatabaseConnection)
                attendanceDatabaseCommand.Parameters.AddWithValue("@EventDate", SearchDate)
                ' GlobalCustomerID must hold the intended customer before this runs, or the day
                ' shows another customer's events or none at all.
                attendanceDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim dbDataReader As MySql.Data.MySqlClient.MySqlDataReader
                ' CloseConnection ties the connection to the reader, so closing or disposing the
                ' reader also closes the connection opened above.
                dbDataReader = attendanceDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
                Using dbDataReader
                ' With no matching rows nothing is added, leaving the just-cleared ListBox empty.
                If dbDataReader.HasRows Then
                    While dbDataReader.Read()
                        ' ToString on a database NULL gives an empty string, so a missing
                        ' description becomes empty text instead of throwing, and it then takes
                        ' the single-line path below.
                        Dim attendanceDescription As String = (dbDataReader.Item("Description")).ToString
                        Dim attendanceStartTime As String = (dbDataReader.Item("StartTime")).ToString
                        Dim attendanceEventID As String = (dbDataReader.Item("EventID")).ToString
                        ' A cut point of 0 means the description goes on one line; any other value
                        ' is the number of description characters shown on the first line.
                        Dim attendanceCutPoint As Integer = 0
                        If attendanceDescription.Contains("_") Then
                            ' IndexOf is zero-based, so it equals the count of characters before
                            ' the first underscore; for "Team meeting_Room 4" it is 12. An
                            ' underscore in the very first position also gives 0, which sends the
                            ' text down the single-line path with the underscore still in it.
                            attendanceCutPoint = attendanceDescription.IndexOf("_")
                        ElseIf attendanceDescription.Length > 20 Then
                            ' With no underscore, text longer than 20 characters is split after
                            ' character 20, and text of 20 characters or fewer stays whole.
                            attendanceCutPoint = 20
                        End If

                        ' Single-line case: time, a space, the full description, a long run of
                        ' spaces, then the EventID, so the ID is always the last thing in the item
                        ' text.
                        If attendanceCutPoint = 0 Then
                            Day30ListBox.Items.Add(attendanceStartTime & " " & attendanceDescription & "                                              " & attendanceEventID)
                        Else
                            ' Mid is one-based, so Mid(text, 1, cut) returns exactly the cut
                            ' characters before the underscore; with "Team meeting_Room 4" and cut
                            ' 12 the first line shows "Team meeting".
                            Day30ListBox.Items.Add(attendanceStartTime & " " & Mid(attendanceDescription, 1, attendanceCutPoint) & "                                              " & attendanceEventID)
                            ' Removing every underscore shifts the text after the first one left
                            ' by one place, so position cut + 1 of the new string is the character
                            ' that followed the underscore; later underscores vanish too, so
                            ' "A_B_C" yields "A" and then "BC".
                            attendanceDescription = Replace(attendanceDescription, "_", "")
                            ' The second line has no start time, holds at most 25 characters and
                            ' repeats the EventID, so both lines name the same event. "Team
                            ' meetingRoom 4" from 13 gives "Room 4"; "Quarterly budget review
                            ' session" gives "Quarterly budget rev" then "iew session". A
                            ' description ending in an underscore gives an empty second line,
                            ' because Mid returns an empty string when its start is past the end.
                            Day30ListBox.Items.Add(Mid(attendanceDescription, attendanceCutPoint + 1, 25) & "                                              " & attendanceEventID)
                        End If
                    End While
                End If
                ' These cleanup calls run only when every earlier step succeeds. An exception
                ' skips them, and the Using blocks release the reader, command and connection.
                Call dbDataReader.Close()
                ' Because the reader was opened with CloseConnection, the reader's Close just
                ' before this has already closed the connection, so this call finds it closed.
                Call attendanceDatabaseConnection.Close()
                attendanceDatabaseCommand.Dispose()
                attendanceDatabaseConnection.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' Every failure, whether opening the connection, running the query or reading a column
            ' by name, lands here under the same title; once the box is dismissed the routine
            ' returns normally and the caller never sees the exception.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as LoadDay30, for the day 31 days after FirstDay, written into Day31ListBox.
    ''' </summary>
    Public Sub LoadDay31()
        Try
            ' With FirstDay as day 0 this is the 32nd day; apart from the ListBox, the offset is
            ' the only input that differs from the neighbouring routines.
            Dim Day31Date As DateTime = FirstDay.AddDays(31)
            Dim SearchDate As String = Day31Date.ToString("yyyy-MM-dd")
            If DateListString.Contains(Day31Date) Then
                Day31ListBox.Items.Clear()

                Using attendanceDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                attendanceDatabaseConnection.Open()
                Dim attendanceDatabaseQuery As String
                attendanceDatabaseQuery = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using attendanceDatabaseCommand As New MySql.Data.MySqlClient.MySqlCommand(attendanceDatabaseQuery, attendanceDatabaseConnection)
                attendanceDatabaseCommand.Parameters.AddWithValue("@EventDate", SearchDate)
                attendanceDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim dbDataReader As MySql.Data.MySqlClient.MySqlDataReader
                ' From here on, closing the reader also closes attendanceDatabaseConnection,
                ' because of CloseConnection.
                dbDataReader = attendanceDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
                Using dbDataReader
                If dbDataReader.HasRows Then
                    While dbDataReader.Read()
                        Dim attendanceDescription As String = (dbDataReader.Item("Description")).ToString
                        Dim attendanceStartTime As String = (dbDataReader.Item("StartTime")).ToString
                        Dim attendanceEventID As String = (dbDataReader.Item("EventID")).ToString
                        Dim attendanceCutPoint As Integer = 0
                        If attendanceDescription.Contains("_") Then
                            ' For "Staff training_Hall B" the first underscore is at index 14, so
                            ' the first line shows "Staff training" and the second "Hall B".
                            attendanceCutPoint = attendanceDescription.IndexOf("_")
                        ElseIf attendanceDescription.Length > 20 Then
                            ' The test is strictly greater than 20, so "Parent evening night",
                            ' exactly 20 characters, stays on one line, while a 21-character text
                            ' is split into 20 characters plus 1.
                            attendanceCutPoint = 20
                        End If

                        If attendanceCutPoint = 0 Then
                            Day31ListBox.Items.Add(attendanceStartTime & " " & attendanceDescription & "                                              " & attendanceEventID)
                        Else
                            Day31ListBox.Items.Add(attendanceStartTime & " " & Mid(attendanceDescription, 1, attendanceCutPoint) & "                                              " & attendanceEventID)
                            attendanceDescription = Replace(attendanceDescription, "_", "")
                            ' Only this line drops the start time; it still ends with the same
                            ' EventID as the line above it.
                            Day31ListBox.Items.Add(Mid(attendanceDescription, attendanceCutPoint + 1, 25) & "                                              " & attendanceEventID)
                        End If
                    End While
                End If
                Call dbDataReader.Close()
                Call attendanceDatabaseConnection.Close()
                attendanceDatabaseCommand.Dispose()
                attendanceDatabaseConnection.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' At this point Day31ListBox may already be cleared or partly filled, depending on
            ' which step threw.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads Day32ListBox from the events dated 32 days after FirstDay, using the same query and
    ''' line layout as the other LoadDay routines.
    ''' </summary>
    Public Sub LoadDay32()
        Try
            Dim Day32Date As DateTime = FirstDay.AddDays(32)
            Dim SearchDate As String = Day32Date.ToString("yyyy-MM-dd")
            ' If FirstDay.AddDays(32) is absent from DateListString, Day32ListBox is neither
            ' cleared nor queried and keeps its old items.
            If DateListString.Contains(Day32Date) Then
                Day32ListBox.Items.Clear()

                Using attendanceDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                attendanceDatabaseConnection.Open()
                Dim attendanceDatabaseQuery As String
                attendanceDatabaseQuery = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using attendanceDatabaseCommand As New MySql.Data.MySqlClient.MySqlCommand(attendanceDatabaseQuery, attendanceDatabaseConnection)
                attendanceDatabaseCommand.Parameters.AddWithValue("@EventDate", SearchDate)
                ' Both parameters are bound by name, so the order of the AddWithValue calls has no
                ' effect on the query.
                attendanceDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim dbDataReader As MySql.Data.MySqlClient.MySqlDataReader
                dbDataReader = attendanceDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
                Using dbDataReader
                If dbDataReader.HasRows Then
                    While dbDataReader.Read()
                        Dim attendanceDescription As String = (dbDataReader.Item("Description")).ToString
                        Dim attendanceStartTime As String = (dbDataReader.Item("StartTime")).ToString
                        Dim attendanceEventID As String = (dbDataReader.Item("EventID")).ToString
                        Dim attendanceCutPoint As Integer = 0
                        If attendanceDescription.Contains("_") Then
                            ' Only the first underscore sets the cut: for "Gym_Court 2_North" the
                            ' cut is 3, the first line reads "Gym" and, with all underscores
                            ' removed, the second reads "Court 2North".
                            attendanceCutPoint = attendanceDescription.IndexOf("_")
                        ElseIf attendanceDescription.Length > 20 Then
                            attendanceCutPoint = 20
                        End If

                        If attendanceCutPoint = 0 Then
                            Day32ListBox.Items.Add(attendanceStartTime & " " & attendanceDescription & "                                              " & attendanceEventID)
                        Else
                            ' The start time prefixes only this first line of a split entry.
                            Day32ListBox.Items.Add(attendanceStartTime & " " & Mid(attendanceDescription, 1, attendanceCutPoint) & "                                              " & attendanceEventID)
                            attendanceDescription = Replace(attendanceDescription, "_", "")
                            Day32ListBox.Items.Add(Mid(attendanceDescription, attendanceCutPoint + 1, 25) & "                                              " & attendanceEventID)
                        End If
                    End While
                End If
                ' This Close on the reader also closes the connection, because the reader was
                ' opened with CloseConnection.
                Call dbDataReader.Close()
                Call attendanceDatabaseConnection.Close()
                attendanceDatabaseCommand.Dispose()
                attendanceDatabaseConnection.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' The error is reported here and not rethrown, so the code that calls LoadDay32
            ' carries on after the box is dismissed.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads Day33ListBox from the events dated 33 days after FirstDay.
    ''' </summary>
    Public Sub LoadDay33()
        Try
            ' With FirstDay as day 0, this is the 34th day.
            Dim Day33Date As DateTime = FirstDay.AddDays(33)
            Dim SearchDate As String = Day33Date.ToString("yyyy-MM-dd")
            If DateListString.Contains(Day33Date) Then
                Day33ListBox.Items.Clear()

                Using attendanceDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                attendanceDatabaseConnection.Open()
                Dim attendanceDatabaseQuery As String
                ' EventDate is compared with the yyyy-MM-dd text built above, so only events on
                ' that one day are returned.
                attendanceDatabaseQuery = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using attendanceDatabaseCommand As New MySql.Data.MySqlClient.MySqlCommand(attendanceDatabaseQuery, attendanceDatabaseConnection)
                attendanceDatabaseCommand.Parameters.AddWithValue("@EventDate", SearchDate)
                attendanceDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim dbDataReader As MySql.Data.MySqlClient.MySqlDataReader
                dbDataReader = attendanceDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
                Using dbDataReader
                If dbDataReader.HasRows Then
                    While dbDataReader.Read()
                        Dim attendanceDescription As String = (dbDataReader.Item("Description")).ToString
                        ' StartTime is shown as whatever text its value's ToString produces; no
                        ' format string is applied here.
                        Dim attendanceStartTime As String = (dbDataReader.Item("StartTime")).ToString
                        Dim attendanceEventID As String = (dbDataReader.Item("EventID")).ToString
                        Dim attendanceCutPoint As Integer = 0
                        If attendanceDescription.Contains("_") Then
                            attendanceCutPoint = attendanceDescription.IndexOf("_")
                        ElseIf attendanceDescription.Length > 20 Then
                            ' Without an underscore, a 45-character description shows all of its
                            ' text (20 characters, then 25), while a 46-character one loses its
                            ' last character, because the second line holds at most 25.
                            attendanceCutPoint = 20
                        End If

                        If attendanceCutPoint = 0 Then
                            Day33ListBox.Items.Add(attendanceStartTime & " " & attendanceDescription & "                                              " & attendanceEventID)
                        Else
                            Day33ListBox.Items.Add(attendanceStartTime & " " & Mid(attendanceDescription, 1, attendanceCutPoint) & "                                              " & attendanceEventID)
                            attendanceDescription = Replace(attendanceDescription, "_", "")
                            ' After the underscores are removed, the second line starts just past
                            ' the first cut, so no characters are repeated between the two lines.
                            Day33ListBox.Items.Add(Mid(attendanceDescription, attendanceCutPoint + 1, 25) & "                                              " & attendanceEventID)
                        End If
                    End While
                End If
                Call dbDataReader.Close()
                Call attendanceDatabaseConnection.Close()
                attendanceDatabaseCommand.Dispose()
                attendanceDatabaseConnection.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' Any failure ends the routine here; rows already added to Day33ListBox before the
            ' error stay in it.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prepare the information for Day34, and load into the ListBox
    ''' </summary>
    Public Sub LoadDay34()
        Try
            ' With FirstDay as day 0, AddDays(34) gives the 35th day.
            Dim Day34Date As DateTime = FirstDay.AddDays(34)
            Dim SearchDate As String = Day34Date.ToString("yyyy-MM-dd")
            'Validate that the date is in the database
            If DateListString.Contains(Day34Date) Then
                'Clear the ListBox
                Me.Day34ListBox.Items.Clear()


                'Connect to the database and perform the query
                Using attendanceDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                attendanceDatabaseConnection.Open()
                Dim attendanceDatabaseQuery As String
                ' Rows come back ordered by StartTime, so a split event's two lines stay together
                ' and events appear in time order.
                attendanceDatabaseQuery = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using attendanceDatabaseCommand As New MySql.Data.MySqlClient.MySqlCommand(attendanceDatabaseQuery, attendanceDatabaseConnection)
                attendanceDatabaseCommand.Parameters.AddWithValue("@EventDate", SearchDate)
                ' GlobalCustomerID is read at call time, so changing it and calling again reloads
                ' this day for the new customer.
                attendanceDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim dbDataReader As MySql.Data.MySqlClient.MySqlDataReader
                dbDataReader = attendanceDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
                Using dbDataReader
                If dbDataReader.HasRows Then
                    While dbDataReader.Read()
                        'Declare variables
                        Dim attendanceDescription As String = (dbDataReader.Item("Description")).ToString
                        Dim attendanceStartTime As String = (dbDataReader.Item("StartTime")).ToString
                        Dim attendanceEventID As String = (dbDataReader.Item("EventID")).ToString
                        '   Declare variables
                        Dim attendanceCutPoint As Integer = 0
                        If attendanceDescription.Contains("_") Then
                            ' The underscore check runs before the length check, so a 30-character
                            ' description with its underscore at index 25 is split at 25, giving a
                            ' first line longer than 20 characters.
                            attendanceCutPoint = attendanceDescription.IndexOf("_")
                        ElseIf attendanceDescription.Length > 20 Then
                            attendanceCutPoint = 20
                        End If

                        If attendanceCutPoint = 0 Then
                            'Assign the information to the ListBox
                            Me.Day34ListBox.Items.Add(attendanceStartTime & " " & attendanceDescription & "                                              " & attendanceEventID)
                        Else
                            'Assign the information to the ListBox
                            Me.Day34ListBox.Items.Add(attendanceStartTime & " " & Mid(attendanceDescription, 1, attendanceCutPoint) & "                                              " & attendanceEventID)
                            attendanceDescription = Replace(attendanceDescription, "_", "")
                            ' The description here has had its underscores removed, so position
                            ' cut + 1 is the character that followed the first underscore in the
                            ' stored text.
                            Me.Day34ListBox.Items.Add(Mid(attendanceDescription, attendanceCutPoint + 1, 25) & "                                              " & attendanceEventID)
                        End If
                    End While
                End If
                ' Closing the reader also closes the connection, because the reader was opened
                ' with CloseConnection.
                Call dbDataReader.Close()
                Call attendanceDatabaseConnection.Close()
                attendanceDatabaseCommand.Dispose()
                attendanceDatabaseConnection.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' Shows the exception text in a blocking message box; nothing is rethrown.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads Day35ListBox from the events dated 35 days after FirstDay.
    ''' </summary>
    Public Sub LoadDay35()
        Try
            ' With FirstDay as day 0, this is the 36th day.
            Dim Day35Date As DateTime = FirstDay.AddDays(35)
            Dim SearchDate As String = Day35Date.ToString("yyyy-MM-dd")
            ' When the date is missing from DateListString, Day35ListBox keeps its previous
            ' contents.
            If DateListString.Contains(Day35Date) Then
                Day35ListBox.Items.Clear()

                Using attendanceDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                attendanceDatabaseConnection.Open()
                Dim attendanceDatabaseQuery As String
                ' The same query text serves every LoadDay routine; only the bound EventDate value
                ' changes.
                attendanceDatabaseQuery = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using attendanceDatabaseCommand As New MySql.Data.MySqlClient.MySqlCommand(attendanceDatabaseQuery, attendanceDatabaseConnection)
                attendanceDatabaseCommand.Parameters.AddWithValue("@EventDate", SearchDate)
                attendanceDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim dbDataReader As MySql.Data.MySqlClient.MySqlDataReader
                dbDataReader = attendanceDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
                Using dbDataReader
                If dbDataReader.HasRows Then
                    While dbDataReader.Read()
                        'Declare variables
                        Dim attendanceDescription As String = (dbDataReader.Item("Description")).ToString
                        Dim attendanceStartTime As String = (dbDataReader.Item("StartTime")).ToString
                        Dim attendanceEventID As String = (dbDataReader.Item("EventID")).ToString
                        '   Declare variables
                        Dim attendanceCutPoint As Integer = 0
                        If attendanceDescription.Contains("_") Then
                            ' IndexOf gives the zero-based position of the first underscore, which
                            ' is also how many characters the first line shows.
                            attendanceCutPoint = attendanceDescription.IndexOf("_")
                        ElseIf attendanceDescription.Length > 20 Then
                            attendanceCutPoint = 20
                        End If

                        If attendanceCutPoint = 0 Then
                            'Assign the information to the ListBox
                            Day35ListBox.Items.Add(attendanceStartTime & " " & attendanceDescription & "                                              " & attendanceEventID)
                        Else
                            'Assign the information to the ListBox
                            Day35ListBox.Items.Add(attendanceStartTime & " " & Mid(attendanceDescription, 1, attendanceCutPoint) & "                                              " & attendanceEventID)
                            attendanceDescription = Replace(attendanceDescription, "_", "")
                            ' At most 25 characters of the remaining text are shown on this line,
                            ' after which the EventID follows the run of spaces.
                            Day35ListBox.Items.Add(Mid(attendanceDescription, attendanceCutPoint + 1, 25) & "                                              " & attendanceEventID)
                        End If
                    End While
                End If
                ' Closing the reader here also closes the connection, because of CloseConnection.
                Call dbDataReader.Close()
                Call attendanceDatabaseConnection.Close()
                attendanceDatabaseCommand.Dispose()
                attendanceDatabaseConnection.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' The title is the same for every failure, including ones that come from reading the
            ' rows and not from connecting.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads Day36ListBox from the events dated 36 days after FirstDay.
    ''' </summary>
    Public Sub LoadDay36()
        Try
            ' With FirstDay as day 0, this is the 37th day.
            Dim Day36Date As DateTime = FirstDay.AddDays(36)
            Dim SearchDate As String = Day36Date.ToString("yyyy-MM-dd")
            If DateListString.Contains(Day36Date) Then
                ' Clearing happens only after the date check passes, so a day outside
                ' DateListString is never emptied here.
                Day36ListBox.Items.Clear()

                Using attendanceDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                attendanceDatabaseConnection.Open()
                Dim attendanceDatabaseQuery As String
                attendanceDatabaseQuery = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using attendanceDatabaseCommand As New MySql.Data.MySqlClient.MySqlCommand(attendanceDatabaseQuery, attendanceDatabaseConnection)
                attendanceDatabaseCommand.Parameters.AddWithValue("@EventDate", SearchDate)
                ' The customer filter keeps other customers' events out of this day's list.
                attendanceDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim dbDataReader As MySql.Data.MySqlClient.MySqlDataReader
                dbDataReader = attendanceDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
                Using dbDataReader
                If dbDataReader.HasRows Then
                    While dbDataReader.Read()
                        'Declare variables
                        Dim attendanceDescription As String = (dbDataReader.Item("Description")).ToString
                        Dim attendanceStartTime As String = (dbDataReader.Item("StartTime")).ToString
                        Dim attendanceEventID As String = (dbDataReader.Item("EventID")).ToString
                        '   Declare variables
                        Dim attendanceCutPoint As Integer = 0
                        If attendanceDescription.Contains("_") Then
                            ' A description with its only underscore at the end, such as "Lunch_",
                            ' gives cut 5: the first line reads "Lunch" and the second holds only
                            ' the spaces and the EventID.
                            attendanceCutPoint = attendanceDescription.IndexOf("_")
                        ElseIf attendanceDescription.Length > 20 Then
                            attendanceCutPoint = 20
                        End If

                        If attendanceCutPoint = 0 Then
                            'Assign the information to the ListBox
                            Day36ListBox.Items.Add(attendanceStartTime & " " & attendanceDescription & "                                              " & attendanceEventID)
                        Else
                            'Assign the information to the ListBox
                            Day36ListBox.Items.Add(attendanceStartTime & " " & Mid(attendanceDescription, 1, attendanceCutPoint) & "                                              " & attendanceEventID)
                            attendanceDescription = Replace(attendanceDescription, "_", "")
                            ' Both lines of a split event end with the same EventID, so the ID can
                            ' be read from either one.
                            Day36ListBox.Items.Add(Mid(attendanceDescription, attendanceCutPoint + 1, 25) & "                                              " & attendanceEventID)
                        End If
                    End While
                End If
                ' Closing the reader here also closes the connection, because of CloseConnection.
                Call dbDataReader.Close()
                Call attendanceDatabaseConnection.Close()
                attendanceDatabaseCommand.Dispose()
                attendanceDatabaseConnection.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' Whatever threw, the routine returns normally after the message box is dismissed.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prepare the information for Day37, and load into the ListBox
    ''' </summary>
    Public Sub LoadDay37()
        ' Everything from the date calculation to the last ListBox line is inside this Try, so any
        ' failure ends the routine at the Catch below.
        Try
            ' With FirstDay as day 0, AddDays(37) gives the 38th day.
            Dim Day37Date As DateTime = FirstDay.AddDays(37)
            Dim SearchDate As String = Day37Date.ToString("yyyy-MM-dd")
            'Validate that the date is in the database
            If DateListString.Contains(Day37Date) Then
                'Clear the ListBox
                Me.Day37ListBox.Items.Clear()


                'Connect to the database and perform the query
                Using attendanceDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                attendanceDatabaseConnection.Open()
                Dim attendanceDatabaseQuery As String
                ' Only rows with DisplayOnCalendar true are returned, so hidden events never reach
                ' Day37ListBox.
                attendanceDatabaseQuery = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using attendanceDatabaseCommand As New MySql.Data.MySqlClient.MySqlCommand(attendanceDatabaseQuery, attendanceDatabaseConnection)
                attendanceDatabaseCommand.Parameters.AddWithValue("@EventDate", SearchDate)
                attendanceDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim dbDataReader As MySql.Data.MySqlClient.MySqlDataReader
                dbDataReader = attendanceDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
                Using dbDataReader
                If dbDataReader.HasRows Then
                    While dbDataReader.Read()
                        'Declare variables
                        Dim attendanceDescription As String = (dbDataReader.Item("Description")).ToString
                        Dim attendanceStartTime As String = (dbDataReader.Item("StartTime")).ToString
                        Dim attendanceEventID As String = (dbDataReader.Item("EventID")).ToString
                        '   Declare variables
                        Dim attendanceCutPoint As Integer = 0
                        If attendanceDescription.Contains("_") Then
                            attendanceCutPoint = attendanceDescription.IndexOf("_")
                        ElseIf attendanceDescription.Length > 20 Then
                            attendanceCutPoint = 20
                        End If
                        ' A cut point of 0 covers three cases: descriptions of 20 characters or
                        ' fewer with no underscore, empty descriptions, and descriptions whose
                        ' first character is an underscore.
                        If attendanceCutPoint = 0 Then
                            'Assign the information to the ListBox
                            Day37ListBox.Items.Add(attendanceStartTime & " " & attendanceDescription & "                                              " & attendanceEventID)
                        Else
                            Day37ListBox.Items.Add(attendanceStartTime & " " & Mid(attendanceDescription, 1, attendanceCutPoint) & "                                              " & attendanceEventID)
                            attendanceDescription = Replace(attendanceDescription, "_", "")
                            ' For a 20-character cut with no underscore, Replace changes nothing
                            ' and this line shows characters 21 to 45.
                            Day37ListBox.Items.Add(Mid(attendanceDescription, attendanceCutPoint + 1, 25) & "                                              " & attendanceEventID)
                        End If
                    End While
                End If
                ' Closing the reader here also closes the connection, because of CloseConnection.
                Call dbDataReader.Close()
                Call attendanceDatabaseConnection.Close()
                attendanceDatabaseCommand.Dispose()
                attendanceDatabaseConnection.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' Day37ListBox may already be cleared or partly filled when this message appears.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads Day38ListBox from the events dated 38 days after FirstDay.
    ''' </summary>
    Public Sub LoadDay38()
        Try
            ' With FirstDay as day 0, this is the 39th day.
            Dim Day38Date As DateTime = FirstDay.AddDays(38)
            Dim SearchDate As String = Day38Date.ToString("yyyy-MM-dd")
            'Validate that the date is in the database
            If DateListString.Contains(Day38Date) Then
                'Clear the ListBox
                Me.Day38ListBox.Items.Clear()

                'Connect to the database and perform the query
                Using attendanceDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                attendanceDatabaseConnection.Open()
                Dim attendanceDatabaseQuery As String
                attendanceDatabaseQuery = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using attendanceDatabaseCommand As New MySql.Data.MySqlClient.MySqlCommand(attendanceDatabaseQuery, attendanceDatabaseConnection)
                attendanceDatabaseCommand.Parameters.AddWithValue("@EventDate", SearchDate)
                attendanceDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim dbDataReader As MySql.Data.MySqlClient.MySqlDataReader
                ' CloseConnection makes the reader's Close also close
                ' attendanceDatabaseConnection.
                dbDataReader = attendanceDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
                Using dbDataReader
                If dbDataReader.HasRows Then
                    While dbDataReader.Read()
                        'Declare variables
                        Dim attendanceDescription As String = (dbDataReader.Item("Description")).ToString
                        Dim attendanceStartTime As String = (dbDataReader.Item("StartTime")).ToString
                        Dim attendanceEventID As String = (dbDataReader.Item("EventID")).ToString
                        '   Declare variables
                        Dim attendanceCutPoint As Integer = 0
                        If attendanceDescription.Contains("_") Then
                            ' For "Choir practice_Room 12" the first underscore is at index 14, so
                            ' the lines read "Choir practice" and "Room 12".
                            attendanceCutPoint = attendanceDescription.IndexOf("_")
                        ElseIf attendanceDescription.Length > 20 Then
                            attendanceCutPoint = 20
                        End If
                        If attendanceCutPoint = 0 Then
                            'Assign the information to the ListBox
                            Day38ListBox.Items.Add(attendanceStartTime & " " & attendanceDescription & "                                              " & attendanceEventID)
                        Else
                            Day38ListBox.Items.Add(attendanceStartTime & " " & Mid(attendanceDescription, 1, attendanceCutPoint) & "                                              " & attendanceEventID)
                            attendanceDescription = Replace(attendanceDescription, "_", "")
                            ' This line always exists for a split event, even when nothing follows
                            ' the cut, in which case it shows only spaces and the EventID.
                            Day38ListBox.Items.Add(Mid(attendanceDescription, attendanceCutPoint + 1, 25) & "                                              " & attendanceEventID)
                        End If
                    End While
                End If
                ' Closing the reader here also closes the connection, because of CloseConnection.
                Call dbDataReader.Close()
                Call attendanceDatabaseConnection.Close()
                attendanceDatabaseCommand.Dispose()
                attendanceDatabaseConnection.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' Errors are shown to the user and go no further, so the caller cannot tell this load
            ' failed.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prepare the information for Day39, and load into the ListBox
    ''' </summary>
    Public Sub LoadDay39()
        ' Everything from the date calculation onward is inside this Try, so any failure goes to
        ' the Catch at the end.
        Try
            ' With FirstDay as day 0, AddDays(39) gives the 40th day, the last offset these
            ' routines handle.
            Dim Day39Date As DateTime = FirstDay.AddDays(39)
            Dim SearchDate As String = Day39Date.ToString("yyyy-MM-dd")
            'Validate that the date is in the database
            If DateListString.Contains(Day39Date) Then
                'Clear the ListBox
                Me.Day39ListBox.Items.Clear()


                'Connect to the database and perform the query
                Using attendanceDatabaseConnection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                attendanceDatabaseConnection.Open()
                Dim attendanceDatabaseQuery As String
                ' EventDate, customer and display flag must all match for a row to be listed, and
                ' the rows arrive in StartTime order.
                attendanceDatabaseQuery = "SELECT EventID, EventDate, StartTime, Description FROM Attendance WHERE EventDate = @EventDate  AND Customers_CustomerID = @CustomerID AND DisplayOnCalendar = true ORDER BY StartTime"
                Using attendanceDatabaseCommand As New MySql.Data.MySqlClient.MySqlCommand(attendanceDatabaseQuery, attendanceDatabaseConnection)
                attendanceDatabaseCommand.Parameters.AddWithValue("@EventDate", SearchDate)
                attendanceDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Dim dbDataReader As MySql.Data.MySqlClient.MySqlDataReader
                dbDataReader = attendanceDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
                Using dbDataReader
                If dbDataReader.HasRows Then
                    While dbDataReader.Read()
                        'Declare variables
                        Dim attendanceDescription As String = (dbDataReader.Item("Description")).ToString
                        Dim attendanceStartTime As String = (dbDataReader.Item("StartTime")).ToString
                        Dim attendanceEventID As String = (dbDataReader.Item("EventID")).ToString
                        '   Declare variables
                        Dim attendanceCutPoint As Integer = 0
                        If attendanceDescription.Contains("_") Then
                            ' A description with an underscore is split there even when it is
                            ' shorter than 20 characters, so "Gym_A" shows "Gym" and then "A".
                            attendanceCutPoint = attendanceDescription.IndexOf("_")
                        ElseIf attendanceDescription.Length > 20 Then
                            attendanceCutPoint = 20
                        End If

                        If attendanceCutPoint = 0 Then
                            'Assign the information to the ListBox
                            Me.Day39ListBox.Items.Add(attendanceStartTime & " " & attendanceDescription & "                                              " & attendanceEventID)
                        Else
                            'Assign the information to the ListBox
                            Me.Day39ListBox.Items.Add(attendanceStartTime & " " & Mid(attendanceDescription, 1, attendanceCutPoint) & "                                              " & attendanceEventID)
                            attendanceDescription = Replace(attendanceDescription, "_", "")
                            ' The second line takes up to 25 characters starting just past the
                            ' first cut, with the underscores already removed.
                            Me.Day39ListBox.Items.Add(Mid(attendanceDescription, attendanceCutPoint + 1, 25) & "                                              " & attendanceEventID)
                        End If
                    End While
                End If
                ' Closing the reader here also closes the connection, because of CloseConnection.
                Call dbDataReader.Close()
                Call attendanceDatabaseConnection.Close()
                attendanceDatabaseCommand.Dispose()
                attendanceDatabaseConnection.Dispose()
                End Using
                End Using
                End Using
            End If
        Catch ex As Exception
            ' Any failure while loading Day39ListBox is reported here, and the routine returns
            ' without rethrowing.
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
