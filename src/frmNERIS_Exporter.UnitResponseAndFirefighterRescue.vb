' Writes two parts of an incident's JSON export through the form's shared writer: the unit
' responses for the current CustomerID and IncidentID, and one firefighter casualty-and-rescue
' object per stored firefighter row. Each method opens its own MySQL connection and reads one
' table filtered by those two values. It streams properties into writer as it reads, so the output
' follows the row order the query returns and nothing is buffered. The caller must have writer
' positioned first: LoadUnitResponse writes its own property name and array, while Load_FF_Rescue
' writes bare objects and needs an enclosing array already open. Errors go to FileErrorListBox
' instead of being raised.
Imports MySql.Data.MySqlClient
Imports System.Text.Json
Imports Newtonsoft.Json

Imports System.IO
Imports System.Security.Cryptography
Partial Public Class frmNERIS_Exporter
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The unit_responses key is written whether or not rows exist, so the output always carries
    ''' it: either one object per stored unit or a single placeholder. Every unit gets the same
    ''' type, taken from the form's Dispatch_Incident_Type rather than from the table, and
    ''' unable_to_dispatch is fixed at false for logged units.
    ''' </summary>
    Private Sub LoadUnitResponse()

        Try


            Dim connect As New MySqlConnection(MysqlDatabaseConnectionString)
            connect.Open()

            Dim str As String

            ' Both filters are bound as parameters, so the CustomerID and IncidentID values are
            ' never placed in the SQL text itself.
            str = "SELECT* FROM NERIS_mod_unit_response WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
            Dim Command2 As New MySqlCommand(str, connect)
            Command2.Parameters.AddWithValue("@CustomerID", CustomerID)
            Command2.Parameters.AddWithValue("@IncidentID", IncidentID)

            ' CloseConnection ties the connection to the reader, so closing the reader at the end
            ' also closes the connection, and the later Close on connect finds it already closed.
            Dim Reader2 As MySqlDataReader = Command2.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader2.HasRows Then
                writer.WritePropertyName("unit_responses")
                writer.WriteStartArray()
                While Reader2.Read()

                    writer.WriteStartObject()

                    writer.WritePropertyName("type")
                    writer.WriteValue(Dispatch_Incident_Type)

                    writer.WritePropertyName("reported_unit_id")
                    ' ToUpper acts on the column name string, not on the value, so the unit id is
                    ' written exactly as stored; the same holds for every Reader2("...".ToUpper)
                    ' lookup below.
                    writer.WriteValue(Reader2("unit_id_reported".ToUpper()))

                    writer.WritePropertyName("unable_to_dispatch")
                    writer.WriteValue(False)

                    writer.WritePropertyName("response_mode")
                    writer.WriteValue(Reader2("response_mode".ToUpper))

                    writer.WritePropertyName("transport_mode")
                    writer.WriteValue(Reader2("transport_mode".ToUpper))

                    writer.WritePropertyName("staffing")
                    ' Staffing is passed through as whatever type the column returns, so its JSON
                    ' type follows the database column rather than being converted here.
                    writer.WriteValue(Reader2("unit_staffing_reported"))

                    ' Each timestamp is optional: IsDate is False for a NULL column, so a missing
                    ' time drops its key entirely instead of writing null. The T is copied
                    ' literally and zzz appends the local machine's UTC offset, so a 14:05:09 time
                    ' on a machine at UTC-5 ends in T14:05:09-05:00.
                    If IsDate(Reader2("time_dispatch")) Then
                        Dim temp_date As Date = Reader2("time_dispatch")
                        writer.WritePropertyName("dispatch")
                        writer.WriteValue(temp_date.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(Reader2("time_enroute_to_scene")) Then
                        Dim temp_date As Date = Reader2("time_enroute_to_scene")
                        writer.WritePropertyName("enroute_to_scene")
                        writer.WriteValue(temp_date.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(Reader2("time_on_scene")) Then
                        Dim temp_date As Date = Reader2("time_on_scene")
                        writer.WritePropertyName("on_scene")
                        writer.WriteValue(temp_date.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(Reader2("time_staging")) Then
                        Dim temp_date As Date = Reader2("time_staging")
                        writer.WritePropertyName("staging")
                        writer.WriteValue(temp_date.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(Reader2("time_canceled_enroute")) Then
                        Dim temp_date As Date = Reader2("time_canceled_enroute")
                        writer.WritePropertyName("canceled_enroute")
                        writer.WriteValue(temp_date.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(Reader2("time_unit_clear")) Then
                        Dim temp_date As Date = Reader2("time_unit_clear")
                        writer.WritePropertyName("unit_clear")
                        writer.WriteValue(temp_date.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If

                    ' med_responses is always present. It stays an empty array unless
                    ' time_at_patient is set, and then it holds exactly one object for this unit.
                    writer.WritePropertyName("med_responses")
                    writer.WriteStartArray()
                    If IsDate(Reader2("time_at_patient")) Then
                        writer.WriteStartObject()
                        If IsDate(Reader2("time_at_patient")) Then
                            Dim temp_date As Date = Reader2("time_at_patient")
                            writer.WritePropertyName("at_patient")
                            writer.WriteValue(temp_date.ToString("yyyy-MM-ddTHH:mm:sszzz"))

                        End If
                        ' The hospital fields below are nested under this check, so arrival,
                        ' transfers, clearing and destination are sent only when an enroute time
                        ' exists. A unit that reached a patient but never left for a hospital
                        ' yields an object with at_patient alone.
                        If IsDate(Reader2("time_enroute_hospital")) Then
                            Dim temp_date As Date = Reader2("time_enroute_hospital")
                            writer.WritePropertyName("enroute_to_hospital")
                            writer.WriteValue(temp_date.ToString("yyyy-MM-ddTHH:mm:sszzz"))

                            If IsDate(Reader2("time_arrived_hospital")) Then
                                Dim temp_date2 As Date = Reader2("time_arrived_hospital")
                                writer.WritePropertyName("arrived_at_hospital")
                                writer.WriteValue(temp_date2.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                            End If
                            If IsDate(Reader2("time_transfer_to_agency")) Then
                                Dim temp_date2 As Date = Reader2("time_transfer_to_agency")
                                writer.WritePropertyName("transfer_to_agency")
                                writer.WriteValue(temp_date2.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                            End If
                            If IsDate(Reader2("time_transfer_to_facility")) Then
                                Dim temp_date2 As Date = Reader2("time_transfer_to_facility")
                                writer.WritePropertyName("transfer_to_facility")
                                writer.WriteValue(temp_date2.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                            End If
                            If IsDate(Reader2("time_hospital_clear")) Then
                                Dim temp_date2 As Date = Reader2("time_hospital_clear")
                                writer.WritePropertyName("hospital_cleared")
                                writer.WriteValue(temp_date2.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                            End If
                            ' This repeats the enclosing condition, so hospital_destination
                            ' accompanies every enroute_to_hospital time and has no NULL or empty
                            ' check of its own.
                            If IsDate(Reader2("time_enroute_hospital")) Then
                                writer.WritePropertyName("hospital_destination")
                                writer.WriteValue(Reader2("hospital_destination".ToUpper))
                            End If
                        End If
                        writer.WriteEndObject()
                    End If
                    ' These two calls close med_responses and then the unit object. They must stay
                    ' paired with the starts inside the loop, or every later unit would nest
                    ' inside this one.
                    writer.WriteEndArray()
                    writer.WriteEndObject()
                End While
                writer.WriteEndArray()
            Else
                'its a station if no unit was logged 
                writer.WritePropertyName("unit_responses")
                ' The placeholder carries only type, reported_unit_id and unable_to_dispatch; no
                ' times and no med_responses are written for it.
                writer.WriteStartArray()
                writer.WriteStartObject()
                writer.WritePropertyName("type")
                writer.WriteValue(Dispatch_Incident_Type)
                writer.WritePropertyName("reported_unit_id")
                writer.WriteValue("STATION")

                writer.WritePropertyName("unable_to_dispatch")
                writer.WriteValue(True)
                writer.WriteEndObject()
                writer.WriteEndArray()
            End If

            Reader2.Close()
            connect.Close()
            Command2.Dispose()
            connect.Dispose()
        Catch ex As Exception
            ' Failures are listed on the form and not rethrown, so the caller goes on with the
            ' next section; the listed failure stops the export before the file is written.
            Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Unit Response")
            FileErrorListBox.Items.Add(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes one object per firefighter row into an array the caller has already opened, because
    ''' no property name is written here; an empty result writes nothing. Each object holds, in
    ''' order, type FF, the optional personal fields, a casualty object and a rescue object.
    ''' </summary>
    Private Sub Load_FF_Rescue()
        ' Declared outside the Try so the Finally block can dispose it; it stays Nothing if the
        ' constructor itself throws.
        Dim connect As MySqlConnection = Nothing
        Try
            connect = New MySqlConnection(MysqlDatabaseConnectionString)
            connect.Open()

            Dim str As String

            str = "SELECT* FROM NERIS_mod_rescue_ff WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
            Dim Command2 As New MySqlCommand(str, connect)
            Command2.Parameters.AddWithValue("@CustomerID", CustomerID)
            Command2.Parameters.AddWithValue("@IncidentID", IncidentID)
            Dim Reader2 As MySqlDataReader = Command2.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader2.HasRows Then

                While Reader2.Read

                    writer.WriteStartObject()
                    writer.WritePropertyName("type")
                    writer.WriteValue("FF")

                    ' The text fields share one guard: a NULL or empty column leaves its key out,
                    ' so readers of the file must treat these keys as optional rather than expect
                    ' empty strings.
                    If Not IsDBNull(Reader2("ff_rescue_birth_month_year")) AndAlso (Reader2("ff_rescue_birth_month_year") <> "") Then
                        writer.WritePropertyName("birth_month_year")
                        writer.WriteValue(Reader2("ff_rescue_birth_month_year"))

                    End If
                    If Not IsDBNull(Reader2("ff_rescue_gender")) AndAlso (Reader2("ff_rescue_gender") <> "") Then
                        writer.WritePropertyName("gender")
                        writer.WriteValue(Reader2("ff_rescue_gender".ToUpper))

                    End If
                    If Not IsDBNull(Reader2("ff_rescue_race")) AndAlso (Reader2("ff_rescue_race") <> "") Then
                        writer.WritePropertyName("race")
                        writer.WriteValue(Reader2("ff_rescue_race".ToUpper))

                    End If
                    If Not IsDBNull(Reader2("ff_casualty_rank")) AndAlso (Reader2("ff_casualty_rank") <> "") Then
                        writer.WritePropertyName("rank")
                        writer.WriteValue(Reader2("ff_casualty_rank".ToUpper))

                    End If
                    ' Years of service is written only when positive, so a stored zero is left out
                    ' just as NULL is.
                    If Not IsDBNull(Reader2("ff_casualty_service")) AndAlso (Reader2("ff_casualty_service") > 0) Then
                        writer.WritePropertyName("years_of_service")
                        writer.WriteValue(Reader2("ff_casualty_service"))

                    End If


                    writer.WritePropertyName("casualty")
                    writer.WriteStartObject()
                    ' Only these two exact values take the injury branch. Any other value, NULL
                    ' included, is reported as UNINJURED.
                    Select Case Reader2("ff_casualty_type").ToString
                        Case "INJURED_NONFATAL", "INJURED_FATAL"
                            writer.WritePropertyName("injury_or_noninjury")
                            writer.WriteStartObject()
                            ' The type written here comes from the stored column, which on this
                            ' branch is one of the two matched injury values.
                            If Not IsDBNull(Reader2("ff_casualty_type")) AndAlso (Reader2("ff_casualty_type") <> "") Then
                                writer.WritePropertyName("type")
                                writer.WriteValue(Reader2("ff_casualty_type".ToUpper))

                            End If
                            If Not IsDBNull(Reader2("ff_casualty_cause")) AndAlso (Reader2("ff_casualty_cause") <> "") Then
                                writer.WritePropertyName("cause")
                                writer.WriteValue(Reader2("ff_casualty_cause".ToUpper))

                            End If
                            ' ff_injury_details is always opened on the injury branch, even when
                            ' every field inside it is omitted, so it can hold nothing but
                            ' ppe_items.
                            writer.WritePropertyName("ff_injury_details")
                            writer.WriteStartObject()
                            If Not IsDBNull(Reader2("ff_casualty_reported_unit_id")) AndAlso (Reader2("ff_casualty_reported_unit_id") <> "") Then
                                writer.WritePropertyName("reported_unit_id")
                                writer.WriteValue(Reader2("ff_casualty_reported_unit_id".ToUpper))

                            End If
                            If Not IsDBNull(Reader2("ff_casualty_classification")) AndAlso (Reader2("ff_casualty_classification") <> "") Then
                                writer.WritePropertyName("job_classification")
                                writer.WriteValue(Reader2("ff_casualty_classification".ToUpper))

                            End If
                            If Not IsDBNull(Reader2("ff_casualty_duty_type")) AndAlso (Reader2("ff_casualty_duty_type") <> "") Then
                                writer.WritePropertyName("duty_type")
                                writer.WriteValue(Reader2("ff_casualty_duty_type".ToUpper))

                            End If
                            If Not IsDBNull(Reader2("ff_casualty_action")) AndAlso (Reader2("ff_casualty_action") <> "") Then
                                writer.WritePropertyName("action_type")
                                writer.WriteValue(Reader2("ff_casualty_action".ToUpper))

                            End If
                            If Not IsDBNull(Reader2("ff_casualty_incident_timeline")) AndAlso (Reader2("ff_casualty_incident_timeline") <> "") Then
                                writer.WritePropertyName("incident_stage")
                                writer.WriteValue(Reader2("ff_casualty_incident_timeline".ToUpper))

                            End If

                            ' A NULL flag (a box left alone on the casualty screen) leaves its key
                            ' out.
                            If Not IsDBNull(Reader2("ff_casualty_unit_cont")) Then
                                writer.WritePropertyName("unit_continuity")
                                writer.WriteValue(CBool(Reader2("ff_casualty_unit_cont")))
                            End If

                            If Not IsDBNull(Reader2("ff_casualty_incident_command")) Then
                                writer.WritePropertyName("incident_command")
                                writer.WriteValue(CBool(Reader2("ff_casualty_incident_command")))
                            End If

                            writer.WritePropertyName("ppe_items")
                            writer.WriteStartArray()
                            ' A NULL or an empty string both produce ["NONE"]. Any other value is
                            ' split on commas and each piece written in order, so a stored X,Y
                            ' gives ["X","Y"].
                            If Not IsDBNull(Reader2("ff_casualty_ppe")) Then
                                Dim table_entry As String = Reader2("ff_casualty_ppe".ToUpper())
                                Select Case table_entry
                                    Case String.Empty
                                        writer.WriteValue("NONE")
                                    Case Else
                                        Dim items As Array = table_entry.Split(CChar(","))

                                        ' Values of one or two characters are dropped, leaving an
                                        ' empty array. Pieces are not trimmed, so a space after a
                                        ' comma stays at the start of its item.
                                        If table_entry.Length > 2 Then
                                            For index As Integer = 0 To items.Length - 1
                                                Dim table_entry2 As String = items(index)
                                                writer.WriteValue(table_entry2)
                                            Next
                                        End If
                                End Select

                            Else
                                writer.WriteValue("NONE")

                            End If
                            ' Four closings in order: ppe_items, ff_injury_details,
                            ' injury_or_noninjury and casualty. The Else branch closes its own two
                            ' levels, so both branches return the writer to the row object.
                            writer.WriteEndArray()
                            writer.WriteEndObject()
                            writer.WriteEndObject()
                            writer.WriteEndObject()
                        Case Else
                            writer.WritePropertyName("injury_or_noninjury")
                            writer.WriteStartObject()
                            writer.WritePropertyName("type")
                            writer.WriteValue("UNINJURED")
                            writer.WriteEndObject()
                            writer.WriteEndObject()

                    End Select
                    writer.WritePropertyName("rescue")
                    writer.WriteStartObject()
                    writer.WritePropertyName("ffrescue_or_nonffrescue")


                    writer.WriteStartObject()
                    If Not IsDBNull(Reader2("ff_rescue_type")) AndAlso (Reader2("ff_rescue_type") <> "") Then
                        writer.WritePropertyName("type")
                        writer.WriteValue(Reader2("ff_rescue_type".ToUpper))

                    End If
                    writer.WritePropertyName("actions")
                    writer.WriteStartArray()
                    ' Unlike ppe_items there is no NONE default: a NULL, empty, or one- or
                    ' two-character value leaves actions as an empty array. Longer values are
                    ' split on commas and written piece by piece, as with PPE.
                    If Not IsDBNull(Reader2("ff_rescue_actions")) Then
                        Dim table_entry As String = Reader2("ff_rescue_actions".ToUpper())

                        Dim items As Array = table_entry.Split(CChar(","))

                        If table_entry.Length > 2 Then
                            For index As Integer = 0 To items.Length - 1
                                Dim table_entry2 As String = items(index)
                                writer.WriteValue(table_entry2)
                            Next
                        End If


                    End If
                    writer.WriteEndArray()

                    writer.WritePropertyName("impediments")

                    writer.WriteStartArray()
                    ' impediments always holds exactly one element taken straight from the column,
                    ' with none of the NULL or empty checks the neighbouring fields have.
                    writer.WriteValue(Reader2("ff_rescue_impedance_type".ToUpper))
                    writer.WriteEndArray()

                    ' ToString turns a NULL mode into an empty string, which takes the Else
                    ' branch. Only the exact text REMOVAL_FROM_STRUCTURE gets the
                    ' structure-removal details and the mayday block.
                    Select Case Reader2("ff_rescue_primary_mode").ToString
                        Case "REMOVAL_FROM_STRUCTURE"
                            writer.WritePropertyName("removal_or_nonremoval")
                            writer.WriteStartObject()
                            writer.WritePropertyName("type")
                            writer.WriteValue("REMOVAL_FROM_STRUCTURE")
                            If Not IsDBNull(Reader2("ff_rescue_removal_path_type")) AndAlso (Reader2("ff_rescue_removal_path_type") <> "") Then
                                writer.WritePropertyName("rescue_path_type")
                                writer.WriteValue(Reader2("ff_rescue_removal_path_type".ToUpper))

                            End If
                            If Not IsDBNull(Reader2("ff_rescue_elevation_type")) AndAlso (Reader2("ff_rescue_elevation_type") <> "") Then
                                writer.WritePropertyName("elevation_type")
                                writer.WriteValue(Reader2("ff_rescue_elevation_type".ToUpper))

                            End If
                            If Not IsDBNull(Reader2("ff_rescue_room_type")) AndAlso (Reader2("ff_rescue_room_type") <> "") Then
                                writer.WritePropertyName("room_type")
                                writer.WriteValue(Reader2("ff_rescue_room_type".ToUpper))
                            End If

                            ' A NULL gas isolation leaves gas_isolation out.
                            If Not IsDBNull(Reader2("ff_rescue_gas_isolation")) Then
                                writer.WritePropertyName("gas_isolation")
                                writer.WriteValue(CBool(Reader2("ff_rescue_gas_isolation")))
                            End If


                            writer.WritePropertyName("fire_removal")
                            writer.WriteStartObject()
                            If Not IsDBNull(Reader2("ff_rescue_fire_relative_time")) AndAlso (Reader2("ff_rescue_fire_relative_time") <> "") Then
                                writer.WritePropertyName("relative_suppression_time")
                                writer.WriteValue(Reader2("ff_rescue_fire_relative_time".ToUpper))

                            End If
                            ' These close fire_removal, then removal_or_nonremoval, then
                            ' ffrescue_or_nonffrescue, so the mayday object below sits directly
                            ' inside rescue, next to ffrescue_or_nonffrescue.
                            writer.WriteEndObject()
                            writer.WriteEndObject()

                            writer.WriteEndObject()


                            ' The mayday object appears only when the flag is true; a NULL flag
                            ' counts as not set. A NULL RIT flag leaves rit_activated out.
                            If Not IsDBNull(Reader2("ff_rescue_mayday")) AndAlso Reader2("ff_rescue_mayday") Then
                                writer.WritePropertyName("mayday")
                                writer.WriteStartObject()

                                writer.WritePropertyName("mayday")
                                writer.WriteValue(CBool(Reader2("ff_rescue_mayday")))

                                If Not IsDBNull(Reader2("ff_rescue_mayday_relative_time")) AndAlso (Reader2("ff_rescue_mayday_relative_time") <> "") Then
                                    writer.WritePropertyName("relative_suppression_time")
                                    writer.WriteValue(Reader2("ff_rescue_mayday_relative_time".ToUpper))

                                End If

                                If Not IsDBNull(Reader2("ff_rescue_rit_activated")) Then
                                    writer.WritePropertyName("rit_activated")
                                    writer.WriteValue(CBool(Reader2("ff_rescue_rit_activated")))
                                End If

                                writer.WriteEndObject()

                            End If
                            ' Closes rescue for the structure-removal branch.
                            writer.WriteEndObject()

                        ' Any other mode, NULL included, writes only the mode as type, which is
                        ' left out when NULL or empty and so leaves an empty object. No mayday
                        ' block is written on this branch.
                        Case Else
                            writer.WritePropertyName("removal_or_nonremoval")
                            writer.WriteStartObject()
                            If Not IsDBNull(Reader2("ff_rescue_primary_mode")) AndAlso (Reader2("ff_rescue_primary_mode") <> "") Then
                                writer.WritePropertyName("type")
                                writer.WriteValue(Reader2("ff_rescue_primary_mode".ToUpper))

                            End If

                            ' These three closings end removal_or_nonremoval,
                            ' ffrescue_or_nonffrescue and rescue, reaching the same depth as the
                            ' other branch's last closing.
                            writer.WriteEndObject()

                            writer.WriteEndObject()

                            writer.WriteEndObject()


                    End Select


                    ' Closes the row object opened with type FF at the top of the loop.
                    writer.WriteEndObject()
                End While
            End If

            Reader2.Close()
            connect.Close()
            Command2.Dispose()
            connect.Dispose()
        Catch ex As Exception
            Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Firefighter Rescue")
            FileErrorListBox.Items.Add(ex.Message)
        Finally
            ' Runs on success and failure alike, so the connection is released even when the read
            ' or a write throws; disposing again after the Dispose in the Try does no harm.
            If connect IsNot Nothing Then connect.Dispose()
        End Try
    End Sub

End Class
