' Builds the non-firefighter rescue part of an incident's JSON from the database, submits the
' incident to NERIS, and then records what the service answered. Load_NON_FF_Rescue appends one
' object per matching row to the form's shared writer. PostNewIncident and UpdateExistingIncident
' check the department and incident IDs, pick the test or production server, and send
' Incident.json through client with POST or PUT. ReadIncidentResponse reads the text held in
' NERIS_Responce and, depending on what it contains, runs one of two UPDATE methods: one stores
' the returned incident ID, the other stores only the submit user and time. Each of those methods
' then refreshes the incidents list form, and the closing handlers bring that form back and
' dispose this one.
Imports System.IO
Imports System.Net.Mail
Imports System.Security.Cryptography.X509Certificates
Imports System.Text.Json.Serialization
Imports System.Web.Script.Serialization
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json

Partial Public Class frmNERIS_Exporter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one JSON object per row of NERIS_mod_rescue_nonff for the current CustomerID and
    ''' IncidentID through the shared writer, so the writer must already stand where a value may
    ''' follow, such as inside an array. With no rows, nothing is written. Each object carries type
    ''' NONFF, optional person fields, a casualty object and a rescue object whose contents depend
    ''' on the rescue type and the primary mode.
    ''' </summary>
    Private Sub Load_NON_FF_Rescue()
        Dim myConnection As MySqlConnection = Nothing
        Try

            myConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            Dim myQuery As String = "SELECT* FROM NERIS_mod_rescue_nonff WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
            Dim command As MySqlCommand = New MySqlCommand(myQuery, myConnection)
            command.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            command.Parameters.Add("@IncidentID", MySqlDbType.VarChar).Value = IncidentID
            ' CloseConnection ties the connection to the reader, so closing the reader at the end
            ' also closes the connection.
            Dim reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read()
                    writer.WriteStartObject()
                    writer.WritePropertyName("type")
                    writer.WriteValue("NONFF")
                    ' Each optional text field is written only when the column is neither NULL nor
                    ' empty, so a blank value drops its property instead of emitting an empty
                    ' string. The NULL test comes first because a late-bound comparison of DBNull
                    ' with a string would throw.
                    If Not IsDBNull(reader("nonff_rescue_birth_month_year")) Then
                        If reader("nonff_rescue_birth_month_year") <> "" Then
                            writer.WritePropertyName("birth_month_year")
                            writer.WriteValue(reader("nonff_rescue_birth_month_year"))
                        End If
                    End If
                    If Not IsDBNull(reader("nonff_rescue_gender")) Then
                        If reader("nonff_rescue_gender") <> "" Then
                            writer.WritePropertyName("gender")
                            writer.WriteValue(reader("nonff_rescue_gender".ToUpper))
                        End If
                    End If
                    If Not IsDBNull(reader("nonff_rescue_race")) Then
                        If reader("nonff_rescue_race") <> "" Then
                            writer.WritePropertyName("race")
                            writer.WriteValue(reader("nonff_rescue_race".ToUpper))
                        End If
                    End If
                    writer.WritePropertyName("casualty")
                    writer.WriteStartObject()
                    ' Any casualty type other than the two injured values, including an empty or
                    ' NULL value, is reported as UNINJURED.
                    Select Case reader("nonff_casualty_casualty_type").ToString
                        ' In this branch the type field repeats the matched casualty type, and
                        ' cause is added only when present; for example INJURED_FATAL with an
                        ' empty cause gives injury_or_noninjury holding only type INJURED_FATAL.
                        Case "INJURED_NONFATAL", "INJURED_FATAL"
                            writer.WritePropertyName("injury_or_noninjury")
                            writer.WriteStartObject()
                            If Not IsDBNull(reader("nonff_casualty_casualty_type")) Then
                                If reader("nonff_casualty_casualty_type") <> "" Then
                                    writer.WritePropertyName("type")
                                    writer.WriteValue(reader("nonff_casualty_casualty_type".ToUpper))
                                End If
                            End If
                            If Not IsDBNull(reader("nonff_casualty_casualty_cause")) Then
                                If reader("nonff_casualty_casualty_cause") <> "" Then
                                    writer.WritePropertyName("cause")
                                    writer.WriteValue(reader("nonff_casualty_casualty_cause".ToUpper))
                                End If
                            End If
                            writer.WriteEndObject()
                            ' The first closing ends injury_or_noninjury and the second ends
                            ' casualty; both branches close the same two objects.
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
                    If Not IsDBNull(reader("nonff_rescue_type")) Then
                        If reader("nonff_rescue_type") <> "" Then
                            writer.WritePropertyName("type")
                            writer.WriteValue(reader("nonff_rescue_type".ToUpper))
                        End If
                    End If
                    ' ToString turns a NULL rescue type into an empty string, which matches no
                    ' case. Only the three RESCUED_BY types produce the actions and impediments
                    ' arrays; every other type gets neither.
                    Dim Rescue_Act As String = reader("nonff_rescue_type").ToString
                    Select Case Rescue_Act
                        Case "RESCUED_BY_FIREFIGHTER", "RESCUED_BY_FF_RIT", "RESCUED_BY_NONFIREFIGHTER"
                            writer.WritePropertyName("actions")
                            writer.WriteStartArray()
                            If Not IsDBNull(reader("nonff_rescue_actions")) Then
                                ' The comma-separated list is split as stored, without trimming,
                                ' so "A, B" yields "A" and " B".
                                Dim actions As String = reader("nonff_rescue_actions".ToUpper)
                                Dim actionArray = actions.Split(",")
                                ' A string of two characters or fewer counts as no actions and
                                ' leaves the array empty; for example "A,B,C" has length 5 and
                                ' becomes three entries, while "A" gives an empty array.
                                If actions.Length > 2 Then
                                    For i = 0 To actionArray.Length - 1
                                        Dim action As String = actionArray(i)
                                        writer.WriteValue(action)
                                    Next
                                End If
                            End If
                            writer.WriteEndArray()
                            writer.WritePropertyName("impediments")
                            writer.WriteStartArray()
                            ' Whenever this branch runs, impediments holds exactly one element,
                            ' taken from the stored impedance column.
                            writer.WriteValue(reader("nonff_rescue_impedance_type".ToUpper))
                            writer.WriteEndArray()
                    End Select
                    ' Only REMOVAL_FROM_STRUCTURE adds removal_or_nonremoval. Any other mode,
                    ' including NULL, leaves ffrescue_or_nonffrescue without it.
                    Select Case reader("nonff_rescue_primary_mode").ToString
                        Case "REMOVAL_FROM_STRUCTURE"
                            writer.WritePropertyName("removal_or_nonremoval")
                            writer.WriteStartObject()
                            writer.WritePropertyName("type")
                            writer.WriteValue("REMOVAL_FROM_STRUCTURE")
                            If Not IsDBNull(reader("nonff_rescue_removal_path_type")) Then
                                If reader("nonff_rescue_removal_path_type") <> "" Then
                                    writer.WritePropertyName("rescue_path_type")
                                    writer.WriteValue(reader("nonff_rescue_removal_path_type".ToUpper))
                                End If
                            End If
                            If Not IsDBNull(reader("nonff_rescue_elevation_type")) Then
                                If reader("nonff_rescue_elevation_type") <> "" Then
                                    writer.WritePropertyName("elevation_type")
                                    writer.WriteValue(reader("nonff_rescue_elevation_type".ToUpper))
                                End If
                            End If
                            If Not IsDBNull(reader("nonff_rescue_room_type")) Then
                                If reader("nonff_rescue_room_type") <> "" Then
                                    writer.WritePropertyName("room_type")
                                    writer.WriteValue(reader("nonff_rescue_room_type".ToUpper))
                                End If
                            End If
                            ' A NULL gas isolation leaves gas_isolation out.
                            If Not IsDBNull(reader("nonff_rescue_gas_isolation")) Then
                                writer.WritePropertyName("gas_isolation")
                                ' CBool turns the stored value into a JSON boolean rather than a
                                ' string or number.
                                writer.WriteValue(CBool(reader("nonff_rescue_gas_isolation")))
                            End If
                            ' fire_removal is always written in this branch, even as an empty
                            ' object when the relative time is missing.
                            writer.WritePropertyName("fire_removal")
                            writer.WriteStartObject()
                            If Not IsDBNull(reader("nonff_rescue_fire_relative_time")) Then
                                If reader("nonff_rescue_fire_relative_time") <> "" Then
                                    writer.WritePropertyName("relative_suppression_time")
                                    writer.WriteValue(reader("nonff_rescue_fire_relative_time".ToUpper))
                                End If
                            End If
                            ' The two closings end fire_removal and removal_or_nonremoval.
                            writer.WriteEndObject()
                            writer.WriteEndObject()
                    End Select
                    ' ffrescue_or_nonffrescue and rescue end whatever the mode.
                    writer.WriteEndObject()
                    writer.WriteEndObject()
                    ' This last closing ends the row object opened by the first WriteStartObject.
                    writer.WriteEndObject()
                End While
            End If
            ' This cleanup runs only on success. On failure, the Finally block still disposes the
            ' connection.
            reader.Close()
            myConnection.Close()
            command.Dispose()
            myConnection.Dispose()
        Catch ex As Exception
            ' A failure is listed in FileErrorListBox and not rethrown, so the caller carries on
            ' after a failed read.
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed  NON Firefighter Rescue")
            FileErrorListBox.Items.Add(ex.Message)
        Finally
            If myConnection IsNot Nothing Then myConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Sends Incident.json from NERISFilePath as a new incident for department_neris_id. Each
    ''' validation failure resets the cursor and shows a warning without calling the service.
    ''' </summary>
    Private Sub PostNewIncident()
        Try
            Dim myServer As String = String.Empty
            ' The length check has its own message. The pattern then requires FD followed by eight
            ' digits; for example FD12345678 passes and FD1234567X fails.
            If department_neris_id.Length = 10 Then
                If System.Text.RegularExpressions.Regex.IsMatch(department_neris_id, "^FD\d{8}$") Then
                    ' One listed department ID selects the test server name, and every other valid
                    ' ID goes to production. The name is handed to BaseUrlSetter before the call
                    ' so the request goes to that server.
                    Select Case department_neris_id
                        Case Is = "FD24027214"
                            myServer = "Test Enviroment"
                        Case Else
                            myServer = "Production Enviroment"
                    End Select
                    client._config.BaseUrlSetter(myServer)
                    Me.Cursor = Cursors.WaitCursor
                    ' The wait cursor stays set after this call; ReadIncidentResponse resets it on
                    ' each of its paths.
                    Dim json_results = client.CallApiAsync("POST", "/incident/" & department_neris_id, NERISFilePath & "\Incident.json", Nothing)

                Else
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Entity ID is not complient with the NERIS standard.", "Warning")
                End If
            Else
                Me.Cursor = Cursors.Default
                MessageBox.Show("Entity ID must contain 10 characters.", "Warning")
            End If


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Posting New Incident", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sends Incident.json with PUT to the path of an incident already known to NERIS. It applies
    ''' the same department checks and server choice as PostNewIncident, plus a check on
    ''' Incident_Neris_id.
    ''' </summary>
    Private Sub UpdateExistingIncident()
        Try
            Dim myServer As String = String.Empty
            If department_neris_id.Length = 10 Then
                If System.Text.RegularExpressions.Regex.IsMatch(department_neris_id, "^FD\d{8}$") Then
                    Select Case department_neris_id
                        Case Is = "FD24027214"
                            myServer = "Test Enviroment"
                        Case Else
                            myServer = "Production Enviroment"
                    End Select
                    client._config.BaseUrlSetter(myServer)
                    ' The ID must pass both tests. The pattern alone accepts the department ID, a
                    ' bar, one or more word characters, dashes or colons, a bar and ten digits,
                    ' which can total as few as 23 characters, but this length test rejects
                    ' anything under 27.
                    If Incident_Neris_id.Length >= 27 Then
                        If System.Text.RegularExpressions.Regex.IsMatch(Incident_Neris_id, "^FD\d{8}\|[\w\d\-\:]+\|\d{10}$") Then
                            Me.Cursor = Cursors.WaitCursor
                            Dim json_results = client.CallApiAsync("PUT", "/incident/" & department_neris_id & "/" & Incident_Neris_id, NERISFilePath & "\Incident.json", Nothing)
                        Else
                            Me.Cursor = Cursors.Default
                            MessageBox.Show("Incident ID is not complient with the NERIS standard.", "Warning")
                        End If
                    Else
                        Me.Cursor = Cursors.Default
                        MessageBox.Show("Incident ID must contain 27 characters.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Else
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Entity ID is not complient with the NERIS standard.", "Warning")
                End If
            Else
                Me.Cursor = Cursors.Default
                MessageBox.Show("Entity ID must contain 10 characters.", "Warning")
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Updating Existing Incident", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Decides from the text in NERIS_Responce whether the submission succeeded and updates the
    ''' incident row to match. On any recognised reply it resets the cursor, shows a success message
    ''' and closes this form.
    ''' </summary>
    Public Sub ReadIncidentResponse()
        Try

            ' Success is only recognised when the response mentions "DD" followed by this
            ' incident's local ID. A response that no branch matches is shown as an error and
            ' the form stays open; the text is kept in Response.json.
            If NERIS_Responce.Contains("neris_id") And NERIS_Responce.Contains("DD" & myIncidentID) Then

                Dim serializer As New System.Web.Script.Serialization.JavaScriptSerializer()
                ' Deserializing to Object yields a dictionary keyed by property name, so neris_id
                ' is read by late-bound lookup. A reply whose top level is not a JSON object ends
                ' up in the Catch.
                Dim resultsObj = serializer.Deserialize(Of Object)(NERIS_Responce)
                Responce_NERIS_incident_id = resultsObj("neris_id").ToString
                ' If the ID is shorter than 25 characters or fails the pattern, the database
                ' update is skipped, yet the success message below still appears and the form
                ' closes.
                If Responce_NERIS_incident_id.Length >= 25 Then
                    If System.Text.RegularExpressions.Regex.IsMatch(Responce_NERIS_incident_id, "^FD\d{8}\|[\w\d\-\:]+\|\d{10}$") Then
                        Update_incident_neris_id()
                    End If
                End If
            ElseIf NERIS_Responce.Contains("Incident") And NERIS_Responce.Contains("DD" & myIncidentID) And NERIS_Responce.Contains("APPROVED") Then
                If NERIS_Responce.Contains(" ") Then
                    ' Takes the second space-separated word as the ID; for example "Incident X
                    ' APPROVED" yields X. The Contains test above guarantees at least two words.
                    Dim words As Array = NERIS_Responce.Split(" ")
                    Responce_NERIS_incident_id = words(1).ToString.Trim
                    If Responce_NERIS_incident_id.Length >= 25 Then
                        If System.Text.RegularExpressions.Regex.IsMatch(Responce_NERIS_incident_id, "^FD\d{8}\|[\w\d\-\:]+\|\d{10}$") Then
                            Update_incident_neris_id()
                        End If
                    End If
                End If
            ElseIf NERIS_Responce.Contains("last_modified") Then
                ' A reply carrying last_modified is treated as an accepted update, so only the
                ' submit user and time are refreshed.
                Update_incident_last_modified_date()
            Else
                Me.Cursor = Cursors.Default
                MessageBox.Show("Incident not accepted by NERIS." & vbCr & NERIS_Responce, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Me.Cursor = Cursors.Default
            MessageBox.Show("Incident submitted to NERIS." + vbCrLf + "Report any errors to DraviZa.", "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show("Error Reading Response" & vbCr & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Stores the returned NERIS incident ID on the row matching myIncidentID and CustomerID and
    ''' marks it submitted with CurrentUser and the local current time. It then re-enables and
    ''' reloads the incidents list form if that form has a window handle.
    ''' </summary>
    Private Sub Update_incident_neris_id()
        Try
            Dim myConnection As MySqlConnection
            Dim myStatus As Integer
            Dim m_Timestamp As DateTime = Now
            myConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Dim myQuery As String = "UPDATE NERIS_core_mod_incident 
                                  SET incident_neris_id = @incident_neris_id, SubmitIncident=True, SubmitUser=@User, SubmitTimestamp=@Timestamp 
                                  WHERE incidentID = @IncidentID AND Customers_CustomerID = @CustomerID"

            Dim command As MySqlCommand = New MySqlCommand(myQuery, myConnection)

            command.Parameters.Add("@incident_neris_id", MySqlDbType.VarChar).Value = Responce_NERIS_incident_id

            command.Parameters.Add("@User", MySqlDbType.VarChar).Value = CurrentUser
            command.Parameters.Add("@Timestamp", MySqlDbType.DateTime).Value = m_Timestamp
            command.Parameters.Add("@IncidentID", MySqlDbType.VarChar).Value = myIncidentID
            command.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            myConnection.Open()
            ' The inner Finally closes and disposes the connection even when the UPDATE throws;
            ' the exception then reaches the outer Catch.
            Try
                myStatus = command.ExecuteNonQuery
            Finally
                myConnection.Close()
                myConnection.Dispose()
            End Try
            ' IsHandleCreated limits the refresh to a list form that already has a window, so no
            ' new window is created here.
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.Enabled = True
                frmNERIS_Incidents.Show()
                frmNERIS_Incidents.LoadIncidentList()
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show("Error Updating NERIS Incident ID" & vbCr & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same update as Update_incident_neris_id but writes only SubmitUser and
    ''' SubmitTimestamp, leaving the stored NERIS ID and the submitted flag unchanged.
    ''' </summary>
    Private Sub Update_incident_last_modified_date()
        Try
            Dim myConnection As MySqlConnection
            Dim myStatus As Integer
            Dim m_Timestamp As DateTime = Now
            myConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Dim myQuery As String = "UPDATE NERIS_core_mod_incident 
                                  SET  SubmitUser=@User, SubmitTimestamp=@Timestamp 
                                  WHERE incidentID = @IncidentID AND Customers_CustomerID = @CustomerID"

            Dim command As MySqlCommand = New MySqlCommand(myQuery, myConnection)
            command.Parameters.Add("@User", MySqlDbType.VarChar).Value = CurrentUser
            command.Parameters.Add("@Timestamp", MySqlDbType.DateTime).Value = m_Timestamp
            command.Parameters.Add("@IncidentID", MySqlDbType.VarChar).Value = myIncidentID
            command.Parameters.Add("@CustomerID", MySqlDbType.VarChar).Value = CustomerID
            myConnection.Open()
            Try
                myStatus = command.ExecuteNonQuery
            Finally
                myConnection.Close()
                myConnection.Dispose()
            End Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.Enabled = True
                frmNERIS_Incidents.Show()
                frmNERIS_Incidents.LoadIncidentList()
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show("Error Updating NERIS Incident Timestamp" & vbCr & ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Whenever this form starts closing, the incidents list form is re-enabled and shown again if
    ''' its handle exists. Any error is ignored.
    ''' </summary>
    Private Sub frmNERIS_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.Enabled = True
                frmNERIS_Incidents.Show()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form once it has closed; an exception from Dispose is swallowed.
    ''' </summary>
    Private Sub frmNERIS_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch
        End Try
    End Sub
End Class
