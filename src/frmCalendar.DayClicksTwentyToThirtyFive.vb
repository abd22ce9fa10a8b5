Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography.X509Certificates
Imports MailBee.Mime
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class frmCalendar
    Inherits Form

    ''' <summary>
    ''' A click on day cell 20 leaves Day20ListBox as the only list with a highlighted entry. The
    ''' handler runs on Click, which a mouse click raises but arrow-key moves inside a list do not,
    ''' so changing the selection from the keyboard leaves other days' selections in place.
    ''' </summary>
    Private Sub Day20ListBox_click(sender As Object, e As EventArgs) Handles Day20ListBox.Click
        ' The empty Catch discards any exception from a ClearSelected call, and the calls after it
        ' do not run. Lists later in this order can then keep their selection, and no error
        ' reaches the user.
        Try
            ' All 42 lists, Day0ListBox through Day41ListBox, are cleared except the clicked one,
            ' which makes 41 calls per handler. A list added to the grid has to be added to every
            ' handler, and it needs its own handler listing all the others. Clearing a list with
            ' no selection changes nothing. Clearing one that holds a selection raises that list's
            ' SelectedIndexChanged.
            Day0ListBox.ClearSelected()
            ' Day0ListBox is cleared first and Day1ListBox second, so if the Day1ListBox call
            ' throws, Day0 is already empty while Days 2 to 19 and 21 to 41 keep whatever they
            ' held. The order of these lines therefore decides which lists end up cleared when the
            ' sequence stops early.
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
            ' Twenty calls, Day0 to Day19, come before the skipped list and twenty-one, Day21 to
            ' Day41, come after it; 20 plus 21 gives the 41 lists other than the clicked one. In
            ' each following handler the gap moves one place later.
            Day19ListBox.ClearSelected()
            ' Day20ListBox is left out between Day19 and Day21. Clearing the list that was just
            ' clicked would remove the entry the user chose.
            Day21ListBox.ClearSelected()
            ' After a list is cleared its SelectedIndex is -1 and its SelectedItem is Nothing, and
            ' its SelectedIndexChanged code runs while this handler is still on the stack. Any
            ' such code has to accept -1 and Nothing, because it runs for every list that these
            ' calls empty.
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
            ' If nothing selected another list in between, a second click on Day20ListBox finds
            ' the other 41 lists already empty. None of these calls then raises
            ' SelectedIndexChanged, and the second run changes nothing outside Day20ListBox.
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 21 follows the same rule: every other list is cleared and this one keeps its
    ''' selection.
    ''' </summary>
    Private Sub Day21ListBox_click(sender As Object, e As EventArgs) Handles Day21ListBox.Click
        ' The Handles clause, not the method name, ties this method to Day21ListBox.Click, and it
        ' needs Day21ListBox to be a WithEvents field of frmCalendar. Renaming the control means
        ' changing this clause and the Day21ListBox line in every other handler that clears it.
        Try
            Day0ListBox.ClearSelected()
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
            ' Day20ListBox is cleared here, so a click on day 20 followed by one on day 21 leaves
            ' only the day 21 entry highlighted. The reverse order, through Day20ListBox_click,
            ' leaves only day 20. Between two handlers of this kind, the later click decides which
            ' list keeps its entry.
            Day20ListBox.ClearSelected()
            ' Day21ListBox is left out between Day20 and Day22 so its new selection survives.
            Day22ListBox.ClearSelected()
            ' Twenty-one calls, Day0 to Day20, come before the gap and twenty, Day22 to Day41,
            ' come after it, again 41 in all.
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
            ' For a list that allows several selected items, ClearSelected removes every selected
            ' item, not only the most recent one, so a multi-item selection in another day is lost
            ' entirely on this click.
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 22 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day22ListBox_click(sender As Object, e As EventArgs) Handles Day22ListBox.Click
        ' One Try around all 41 calls means the first failing call ends the sequence. For example,
        ' a throw from the Day10ListBox call here leaves Days 0 to 9 cleared and Days 11 to 21 and
        ' 23 to 41 as they were, and the handler then returns normally.
        Try
            Day0ListBox.ClearSelected()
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
            ' Twenty-two calls precede the skipped Day22ListBox and nineteen follow it, Day23 to
            ' Day41.
            Day21ListBox.ClearSelected()
            ' Day22ListBox is left out between Day21 and Day23 so the clicked entry stays
            ' highlighted.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 23 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day23ListBox_click(sender As Object, e As EventArgs) Handles Day23ListBox.Click
        ' Only the other lists' selection is touched. No list's items change, and Day23ListBox's
        ' own selection stays exactly as the mouse set it. This handler reads, loads and saves
        ' nothing.
        Try
            Day0ListBox.ClearSelected()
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
            ' Twenty-three calls precede the gap, Day0 to Day22, and eighteen follow it, Day24 to
            ' Day41.
            Day22ListBox.ClearSelected()
            ' Day23ListBox is left out between Day22 and Day24 so the clicked entry stays
            ' highlighted.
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
            ' When only Day5ListBox held a selection before this click, only the Day5ListBox call
            ' above changes anything and raises SelectedIndexChanged. The other 40 calls find
            ' nothing selected and return without an event.
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 24 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day24ListBox_click(sender As Object, e As EventArgs) Handles Day24ListBox.Click
        ' All 41 calls run synchronously inside the Click event on the form's thread, so every
        ' cleared list's SelectedIndexChanged code has finished before this handler returns.
        Try
            Day0ListBox.ClearSelected()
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
            ' Twenty-four calls precede the gap and seventeen follow it, Day25 to Day41.
            Day23ListBox.ClearSelected()
            ' Day24ListBox is left out between Day23 and Day25 so the clicked entry stays
            ' highlighted.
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
            ' Day41ListBox is cleared last, after the 40 calls above. If it raises
            ' SelectedIndexChanged, that event comes after the events of every lower-numbered
            ' list.
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 25 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day25ListBox_click(sender As Object, e As EventArgs) Handles Day25ListBox.Click
        ' This handler neither reads nor sets Day25ListBox's selection. The other 41 lists are
        ' cleared the same way whatever that selection is, including none.
        Try
            Day0ListBox.ClearSelected()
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
            ' Twenty-five calls, Day0 to Day24, precede the gap and sixteen, Day26 to Day41,
            ' follow it: 25 plus 16 gives 41.
            Day24ListBox.ClearSelected()
            ' Day25ListBox is left out between Day24 and Day26 so the clicked entry stays
            ' highlighted.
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
            ' Traced with the Day30 handler, a click on day 25, then day 30, then day 25 again
            ' ends with only the day 25 entry highlighted. The Day30 handler clears Day25ListBox's
            ' first selection, and this run then clears Day30ListBox's.
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 26 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day26ListBox_click(sender As Object, e As EventArgs) Handles Day26ListBox.Click
        ' Each list is named directly, so the set of lists cleared is fixed when the code is
        ' compiled. A ListBox that is hidden on the form is still cleared by its line here.
        Try
            Day0ListBox.ClearSelected()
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
            ' Twenty-six calls precede the gap and fifteen follow it, Day27 to Day41.
            Day25ListBox.ClearSelected()
            ' Day26ListBox is left out between Day25 and Day27 so the clicked entry stays
            ' highlighted.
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
            ' After the gap, a throw from any one list stops the rest. For example, a throw at
            ' Day30ListBox leaves Days 31 to 41 uncleared, even though every list before the gap
            ' is already empty.
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 27 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day27ListBox_click(sender As Object, e As EventArgs) Handles Day27ListBox.Click
        ' Code attached to a cleared list's SelectedIndexChanged runs inside that list's
        ' ClearSelected call, so an exception it throws also lands in this Catch. A throw from
        ' Day5ListBox's SelectedIndexChanged code stops this handler before Day6ListBox, leaving
        ' Days 6 to 26 and 28 to 41 as they were.
        Try
            Day0ListBox.ClearSelected()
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
            ' Twenty-seven calls precede the gap and fourteen follow it, Day28 to Day41.
            Day26ListBox.ClearSelected()
            ' Day27ListBox is left out between Day26 and Day28 so the clicked entry stays
            ' highlighted.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 28 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day28ListBox_click(sender As Object, e As EventArgs) Handles Day28ListBox.Click
        ' A Catch with no exception type matches any exception, so the kind of failure makes no
        ' difference. Each failure ends the sequence at the failing call, and the handler returns
        ' normally.
        Try
            Day0ListBox.ClearSelected()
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
            ' Twenty-eight calls precede the gap, ending with Day27ListBox, and thirteen follow
            ' it, Day29 to Day41.
            Day27ListBox.ClearSelected()
            ' Day28ListBox is left out between Day27 and Day29 so the clicked entry stays
            ' highlighted.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 29 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day29ListBox_click(sender As Object, e As EventArgs) Handles Day29ListBox.Click
        ' When Day3ListBox and Day40ListBox both hold entries before this click, Day3ListBox
        ' raises SelectedIndexChanged first and Day40ListBox second, following the order of these
        ' calls. Code that depends on which event comes last sees Day40ListBox's.
        Try
            Day0ListBox.ClearSelected()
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
            ' Twenty-nine calls precede the gap and twelve follow it, Day30 to Day41.
            Day28ListBox.ClearSelected()
            ' Day29ListBox is left out between Day28 and Day30 so the clicked entry stays
            ' highlighted.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 30 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day30ListBox_click(sender As Object, e As EventArgs) Handles Day30ListBox.Click
        ' If Day30ListBox already held the only selection, a click on it leaves every other list
        ' empty as before. All 41 calls find nothing to clear, and no SelectedIndexChanged is
        ' raised.
        Try
            Day0ListBox.ClearSelected()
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
            ' Thirty calls precede the gap and eleven follow it, Day31 to Day41.
            Day29ListBox.ClearSelected()
            ' Day30ListBox is left out between Day29 and Day31 so the clicked entry stays
            ' highlighted.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 31 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day31ListBox_click(sender As Object, e As EventArgs) Handles Day31ListBox.Click
        ' A throw from the Day35ListBox call here leaves Days 0 to 30 and 32 to 34 cleared but
        ' Days 36 to 41 as they were. A call that fails late in the sequence leaves fewer lists
        ' uncleared than one that fails near the top.
        Try
            Day0ListBox.ClearSelected()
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
            ' Thirty-one calls precede the gap and ten follow it, Day32 to Day41.
            Day30ListBox.ClearSelected()
            ' Day31ListBox is left out between Day30 and Day32 so the clicked entry stays
            ' highlighted.
            Day32ListBox.ClearSelected()
            Day33ListBox.ClearSelected()
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()
            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 32 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day32ListBox_click(sender As Object, e As EventArgs) Handles Day32ListBox.Click
        ' The form keeps no field recording which day was last selected. The selection state lives
        ' only in the 42 lists, and each handler restores the single-selection rule by clearing
        ' all of them but one.
        Try
            Day0ListBox.ClearSelected()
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
            ' Thirty-two calls precede the gap and nine follow it, Day33 to Day41.
            Day31ListBox.ClearSelected()
            ' Day32ListBox is left out between Day31 and Day33 so the clicked entry stays
            ' highlighted.
            Day33ListBox.ClearSelected()
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()
            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 33 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day33ListBox_click(sender As Object, e As EventArgs) Handles Day33ListBox.Click
        ' ClearSelected only unselects. Each list keeps all its items, so Items.Count and the
        ' entries shown in every other day stay the same after this click.
        Try
            Day0ListBox.ClearSelected()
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
            ' Thirty-three calls precede the gap and eight follow it, Day34 to Day41.
            Day32ListBox.ClearSelected()
            ' Day33ListBox is left out between Day32 and Day34 so the clicked entry stays
            ' highlighted.
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()
            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 34 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day34ListBox_click(sender As Object, e As EventArgs) Handles Day34ListBox.Click
        ' Copying this handler for another list needs two edits that must agree: the Handles
        ' clause and the one list left out. If they disagree, a click clears its own list's entry
        ' while one other list keeps a stale selection.
        Try
            Day0ListBox.ClearSelected()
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
            ' Thirty-four calls precede the gap and seven follow it, Day35 to Day41.
            Day33ListBox.ClearSelected()
            ' Day34ListBox is left out between Day33 and Day35 so the clicked entry stays
            ' highlighted.
            Day35ListBox.ClearSelected()
            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Day cell 35 clears the other 41 lists on click.
    ''' </summary>
    Private Sub Day35ListBox_click(sender As Object, e As EventArgs) Handles Day35ListBox.Click
        ' The method skips only Day35ListBox whatever sender is. Adding another list to this
        ' Handles clause would therefore make a click on that list clear its own selection and
        ' leave Day35ListBox's in place.
        Try
            Day0ListBox.ClearSelected()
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
            ' Thirty-five calls precede the gap and six follow it, Day36 to Day41, the fewest
            ' after the gap among these handlers.
            Day34ListBox.ClearSelected()
            ' Day35ListBox is left out between Day34 and Day36 so the clicked entry stays
            ' highlighted.
            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            ' Day41ListBox ends the sequence, so it is the last list to lose its entry, and a
            ' throw from any earlier call leaves it uncleared.
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

End Class
