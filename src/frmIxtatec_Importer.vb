Imports MySql.Data.MySqlClient
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.pdf.parser

Public Class frmIxtatec_Importer
    ''' <summary>
    ''' Captured once when the form is constructed; the two data file paths below are built from
    ''' this start-up folder.
    ''' </summary>
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' The connection string, customer ID and user name are copied from frmLogin when this form is
    ''' created, so the login form must hold its final values before this form is first created.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    Friend MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    Friend AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    ''' <summary>
    ''' State and the incident fields below are shared by the methods of this form: ParseIncident
    ''' fills them for one report row at a time, and GetMaxIncidentNumber, CheckForDuplicates,
    ''' PopulateIncidentListBox and UpdateDatabase then read them for that same row.
    ''' </summary>
    Friend State As String = "NY"
    Friend IncidentNumber As String = String.Empty
    Friend LocalIncidentNumber As String = String.Empty
    ''' <summary>
    ''' ParseIncident sets all four dates to the same parsed report date; only the matching time
    ''' strings differ between dispatch, enroute, onscene and close.
    ''' </summary>
    Friend DispatchDate As Date
    Friend DispatchTime As String = String.Empty
    Friend EnrouteDate As Date
    Friend EnrouteTime As String = String.Empty
    Friend OnsceneDate As Date
    Friend OnsceneTime As String = String.Empty
    Friend CloseDate As Date
    Friend CloseTime As String = String.Empty
    Friend Municipality As String
    Friend ZipCode As String = String.Empty
    Friend LocationName As String = String.Empty
    Friend StreetPrefix As String = String.Empty
    Friend StreetNumber As String = String.Empty
    Friend StreetName As String = String.Empty
    Friend StreetSuffix As String = String.Empty
    Friend StreetType As String = String.Empty
    Friend Apt As String = String.Empty
    Friend Description As String = String.Empty
    Friend CrossStreet As String = String.Empty
    Friend CallerName As String = String.Empty
    Friend CallerPhone As String = String.Empty
    Friend Naritive As String = String.Empty
    Friend Direction As String = String.Empty
    Friend ReportPeriod As String = String.Empty
    Friend FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Set by CheckForDuplicates and read by ParseIncident and UpdateDatabase to decide whether the
    ''' current row is inserted; it is reset to False before each check.
    ''' </summary>
    Friend DuplicateIncident As Boolean = False

    ''' <summary>
    ''' Clears the three lists and loads the FireStation table for the logged-in customer, then runs
    ''' the connection test, which decides whether an import can be started at all.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, GlobalCustomerID)
            TestDatabaseConnection()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Opens and closes one throwaway connection as a reachability test; the import button stays
    ''' disabled unless Open succeeds, so a failed test leaves the user unable to start an import.
    ''' </summary>
    Private Sub TestDatabaseConnection()
        Try
            GetMailButton.Enabled = False
            Dim myConnection As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            myConnection.Close()
            myConnection.Dispose()
            LogListBox.Items.Add("Database Connection Successful")
            GetMailButton.Enabled = True
            Me.Refresh()
        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Import entry point: the chosen PDF is turned into one raw text row per line in
    ''' RawIncidentListBox, and ParseIncident then turns those rows into incidents and writes them
    ''' to the database.
    ''' </summary>
    Private Sub GetMailButton_Click(sender As Object, e As EventArgs) Handles GetMailButton.Click
        Try
            ' Cancelling the dialog leaves the lists and database untouched.
            If OpenIncidentFileDialog.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If
            LogListBox.Items.Clear()
            LogListBox.Items.Add("Open File" & OpenIncidentFileDialog.FileName)
            LogListBox.Items.Add("")
        Catch ex As Exception
            MessageBox.Show("ERROR INCIDENT SUMMARY REPORT" & vbCr & ex.Message)
        End Try
        ' Declared outside the Try so the Catch can close a reader that was opened before a
        ' failure.
        Dim PdfReader As iTextSharp.text.pdf.PdfReader = Nothing
        Try
            ' All three lists are cleared again here, so each import starts from empty lists and
            ' the raw rows hold only the newly chosen file.
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            PdfReader = New iTextSharp.text.pdf.PdfReader(OpenIncidentFileDialog.FileName)
            Dim oStrategy As iTextSharp.text.pdf.parser.ITextExtractionStrategy
            Dim sLine As String
            Dim Ndx As Integer = 1
            Dim TempSTR As String = ""
            ' Pages are numbered from 1 in PdfReader, so the loop runs 1 through NumberOfPages
            ' inclusive.
            For i As Integer = 1 To PdfReader.NumberOfPages
                ' A new strategy per page is used, because a text extraction strategy collects
                ' text as a page is processed.
                oStrategy = New iTextSharp.text.pdf.parser.SimpleTextExtractionStrategy()
                sLine = iTextSharp.text.pdf.parser.PdfTextExtractor.GetTextFromPage(PdfReader, i, oStrategy)
                ' Walks the page text one character at a time with 1-based Mid; each line feed
                ' ends a raw row. For "A\nB" the rows are "A" and then "B", the last added by the
                ' check after the loop.
                Ndx = 1
                ' With an empty page Len is 0, so Ndx starts at 1 = Len + 1 and the loop does not
                ' run.
                While Ndx <> Len(sLine) + 1
                    If Mid(sLine, Ndx, 1) = vbLf Then
                        RawIncidentListBox.Items.Add(TempSTR)
                        TempSTR = ""
                        Ndx = Ndx + 1
                    Else
                        TempSTR = TempSTR + Mid(sLine, Ndx, 1)
                        Ndx = Ndx + 1
                    End If
                End While
                ' Text after the last line feed of a page is flushed as its own row, so a line
                ' never runs on into the first line of the next page.
                If TempSTR <> "" Then
                    RawIncidentListBox.Items.Add(TempSTR)
                    TempSTR = ""
                End If
            Next i
            ' The reader is closed before parsing, so the file is no longer held open during the
            ' database work.
            PdfReader.Close()
            PdfReader = Nothing
            ' Parsing runs only after every page has been read, since ParseIncident walks the
            ' whole RawIncidentListBox.
            ParseIncident()
            LogListBox.Items.Add("")
            LogListBox.Items.Add("Import Complete")
            Me.Refresh()
            Me.Cursor = Cursors.Default
            MessageBox.Show("Incident import complete", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If PdfReader IsNot Nothing Then PdfReader.Close()
            MessageBox.Show("ERROR READING INCIDENT" & vbCr & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Walks the raw rows after the first row containing "Date", splits each remaining row on
    ''' single spaces into at least eight positional fields, and builds address parts from the text
    ''' after the row's last colon. For each row that is not already in the database it then assigns
    ''' an incident number, lists it and inserts it.
    ''' </summary>
    Private Sub ParseIncident()
        Try
            Dim TempSTR As String = ""
            Dim CommaPosition As Integer = 0
            Dim StrLen As Integer = 0
            ' row starts at 1, so raw row 0 is never examined by either loop below.
            Dim ttlCnt As Integer = RawIncidentListBox.Items.Count
            Dim row As Integer = 0
            Dim TempSTR2 As String = ""
            row = 1
            TempSTR = ""
            StrLen = 0
            CommaPosition = 0
            TempSTR = TempSTR
            ' TempSTR starts empty, so this loop always runs at least once when there are two or
            ' more rows; it stops just past the first row containing "Date", and parsing begins on
            ' the row after it.
            While TempSTR.Contains("Date") = False And row < ttlCnt
                TempSTR = RawIncidentListBox.Items(row)
                row = row + 1
            End While
            ' Each pass handles exactly one raw row; every path either continues after advancing
            ' row or reaches the increment at the end, apart from the two Exit Sub branches, which
            ' end the whole import.
            While row < ttlCnt
                ' The shared fields are reset for every row so that a value parsed from an earlier
                ' row cannot carry over into this row's listing or insert.
                State = "NY"
                IncidentNumber = ""
                LocalIncidentNumber = ""
                Description = ""
                LocationName = ""
                StreetNumber = ""
                StreetPrefix = ""
                StreetName = ""
                StreetSuffix = ""
                StreetType = ""
                Municipality = ""
                ZipCode = ""
                CrossStreet = ""
                Direction = ""
                DispatchDate = Nothing
                DispatchTime = ""
                EnrouteDate = Nothing
                EnrouteTime = ""
                OnsceneDate = Nothing
                OnsceneTime = ""
                CloseDate = Nothing
                CloseTime = ""
                TempSTR = RawIncidentListBox.Items(row)
                ' Any row containing "Page" or "Date" is skipped. An incident row that happens to
                ' contain either text is skipped in the same way.
                If TempSTR.Contains("Page") = True Then
                    row = row + 1
                    Continue While
                End If
                If TempSTR.Contains("Date") = True Then
                    row = row + 1
                    Continue While
                End If
                ' Two-word phrases are joined with an underscore so they form one space-free
                ' token. That keeps the positional fields below in place and lets the last-space
                ' split treat the phrase as one word.
                TempSTR = TempSTR.Replace("MUTUAL AID", "MUTUAL_AID")
                TempSTR = TempSTR.Replace("ONTARIO COUNTY", "ONTARIO_COUNTY")
                ' The listed codes are deleted before splitting. The longer forms are removed
                ' first: if "1-0" went first, "1-01" would leave a stray "1".
                TempSTR = TempSTR.Replace("1-01", "")
                TempSTR = TempSTR.Replace("1-02", "")
                TempSTR = TempSTR.Replace("1-03", "")
                TempSTR = TempSTR.Replace("1-0", "")
                TempSTR = TempSTR.Replace("PT42", "")
                TempSTR = TempSTR.Replace("TA14", "")
                TempSTR = TempSTR.Replace("R6", "")
                TempSTR = TempSTR.Replace("X1", "")
                TempSTR = TempSTR.Replace("X2", "")
                TempSTR = TempSTR.Replace("X3", "")
                ' The same codes are removed again in a spaced-out letter form, with the longer
                ' patterns first for the same reason.
                TempSTR = TempSTR.Replace("1 - 0 1", "")
                TempSTR = TempSTR.Replace("1 - 0 2", "")
                TempSTR = TempSTR.Replace("1 - 0 3", "")
                TempSTR = TempSTR.Replace("1 - 0", "")
                TempSTR = TempSTR.Replace("P T 4 2", "")
                TempSTR = TempSTR.Replace("T A 1 4", "")
                TempSTR = TempSTR.Replace("R 6", "")
                TempSTR = TempSTR.Replace("X 1", "")
                TempSTR = TempSTR.Replace("X 2", "")
                TempSTR = TempSTR.Replace("X 3", "")
                ' Splitting on a single space means two spaces in a row give an empty field, which
                ' shifts every later position by one.
                Dim Splitter As String() = TempSTR.Split(" ")
                ' Rows with fewer than eight fields cannot supply date, type, four times, station
                ' and apparatus, so they are skipped.
                If Splitter.Length < 8 Then
                    row = row + 1
                    Continue While
                End If
                ' Fields are taken purely by position: date, type, dispatched, enroute, onscene,
                ' clear, station, apparatus.
                Dim ReportedDateOfIncident As String = Splitter(0).Trim
                Dim ReportedType As String = Splitter(1).Trim
                Dim ReportedDispatched As String = Splitter(2).Trim
                Dim ReportedEnroute As String = Splitter(3).Trim
                Dim ReportedOnscene As String = Splitter(4).Trim
                Dim ReportedClear As String = Splitter(5).Trim
                Dim ReportedStation As String = Splitter(6).Trim
                Dim ReportedApparatus As String = Splitter(7).Trim
                Try
                    ' CDate parses using the current culture. A row whose first field is not a
                    ' date is logged and skipped, so no incident is created for it.
                    DispatchDate = CDate(ReportedDateOfIncident)
                    EnrouteDate = DispatchDate
                    OnsceneDate = DispatchDate
                    CloseDate = DispatchDate
                Catch ex As Exception
                    LogListBox.Items.Add("Error READING INCIDENT Date" & vbCr & ex.Message)
                    LogListBox.Items.Add("")
                    row = row + 1
                    Continue While
                End Try
                Try
                    Description = ReportedType
                Catch ex As Exception
                    LogListBox.Items.Add("Error READING TYPE Of INCIDENT" & vbCr & ex.Message)
                    LogListBox.Items.Add("")
                End Try
                Try
                    DispatchTime = ReportedDispatched
                Catch ex As Exception
                    LogListBox.Items.Add("Error READING DISPATCH TIME" & vbCr & ex.Message)
                    LogListBox.Items.Add("")
                    Exit Sub
                End Try
                Try
                    EnrouteTime = ReportedEnroute
                Catch ex As Exception
                    LogListBox.Items.Add("Error READING ENROUTE TIME" & vbCr & ex.Message)
                    LogListBox.Items.Add("")
                End Try
                Try
                    OnsceneTime = ReportedOnscene
                Catch ex As Exception
                    LogListBox.Items.Add("Error READING ONSCENE TIME" & vbCr & ex.Message)
                    LogListBox.Items.Add("")
                End Try
                Try
                    CloseTime = ReportedClear
                Catch ex As Exception
                    LogListBox.Items.Add("Error READING CLOSED TIME" & vbCr & ex.Message)
                    LogListBox.Items.Add("")
                End Try
                ' The local incident number is the dispatch date as yyyyMMdd, an underscore and
                ' the dispatch time text. For example, a date of 14 March 2021 and a time of 13:05
                ' give "20210314_13:05".
                Try
                    DuplicateIncident = False
                    Dim FormatedDate As String = DispatchDate.ToString("yyyyMMdd")
                    LocalIncidentNumber = FormatedDate & "_" & DispatchTime
                    ' The duplicate check runs before GetMaxIncidentNumber. At this point
                    ' IncidentNumber is still the empty string set at the start of the row, so
                    ' that value is what the check compares against IncidentNFIRS.
                    CheckForDuplicates()
                Catch ex As Exception
                    LogListBox.Items.Add("Error CREATING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
                    LogListBox.Items.Add("")
                    ' A failure here ends the whole import, not just this row.
                    Exit Sub
                End Try
                Try
                    ' Duplicates skip address parsing, numbering, listing and the insert, so they
                    ' consume no incident number.
                    If DuplicateIncident = False Then
                        StrLen = TempSTR.Length
                        If StrLen > 10 Then
                            ' The address is read only from text after the row's last colon, so a
                            ' row with no colon keeps empty address fields but is still numbered
                            ' and inserted.
                            If TempSTR.Contains(":") = True Then
                                CommaPosition = TempSTR.LastIndexOf(":")
                                ' LastIndexOf is 0-based and Mid is 1-based, so Mid starting at
                                ' position + 6 begins five characters after the colon. A colon at
                                ' index 20 makes the text start at index 25, and at most 50
                                ' characters are kept.
                                TempSTR2 = Mid(TempSTR, CommaPosition + 6, 50).Trim
                                ' StrLen now holds the length before the municipality is split
                                ' off, and the later checks on StrLen in this block use that
                                ' length.
                                StrLen = TempSTR2.Length
                                If StrLen > 10 Then
                                    If TempSTR2.Contains(" ") = True Then
                                        CommaPosition = TempSTR2.LastIndexOf(" ")
                                        ' Mid from position + 1 starts at the last space itself,
                                        ' and Trim drops it, so the last word becomes
                                        ' Municipality. For example, "123 MAIN ST TOWN" gives
                                        ' "TOWN" and leaves "123 MAIN ST".
                                        Municipality = Trim(Mid(TempSTR2, CommaPosition + 1, 20)).Trim
                                        TempSTR2 = Trim(Mid(TempSTR2, 1, CommaPosition)).Trim
                                    End If
                                    ' Text containing "@" is read as an intersection: the text
                                    ' before the first "@" is the street and the text after it is
                                    ' the cross street.
                                    If TempSTR2.Contains("@") = True Then
                                        CommaPosition = TempSTR2.IndexOf("@")
                                        StreetName = Trim(Mid(TempSTR2, 1, CommaPosition)).Trim
                                        ' Mid at IndexOf + 2 is the 0-based character just after
                                        ' "@", and Trim removes spaces on both sides.
                                        CrossStreet = Trim(Mid(TempSTR2, CommaPosition + 2, StrLen)).Trim
                                        ' Direction is stored as the text "2" for an intersection
                                        ' and "1" for a numbered address.
                                        Direction = 2
                                    Else
                                        Direction = 1
                                        If StrLen > 6 Then
                                            If TempSTR2.Contains(" ") = True Then
                                                ' The first word is taken as the house number, and
                                                ' the rest becomes the street name only when that
                                                ' word is numeric. For example, "123 MAIN ST" gives
                                                ' number "123" and name "MAIN ST".
                                                CommaPosition = TempSTR2.IndexOf(" ")
                                                StreetNumber = Trim(Mid(TempSTR2, 1, CommaPosition)).Trim
                                                If IsNumeric(StreetNumber) = True Then
                                                    TempSTR2 = Mid(TempSTR2, CommaPosition + 2, StrLen)
                                                    If StrLen > 6 Then
                                                        StreetName = Trim(Mid(TempSTR2, 1, StrLen)).Trim
                                                    Else
                                                        StreetName = TempSTR2
                                                        StreetNumber = ""
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                                ' Leading direction letters followed by a space become
                                ' StreetPrefix. The checks run in order and each reads the name
                                ' left by the one before it. "NE MAIN" matches none of the
                                ' one-letter checks, because its second character is not a space,
                                ' and is caught by the "NE " check.
                                If Mid(StreetName, 1, 2).Contains("N ") = True Then
                                    StreetPrefix = "N"
                                    StreetName = Mid(StreetName, 3).Trim
                                End If
                                If Mid(StreetName, 1, 2).Contains("S ") = True Then
                                    StreetPrefix = "S"
                                    StreetName = Mid(StreetName, 3).Trim
                                End If
                                If Mid(StreetName, 1, 2).Contains("E ") = True Then
                                    StreetPrefix = "E"
                                    StreetName = Mid(StreetName, 3).Trim
                                End If
                                If Mid(StreetName, 1, 2).Contains("W ") = True Then
                                    StreetPrefix = "W"
                                    StreetName = Mid(StreetName, 3).Trim
                                End If
                                If Mid(StreetName, 1, 3).Contains("NE ") = True Then
                                    StreetPrefix = "NE"
                                    StreetName = Mid(StreetName, 4).Trim
                                End If
                                If Mid(StreetName, 1, 3).Contains("NW ") = True Then
                                    StreetPrefix = "NW"
                                    StreetName = Mid(StreetName, 4).Trim
                                End If
                                If Mid(StreetName, 1, 3).Contains("SE ") = True Then
                                    StreetPrefix = "SE"
                                    StreetName = Mid(StreetName, 4).Trim
                                End If
                                If Mid(StreetName, 1, 3).Contains("SW ") = True Then
                                    StreetPrefix = "SW"
                                    StreetName = Mid(StreetName, 4).Trim
                                End If
                                ' The suffix checks all use this single length, taken before any
                                ' suffix is removed. For example, "MAIN ST NE" (10 characters) has
                                ' " NE" at positions 8 to 10, giving suffix "NE" and name "MAIN
                                ' ST".
                                StrLen = StreetName.Length
                                If StrLen >= 4 Then
                                    If Mid(StreetName, StrLen - 2, 3).Contains(" NE") = True Then
                                        StreetSuffix = "NE"
                                        StreetName = Mid(StreetName, 1, StrLen - 3).Trim
                                    End If
                                    If Mid(StreetName, StrLen - 2, 3).Contains(" NW") = True Then
                                        StreetSuffix = "NW"
                                        StreetName = Mid(StreetName, 1, StrLen - 3).Trim
                                    End If
                                    If Mid(StreetName, StrLen - 2, 3).Contains(" SE") = True Then
                                        StreetSuffix = "SE"
                                        StreetName = Mid(StreetName, 1, StrLen - 3).Trim
                                    End If
                                    If Mid(StreetName, StrLen - 2, 3).Contains(" SW") = True Then
                                        StreetSuffix = "SW"
                                        StreetName = Mid(StreetName, 1, StrLen - 3).Trim
                                    End If
                                    ' One-letter suffixes are checked after the two-letter ones,
                                    ' on the last two characters at the original length.
                                    If Mid(StreetName, StrLen - 1, 2).Contains(" N") = True Then
                                        StreetSuffix = "N"
                                        StreetName = Mid(StreetName, 1, StrLen - 2).Trim
                                    End If
                                    If Mid(StreetName, StrLen - 1, 2).Contains(" S") = True Then
                                        StreetSuffix = "S"
                                        StreetName = Mid(StreetName, 1, StrLen - 2).Trim
                                    End If
                                    If Mid(StreetName, StrLen - 1, 2).Contains(" E") = True Then
                                        StreetSuffix = "E"
                                        StreetName = Mid(StreetName, 1, StrLen - 2).Trim
                                    End If
                                    If Mid(StreetName, StrLen - 1, 2).Contains(" W") = True Then
                                        StreetSuffix = "W"
                                        StreetName = Mid(StreetName, 1, StrLen - 2).Trim
                                    End If
                                    ' The length is taken again after the suffix is removed,
                                    ' because the street type is found by counting back from the
                                    ' new end of the name.
                                    StrLen = StreetName.Length
                                    If StrLen >= 4 Then
                                        ' A space three, four or five characters from the end
                                        ' marks a last word of 2, 3 or 4 letters, which becomes
                                        ' StreetType. For example, "MAIN ST" gives "ST" and
                                        ' "MAIN", and "ELM AVE" gives "AVE" and "ELM".
                                        If Mid(StreetName, StrLen - 2, 1).Contains(" ") = True Then
                                            StreetType = Mid(StreetName, StrLen - 1, 2).Trim
                                            ' A numeric last word, such as the "20" in "ROUTE 20",
                                            ' stays in the street name; the check after this block
                                            ' then clears StreetType.
                                            If IsNumeric(StreetType) = False Then
                                                StreetName = Mid(StreetName, 1, StrLen - 3).Trim
                                            End If
                                        ElseIf Mid(StreetName, StrLen - 3, 1).Contains(" ") = True Then
                                            StreetType = Mid(StreetName, StrLen - 2, 3).Trim
                                            If IsNumeric(StreetType) = False Then
                                                StreetName = Mid(StreetName, 1, StrLen - 4).Trim
                                            End If
                                        ElseIf StrLen >= 5 AndAlso Mid(StreetName, StrLen - 4, 1).Contains(" ") = True Then
                                            StreetType = Mid(StreetName, StrLen - 3, 4).Trim
                                            If IsNumeric(StreetType) = False Then
                                                StreetName = Mid(StreetName, 1, StrLen - 5).Trim
                                            End If
                                        End If
                                    End If
                                End If
                                ' This runs after any street-type choice, so a numeric last word
                                ' never stays as a street type.
                                If IsNumeric(StreetType) = True Then
                                    StreetType = ""
                                End If
                            End If
                        End If
                        ' The number is fetched just before the insert and one row at a time, so
                        ' each new row sees the maximum left by the insert before it and gets the
                        ' next number.
                        GetMaxIncidentNumber()
                        PopulateIncidentListBox()
                        UpdateDatabase()
                    End If
                Catch ex As Exception
                    LogListBox.Items.Add("Error READING STREET NUMBER" & vbCr & ex.Message)
                    LogListBox.Items.Add("")
                End Try
                row = row + 1
            End While
        Catch ex As Exception
            LogListBox.Items.Add("Error READING INCIDENT" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try
    End Sub
    ''' <summary>
    ''' Sets IncidentNumber to one more than the customer's largest IncidentNFIRS. If that query
    ''' returns a non-numeric value or fails, the default below stays.
    ''' </summary>
    Private Sub GetMaxIncidentNumber()
        Dim myConnection As MySqlConnection = Nothing
        Try
            ' The default is the two-digit year followed by "00001". For example, 2024 gives
            ' "2400001"; if the current maximum is 2400017, the query below replaces it with
            ' "2400018".
            IncidentNumber = Now.Date.ToString("yy") & "00001"
            myConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            Dim mySQL As String = "Select MAX(IncidentNFIRS) FROM Incidents WHERE Customers_CustomerID = @Customers_CustomerID"
            Dim myCommand As New MySqlCommand(mySQL, myConnection)
            myCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
            ' MAX returns NULL when the customer has no incidents yet. IsNumeric is False for
            ' that, so the year-based default is kept.
            If IsNumeric(myCommand.ExecuteScalar) = True Then
                Dim Temp As Integer = CInt(myCommand.ExecuteScalar)
                Temp = Temp + 1
                IncidentNumber = Temp.ToString
            End If
            myConnection.Close()
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MAX INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        Finally
            ' The connection is disposed in Finally, so it is released on both the success and the
            ' error path.
            If myConnection IsNot Nothing Then myConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sets DuplicateIncident when the customer already has a row with the same local incident
    ''' number or the same IncidentNFIRS; UpdateDatabase and ParseIncident both depend on this flag.
    ''' </summary>
    Private Sub CheckForDuplicates()
        Dim myConnection As MySqlConnection = Nothing
        Try
            ' Shorter numbers skip the query and leave the flag as the caller set it.
            ' ParseIncident always sets the flag to False first and builds a number of at least
            ' nine characters.
            If LocalIncidentNumber.Length >= 2 Then
                myConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                myConnection.Open()
                Dim myCommand As New MySqlCommand("SELECT LocalIncidentNumber, IncidentNFIRS  FROM Incidents WHERE " & "(LocalIncidentNumber = @LocalIncidentNumber OR IncidentNFIRS = @IncidentNFIRS) AND Customers_CustomerID = @Customers_CustomerID", myConnection)
                myCommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
                myCommand.Parameters.AddWithValue("@IncidentNFIRS", IncidentNumber)
                myCommand.Parameters.AddWithValue("@Customers_CustomerID", GlobalCustomerID)
                ' CloseConnection ties the connection's lifetime to the reader; only HasRows is
                ' read, so any single match counts as a duplicate.
                Dim myReader As MySqlDataReader = myCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If myReader.HasRows Then
                    DuplicateIncident = True
                Else
                    DuplicateIncident = False
                End If
                myConnection.Close()
                myCommand.Dispose()
                myConnection.Dispose()
            End If
        Catch ex As Exception
            ' Any failure in the check marks the row as a duplicate, so an incident is not
            ' inserted when its uniqueness could not be confirmed.
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If myConnection IsNot Nothing Then myConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the current row's parsed fields to IncidentListBox as label lines, followed by a
    ''' blank separator line. Any exception is swallowed so the listing cannot stop the import.
    ''' </summary>
    Private Sub PopulateIncidentListBox()
        Try
            IncidentListBox.Items.Add("Incident Number: " & IncidentNumber)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            IncidentListBox.Items.Add("Dispatch Description: " & Description)
            IncidentListBox.Items.Add("Street Number: " & StreetNumber)
            IncidentListBox.Items.Add("Street PreFix: " & StreetPrefix)
            IncidentListBox.Items.Add("Street Name: " & StreetName)
            IncidentListBox.Items.Add("Street Type: " & StreetType)
            IncidentListBox.Items.Add("Street Suffix: " & StreetSuffix)
            IncidentListBox.Items.Add("CrossStreet: " & CrossStreet)
            IncidentListBox.Items.Add("Municipality: " & Municipality)
            IncidentListBox.Items.Add("Zip Code: " & ZipCode)
            IncidentListBox.Items.Add("Caller Name: " & CallerName)
            IncidentListBox.Items.Add("Caller Phone Number: " & CallerPhone)
            ' The date fields are joined as Date values, so they appear in the current culture's
            ' date-and-time format.
            IncidentListBox.Items.Add("Dispatch: " & DispatchDate & "  " & DispatchTime)
            IncidentListBox.Items.Add("Enroute: " & EnrouteDate & "  " & EnrouteTime)
            IncidentListBox.Items.Add("Onscene: " & OnsceneDate & "  " & OnsceneTime)
            IncidentListBox.Items.Add("Close: " & CloseDate & "  " & CloseTime)
            IncidentListBox.Items.Add("")
            ' This "Imported" log line is written before UpdateDatabase runs; the insert's own
            ' success or error message follows it in the log.
            LogListBox.Items.Add("Incident " & IncidentNumber & " Imported")
            Me.Refresh()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Inserts the current row's shared fields as one Incidents row, using typed parameters.
    ''' Failures are logged rather than thrown, so the caller moves on to the next raw row either
    ''' way.
    ''' </summary>
    Private Sub UpdateDatabase()
        Dim myconnection As MySqlConnection = Nothing
        Try
            ' This repeats the caller's duplicate test, so a call for a row already flagged writes
            ' nothing and only logs it.
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If
            myconnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Dim mySQL As String = "INSERT INTO Incidents (" &
                                            "Customers_CustomerID, " &
                                            "IncidentNFIRS, " &
                                            "LocalIncidentNumber, " &
                                            "DispatchDateNFIRS, " &
                                            "DispatchTimeNFIRS, " &
                                            "EnrouteDateNFIRS, " &
                                            "EnrouteTimeNFIRS, " &
                                            "OnSceneDateNFIRS, " &
                                            "OnsceneTimeNFIRS, " &
                                            "CloseDateNFIRS, " &
                                            "CloseTimeNFIRS, " &
                                            "LocNumberPost, " &
                                            "LocPrefix, " &
                                            "LocStreetName, " &
                                            "LocSuffix, " &
                                            "LocStreetType, " &
                                            "LocCrossStreet, " &
                                            "IncidentDescription, " &
                                            "Name, " &
                                            "Phone, " &
                                            "City, " &
                                            "State, " &
                                            "ZipCode, " &
                                            "Appartment, " &
                                            "RipAndRun, " &
                                            "Direction, " &
                                            "MyFDIDNumber, " &
                                            "MyState) " &
                                            "VALUES  (" &
                                            "@Customers_CustomerID, " &
                                            "@IncidentNFIRS, " &
                                            "@LocalIncidentNumber, " &
                                            "@DispatchDate, " &
                                            "@DispatchTime, " &
                                            "@EnrouteDate, " &
                                            "@EnrouteTime , " &
                                            "@OnSceneDate, " &
                                            "@OnsceneTime, " &
                                            "@CloseDate, " &
                                            "@CloseTime, " &
                                            "@StreetNumber, " &
                                            "@StreetPrefix, " &
                                            "@StreetName, " &
                                            "@StreetSuffix, " &
                                            "@StreetType, " &
                                            "@CrossStreet, " &
                                            "@IncidentDescription, " &
                                            "@CallerName, " &
                                            "@CallerPhoneNumber, " &
                                            "@City, " &
                                            "@State, " &
                                            "@ZipCode, " &
                                            "@Appartment, " &
                                            "@RipAndRun, " &
                                            "@Direction, " &
                                            "@MyFDIDNumber, " &
                                            "@MyState)"
            Dim myCommand As New MySqlCommand(mySQL, myconnection)
            ' The parameter names must match the placeholders in the SQL text exactly; the column
            ' order above decides which value goes into which column.
            myCommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarString).Value = GlobalCustomerID
            myCommand.Parameters.Add("@IncidentNFIRS", MySqlDbType.VarString).Value = IncidentNumber
            myCommand.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarString).Value = LocalIncidentNumber
            ' The four dates are sent as MySqlDbType.Date, so only the date part is stored; the
            ' times go into their own text columns.
            myCommand.Parameters.Add("@DispatchDate", MySqlDbType.Date).Value = DispatchDate
            myCommand.Parameters.Add("@DispatchTime", MySqlDbType.VarString).Value = DispatchTime
            myCommand.Parameters.Add("@EnrouteDate", MySqlDbType.Date).Value = EnrouteDate
            myCommand.Parameters.Add("@EnrouteTime", MySqlDbType.VarString).Value = EnrouteTime
            myCommand.Parameters.Add("@OnsceneDate", MySqlDbType.Date).Value = OnsceneDate
            myCommand.Parameters.Add("@OnsceneTime", MySqlDbType.VarString).Value = OnsceneTime
            myCommand.Parameters.Add("@CloseDate", MySqlDbType.Date).Value = CloseDate
            myCommand.Parameters.Add("@CloseTime", MySqlDbType.VarString).Value = CloseTime
            myCommand.Parameters.Add("@StreetNumber", MySqlDbType.VarString).Value = StreetNumber
            myCommand.Parameters.Add("@StreetPrefix", MySqlDbType.VarString).Value = StreetPrefix
            myCommand.Parameters.Add("@StreetName", MySqlDbType.VarString).Value = StreetName
            myCommand.Parameters.Add("@StreetSuffix", MySqlDbType.VarString).Value = StreetSuffix
            myCommand.Parameters.Add("@StreetType", MySqlDbType.VarString).Value = StreetType
            myCommand.Parameters.Add("@CrossStreet", MySqlDbType.VarString).Value = CrossStreet
            myCommand.Parameters.Add("@IncidentDescription", MySqlDbType.VarString).Value = Description
            myCommand.Parameters.Add("@CallerName", MySqlDbType.VarString).Value = CallerName
            myCommand.Parameters.Add("@CallerPhoneNumber", MySqlDbType.VarString).Value = CallerPhone
            myCommand.Parameters.Add("@City", MySqlDbType.VarString).Value = Municipality
            myCommand.Parameters.Add("@State", MySqlDbType.VarString).Value = State
            myCommand.Parameters.Add("@ZipCode", MySqlDbType.VarString).Value = ZipCode
            myCommand.Parameters.Add("@Appartment", MySqlDbType.VarString).Value = Apt
            myCommand.Parameters.Add("@RipAndRun", MySqlDbType.LongText).Value = Naritive
            myCommand.Parameters.Add("@Direction", MySqlDbType.VarString).Value = Direction
            myCommand.Parameters.Add("@MyFDIDNumber", MySqlDbType.VarString).Value = FDID
            ' MyState is always sent as "NY", separate from the State field.
            myCommand.Parameters.Add("@MyState", MySqlDbType.VarString).Value = "NY"
            ' The connection opens only after the command is fully built, and Finally disposes it
            ' even if the insert fails.
            myconnection.Open()
            myCommand.ExecuteNonQuery()
            myconnection.Close()
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
        Catch ex As Exception
            LogListBox.Items.Add("DATABASE WRITE ERROR " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        Finally
            If myconnection IsNot Nothing Then myconnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on FormClosing. If the incidents form has a window handle, it is re-enabled, shown and
    ''' told to reload its list so it includes the rows just imported; errors here are ignored so
    ''' closing is never blocked.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If frmIncidents.IsHandleCreated = True Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
                frmIncidents.LoadIncidentList()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs after the form has closed and disposes the form, releasing its controls and components.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub
End Class
