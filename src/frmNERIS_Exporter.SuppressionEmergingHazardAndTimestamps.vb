' Reads the current incident's fire-suppression, emerging-hazard and tactic-timestamp rows from
' MySQL and writes them as JSON properties onto the form's shared writer. Each of the three
' methods opens its own connection and filters its table by CustomerID and IncidentID. Each writes
' property names directly, so the caller must already have a JSON object open on writer and must
' close it afterwards. None of them rethrows. A failure resets the cursor and adds a message to
' FileErrorListBox, and anything already written to writer stays in the output.
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json

Partial Public Class frmNERIS_Exporter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes fire_suppression and cooking_fire_suppression for each matching risk-reduction row.
    ''' When StructureFire is False nothing is read or written. A second matching row would write
    ''' both property names again into the same enclosing object.
    ''' </summary>
    Private Sub LoadAutomaticFireSuppression()
        Try

            If StructureFire = False Then Exit Sub
            Dim MysqlConn6 As MySqlConnection
            MysqlConn6 = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn6.Open()
            Dim selectSQL1 As String
            selectSQL1 = "SELECT* FROM NERIS_mod_risk_reduction " &
        "WHERE Customers_CustomerID = @CustomerID " &
        "AND Incident_IncidentID = @IncidentID"
            Dim cmd1 As MySqlCommand = New MySqlCommand(selectSQL1, MysqlConn6)
            cmd1.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmd1.Parameters.AddWithValue("@IncidentID", IncidentID)
            ' CloseConnection ties the connection's lifetime to the reader, so closing or
            ' disposing reader1 also closes MysqlConn6.
            Using reader1 As MySqlDataReader = cmd1.ExecuteReader(CommandBehavior.CloseConnection)

            ' With no matching row nothing is written, so neither fire_suppression nor
            ' cooking_fire_suppression appears in the output.
            If reader1.HasRows Then
                While reader1.Read
                    ' A null presence column writes nothing for fire_suppression, but the cooking
                    ' block below still runs for the same row.
                    If IsDBNull(reader1("fire_Suppression_presence")) = False Then
                        ' ToUpper here changes only the column name passed to the reader, not the
                        ' value read, so the stored value itself is what gets compared with
                        ' PRESENT.
                        If CStr(reader1("fire_Suppression_presence".ToUpper)) = "PRESENT" Then
                            ' The PRESENT branch builds fire_suppression.presence with type
                            ' PRESENT, an operation_type object wrapping effectiveness, and a
                            ' suppression_types array.
                            writer.WritePropertyName("fire_suppression")
                            writer.WriteStartObject() 'open outer container
                            writer.WritePropertyName("presence")
                            writer.WriteStartObject() 'open presence
                            writer.WritePropertyName("type")
                            writer.WriteValue("PRESENT")
                            writer.WritePropertyName("operation_type")
                            writer.WriteStartObject() 'open operation_type
                            writer.WritePropertyName("effectiveness")
                            writer.WriteStartObject() 'open effectiveness
                            ' sprinklers_activated is written only for the two OPERATED_ outcomes,
                            ' so NO_OPERATION omits it.
                            If IsDBNull(reader1("fire_suppression_operation")) = False AndAlso (reader1("fire_suppression_operation".ToUpper) = "OPERATED_NOT_EFFECTIVE" Or reader1("fire_suppression_operation".ToUpper) = "OPERATED_EFFECTIVE") Then
                                writer.WritePropertyName("sprinklers_activated")
                                writer.WriteValue(reader1("fire_suppression_operation_sprinkler"))
                            End If
                            ' type carries the stored operation value whenever it is non-empty,
                            ' whichever outcome it names.
                            If IsDBNull(reader1("fire_suppression_operation")) = False Then
                                If reader1("fire_suppression_operation") <> "" Then
                                    writer.WritePropertyName("type")
                                    writer.WriteValue(reader1("fire_suppression_operation".ToUpper))
                                End If
                            End If
                            ' failure_reason is written for OPERATED_NOT_EFFECTIVE and
                            ' NO_OPERATION. OPERATED_NOT_EFFECTIVE therefore gets both
                            ' sprinklers_activated and failure_reason, while OPERATED_EFFECTIVE
                            ' gets only sprinklers_activated.
                            If IsDBNull(reader1("fire_suppression_operation")) = False AndAlso (reader1("fire_suppression_operation".ToUpper) = "OPERATED_NOT_EFFECTIVE" Or reader1("fire_suppression_operation".ToUpper) = "NO_OPERATION") Then
                                writer.WritePropertyName("failure_reason")
                                writer.WriteValue(reader1("fire_suppression_operation_failure".ToUpper))
                            End If
                            writer.WriteEndObject() 'close effectiveness
                            writer.WriteEndObject() 'close operation_type
                            writer.WritePropertyName("suppression_types")
                            writer.WriteStartArray()
                            ' Each comma-separated entry of fire_suppression_type becomes one
                            ' object holding its own type. Entries are not trimmed, so "A, B"
                            ' yields the types "A" and " B".
                            If IsDBNull(reader1("fire_suppression_type")) = False Then
                                Dim str1 As String = reader1("fire_suppression_type".ToUpper)
                                Dim SplitString1 As Array = str1.Split(",")
                                ' Values of two characters or fewer produce no entries: "AB" has
                                ' length 2 and is skipped, while "A,B" has length 3 and gives two
                                ' objects.
                                If str1.Length > 2 Then
                                    For intIndex = 0 To SplitString1.Length - 1
                                        Dim lpk As String
                                        lpk = SplitString1(intIndex)
                                        writer.WriteStartObject()
                                        ' full_partial is a per-row value, so every entry in the
                                        ' array gets the same one.
                                        If IsDBNull(reader1("fire_suppression_full_partial")) = False Then
                                            If reader1("fire_suppression_full_partial") <> "" Then
                                                writer.WritePropertyName("full_partial")
                                                writer.WriteValue(reader1("fire_suppression_full_partial".ToUpper))
                                            End If
                                        End If
                                        writer.WritePropertyName("type")
                                        writer.WriteValue(lpk)
                                        writer.WriteEndObject() 'close object
                                    Next
                                    writer.WriteEndArray() 'close suppression_types array
                                End If
                            End If
                            writer.WriteEndObject() 'close presence
                            writer.WriteEndObject() 'close outer object
                        Else

                            ' Any presence value other than PRESENT writes
                            ' fire_suppression.presence with only a type equal to the stored
                            ' value, with no operation_type or suppression_types.
                            writer.WritePropertyName("fire_suppression")
                            writer.WriteStartObject() 'open outer container
                            writer.WritePropertyName("presence")
                            writer.WriteStartObject() 'open presence
                            If IsDBNull(reader1("fire_suppression_presence")) = False Then
                                If reader1("fire_suppression_presence") <> "" Then
                                    writer.WritePropertyName("type")
                                    writer.WriteValue(reader1("fire_suppression_presence".ToUpper))
                                End If
                            End If

                            writer.WriteEndObject() 'close presence
                            writer.WriteEndObject() 'close outer object
                        End If
                    End If
                    ' Cooking suppression follows the same PRESENT/other split. Its
                    ' suppression_types is a flat array of strings rather than objects, and it has
                    ' no operation or effectiveness details.
                    If IsDBNull(reader1("cooking_fire_Suppression_presence")) = False Then
                        If CStr(reader1("cooking_fire_Suppression_presence".ToUpper)) = "PRESENT" Then
                            writer.WritePropertyName("cooking_fire_suppression")
                            writer.WriteStartObject() 'open outer container
                            writer.WritePropertyName("presence")
                            writer.WriteStartObject() 'open presence
                            writer.WritePropertyName("type")
                            ' type is copied from the column here rather than written as the
                            ' literal PRESENT.
                            writer.WriteValue(reader1("cooking_fire_suppression_presence".ToUpper))
                            writer.WritePropertyName("suppression_types")
                            writer.WriteStartArray()
                            If IsDBNull(reader1("cooking_fire_suppression_type")) = False Then
                                Dim str1 As String = reader1("cooking_fire_suppression_type".ToUpper)
                                Dim SplitString1 As Array = str1.Split(",")
                                ' The same length rule applies: "A,B" gives the two strings "A"
                                ' and "B", while two characters or fewer leave the array empty.
                                ' The array is closed below whether or not entries were written.
                                If str1.Length > 2 Then
                                    For intIndex = 0 To SplitString1.Length - 1
                                        writer.WriteValue(SplitString1(intIndex))
                                    Next
                                End If
                            End If
                            writer.WriteEndArray()
                            writer.WriteEndObject() 'close presence
                            writer.WriteEndObject() 'close outer object
                        Else
                            writer.WritePropertyName("cooking_fire_suppression")
                            writer.WriteStartObject() 'open outer container
                            writer.WritePropertyName("presence")
                            writer.WriteStartObject() 'open presence
                            If IsDBNull(reader1("cooking_fire_suppression_presence")) = False Then
                                If reader1("cooking_fire_suppression_presence") <> "" Then
                                    writer.WritePropertyName("type")
                                    writer.WriteValue(reader1("cooking_fire_suppression_presence".ToUpper))
                                End If
                            End If

                            writer.WriteEndObject() 'close presence
                            writer.WriteEndObject() 'close outer object
                        End If
                    End If
                End While
            End If
            ' The reader's Close already closes the connection through CloseConnection, so the
            ' connection calls after it act on a closed connection.
            reader1.Close()
            MysqlConn6.Close()
            cmd1.Dispose()
            MysqlConn6.Dispose()
            End Using
        Catch ex As Exception
            ' The exception is swallowed here, so the caller carries on with the next section
            ' after these two lines are listed.
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Automatic Fire Suppression")
            FileErrorListBox.Items.Add(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes electric_hazards, powergen_hazards and csst_hazard for each matching emerging-hazard
    ''' row. Unlike LoadAutomaticFireSuppression, it does not check StructureFire. The three blocks
    ''' are independent of one another.
    ''' </summary>
    Private Sub LoadEmergingHazard()

        Try

            Dim MysqlConn6 As MySqlConnection
            MysqlConn6 = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn6.Open()
            Dim selectSQL1 As String
            selectSQL1 = "SELECT* FROM NERIS_mod_emerging_hazard " &
        "WHERE Customers_CustomerID = @CustomerID " &
        "AND Incident_IncidentID = @IncidentID"
            Dim cmd1 As MySqlCommand = New MySqlCommand(selectSQL1, MysqlConn6)
            cmd1.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmd1.Parameters.AddWithValue("@IncidentID", IncidentID)
            ' As above, disposing the reader at End Using also closes the connection.
            Using reader1 As MySqlDataReader = cmd1.ExecuteReader(CommandBehavior.CloseConnection)

            If reader1.HasRows Then
                While reader1.Read
                    ' This null check encloses only the electric block; powergen_hazards below
                    ' does not depend on elec_category.
                    If IsDBNull(reader1("elec_category")) = False Then
                        If reader1("elec_category") <> "" Then
                            writer.WritePropertyName("electric_hazards")
                            writer.WriteStartArray()
                            ' electric_hazards holds exactly one object per row.
                            writer.WriteStartObject()
                            If IsDBNull(reader1("elec_target")) = False Then
                                If reader1("elec_target") <> "" Then
                                    writer.WritePropertyName("source_or_target")
                                    writer.WriteValue(reader1("elec_target".ToUpper))
                                End If

                            End If
                            Dim fullstring As String
                            ' type joins category, type and an optional subtype with "||".
                            ' Category A, type B and subtype C give "A||B||C", and a null or empty
                            ' subtype gives "A||B".
                            fullstring = reader1("elec_category".ToUpper) & "||" & reader1("elec_type".ToUpper)
                            If IsDBNull(reader1("elec_subtype")) = False Then
                                If reader1("elec_subtype") <> "" Then
                                    fullstring = fullstring & "||" & reader1("elec_subtype".ToUpper)
                                End If
                            End If
                            writer.WritePropertyName("type")
                            writer.WriteValue(fullstring)
                            writer.WritePropertyName("fire_details")
                            writer.WriteStartObject()
                            ' A null elec_reignition leaves reignition out.
                            If IsDBNull(reader1("elec_reignition")) = False Then
                                writer.WritePropertyName("reignition")
                                ' CBool converts the stored value. A value it cannot convert
                                ' raises an exception, which jumps to the Catch and skips
                                ' everything still unwritten for this method.
                                writer.WriteValue(CBool(reader1("elec_reignition")))
                            End If
                            writer.WritePropertyName("suppression_types")
                            writer.WriteStartArray()
                            ' suppression_types holds at most one entry, the elec_suppress value
                            ' as stored. It is not split on commas, unlike the fire suppression
                            ' types.
                            If IsDBNull(reader1("elec_suppress")) = False Then
                                If reader1("elec_suppress") <> "" Then
                                    writer.WriteValue(reader1("elec_suppress".ToUpper))
                                End If
                            End If
                            writer.WriteEndArray()
                            writer.WriteEndObject()
                            writer.WriteEndObject() 'close hazard object
                            writer.WriteEndArray() 'close electric_hazards array
                        End If
                    End If
                        ' This block runs whenever powergen_hardware_type is non-empty, whatever
                        ' elec_category holds.
                        If IsDBNull(reader1("powergen_hardware_type")) = False Then
                            If reader1("powergen_hardware_type") <> "" Then
                                ' ToUpper applies to the column name only, so
                                ' powergen_hardware_type holds the value exactly as stored.
                                Dim powergen_hardware_type As String = reader1("powergen_hardware_type".ToUpper)
                                writer.WritePropertyName("powergen_hazards")
                                writer.WriteStartArray()
                                writer.WriteStartObject() 'open container
                                writer.WritePropertyName("pv_other")
                                writer.WriteStartObject() 'open pv_other
                                ' Only a value equal to PHOTOVOLTAICS takes this branch. Any other
                                ' value is written unchanged as pv_other.type.
                                If powergen_hardware_type = "PHOTOVOLTAICS" Then
                                    writer.WritePropertyName("type")
                                    writer.WriteValue("PHOTOVOLTAICS")
                                    ' For photovoltaics, source_or_target comes from
                                    ' powergen_pv_type and pv_type from powergen_pv_ignition.
                                    ' pv_type is written whatever that column holds.
                                    If IsDBNull(reader1("powergen_pv_type")) = False Then
                                        If reader1("powergen_pv_type") <> "" Then
                                            writer.WritePropertyName("source_or_target")
                                            writer.WriteValue(reader1("powergen_pv_type".ToUpper))
                                        End If
                                    End If
                                    writer.WritePropertyName("pv_type")
                                    writer.WriteValue(reader1("powergen_pv_ignition".ToUpper))

                                    writer.WriteEndObject() 'close  pv_other
                                    writer.WriteEndObject() 'close container
                                    writer.WriteEndArray() 'close powergen  array
                                Else
                                    ' These checks always pass, because the enclosing block
                                    ' already required a non-empty powergen_hardware_type.
                                    If IsDBNull(reader1("powergen_hardware_type")) = False Then
                                        If reader1("powergen_hardware_type") <> "" Then
                                            writer.WritePropertyName("type")
                                            writer.WriteValue(reader1("powergen_hardware_type".ToUpper))
                                        End If
                                    End If
                                    writer.WriteEndObject() 'close pv_other
                                    writer.WriteEndObject() 'close container
                                    writer.WriteEndArray() 'close powergen  array
                                End If

                            End If
                        End If
                    ' csst_hazard has no guard, so every row emits it, even as an empty object
                    ' when all its columns are null.
                    writer.WritePropertyName("csst_hazard")
                    writer.WriteStartObject()
                    If IsDBNull(reader1("csst_grounded")) = False Then
                        If reader1("csst_grounded") <> "" Then
                            writer.WritePropertyName("grounded")
                            writer.WriteValue(reader1("csst_grounded".ToUpper))
                        End If

                    End If
                    ' As with elec_reignition, a null csst_ignition_source leaves ignition_source
                    ' out.
                    If IsDBNull(reader1("csst_ignition_source")) = False Then
                        writer.WritePropertyName("ignition_source")
                        ' The same CBool conversion as elec_reignition applies, and an
                        ' unconvertible value likewise lands in the Catch.
                        writer.WriteValue(CBool(reader1("csst_ignition_source")))
                    End If

                    ' lightning_suspected is written as the stored value, not converted with CBool
                    ' like ignition_source.
                    If IsDBNull(reader1("csst_lightning")) = False Then
                        If reader1("csst_lightning") <> "" Then
                            writer.WritePropertyName("lightning_suspected")
                            writer.WriteValue(reader1("csst_lightning".ToUpper))
                        End If

                    End If

                    writer.WriteEndObject() 'close csst_hazard

                End While
            End If
            reader1.Close()
            MysqlConn6.Close()
            cmd1.Dispose()
            MysqlConn6.Dispose()
            End Using
        Catch ex As Exception
            ' As in the other methods, the message names the failed section, and the exception is
            ' not passed on.
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Emerging Hazard")
            FileErrorListBox.Items.Add(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes a tactic_timestamps object with type INCIDENT plus one property per valid timestamp
    ''' column. When no row matches, nothing is written, not even an empty object. All rows share
    ''' that one object, so a second row would repeat property names inside it.
    ''' </summary>
    Private Sub LoadtacticTimestamps()
        Try
            Dim MysqlConn6 As MySqlConnection
            MysqlConn6 = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn6.Open()
            Dim selectSQL1 As String
            selectSQL1 = "SELECT* FROM NERIS_mod_tactic_timestamps " &
                    "WHERE Customers_CustomerID = @CustomerID " &
                    "AND Incident_IncidentID = @IncidentID"
            Dim cmd1 As MySqlCommand = New MySqlCommand(selectSQL1, MysqlConn6)
            cmd1.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmd1.Parameters.AddWithValue("@IncidentID", IncidentID)
            ' reader1 is not in a Using block, so the explicit Close below is what closes it, and
            ' with it the connection.
            Dim reader1 As MySqlDataReader = cmd1.ExecuteReader(CommandBehavior.CloseConnection)

            If reader1.HasRows Then
                writer.WritePropertyName("tactic_timestamps")
                writer.WriteStartObject()
                writer.WritePropertyName("type")
                writer.WriteValue("INCIDENT")

                While reader1.Read
                    ' IsDate is False for a null column, so a missing time is left out rather than
                    ' written as null.
                    If IsDate(reader1("time_command_established")) = True Then
                        Dim varDate As Date
                        varDate = reader1("time_command_established")
                        writer.WritePropertyName("command_established")
                        ' The format gives a four-digit year, month and day, a literal T, 24-hour
                        ' time to the second, then zzz. For a DateTime, zzz is the local machine's
                        ' UTC offset, not one stored with the value. For example, 21:05:07 on a
                        ' machine at UTC-05:00 ends in "T21:05:07-05:00".
                        writer.WriteValue(varDate.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    ' Each following block repeats the same check, conversion and format for its
                    ' own column and property name.
                    If IsDate(reader1("time_completed_sizeup")) = True Then
                        Dim varDate As Date
                        varDate = reader1("time_completed_sizeup")
                        writer.WritePropertyName("completed_sizeup")
                        writer.WriteValue(varDate.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(reader1("time_suppression_complete")) = True Then
                        Dim varDate As Date
                        varDate = reader1("time_suppression_complete")
                        writer.WritePropertyName("suppression_complete")
                        writer.WriteValue(varDate.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(reader1("time_primary_search_begin")) = True Then
                        Dim varDate As Date
                        varDate = reader1("time_primary_search_begin")
                        writer.WritePropertyName("primary_search_begin")
                        writer.WriteValue(varDate.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(reader1("time_primary_search_complete")) = True Then
                        Dim varDate As Date
                        varDate = reader1("time_primary_search_complete")
                        writer.WritePropertyName("primary_search_complete")
                        writer.WriteValue(varDate.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(reader1("time_water_on_fire")) = True Then
                        Dim varDate As Date
                        varDate = reader1("time_water_on_fire")
                        writer.WritePropertyName("water_on_fire")
                        writer.WriteValue(varDate.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(reader1("time_fire_under_control")) = True Then
                        Dim varDate As Date
                        varDate = reader1("time_fire_under_control")
                        writer.WritePropertyName("fire_under_control")
                        writer.WriteValue(varDate.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(reader1("time_fire_knocked_down")) = True Then
                        Dim varDate As Date
                        varDate = reader1("time_fire_knocked_down")
                        writer.WritePropertyName("fire_knocked_down")
                        writer.WriteValue(varDate.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                    If IsDate(reader1("time_extrication_complete")) = True Then
                        Dim varDate As Date
                        varDate = reader1("time_extrication_complete")
                        writer.WritePropertyName("extrication_complete")
                        writer.WriteValue(varDate.ToString("yyyy-MM-ddTHH:mm:sszzz"))
                    End If
                End While
                ' Closes tactic_timestamps only after all rows have added their properties.
                writer.WriteEndObject()
            End If
            reader1.Close()
            MysqlConn6.Close()
            cmd1.Dispose()
            MysqlConn6.Dispose()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Tactical Timestamps")
            FileErrorListBox.Items.Add(ex.Message)
        End Try
    End Sub

End Class
