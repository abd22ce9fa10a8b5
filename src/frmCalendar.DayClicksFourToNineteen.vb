' Clears the selection in every other day list box when one of Day4ListBox through Day19ListBox is
' clicked, so a highlighted item shows in the clicked box only. Each handler is bound to its box
' by a Handles clause. It calls ClearSelected on the other forty-one boxes of Day0ListBox to
' Day41ListBox, in ascending index order, and never touches the clicked box. The handlers share no
' fields; the only shared state is the selection held inside the list box controls. Each handler
' wraps its calls in a Try with an empty Catch, so an exception ends that handler's clearing early
' and is not reported.
Partial Class frmCalendar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click is raised after the mouse has already changed Day4ListBox's own selection, so this
    ''' handler only has to remove selection from the others. It ignores sender and e, because the
    ''' Handles clause alone fixes which box was clicked.
    ''' </summary>
    Private Sub Day4ListBox_click(sender As Object, e As EventArgs) Handles Day4ListBox.Click
        ' With the empty Catch below, an exception from one ClearSelected call skips every call
        ' after it. For example, a throw at Day20ListBox leaves Day21 through Day41 with whatever
        ' selection they had, and the user sees no message.
        Try
            ' Calls run in plain ascending index order, 0 to 41, with only the clicked index
            ' missing. Each call acts on a separate control, so changing the order changes the
            ' outcome only when one of them throws.
            Day0ListBox.ClearSelected()
            Day1ListBox.ClearSelected()
            Day2ListBox.ClearSelected()
            Day3ListBox.ClearSelected()
            ' Index 4 is skipped here, and Day3 goes straight to Day5. Clicking Day4ListBox
            ' therefore makes 4 calls before this gap and 37 after it, 41 in all. Clearing
            ' Day4ListBox too would erase the item the click just selected.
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
            ' Day41ListBox is the highest index cleared. A further day list box would need its own
            ' line here and in every sibling handler, or its selection would survive clicks
            ' elsewhere.
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Same clearing walk for a click on Day5ListBox. Only the boxes differ, not the logic, so a
    ''' change to the clearing rule has to be repeated in each sibling handler to keep the boxes
    ''' consistent.
    ''' </summary>
    Private Sub Day5ListBox_click(sender As Object, e As EventArgs) Handles Day5ListBox.Click
        ' If a ClearSelected call throws, the boxes after it in the sequence keep their selection,
        ' and nothing is logged or shown.
        Try
            ' ClearSelected on a box with nothing selected leaves it as it is, so boxes that are
            ' already empty cost nothing here.
            Day0ListBox.ClearSelected()
            Day1ListBox.ClearSelected()
            Day2ListBox.ClearSelected()
            Day3ListBox.ClearSelected()
            Day4ListBox.ClearSelected()
            ' The gap is at index 5, with Day4 followed by Day6. That gives 5 calls for indexes 0
            ' to 4 and 36 for 6 to 41.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day6ListBox. A selection made with the arrow keys raises no Click, so only mouse
    ''' clicks in this box trigger the clearing.
    ''' </summary>
    Private Sub Day6ListBox_click(sender As Object, e As EventArgs) Handles Day6ListBox.Click
        ' The empty Catch stops the walk at the first failing call and discards the exception.
        Try
            ' Boxes that had a selection can raise SelectedIndexChanged as they are cleared, so
            ' any handler on that event runs partway through this sequence.
            Day0ListBox.ClearSelected()
            Day1ListBox.ClearSelected()
            Day2ListBox.ClearSelected()
            Day3ListBox.ClearSelected()
            Day4ListBox.ClearSelected()
            Day5ListBox.ClearSelected()
            ' Index 6 is left out: 6 calls before this point cover 0 to 5, and 35 after cover 7 to
            ' 41.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day7ListBox. After it finishes without an exception, Day7ListBox is the only day
    ''' box, from 0 to 41, that can still show a highlighted item.
    ''' </summary>
    Private Sub Day7ListBox_click(sender As Object, e As EventArgs) Handles Day7ListBox.Click
        ' An exception here ends the clearing early, and the empty Catch hides it.
        Try
            Day0ListBox.ClearSelected()
            Day1ListBox.ClearSelected()
            Day2ListBox.ClearSelected()
            Day3ListBox.ClearSelected()
            Day4ListBox.ClearSelected()
            Day5ListBox.ClearSelected()
            Day6ListBox.ClearSelected()
            ' Day6 jumps to Day8, skipping index 7. The count is 7 calls before the gap and 34
            ' after it.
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
            ' Like every sibling handler, the walk ends at Day41ListBox.
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day8ListBox, built the same way: clear every day box except the one that raised
    ''' Click.
    ''' </summary>
    Private Sub Day8ListBox_click(sender As Object, e As EventArgs) Handles Day8ListBox.Click
        ' Any exception ends the walk at that call, and the user gets no message.
        Try
            Day0ListBox.ClearSelected()
            Day1ListBox.ClearSelected()
            Day2ListBox.ClearSelected()
            Day3ListBox.ClearSelected()
            Day4ListBox.ClearSelected()
            Day5ListBox.ClearSelected()
            Day6ListBox.ClearSelected()
            Day7ListBox.ClearSelected()
            ' Index 8 is skipped. Indexes 0 to 7 give 8 calls, and 9 to 41 give 33 more.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day9ListBox. It reads no item and does not change its own box, so its only
    ''' effect is the cleared selection elsewhere.
    ''' </summary>
    Private Sub Day9ListBox_click(sender As Object, e As EventArgs) Handles Day9ListBox.Click
        ' The empty Catch means a failing call leaves the higher-numbered boxes untouched.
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
            ' The list jumps from Day8 to Day10, leaving out index 9. That gives 9 calls before
            ' and 32 after.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day10ListBox. Clicking the box that already holds the only selection just
    ''' repeats the walk over boxes that are already empty.
    ''' </summary>
    Private Sub Day10ListBox_click(sender As Object, e As EventArgs) Handles Day10ListBox.Click
        ' Failures inside the block are dropped, so partial clearing is possible.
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
            ' The gap is at index 10. Ten calls cover 0 to 9, and 31 cover 11 to 41.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day11ListBox. It holds no state between clicks, so each click starts the full
    ''' walk again.
    ''' </summary>
    Private Sub Day11ListBox_click(sender As Object, e As EventArgs) Handles Day11ListBox.Click
        ' A throw ends the remaining calls, and the empty Catch reports nothing.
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
            ' Index 11 is skipped. The split is 11 calls before and 30 after.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day12ListBox. It relies only on the controls named here existing on the form
    ''' when Click fires.
    ''' </summary>
    Private Sub Day12ListBox_click(sender As Object, e As EventArgs) Handles Day12ListBox.Click
        ' The first call that fails stops every later call in this block, without notice.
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
            ' The list goes from Day11 to Day13. The split is 12 calls below index 12 and 29 above
            ' it.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day13ListBox. As in the others, the clicked box's new selection is kept because
    ''' its own name is absent from the list.
    ''' </summary>
    Private Sub Day13ListBox_click(sender As Object, e As EventArgs) Handles Day13ListBox.Click
        ' Exceptions are caught and discarded, leaving the later boxes as they were.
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
            ' Index 13 is skipped. That gives 13 calls before and 28 after.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day14ListBox. Any SelectedIndexChanged handlers on the cleared boxes run before
    ''' this handler returns.
    ''' </summary>
    Private Sub Day14ListBox_click(sender As Object, e As EventArgs) Handles Day14ListBox.Click
        ' The empty Catch stops the walk at the first exception and swallows it.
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
            ' Index 14 is missing, since Day13 is followed by Day15. The count is 14 calls before
            ' and 27 after.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day15ListBox, with the same one-selection clearing rule.
    ''' </summary>
    Private Sub Day15ListBox_click(sender As Object, e As EventArgs) Handles Day15ListBox.Click
        ' A failure part-way through leaves the boxes after it still selected.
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
            ' The gap is at index 15. That gives 15 calls for 0 to 14 and 26 for 16 to 41.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day16ListBox. The clicked box keeps its selection while every other day box is
    ''' cleared.
    ''' </summary>
    Private Sub Day16ListBox_click(sender As Object, e As EventArgs) Handles Day16ListBox.Click
        ' Errors end the clearing early and are never reported.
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
            ' Index 16 is skipped. That gives 16 calls before and 25 after, still 41 in total.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day17ListBox. Mouse clicks trigger it, but keyboard selection changes do not.
    ''' </summary>
    Private Sub Day17ListBox_click(sender As Object, e As EventArgs) Handles Day17ListBox.Click
        ' An exception from any call stops the walk, and the empty Catch hides it.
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
            ' Day16 is followed by Day18, leaving out index 17. The split is 17 calls before and
            ' 24 after.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day18ListBox, following the same ascending walk over the other forty-one boxes.
    ''' </summary>
    Private Sub Day18ListBox_click(sender As Object, e As EventArgs) Handles Day18ListBox.Click
        ' If a call throws, the boxes after it keep their selection.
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
            ' Index 18 is skipped. That gives 18 calls before this gap and 23 after it.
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
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handler for Day19ListBox, the last handler of this kind shown here. Its list of boxes
    ''' matches the others, apart from the skipped index.
    ''' </summary>
    Private Sub Day19ListBox_click(sender As Object, e As EventArgs) Handles Day19ListBox.Click
        ' The empty Catch ends the walk at the first failing call and gives no sign of the error.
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
            ' Day18 goes straight to Day20, skipping index 19. The count is 19 calls before and 22
            ' after, 41 in total.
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
            ' The walk ends at Day41ListBox, the same upper bound every handler here uses.
            Day41ListBox.ClearSelected()
        Catch
        End Try
    End Sub

End Class
