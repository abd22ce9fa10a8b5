' Reads one incident's rows from several MySQL tables, filtered by the form's CustomerID and
' IncidentID, and writes them as JSON properties through the shared Newtonsoft writer field. Each
' Load method opens its own connection, runs a parameterised query, and appends properties for
' civic location, location use, incident types, actions taken, mutual aid or medical details.
' Every method writes a property name and then a value, so the caller must already have a JSON
' object open on the writer and must call the methods in the order the output needs. Errors are
' not rethrown: each method resets the cursor, adds a message to FileErrorListBox, and leaves in
' the writer whatever it had already written.
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json

Partial Public Class frmNERIS_Exporter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes a "location" object for each civic-location row. Address parts are written only when
    ''' nl_additional_info is set, and the highway or intersection extras depend on its value.
    ''' </summary>
    Private Sub LoadIncidentLocation()
        Try
            ' Holds the uppercased nl_additional_info of the current row and is compared against
            ' "HIGHWAY" and "INTERSECTION" further down.
            Dim incident_classification As String = String.Empty
            Dim LoadLocationConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            LoadLocationConnection.Open()
            Dim SQLILT As String = "SELECT* FROM NERIS_mod_civic_location WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"

            Dim cmdILT As New MySqlCommand(SQLILT, LoadLocationConnection)
            cmdILT.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmdILT.Parameters.AddWithValue("@IncidentID", IncidentID)
            ' CloseConnection ties the connection's lifetime to the reader, so closing the reader
            ' also closes LoadLocationConnection.
            Dim daILT As MySqlDataReader = cmdILT.ExecuteReader(CommandBehavior.CloseConnection)
            If daILT.HasRows Then
                Do While daILT.Read
                    writer.WritePropertyName("location")
                    ' Opens the location object that the WriteEndObject at the bottom of the loop
                    ' closes. Any exception between the two leaves it open.
                    writer.WriteStartObject()

                    ' Each optional column follows the same two-step test: skip when NULL, then
                    ' skip when empty. A property appears only when the column holds text. The <>
                    ' "" comparison is done on the Object value returned by the reader.
                    If IsDBNull(daILT("csop_postal_comm")) = False Then
                        If daILT("csop_postal_comm") <> "" Then
                            writer.WritePropertyName("postal_community")
                            writer.WriteValue(daILT("csop_postal_comm".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("csop_postal_code")) = False Then
                        If daILT("csop_postal_code") <> "" Then
                            writer.WritePropertyName("postal_code")
                            writer.WriteValue(daILT("csop_postal_code".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("csop_county")) = False Then
                        If daILT("csop_county") <> "" Then
                            writer.WritePropertyName("county")
                            writer.WriteValue(daILT("csop_county".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("csop_state")) = False Then
                        If daILT("csop_state") <> "" Then
                            writer.WritePropertyName("state")
                            writer.WriteValue(daILT("csop_state".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("csop_country")) = False Then
                        If daILT("csop_country") <> "" Then
                            writer.WritePropertyName("country")
                            writer.WriteValue(daILT("csop_country".ToUpper))
                        End If
                    End If

                    If IsDBNull(daILT("nl_site")) = False Then
                        If daILT("nl_site") <> "" Then
                            writer.WritePropertyName("site")
                            writer.WriteValue(daILT("nl_site".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("nl_subsite")) = False Then
                        If daILT("nl_subsite") <> "" Then
                            writer.WritePropertyName("subsite")
                            writer.WriteValue(daILT("nl_subsite".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("nl_structure")) = False Then
                        If daILT("nl_structure") <> "" Then
                            writer.WritePropertyName("structure")
                            writer.WriteValue(daILT("nl_structure".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("nl_unit_pre_type")) = False Then
                        If daILT("nl_unit_pre_type") <> "" Then
                            writer.WritePropertyName("unit_prefix")
                            writer.WriteValue(daILT("nl_unit_pre_type".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("nl_unit_value")) = False Then
                        If daILT("nl_unit_value") <> "" Then
                            writer.WritePropertyName("unit_value")
                            writer.WriteValue(daILT("nl_unit_value".ToUpper))
                        End If
                    End If

                    ' The address block below runs only when nl_additional_info is non-NULL. Place
                    ' type and street fields also need it to be non-empty.
                    If IsDBNull(daILT("nl_additional_info")) = False Then
                        If daILT("nl_additional_info") <> "" Then
                            ' Uppercasing makes the later comparisons case-insensitive, so a
                            ' stored "highway" still matches "HIGHWAY".
                            incident_classification = daILT("nl_additional_info").ToString.ToUpper

                            If IsDBNull(daILT("place")) = False Then
                                If daILT("place") <> "" Then
                                    writer.WritePropertyName("place_type")
                                    writer.WriteValue(daILT("place".ToUpper))
                                End If
                            End If

                            If IsDBNull(daILT("sn_pre_dir")) = False Then
                                If daILT("sn_pre_dir") <> "" Then
                                    writer.WritePropertyName("street_prefix_direction")
                                    writer.WriteValue(daILT("sn_pre_dir".ToUpper))
                                End If
                            End If

                            ' an_number is compared numerically, so zero and negative numbers are
                            ' omitted. The value is written as read, without conversion to text.
                            If IsDBNull(daILT("an_number")) = False Then
                                If daILT("an_number") > 0 Then
                                    writer.WritePropertyName("number")
                                    writer.WriteValue(daILT("an_number"))
                                End If
                            End If

                            If IsDBNull(daILT("sn_street_name")) = False Then
                                If daILT("sn_street_name") <> "" Then
                                    writer.WritePropertyName("street")
                                    writer.WriteValue(daILT("sn_street_name".ToUpper))
                                End If
                            End If

                            If IsDBNull(daILT("sn_post_type")) = False Then
                                If daILT("sn_post_type") <> "" Then
                                    writer.WritePropertyName("street_postfix")
                                    writer.WriteValue(daILT("sn_post_type".ToUpper))
                                End If
                            End If

                            If IsDBNull(daILT("sn_post_directional")) = False Then
                                If daILT("sn_post_directional") <> "" Then
                                    writer.WritePropertyName("street_postfix_direction")
                                    writer.WriteValue(daILT("sn_post_directional".ToUpper))
                                End If
                            End If
                        End If

                        ' Direction of travel and distance marker are added only for highway
                        ' locations. They are also subject to the usual NULL and empty checks.
                        If incident_classification = "HIGHWAY" Then
                            If IsDBNull(daILT("sn_dir_of_travel")) = False Then
                                If daILT("sn_dir_of_travel") <> "" Then
                                    writer.WritePropertyName("direction_of_travel")
                                    writer.WriteValue(daILT("sn_dir_of_travel".ToUpper))
                                End If
                            End If
                            If IsDBNull(daILT("an_distance_marker")) = False Then
                                If daILT("an_distance_marker") <> "" Then
                                    writer.WritePropertyName("distance_marker")
                                    writer.WriteValue(daILT("an_distance_marker".ToUpper))
                                End If
                            End If
                        End If

                        ' For an intersection the output is a one-element cross_streets array. The
                        ' modifier is always INCIDENT_IN_INTERSECTION, so if cross_street is empty
                        ' the element holds only the modifier.
                        If incident_classification = "INTERSECTION" Then
                            writer.WritePropertyName("cross_streets")
                            writer.WriteStartArray()
                            writer.WriteStartObject()
                            If IsDBNull(daILT("cross_street")) = False Then
                                If daILT("cross_street") <> "" Then
                                    writer.WritePropertyName("street")
                                    writer.WriteValue(daILT("cross_street".ToUpper))
                                End If
                            End If
                            writer.WritePropertyName("cross_street_modifier")
                            writer.WriteValue("INCIDENT_IN_INTERSECTION")
                            writer.WriteEndObject()
                            writer.WriteEndArray()
                        End If
                    End If
                    writer.WriteEndObject()
                Loop
            End If
            ' The reader is closed before the connection objects are disposed. Because of
            ' CloseConnection, that Close already ends the connection.
            daILT.Close()
            LoadLocationConnection.Close()
            cmdILT.Dispose()
            LoadLocationConnection.Dispose()

        Catch ex As Exception
            ' Any failure is reported in FileErrorListBox and swallowed, so the remaining export
            ' steps still run.
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed Civic Location")
            FileErrorListBox.Items.Add(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes a "location_use" object per row, with an in_use flag, a combined use type, an
    ''' optional secondary use, and a vacancy cause when the location is not in use.
    ''' </summary>
    Private Sub LoadLocationUse()
        ' These are declared outside the Try so that the Catch block can close and dispose
        ' whatever was opened before the failure.
        Dim LoadLocationConnection As MySqlConnection = Nothing
        Dim daILT As MySqlDataReader = Nothing
        Try
            LoadLocationConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            LoadLocationConnection.Open()
            Dim SQLILT As String = "SELECT* FROM NERIS_mod_location_use WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"

            Dim cmdILT As New MySqlCommand(SQLILT, LoadLocationConnection)
            cmdILT.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmdILT.Parameters.AddWithValue("@IncidentID", IncidentID)
            daILT = cmdILT.ExecuteReader(CommandBehavior.CloseConnection)
            If daILT.HasRows Then
                Do While daILT.Read
                    writer.WritePropertyName("location_use")
                    writer.WriteStartObject()
                    writer.WritePropertyName("in_use")
                    writer.WriteStartObject()
                    ' in_use is written as an object that holds a Boolean property of the same
                    ' name, giving {"in_use":{"in_use":true}}.
                    writer.WritePropertyName("in_use")

                    ' CBool on a NULL use_status throws InvalidCastException, which sends the
                    ' method into the Catch block partway through the object.
                    writer.WriteValue(CBool(daILT("use_status")))

                    writer.WriteEndObject()

                    writer.WritePropertyName("use_type")
                    ' Type and subtype are joined with "||". For example, type A and subtype B
                    ' become "A||B".
                    writer.WriteValue(daILT("use_type".ToUpper) & "||" & daILT("use_subtype".ToUpper))
                    ' The inner CBool is turned into the text "true" or "false" and parsed back,
                    ' which yields the same Boolean. The secondary use is written only when
                    ' use_secondary is true.
                    If CBool(CBool(daILT("use_secondary")).ToString.ToLower) = True Then
                        writer.WritePropertyName("secondary_use")
                        writer.WriteValue(daILT("use_type_secondary".ToUpper) & "||" & daILT("use_subtype_secondary".ToUpper))
                    End If

                    ' vacancy_cause is written only for a location that is not in use, so it
                    ' always pairs with in_use false.
                    If CBool(CBool(daILT("use_status")).ToString.ToLower) = False Then
                        writer.WritePropertyName("vacancy_cause")
                        writer.WriteValue(daILT("use_vacancy".ToUpper))
                    End If

                    writer.WriteEndObject()
                Loop
            End If
            daILT.Close()
            LoadLocationConnection.Close()
            cmdILT.Dispose()
            LoadLocationConnection.Dispose()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Location Use")
            FileErrorListBox.Items.Add(ex.Message)
            ' Cleanup runs only for objects that were created before the exception, hence the
            ' Nothing checks.
            If daILT IsNot Nothing Then daILT.Close()
            If LoadLocationConnection IsNot Nothing Then LoadLocationConnection.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Turns the stored incident_final_type list into an "incident_types" array of objects, each
    ''' with a primary flag and a type string.
    ''' </summary>
    Private Sub LoadIncidentType()
        Try
            ' Starts as True, so the first entry is marked primary. Every entry at index 1 or
            ' higher sets it to False.
            Dim primary_type As Boolean = True
            Dim LoadLocationConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            LoadLocationConnection.Open()
            Dim SQLILT As String = "SELECT* FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND IncidentID = @IncidentID"

            Dim cmdILT As New MySqlCommand(SQLILT, LoadLocationConnection)
            cmdILT.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmdILT.Parameters.AddWithValue("@IncidentID", IncidentID)
            Dim daILT As MySqlDataReader = cmdILT.ExecuteReader(CommandBehavior.CloseConnection)
            If daILT.HasRows Then
                ' The array is opened once, before the row loop, and only when the query returned
                ' rows.
                writer.WritePropertyName("incident_types")
                writer.WriteStartArray()
                Do While daILT.Read
                    ' Normalisation trace: "A,B||C,D" becomes "A,B^C,D", then "A||B^C||D" after
                    ' the commas are replaced. Splitting on "^" gives "A||B" and "C||D". Single
                    ' pipes and all spaces are removed before the split.
                    Dim FType As Array = CStr(daILT("incident_final_type")). _
                        Replace("||", "^"). _
                        Replace("|", ""). _
                        Replace(",", "||"). _
                        Replace(" ", "").Split("^")

                    For i = 0 To FType.Length - 1
                        Dim [Type] As String = FType(i)
                        ' Only index 0 keeps primary true, so "A||B" is written as primary and
                        ' "C||D" is not.
                        If i > 0 Then
                            primary_type = False
                        End If

                        writer.WriteStartObject()
                        writer.WritePropertyName("primary")
                        writer.WriteValue(primary_type)
                        writer.WritePropertyName("type")
                        writer.WriteValue([Type])
                        writer.WriteEndObject()
                    Next
                    writer.WriteEndArray()
                Loop
            End If
            daILT.Close()
            LoadLocationConnection.Close()
            cmdILT.Dispose()
            LoadLocationConnection.Dispose()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Incident Type")
            FileErrorListBox.Items.Add(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Writes an "actions_tactics" object for each incident row. It holds either a NOACTION entry
    ''' with a reason, or an ACTION entry that lists the normalised action strings.
    ''' </summary>
    Private Sub LoadActionTaken()
        Dim LoadLocationConnection As MySqlConnection = Nothing
        Dim daILT As MySqlDataReader = Nothing
        Try
            LoadLocationConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            LoadLocationConnection.Open()
            Dim SQLILT As String = "SELECT* FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND IncidentID = @IncidentID"

            Dim cmdILT As New MySqlCommand(SQLILT, LoadLocationConnection)
            cmdILT.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmdILT.Parameters.AddWithValue("@IncidentID", IncidentID)
            daILT = cmdILT.ExecuteReader(CommandBehavior.CloseConnection)
            If daILT.HasRows Then
                Do While daILT.Read
                    Dim NoAction As Boolean = False
                    Dim ArrayTypes As Array
                    ' Assigning a NULL incident_actions_taken to a String throws, and the Catch
                    ' block then reports an Action Taken failure.
                    Dim SDCT As String = daILT("incident_actions_taken")
                    ' This is the same normalisation used for incident types: "||" marks entries,
                    ' commas become "||", and single pipes and spaces are dropped.
                    SDCT = SDCT.Replace("||", "^")
                    SDCT = SDCT.Replace("|", "")
                    SDCT = SDCT.Replace(",", "||")
                    SDCT = SDCT.Replace(" ", "")

                    ' This is a substring test on the whole normalised list. If any entry contains
                    ' NO_ACTION, the list is exported as NOACTION and all the other entries are
                    ' left out.
                    If SDCT.Contains("NO_ACTION") Then
                        NoAction = True
                    End If

                    If NoAction = True Then
                        writer.WritePropertyName("actions_tactics")
                        writer.WriteStartObject()
                        writer.WritePropertyName("action_noaction")
                        writer.WriteStartObject()
                        writer.WritePropertyName("type")
                        writer.WriteValue("NOACTION")
                        writer.WritePropertyName("noaction_type")
                        ' STAGED_STANDBY is checked before NO_INCIDENT_FOUND, and CANCELLED is the
                        ' fallback when neither appears.
                        If SDCT.Contains("STAGED_STANDBY") = True Then
                            writer.WriteValue("STAGED_STANDBY")
                        ElseIf SDCT.Contains("NO_INCIDENT_FOUND") = True Then
                            writer.WriteValue("NO_INCIDENT_FOUND")
                        Else
                            writer.WriteValue("CANCELLED")
                        End If

                        writer.WriteEndObject()
                        writer.WriteEndObject()
                    End If


                    ' Both branches write the same wrapper properties, so the output shape differs
                    ' only in "type" and in whether "noaction_type" or "actions" follows.
                    If NoAction = False Then
                        writer.WritePropertyName("actions_tactics")
                        writer.WriteStartObject()
                        writer.WritePropertyName("action_noaction")
                        writer.WriteStartObject()
                        writer.WritePropertyName("type")
                        writer.WriteValue("ACTION")
                        writer.WritePropertyName("actions")
                        writer.WriteStartArray()

                        ' With SDCT "A||B^C||D" the actions array becomes ["A||B","C||D"]. Each
                        ' entry is written as a plain string.
                        ArrayTypes = SDCT.Split("^")
                        For i = 0 To ArrayTypes.Length - 1
                            Dim ACTTYPES As String = ArrayTypes(i)
                            writer.WriteValue(ACTTYPES)
                        Next

                        writer.WriteEndArray()

                        writer.WriteEndObject()
                        writer.WriteEndObject()
                    End If
                Loop
            End If
            daILT.Close()
            LoadLocationConnection.Close()
            cmdILT.Dispose()
            LoadLocationConnection.Dispose()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Action Taken")
            FileErrorListBox.Items.Add(ex.Message)
            If daILT IsNot Nothing Then daILT.Close()
            If LoadLocationConnection IsNot Nothing Then LoadLocationConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes an "aids" array for incidents whose aid direction is GIVEN or RECEIVED. It looks up
    ''' the NERIS_ID of each named department in MutualAidList and leaves out the reporting
    ''' department itself.
    ''' </summary>
    Private Sub LoadMutualAid()
        Dim LoadLocationConnection As MySqlConnection = Nothing
        Dim daILT As MySqlDataReader = Nothing
        Dim LoadFDConnection As MySqlConnection = Nothing
        ' The inner lookup uses its own connection and reader, separate from the incident reader,
        ' so both result sets can be open at once.
        Dim dardFD As MySqlDataReader = Nothing
        Try
            LoadLocationConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            LoadLocationConnection.Open()
            Dim SQLILT As String = "SELECT* FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND IncidentID = @IncidentID"

            Dim cmdILT As New MySqlCommand(SQLILT, LoadLocationConnection)
            cmdILT.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmdILT.Parameters.AddWithValue("@IncidentID", IncidentID)
            daILT = cmdILT.ExecuteReader(CommandBehavior.CloseConnection)
            If daILT.HasRows Then
                Do While daILT.Read
                    ' ToString on a NULL column gives an empty string, so a NULL direction or type
                    ' never matches and no aids array is written.
                    Dim AIDDirection As String = daILT("incident_aid_direction").ToString.ToUpper
                    Dim AIDType As String = daILT("incident_aid_type").ToString.ToUpper
                    ' Any direction other than GIVEN or RECEIVED, after uppercasing, produces no
                    ' "aids" property at all.
                    If AIDDirection = "GIVEN" Or AIDDirection = "RECEIVED" Then
                        writer.WritePropertyName("aids")
                        writer.WriteStartArray()
                        If IsDBNull(daILT("incident_aid_department_name")) = False Then
                            Dim Str As String = daILT("incident_aid_department_name")
                            ' The names are split on commas without trimming, so "X, Y" looks up
                            ' "X" and " Y" with its leading space.
                            Dim strArry As Array = Str.Split(",")
                            ' The length test applies to the whole unsplit string. With two
                            ' characters or fewer no lookups run, but an empty "aids" array is
                            ' still written.
                            If Str.Length > 2 Then
                                For i = 0 To strArry.Length - 1
                                    Dim AidFD As String = strArry(i)
                                    ' A new connection and reader are opened for each department
                                    ' name and closed at the end of that iteration.
                                    LoadFDConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                                    LoadFDConnection.Open()
                                    Dim SQLSource6 As String = "SELECT NERIS_ID FROM MutualAidList WHERE Customers_CustomerID = @CustomerID AND department = @Department"

                                    Dim cmdfd As New MySqlCommand(SQLSource6, LoadFDConnection)
                                    cmdfd.Parameters.AddWithValue("@CustomerID", CustomerID)
                                    cmdfd.Parameters.AddWithValue("@Department", AidFD)
                                    dardFD = cmdfd.ExecuteReader(CommandBehavior.CloseConnection)

                                    If dardFD.HasRows Then

                                        Do While dardFD.Read

                                            ' NERIS_ID.ToString turns a NULL id into an empty
                                            ' string, which the next check then filters out.
                                            Dim aid_department As String = dardFD("NERIS_ID".ToUpper).ToString

                                            ' Rows with an empty or NULL NERIS id are skipped.
                                            If aid_department <> "" Then
                                                ' department_neris_id is compared for exact
                                                ' equality, so a matching row is left out, and
                                                ' several matching rows for one name each add an
                                                ' element.
                                                If aid_department <> department_neris_id Then
                                                    writer.WriteStartObject()
                                                    writer.WritePropertyName("aid_direction")
                                                    writer.WriteValue(AIDDirection)
                                                    writer.WritePropertyName("aid_type")
                                                    writer.WriteValue(AIDType)
                                                    writer.WritePropertyName("department_neris_id")
                                                    writer.WriteValue(aid_department)
                                                    writer.WriteEndObject()
                                                End If
                                            End If

                                        Loop

                                    End If

                                    dardFD.Close()
                                    LoadFDConnection.Close()
                                    cmdfd.Dispose()
                                    LoadFDConnection.Dispose()
                                Next
                            End If
                        End If
                        ' The array is always closed here, even when no department produced an
                        ' element.
                        writer.WriteEndArray()
                    End If
                Loop
            End If
            daILT.Close()
            LoadLocationConnection.Close()
            cmdILT.Dispose()
            LoadLocationConnection.Dispose()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Mutual Aid")
            FileErrorListBox.Items.Add(ex.Message)
            ' The inner reader and connection are released first, then the outer ones. Each step
            ' runs only for objects that exist at the time of failure.
            If dardFD IsNot Nothing Then dardFD.Close()
            If LoadFDConnection IsNot Nothing Then LoadFDConnection.Dispose()
            If daILT IsNot Nothing Then daILT.Close()
            If LoadLocationConnection IsNot Nothing Then LoadLocationConnection.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Writes "medical_details" for each medical row, but only when the form's Medical flag is set.
    ''' </summary>
    Private Sub LoadMedical()
        Try
            ' With Medical False the method returns before connecting, so no medical property is
            ' written at all.
            If Me.Medical = False Then
                Exit Sub
            End If

            Dim LoadLocationConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            LoadLocationConnection.Open()
            Dim SQLILT As String = "SELECT* FROM NERIS_mod_medical WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"

            Dim cmdILT As New MySqlCommand(SQLILT, LoadLocationConnection)
            cmdILT.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmdILT.Parameters.AddWithValue("@IncidentID", IncidentID)
            Dim daILT As MySqlDataReader = cmdILT.ExecuteReader(CommandBehavior.CloseConnection)
            If daILT.HasRows Then
                Do While daILT.Read
                    ' Every row writes its own "medical_details" property holding a one-element
                    ' array. The four fields inside follow the NULL and empty checks used
                    ' elsewhere.
                    writer.WritePropertyName("medical_details")
                    writer.WriteStartArray()
                    writer.WriteStartObject()
                    If IsDBNull(daILT("patient_evaluation_care")) = False Then
                        If daILT("patient_evaluation_care") <> "" Then
                            writer.WritePropertyName("patient_care_evaluation")
                            writer.WriteValue(daILT("patient_evaluation_care".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("patient_care_report")) = False Then
                        If daILT("patient_care_report") <> "" Then
                            writer.WritePropertyName("patient_care_report_id")
                            writer.WriteValue(daILT("patient_care_report".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("patient_improved_status")) = False Then
                        If daILT("patient_improved_status") <> "" Then
                            writer.WritePropertyName("patient_status")
                            writer.WriteValue(daILT("patient_improved_status".ToUpper))
                        End If
                    End If
                    If IsDBNull(daILT("medical_disposition")) = False Then
                        If daILT("medical_disposition") <> "" Then
                            writer.WritePropertyName("transport_disposition")
                            writer.WriteValue(daILT("medical_disposition".ToUpper))
                        End If
                    End If
                    writer.WriteEndObject()
                    writer.WriteEndArray()
                Loop
            End If
            daILT.Close()
            LoadLocationConnection.Close()
            cmdILT.Dispose()
            LoadLocationConnection.Dispose()

        Catch ex As Exception
            ' The failure is logged and swallowed like the other Load methods, so the Medical
            ' Module message marks where the export stopped writing medical data.
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  Medical Module")
            FileErrorListBox.Items.Add(ex.Message)

        End Try
    End Sub


End Class
