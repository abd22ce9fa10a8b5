' Turns double-clicks on the day list boxes numbered 22 to 41 into calls to the edit dialog, and
' clears the other day boxes when box 0, 1, 2 or 3 is clicked. Each double-click handler writes
' shared form-level state (RefreshDay, SelectedEventNumber, AddNewEvent, SelectedDate) before it
' opens frmEditCalendar modally, so those values are in place while the dialog runs. An empty
' selection starts a new event on FirstDay plus the box number. A selected item edits the event
' whose number is cut from the end of the item text. Each click handler clears the selection of
' every other day box.
Partial Class frmCalendar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Despite its name this runs on DoubleClick, not SelectedIndexChanged. The box number 22
    ''' serves as the day offset from FirstDay and as the suffix of the RefreshDay tag, so a copy
    ''' for another box must change all three places.
    ''' </summary>
    Private Sub Day22ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day22ListBox.DoubleClick
        Try
            ' Records which box opened the dialog, set before ShowDialog so the value is already
            ' there while the dialog runs and after it returns.
            RefreshDay = "Refresh22"
            ' Cleared first so the add path below never carries an event number left over from an
            ' earlier double-click on this or any other box.
            SelectedEventNumber = String.Empty

            ' No selected item, as after a double-click on an empty box, chooses the add path;
            ' otherwise the selected item is edited.
            If Day22ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' The date depends only on the offset: 22 days is three weeks and one day, so if
                ' FirstDay is a Sunday this box stands for a Monday.
                SelectedDate = FirstDay.AddDays(22)
                ' ShowDialog blocks here until frmEditCalendar closes. It is reached through the
                ' default form instance, so all of these handlers open the same dialog object.
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                ' For a ListBox, Text is the selected item's text. Its last ten characters are
                ' taken and the padding is trimmed: text ending in "       123" gives "123". Text
                ' shorter than ten characters is returned whole by Strings.Right.
                SelectedEventNumber = Strings.Right(Day22ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            ' Any exception raised by the steps above is shown in a message box and not rethrown.
            ' One example is AddDays going past DateTime.MaxValue, which throws
            ' ArgumentOutOfRangeException.
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Same steps as box 22 with offset 23, so the tag is "Refresh23" and the new-event date is
    ''' FirstDay plus 23 days.
    ''' </summary>
    Private Sub Day23ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day23ListBox.DoubleClick
        Try
            RefreshDay = "Refresh23"
            SelectedEventNumber = String.Empty

            If Day23ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 23 days is three weeks and two days, so a Sunday FirstDay puts this box on a
                ' Tuesday.
                SelectedDate = FirstDay.AddDays(23)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day23ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 24: tag "Refresh24", offset 24 days from FirstDay.
    ''' </summary>
    Private Sub Day24ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day24ListBox.DoubleClick
        Try
            RefreshDay = "Refresh24"
            SelectedEventNumber = String.Empty

            If Day24ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 24 = 3 × 7 + 3, which puts this box on a Wednesday when FirstDay is a Sunday.
                SelectedDate = FirstDay.AddDays(24)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day24ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 25: tag "Refresh25", offset 25 days.
    ''' </summary>
    Private Sub Day25ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day25ListBox.DoubleClick
        Try
            RefreshDay = "Refresh25"
            SelectedEventNumber = String.Empty

            If Day25ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 25 = 3 × 7 + 4, a Thursday when FirstDay is a Sunday.
                SelectedDate = FirstDay.AddDays(25)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                ' Editing leaves SelectedDate as set by an earlier add, so the edit path depends
                ' only on SelectedEventNumber and AddNewEvent = False.
                SelectedEventNumber = Strings.Right(Day25ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 26: tag "Refresh26", offset 26 days.
    ''' </summary>
    Private Sub Day26ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day26ListBox.DoubleClick
        Try
            RefreshDay = "Refresh26"
            SelectedEventNumber = String.Empty

            If Day26ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 26 = 3 × 7 + 5, a Friday when FirstDay is a Sunday.
                SelectedDate = FirstDay.AddDays(26)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day26ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 27: tag "Refresh27", offset 27 days.
    ''' </summary>
    Private Sub Day27ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day27ListBox.DoubleClick
        Try
            RefreshDay = "Refresh27"
            SelectedEventNumber = String.Empty

            If Day27ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 27 = 3 × 7 + 6, a Saturday when FirstDay is a Sunday.
                SelectedDate = FirstDay.AddDays(27)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day27ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 28: tag "Refresh28", offset 28 days.
    ''' </summary>
    Private Sub Day28ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day28ListBox.DoubleClick
        Try
            RefreshDay = "Refresh28"
            SelectedEventNumber = String.Empty

            If Day28ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 28 is exactly four weeks, so this box shares FirstDay's weekday.
                SelectedDate = FirstDay.AddDays(28)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day28ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 29: tag "Refresh29", offset 29 days.
    ''' </summary>
    Private Sub Day29ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day29ListBox.DoubleClick
        Try
            RefreshDay = "Refresh29"
            SelectedEventNumber = String.Empty

            If Day29ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 29 = 4 × 7 + 1, the weekday after FirstDay's.
                SelectedDate = FirstDay.AddDays(29)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                ' The ten-character cut works only while the event number sits at the end of the
                ' item text and is no longer than ten characters; a longer number would come back
                ' cut short.
                SelectedEventNumber = Strings.Right(Day29ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 30: tag "Refresh30", offset 30 days.
    ''' </summary>
    Private Sub Day30ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day30ListBox.DoubleClick
        Try
            RefreshDay = "Refresh30"
            SelectedEventNumber = String.Empty

            If Day30ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 30 = 4 × 7 + 2, two weekdays after FirstDay's.
                SelectedDate = FirstDay.AddDays(30)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day30ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 31: tag "Refresh31", offset 31 days.
    ''' </summary>
    Private Sub Day31ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day31ListBox.DoubleClick
        Try
            RefreshDay = "Refresh31"
            SelectedEventNumber = String.Empty

            If Day31ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 31 = 4 × 7 + 3, three weekdays after FirstDay's.
                SelectedDate = FirstDay.AddDays(31)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day31ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Box 32: tag "Refresh32", offset 32 days.
    ''' </summary>
    Private Sub Day32ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day32ListBox.DoubleClick
        Try
            RefreshDay = "Refresh32"
            SelectedEventNumber = String.Empty

            If Day32ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 32 = 4 × 7 + 4, four weekdays after FirstDay's.
                SelectedDate = FirstDay.AddDays(32)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day32ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 33: tag "Refresh33", offset 33 days.
    ''' </summary>
    Private Sub Day33ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day33ListBox.DoubleClick
        Try
            RefreshDay = "Refresh33"
            SelectedEventNumber = String.Empty

            If Day33ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 33 = 4 × 7 + 5, five weekdays after FirstDay's.
                SelectedDate = FirstDay.AddDays(33)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day33ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 34: tag "Refresh34", offset 34 days.
    ''' </summary>
    Private Sub Day34ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day34ListBox.DoubleClick
        Try
            RefreshDay = "Refresh34"
            SelectedEventNumber = String.Empty

            If Day34ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 34 = 4 × 7 + 6, the weekday before FirstDay's.
                SelectedDate = FirstDay.AddDays(34)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day34ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 35: tag "Refresh35", offset 35 days.
    ''' </summary>
    Private Sub Day35ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day35ListBox.DoubleClick
        Try
            RefreshDay = "Refresh35"
            SelectedEventNumber = String.Empty

            If Day35ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 35 is exactly five weeks, so this box again shares FirstDay's weekday.
                SelectedDate = FirstDay.AddDays(35)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day35ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 36: tag "Refresh36", offset 36 days.
    ''' </summary>
    Private Sub Day36ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day36ListBox.DoubleClick
        Try
            RefreshDay = "Refresh36"
            SelectedEventNumber = String.Empty

            If Day36ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 36 = 5 × 7 + 1, the weekday after FirstDay's.
                SelectedDate = FirstDay.AddDays(36)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day36ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 37: tag "Refresh37", offset 37 days.
    ''' </summary>
    Private Sub Day37ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day37ListBox.DoubleClick
        Try
            RefreshDay = "Refresh37"
            SelectedEventNumber = String.Empty

            If Day37ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 37 = 5 × 7 + 2, two weekdays after FirstDay's.
                SelectedDate = FirstDay.AddDays(37)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day37ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 38: tag "Refresh38", offset 38 days.
    ''' </summary>
    Private Sub Day38ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day38ListBox.DoubleClick
        Try
            RefreshDay = "Refresh38"
            SelectedEventNumber = String.Empty

            If Day38ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 38 = 5 × 7 + 3, three weekdays after FirstDay's.
                SelectedDate = FirstDay.AddDays(38)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day38ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 39: tag "Refresh39", offset 39 days.
    ''' </summary>
    Private Sub Day39ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day39ListBox.DoubleClick
        Try
            RefreshDay = "Refresh39"
            SelectedEventNumber = String.Empty

            If Day39ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 39 = 5 × 7 + 4, four weekdays after FirstDay's.
                SelectedDate = FirstDay.AddDays(39)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day39ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 40: tag "Refresh40", offset 40 days.
    ''' </summary>
    Private Sub Day40ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day40ListBox.DoubleClick
        Try
            RefreshDay = "Refresh40"
            SelectedEventNumber = String.Empty

            If Day40ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 40 = 5 × 7 + 5, five weekdays after FirstDay's.
                SelectedDate = FirstDay.AddDays(40)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day40ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Box 41 is the highest-numbered box: tag "Refresh41", offset 41 days.
    ''' </summary>
    Private Sub Day41ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Day41ListBox.DoubleClick
        Try
            RefreshDay = "Refresh41"
            SelectedEventNumber = String.Empty

            If Day41ListBox.SelectedItem Is Nothing Then
                AddNewEvent = True
                ' 41 = 5 × 7 + 6, the weekday before FirstDay's. Together with box 0 at offset
                ' zero, the boxes span six full weeks.
                SelectedDate = FirstDay.AddDays(41)
                frmEditCalendar.ShowDialog()
            Else
                AddNewEvent = False
                SelectedEventNumber = Strings.Right(Day41ListBox.Text, 10).Trim
                frmEditCalendar.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Runs on a single click and calls ClearSelected on each of the 41 other boxes, Day1 through
    ''' Day41. After it, among all 42 boxes only box 0 can keep a selected item.
    ''' </summary>
    Private Sub Day0ListBox_click(sender As Object, e As EventArgs) Handles Day0ListBox.Click
        ' An exception from any call ends the clearing at that box and is dropped without a
        ' message, so the boxes after it keep whatever selection they had.
        Try
            ' Box 0 is left out of the list, so the item just clicked stays selected;
            ' ClearSelected on a box with nothing selected changes nothing.
            Day1ListBox.ClearSelected()
            Day2ListBox.ClearSelected()
            Day3ListBox.ClearSelected()
            Day4ListBox.ClearSelected()
            Day5ListBox.ClearSelected()
            Day6ListBox.ClearSelected()
            Day7ListBox.ClearSelected()
            Day8ListBox.ClearSelected()
            Day9ListBox.ClearSelected()
            Day10ListBox.ClearSelected()
            Day11ListBox.ClearSelected()
            Day12ListBox.ClearSelected()
            Day13ListBox.ClearSelected()
            Day14ListBox.ClearSelected()
            Day15ListBox.ClearSelected()
            Day16ListBox.ClearSelected()
            Day17ListBox.ClearSelected()
            Day18ListBox.ClearSelected()
            Day19ListBox.ClearSelected()
            Day20ListBox.ClearSelected()
            Day21ListBox.ClearSelected()
            Day22ListBox.ClearSelected()
            Day23ListBox.ClearSelected()
            Day24ListBox.ClearSelected()
            Day25ListBox.ClearSelected()
            Day26ListBox.ClearSelected()
            Day27ListBox.ClearSelected()
            Day28ListBox.ClearSelected()
            Day29ListBox.ClearSelected()
            Day30ListBox.ClearSelected()
            Day31ListBox.ClearSelected()
            Day32ListBox.ClearSelected()
            Day33ListBox.ClearSelected()
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()
            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            ' The list stops at Day41, the highest box number, which matches the offsets used by
            ' the double-click handlers.
            Day41ListBox.ClearSelected()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same clearing as for box 0, but here box 0 is cleared and box 1, the one clicked, is
    ''' skipped.
    ''' </summary>
    Private Sub Day1ListBox_click(sender As Object, e As EventArgs) Handles Day1ListBox.Click
        Try
            ' Each call is independent, so the order of these calls has no effect on the result.
            Day0ListBox.ClearSelected()
            Day2ListBox.ClearSelected()
            Day3ListBox.ClearSelected()
            Day4ListBox.ClearSelected()
            Day5ListBox.ClearSelected()
            Day6ListBox.ClearSelected()
            Day7ListBox.ClearSelected()
            Day8ListBox.ClearSelected()
            Day9ListBox.ClearSelected()
            Day10ListBox.ClearSelected()
            Day11ListBox.ClearSelected()
            Day12ListBox.ClearSelected()
            Day13ListBox.ClearSelected()
            Day14ListBox.ClearSelected()
            Day15ListBox.ClearSelected()
            Day16ListBox.ClearSelected()
            Day17ListBox.ClearSelected()
            Day18ListBox.ClearSelected()
            Day19ListBox.ClearSelected()
            Day20ListBox.ClearSelected()
            Day21ListBox.ClearSelected()
            Day22ListBox.ClearSelected()
            Day23ListBox.ClearSelected()
            Day24ListBox.ClearSelected()
            Day25ListBox.ClearSelected()
            Day26ListBox.ClearSelected()
            Day27ListBox.ClearSelected()
            Day28ListBox.ClearSelected()
            Day29ListBox.ClearSelected()
            Day30ListBox.ClearSelected()
            Day31ListBox.ClearSelected()
            Day32ListBox.ClearSelected()
            Day33ListBox.ClearSelected()
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()
            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            ' Every box from 0 to 41 except box 1 appears once in this list. A box missing from
            ' the list would keep its old selection next to the new one.
            Day41ListBox.ClearSelected()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for box 2: all boxes from 0 to 41 except box 2 are cleared.
    ''' </summary>
    Private Sub Day2ListBox_click(sender As Object, e As EventArgs) Handles Day2ListBox.Click
        Try
            ' Boxes 0 and 1 come before the skipped box 2; the numbering then resumes at 3.
            Day0ListBox.ClearSelected()
            Day1ListBox.ClearSelected()
            Day3ListBox.ClearSelected()
            Day4ListBox.ClearSelected()
            Day5ListBox.ClearSelected()
            Day6ListBox.ClearSelected()
            Day7ListBox.ClearSelected()
            Day8ListBox.ClearSelected()
            Day9ListBox.ClearSelected()
            Day10ListBox.ClearSelected()
            Day11ListBox.ClearSelected()
            Day12ListBox.ClearSelected()
            Day13ListBox.ClearSelected()
            Day14ListBox.ClearSelected()
            Day15ListBox.ClearSelected()
            Day16ListBox.ClearSelected()
            Day17ListBox.ClearSelected()
            Day18ListBox.ClearSelected()
            Day19ListBox.ClearSelected()
            Day20ListBox.ClearSelected()
            Day21ListBox.ClearSelected()
            Day22ListBox.ClearSelected()
            Day23ListBox.ClearSelected()
            Day24ListBox.ClearSelected()
            Day25ListBox.ClearSelected()
            Day26ListBox.ClearSelected()
            Day27ListBox.ClearSelected()
            Day28ListBox.ClearSelected()
            Day29ListBox.ClearSelected()
            Day30ListBox.ClearSelected()
            Day31ListBox.ClearSelected()
            Day32ListBox.ClearSelected()
            Day33ListBox.ClearSelected()
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()
            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            ' The error handling matches the other click handlers: the exception is dropped and
            ' the remaining boxes are left as they were.
            Day41ListBox.ClearSelected()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for box 3: all boxes from 0 to 41 except box 3 are cleared.
    ''' </summary>
    Private Sub Day3ListBox_click(sender As Object, e As EventArgs) Handles Day3ListBox.Click
        Try
            Day0ListBox.ClearSelected()
            Day1ListBox.ClearSelected()
            Day2ListBox.ClearSelected()
            ' The list jumps from 2 to 4 because box 3, the one clicked, keeps its selection.
            Day4ListBox.ClearSelected()
            Day5ListBox.ClearSelected()
            Day6ListBox.ClearSelected()
            Day7ListBox.ClearSelected()
            Day8ListBox.ClearSelected()
            Day9ListBox.ClearSelected()
            Day10ListBox.ClearSelected()
            Day11ListBox.ClearSelected()
            Day12ListBox.ClearSelected()
            Day13ListBox.ClearSelected()
            Day14ListBox.ClearSelected()
            Day15ListBox.ClearSelected()
            Day16ListBox.ClearSelected()
            Day17ListBox.ClearSelected()
            Day18ListBox.ClearSelected()
            Day19ListBox.ClearSelected()
            Day20ListBox.ClearSelected()
            Day21ListBox.ClearSelected()
            Day22ListBox.ClearSelected()
            Day23ListBox.ClearSelected()
            Day24ListBox.ClearSelected()
            Day25ListBox.ClearSelected()
            Day26ListBox.ClearSelected()
            Day27ListBox.ClearSelected()
            Day28ListBox.ClearSelected()
            Day29ListBox.ClearSelected()
            Day30ListBox.ClearSelected()
            Day31ListBox.ClearSelected()
            Day32ListBox.ClearSelected()
            Day33ListBox.ClearSelected()
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()
            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            ' This last call completes the clearing of all 41 boxes other than box 3.
            Day41ListBox.ClearSelected()
        Catch ex As Exception
        End Try
    End Sub

End Class
