' Turns one EMS close report, held line by line in RawIncidentListBox, into the form's shared
' incident fields. It then fills in state, ZIP code and street type from the MySQL lookup tables
' and checks whether the incident was already uploaded. ParseEmsIncident clears every field, then
' runs one Try block per field; each block rescans the list from the top for its marker line and
' writes failures to LogListBox. The blocks for the close marker, creation time and incident
' number leave the method on failure, while the address, city, description and time blocks only
' log and let parsing go on. The lookups and the duplicate check read and write the same class
' fields, so they run after parsing and in the order ParseEmsIncident calls them.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports iTextSharp.text.pdf
Imports MySql.Data.MySqlClient
Imports MailBee
Imports MailBee.Mime
Imports MailBee.ImapMail
Imports System.Net.Mime.MediaTypeNames

Partial Public Class frmIxnoto_Importer
    Inherits System.Windows.Forms.Form

#Region "Tomkins Variable Block"

    'LOCATION VARIABLES




#End Region

#Region "Tomkins Specific Functions"
    ''' <summary>
    ''' Each block below starts its scan again at line zero, so labels may appear in any order, but
    ''' only the first line holding a label is used.
    ''' </summary>
    Private Sub ParseEmsIncident()

        ' Scratch values shared by every block; each block resets them before use, so nothing
        ' carries over from one block to the next.
        Dim WorkString As String = ""
        Dim WorkPosition As Integer = 0
        Dim WorkLength As Integer = 0

        ' The line count is read once, and every scan below stops by it.
        Dim x As Integer = RawIncidentListBox.Items.Count
        Dim h As Integer = 1

        ' Every shared incident field is cleared first, so a block that fails or finds no marker
        ' leaves an empty value rather than one from the previous report.
        neris_incident_id = String.Empty
        incident_internal_id = String.Empty
        'Incident Identification Variables
        Incident_Number = String.Empty
        LocalIncidentNumber = String.Empty
        incident_code = String.Empty
        incident_create = DateTime.MinValue 'Call Creation
        incident_close = DateTime.MinValue

        myIncidentID = String.Empty
        DuplicateIncident = False
        'LOCATION VARIABLES
        incident_location = String.Empty


        Municipality = String.Empty
        ' County and Country are fixed values here, not parsed from the report.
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


        IncidentCloseReport = String.Empty
        GpsPoint = String.Empty

        Try
            h = 0
            WorkString = ""
            WorkLength = 0
            WorkPosition = 0

            ' Scan pattern used by every block: the first pass rereads item 0, and h ends one past
            ' the matching line; if the label is at item 0 the loop never runs and h stays 0. The
            ' loop also stops once h reaches x - 1 and leaves WorkString on a non-matching line,
            ' so a block that needs the label must test for it again. An empty list makes this
            ' first read throw, which the Catch logs before leaving.
            WorkString = RawIncidentListBox.Items.Item(h)
            Do Until (WorkString.Contains("Unit RunTimes") Or h >= (x - 1))
                WorkString = RawIncidentListBox.Items.Item(h)
                h = h + 1
            Loop
            WorkLength = WorkString.Length

            ' Only reports with a Unit RunTimes section go on. Others are counted in
            ' UnknowSenderCountTextBox, where VB turns the text into a number to add one.
            If Not WorkString.Contains("Unit RunTimes") Then
                LogListBox.Items.Add("This incident is not the close")
                LogListBox.Items.Add("")
                UnknowSenderCountTextBox.Text = UnknowSenderCountTextBox.Text + 1
                Exit Sub
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL UNIT RUNTIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            h = 0
            WorkString = ""
            WorkLength = 0
            WorkPosition = 0

            WorkString = RawIncidentListBox.Items.Item(h)
            WorkString = RawIncidentListBox.Items.Item(h)
            Do Until (WorkString.Contains("Date/Time:") Or h >= (x - 1))
                WorkString = RawIncidentListBox.Items.Item(h)
                h = h + 1
            Loop
            WorkLength = WorkString.Length


            ' Worked example: for "Date/Time: 03/14/24 13:45:22" the last colon is at index 25, so
            ' Mid$ from 21 for 8 returns "13:45:22"; the last slash is at 16, so Mid$ from 12 for
            ' 8 returns "03/14/24". Taking the last colon and slash skips the ones inside the
            ' label.
            If (WorkLength > 10) Then
                If WorkString.Contains(":") Then
                    WorkPosition = WorkString.LastIndexOf(":")
                    Dim incidentTime As String = Trim(Mid$(WorkString, WorkPosition - 4, 8)).Trim
                    If WorkString.Contains("/") Then
                        WorkPosition = WorkString.LastIndexOf("/")
                        Dim incidentDate As String = Trim(Mid$(WorkString, WorkPosition - 4, 8)).Trim
                        Dim incidentDateTime As String = incidentDate & " " & incidentTime
                        ' A string that does not convert throws here; the Catch logs it and
                        ' leaves, so no record is made.
                        incident_create = Convert.ToDateTime(incidentDateTime)
                        ' The close time starts at the creation time, so the later CMPLT scan can
                        ' only move it later.
                        incident_close = incident_create
                    End If
                End If
            End If

        Catch ex As Exception

            LogListBox.Items.Add("ERROR READING INCIDENT CREATION TIME " & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            h = 0
            WorkString = ""
            WorkLength = 0
            WorkPosition = 0

            WorkString = RawIncidentListBox.Items.Item(h)
            Do Until (WorkString.Contains("Incident #:") Or WorkString.Contains("Incident:") Or h >= (x - 1))
                WorkString = RawIncidentListBox.Items.Item(h)
                h = h + 1
            Loop
            ' The agency code is uppercased, but Contains below is case-sensitive, so the report
            ' line must carry the code in capitals.
            Dim workEmsString As String = EmsIDTextBox.Text.ToUpper.Trim
            WorkLength = WorkString.Length

            If (WorkString.Contains(workEmsString)) Then

                ' In a comma-separated list every piece holding the code is read, and the last
                ' such piece decides LocalIncidentNumber.
                If WorkString.Contains(",") Then
                    Dim TempArraystring = Split(WorkString, ",")
                    For Each myRow In TempArraystring
                        If myRow.Contains(workEmsString) Then
                            WorkPosition = myRow.IndexOf(workEmsString)
                            ' IndexOf is zero-based while Mid$ is one-based, so adding 1 starts
                            ' the 10-character window exactly at the code.
                            LocalIncidentNumber = Mid$(myRow, WorkPosition + 1, 10).Trim
                        End If
                    Next


                ElseIf WorkString.Contains(workEmsString) Then

                    WorkPosition = WorkString.IndexOf(workEmsString)
                    LocalIncidentNumber = Mid$(WorkString, WorkPosition + 1, 10).Trim
                End If

            Else


                ' A report without the configured agency code stops here and is never looked up or
                ' inserted.
                LogListBox.Items.Add("INCIDENT DOES NOT CONTAIN AGENCY CODE")
                LogListBox.Items.Add("")
                Exit Sub
            End If


        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try

        Try
            ' Characters 2-3 and 5-10 of LocalIncidentNumber are kept, and the second part is
            ' padded to five digits. Example: "E24-123" gives "24" and "123", then "00123", then
            ' 2400123.
            Dim tempAgency As String = Trim(Mid$(LocalIncidentNumber, 2, 2)).Trim
            Dim tempIncidentNumber As String = Trim(Mid$(LocalIncidentNumber, 5, 6)).Trim
            ' A five-digit part is already the right width, and a six-digit part is left as it is.
            If tempIncidentNumber.Length = 5 Then
                tempIncidentNumber = tempIncidentNumber
            End If
            If tempIncidentNumber.Length = 4 Then
                tempIncidentNumber = "0" & tempIncidentNumber
            End If
            If tempIncidentNumber.Length = 3 Then
                tempIncidentNumber = "00" & tempIncidentNumber
            End If
            If tempIncidentNumber.Length = 2 Then
                tempIncidentNumber = "000" & tempIncidentNumber
            End If
            If tempIncidentNumber.Length = 1 Then
                tempIncidentNumber = "0000" & tempIncidentNumber
            End If

            Dim FormattedIncidentNumber As String = tempAgency & tempIncidentNumber
            ' The joined string has at most eight digits, so it fits CInt; any non-digit character
            ' throws, which is logged, and parsing stops.
            Incident_Number = CInt(FormattedIncidentNumber)
            ' The value of the EmsOffset control is added to the parsed number;
            ' LocalIncidentNumber keeps the raw text.
            Incident_Number = Incident_Number + EmsOffset.Value

        Catch ex As Exception

            LogListBox.Items.Add("ERROR READING LOCAL INCIDENT NUMBER" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Exit Sub
        End Try


        Try

            'Address
            h = 0
            WorkString = ""
            WorkLength = 0
            WorkPosition = 0

            WorkString = RawIncidentListBox.Items.Item(h)
            Do Until (WorkString.Contains("Address:") Or h >= (x - 1))
                WorkString = RawIncidentListBox.Items.Item(h)
                h = h + 1


            Loop
            WorkLength = WorkString.Length

            If WorkLength > 10 AndAlso WorkString.Contains("Address:") Then
                WorkPosition = WorkString.IndexOf("Address:")
                ' Mid$ start WorkPosition + 9 is the first character after the eight-character
                ' "Address:" label, and at most 125 characters are kept.
                WorkString = Trim(Mid$(WorkString, WorkPosition + 9, 125)).Trim

                ' Only the text before the first semicolon, and then before the first comma, is
                ' kept as the street part.
                If WorkString.Contains(";") Then
                    WorkPosition = WorkString.IndexOf(";")
                    WorkString = Trim(Mid$(WorkString, 1, WorkPosition)).Trim
                End If

                If WorkString.Contains(",") Then
                    WorkPosition = WorkString.IndexOf(",")
                    WorkString = Trim(Mid$(WorkString, 1, WorkPosition)).Trim
                End If

                WorkLength = WorkString.Length
                If WorkLength > 4 Then
                    ' Example: "12 MAIN ST APARTMENT 4B" puts "4B" (up to eight characters after
                    ' the word) in UnitValue and leaves "12 MAIN ST". If APARTMENT starts the
                    ' text, the length passed to Mid$ is negative, which throws and is logged as
                    ' an address error.
                    If WorkString.Contains("APARTMENT") Then
                        WorkPosition = WorkString.IndexOf("APARTMENT")
                        UnitPrefix = "APARTMENT"
                        UnitValue = Trim(Mid$(WorkString, WorkPosition + 10, 8)).Trim
                        WorkString = Mid$(WorkString, 1, WorkPosition - 1).Trim
                    End If
                End If

                ' Text with "&" is read as an intersection: the first part becomes StreetName and
                ' the second CrossStreet; any further parts are ignored.
                If WorkString.Contains("&") Then
                    Dim addressArray() = WorkString.Split("&")
                    StreetName = Trim(addressArray(0))
                    CrossStreet = Trim(addressArray(1))
                    StreetNumber = ""
                    incident_location = "INTERSECTION"

                Else
                    ' The first space splits number from name. With no space, IndexOf gives -1,
                    ' which is clamped to 0, so StreetNumber is empty and StreetName gets the
                    ' whole text.
                    WorkPosition = WorkString.IndexOf(" ")
                    StreetNumber = Trim(Mid$(WorkString, 1, Math.Max(WorkPosition, 0))).Trim
                    StreetName = Trim(Mid$(WorkString, Math.Max(WorkPosition, 0) + 1, 50)).Trim
                    CrossStreet = ""
                    incident_location = "ADDRESS"
                    ' Examples: "123 OAK ST" keeps number 123. "12A OAK ST" has a digit but is not
                    ' numeric, so the number is dropped and "OAK ST" stays. "OLD MILL RD" has no
                    ' digit, so the full text is put back as the name.
                    If IsNumeric(StreetNumber) = False Then
                        If Not StreetNumber Like "*#*" Then StreetName = Trim(Mid$(WorkString, 1, 50)).Trim
                        StreetNumber = ""
                    End If
                End If


                'for the rest
                If (Mid$(StreetName, 1, 2)).Contains("N ") Then
                    StreetPrefix = "N"
                    StreetName = Mid$(StreetName, 3).Trim
                End If
                If (Mid$(StreetName, 1, 2)).Contains("S ") Then
                    StreetPrefix = "S"
                    StreetName = Mid$(StreetName, 3).Trim
                End If
                If (Mid$(StreetName, 1, 2)).Contains("E ") Then
                    StreetPrefix = "E"
                    StreetName = Mid$(StreetName, 3).Trim
                End If
                If (Mid$(StreetName, 1, 2)).Contains("W ") Then
                    StreetPrefix = "W"
                    StreetName = Mid$(StreetName, 3).Trim
                End If
                If (Mid$(StreetName, 1, 3)).Contains("NE ") Then
                    StreetPrefix = "NE"
                    StreetName = Mid$(StreetName, 4).Trim
                End If
                If (Mid$(StreetName, 1, 3)).Contains("NW ") Then
                    StreetPrefix = "NW"
                    StreetName = Mid$(StreetName, 4).Trim
                End If
                If (Mid$(StreetName, 1, 3)).Contains("SE ") Then
                    StreetPrefix = "SE"
                    StreetName = Mid$(StreetName, 4).Trim
                End If
                If (Mid$(StreetName, 1, 3)).Contains("SW ") Then
                    StreetPrefix = "SW"
                    StreetName = Mid$(StreetName, 4).Trim
                End If

                ' WorkLength is not refreshed between these checks. After one suffix is removed,
                ' the later windows start past the shorter end and read nothing, so at most one
                ' suffix is taken. Example: "MAIN ST NE" ends in " NE", giving suffix NE and name
                ' "MAIN ST".
                WorkLength = StreetName.Length
                If WorkLength >= 4 Then
                    If (Mid$(StreetName, WorkLength - 2, 3)).Contains(" NE") Then
                        StreetSuffix = "NE"
                        StreetName = (Mid$(StreetName, 1, WorkLength - 3)).Trim
                    End If
                    If (Mid$(StreetName, WorkLength - 2, 3)).Contains(" NW") Then
                        StreetSuffix = "NW"
                        StreetName = (Mid$(StreetName, 1, WorkLength - 3)).Trim
                    End If
                    If (Mid$(StreetName, WorkLength - 2, 3)).Contains(" SE") Then
                        StreetSuffix = "SE"
                        StreetName = (Mid$(StreetName, 1, WorkLength - 3)).Trim
                    End If
                    If (Mid$(StreetName, WorkLength - 2, 3)).Contains(" SW") Then
                        StreetSuffix = "SW"
                        StreetName = (Mid$(StreetName, 1, WorkLength - 3)).Trim
                    End If
                    If (Mid$(StreetName, WorkLength - 1, 2)).Contains(" N") Then
                        StreetSuffix = "N"
                        StreetName = (Mid$(StreetName, 1, WorkLength - 2)).Trim
                    End If
                    If (Mid$(StreetName, WorkLength - 1, 2)).Contains(" S") Then
                        StreetSuffix = "S"
                        StreetName = (Mid$(StreetName, 1, WorkLength - 2)).Trim
                    End If
                    If (Mid$(StreetName, WorkLength - 1, 2)).Contains(" E") Then
                        StreetSuffix = "E"
                        StreetName = (Mid$(StreetName, 1, WorkLength - 2)).Trim
                    End If
                    If (Mid$(StreetName, WorkLength - 1, 2)).Contains(" W") Then
                        StreetSuffix = "W"
                        StreetName = (Mid$(StreetName, 1, WorkLength - 2)).Trim
                    End If

                    WorkLength = StreetName.Length
                    If WorkLength >= 4 Then

                        'this will get the 1 charater street types
                        'loking for a speca before the last character. 
                        If (Mid$(StreetName, WorkLength - 2, 1)).Contains(" ") Then
                            StreetType = (Mid$(StreetName, WorkLength - 1, 2)).Trim
                            ' A numeric tail such as "ROUTE 30" leaves the name whole; the type
                            ' "30" is blanked just below.
                            If IsNumeric(StreetType) = False Then
                                StreetName = (Mid$(StreetName, 1, WorkLength - 3)).Trim()
                            End If

                        ElseIf (Mid$(StreetName, WorkLength - 3, 1)).Contains(" ") Then
                            StreetType = (Mid$(StreetName, WorkLength - 2, 3)).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = (Mid$(StreetName, 1, WorkLength - 4)).Trim()
                            End If

                        ElseIf WorkLength >= 5 AndAlso (Mid$(StreetName, WorkLength - 4, 1)).Contains(" ") Then
                            StreetType = (Mid$(StreetName, WorkLength - 3, 4)).Trim
                            If IsNumeric(StreetType) = False Then
                                StreetName = (Mid$(StreetName, 1, WorkLength - 5)).Trim()
                            End If

                        End If

                    End If
                End If

                ' Runs even when the type block was skipped; a name under four characters or
                ' without a space near its end leaves StreetType empty.
                If IsNumeric(StreetType) Then
                    StreetType = ""

                End If

            End If
        Catch ex As Exception
            ' Unlike the earlier blocks, an address error does not stop parsing; the fields set so
            ' far are kept and the lookups still run.
            LogListBox.Items.Add("ERROR READING INCIDENT ADDRESS" & vbCr & ex.Message)
            LogListBox.Items.Add("")

        End Try

        Try

            h = 0
            WorkString = ""
            WorkLength = 0
            WorkPosition = 0

            WorkString = RawIncidentListBox.Items.Item(h)
            Do Until (WorkString.Contains("City:") Or h >= (x - 1))
                WorkString = RawIncidentListBox.Items.Item(h)
                h = h + 1
            Loop
            WorkLength = WorkString.Length

            ' The first colon on the line is used: Mid$ from WorkPosition + 2 starts just after it
            ' and keeps at most 20 characters.
            If WorkLength > 8 AndAlso WorkString.Contains("City:") Then
                WorkPosition = WorkString.IndexOf(":")
                Municipality = Trim(Mid$(WorkString, WorkPosition + 2, 20)).Trim
            End If


        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING MANICIPALITY" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

        Try
            h = 0
            WorkString = ""
            WorkLength = 0
            WorkPosition = 0

            WorkString = RawIncidentListBox.Items.Item(h)
            Do Until (WorkString.Contains("Nature Description:") Or h >= (x - 1))
                WorkString = RawIncidentListBox.Items.Item(h)
                h = h + 1
            Loop
            WorkLength = WorkString.Length

            ' Up to 50 characters after the first colon of the found line become the description.
            If WorkLength > 10 Then
                WorkPosition = WorkString.IndexOf(":")
                Description = Trim(Mid$(WorkString, WorkPosition + 2, 50)).Trim
            End If

        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT DESCRIPTION" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try


        Try
            ' Units are listed comma-separated in EmsApparatusTextBox and are matched only within
            ' the first 40 characters of each run-time line.
            Dim arrFireApparatus() = Split(EmsApparatusTextBox.Text, ",")

            h = 0
            WorkString = ""
            WorkLength = 0
            WorkPosition = 0

            WorkString = RawIncidentListBox.Items.Item(h)
            Do Until (WorkString.Contains("Unit RunTimes") Or h >= (x - 1))
                WorkString = RawIncidentListBox.Items.Item(h)
                h = h + 1
            Loop


            ' StationDispatch is seeded with the current close time; the dispatch block below
            ' relies on this seed.
            StationDispatch = incident_close
            Do Until (h >= x)
                WorkString = RawIncidentListBox.Items.Item(h)
                WorkString = Mid$(WorkString, 1, 40)
                For Each arrString As String In arrFireApparatus
                    arrString = arrString.Trim
                    ' A unit must start the line (first 40 characters only) and the line must show
                    ' CMPLT. An empty list entry, such as from a trailing comma, is skipped.
                    If arrString = "" Then Continue For
                    If LineStartsWithUnit(WorkString, arrString) And WorkString.Contains("CMPLT") Then

                        WorkLength = WorkString.Length
                        If WorkLength > 10 Then
                            If WorkString.Contains(":") Then
                                ' Both windows are nine characters and start one place off, so
                                ' Trim removes a bordering space. Example: for "03/14/24
                                ' 14:10:05", the last colon gives "14:10:05" plus one trailing
                                ' character, and the first slash gives " 03/14/24".
                                WorkPosition = WorkString.LastIndexOf(":")
                                Dim incidentTime As String = Trim(Mid$(WorkString, WorkPosition - 4, 9)).Trim
                                If WorkString.Contains("/") Then
                                    WorkPosition = WorkString.IndexOf("/")
                                    Dim incidentDate As String = Trim(Mid$(WorkString, WorkPosition - 2, 9)).Trim
                                    Dim incidentDateTime As String = incidentDate & " " & incidentTime
                                    Dim tempDateTime As DateTime = Convert.ToDateTime(incidentDateTime)

                                    ' Only a later CMPLT time raises incident_close, so after the
                                    ' scan it holds the latest completion among the listed units.
                                    If incident_close < tempDateTime Then
                                        incident_close = tempDateTime

                                    End If
                                    StationDispatch = incident_close

                                End If
                            End If


                        End If
                    End If
                Next

                h = h + 1
            Loop


        Catch ex As Exception

            ' A bad date on any matching line throws out of the whole scan; the latest time found
            ' before that line is kept.
            LogListBox.Items.Add(Now & "  ERROR READING INCIDENT CLOSE TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")

        End Try


        Try
            Dim arrFireApparatus() = Split(EmsApparatusTextBox.Text, ",")

            h = 0
            WorkString = ""
            WorkLength = 0
            WorkPosition = 0

            WorkString = RawIncidentListBox.Items.Item(h)
            Do Until (WorkString.Contains("Unit RunTimes") Or h >= (x - 1))
                WorkString = RawIncidentListBox.Items.Item(h)
                h = h + 1
            Loop


            Do Until (h >= x)
                WorkString = RawIncidentListBox.Items.Item(h)
                WorkString = Mid$(WorkString, 1, 40)
                For Each arrString As String In arrFireApparatus
                    arrString = arrString.Trim
                    If arrString = "" Then Continue For

                    ' Assignment lines are matched with LineHasUnit, unlike the LineStartsWithUnit
                    ' test used for CMPLT lines above.
                    If LineHasUnit(WorkString, arrString) And WorkString.Contains("ASSGN") Then
                        WorkLength = WorkString.Length
                        If WorkLength > 10 Then
                            If WorkString.Contains(":") Then
                                ' Here the first colon is used: the time window starts one
                                ' character before the hour, and Trim removes that leading space.
                                WorkPosition = WorkString.IndexOf(":")
                                Dim incidentTime As String = Trim(Mid$(WorkString, WorkPosition - 2, 9)).Trim
                                If WorkString.Contains("/") Then
                                    WorkPosition = WorkString.IndexOf("/")
                                    Dim incidentDate As String = Trim(Mid$(WorkString, WorkPosition - 2, 9)).Trim
                                    Dim incidentDateTime As String = incidentDate & " " & incidentTime
                                    Dim tempDateTime As DateTime = Convert.ToDateTime(incidentDateTime)

                                    ' Only an earlier ASSGN time lowers StationDispatch. The
                                    ' result is the earliest assignment among the listed units, or
                                    ' the close time if no assignment is earlier.
                                    If tempDateTime < StationDispatch Then
                                        StationDispatch = tempDateTime

                                    End If
                                End If
                            End If

                        End If
                    End If
                Next

                h = h + 1
            Loop


        Catch ex As Exception

            LogListBox.Items.Add(Now & "  ERROR READING DISPATCH TIME" & vbCr & ex.Message)
            LogListBox.Items.Add("")


        End Try


        Try

            h = 0
            WorkString = ""
            WorkLength = 0
            WorkPosition = 0

            WorkString = RawIncidentListBox.Items.Item(h)
            ' Joins every line of the report, each trimmed, with CR LF, so the full report text is
            ' stored with the incident.
            Do Until (h >= x)
                WorkString = RawIncidentListBox.Items.Item(h)
                IncidentCloseReport = IncidentCloseReport & Trim(WorkString) & Chr(13) & Chr(10)
                h = h + 1
            Loop


        Catch ex As Exception
            LogListBox.Items.Add("ERROR READING INCIDENT NOTES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
        End Try

        ' These calls run only when none of the early exits above were taken; the lookups must
        ' fill State, ZipCode and StreetType, and CheckForDuplicatesEMS must set
        ' DuplicateIncident, before InsertNewIncidentEMS runs.
        LookupMunicipalityEMS()
        LookupStreetTypeEMS()
        PopulateIncidentListBoxEMS()
        CheckForDuplicatesEMS()
        InsertNewIncidentEMS()

    End Sub

    ''' <summary>
    ''' Fills State and Municipality from City_ZipCodeList by customer and ZIP code, or falls back
    ''' to the city lookup; any error is swallowed, leaving the parsed values in place.
    ''' </summary>
    Private Sub LookupMunicipalityEMS()


        Try
            ' When called from ParseEmsIncident, ZipCode has just been cleared and the parser
            ' never sets it, so the city-based fallback below is the branch taken.
            If ZipCode.Length = 5 Then

                Dim ConnectionString As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                ConnectionString.Open()


                Dim sqlLookupMunicipalityString As String
                sqlLookupMunicipalityString = "SELECT State, City FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND City_ZipCodeList.ZipCode = @ZipCode"

                Dim sqlLookupMunicipalityCommand As New MySqlCommand(sqlLookupMunicipalityString, ConnectionString)
                sqlLookupMunicipalityCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
                sqlLookupMunicipalityCommand.Parameters.AddWithValue("@ZipCode", ZipCode)
                ' CloseConnection makes closing the reader also close its connection.
                Dim sqlLookupMunicipalityDataReader As MySqlDataReader = sqlLookupMunicipalityCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If sqlLookupMunicipalityDataReader.HasRows Then
                    ' If several rows match, the last row read decides State and Municipality.
                    While sqlLookupMunicipalityDataReader.Read()
                        State = sqlLookupMunicipalityDataReader("State").ToString
                        Municipality = (sqlLookupMunicipalityDataReader("City").ToString).ToUpper
                    End While
                Else
                    ' The fallback opens its own connection, so it can run while this reader is
                    ' still open.
                    LookupZipCodeEMS()

                End If

                sqlLookupMunicipalityDataReader.Close()
                ConnectionString.Close()
                sqlLookupMunicipalityCommand.Dispose()
                ConnectionString.Dispose()

            Else
                LookupZipCodeEMS()
            End If

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Looks up State and ZipCode from the parsed city name for this customer; a name shorter than
    ''' two characters is not looked up, and errors are swallowed.
    ''' </summary>
    Private Sub LookupZipCodeEMS()
        Try
            If Municipality.Length >= 2 Then
                Dim ConnectionString As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                ConnectionString.Open()

                Dim sqlLookupMunicipalityString As String
                ' LCASE on the column and ToLower on the parameter make the city match
                ' case-insensitive.
                sqlLookupMunicipalityString = "SELECT State, ZipCode FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID AND LCASE(City_ZipCodeList.City) = @City"

                Dim sqlLookupMunicipalityCommand As New MySqlCommand(sqlLookupMunicipalityString, ConnectionString)
                sqlLookupMunicipalityCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
                sqlLookupMunicipalityCommand.Parameters.AddWithValue("@City", Municipality.ToLower)
                Dim sqlLookupMunicipalityDataReader As MySqlDataReader = sqlLookupMunicipalityCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If sqlLookupMunicipalityDataReader.HasRows Then
                    ' A city with several ZIP codes ends with the last row's ZIP code and state.
                    While sqlLookupMunicipalityDataReader.Read()
                        State = sqlLookupMunicipalityDataReader("State").ToString
                        ZipCode = sqlLookupMunicipalityDataReader("ZipCode").ToString

                    End While

                End If

                sqlLookupMunicipalityDataReader.Close()
                ConnectionString.Close()
                sqlLookupMunicipalityCommand.Dispose()
                ConnectionString.Dispose()

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Replaces the parsed street type with its long form from StreetTypeList, or blanks it when no
    ''' row matches.
    ''' </summary>
    Private Sub LookupStreetTypeEMS()

        'Lookup street type.  It normally comes in as the short version and we need the long version


        Try
            ' One-character types skip the lookup and are kept as parsed.
            If StreetType.Length >= 2 Then
                'Replace the short form with the longform

                Dim ConnectionString As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                ConnectionString.Open()

                Dim sqlLookupStreettypeString As String
                ' Matches either the short or the long form in upper case, so a type that is
                ' already in long form maps to itself; the query is not filtered by customer.
                sqlLookupStreettypeString = "SELECT LongStreetType FROM StreetTypeList 
                                     WHERE  UCASE(StreetTypeList.ShortStreetType) = @StreetType OR UCASE(StreetTypeList.LongStreetType) = @StreetType"
                Dim sqlLookupStreettypeCommand As New MySqlCommand(sqlLookupStreettypeString, ConnectionString)
                sqlLookupStreettypeCommand.Parameters.AddWithValue("@StreetType", StreetType.ToUpper)
                Dim sqlLookupStreettypeDataReader As MySqlDataReader = sqlLookupStreettypeCommand.ExecuteReader(CommandBehavior.CloseConnection)
                If sqlLookupStreettypeDataReader.HasRows Then
                    While sqlLookupStreettypeDataReader.Read()
                        StreetType = sqlLookupStreettypeDataReader("LongStreetType").ToString

                    End While
                Else
                    ' An unknown type is cleared rather than kept.
                    StreetType = ""
                End If
                sqlLookupStreettypeDataReader.Close()

                ConnectionString.Close()
                sqlLookupStreettypeCommand.Dispose()
                ConnectionString.Dispose()

            End If
        Catch ex As Exception

            ' The error box is modal, so the import waits until it is dismissed.
            MessageBox.Show(ex.Message, "Error Looking up StreetType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Sets DuplicateIncident when this customer already has an incident with the same
    ''' LocalIncidentNumber.
    ''' </summary>
    Private Sub CheckForDuplicatesEMS()
        Try
            'This will make sure that there are no repeated uploads.  
            'It looks for any incident number that have already been uploaded
            Dim ConnectionString As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ConnectionString.Open()
            Dim sqlDuplicateIncidentString As String
            ' The match uses the raw LocalIncidentNumber text, not the offset Incident_Number.
            sqlDuplicateIncidentString = "SELECT incidentid  FROM NERIS_core_mod_incident WHERE LocalIncidentNumber = @LocalIncidentNumber AND Customers_CustomerID = @CustomerID"
            Dim sqlDuplicateIncidentCommand As New MySqlCommand(sqlDuplicateIncidentString, ConnectionString)
            sqlDuplicateIncidentCommand.Parameters.AddWithValue("@LocalIncidentNumber", LocalIncidentNumber)
            sqlDuplicateIncidentCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim sqlDuplicateReportDataReader As MySqlDataReader = sqlDuplicateIncidentCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If sqlDuplicateReportDataReader.HasRows Then
                DuplicateIncident = True
            Else
                DuplicateIncident = False
            End If

            ConnectionString.Close()
            sqlDuplicateIncidentCommand.Dispose()
            ConnectionString.Dispose()

        Catch ex As Exception
            ' A failed check marks the store as failed and reports the incident as a duplicate.
            IncidentStoreFailed = True
            DuplicateIncident = True

            MessageBox.Show(ex.Message, "Error Checking for Duplicate Incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

#End Region


End Class
