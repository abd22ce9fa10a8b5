' Turns an already-parsed EMS dispatch incident, held in form-level fields, into MySQL rows and
' shows it in the form's list boxes. InsertNewIncidentEMS writes the base incident row and calls
' GetIncidentIDEMS. GetIncidentIDEMS reads the new row's IncidentID into myIncidentID, then calls
' InsertIncidentLocationEMS and ReadUnitTimesEMS in that order, so both depend on that ID.
' ReadUnitTimesEMS scans RawIncidentListBox for the status entries of each unit named in
' EmsApparatusTextBox and fills shared time fields. It then calls InsertUnitResponceTimesEMS for
' each unit, which reads those same fields. The remaining handlers save fire-station data, swap
' buttons, start a parse and refresh other incident forms when this one closes.
Imports System.Data
Imports System.Math
Imports MailBee.Mime
Imports Newtonsoft.Json
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Partial Public Class frmIxnoto_Importer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes the current incident fields to IncidentListBox as labeled entries between blank
    ''' separators, then notes the read in LogListBox. Values are joined with &amp;, so a string
    ''' field holding Nothing shows as a bare label. Any exception ends the listing where it
    ''' occurred, with no message.
    ''' </summary>
    Private Sub PopulateIncidentListBoxEMS()
        Try

            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Incident Number: " & Incident_Number)
            IncidentListBox.Items.Add("Local Incident Number: " & LocalIncidentNumber)
            IncidentListBox.Items.Add("Incident Created: " & incident_create)
            IncidentListBox.Items.Add("Incident Closed: " & incident_close)
            IncidentListBox.Items.Add("Dispatch Description: " & Description)
            IncidentListBox.Items.Add("Site Name: " & Site1)
            IncidentListBox.Items.Add("Street Number: " & StreetNumber)
            IncidentListBox.Items.Add("Street PreFix: " & StreetPrefix)
            IncidentListBox.Items.Add("Street Name: " & StreetName)
            IncidentListBox.Items.Add("Street Type: " & StreetType)
            IncidentListBox.Items.Add("Street Suffix: " & StreetSuffix)
            IncidentListBox.Items.Add("CrossStreet: " & CrossStreet)
            IncidentListBox.Items.Add("Municipality: " & Municipality)
            IncidentListBox.Items.Add("Zip Code: " & ZipCode)
            IncidentListBox.Items.Add("State: " & State)
            IncidentListBox.Items.Add("County: " & County)
            IncidentListBox.Items.Add("Country: " & Country)
            IncidentListBox.Items.Add("GPS Point: " & GpsPoint)
            IncidentListBox.Items.Add("")

            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Read from mail")


            IncidentListBox.Refresh()

        Catch

        End Try

    End Sub
    Private Sub InsertNewIncidentEMS()
        Try
            ' When DuplicateIncident is set, nothing is written. The ID lookup, location insert
            ' and unit inserts that follow the insert are skipped as well.
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Using connMySql As New MySqlConnection(MysqlDatabaseConnectionString)

            Dim MySqlString As String
            ' ImportedFromDispatch is always stored as true for rows made here. IncidentID is not
            ' supplied; GetIncidentIDEMS reads it back afterwards by customer and local incident
            ' number.
            MySqlString = ("INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)")
            Dim commandMysql As New MySqlCommand(MySqlString, connMySql)
            commandMysql.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            commandMysql.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            commandMysql.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            commandMysql.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            commandMysql.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
            commandMysql.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            commandMysql.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            commandMysql.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            commandMysql.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint
            connMySql.Open()
            commandMysql.ExecuteNonQuery()
            connMySql.Close()
            End Using
            ' This success entry is logged as soon as the insert returns, before the ID lookup.
            ' Failures in the later steps are reported to IncidentListBox by their own handlers.
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")

            ' Reached only when the insert did not throw, so the lookup can find the row just
            ' written.
            GetIncidentIDEMS()

        Catch ex As Exception
            ' IncidentStoreFailed is set only for failures in this method. Errors inside
            ' GetIncidentIDEMS and the methods it calls are caught there and never reach this
            ' handler.
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub GetIncidentIDEMS()
        Try
            ' Cleared first so that a lookup finding no row leaves myIncidentID empty rather than
            ' holding the previous incident's ID. The location and unit inserts still run
            ' afterwards and carry that empty value.
            myIncidentID = String.Empty
            Dim connMySql As New MySqlConnection(MysqlDatabaseConnectionString)
            connMySql.Open()
            Dim MySqlString As String

            MySqlString = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @Customers_CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"
            Dim commandMysql As New MySqlCommand(MySqlString, connMySql)
            commandMysql.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            commandMysql.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            ' CloseConnection closes the connection when the reader is closed. If several rows
            ' share the customer and local number, the loop keeps the IncidentID of the last row
            ' read.
            Dim readerMysql As MySqlDataReader = commandMysql.ExecuteReader(CommandBehavior.CloseConnection)
            If readerMysql.HasRows Then
                While readerMysql.Read
                    myIncidentID = readerMysql("IncidentID").ToString
                End While
            End If
            readerMysql.Close()
            connMySql.Close()
            commandMysql.Dispose()
            connMySql.Dispose()

            ' Order matters here. Both calls read the myIncidentID set above, and ReadUnitTimesEMS
            ' then triggers one unit insert per qualifying unit.
            InsertIncidentLocationEMS()
            ReadUnitTimesEMS()

            ' Both called methods catch their own errors, so this entry is added whenever the
            ' lookup itself succeeded.
            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try
    End Sub
    Private Sub InsertIncidentLocationEMS()
        Try
            ' VB treats Nothing as equal to an empty string, so this test also holds for a field
            ' that is already Nothing. The shared field itself is changed, so later readers also
            ' see Nothing instead of an empty string.
            If StreetNumber = "" Then StreetNumber = Nothing
            Using connMysql As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim MySqlString As String

            ' The VALUES entries pair with the columns by position, so several parameter names
            ' differ from their columns. @StreetSuffix fills an_suffix, @StreetType fills
            ' sn_post_type and @Municipality fills csop_postal_comm. @UnitType carries UnitPrefix
            ' into nl_unit_pre_type, and @Location carries incident_location into
            ' nl_additional_info.
            MySqlString =
                ("INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, " &
                 "an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, " &
                 "csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, " &
                 "nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, " &
                 "nl_additional_info, nl_structure, cross_street) " &
                 "VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, " &
                 "@StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, " &
                 "@UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)")
            Dim MySqlcommand As New MySqlCommand(MySqlString, connMysql)
            MySqlcommand.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            MySqlcommand.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            MySqlcommand.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            MySqlcommand.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            MySqlcommand.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            MySqlcommand.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            MySqlcommand.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            MySqlcommand.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            MySqlcommand.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            MySqlcommand.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            MySqlcommand.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            MySqlcommand.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            MySqlcommand.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            MySqlcommand.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            MySqlcommand.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            MySqlcommand.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            MySqlcommand.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            MySqlcommand.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            MySqlcommand.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            MySqlcommand.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            MySqlcommand.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            MySqlcommand.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet
            connMysql.Open()
            MySqlcommand.ExecuteNonQuery()
            connMysql.Close()
            End Using

        Catch ex As Exception
            ' A failure here is only reported. GetIncidentIDEMS still goes on to read and store
            ' unit times.
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    ''' <summary>
    ''' Every shared unit field is reset first, so values left from a previous incident cannot reach
    ''' the inserts. ResponseMode and UnitTransportMode are fixed at EMERGENT for every row written
    ''' from here.
    ''' </summary>
    Private Sub ReadUnitTimesEMS()
        Dim UnitLine As String = ""
        Dim k As Integer = 0
        Dim Loopto As Integer = RawIncidentListBox.Items.Count
        Dim i As Integer = 1 'start index of listbox
        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty
        ResponseMode = "EMERGENT"
        UnitTransportMode = "EMERGENT"
        UnitDispatch = Nothing
        UnitEnroute = Nothing
        UnitOnscene = Nothing
        UnitClear = Nothing
        UnitStaging = Nothing
        UnitCanceled = Nothing
        at_patient = Nothing
        enroute_to_hospital = Nothing
        arrived_at_hospital = Nothing
        transfer_to_agency = Nothing
        transfer_to_facility = Nothing
        hospital_cleared = Nothing
        hospital_destination = String.Empty

        Try
            ' Scans for the first entry containing Unit RunTimes. Item 0 is read before the loop
            ' and again on its first pass, so a marker at index 5 ends the loop with i = 6, the
            ' entry after the marker. A marker at index 0 skips the loop and leaves i at 0. With
            ' no marker, i stops at Loopto - 1, the last entry. An empty list makes the read of
            ' item 0 throw into the outer handler.
            i = 0
            UnitLine = ""
            k = 0
            UnitLine = RawIncidentListBox.Items(i)
            Do While UnitLine.Contains("Unit RunTimes") = False And i < Loopto - 1

                UnitLine = RawIncidentListBox.Items(i)
                i = i + 1
            Loop

            ' Each unit's scan restarts from here, so the same block of entries is searched once
            ' per unit.
            Dim FirstUnit As Integer = i

            ' One pass is made per non-empty comma-separated entry, each trimmed. The unit list comes from
            ' the text box, not from the mail.
            Dim UnitIDarray As String() = Split(EmsApparatusTextBox.Text, ",")

            For Each UnitName As String In UnitIDarray

                UnitName = UnitName.Trim
                If UnitName = "" Then Continue For
                UnitID = UnitName
                i = FirstUnit
                ' Dispatch for every unit is the time held in StationDispatch. All other times
                ' start empty for each unit, so one unit's times never carry into the next.
                UnitDispatch = StationDispatch
                UnitEnroute = Nothing
                UnitOnscene = Nothing
                UnitClear = Nothing
                UnitStaging = Nothing
                UnitCanceled = Nothing
                at_patient = Nothing
                enroute_to_hospital = Nothing
                arrived_at_hospital = Nothing
                transfer_to_agency = Nothing
                transfer_to_facility = Nothing
                hospital_cleared = Nothing

                ' Scans from FirstUnit to the end of the list, not just to the end of the
                ' run-times block, and examines only the first 40 characters of each entry. One
                ' entry can set a field, and a later matching entry overwrites it, so the last
                ' occurrence of each status wins.
                Do While i < Loopto
                    UnitLine = RawIncidentListBox.Items(i)
                    UnitLine = Mid(UnitLine, 1, 40)
                    Try
                    ' ENRTH also contains ENRT, so it is excluded here and handled below as en
                    ' route to hospital; ARRVDH is excluded from ARRVD the same way. VB's And
                    ' evaluates every operand, so LineHasUnit is called even when another test
                    ' fails.
                    If LineHasUnit(UnitLine, UnitName) And UnitLine.Contains("ENRT") And UnitLine.Contains("ENRTH") = False And UnitLine.Length > 10 Then
                        If UnitLine.Contains(":") Then
                            k = UnitLine.IndexOf(":")
                            ' The colon index is zero-based but Mid is one-based, so this takes
                            ' nine characters starting three before the first colon. In "...
                            ' 03/14/24 08:15:42" that is " 08:15:42", trimmed to "08:15:42". A
                            ' colon in the first three characters gives a start below 1, so Mid
                            ' throws and the catch below skips only this line.
                            Dim TimeHHMM As String = Trim(Mid(UnitLine, k - 2, 9)).Trim
                            If UnitLine.Contains("/") Then
                                k = UnitLine.IndexOf(("/"))
                                ' The date is cut the same way around the first slash. In "
                                ' 03/14/24" the start falls three characters before that slash,
                                ' giving "03/14/24". This is joined to the time and parsed by
                                ' Convert.ToDateTime under the current culture. An entry with a
                                ' colon but no slash sets nothing.
                                Dim Datestr As String = Trim(Mid(UnitLine, k - 2, 9)).Trim & " " & TimeHHMM
                                UnitEnroute = Convert.ToDateTime(Datestr)
                            End If

                        End If
                    End If
                    If LineHasUnit(UnitLine, UnitName) And UnitLine.Contains("ARRVD") And UnitLine.Contains("ARRVDH") = False And UnitLine.Length > 10 Then
                        If UnitLine.Contains(":") Then
                            k = UnitLine.IndexOf(":")
                            Dim TimeHHMM As String = Trim(Mid(UnitLine, k - 2, 9)).Trim
                            If UnitLine.Contains("/") Then
                                k = UnitLine.IndexOf(("/"))
                                Dim Datestr As String = Trim(Mid(UnitLine, k - 2, 9)).Trim & " " & TimeHHMM
                                UnitOnscene = Convert.ToDateTime(Datestr)
                            End If

                        End If
                    End If
                    ' CMPLT has no exclusion, so any entry for the unit that contains it sets the
                    ' clear time.
                    If LineHasUnit(UnitLine, UnitName) And UnitLine.Contains("CMPLT") And UnitLine.Length > 10 Then
                        If UnitLine.Contains(":") Then
                            k = UnitLine.IndexOf(":")
                            Dim TimeHHMM As String = Trim(Mid(UnitLine, k - 2, 9)).Trim
                            If UnitLine.Contains("/") Then
                                k = UnitLine.IndexOf(("/"))
                                Dim Datestr As String = Trim(Mid(UnitLine, k - 2, 9)).Trim & " " & TimeHHMM
                                UnitClear = Convert.ToDateTime(Datestr)
                            End If

                        End If
                    End If
                    If LineHasUnit(UnitLine, UnitName) And UnitLine.Contains("ENRTH") And UnitLine.Length > 10 Then
                        If UnitLine.Contains(":") Then
                            k = UnitLine.IndexOf(":")
                            Dim TimeHHMM As String = Trim(Mid(UnitLine, k - 2, 9)).Trim
                            If UnitLine.Contains("/") Then
                                k = UnitLine.IndexOf(("/"))
                                Dim Datestr As String = Trim(Mid(UnitLine, k - 2, 9)).Trim & " " & TimeHHMM
                                enroute_to_hospital = Convert.ToDateTime(Datestr)
                            End If

                        End If
                    End If
                    ' Arrival at hospital accepts either the ARVDH or the ARRVDH spelling.
                    If LineHasUnit(UnitLine, UnitName) And (UnitLine.Contains("ARVDH") Or UnitLine.Contains("ARRVDH")) And UnitLine.Length > 10 Then
                        If UnitLine.Contains(":") Then
                            k = UnitLine.IndexOf(":")
                            Dim TimeHHMM As String = Trim(Mid(UnitLine, k - 2, 9)).Trim
                            If UnitLine.Contains("/") Then
                                k = UnitLine.IndexOf(("/"))
                                Dim Datestr As String = Trim(Mid(UnitLine, k - 2, 9)).Trim & " " & TimeHHMM
                                arrived_at_hospital = Convert.ToDateTime(Datestr)
                            End If

                        End If
                    End If
                    Catch ex As Exception
                        ' A bad entry is logged and skipped. The scan continues with the next
                        ' entry because i is advanced after this block.
                        LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
                    End Try

                    i = i + 1
                Loop

                ' A DateTime set to Nothing holds DateTime.MinValue, so this keeps only units with
                ' an en-route or on-scene time. A unit with only a clear or hospital time writes
                ' no row.
                If UnitEnroute <> Nothing Or UnitOnscene <> Nothing Then
                    InsertUnitResponceTimesEMS()
                End If

            Next

        Catch ex As Exception
            ' An error outside the per-entry handler ends the unit loop, so units after the
            ' failing one are not stored.
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & vbCr & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    ''' <summary>
    ''' Writes one NERIS_mod_unit_response row from the shared unit fields as ReadUnitTimesEMS left
    ''' them. It must therefore run right after those fields are filled for a single unit, with
    ''' myIncidentID already looked up.
    ''' </summary>
    Private Sub InsertUnitResponceTimesEMS()

        Try
            ' This local holds Nothing, and it is the value bound for every time that is left
            ' empty below.
            Dim DbNull As Object = Nothing

            Using connMySql As New MySqlConnection(MysqlDatabaseConnectionString)
            If connMySql.State = ConnectionState.Open Then
                connMySql.Close()
            End If
            Dim MySqlString As String
            MySqlString = ("INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, " &
                "unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, " &
                "time_dispatch, time_enroute_to_scene, time_on_scene, " &
                "time_unit_clear, time_staging, time_canceled_enroute,  " &
                "time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, " &
                "time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel)" &
                 " VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, " &
                    "@hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, " &
                    "@UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, " &
                    "@transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)")
            Dim commandMysql As New MySqlCommand(MySqlString, connMySql)
            commandMysql.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            commandMysql.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID
            commandMysql.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            commandMysql.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID
            commandMysql.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            commandMysql.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode
            commandMysql.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            ' Each time equal to Nothing (DateTime.MinValue) is bound as the Nothing local instead
            ' of the minimum date. Any time that was set is passed through unchanged.
            If UnitDispatch = Nothing Then commandMysql.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            If UnitEnroute = Nothing Then commandMysql.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            If UnitOnscene = Nothing Then commandMysql.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            If UnitClear = Nothing Then commandMysql.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            If UnitStaging = Nothing Then commandMysql.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            If UnitCanceled = Nothing Then commandMysql.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled
            If at_patient = Nothing Then commandMysql.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            If enroute_to_hospital = Nothing Then commandMysql.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            If arrived_at_hospital = Nothing Then commandMysql.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            If transfer_to_agency = Nothing Then commandMysql.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            If transfer_to_facility = Nothing Then commandMysql.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            If hospital_cleared = Nothing Then commandMysql.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = DbNull _
            Else commandMysql.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared


            ' Turnout is measured from UnitDispatch, which ReadUnitTimesEMS copies from
            ' StationDispatch. If en route is earlier than dispatch, Subtract yields a negative
            ' TimeSpan.
            Dim EnrouteTimespan As Object
            Try
                ' Turnout is en-route minus dispatch; for example, dispatch 08:12:00 and en route
                ' 08:15:42 give 00:03:42. A missing time stores NULL.
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) And IsDate(UnitEnroute) Then EnrouteTimespan = UnitEnroute.Subtract(UnitDispatch) Else EnrouteTimespan = Nothing
            Catch
                EnrouteTimespan = Nothing
            End Try
            commandMysql.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = EnrouteTimespan
            Dim ArrivedTimespan As Object
            Try
                ' Travel is on-scene minus en-route; for example, 08:15:42 to 08:24:10 gives
                ' 00:08:28. The same NULL rule applies.
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) And IsDate(UnitOnscene) Then ArrivedTimespan = UnitOnscene.Subtract(UnitEnroute) Else ArrivedTimespan = Nothing
            Catch
                ArrivedTimespan = Nothing
            End Try
            commandMysql.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = ArrivedTimespan

            connMySql.Open()
            commandMysql.ExecuteNonQuery()
            connMySql.Close()
            End Using

        Catch ex As Exception
            ' A failed unit insert is reported in IncidentListBox and returns normally, so
            ' ReadUnitTimesEMS moves on to the next unit.
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & vbCr & ex.Message)
            IncidentListBox.Items.Add("")
        End Try

    End Sub
    ''' <summary>
    ''' Validate commits the focused control's value, and EndEdit pushes the pending edit into the
    ''' binding source's current row. Only after both does UpdateAll see the edit and write every
    ''' changed table in DataDemonDataSet. The beep marks success; any error is shown in a message
    ''' box.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            Me.Validate()
            Me.FireStationBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads SubjectLineFilterTextBox rather than its sender. An exact match on Admin shows
    ''' ParseIncidentButton in place of GetMailButton; any other text restores the mail button.
    ''' </summary>
    Private Sub SubjectFilterTextBox2_TextChanged(sender As Object, e As EventArgs)
        Try
            If SubjectLineFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If
        Catch
            'we are ok
        End Try

    End Sub
    ''' <summary>
    ''' The three lists are cleared before parsing, so ReadIncident and the later unit-time scan
    ''' work only on this run's entries. Refresh repaints the emptied lists before the work starts.
    ''' </summary>
    Private Sub ParseIncidentButton_Click(sender As Object, e As EventArgs) Handles ParseIncidentButton.Click
        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Me.Refresh()

            ReadIncident()
            ' Touching a My.Forms default instance creates it if needed, so IsHandleCreated limits
            ' the reload to a form whose window already exists. Any error in the parse or reload
            ' is silently ignored.
            If My.Forms.frmIncidents.IsHandleCreated Then My.Forms.frmIncidents.LoadIncidentList()
        Catch
            'we are OK
        End Try
    End Sub

    ''' <summary>
    ''' Runs on FormClosing despite its name, so the NERIS incident list is reloaded while this form
    ''' is still open. As with the parse handler, only an already-created form is touched.
    ''' </summary>
    Private Sub MainForm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If My.Forms.frmNERIS_Incidents.IsHandleCreated Then My.Forms.frmNERIS_Incidents.LoadIncidentList()
        Catch
            'forget it
        End Try

    End Sub
    ''' <summary>
    ''' Disposes the form once it has closed, which happens after the FormClosing handler has run.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

End Class
