' Replacement for iTextSharp 5's text extraction (iTextSharp.text.pdf.parser), which no registry serves
' (iTextSharp.LGPLv2.Core has the iText 4 API without the parser). It hands on to PdfPig: the dispatch
' importers open the PDF with iTextSharp.LGPLv2.Core's PdfReader, and PdfTextExtractor.GetTextFromPage
' reads that reader's bytes (PdfReader.SafeFile) and lets PdfPig find the letters of the page.
' Only the members the importers call: ITextExtractionStrategy, SimpleTextExtractionStrategy,
' LocationTextExtractionStrategy, PdfTextExtractor.GetTextFromPage(reader, page, strategy).
' As in iTextSharp, page numbers start at 1, a strategy keeps the text of every page handed to it
' (reused over the pages, each call returns the text so far), lines are joined with a line feed
' and there is no line feed after the last line. The location strategy puts a page's text in
' reading order (top to bottom, left to right) after the text of the pages before it.

Imports iTextSharp.text.pdf
Imports UglyToad.PdfPig.Content

Namespace iTextSharp.text.pdf.parser

    ''' <summary>Receives the letters of a page and gives back the text found so far.</summary>
    Public Interface ITextExtractionStrategy
        Sub RenderText(letter As Letter)
        Function GetResultantText() As String
    End Interface

    ''' <summary>Text in the order the page draws it; a line feed where the baseline moves, a space where a gap is.</summary>
    Public Class SimpleTextExtractionStrategy
        Implements ITextExtractionStrategy

        Private ReadOnly result As New System.Text.StringBuilder()
        Private lastStart As UglyToad.PdfPig.Core.PdfPoint
        Private lastEnd As UglyToad.PdfPig.Core.PdfPoint

        Public Sub RenderText(letter As Letter) Implements ITextExtractionStrategy.RenderText
            Dim firstRender As Boolean = result.Length = 0
            Dim start = letter.StartBaseLine
            Dim [end] = letter.EndBaseLine

            If Not firstRender AndAlso DistanceFromLine(start, lastStart, lastEnd) > 1 Then
                result.Append(vbLf)
            ElseIf Not firstRender Then
                If result(result.Length - 1) <> " "c AndAlso letter.Value.Length > 0 AndAlso letter.Value(0) <> " "c Then
                    Dim spacing = Math.Sqrt((lastEnd.X - start.X) ^ 2 + (lastEnd.Y - start.Y) ^ 2)
                    If spacing > SingleSpaceWidth(letter) / 2 Then result.Append(" ")
                End If
            End If

            result.Append(letter.Value)
            lastStart = start
            lastEnd = [end]
        End Sub

        Public Function GetResultantText() As String Implements ITextExtractionStrategy.GetResultantText
            Return result.ToString()
        End Function

    End Class

    ''' <summary>Text in reading order: letters sorted into lines by baseline, then along the line.</summary>
    Public Class LocationTextExtractionStrategy
        Implements ITextExtractionStrategy

        Private Class TextChunk
            Public Text As String
            Public Page As Integer
            Public OrientationMagnitude As Integer
            Public DistPerpendicular As Integer
            Public DistParallelStart As Double
            Public DistParallelEnd As Double
            Public CharSpaceWidth As Double
        End Class

        Private ReadOnly chunks As New List(Of TextChunk)
        Private page As Integer

        ' Called by PdfTextExtractor before the letters of each page.
        Friend Sub BeginPage()
            page += 1
        End Sub

        Public Sub RenderText(letter As Letter) Implements ITextExtractionStrategy.RenderText
            Dim start = letter.StartBaseLine
            Dim [end] = letter.EndBaseLine
            Dim ox = [end].X - start.X
            Dim oy = [end].Y - start.Y
            Dim length = Math.Sqrt(ox * ox + oy * oy)
            If length = 0 Then
                ox = 1 : oy = 0
            Else
                ox /= length : oy /= length
            End If

            chunks.Add(New TextChunk With {
                .Text = letter.Value,
                .Page = page,
                .OrientationMagnitude = CInt(Math.Truncate(Math.Atan2(oy, ox) * 1000)),
                .DistPerpendicular = CInt(Math.Truncate(start.X * oy - start.Y * ox)),
                .DistParallelStart = ox * start.X + oy * start.Y,
                .DistParallelEnd = ox * [end].X + oy * [end].Y,
                .CharSpaceWidth = SingleSpaceWidth(letter)})
        End Sub

        Public Function GetResultantText() As String Implements ITextExtractionStrategy.GetResultantText
            Dim sb As New System.Text.StringBuilder()
            Dim lastChunk As TextChunk = Nothing
            For Each chunk In chunks.OrderBy(Function(c) c.Page).ThenBy(Function(c) c.OrientationMagnitude).ThenBy(Function(c) c.DistPerpendicular).ThenBy(Function(c) c.DistParallelStart)
                If lastChunk Is Nothing Then
                    sb.Append(chunk.Text)
                ElseIf chunk.Page = lastChunk.Page AndAlso chunk.OrientationMagnitude = lastChunk.OrientationMagnitude AndAlso chunk.DistPerpendicular = lastChunk.DistPerpendicular Then
                    Dim dist = chunk.DistParallelStart - lastChunk.DistParallelEnd
                    If (dist < -chunk.CharSpaceWidth OrElse dist > chunk.CharSpaceWidth / 2) AndAlso
                        Not chunk.Text.StartsWith(" ") AndAlso Not lastChunk.Text.EndsWith(" ") Then
                        sb.Append(" ")
                    End If
                    sb.Append(chunk.Text)
                Else
                    sb.Append(vbLf)
                    sb.Append(chunk.Text)
                End If
                lastChunk = chunk
            Next
            Return sb.ToString()
        End Function

    End Class

    Public NotInheritable Class PdfTextExtractor

        Private Sub New()
        End Sub

        ''' <summary>Hands the letters of page pageNumber (1-based) to the strategy and returns its text.</summary>
        Public Shared Function GetTextFromPage(reader As PdfReader, pageNumber As Integer, strategy As ITextExtractionStrategy) As String
            Dim file As RandomAccessFileOrArray = reader.SafeFile
            Dim bytes As Byte()
            Try
                file.ReOpen()
                file.Seek(0)
                ReDim bytes(file.Length - 1)
                file.ReadFully(bytes)
            Finally
                file.Close()
            End Try

            Dim location = TryCast(strategy, LocationTextExtractionStrategy)
            If location IsNot Nothing Then location.BeginPage()

            Using document = UglyToad.PdfPig.PdfDocument.Open(bytes)
                For Each letter In document.GetPage(pageNumber).Letters
                    strategy.RenderText(letter)
                Next
            End Using

            Return strategy.GetResultantText()
        End Function

    End Class

    Friend Module TextGeometry

        ' Distance of point p from the line through a and b (iTextSharp starts a new line above 1 unit).
        Friend Function DistanceFromLine(p As UglyToad.PdfPig.Core.PdfPoint, a As UglyToad.PdfPig.Core.PdfPoint, b As UglyToad.PdfPig.Core.PdfPoint) As Double
            Dim dx = b.X - a.X
            Dim dy = b.Y - a.Y
            Dim length = Math.Sqrt(dx * dx + dy * dy)
            If length = 0 Then
                dx = 1 : dy = 0 : length = 1
            End If
            Return Math.Abs(dx * (a.Y - p.Y) - dy * (a.X - p.X)) / length
        End Function

        ' Width of a space in the letter's font size (PdfPig gives no space width; a quarter em).
        Friend Function SingleSpaceWidth(letter As Letter) As Double
            Dim size = If(letter.PointSize > 0, letter.PointSize, letter.FontSize)
            Return size * 0.25
        End Function

    End Module

End Namespace
