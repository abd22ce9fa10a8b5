' Writes the hazardous-situation, fire and alarm sections of an incident's JSON export, reading
' each from its own MySQL table filtered by the form's CustomerID and IncidentID. All three subs
' write into the form's shared writer, so each must be called while that writer is inside an open
' JSON object. When a sub succeeds, it leaves the writer at the same depth it found. Form members
' decide which sections appear: Hazard gates the hazard sub, Fire gates the fire sub, and
' StructureFire gates the alarm sub as well as the structure block inside the fire section.
' Exceptions are not rethrown; each becomes two lines in FileErrorListBox and the cursor is reset.
Imports System.Drawing.Printing
Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Linq
Imports System.Net.Mail
Imports MailBee
Imports MailBee.Global
Imports MailBee.SmtpMail
Imports MailBee.ImapMail
Imports MailBee.Imap
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Partial Public Class frmNERIS_Exporter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one "hazsit_detail" object per hazard row into the shared writer. Its connection and
    ''' reader are declared before the Try so that the Catch block can still close them after a
    ''' failure partway through.
    ''' </summary>
    Private Sub LoadHazards()
        Dim conn As MySqlConnection = Nothing
        Dim reader As MySqlDataReader = Nothing
        Try
            ' When Hazard is False, nothing is written and no connection is opened.
            If Hazard = False Then Exit Sub

            conn = New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim query As String
            ' Both IDs are passed as parameters rather than built into the SQL text.
            query = "SELECT* FROM NERIS_mod_hazard WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
            Dim Command As MySqlCommand = New MySqlCommand(query, conn)
            Command.Parameters.AddWithValue("@CustomerID", CustomerID)
            Command.Parameters.AddWithValue("@IncidentID", IncidentID)
            ' CloseConnection ties the connection to the reader, so closing the reader also closes
            ' the connection; the explicit Close and Dispose calls below still run afterwards.
            reader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            ' With no matching rows nothing is written, so hazsit_detail is absent from the output
            ' rather than written as an empty object.
            If reader.HasRows Then
                Do While reader.Read()
                    ' WritePropertyName needs the writer to be inside an open object, which the
                    ' caller must already have started.
                    writer.WritePropertyName("hazsit_detail")
                    writer.WriteStartObject()
                    ' Each optional field passes the same two checks: a NULL column and an empty
                    ' string both leave the property out, so the JSON never carries null or "" for
                    ' it. Only the disposition value is explicitly uppercased here.
                    If IsDBNull(reader("hazsit_disposition")) = False Then
                        If reader("hazsit_disposition") <> "" Then
                            writer.WritePropertyName("disposition")
                            writer.WriteValue((reader("hazsit_disposition").ToString().ToUpper()))

                        End If

                    End If
                    If IsDBNull(reader("hazsit_evacuated")) = False Then
                        ' Zero passes this test, so an evacuated count of 0 is written; only a
                        ' negative stored value is left out.
                        If (reader("hazsit_evacuated") >= 0) Then

                            writer.WritePropertyName("evacuated")
                            writer.WriteValue((reader("hazsit_evacuated")))


                        End If

                    End If
                    ' The chemicals array is built only when this column reads as true, and then
                    ' it holds exactly one element with release_occurred set to true; when the
                    ' column is false, no chemicals key appears.
                    If reader("chemical_release_occurred") Then
                        writer.WritePropertyName("chemicals")
                        writer.WriteStartArray()
                        writer.WriteStartObject()
                        writer.WritePropertyName("release_occurred")
                        writer.WriteValue(True)
                        If IsDBNull(reader("chemical_dot_class")) = False Then
                            If (reader("chemical_dot_class") <> "") Then
                                writer.WritePropertyName("dot_class")
                                writer.WriteValue((reader("chemical_dot_class".ToUpper())))
                            End If
                        End If
                        If IsDBNull(reader("chemical_name")) = False Then
                            If (reader("chemical_name") <> "") Then
                                writer.WritePropertyName("name")
                                writer.WriteValue((reader("chemical_name".ToUpper())))

                            End If
                        End If
                        ' The release object is always opened inside the chemical element, so it
                        ' is written as {} when cause, physical state and released-into are all
                        ' NULL or empty.
                        writer.WritePropertyName("release")
                        writer.WriteStartObject()

                        If IsDBNull(reader("chemical_release_cause")) = False Then
                            If (reader("chemical_release_cause") <> "") Then
                                writer.WritePropertyName("cause")
                                writer.WriteValue((reader("chemical_release_cause".ToUpper())))

                            End If
                        End If
                        If IsDBNull(reader("chemical_physical_state")) = False Then
                            If (reader("chemical_physical_state") <> "") Then
                                writer.WritePropertyName("physical_state")
                                writer.WriteValue((reader("chemical_physical_state".ToUpper())))

                            End If
                        End If
                        If IsDBNull(reader("chemical_release_into")) = False Then
                            If (reader("chemical_release_into") <> "") Then
                                writer.WritePropertyName("released_into")
                                writer.WriteValue((reader("chemical_release_into".ToUpper())))

                            End If
                        End If
                        ' These three closes mirror the opens in reverse order (release object,
                        ' chemical element, chemicals array), so the array ends up holding one
                        ' element that contains the release object.
                        writer.WriteEndObject()
                        writer.WriteEndObject()
                        writer.WriteEndArray()
                    End If
                    ' Closes the hazsit_detail object opened at the top of the loop, which returns
                    ' the writer to the caller's depth.
                    writer.WriteEndObject()
                Loop
            End If
            ' On success the reader, connection and command are released here; after a failure the
            ' Catch block closes the reader and disposes the connection instead.
            reader.Close()
            conn.Close()
            Command.Dispose()
            conn.Dispose()
        Catch ex As Exception
            ' The exception is not rethrown: it becomes a module label and its message in the
            ' list, and the caller carries on after this sub returns.
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Hazard Module")
            FileErrorListBox.Items.Add(ex.Message)
            ' The Nothing checks cover a failure that happens before the connection or the reader
            ' was created.
            If reader IsNot Nothing Then reader.Close()
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes one "fire_detail" object per fire row. Each object holds two arrays that are always
    ''' written and, depending on form members, a structure or outside location_detail block.
    ''' </summary>
    Private Sub LoadFire()
        Try
            ' Skipped entirely when Fire is False.
            If Fire = False Then Exit Sub
            Dim conn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim query As String
            query = "SELECT* FROM NERIS_mod_fire WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
            Dim Command As MySqlCommand = New MySqlCommand(query, conn)
            Command.Parameters.AddWithValue("@CustomerID", CustomerID)
            Command.Parameters.AddWithValue("@IncidentID", IncidentID)
            Dim reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                Do While reader.Read()
                    writer.WritePropertyName("fire_detail")
                    writer.WriteStartObject()

                    ' Water supply and investigation need follow the NULL-or-empty skip rule, so
                    ' the property is absent rather than null.
                    If IsDBNull(reader("fire_water_supply")) = False Then
                        If (reader("fire_water_supply") <> "") Then
                            writer.WritePropertyName("water_supply")
                            writer.WriteValue((reader("fire_water_supply".ToUpper())))

                        End If
                    End If

                    If IsDBNull(reader("fire_investigation_need")) = False Then
                        If (reader("fire_investigation_need") <> "") Then
                            writer.WritePropertyName("investigation_needed")
                            writer.WriteValue((reader("fire_investigation_need".ToUpper())))

                        End If
                    End If
                    ' investigation_types is always written as an array; both a NULL column and an
                    ' empty one give ["NONE"].
                    writer.WritePropertyName("investigation_types")
                    writer.WriteStartArray()
                    If IsDBNull(reader("fire_investigation_type")) = False Then
                        Dim fireinvestigationTypes As String = reader("fire_investigation_type".ToUpper())
                        If fireinvestigationTypes = String.Empty Then
                            writer.WriteValue("NONE")

                        Else
                            ' The column holds a comma-separated list. For example, "AA,BB" has
                            ' length 5, passes the length test and becomes ["AA","BB"]. A value of
                            ' two characters or fewer fails the test and leaves the array empty.
                            ' Parts are written exactly as split, so a space after a comma stays
                            ' in the value.
                            Dim stringParts As Array = fireinvestigationTypes.Split(","c)
                            If fireinvestigationTypes.Length > 2 Then
                                For i As Integer = 0 To stringParts.Length - 1
                                    Dim value As String
                                    value = stringParts(i)

                                    writer.WriteValue(value)
                                Next
                            End If
                        End If
                    Else
                        writer.WriteValue("NONE")

                    End If
                    writer.WriteEndArray()
                    ' suppression_appliances follows the same rules: NULL or empty gives ["NONE"],
                    ' a list longer than two characters is split on commas, and anything shorter
                    ' leaves the array empty.
                    writer.WritePropertyName("suppression_appliances")
                    writer.WriteStartArray()
                    If IsDBNull(reader("fire_suppression_appliance")) = False Then
                        Dim writesuppression_appliances As String = reader("fire_suppression_appliance".ToUpper())
                        If writesuppression_appliances = String.Empty Then
                            writer.WriteValue("NONE")

                        Else
                            Dim stringParts As Array = writesuppression_appliances.Split(","c)
                            If writesuppression_appliances.Length > 2 Then
                                For i As Integer = 0 To stringParts.Length - 1
                                    Dim value As String
                                    value = stringParts(i)

                                    writer.WriteValue(value)
                                Next
                            End If
                        End If
                    Else
                        writer.WriteValue("NONE")

                    End If
                    writer.WriteEndArray()
                    ' The structure block depends on the form's StructureFire member, not on
                    ' anything in this row, and its type is always "STRUCTURE".
                    If StructureFire = True Then
                        writer.WritePropertyName("location_detail")
                        writer.WriteStartObject()
                        writer.WritePropertyName("type")
                        writer.WriteValue(("STRUCTURE"))
                        ' Arrival condition, cause, damage and room of origin each follow the
                        ' NULL-or-empty skip rule; the room is written under the name
                        ' room_of_origin_type.
                        If IsDBNull(reader("structure_arrival_conditions")) = False Then
                            If (reader("structure_arrival_conditions") <> "") Then
                                writer.WritePropertyName("arrival_condition")
                                writer.WriteValue((reader("structure_arrival_conditions".ToUpper())))

                            End If
                        End If

                        If IsDBNull(reader("structure_fire_cause")) = False Then
                            If (reader("structure_fire_cause") <> "") Then
                                writer.WritePropertyName("cause")
                                writer.WriteValue((reader("structure_fire_cause".ToUpper())))

                            End If
                        End If

                        If IsDBNull(reader("structure_damage")) = False Then
                            If (reader("structure_damage") <> "") Then
                                writer.WritePropertyName("damage_type")
                                writer.WriteValue((reader("structure_damage".ToUpper())))

                            End If
                        End If
                        ' Unlike the text fields, floor of origin is checked only for NULL, so any
                        ' non-NULL value is written, including an empty one.
                        If IsDBNull(reader("structure_floor_of_origin")) = False Then
                            writer.WritePropertyName("floor_of_origin")
                            writer.WriteValue((reader("structure_floor_of_origin".ToUpper())))

                        End If
                        If IsDBNull(reader("structure_room_of_origin")) = False Then

                            If (reader("structure_room_of_origin") <> "") Then
                                writer.WritePropertyName("room_of_origin_type")
                                writer.WriteValue((reader("structure_room_of_origin".ToUpper())))

                            End If
                        End If
                        ' progression_evident is always written as false; no column is read for
                        ' it.
                        writer.WritePropertyName("progression_evident")
                        writer.WriteValue(False)
                        writer.WriteEndObject()
                    End If

                    ' The outside block is tested separately from the structure block. It has type
                    ' "OUTSIDE", and its cause follows the NULL-or-empty skip rule.
                    If OutsideFire = True Then
                        writer.WritePropertyName("location_detail")
                        writer.WriteStartObject()
                        writer.WritePropertyName("type")
                        writer.WriteValue(("OUTSIDE"))
                        ' Acres burned is written as the column holds it, with only a NULL check,
                        ' so a stored 0 still appears.
                        If IsDBNull(reader("outside_fire_acres_burned")) = False Then
                            writer.WritePropertyName("acres_burned")
                            writer.WriteValue((reader("outside_fire_acres_burned")))

                        End If

                        If IsDBNull(reader("outside_fire_cause")) = False Then
                            If (reader("outside_fire_cause") <> "") Then
                                writer.WritePropertyName("cause")
                                writer.WriteValue((reader("outside_fire_cause".ToUpper())))

                            End If
                        End If


                        writer.WriteEndObject()
                    End If
                    ' Closes fire_detail; each location block closes its own object before this
                    ' point.
                    writer.WriteEndObject()
                Loop
            End If
            ' This cleanup runs only on the success path.
            reader.Close()
            conn.Close()
            Command.Dispose()
            conn.Dispose()

        Catch ex As Exception
            ' The error is reported in FileErrorListBox and not rethrown, so the caller continues
            ' after a fire-module failure.
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Fire Module")
            FileErrorListBox.Items.Add(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes smoke_alarm, fire_alarm and other_alarm straight into the caller's open object, with
    ''' no wrapper property of its own. Each alarm appears only when its presence column is not
    ''' NULL. A presence of "PRESENT" gives the detailed form; any other value gives a presence
    ''' object that holds just that value as its type.
    ''' </summary>
    Private Sub LoadFireAlarm()
        Dim conn As MySqlConnection = Nothing
        Dim reader As MySqlDataReader = Nothing
        Try
            ' Gated by StructureFire, so alarms are exported only when the structure location
            ' block applies.
            If StructureFire = False Then Exit Sub

            conn = New MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()
            Dim query As String
            query = "SELECT* FROM NERIS_mod_risk_reduction WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
            Dim Command As MySqlCommand = New MySqlCommand(query, conn)
            Command.Parameters.AddWithValue("@CustomerID", CustomerID)
            Command.Parameters.AddWithValue("@IncidentID", IncidentID)
            reader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                Do While reader.Read()

                    If IsDBNull(reader("smoke_alarm_presence")) = False Then
                        ' A PRESENT smoke alarm is written only when the operation column is also
                        ' non-NULL; if operation is NULL, this row writes no smoke_alarm property
                        ' at all.
                        If CStr(reader("smoke_alarm_presence".ToUpper())) = "PRESENT" Then
                            If IsDBNull(reader("smoke_alarm_operation")) = False Then
                                Dim writeAlarmOperation As String
                                ' The operation is uppercased before the comparisons below, so a
                                ' stored "failed_to_operate" still selects the FAILED_TO_OPERATE
                                ' branch.
                                writeAlarmOperation = reader("smoke_alarm_operation").ToString().ToUpper()
                                ' The resulting shape is smoke_alarm { presence { type, working,
                                ' alarm_types[], operation { alerted_failed_other { type, ... } }
                                ' } }. operation sits inside presence because presence is not
                                ' closed until after the operation branches.
                                writer.WritePropertyName("smoke_alarm")
                                writer.WriteStartObject()
                                writer.WritePropertyName("presence")
                                writer.WriteStartObject()
                                writer.WritePropertyName("type")
                                writer.WriteValue(("PRESENT"))
                                ' A NULL working column leaves "working" out.
                                If IsDBNull(reader("smoke_alarm_working")) = False Then
                                    writer.WritePropertyName("working")
                                    ' CBool converts the stored value, so a numeric 1 becomes true
                                    ' and 0 becomes false.
                                    writer.WriteValue(CBool(reader("smoke_alarm_working")))
                                End If

                                writer.WritePropertyName("alarm_types")
                                writer.WriteStartArray()
                                ' Once this branch runs, alarm_types is always present. A NULL
                                ' type column leaves it empty. A non-NULL value uses the same
                                ' comma split and more-than-two-characters test as the fire
                                ' arrays, but with no "NONE" fallback.
                                If IsDBNull(reader("smoke_alarm_type")) = False Then
                                    Dim writesmoke_alarm_type As String = reader("smoke_alarm_type".ToUpper())

                                    Dim stringParts As Array = writesmoke_alarm_type.Split(","c)
                                    If writesmoke_alarm_type.Length > 2 Then
                                        For i As Integer = 0 To stringParts.Length - 1
                                            Dim value As String
                                            value = stringParts(i)

                                            writer.WriteValue(value)
                                        Next
                                    End If
                                End If
                                writer.WriteEndArray()
                                ' Each of the three known operation values writes its own type.
                                ' OPERATED_ALERTED_OCCUPANT can add occupant_action and
                                ' FAILED_TO_OPERATE can add failure_reason; each extra field is
                                ' skipped when NULL or empty.
                                If writeAlarmOperation = "OPERATED_FAILED_TO_ALERT_OCCUPANT" Then
                                    writer.WritePropertyName("operation")
                                    writer.WriteStartObject()
                                    writer.WritePropertyName("alerted_failed_other")
                                    writer.WriteStartObject()
                                    writer.WritePropertyName("type")
                                    writer.WriteValue(("OPERATED_FAILED_TO_ALERT_OCCUPANT"))
                                    writer.WriteEndObject()
                                    writer.WriteEndObject()

                                ElseIf writeAlarmOperation = "OPERATED_ALERTED_OCCUPANT" Then
                                    writer.WritePropertyName("operation")
                                    writer.WriteStartObject()
                                    writer.WritePropertyName("alerted_failed_other")
                                    writer.WriteStartObject()
                                    writer.WritePropertyName("type")
                                    writer.WriteValue(("OPERATED_ALERTED_OCCUPANT"))
                                    If IsDBNull(reader("smoke_alarm_operation_action")) = False Then
                                        If reader("smoke_alarm_operation_action") <> "" Then
                                            writer.WritePropertyName("occupant_action")
                                            writer.WriteValue((reader("smoke_alarm_operation_action".ToUpper())))

                                        End If
                                    End If


                                    writer.WriteEndObject()
                                    writer.WriteEndObject()

                                ElseIf writeAlarmOperation = "FAILED_TO_OPERATE" Then
                                    writer.WritePropertyName("operation")
                                    writer.WriteStartObject()
                                    writer.WritePropertyName("alerted_failed_other")
                                    writer.WriteStartObject()
                                    writer.WritePropertyName("type")
                                    writer.WriteValue(("FAILED_TO_OPERATE"))
                                    If IsDBNull(reader("smoke_alarm_operation_fail")) = False Then
                                        If reader("smoke_alarm_operation_fail") <> "" Then
                                            writer.WritePropertyName("failure_reason")
                                            writer.WriteValue((reader("smoke_alarm_operation_fail".ToUpper())))

                                        End If
                                    End If

                                    writer.WriteEndObject()
                                    writer.WriteEndObject()
                                Else
                                    writer.WritePropertyName("operation")
                                    writer.WriteStartObject()
                                    writer.WritePropertyName("alerted_failed_other")
                                    writer.WriteStartObject()

                                    If IsDBNull(reader("smoke_alarm_operation")) = False Then
                                        If (reader("smoke_alarm_operation") <> "") Then
                                            writer.WritePropertyName("type")
                                            writer.WriteValue((reader("smoke_alarm_operation".ToUpper())))

                                        End If
                                    End If
                                    writer.WriteEndObject()
                                    writer.WriteEndObject()
                                End If
                                ' These two closes end presence and then smoke_alarm, balancing
                                ' the opens made before the operation branches.
                                writer.WriteEndObject()
                                writer.WriteEndObject()
                            End If
                        Else
                            ' Any other stored presence value V gives smoke_alarm { presence {
                            ' type: V } }; an empty value gives an empty presence object.
                            writer.WritePropertyName("smoke_alarm")
                            writer.WriteStartObject()
                            writer.WritePropertyName("presence")
                            writer.WriteStartObject()
                            If IsDBNull(reader("smoke_alarm_presence")) = False Then
                                If (reader("smoke_alarm_presence") <> "") Then
                                    writer.WritePropertyName("type")
                                    writer.WriteValue((reader("smoke_alarm_presence".ToUpper())))

                                End If
                            End If
                            writer.WriteEndObject()
                            writer.WriteEndObject()
                        End If
                    End If
                    If IsDBNull(reader("fire_alarm_presence")) = False Then
                        ' A present fire alarm writes presence type PRESENT, an alarm_types array
                        ' and an optional operation_type, all inside presence.
                        If CStr(reader("fire_alarm_presence".ToUpper())) = "PRESENT" Then
                            writer.WritePropertyName("fire_alarm")
                            writer.WriteStartObject()
                            writer.WritePropertyName("presence")
                            writer.WriteStartObject()
                            writer.WritePropertyName("type")
                            writer.WriteValue(("PRESENT"))
                            writer.WritePropertyName("alarm_types")
                            writer.WriteStartArray()
                            ' The fire alarm type becomes a single array element with no comma
                            ' split, unlike the smoke and other alarm types, so "A,B" stays one
                            ' element.
                            If IsDBNull(reader("fire_alarm_type")) = False Then
                                If (reader("fire_alarm_type") <> "") Then
                                    writer.WriteValue((reader("fire_alarm_type".ToUpper())))

                                End If
                            End If
                            writer.WriteEndArray()
                            ' operation_type is left out when NULL or empty; fire_alarm has no
                            ' nested operation object, unlike smoke_alarm.
                            If IsDBNull(reader("fire_alarm_operation")) = False Then
                                If (reader("fire_alarm_operation") <> "") Then
                                    writer.WritePropertyName("operation_type")
                                    writer.WriteValue((reader("fire_alarm_operation".ToUpper())))

                                End If
                            End If
                            writer.WriteEndObject()
                            writer.WriteEndObject()

                        Else
                            ' Any other presence value is written as the presence type, or omitted
                            ' when empty, which leaves presence as {}.
                            writer.WritePropertyName("fire_alarm")
                            writer.WriteStartObject()
                            writer.WritePropertyName("presence")
                            writer.WriteStartObject()
                            If IsDBNull(reader("fire_alarm_presence")) = False Then
                                If (reader("fire_alarm_presence") <> "") Then
                                    writer.WritePropertyName("type")
                                    writer.WriteValue((reader("fire_alarm_presence".ToUpper())))

                                End If
                            End If
                            writer.WriteEndObject()
                            writer.WriteEndObject()
                        End If
                    End If
                    If IsDBNull(reader("other_alarm_presence")) = False Then
                        ' The other-alarm block mirrors the fire alarm's PRESENT handling, but it
                        ' splits its type list on commas and has no operation field.
                        If CStr(reader("other_alarm_presence".ToUpper())) = "PRESENT" Then
                            writer.WritePropertyName("other_alarm")
                            writer.WriteStartObject()
                            writer.WritePropertyName("presence")
                            writer.WriteStartObject()
                            writer.WritePropertyName("type")
                            writer.WriteValue(("PRESENT"))
                            writer.WritePropertyName("alarm_types")
                            writer.WriteStartArray()

                            If IsDBNull(reader("other_alarm_type")) = False Then
                                Dim writeother_alarm_type As String = reader("other_alarm_type".ToUpper())

                                Dim stringParts As Array = writeother_alarm_type.Split(","c)
                                ' Same length test as the smoke alarm types: a value of two
                                ' characters or fewer writes nothing, so alarm_types stays empty.
                                If writeother_alarm_type.Length > 2 Then
                                    For i As Integer = 0 To stringParts.Length - 1
                                        Dim value As String
                                        value = stringParts(i)

                                        writer.WriteValue(value)
                                    Next
                                End If
                            End If
                            writer.WriteEndArray()

                            writer.WriteEndObject()
                            writer.WriteEndObject()
                        Else
                            ' Other alarms that are not PRESENT use the same presence-only form as
                            ' the smoke and fire alarms.
                            writer.WritePropertyName("other_alarm")
                            writer.WriteStartObject()
                            writer.WritePropertyName("presence")
                            writer.WriteStartObject()
                            If IsDBNull(reader("other_alarm_presence")) = False Then
                                If (reader("other_alarm_presence") <> "") Then
                                    writer.WritePropertyName("type")
                                    writer.WriteValue((reader("other_alarm_presence".ToUpper())))

                                End If
                            End If
                            writer.WriteEndObject()
                            writer.WriteEndObject()
                        End If
                    End If
                Loop
            End If
            ' Closing the reader also closes the connection because of CloseConnection; the later
            ' calls release the command and connection objects.
            reader.Close()
            conn.Close()
            Command.Dispose()
            conn.Dispose()
        Catch ex As Exception
            ' The failure is reported and not rethrown; the reader is closed and the connection
            ' disposed only if they were created before the error.
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Fire and Smoke Alarms")
            FileErrorListBox.Items.Add(ex.Message)
            If reader IsNot Nothing Then reader.Close()
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Sub


End Class
