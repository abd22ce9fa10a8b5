' Stores one incident that an earlier step has already parsed into form-level fields, and shows
' those fields on the form. InsertNewIncident writes the base incident row and then calls
' GetIncidentID. GetIncidentID reads back the row's IncidentID into myIncidentID, then runs
' InsertIncidentLocation and ReadUnitTimes. ReadUnitTimes scans the raw message lines for each
' listed apparatus and calls InsertUnitResponceTimes once per unit that has times. The methods
' pass data only through shared form fields, so each must run after the one that fills the fields
' it reads. Each database method opens its own connection and reports failures in the list boxes
' instead of throwing.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Data
Imports MailBee
Imports MySql.Data.MySqlClient

Partial Public Class frmIxnoto_Importer
    Inherits System.Windows.Forms.Form

    ' Incident Address

    ' Unit times


    Private Sub PopulateIncidentListBox()

        ' The empty Catch ends the display silently on any error, and the lines already added stay
        ' in the list box.
        Try

            ' Blank entries before and after the block keep consecutive incidents apart in the
            ' list box.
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
            ' This log line is written only when every display line before it was added without
            ' error.
            LogListBox.Items.Add("Incident " & LocalIncidentNumber & " Read from mail")
            IncidentListBox.Refresh()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub InsertNewIncident()

        Try

            ' When the flag is set, nothing is written and GetIncidentID never runs, so the
            ' location and unit-time rows are skipped as well.
            If DuplicateIncident = True Then
                LogListBox.Items.Add("Duplicate Incident NOT imported")
                LogListBox.Items.Add("")
                Exit Sub
            End If

            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim SQLQueryString As String = "INSERT INTO NERIS_core_mod_incident (Customers_CustomerID, incident_internal_id, LocalIncidentNumber, DispatchDate, close_date_time, Nature, ImportedFromDispatch, IncidentCloseReport, incident_point) VALUES  (@Customers_CustomerID, @incident_internal_id, @LocalIncidentNumber, @DispatchDate, @close_date_time, @Nature, @ImportedFromDispatch, @IncidentCloseReport, @incident_point)"
            Dim myCMD As New MySqlCommand(SQLQueryString, myConnection)

            myCMD.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            myCMD.Parameters.Add("@incident_internal_id", MySqlDbType.VarChar).Value = Incident_Number
            myCMD.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber
            myCMD.Parameters.Add("@DispatchDate", MySqlDbType.DateTime).Value = incident_create
            myCMD.Parameters.Add("@close_date_time", MySqlDbType.DateTime).Value = incident_close
            myCMD.Parameters.Add("@Nature", MySqlDbType.VarChar).Value = Description
            ' Every row written here is marked as imported from dispatch.
            myCMD.Parameters.Add("@ImportedFromDispatch", MySqlDbType.Bit).Value = True
            myCMD.Parameters.Add("@IncidentCloseReport", MySqlDbType.VarChar).Value = IncidentCloseReport
            myCMD.Parameters.Add("@incident_point", MySqlDbType.VarChar).Value = GpsPoint

            ' The connection is opened outside the inner Try, so an open failure goes straight to
            ' the outer Catch. An execute failure still closes the connection in the Finally
            ' before reaching that Catch.
            myConnection.Open()
            Try
                myCMD.ExecuteNonQuery()
            Finally
                myConnection.Close()
            End Try
            LogListBox.Items.Add("Database updated successfully")
            LogListBox.Items.Add("")
            ' This call is reached only after the insert succeeds. GetIncidentID catches its own
            ' errors, so a failure there does not set IncidentStoreFailed.
            GetIncidentID()

        Catch ex As Exception
            ' In this code, the store-failed flag is set only when the base incident insert or the
            ' connection open fails.
            IncidentStoreFailed = True
            IncidentListBox.Items.Add("ERROR CREATING BASE MODULE " & Chr(13) & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Finds the key of the row just inserted and then drives the location and unit-time inserts,
    ''' which both need that key in myIncidentID.
    ''' </summary>
    Private Sub GetIncidentID()

        Try
            ' THIS SUBROUTINE IS ONLY CALLED AFTER A NEW INCIDENT IS ADDED //////////////////////////////////////////////////////////////////////
            myIncidentID = String.Empty

            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            ' The row is found by customer and local incident number rather than by the insert's
            ' generated key. If several rows match, the While loop leaves the IncidentID of the
            ' last row read.
            Dim SQLQueryString As String = "Select IncidentID FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @Customers_CustomerID AND LocalIncidentNumber = @LocalIncidentNumber"

            Dim myCMD As MySqlCommand = New MySqlCommand(SQLQueryString, myConnection)
            myCMD.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            myCMD.Parameters.Add("@LocalIncidentNumber", MySqlDbType.VarChar).Value = LocalIncidentNumber

            Dim myDataReader As MySqlDataReader = Nothing
            Try
                ' CloseConnection ties the connection's life to the reader, so closing the reader
                ' in the Finally also closes the connection.
                myDataReader = myCMD.ExecuteReader(CommandBehavior.CloseConnection)
                ' If no row matches, myIncidentID stays empty, and that empty value is what the
                ' location and unit inserts receive.
                If myDataReader.HasRows Then
                    While (myDataReader.Read())
                        myIncidentID = myDataReader("IncidentID").ToString()
                    End While
                End If
            Finally
                If myDataReader IsNot Nothing Then myDataReader.Close()
                myConnection.Close()
                myCMD.Dispose()
                myConnection.Dispose()
            End Try

            ' Location is stored before unit times. Both methods catch their own errors, so the
            ' success message below is added whether or not they stored rows.
            InsertIncidentLocation()
            ReadUnitTimes()
            IncidentListBox.Items.Add("Database updated successfully")
            IncidentListBox.Items.Add("")
        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR READING INCIDENT ID" & Chr(13) & ex.Message)
            IncidentListBox.Items.Add("")
        End Try

    End Sub

    ''' <summary>
    ''' Writes one civic-location row for the incident from the parsed address fields, keyed by
    ''' customer and myIncidentID.
    ''' </summary>
    Private Sub InsertIncidentLocation()

        Try

            ' In VB, comparing to "" is also true when the field is Nothing. The shared field
            ' itself is changed, so later readers see Nothing instead of an empty string.
            If StreetNumber = "" Then StreetNumber = Nothing

            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' Several parameter names differ from their columns. StreetSuffix goes to an_suffix,
            ' StreetType to sn_post_type, Municipality to csop_postal_comm, and Location to
            ' nl_additional_info.
            Dim SQLQueryString As String = "INSERT INTO NERIS_mod_civic_location (Customers_CustomerID, Incident_incidentID, an_number, an_prefix, sn_street_name, an_suffix, sn_post_type, csop_postal_comm, csop_state, csop_postal_code, csop_county, csop_country, place, nl_site, nl_subsite, nl_unit_pre_type, nl_unit_value, sn_dir_of_travel, an_distance_marker, nl_additional_info, nl_structure, cross_street) VALUES  (@Customers_CustomerID, @Incident_incidentID, @StreetNumber, @StreetPrefix, @StreetName, @StreetSuffix, @StreetType, @Municipality, @State, @ZipCode, @County, @Country, @place, @Site, @Subsite, @UnitType, @UnitValue, @DirOfTravel, @DistanceMarker, @Location, @StructureName, @CrossStreet)"
            Dim myCMD As New MySqlCommand(SQLQueryString, myConnection)

            myCMD.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            myCMD.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID

            myCMD.Parameters.Add("@StreetNumber", MySqlDbType.VarChar).Value = StreetNumber
            myCMD.Parameters.Add("@StreetPrefix", MySqlDbType.VarChar).Value = StreetPrefix
            myCMD.Parameters.Add("@StreetName", MySqlDbType.VarChar).Value = StreetName
            myCMD.Parameters.Add("@StreetSuffix", MySqlDbType.VarChar).Value = StreetSuffix
            myCMD.Parameters.Add("@StreetType", MySqlDbType.VarChar).Value = StreetType
            myCMD.Parameters.Add("@Municipality", MySqlDbType.VarChar).Value = Municipality
            myCMD.Parameters.Add("@State", MySqlDbType.VarChar).Value = State
            myCMD.Parameters.Add("@ZipCode", MySqlDbType.VarChar).Value = ZipCode
            myCMD.Parameters.Add("@County", MySqlDbType.VarChar).Value = County
            myCMD.Parameters.Add("@Country", MySqlDbType.VarChar).Value = Country
            myCMD.Parameters.Add("@place", MySqlDbType.VarChar).Value = PlaceType
            myCMD.Parameters.Add("@Site", MySqlDbType.VarChar).Value = Site1
            myCMD.Parameters.Add("@Subsite", MySqlDbType.VarChar).Value = Subsite1
            myCMD.Parameters.Add("@UnitType", MySqlDbType.VarChar).Value = UnitPrefix
            myCMD.Parameters.Add("@UnitValue", MySqlDbType.VarChar).Value = UnitValue
            myCMD.Parameters.Add("@DirOfTravel", MySqlDbType.VarChar).Value = DirOfTravel
            myCMD.Parameters.Add("@DistanceMarker", MySqlDbType.VarChar).Value = DistanceMarker
            ' The free-text incident location fills the additional-info column, not a street
            ' field.
            myCMD.Parameters.Add("@Location", MySqlDbType.VarChar).Value = incident_location
            myCMD.Parameters.Add("@StructureName", MySqlDbType.VarChar).Value = StructureName
            myCMD.Parameters.Add("@CrossStreet", MySqlDbType.VarChar).Value = CrossStreet

            myConnection.Open()
            Try
                myCMD.ExecuteNonQuery()
            Finally
                myConnection.Close()
            End Try

        Catch ex As Exception
            IncidentListBox.Items.Add("ERROR IMPORTING LOCATION " & Chr(13) & ex.Message)
            IncidentListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' For each apparatus in the apparatus text box, scans the raw message lines after the
    ''' run-times header for en-route, arrived and complete times. Each unit that has an en-route or
    ''' arrival time gets one row.
    ''' </summary>
    Private Sub ReadUnitTimes()

        Dim Rtext As String = ""
        Dim sDate As String = ""
        Dim InStart As Integer = 0
        ' The count is taken once. Every scan below is bounded by it.
        Dim TotalLines As Integer = RawIncidentListBox.Items.Count
        Dim LinePointer As Integer = 1
        Dim linecounter As Integer = 1

        UnitID = String.Empty
        UnitNerisID = String.Empty
        UnitType = String.Empty

        ' Both modes are fixed for every unit written by this import.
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

            linecounter = 0
            Rtext = ""
            InStart = 0

            ' An empty raw list makes this read throw, and the outer Catch logs it before any unit
            ' is processed.
            Rtext = RawIncidentListBox.Items(linecounter)

            ' find the start of the time line
            Do Until (Rtext.Contains("Unit RunTimes")) = True Or linecounter >= TotalLines - 1

                Rtext = RawIncidentListBox.Items(linecounter)
                linecounter = linecounter + 1

            Loop

            ' make a copy of where we are in the array 
            ' we are going to reuse this copy for each apperatus assigned
            LinePointer = linecounter
            ' For example, "E1, L2,,R3" splits into four parts. After trimming and skipping the
            ' empty part, the units are E1, L2 and R3.
            Dim unitarray() As String = Split(FireApparatusTextBox.Text, ",")
            For Each ApparatusID As String In unitarray
                ApparatusID = ApparatusID.Trim
                If ApparatusID = "" Then Continue For
                UnitID = ApparatusID
                ' reset the copy pointer to the start of times for each vehicle
                linecounter = LinePointer
                ' Every unit starts from the same station dispatch time, and all other times are
                ' cleared so nothing carries over from the previous unit.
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

                Do Until linecounter >= TotalLines

                    Rtext = RawIncidentListBox.Items(linecounter)
                    ' Only the first 40 characters are examined, so a code, time or date placed
                    ' after that point is never seen.
                    Rtext = Mid(Rtext, 1, 40)

                    ' One Try covers all three checks, so an exception in the en-route check also
                    ' skips the arrived and complete checks for that same line.
                    Try
                    ' find EnRoute Lines
                    If LineHasUnit(Rtext, ApparatusID) = True And Rtext.Contains("ENRT") = True Then
                        ' Lines whose code continues as ENRTH also contain ENRT, so they are
                        ' excluded here explicitly.
                        If Rtext.Contains("ENRTH") = False Then
                            If Rtext.Length > 10 Then
                                If Rtext.Contains(":") Then
                                    ' If the first colon is within the first three characters, Mid
                                    ' gets a start below 1 and throws. The Catch below then
                                    ' skips only this line.
                                    InStart = Rtext.IndexOf(":")
                                    ' IndexOf is zero-based and Mid is one-based, so the start
                                    ' lands three characters before the colon. In "ENRT 14:03:40"
                                    ' the colon is at index 7. Mid starts at position 5, the
                                    ' space, and takes " 14:03:40", which trims to "14:03:40".
                                    sDate = Trim(Mid(Rtext, InStart - 2, 9)).Trim

                                    If Rtext.Contains("/") Then
                                        InStart = Rtext.IndexOf("/")
                                        ' The date text is taken the same way around the first
                                        ' slash and placed before the time. A line with a colon
                                        ' but no slash sets no time.
                                        sDate = Trim(Mid(Rtext, InStart - 2, 9)).Trim & " " & sDate
                                        ' A date that does not parse throws too, and only this
                                        ' line is skipped the same way. When a unit has several
                                        ' matching lines, the last one scanned overwrites the
                                        ' earlier ones.
                                        UnitEnroute = Convert.ToDateTime(sDate)
                                    End If
                                End If
                            End If
                        End If
                    End If

                    ' find Arrived line
                    If LineHasUnit(Rtext, ApparatusID) = True And Rtext.Contains("ARRVD") = True Then
                        ' As with ENRTH, lines with the ARRVDH code are excluded even though they
                        ' contain ARRVD.
                        If Rtext.Contains("ARRVDH") = False Then
                            If Rtext.Length > 10 Then

                                If Rtext.Contains(":") Then
                                    InStart = Rtext.IndexOf(":")
                                    sDate = Trim(Mid(Rtext, InStart - 2, 9)).Trim
                                    If Rtext.Contains("/") Then
                                        InStart = Rtext.IndexOf("/")
                                        sDate = Trim(Mid(Rtext, InStart - 2, 9)).Trim & " " & sDate
                                        UnitOnscene = Convert.ToDateTime(sDate)
                                    End If
                                End If
                            End If

                        End If
                    End If

                    ' find unit complete line
                    If LineHasUnit(Rtext, ApparatusID) = True And Rtext.Contains("CMPLT") = True Then
                        ' Complete lines have no excluded variant. A complete time alone never
                        ' causes a row to be written.
                        If Rtext.Length > 10 Then
                            If Rtext.Contains(":") Then
                                InStart = Rtext.IndexOf(":")
                                sDate = Trim(Mid(Rtext, InStart - 2, 9)).Trim
                                If Rtext.Contains("/") Then
                                    InStart = Rtext.IndexOf("/")
                                    sDate = Trim(Mid(Rtext, InStart - 2, 9)).Trim & " " & sDate
                                    UnitClear = Convert.ToDateTime(sDate)
                                End If
                            End If
                        End If
                    End If

                    Catch ex As Exception
                        ' The error is logged with the current time, and the scan moves on to the
                        ' next line for the same unit.
                        LogListBox.Items.Add(Now & "  ERROR READING TIMES" & Chr(13) & ex.Message)
                    End Try

                    linecounter = linecounter + 1
                Loop

                ' An unset time is its Nothing value. A unit with only a complete time, or with
                ' only the copied dispatch time, is not inserted.
                If UnitEnroute <> Nothing Or UnitOnscene <> Nothing Then
                    InsertUnitResponceTimes()
                End If

            Next

        Catch ex As Exception
            ' Reaching this Catch stops processing of any remaining units.
            LogListBox.Items.Add(Now & "  ERROR READING TIMES" & Chr(13) & ex.Message)
            LogListBox.Items.Add("")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Inserts one unit-response row from the unit fields that ReadUnitTimes has just filled, plus
    ''' the computed turnout and travel spans.
    ''' </summary>
    Private Sub InsertUnitResponceTimes()

        Try

            ' An untyped Nothing assigned as a parameter value is what each unset time below is
            ' given.
            Dim NullTime As Object = Nothing
            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)

            If myConnection.State = ConnectionState.Open Then
                myConnection.Close()
            End If

            Dim SQLQueryString As String = "INSERT INTO NERIS_mod_unit_response (Customers_CustomerID, Incident_incidentID, unit_id_reported, unit_neris_id, response_mode, transport_mode, hospital_destination, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear, time_staging, time_canceled_enroute,  time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear, time_turnout, time_travel) VALUES  (@Customers_CustomerID, @Incident_incidentID, @UnitID, @UnitNerisID, @ResponseMode, @UnitTransportMode, @hospital_destination, @UnitDispatch, @UnitEnroute, @UnitOnscene, @UnitClear, @UnitStaging, @UnitCanceled, @at_patient, @enroute_to_hospital, @arrived_at_hospital, @transfer_to_agency, @transfer_to_facility, @hospital_cleared, @EnrouteTimespan, @ArrivedTimespan)"
            Dim myCMD As New MySqlCommand(SQLQueryString, myConnection)

            myCMD.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = CustomerID
            myCMD.Parameters.Add("@Incident_incidentID", MySqlDbType.VarChar).Value = myIncidentID

            myCMD.Parameters.Add("@UnitID", MySqlDbType.VarChar).Value = UnitID
            myCMD.Parameters.Add("@UnitNerisID", MySqlDbType.VarChar).Value = UnitNerisID

            myCMD.Parameters.Add("@ResponseMode", MySqlDbType.VarChar).Value = ResponseMode
            myCMD.Parameters.Add("@UnitTransportMode", MySqlDbType.VarChar).Value = UnitTransportMode

            myCMD.Parameters.Add("@hospital_destination", MySqlDbType.VarChar).Value = hospital_destination

            ' Each time parameter gets NullTime when its field still holds Nothing, and the
            ' field's value otherwise.
            If UnitDispatch = Nothing Then myCMD.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@UnitDispatch", MySqlDbType.DateTime).Value = UnitDispatch
            If UnitEnroute = Nothing Then myCMD.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@UnitEnroute", MySqlDbType.DateTime).Value = UnitEnroute
            If UnitOnscene = Nothing Then myCMD.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@UnitOnscene", MySqlDbType.DateTime).Value = UnitOnscene
            If UnitClear = Nothing Then myCMD.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@UnitClear", MySqlDbType.DateTime).Value = UnitClear
            If UnitStaging = Nothing Then myCMD.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@UnitStaging", MySqlDbType.DateTime).Value = UnitStaging
            If UnitCanceled = Nothing Then myCMD.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@UnitCanceled", MySqlDbType.DateTime).Value = UnitCanceled

            If at_patient = Nothing Then myCMD.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@at_patient", MySqlDbType.DateTime).Value = at_patient
            If enroute_to_hospital = Nothing Then myCMD.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@enroute_to_hospital", MySqlDbType.DateTime).Value = enroute_to_hospital
            If arrived_at_hospital = Nothing Then myCMD.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@arrived_at_hospital", MySqlDbType.DateTime).Value = arrived_at_hospital
            If transfer_to_agency = Nothing Then myCMD.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@transfer_to_agency", MySqlDbType.DateTime).Value = transfer_to_agency
            If transfer_to_facility = Nothing Then myCMD.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@transfer_to_facility", MySqlDbType.DateTime).Value = transfer_to_facility
            If hospital_cleared = Nothing Then myCMD.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = NullTime Else myCMD.Parameters.Add("@hospital_cleared", MySqlDbType.DateTime).Value = hospital_cleared

            ' Turnout is en route minus dispatch. For example, dispatch at 14:02:10 and en route
            ' at 14:03:40 gives 00:01:30. If either time is missing, NULL is stored.
            Dim t As Object
            Try
                If UnitDispatch <> Nothing And UnitEnroute <> Nothing And IsDate(UnitDispatch) = True And IsDate(UnitEnroute) = True Then
                    t = UnitEnroute.Subtract(UnitDispatch)
                Else
                    t = Nothing
                End If
            Catch
                t = Nothing
            End Try
            ' The turnout span is sent as a MySQL TIME value, or as Nothing when it could not be
            ' computed.
            myCMD.Parameters.Add("@EnrouteTimespan", MySqlDbType.Time).Value = t

            Try
                ' Travel is on scene minus en route. It is also NULL when either time is
                ' missing.
                If UnitEnroute <> Nothing And UnitOnscene <> Nothing And IsDate(UnitEnroute) = True And IsDate(UnitOnscene) = True Then
                    t = UnitOnscene.Subtract(UnitEnroute)
                Else
                    t = Nothing
                End If
            Catch
                t = Nothing
            End Try
            myCMD.Parameters.Add("@ArrivedTimespan", MySqlDbType.Time).Value = t

            ' The connection stays open only for this one insert, and the Finally closes it even
            ' when the insert throws.
            myConnection.Open()
            Try
                myCMD.ExecuteNonQuery()
            Finally
                myConnection.Close()
            End Try

        Catch ex As Exception
            ' A failed unit insert is reported here, and ReadUnitTimes then continues with the
            ' next apparatus.
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR IMPORTING UNIT TIMES " & Chr(13) & ex.Message)
            IncidentListBox.Items.Add("")
        End Try

    End Sub

End Class
