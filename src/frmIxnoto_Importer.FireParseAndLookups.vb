' Parses one raw fire incident report, held line by line in RawIncidentListBox, into the form's
' shared incident fields, then enriches and stores it. ParseFireIncident resets those fields and
' checks that the text is a close report. It then scans for labelled lines to pull the creation
' time, the local and numeric incident numbers, the address parts, city, description, close and
' dispatch times and the full text. Next it calls LookupMunicipality, LookupStreetType,
' PopulateIncidentListBox, CheckForDuplicates and InsertNewIncident in that order, so each later
' step reads fields set earlier. The lookup and duplicate methods query MySQL tables filtered by
' CustomerID and write their results back into those same fields.
Imports MySql.Data.MySqlClient

Partial Public Class frmIxnoto_Importer
    Inherits Form

    '
    '
    '
    '
    '

    Private Sub ParseFireIncident()
        ' txt holds the current line and l the list index being read, while i and j hold lengths
        ' and zero-based search positions. Each section below resets all of them before its own
        ' scan.
        Dim txt As String = ""
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim k As Integer = RawIncidentListBox.Items.Count     'Number of lines of text 
        Dim l As Integer = 1
        '
        neris_incident_id = String.Empty
        incident_internal_id = String.Empty
        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty
        incident_code = String.Empty
        incident_create = Nothing
        incident_close = Nothing
        myIncidentID = String.Empty
        DuplicateIncident = False
        '
        incident_location = String.Empty
        Municipality = String.Empty
        County = "IXNOTO"
        Country = "US"
        State = String.Empty
        ZipCode = String.Empty
        LocationName = String.Empty
        StreetPrefix = String.Empty
        StreetNumber = String.Empty
        StreetName = String.Empty
        StreetSuffix = String.Empty
        StreetType = String.Empty
        PlaceType = String.Empty
        StructureName = String.Empty
        Site1 = String.Empty
        Subsite1 = String.Empty
        UnitPrefix = String.Empty
        UnitValue = String.Empty
        DirOfTravel = String.Empty
        DistanceMarker = String.Empty
        Description = String.Empty
        CrossStreet = String.Empty
        '
        IncidentCloseReport = String.Empty
        GpsPoint = String.Empty
        '
        Try
            l = 0
            txt = ""
            i = 0
            j = 0
            txt = RawIncidentListBox.Items(l)
            ' Each scan below follows this pattern: txt starts as item 0, and each pass reads item
            ' l and then advances l, so after a hit l points one past the matching line. The scan
            ' also stops once l reaches k - 1. An empty list makes the read of item 0 throw, which
            ' the Catch logs before leaving.
            Do Until txt.Contains("Unit RunTimes") = True Or l >= k - 1
                txt = RawIncidentListBox.Items(l)
                l = l + 1
            Loop
            '
            i = txt.Length
            ' Only close reports, recognised by their Unit RunTimes section, are imported; any
            ' other message increments the unknown-sender counter and stops processing. The
            ' counter box's text is converted to a number for the addition, so non-numeric text
            ' there throws and is logged by the Catch below, which still ends the sub.
            If txt.Contains("Unit RunTimes") = False Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        '********Incident Creation time 
        '
        Try
            l = 0
            txt = ""
            i = 0
            j = 0
            txt = RawIncidentListBox.Items(l)
            txt = RawIncidentListBox.Items(l)
            Do Until txt.Contains("Date/Time:") = True Or l >= k - 1
                txt = RawIncidentListBox.Items(l)
                l = l + 1
            Loop
            i = txt.Length
            If i > 10 Then
                If txt.Contains(":") = True Then

                    'strip off time from line of text 
                    j = txt.LastIndexOf(":")                    'seconds
                    ' LastIndexOf is used for both the colon and the slash so the ones inside the
                    ' Date/Time: label are passed over. With a time written as 13:45:30, j is the
                    ' zero-based index of the last colon. Mid's 1-based start j - 4 lands five
                    ' characters earlier, on the first hour digit, so eight characters give the
                    ' whole time.
                    Dim strTime As String = Trim(Mid(txt, j - 4, 8)).Trim

                    'Strip off Date from line of Text 
                    If txt.Contains("/") = True Then
                        ' The date uses the same offset: the eight characters starting five places
                        ' before the last slash.
                        j = txt.LastIndexOf("/")
                        Dim strDate As String = Trim(Mid(txt, j - 4, 8)).Trim
                        '
                        Dim strtDateTime As String = strDate + " " + strTime
                        ' The parsed creation time also seeds incident_close, so the close scan
                        ' below can only move it later. A string that Convert.ToDateTime cannot
                        ' read throws, and the Catch ends the whole import. If no colon or slash
                        ' is found, both times stay Nothing and parsing goes on.
                        incident_create = Convert.ToDateTime(strtDateTime)
                        incident_close = incident_create
                        '
                    End If
                End If
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        '********   LocalIncidentNumber - Formally Incident_Number 
        Try
            l = 0
            txt = ""
            i = 0
            j = 0
            txt = RawIncidentListBox.Items(l)
            ' Either label form is accepted, whichever appears first.
            Do Until txt.Contains("Incident #:") = True Or txt.Contains("Incident:") = True Or l >= k - 1
                txt = RawIncidentListBox.Items(l)
                l = l + 1
            Loop
            '
            Dim DepartmentCode As String = FireIDTextBox.Text.ToUpper.Trim
            i = txt.Length
            If txt.Contains(DepartmentCode) = True Then
                If txt.Contains(",") = True Then
                    Dim words As String() = Split(txt, ",")
                    For Each word As String In words
                        If word.Contains(DepartmentCode) Then
                            j = word.IndexOf(DepartmentCode)
                            LocalIncidentNumber = Mid(word, j + 1, 10).Trim
                        End If
                    Next
                Else
                    If txt.Contains(DepartmentCode) Then
                        j = txt.IndexOf(DepartmentCode)
                        LocalIncidentNumber = Mid(txt, j + 1, 10).Trim
                    End If
                End If
            Else
                ' A line without the agency code ends the import here, before any address or
                ' database work.
                LogListBox.Items.Add("INCIDENT DOES NOT CONTAIN AGENCY CODE")
                LogListBox.Items.Add("")
                Exit Sub
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        '********Incident_Number - year digits followed by the incident sequence number   
        Try
            ' Characters 2–3 of the local number give YearPart and characters 5–10 give
            ' NumberPart, which is left-padded with zeros to five digits; a six-character part is
            ' left as is. For example, a value whose characters 2–3 are 24 and whose characters
            ' 5–10 are 123 pads to 00123, giving 2400123 before the offset is added. If either
            ' slice is not digits, CInt throws and the import ends.
            Dim YearPart As String = Trim(Mid(LocalIncidentNumber, 2, 2)).Trim
            Dim NumberPart As String = Trim(Mid(LocalIncidentNumber, 5, 6)).Trim
            If NumberPart.Length = 5 Then NumberPart = NumberPart
            If NumberPart.Length = 4 Then NumberPart = "0" + NumberPart
            If NumberPart.Length = 3 Then NumberPart = "00" + NumberPart
            If NumberPart.Length = 2 Then NumberPart = "000" + NumberPart
            If NumberPart.Length = 1 Then NumberPart = "0000" + NumberPart
            '
            Dim TempIncident_Number As String = YearPart + NumberPart
            Incident_Number = CInt(TempIncident_Number)
            '
            'add number to incident_number to make up for missed calls 
            Incident_Number = Incident_Number + FireOffset.Value

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        '******Incident Address
        Try
            l = 0
            txt = ""
            i = 0
            j = 0
            txt = RawIncidentListBox.Items(l)
            '
            Do Until txt.Contains("Address:") = True Or l >= k - 1
                txt = RawIncidentListBox.Items(l)
                l = l + 1
            Loop
            i = txt.Length
            ' The address is reduced in stages. First comes the text after the label, then only
            ' what precedes any semicolon and then any comma, then a trailing APARTMENT unit is
            ' removed. Finally the remainder is split into number, street, prefix, suffix and
            ' type.
            If i > 10 AndAlso txt.Contains("Address:") Then

                'strip off first 9 characters from the line 
                j = txt.IndexOf("Address:")
                ' Address: is eight characters, so with j zero-based the 1-based start j + 9 is
                ' the first character after the label; at most 125 characters are kept.
                txt = Trim(Mid(txt, j + 9, 125)).Trim
                '
                'Strip off text after the semi-colon from Line 
                If txt.Contains(";") = True Then
                    ' Since j is the zero-based index of the separator, Mid(txt, 1, j) keeps
                    ' exactly the characters before it.
                    j = txt.IndexOf(";")
                    txt = Trim(Mid(txt, 1, j)).Trim
                End If
                '
                'Strip off text after the first comma from Line 
                If txt.Contains(",") = True Then
                    j = txt.IndexOf(",")
                    txt = Trim(Mid(txt, 1, j)).Trim
                End If

                '
                'strip off apartment number 
                i = txt.Length
                If i > 4 Then
                    If txt.Contains("APARTMENT") = True Then
                        ' APARTMENT is nine characters, so start j + 10 is the first character
                        ' after the word. Trimming drops any space before the unit value, of which
                        ' up to eight characters are taken. The street text is then cut to what
                        ' comes before the word.
                        j = txt.IndexOf("APARTMENT")
                        UnitPrefix = "APARTMENT"
                        UnitValue = Trim(Mid(txt, j + 10, 8)).Trim
                        'remove from txt Streetname 
                        txt = Mid(txt, 1, j - 1).Trim
                    End If
                End If
                '

                If txt.Contains("&") = True Then
                    ' An ampersand marks an intersection: the text before it becomes the street
                    ' and the text after it the cross street, with no street number.
                    Dim words As String() = txt.Split(New Char() {"&"c})
                    StreetName = Trim(words(0))
                    CrossStreet = Trim(words(1))
                    StreetNumber = ""
                    incident_location = "INTERSECTION"
                Else
                    ' A single-word address gives j = -1; it is then the street name, with no
                    ' number.
                    j = txt.IndexOf(" ")
                    ' Otherwise the first word is taken as the number and the rest as the street
                    ' name, up to 50 characters.
                    StreetNumber = Trim(Mid(txt, 1, Math.Max(j, 0))).Trim
                    StreetName = Trim(Mid(txt, Math.Max(j, 0) + 1, 50)).Trim
                    CrossStreet = ""
                    incident_location = "ADDRESS"
                    '
                    If IsNumeric(StreetNumber) = False Then
                        ' A first word that is not numeric is not kept as a number. If it has no
                        ' digit at all, it belongs to the street name, so the name is rebuilt from
                        ' the whole text. A word with a digit, such as 12B, is dropped, and the
                        ' name stays as the remaining words.
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid(txt, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If

                '
                '
                If Mid(StreetName, 1, 2).Contains("N ") = True Then
                    ' A leading one- or two-letter compass direction followed by a space moves
                    ' into StreetPrefix and is cut from the name. Each test runs in turn on the
                    ' already trimmed name. A name starting NE does not match the N test because
                    ' its first two characters hold no space.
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

                '
                '
                'strip off directional ending on street name 
                i = StreetName.Length
                ' The suffix tests use i, the length taken before any stripping, with 1-based
                ' starts i - 2 and i - 1 picking the last three or two characters; for a
                ' ten-character name, start 8 covers characters 8–10. A match needs a leading
                ' space, so a name that merely ends in the letter N is left alone.
                If i >= 4 Then
                    If Mid(StreetName, i - 2, 3).Contains(" NE") = True Then
                        StreetSuffix = "NE"
                        StreetName = Mid(StreetName, 1, i - 3).Trim
                    End If
                    If Mid(StreetName, i - 2, 3).Contains(" NW") = True Then
                        StreetSuffix = "NW"
                        StreetName = Mid(StreetName, 1, i - 3).Trim
                    End If
                    If Mid(StreetName, i - 2, 3).Contains(" SE") = True Then
                        StreetSuffix = "SE"
                        StreetName = Mid(StreetName, 1, i - 3).Trim
                    End If
                    If Mid(StreetName, i - 2, 3).Contains(" SW") = True Then
                        StreetSuffix = "SW"
                        StreetName = Mid(StreetName, 1, i - 3).Trim
                    End If

                    '
                    If Mid(StreetName, i - 1, 2).Contains(" N") = True Then
                        StreetSuffix = "N"
                        StreetName = Mid(StreetName, 1, i - 2).Trim
                    End If
                    If Mid(StreetName, i - 1, 2).Contains(" S") = True Then
                        StreetSuffix = "S"
                        StreetName = Mid(StreetName, 1, i - 2).Trim
                    End If
                    If Mid(StreetName, i - 1, 2).Contains(" E") = True Then
                        StreetSuffix = "E"
                        StreetName = Mid(StreetName, 1, i - 2).Trim
                    End If
                    If Mid(StreetName, i - 1, 2).Contains(" W") = True Then
                        StreetSuffix = "W"
                        StreetName = Mid(StreetName, 1, i - 2).Trim
                    End If

                    ' The street type is the last word when it has two, three or four characters,
                    ' and the position of the space before it decides which case applies. For ELM
                    ' CT, of length 6, character 4 is a space, so StreetType becomes CT and
                    ' StreetName becomes ELM. A numeric last word stays part of the name and is
                    ' cleared from StreetType below.
                    i = StreetName.Length
                    If i >= 4 Then
                        If Mid(StreetName, i - 2, 1).Contains(" ") = True Then
                            ' two character street type
                            StreetType = Mid(StreetName, i - 1, 2).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, i - 3).Trim
                            End If
                        ElseIf Mid(StreetName, i - 3, 1).Contains(" ") = True Then
                            'three character street type
                            StreetType = Mid(StreetName, i - 2, 3).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, i - 4).Trim
                            End If
                        ElseIf i >= 5 AndAlso Mid(StreetName, i - 4, 1).Contains(" ") = True Then
                            ' four character street type
                            StreetType = Mid(StreetName, i - 3, 4).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = Mid(StreetName, 1, i - 5).Trim
                            End If
                        End If
                    End If
                End If

                If IsNumeric(StreetType) = True Then
                    StreetType = ""
                End If
            End If
        Catch ex As Exception
            ' Address errors are only logged and do not end the import. The remaining sections and
            ' the database steps still run with the address fields parsed so far.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try


        '******CITY OR MUNICIPALITY 
        Try
            l = 0
            txt = ""
            i = 0
            j = 0
            txt = RawIncidentListBox.Items(l)
            '
            Do Until txt.Contains("City:") = True Or l >= k - 1
                txt = RawIncidentListBox.Items(l)
                l = l + 1
            Loop


            i = txt.Length
            ' The first colon belongs to the label, so start j + 2 skips it and one more
            ' character, taking up to 20 characters of city name. LookupMunicipality may later
            ' replace this value.
            If i > 8 AndAlso txt.Contains("City:") Then
                j = txt.IndexOf(":")
                Municipality = Trim(Mid(txt, j + 2, 20)).Trim
                '
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" + vbCr + ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        '******Description
        Try
            l = 0
            txt = ""
            i = 0
            j = 0
            txt = RawIncidentListBox.Items(l)
            Do Until txt.Contains("Nature Description:") = True Or l >= k - 1
                txt = RawIncidentListBox.Items(l)
                l = l + 1
            Loop
            i = txt.Length
            If i > 10 Then
                j = txt.IndexOf(":")
                ' Text from two characters past the first colon, up to 50 characters, becomes the
                ' description.
                Description = Trim(Mid(txt, j + 2, 50)).Trim
            End If
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try

        '********INCIDENT CLOSE DATE AND TIME
        Try
            ' FireApparatusTextBox lists the department's own unit names separated by commas. Only
            ' run-time lines for these units count toward the close time.
            Dim FireApparatus As String = FireApparatusTextBox.Text
            Dim FireEngineWords As String() = Split(FireApparatus, ",")

            l = 0
            txt = ""
            i = 0
            j = 0
            txt = RawIncidentListBox.Items(l)
            Do Until txt.Contains("Unit RunTimes") = True Or l >= k - 1
                txt = RawIncidentListBox.Items(l)
                l = l + 1
            Loop
            'at the beginning of run time in raw txt 
            'loop through RunTime Lines to get the latest completion time of a fire unit in this incident as the close date/time
            '**** Incident Close Date/Time - loop througb Runtimes looking for latest apparatus run time
            Do Until l >= k
                ' Every line from just past the Unit RunTimes heading to the end is checked, cut
                ' to its first 40 characters so date and time are looked for only there. A
                ' matching CMPLT line's time replaces incident_close when it is later. After the
                ' loop, incident_close is the latest completion among the listed units, or the
                ' creation time if none is later.
                txt = RawIncidentListBox.Items(l)
                txt = Mid(txt, 1, 40)
                For Each FireEngine In FireEngineWords
                    FireEngine = FireEngine.Trim
                    ' The unit name must start the line here. An empty entry in
                    ' FireApparatusTextBox, such as a blank box or a trailing comma, is skipped.
                    If FireEngine = "" Then Continue For
                    If LineStartsWithUnit(txt, FireEngine) And txt.Contains("CMPLT") Then
                        i = txt.Length
                        If i > 10 Then
                            If txt.Contains(":") = True Then
                                'strip off time from line of text 
                                j = txt.LastIndexOf(":")                    'seconds
                                ' Here the time takes nine characters starting five before the
                                ' last colon. The date takes nine characters starting three before
                                ' the first slash. Trim removes whatever extra character either
                                ' window picks up.
                                Dim strTime As String = Trim(Mid(txt, j - 4, 9)).Trim
                                'Strip off Date from line of Text 
                                If txt.Contains("/") = True Then
                                    j = txt.IndexOf("/")
                                    Dim strDate As String = Trim(Mid(txt, j - 2, 9)).Trim
                                    '
                                    'Format dttdatetime for Close  
                                    Dim strtDateTime As String = strDate + " " + strTime
                                    Dim tempIncidentClose As DateTime
                                    ' A line whose date or time cannot be converted throws, which
                                    ' ends this section's loops. incident_close keeps the latest
                                    ' value found before that line.
                                    tempIncidentClose = Convert.ToDateTime(strtDateTime)
                                    '
                                    If tempIncidentClose > incident_close Then
                                        incident_close = tempIncidentClose
                                    End If
                                    '
                                    'set the StationDiaptch time to the same as the incident_Close 
                                    StationDispatch = incident_close
                                    ' 
                                End If
                            End If
                        End If
                    End If
                Next
                l = l + 1
            Loop
            ' 
        Catch ex As Exception
            LogListBox.Items.Add(Now + "  ERROR READING INCIDENT CLOSE TIME" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try
        '***********
        '

        Try
            Dim FireApparatus As String = FireApparatusTextBox.Text
            Dim FireEngineWords As String() = Split(FireApparatus, ",")
            '
            StationDispatch = incident_close
            l = 0
            txt = ""
            i = 0
            j = 0
            txt = RawIncidentListBox.Items(l)
            Do Until txt.Contains("Unit RunTimes") = True Or l >= k - 1
                txt = RawIncidentListBox.Items(l)
                l = l + 1
            Loop
            'at the beginning of run time in raw txt 
            'loop through Runtimes looking for earliest apparatus assigned run time

            Do Until l >= k
                txt = RawIncidentListBox.Items(l)
                txt = Mid(txt, 1, 40)
                For Each fireEngine In FireEngineWords
                    fireEngine = fireEngine.Trim
                    ' Here the unit name may appear anywhere in the first 40 characters. An empty
                    ' entry is skipped, since Contains("") is always True.
                    If fireEngine = "" Then Continue For
                    If LineHasUnit(txt, fireEngine) And txt.Contains("ASSGN") Then
                        i = txt.Length
                        If i > 10 Then
                            If txt.Contains(":") = True Then
                                'strip off time from line of text 
                                j = txt.IndexOf(":")
                                ' The first colon and the first slash locate the assignment time
                                ' and date. Mid's 1-based start j - 2 is the zero-based index j -
                                ' 3, so each window begins one character before the two digits
                                ' that precede the separator. Trim then removes that spare
                                ' character.
                                Dim strTime As String = Trim(Mid(txt, j - 2, 9)).Trim
                                '
                                'Strip off Date from line of Text 
                                If txt.Contains("/") = True Then
                                    j = txt.IndexOf("/")
                                    Dim strDate As String = Trim(Mid(txt, j - 2, 9)).Trim
                                    '
                                    'Format dttdatetime for Dispatch  
                                    Dim strtDateTime As String = strDate + " " + strTime
                                    Dim tempIncidentDispatch As DateTime
                                    tempIncidentDispatch = Convert.ToDateTime(strtDateTime)
                                    '
                                    If tempIncidentDispatch < StationDispatch Then
                                        ' Each matching ASSGN line lowers StationDispatch when it
                                        ' is earlier, so the result is the earliest assignment
                                        ' among the listed units.
                                        StationDispatch = tempIncidentDispatch
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
                l = l + 1
            Loop
            '
        Catch ex As Exception
            LogListBox.Items.Add(Now + "  ERROR READING DISPATCH TIME" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try

        '********Incident notes or close reports
        Try
            l = 0
            txt = ""
            i = 0
            j = 0
            txt = RawIncidentListBox.Items(l)


            '
            Do Until l >= k
                txt = RawIncidentListBox.Items(l)
                ' Every line of the raw report, headings and run times included, is trimmed and
                ' joined with newlines. IncidentCloseReport was emptied at the top, so text from
                ' earlier reports does not accumulate.
                IncidentCloseReport = IncidentCloseReport + Trim(txt) + vbNewLine

                l = l + 1
            Loop
        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" + vbCr + ex.Message)
            LogListBox.Items.Add("")
        End Try

        '
        '
        '
        'Look up Municipality based on zipcode
        LookupMunicipality()
        'Lookup StreetType
        LookupStreetType()
        'Populate Incident Listbox
        PopulateIncidentListBox()
        'Check for duplicate incidents - if duplicate skip.
        CheckForDuplicates()
        'Insert Incident into database 
        InsertNewIncident()


    End Sub

    ''' <summary>
    ''' Fills State and Municipality from the City_ZipCodeList row matching this customer and a
    ''' five-character ZipCode. It falls back to LookupZipCode, which works from the city name, when
    ''' ZipCode has another length or no row matches. When called from ParseFireIncident, ZipCode
    ''' has just been cleared, so the fallback is the path taken. Errors are swallowed, leaving the
    ''' parsed values in place.
    ''' </summary>
    Private Sub LookupMunicipality()
        'use zipcode look up municipality
        Try

            If ZipCode.Length = 5 Then
                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()
                Dim QueryString As String = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"
                Dim Command As New MySqlCommand(QueryString, conn)
                Command.Parameters.AddWithValue("@CustomerID", CustomerID)
                Command.Parameters.AddWithValue("@ZipCode", ZipCode)
                ' CommandBehavior.CloseConnection ties the connection to the reader, so closing
                ' the reader also closes it. If several rows match, each overwrites State and
                ' Municipality and the last one read wins. The city is stored upper-case to match
                ' the rest of the parsed text.
                Dim reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read()
                        State = reader("State").ToString
                        Municipality = reader("City").ToString.ToUpper
                    Loop
                Else
                    LookupZipCode()

                End If
                reader.Close()
                conn.Close()
                '
                Command.Dispose()
                conn.Dispose()
                '
                '

            Else
                'Lookup Zip Code from City Name
                LookupZipCode()

            End If

        Catch ex As Exception
            'ignore errors this just fails to look up municipality because there already is one.
        End Try
    End Sub

    ''' <summary>
    ''' Reverse lookup: with a city name of at least two characters, it finds this customer's
    ''' City_ZipCodeList row by city and sets State and ZipCode. The city is compared
    ''' case-insensitively by lower-casing both the column and the parameter. No match, or an error,
    ''' leaves both fields unchanged.
    ''' </summary>
    Private Sub LookupZipCode()
        Try
            If Municipality.Length >= 2 Then
                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()
                Dim QueryString As String = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"
                Dim Command As New MySqlCommand(QueryString, conn)
                Command.Parameters.AddWithValue("@CustomerID", CustomerID)
                Command.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read()
                        ' When a city has several zip codes, the last matching row read wins.
                        State = reader("State").ToString
                        ZipCode = reader("ZipCode").ToString
                    Loop
                End If
                reader.Close()
                conn.Close()
                '
                Command.Dispose()
                conn.Dispose()
            End If
        Catch ex As Exception
            'ignore errors - user will need to cleanup address information
        End Try
    End Sub

    ''' <summary>
    ''' Normalises StreetType to its long form by matching it, upper-cased, against either the short
    ''' or the long column of StreetTypeList. A type with no match is cleared, and one shorter than
    ''' two characters is left untouched without a query. Unlike the other lookups, a failure shows
    ''' a modal message box that halts the import until dismissed, and StreetType keeps its value.
    ''' </summary>
    Private Sub LookupStreetType()
        Try
            'if incidetn doesn't have a streetType get out of sub
            'Return Long StreetType based from incoming StreetType (ShortStreetType or LongStreetType)
            'loop through StreetTypes until you find matching word get the Long StreetType set to StreetType 
            If StreetType.Length >= 2 Then

                Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
                conn.Open()
                Dim QueryString As String = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @ShortStreetType OR UCASE(StreetTypeList.LongStreetType) = @LongStreetType"
                Dim Command As New MySqlCommand(QueryString, conn)
                Command.Parameters.AddWithValue("@ShortStreetType", StreetType.ToUpper)
                Command.Parameters.AddWithValue("@LongStreetType", StreetType.ToUpper)
                Dim reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    Do While reader.Read()
                        StreetType = reader("LongStreetType").ToString
                    Loop
                Else
                    StreetType = ""
                End If
                reader.Close()
                conn.Close()
                '
                Command.Dispose()
                conn.Dispose()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Sets DuplicateIncident when the store already holds an incident with the same
    ''' LocalIncidentNumber for this customer; only the presence of a row matters, not its contents.
    ''' It runs after the list box is populated and just before InsertNewIncident.
    ''' </summary>
    Private Sub CheckForDuplicates()
        'Use the LocalIncidentNumber parsed from the incident to check for dups 
        Try

            Dim conn As New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim QueryString As String = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim Command As New MySqlCommand(QueryString, conn)
            Command.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            Command.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If
            conn.Close()

            Command.Dispose()
            conn.Dispose()


        Catch ex As Exception
            ' A failed check also marks IncidentStoreFailed and alerts the user with a modal
            ' message box.
            IncidentStoreFailed = True
            'cant check for duplicate incidents - treat as duplicate
            DuplicateIncident = True
            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        '
    End Sub




    'TextBoxes And Other Controls
End Class
