' Validates an incident's location-use module and unit response records before export, then builds
' the incident JSON and sends it. Each check reads rows for the current CustomerID and IncidentID
' and adds one line per problem to ErrorListBox; a check that throws sets ErrorsPresent instead.
' CountErrors runs after the checks and uses that list and flag to decide whether to mark the
' incident checked and offer submission, which calls CreateIncidentJsonFile.
' CreateIncidentJsonFile drives the shared writer through the loaders in a fixed order, and each
' loader reports failures to FileErrorListBox rather than throwing. It then writes Incident.json
' and posts a new incident or updates an existing one.
Imports System.IO
Imports Newtonsoft.Json
Imports System
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Threading.CancellationTokenSource
Imports MySql.Data.MySqlClient.MySqlConnection
Imports MySql.Data.MySqlClient.MySqlCommand
Imports MySql.Data.MySqlClient.MySqlParameter
Imports MySql.Data.MySqlClient.MySqlException
Imports MailBee.Global
Imports MailBee.Mime
Imports MailBee.Pop3

Partial Public Class frmNERIS_Exporter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists location-use problems, but only for a structure fire where no aid was given; for other
    ''' incidents just the section header is added. Any exception ends the check and sets
    ''' ErrorsPresent, which stops CountErrors from marking the incident checked.
    ''' </summary>
    Private Sub CheckLocationUseModule()

        Try


            ' The blank line and header are added whether or not the module applies. CountErrors
            ' counts these lines as well as the error lines.
            ErrorListBox.Items.Add("")
            ErrorListBox.Items.Add("✓ LOCATION USE MODULE:")


            If Was_Aid_Given = False Then
                If StructureFire = True Then
                    ' Check for location use
                    Dim LocationConnection1 As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                    LocationConnection1.Open()
                    Dim LocationCommand1 As MySql.Data.MySqlClient.MySqlCommand
                    Dim LocationquerystringM1 As String
                    LocationquerystringM1 = "SELECT* FROM NERIS_mod_location_use WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
                    LocationCommand1 = New MySql.Data.MySqlClient.MySqlCommand(LocationquerystringM1, LocationConnection1)
                    LocationCommand1.Parameters.AddWithValue("@CustomerID", CustomerID)
                    LocationCommand1.Parameters.AddWithValue("@IncidentID", IncidentID)
                    ' With CloseConnection, closing the reader also closes LocationConnection1.
                    ' The explicit Close and Dispose calls below run before End Using disposes the
                    ' reader.
                    Using LocationReader1 As MySql.Data.MySqlClient.MySqlDataReader = LocationCommand1.ExecuteReader(CommandBehavior.CloseConnection)
                    ' A missing module row is itself an error. Each row that is present is checked
                    ' field by field, so two rows can list the same message twice.
                    If LocationReader1.HasRows Then
                        While LocationReader1.Read()
                            If LocationReader1.Item("use_type").ToString = "" Then
                                ErrorListBox.Items.Add("      Use type can not be blank")
                            End If
                            If LocationReader1.Item("use_subtype").ToString = "" Then
                                ErrorListBox.Items.Add("      Use subtype can not be blank")
                            End If
                            ' The text is compared with a number, so Visual Basic converts
                            ' use_status to a number. It and use_secondary default to 0, so a
                            ' module added and left empty has values.
                            If LocationReader1.Item("use_status").ToString = 0 And LocationReader1.Item("use_vacancy").ToString = "" Then
                                ErrorListBox.Items.Add("      Use Vacancy can not be blank")
                            End If
                            ' Both secondary-use fields are needed only when use_secondary reads
                            ' 1. With 0 they may stay blank.
                            If LocationReader1.Item("use_secondary").ToString() = 1 And LocationReader1.Item("use_type_secondary").ToString = "" Then
                                ErrorListBox.Items.Add("      Location secondary use can not be blank")
                            End If
                            If LocationReader1.Item("use_secondary").ToString() = 1 And LocationReader1.Item("use_subtype_secondary").ToString = "" Then
                                ErrorListBox.Items.Add("      Location specific secondary use can not be blank")
                            End If


                        End While
                    Else
                        ErrorListBox.Items.Add("      You must complete the location use tab")

                    End If
                    LocationReader1.Close()
                    LocationConnection1.Close()
                    LocationCommand1.Dispose()
                    LocationConnection1.Dispose()
                    End Using
                End If


            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            ErrorsPresent = True
            MessageBox.Show(ex.Message, "Error checking location use module", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Checks each unit row's ID, staffing and timestamps against each other and against the
    ''' incident's CreateTime and CloseTime. A timestamp that is missing is left at Nothing, which
    ''' is DateTime.MinValue. Any later "must be after" comparison against it therefore passes, so
    ''' each missing time is reported only by its own "can not be blank" line.
    ''' </summary>
    Private Sub CheckUnitTimes()

        Try

            ' The blank line and header are added even when the query fails. They count toward the
            ' line total in CountErrors.
            ErrorListBox.Items.Add("")
            ErrorListBox.Items.Add("✓ UNIT RESPONSE TIMES AND STAFFING:")


            ' Check the times
            Dim UnitConnection1 As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            UnitConnection1.Open()
            Dim UnitCommand1 As MySql.Data.MySqlClient.MySqlCommand
            Dim UnitquerystringM1 As String
            UnitquerystringM1 = "SELECT* FROM NERIS_mod_unit_response WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
            UnitCommand1 = New MySql.Data.MySqlClient.MySqlCommand(UnitquerystringM1, UnitConnection1)
            UnitCommand1.Parameters.AddWithValue("@CustomerID", CustomerID)
            UnitCommand1.Parameters.AddWithValue("@IncidentID", IncidentID)
            ' The reader closes UnitConnection1 when it is closed, because of CloseConnection.
            Using UnitReader1 As MySql.Data.MySqlClient.MySqlDataReader = UnitCommand1.ExecuteReader(CommandBehavior.CloseConnection)
            If UnitReader1.HasRows Then
                While UnitReader1.Read()

                    ' These locals have initializers, so every loop pass starts them again at
                    ' Nothing. The patient and hospital times below have no initializer and are
                    ' reset at the end of the checks.
                    Dim unit_reported As String = String.Empty
                    Dim dispatch_time As DateTime = Nothing
                    Dim time_enroute_to_scene As DateTime = Nothing
                    Dim time_canceled_enroute As DateTime = Nothing
                    Dim time_staging As DateTime = Nothing
                    Dim time_on_scene As DateTime = Nothing
                    Dim time_unit_clear As DateTime = Nothing
                    Dim time_at_patient As DateTime
                    Dim time_transfer_to_agency As DateTime
                    Dim time_enroute_hospital As DateTime
                    Dim time_arrived_hospital As DateTime
                    Dim time_transfer_to_facility As DateTime
                    Dim time_hospital_clear As DateTime
                    Dim time_turnout As TimeSpan
                    Dim time_travel As TimeSpan

                    unit_reported = UnitReader1.Item("unit_id_reported").ToString

                    If unit_reported = "" Then
                        ErrorListBox.Items.Add("      Unit ID can not be blank")
                    End If
                    ' A NULL staffing value cannot be cast to Integer. It throws, and the Catch
                    ' ends the check for this and every remaining unit.
                    If CType(UnitReader1.Item("unit_staffing_reported"), Integer) < 1 Then
                        ErrorListBox.Items.Add("      " & unit_reported & " Unit staffing can not be less than 1")
                    End If

                    ' IsDate returns False for DBNull, so a NULL dispatch time is reported as
                    ' blank and dispatch_time stays MinValue.
                    If IsDate(UnitReader1.Item("time_dispatch")) Then
                        dispatch_time = CType(UnitReader1.Item("time_dispatch"), DateTime)
                        If dispatch_time < CreateTime Then
                            ErrorListBox.Items.Add("      " & unit_reported & " Dispatch time must be after the incident creation time")
                        End If

                    Else
                        ErrorListBox.Items.Add("      " & unit_reported & " Dispach time can not be blank")


                    End If
                    ' A unit canceled en route needs neither an en route time nor a turnout span.
                    ' Those two are required only when time_canceled_enroute is not a date.
                    If Not IsDate(UnitReader1.Item("time_canceled_enroute")) Then

                        If IsDate(UnitReader1.Item("time_enroute_to_scene")) Then
                            time_enroute_to_scene = CType(UnitReader1.Item("time_enroute_to_scene"), DateTime)
                            If time_enroute_to_scene < dispatch_time Then
                                ErrorListBox.Items.Add("      " & unit_reported & " Enroute time must be after the dispach time")
                            End If
                            If IsDBNull(UnitReader1.Item("time_turnout")) = False Then
                                time_turnout = CType(UnitReader1.Item("time_turnout"), TimeSpan)
                                ' The parsed value equals TimeSpan.Zero, so only a negative span
                                ' is flagged. For example, an en route time 30 seconds before
                                ' dispatch gives -00:00:30.
                                If time_turnout < TimeSpan.Parse("00:00:00") Then
                                    ErrorListBox.Items.Add("      " & unit_reported & " Turnout timespan must be greater than 00:00")
                                End If
                            Else
                                ErrorListBox.Items.Add("      " & unit_reported & " Turnout timespan can not be blank")
                            End If

                        Else
                            ErrorListBox.Items.Add("      " & unit_reported & " Enroute time can not be blank")


                        End If
                    End If

                    ' A canceled unit skips the staging and on-scene requirements entirely.
                    ' Otherwise a staging time takes precedence over an on-scene time, so a staged
                    ' unit's on-scene time and travel span are never read.
                    If IsDate(UnitReader1.Item("time_canceled_enroute")) Then
                        time_canceled_enroute = CType(UnitReader1.Item("time_canceled_enroute"), DateTime)
                        If time_canceled_enroute < time_enroute_to_scene Then
                            ErrorListBox.Items.Add("      " & unit_reported & " Canceled enroute time must be after the enroute time")
                        End If
                        If time_canceled_enroute < dispatch_time Then
                            ErrorListBox.Items.Add("      " & unit_reported & " Canceled enroute time must be after the dispatch time")
                        End If
                    Else
                        ' When staging is present, time_on_scene stays MinValue. The clear and
                        ' patient-contact checks against it then cannot fire for that unit.
                        If IsDate(UnitReader1.Item("time_staging")) Then
                            time_staging = CType(UnitReader1.Item("time_staging"), DateTime)
                            If time_staging < time_enroute_to_scene Then
                                ErrorListBox.Items.Add("      " & unit_reported & " Staged time must be after the enroute time")
                            End If
                        ElseIf IsDate(UnitReader1.Item("time_on_scene")) Then
                            time_on_scene = CType(UnitReader1.Item("time_on_scene"), DateTime)
                            If time_on_scene < time_enroute_to_scene Then
                                ErrorListBox.Items.Add("      " & unit_reported & " Onscene time must be after the enroute time")
                            End If
                            If IsDBNull(UnitReader1.Item("time_travel")) = False Then
                                time_travel = CType(UnitReader1.Item("time_travel"), TimeSpan)
                                If time_travel < TimeSpan.Parse("00:00:00") Then
                                    ErrorListBox.Items.Add("      " & unit_reported & " Travel timespan must be greater than 00:00")
                                End If
                            Else
                                ErrorListBox.Items.Add(unit_reported & " Travel timespan can not be blank")
                            End If
                        Else
                            ErrorListBox.Items.Add("      " & unit_reported & " Onscene time can not be blank")
                        End If
                    End If

                    ' Every unit, canceled or not, needs a clear time. It must not be later than
                    ' CloseTime, and it must not be earlier than each of the dispatch, en route
                    ' and on-scene times that are set.
                    If IsDate(UnitReader1.Item("time_unit_clear")) Then
                        time_unit_clear = CType(UnitReader1.Item("time_unit_clear"), DateTime)
                        If time_unit_clear < dispatch_time Then
                            ErrorListBox.Items.Add("      " & unit_reported & " Clear time must be after the dispach time")
                        End If
                        If time_unit_clear < time_enroute_to_scene Then
                            ErrorListBox.Items.Add("      " & unit_reported & " Clear time must be after the enroute time")
                        End If
                        If time_unit_clear < time_on_scene Then
                            ErrorListBox.Items.Add("      " & unit_reported & " Clear time must be after the onscene time")
                        End If
                        If time_unit_clear > CloseTime Then
                            ErrorListBox.Items.Add("      " & unit_reported & " Clear time must be before the incident close time")
                        End If

                    Else
                        ErrorListBox.Items.Add("      " & unit_reported & " Clear time can not be blank")
                    End If

                    ' In VB a local declared inside a loop without an initializer keeps its value
                    ' from the previous pass. Without these resets, one unit's hospital times
                    ' would be compared against the next unit's times.
                    time_at_patient = Nothing
                    time_transfer_to_agency = Nothing
                    time_enroute_hospital = Nothing
                    time_arrived_hospital = Nothing
                    time_transfer_to_facility = Nothing
                    time_hospital_clear = Nothing

                    If IsDate(UnitReader1.Item("time_at_patient")) Then
                        time_at_patient = CType(UnitReader1.Item("time_at_patient"), DateTime)
                        If time_at_patient < time_on_scene Then
                            ErrorListBox.Items.Add("      " & unit_reported & " First patient contact time must be after the onscene time")
                        End If
                    End If
                    ' This only reports the conflict. When both times are present, the agency
                    ' branch below still runs and the facility time is not checked.
                    If IsDate(UnitReader1.Item("time_transfer_to_agency")) And IsDate(UnitReader1.Item("time_transfer_to_facility")) Then
                        ErrorListBox.Items.Add("      " & unit_reported & " You can not transfer the patient to both another agency and a facility")
                    End If
                    ' Hospital times are checked only when the patient was not handed to another
                    ' agency. Each hospital step is compared with the step before it only when
                    ' both are set.
                    If IsDate(UnitReader1.Item("time_transfer_to_agency")) Then
                        time_transfer_to_agency = CType(UnitReader1.Item("time_transfer_to_agency"), DateTime)
                        If time_transfer_to_agency < time_on_scene Then
                            ErrorListBox.Items.Add("      " & unit_reported & " Transfer to other agency time must be after the onscene time")
                        End If

                    Else

                        ' A hospital destination is required only once an en route to hospital
                        ' time exists.
                        If IsDate(UnitReader1.Item("time_enroute_hospital")) Then
                            time_enroute_hospital = CType(UnitReader1.Item("time_enroute_hospital"), DateTime)
                            If time_enroute_hospital < time_on_scene Then
                                ErrorListBox.Items.Add("      " & unit_reported & " Enroute to hospital time must be after the onscene time")
                            End If
                            If UnitReader1.Item("hospital_destination").ToString = "" Then
                                ErrorListBox.Items.Add("      Hospital destination can not be blank")
                            End If
                        End If
                        If IsDate(UnitReader1.Item("time_arrived_hospital")) Then
                            time_arrived_hospital = CType(UnitReader1.Item("time_arrived_hospital"), DateTime)
                            If time_arrived_hospital < time_enroute_hospital Then
                                ErrorListBox.Items.Add("      " & unit_reported & " Arrived at hospital time must be after the enroute to hospital time")
                            End If
                        End If
                        If IsDate(UnitReader1.Item("time_transfer_to_facility")) Then
                            time_transfer_to_facility = CType(UnitReader1.Item("time_transfer_to_facility"), DateTime)
                            If time_transfer_to_facility < time_arrived_hospital Then
                                ErrorListBox.Items.Add("      " & unit_reported & " Transfer to facility time must be after the arrived at hospital time")
                            End If
                        End If
                        If IsDate(UnitReader1.Item("time_hospital_clear")) Then
                            time_hospital_clear = CType(UnitReader1.Item("time_hospital_clear"), DateTime)
                            If time_hospital_clear < time_arrived_hospital Then
                                ErrorListBox.Items.Add("      " & unit_reported & " Hospital clear time must be after the arrived at hospital time")
                            End If
                        End If
                    End If
                End While

            Else
                ' When there are no unit rows, the user can submit as unable to respond. Answering
                ' Yes adds no error line, so the check passes with only its header.
                If MessageBox.Show("Incident contains no units or staffing." & vbNewLine & "Do you want to submit  UNABLE TO RESPOND ?", "WARNING", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
                    ErrorListBox.Items.Add("      Unit Response Times can not be blank")

                End If
            End If
            ' After this Close, the connection is already closed by CloseConnection. The second
            ' Close and the Dispose calls do not fail.
            UnitReader1.Close()
            UnitConnection1.Close()
            UnitCommand1.Dispose()
            UnitConnection1.Dispose()
            End Using


        Catch ex As Exception
            Cursor = Cursors.Default
            ErrorsPresent = True
            MessageBox.Show(ex.Message, "Error checking Unit Respone times and staffing", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This is the gate between the checks and submission. ErrorsPresent is not reset here, so its
    ''' value comes from the checks that ran before.
    ''' </summary>
    Private Sub CountErrors()
        Dim errorcount As Integer
        Try
            Me.Cursor = Cursors.Default
            ' The count includes the blank and header lines that each check adds. For example, two
            ' checks with headers plus 17 error lines give 21 lines, which is above 20 and blocks
            ' the incident.
            errorcount = ErrorListBox.Items.Count
            If errorcount > 20 Then
                ErrorsPresent = True
                MessageBox.Show("Incident contains errors that must be corrected.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If





            ' Reaching here needs 20 or fewer lines and no check exception. The incident is then
            ' marked checked even if some error lines are listed.
            If ErrorsPresent = False Then
                ErrorsChecked.Visible = True

                ErrorListBox.Items.Add("")
                ErrorListBox.Items.Add("")

                ErrorListBox.Items.Add("Error check complete")

                ' Set the Incident as checked
                Dim querystringM As String
                Dim IncidentCheckedConnection As MySql.Data.MySqlClient.MySqlConnection
                IncidentCheckedConnection = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
                ' The incident is flagged as checked before the privilege check. A user without
                ' submit rights still leaves it marked checked.
                querystringM = "UPDATE NERIS_core_mod_incident SET IncidentChecked=TRUE  WHERE IncidentID = @IncidentID AND Customers_CustomerID = @CustomerID"
                Dim SetincidentCheckedCommand = New MySql.Data.MySqlClient.MySqlCommand(querystringM, IncidentCheckedConnection)
                SetincidentCheckedCommand.Parameters.AddWithValue("@IncidentID", IncidentID)
                SetincidentCheckedCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
                IncidentCheckedConnection.Open()
                SetincidentCheckedCommand.ExecuteNonQuery()

                IncidentCheckedConnection.Close()
                IncidentCheckedConnection.Dispose()

                ' only users allowed to send incident reports can submit incidents to NERIS
                If SendIncidentReports = False Then
                    Cursor = Cursors.Default
                    MessageBox.Show("Current user does not have privileges to submit incidents to NERIS", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return
                End If
                'find out if user wants to submit the incident to NERIS
                Dim reply As DialogResult
                ' Answering No leaves the incident checked but writes no file.
                reply = MessageBox.Show("Submit Incident to NERIS?", "NERIS", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If reply = DialogResult.Yes Then
                    CreateIncidentJsonFile()
                End If
            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            ' An exception here, for example from the UPDATE or from opening the connection, does
            ' not set ErrorsPresent.
            MessageBox.Show(ex.Message, "Error setting incident checked", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Sets Has_casualty_rescues when either the firefighter or the non-firefighter rescue table
    ''' has at least one row for this incident. CreateIncidentJsonFile uses the flag to decide
    ''' whether to write the casualty_rescues array.
    ''' </summary>
    Private Sub CheckForCasualtyOrResues()
        Try
            ' The flag is reset first, so the result of an earlier incident does not carry over.
            ' If the first query succeeds and the second throws, the flag keeps the first query's
            ' result.
            Has_casualty_rescues = False
            ' check for ff casualties or rescues
            Dim FFConnection1 As MySql.Data.MySqlClient.MySqlConnection
            FFConnection1 = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            FFConnection1.Open()
            Dim FFCommand1 As MySql.Data.MySqlClient.MySqlCommand
            Dim FFquerystringM1 As String
            FFquerystringM1 = "SELECT* FROM NERIS_mod_rescue_ff WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
            FFCommand1 = New MySql.Data.MySqlClient.MySqlCommand(FFquerystringM1, FFConnection1)
            FFCommand1.Parameters.AddWithValue("@CustomerID", CustomerID)
            FFCommand1.Parameters.AddWithValue("@IncidentID", IncidentID)
            ' Only HasRows is read here. No row contents are used.
            Dim FFReader1 As MySql.Data.MySqlClient.MySqlDataReader = FFCommand1.ExecuteReader(CommandBehavior.CloseConnection)
            If FFReader1.HasRows Then
                Has_casualty_rescues = True
            End If
            FFReader1.Close()
            FFConnection1.Close()
            FFCommand1.Dispose()
            FFConnection1.Dispose()
            ' check for non ff casualties or rescues
            Dim NonFFConnection1 As MySql.Data.MySqlClient.MySqlConnection
            NonFFConnection1 = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            NonFFConnection1.Open()
            Dim NonFFCommand1 As MySql.Data.MySqlClient.MySqlCommand
            Dim NonFFquerystringM1 As String
            NonFFquerystringM1 = "SELECT* FROM NERIS_mod_rescue_nonff WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
            NonFFCommand1 = New MySql.Data.MySqlClient.MySqlCommand(NonFFquerystringM1, NonFFConnection1)
            NonFFCommand1.Parameters.AddWithValue("@CustomerID", CustomerID)
            NonFFCommand1.Parameters.AddWithValue("@IncidentID", IncidentID)
            Dim NonFFReader1 As MySql.Data.MySqlClient.MySqlDataReader = NonFFCommand1.ExecuteReader(CommandBehavior.CloseConnection)
            If NonFFReader1.HasRows Then
                Has_casualty_rescues = True
            End If
            NonFFReader1.Close()
            NonFFConnection1.Close()
            NonFFCommand1.Dispose()
            NonFFConnection1.Dispose()
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error checking for casualties or rescues", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the whole incident document in the shared writer, in order: the root object, the
    ''' dispatch section, the base section, then the remaining modules written into the root. It
    ''' then closes the root and writes the text to disk. Each loader reports its own failure on the
    ''' File Errors tab, so success is judged by comparing that tab's line count before and after.
    ''' </summary>
    Private Sub CreateIncidentJsonFile()
        Try

            Cursor = Cursors.WaitCursor
            ' These values are reset at the start so the export does not reuse values from a
            ' previous run. myIncidentTypeString is set again from the incident row by
            ' CreateDispatch and LoadIncidentBase.
            UpdateIncident = False
            myIncidentTypeString = String.Empty
            writer.Formatting = Formatting.Indented
            ' Lines the checks left on the File Errors tab. A module that fails below adds its own.
            Dim FileErrorCount As Integer = FileErrorListBox.Items.Count

            ' LoadIncidentLocation and LoadUnitResponse are each called twice, once under
            ' "DISPATCH" and once under "INCIDENT". This shared value is the only thing that
            ' changes between the two calls.
            Dispatch_Incident_Type = "DISPATCH"
            ' The root object opens here. CreateDispatch opens the "dispatch" object inside it and
            ' leaves it open, so the location and unit data go into dispatch until the
            ' WriteEndObject that follows.
            writer.WriteStartObject()
            CreateDispatch()
            LoadIncidentLocation()
            LoadUnitResponse()
            writer.WriteEndObject()
            Dispatch_Incident_Type = "INCIDENT"
            ' LoadIncidentBase opens a "base" object and leaves it open. The location and, for a
            ' structure fire without aid, location use are written inside it, and the
            ' WriteEndObject below closes it.
            LoadIncidentBase()
            LoadIncidentLocation()
            If StructureFire = True Then
                If Was_Aid_Given = False Then
                    LoadLocationUse()
                End If
            End If

            writer.WriteEndObject()

            LoadIncidentType()
            LoadActionTaken()
            LoadMutualAid()
            LoadUnitResponse()
            LoadtacticTimestamps()
            ' Each optional module is written only when its incident flag is set and no aid was
            ' given. Structure fires get both the alarm and the suppression sections.
            If Medical = True Then
                If Was_Aid_Given = False Then
                    LoadMedical()
                End If

            End If
            If Hazard = True Then
                If Was_Aid_Given = False Then
                    LoadHazards()
                End If

            End If
            If Fire = True Then
                If Was_Aid_Given = False Then
                    LoadFire()
                End If

            End If
            If StructureFire = True Then
                If Was_Aid_Given = False Then
                    LoadFireAlarm()
                    LoadAutomaticFireSuppression()
                End If
            End If
            If Fire = True Then
                If Was_Aid_Given = False Then
                    LoadEmergingHazard()
                End If
            End If

            ' This runs here rather than earlier because its flag decides whether the array below
            ' is opened. Both rescue loaders then write their items into one casualty_rescues
            ' array.
            CheckForCasualtyOrResues()
            If Has_casualty_rescues = True Then
                ' Start the Rescuess array
                writer.WritePropertyName("casualty_rescues")
                writer.WriteStartArray()
                Load_FF_Rescue()
                Load_NON_FF_Rescue()
                writer.WriteEndArray()
            End If


            ' This closes the root object that was opened before CreateDispatch.
            writer.WriteEnd()

            ' The text is built in sw, and sw.ToString below still returns it after Close.
            sw.Flush()
            sw.Close()

            ' A module that failed may have left its objects open, so nothing is written or sent.
            If FileErrorListBox.Items.Count > FileErrorCount Then
                ' Nothing is written to disk or sent if any loader added a line. An older
                ' Incident.json from a previous run is left as it was.
                Cursor = Cursors.Default
                MessageBox.Show("Incident file could not be created. Check File Errors for details.", "Error Creating Incident", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim filePath As String
            filePath = NERISFilePath & "\Incident.json"

            ' The old file is deleted first, so the append-mode StreamWriter below starts an empty
            ' file rather than adding to the previous export. WriteLine adds a trailing newline
            ' after the JSON.
            If File.Exists(filePath) Then
                File.Delete(filePath)
            End If
            Dim myWriter As StreamWriter = New StreamWriter(filePath, True)
            myWriter.WriteLine(sw.ToString)
            myWriter.Close()

            ' An ID of 25 or more characters selects an update. A shorter ID, including an empty
            ' one, posts a new incident.
            If Incident_Neris_id.Length >= 25 Then
                'update exsting incident
                UpdateExistingIncident()
            Else
                'Post new incident
                PostNewIncident()


            End If


        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Creating Incident", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a "dispatch" object on the shared writer and fills it from the incident row, but does
    ''' not close it. CreateIncidentJsonFile closes it after adding location and unit data.
    ''' </summary>
    Private Sub CreateDispatch()
        Try
            ' A Nothing string passed to WriteValue is written as JSON null. Each missing
            ' timestamp therefore still produces its property, with a null value.
            Dim dNullDate As String = Nothing

            Dim IncidentConnection As MySql.Data.MySqlClient.MySqlConnection
            IncidentConnection = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            IncidentConnection.Open()
            Dim IncidentCommand As MySql.Data.MySqlClient.MySqlCommand
            Dim IncidentquerystringM As String
            IncidentquerystringM = "SELECT* FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND IncidentID = @IncidentID"
            IncidentCommand = New MySql.Data.MySqlClient.MySqlCommand(IncidentquerystringM, IncidentConnection)
            IncidentCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
            IncidentCommand.Parameters.AddWithValue("@IncidentID", IncidentID)
            Using IncidentReader As MySql.Data.MySqlClient.MySqlDataReader = IncidentCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If IncidentReader.HasRows Then
                While IncidentReader.Read()
                    myIncidentTypeString = IncidentReader.Item("incident_final_type".ToUpper)

                    writer.WritePropertyName("dispatch")
                    writer.WriteStartObject()
                    ' dispatch:incident_Number
                    writer.WritePropertyName("incident_number")
                    ' The incident number is "DD" followed by the database IncidentID. For
                    ' example, IncidentID 4512 becomes "DD4512", and LoadIncidentBase builds the
                    ' same value.
                    writer.WriteValue("DD" & CStr(IncidentReader.Item("IncidentID")))


                    writer.WritePropertyName("automatic_alarm")
                    writer.WriteValue(False)

                    ' call_create, call_arrival and call_answered are all taken from the same
                    ' DispatchDate column. They are always equal, or all null.
                    If IsDate(IncidentReader.Item("DispatchDate")) Then
                        Dim call_create As DateTime = CType(IncidentReader.Item("DispatchDate"), DateTime)
                        'incident call create 
                        writer.WritePropertyName("call_create")
                        ' T is not a format specifier, so it is copied literally. zzz adds the
                        ' local UTC offset: a time of 14:05:09 on a machine at UTC-05:00 ends in
                        ' T14:05:09-05:00.
                        writer.WriteValue(call_create.ToString("yyyy-MM-ddTHH:mm:sszzz"))

                    Else
                        writer.WritePropertyName("call_create")
                        writer.WriteValue(dNullDate)


                    End If

                    If IsDate(IncidentReader.Item("DispatchDate")) Then
                        Dim call_arrival As DateTime = CType(IncidentReader.Item("DispatchDate"), DateTime)
                        ' incident call arrival        
                        writer.WritePropertyName("call_arrival")
                        writer.WriteValue(call_arrival.ToString("yyyy-MM-ddTHH:mm:sszzz"))

                    Else
                        writer.WritePropertyName("call_arrival")
                        writer.WriteValue(dNullDate)


                    End If
                    If IsDate(IncidentReader.Item("DispatchDate")) Then
                        Dim call_answered As DateTime = CType(IncidentReader.Item("DispatchDate"), DateTime)
                        ' incident call answered        
                        writer.WritePropertyName("call_answered")
                        writer.WriteValue(call_answered.ToString("yyyy-MM-ddTHH:mm:sszzz"))

                    Else
                        writer.WritePropertyName("call_answered")
                        writer.WriteValue(dNullDate)
                    End If
                    ' incident_clear comes from close_date_time. It is formatted the same way as
                    ' the call times.
                    If IsDate(IncidentReader.Item("close_date_time")) Then
                        Dim call_incident_clear As DateTime = CType(IncidentReader.Item("close_date_time"), DateTime)
                        ' incident clear       
                        writer.WritePropertyName("incident_clear")
                        writer.WriteValue(call_incident_clear.ToString("yyyy-MM-ddTHH:mm:sszzz"))

                    Else
                        writer.WritePropertyName("incident_clear")
                        writer.WriteValue(dNullDate)
                    End If

                End While
            End If
            IncidentReader.Close()
            IncidentConnection.Close()
            IncidentCommand.Dispose()
            IncidentConnection.Dispose()
            End Using

        Catch ex As Exception
            Cursor = Cursors.Default
            ' Failures are only listed here, not raised. The export goes on, and the listed
            ' failure stops it before the file is written and sent.
            FileErrorListBox.Items.Add("json file Export Failed Incident Dispatch")
            FileErrorListBox.Items.Add((ex.Message))
        End Try
    End Sub

    ''' <summary>
    ''' Opens a "base" object on the shared writer from the incident row and leaves it open.
    ''' Location and location-use data go inside it before CreateIncidentJsonFile closes it.
    ''' </summary>
    Private Sub LoadIncidentBase()
        Try



            Dim IncidentConnection As MySql.Data.MySqlClient.MySqlConnection
            IncidentConnection = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            IncidentConnection.Open()
            Dim IncidentCommand As MySql.Data.MySqlClient.MySqlCommand
            Dim IncidentquerystringM As String
            IncidentquerystringM = "SELECT* FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND IncidentID = @IncidentID"
            IncidentCommand = New MySql.Data.MySqlClient.MySqlCommand(IncidentquerystringM, IncidentConnection)
            IncidentCommand.Parameters.AddWithValue("@CustomerID", CustomerID)
            IncidentCommand.Parameters.AddWithValue("@IncidentID", IncidentID)
            Using IncidentReader As MySql.Data.MySqlClient.MySqlDataReader = IncidentCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If IncidentReader.HasRows Then
                While IncidentReader.Read()


                    myIncidentTypeString = IncidentReader.Item("incident_final_type".ToUpper)

                    writer.WritePropertyName("base")
                    writer.WriteStartObject()
                    writer.WritePropertyName("department_neris_id")
                    ' department_neris_id is a field of the form rather than a column of this row.
                    writer.WriteValue(department_neris_id)
                    writer.WritePropertyName("incident_number")
                    writer.WriteValue("DD" & CStr(IncidentReader.Item("IncidentID")))

                    ' The column's default (b'0') gives an untouched box a value to cast. A NULL
                    ' leaves people_present out.
                    If IsDBNull(IncidentReader.Item("incident_people_present")) = False Then
                        writer.WritePropertyName("people_present")
                        writer.WriteValue(CType(IncidentReader.Item("incident_people_present"), Boolean))
                    End If
                    ' Both counts are written straight from the row, without a NULL check or
                    ' conversion.
                    writer.WritePropertyName("animals_rescued")
                    writer.WriteValue(IncidentReader.Item("incident_rescue_animal"))
                    writer.WritePropertyName("displacement_count")
                    writer.WriteValue(IncidentReader.Item("incident_displaced_number"))
                    ' Displacement Causes ARRAY
                    writer.WritePropertyName("displacement_causes")
                    ' displacement_causes is always present. It holds one element when the cause
                    ' column is filled, and is an empty array otherwise.
                    writer.WriteStartArray()
                    ' AndAlso stops at the IsDBNull test, so the comparison with "" never runs on
                    ' a NULL value.
                    If IsDBNull(IncidentReader.Item("incident_displaced_cause")) = False AndAlso IncidentReader.Item("incident_displaced_cause") <> "" Then
                        writer.WriteValue(IncidentReader.Item("incident_displaced_cause".ToUpper))
                    End If

                    writer.WriteEndArray()

                    ' Each narrative property is written only when its column is neither NULL nor
                    ' empty. When it is left out, the key is absent rather than null.
                    If IsDBNull(IncidentReader.Item("incident_narrative_outcome")) = False AndAlso IncidentReader.Item("incident_narrative_outcome") <> "" Then
                        writer.WritePropertyName("outcome_narrative")
                        writer.WriteValue(IncidentReader.Item("incident_narrative_outcome".ToUpper))
                    End If
                    If IsDBNull(IncidentReader.Item("incident_narrative_impedance")) = False AndAlso IncidentReader.Item("incident_narrative_impedance") <> "" Then
                        writer.WritePropertyName("impediment_narrative")
                        writer.WriteValue(IncidentReader.Item("incident_narrative_impedance".ToUpper))
                    End If


                End While
            End If
            IncidentReader.Close()
            IncidentConnection.Close()
            IncidentCommand.Dispose()
            IncidentConnection.Dispose()
            End Using

        Catch ex As Exception
            Cursor = Cursors.Default
            FileErrorListBox.Items.Add("json file Export Failed Incident Base")
            FileErrorListBox.Items.Add((ex.Message))
        End Try
    End Sub


End Class
