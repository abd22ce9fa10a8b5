' Keeps a single selection across the calendar's 42 day list boxes, numbered 0 to 41, and turns
' the visible calendar into a PDF. Each click handler for boxes 36 to 41 clears every other day
' box but not its own, so the clicked box keeps its selection. PicPrint_Click hides the navigation
' and print controls, captures the form's screen area into a bitmap and shows the controls again.
' It then writes that bitmap as the only image of a landscape A4 Calendar.pdf and opens the file.
' The send control shows the share dialog modally, and closing the form brings the main menu back.
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Partial Public Class frmCalendar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Box 36 clears all 41 other boxes, 0 to 35 and 37 to 41, so after a click only this day box
    ''' can still show a selection.
    ''' </summary>
    Private Sub Day36ListBox_click(sender As Object, e As EventArgs) Handles Day36ListBox.Click

        ' An exception from any ClearSelected call ends the clearing at that box and is swallowed
        ' by the empty Catch, so the click finishes without a message.
        Try

            ' ClearSelected only removes the highlighting; the items in each box stay as they are.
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
            Day34ListBox.ClearSelected()
            ' The run jumps from 35 to 37 because box 36 is the one clicked and keeps its
            ' selection.
            Day35ListBox.ClearSelected()

            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            Day41ListBox.ClearSelected()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for box 37: it clears 0 to 36 and 38 to 41, again 41 boxes, skipping only
    ''' itself.
    ''' </summary>
    Private Sub Day37ListBox_click(sender As Object, e As EventArgs) Handles Day37ListBox.Click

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
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()

            ' Box 36 is cleared here, so a click in 37 after a selection in 36 moves the single
            ' selection from 36 to 37.
            Day36ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            Day41ListBox.ClearSelected()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' For box 38 the skipped index moves to 38. A new day box must be added to every handler's
    ''' list, or an old selection can survive next to a new one.
    ''' </summary>
    Private Sub Day38ListBox_click(sender As Object, e As EventArgs) Handles Day38ListBox.Click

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
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()

            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            Day41ListBox.ClearSelected()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Box 39 clears 0 to 38 plus 40 and 41.
    ''' </summary>
    Private Sub Day39ListBox_click(sender As Object, e As EventArgs) Handles Day39ListBox.Click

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
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()

            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day40ListBox.ClearSelected()
            Day41ListBox.ClearSelected()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Box 40 leaves only 41 after the gap.
    ''' </summary>
    Private Sub Day40ListBox_click(sender As Object, e As EventArgs) Handles Day40ListBox.Click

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
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()

            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day41ListBox.ClearSelected()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Box 41 has no box after it, so its list runs straight from 0 to 40 with no gap.
    ''' </summary>
    Private Sub Day41ListBox_click(sender As Object, e As EventArgs) Handles Day41ListBox.Click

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
            Day34ListBox.ClearSelected()
            Day35ListBox.ClearSelected()

            Day36ListBox.ClearSelected()
            Day37ListBox.ClearSelected()
            Day38ListBox.ClearSelected()
            Day39ListBox.ClearSelected()
            Day40ListBox.ClearSelected()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Produces the printable copy as a PDF rather than sending it to a printer. The steps run in a
    ''' fixed order: capture, write, open. The open step is reached only when the write succeeded.
    ''' </summary>
    Private Sub PicPrint_Click(sender As Object, e As EventArgs) Handles PicPrint.Click

        Try

            ' These five controls are hidden before the capture so they do not appear in the
            ' image. They are shown again right after it, before the PDF is written.
            PreviousYearButton.Visible = False
            NextYearButton.Visible = False
            PreviousMonthButton.Visible = False
            NextMonthButton.Visible = False
            PicPrint.Visible = False

            ' Worked example: a form 1000 by 700 pixels gives a 980 by 650 bitmap.
            Dim b As New Bitmap(Me.Width - 20, Me.Height - 50)
            Dim g As Graphics = Graphics.FromImage(b)
            ' The form's top-left screen corner is drawn at (-10, -35), so bitmap pixel (0, 0)
            ' shows the window point 10 right and 35 down. With the 1000 by 700 form, the image
            ' spans window pixels 10 to 989 across and 35 to 684 down. That trims 10 pixels on the
            ' left, 35 at the top, 10 on the right and 15 at the bottom. Whatever part of Me.Size
            ' falls outside the bitmap is clipped.
            g.CopyFromScreen(Me.Location.X, Me.Location.Y, -10, -35, Me.Size, CopyPixelOperation.SourceCopy)
            ' Only the Graphics object is released here; the bitmap b lives on until the Finally
            ' below.
            g.Dispose()

            PreviousYearButton.Visible = True
            NextYearButton.Visible = True
            PreviousMonthButton.Visible = True
            NextMonthButton.Visible = True
            PicPrint.Visible = True

            Try

                ' FileMode.Create replaces any earlier Calendar.pdf. FileShare.None makes this
                ' open fail if another program holds the file, which lands in the Catch below with
                ' the save message.
                Dim objNewStream As New FileStream(ApplicationPath & "\Calendar.pdf", FileMode.Create, FileAccess.Write, FileShare.None)
                ' Rotate turns A4 into landscape, 842 by 595 points. The 10-point margins do not
                ' affect the image, because it is placed at an absolute position.
                Dim objNewDoc As New Document(iTextSharp.text.PageSize.A4.Rotate, 10, 10, 10, 10)
                Dim objNewWriter As PdfWriter = PdfWriter.GetInstance(objNewDoc, objNewStream)

                ' iTextSharp.LGPLv2.Core has no GetInstance(System.Drawing.Image, ImageFormat): the
                ' capture is handed over as the bytes of that format instead.
                Dim objImageBytes As New MemoryStream
                ' Bmp keeps the capture lossless on its way into iTextSharp.
                b.Save(objImageBytes, System.Drawing.Imaging.ImageFormat.Bmp)
                Dim objImage As iTextSharp.text.Image = iTextSharp.text.Image.GetInstance(objImageBytes.ToArray())
                objImage.SetAbsolutePosition(0, 0)
                ' 595 by 842 is the full landscape A4 page, so together with
                ' SetAbsolutePosition(0, 0) the capture covers the page edge to edge. Each axis is
                ' scaled on its own, so a 980 by 650 capture (ratio about 1.51) is squeezed
                ' horizontally to the page ratio of about 1.42.
                objImage.ScaleAbsoluteHeight(595)
                objImage.ScaleAbsoluteWidth(842)

                ' Open must come before Add, and Close completes the document once the image page
                ' is in.
                objNewDoc.Open()
                objNewDoc.NewPage()
                objNewDoc.Add(objImage)
                objNewDoc.Close()
                ' iTextSharp.LGPLv2.Core leaves the stream open after Close, which kept Calendar.pdf
                ' locked and made the next print fail.
                objNewStream.Close()

            Catch ex As Exception

                ' Exit Sub skips the Process.Start below, so nothing is opened after a failed
                ' save; the Finally still runs first.
                MessageBox.Show("Calendar.pdf could not be saved. If it is open, close it before you continue." & Environment.NewLine & ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            Finally

                ' Runs on success, on the caught error and on Exit Sub alike, so the bitmap is
                ' released on each path through this inner block.
                b.Dispose()

            End Try

            ' Reached only after the PDF was written. An exception here goes to the outer Catch
            ' and is shown as a Print Error.
            System.Diagnostics.Process.Start(ApplicationPath & "\Calendar.pdf")

        Catch ex As Exception

            ' The outer handler also receives failures from the hiding and capture steps above.
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' ShowDialog blocks this handler until the share form closes.
    ''' </summary>
    Private Sub PicSend_Click(sender As Object, e As EventArgs) Handles PicSend.Click

        frmShareCalendar.ShowDialog()

    End Sub

    ''' <summary>
    ''' Runs after this form has closed: it shows the main menu again and then disposes this form.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed

        frmMainMenu.Show()
        MyBase.Dispose()

    End Sub

End Class
