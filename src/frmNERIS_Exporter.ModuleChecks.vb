' Validates one incident's NERIS module records before export by reading each module's row from
' MySQL and listing every missing required field in ErrorListBox. Each Check routine first writes
' a blank separator and a ✓ heading. Then, depending on form-level flags such as Was_Aid_Given,
' Fire, StructureFire, OutsideFire, Medical, Hazard and CookingFire, it queries its table filtered
' by CustomerID and IncidentID and appends an indented message for each blank field. Many
' requirements cascade, so a field is demanded only when another column holds a specific code such
' as ADDRESS, YES or PRESENT. Validation problems only add list entries; ErrorsPresent is set and
' a message box shown only when a query or read throws.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Text.Json


Partial Public Class frmNERIS_Exporter
    Inherits Form

#Region "Validation"

#Region "Location Module"
    ''' <summary>
    ''' Checks the civic location row for the current incident. Six fields are required whatever the
    ''' location kind, and the rest depend on the kind code stored in nl_additional_info. Unlike the
    ''' module checks below, it has no aid-given or flag gate, and it adds no message when no row is
    ''' found.
    ''' </summary>
    Private Sub CheckLocation()
        Try

            ' The blank entry separates this section from the previous module's output. The
            ' heading is added before any query, so it still appears if the query fails.
            ErrorListBox.Items.Add("")
            ErrorListBox.Items.Add("✓ LOCATION MODULE:")

            ' Each check opens its own connection. MysqlDatabaseConnectionString, CustomerID and
            ' IncidentID are form state that must be set before any Check routine runs.
            Dim dbConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            dbConnection.Open()
            Dim Query As String
            ' Columns are read by name below, so the column order of SELECT* does not affect the
            ' checks.
            Query = "SELECT* FROM NERIS_mod_civic_location WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand(Query, dbConnection)
            ' AddWithValue keeps the IDs out of the SQL text and infers the MySQL type from the
            ' runtime type of CustomerID and IncidentID.
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmd.Parameters.AddWithValue("@IncidentID", IncidentID)
            ' CloseConnection ties the connection to the reader, so closing the reader also closes
            ' the connection.
            Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                ' Every matching row is checked, so two rows for one incident produce each
                ' applicable message twice.
                While reader.Read
                    ' ToString turns a database NULL (DBNull) into an empty string, so NULL and
                    ' empty columns both count as blank here and in every check in this file.
                    Dim LocationKind As String = reader("nl_additional_info").ToString
                    ' A blank kind fails here, and it also means none of the ADDRESS,
                    ' INTERSECTION, HIGHWAY or LOCALE checks below can match.
                    If LocationKind = "" Then
                        ErrorListBox.Items.Add("      Location can not be blank")
                    End If
                    Dim PostalComm As String = reader("csop_postal_comm").ToString
                    If PostalComm = "" Then
                        ErrorListBox.Items.Add("      Town / City can not be blank")
                    End If
                    Dim County As String = reader("csop_county").ToString
                    If County = "" Then
                        ErrorListBox.Items.Add("      County can not be blank")
                    End If
                    Dim State As String = reader("csop_state").ToString
                    If State = "" Then
                        ErrorListBox.Items.Add("      State can not be blank")
                    End If
                    Dim Zipcode As String = reader("csop_postal_code").ToString
                    If Zipcode = "" Then
                        ErrorListBox.Items.Add("      Zipcode can not be blank")
                    End If
                    Dim Caountry As String = reader("csop_country").ToString
                    If Caountry = "" Then
                        ErrorListBox.Items.Add("      Country can not be blank")
                    End If
                    Dim AddressNumber As String = reader("an_number").ToString
                    ' The kind column is read again rather than reusing LocationKind, but the
                    ' value is the same. Example: kind ADDRESS with an_number empty adds this
                    ' message, while kind HIGHWAY with an_number empty adds nothing here.
                    If reader("nl_additional_info").ToString = "ADDRESS" And AddressNumber = "" Then
                        ErrorListBox.Items.Add("      Address number can Not be blank")
                    End If
                    Dim StreetName As String = reader("sn_street_name").ToString
                    If reader("nl_additional_info").ToString = "ADDRESS" And StreetName = "" Then
                        ErrorListBox.Items.Add("      Street name can Not be blank")
                    End If
                    ' An INTERSECTION row only requires a cross street. Its street name is not
                    ' checked under this kind.
                    Dim CrossStreet As String = reader("cross_street").ToString
                    If reader("nl_additional_info").ToString = "INTERSECTION" And CrossStreet = "" Then
                        ErrorListBox.Items.Add("      Cross street can Not be blank")
                    End If
                    ' Reads the same sn_street_name column as the street-name check. For a HIGHWAY
                    ' row, a blank value therefore yields the highway message instead of the
                    ' street-name one.
                    Dim HighWay As String = reader("sn_street_name").ToString
                    If reader("nl_additional_info").ToString = "HIGHWAY" And HighWay = "" Then
                        ErrorListBox.Items.Add("      Highway can not be blank")
                    End If
                    ' A HIGHWAY row needs three values: highway name, direction of travel and
                    ' distance marker. Example: a HIGHWAY row with all six base fields filled but
                    ' an_distance_marker empty adds only the distance marker message.
                    Dim DirectionOfTravel As String = reader("sn_dir_of_travel").ToString
                    If reader("nl_additional_info").ToString = "HIGHWAY" And DirectionOfTravel = "" Then
                        ErrorListBox.Items.Add("      Direction of travel can not be blank")
                    End If
                    Dim DistanceMarker As String = reader("an_distance_marker").ToString
                    If reader("nl_additional_info").ToString = "HIGHWAY" And DistanceMarker = "" Then
                        ErrorListBox.Items.Add("      Distance marker can not be blank")
                    End If
                    ' A LOCALE row with an empty nl_site reports the same text as a blank kind, so
                    ' the message alone does not show which case triggered it.
                    Dim SiteName As String = reader("nl_site").ToString
                    If reader("nl_additional_info").ToString = "LOCALE" And SiteName = "" Then
                        ErrorListBox.Items.Add("      Location can not be blank")
                    End If

                End While
            End If

            ' Because of CloseConnection, closing the reader has already closed the connection.
            ' The explicit Close then leaves it closed before disposal.
            reader.Close()
            dbConnection.Close() : cmd.Dispose() : dbConnection.Dispose()

        Catch ex As Exception
            ' On any database or read error, the cursor is reset, ErrorsPresent is set to True and
            ' the exception text is shown. Rows not yet read for this module are not checked.
            Me.Cursor = Cursors.Default
            ErrorsPresent = True
            MessageBox.Show(ex.Message, "Error checking incident location", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

#End Region

#Region "Fire Module"
    ''' <summary>
    ''' Checks the fire module row only when Fire is set and aid was not given. General fields
    ''' always apply, outside-fire fields apply when OutsideFire is set, and structure fields apply
    ''' when StructureFire is set. An incident flagged as both outside and structure gets both sets.
    ''' A missing row is reported as an incomplete fire tab.
    ''' </summary>
    Private Sub CheckFireModule()
        Try

            ErrorListBox.Items.Add("")
            ErrorListBox.Items.Add("✓ FIRE MODULE:")
            ' The heading is added before this exit, so an aid-given incident shows the heading
            ' with nothing under it.
            If Was_Aid_Given = True Then Exit Sub

            ' When Fire is False, no connection is opened and the section stays empty.
            If Fire = True Then

                Dim dbConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                dbConnection.Open()
                Dim Query As String
                Query = "SELECT* FROM NERIS_mod_fire WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
                Dim cmd As MySqlCommand
                cmd = New MySqlCommand(Query, dbConnection)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@IncidentID", IncidentID)
                Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    While reader.Read
                        Dim WaterSupply As String = reader("fire_water_supply").ToString
                        If WaterSupply = "" Then
                            ErrorListBox.Items.Add("      Water supply can not be blank")
                        End If
                        Dim Investigation As String = reader("fire_investigation_need").ToString
                        If Investigation = "" Then
                            ErrorListBox.Items.Add("      Investigation can not be blank")
                        End If
                        ' Investigation types are required only when the need column holds exactly
                        ' YES. Any other non-blank value skips this check.
                        Dim InvestigationType As String = reader("fire_investigation_type").ToString
                        If reader("fire_investigation_need").ToString = "YES" And InvestigationType = "" Then
                            ErrorListBox.Items.Add("      You must select 1 or more investigation type(s)")
                        End If
                        ' The outside and structure branches both report "Cause can not be blank",
                        ' but they read different columns, outside_fire_cause and
                        ' structure_fire_cause.
                        If OutsideFire = True Then
                            Dim Cause As String = reader("outside_fire_cause").ToString
                            If Cause = "" Then
                                ErrorListBox.Items.Add("      Cause can not be blank")
                            End If
                            Dim AcresBurned As String = reader("outside_fire_acres_burned").ToString
                            If AcresBurned = "" Then
                                ErrorListBox.Items.Add("      Acres burned can not be blank")
                            End If

                        End If
                        If StructureFire = True And Was_Aid_Given = False Then
                            Dim Condition As String = reader("structure_arrival_conditions").ToString
                            If Condition = "" Then
                                ErrorListBox.Items.Add("      Conditions can not be blank")
                            End If
                            Dim Progression As String = reader("structure_progression_conditions").ToString
                            If Progression = "" Then
                                ErrorListBox.Items.Add("      Progression can not be blank")
                            End If
                            Dim Damage As String = reader("structure_damage").ToString
                            If Damage = "" Then
                                ErrorListBox.Items.Add("      Dammage can not be blank")
                            End If
                            ' Floor of origin is compared as a number instead of being tested for
                            ' blank, so a stored 0 is rejected.
                            If reader("structure_floor_of_origin") = 0 Then
                                ErrorListBox.Items.Add("      Floor of origin must not be 0")
                            End If
                            Dim Room As String = reader("structure_room_of_origin").ToString
                            If Room = "" Then
                                ErrorListBox.Items.Add("      Room Origin can not be blank")
                            End If
                            Dim Cause As String = reader("structure_fire_cause").ToString
                            If Cause = "" Then
                                ErrorListBox.Items.Add("      Cause can not be blank")
                            End If
                        End If
                    End While
                Else
                    ' Reached when Fire is set but no fire module row exists for the incident.
                    ErrorListBox.Items.Add("      You must complete the fire tab")
                End If
                ' Cleanup sits inside the Fire branch, so it runs only on the path that created
                ' the connection.
                reader.Close()
                dbConnection.Close() : cmd.Dispose() : dbConnection.Dispose()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ErrorsPresent = True
            MessageBox.Show(ex.Message, "Error checking fire module", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "Medical Module"
    ''' <summary>
    ''' Checks the medical module row when Medical is set and aid was not given. All three fields
    ''' are required unconditionally, and a missing row is reported as an incomplete medical tab.
    ''' </summary>
    Private Sub CheckMedicalModule()
        Try
            ErrorListBox.Items.Add("")
            ErrorListBox.Items.Add("✓ MEDICAL MODULE:")
            ' As in the other module checks, the heading is already in the list when this exit is
            ' taken.
            If Was_Aid_Given = True Then Exit Sub
            If Medical = True Then
                Dim dbConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                dbConnection.Open()
                Dim Query As String
                Query = "SELECT* FROM NERIS_mod_medical WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
                Dim cmd As MySqlCommand
                cmd = New MySqlCommand(Query, dbConnection)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@IncidentID", IncidentID)
                Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    While reader.Read
                        Dim Evaluation As String = reader("patient_evaluation_care").ToString
                        If Evaluation = "" Then
                            ErrorListBox.Items.Add("      Patient elaluation can not be blank")
                        End If
                        Dim Status As String = reader("patient_improved_status").ToString
                        If Status = "" Then
                            ErrorListBox.Items.Add("      Patient improved status can not be blank")
                        End If
                        ' The three checks are independent. A row with only the disposition filled
                        ' adds exactly two messages.
                        Dim Disposition As String = reader("medical_disposition").ToString
                        If Disposition = "" Then
                            ErrorListBox.Items.Add("      Medical disposition can not be blank")
                        End If
                    End While
                Else
                    ' Reached when Medical is set but the incident has no medical module row.
                    ErrorListBox.Items.Add("      You must complete the medical tab")
                End If
                reader.Close()
                dbConnection.Close() : cmd.Dispose() : dbConnection.Dispose()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ErrorsPresent = True
            MessageBox.Show(ex.Message, "Error checking medical module", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "Hazard Module"
    ''' <summary>
    ''' Checks the hazard module row when Hazard is set and aid was not given. The outcome and
    ''' evacuation count are always required, and the seven chemical fields are demanded only when
    ''' the release flag equals 1.
    ''' </summary>
    Private Sub CheckHazardModule()
        Try
            ErrorListBox.Items.Add("")
            ErrorListBox.Items.Add("✓ HAZARD MODULE:")
            If Was_Aid_Given = True Then Exit Sub
            If Hazard = True Then
                Dim dbConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                dbConnection.Open()
                Dim Query As String
                Query = "SELECT* FROM NERIS_mod_hazard WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
                Dim cmd As MySqlCommand
                cmd = New MySqlCommand(Query, dbConnection)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@IncidentID", IncidentID)
                Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    While reader.Read
                        Dim Outcome As String = reader("hazsit_disposition").ToString
                        If Outcome = "" Then
                            ErrorListBox.Items.Add("      Outcome of the hazard can not be blank")
                        End If
                        ' The evacuation count is read as text, so a stored 0 becomes "0" and
                        ' passes. Only NULL or empty fails.
                        Dim Evacuated As String = reader("hazsit_evacuated").ToString
                        If Evacuated = "" Then
                            ErrorListBox.Items.Add("      Number of evacuated can not be blank")
                        End If
                        Dim ChemcialRelease As String = reader("chemical_release_occurred").ToString
                        ' The string is converted to a number for this comparison, so "1" matches.
                        ' The column defaults to 0, so a module added and left empty has a value.
                        If ChemcialRelease = 1 Then
                            ' Example: a row with chemical_release_occurred = 1 and only
                            ' chemical_name filled adds six messages, one for each other chemical
                            ' field.
                            Dim DotClass As String = reader("chemical_dot_class").ToString
                            If DotClass = "" Then
                                ErrorListBox.Items.Add("      DOT class can not be blank")
                            End If
                            Dim ChemcialName As String = reader("chemical_name").ToString
                            If ChemcialName = "" Then
                                ErrorListBox.Items.Add("      Chemical Name can not be blank")
                            End If
                            Dim ChemicalAmount As String = reader("chemical_amount_est").ToString
                            If ChemicalAmount = "" Then
                                ErrorListBox.Items.Add("      Anount released can not be blank")
                            End If
                            Dim ChemicalUnits As String = reader("chemical_amount_est_units").ToString
                            If ChemicalUnits = "" Then
                                ErrorListBox.Items.Add("      Units can not be blank")
                            End If
                            Dim PhysicalState As String = reader("chemical_physical_state").ToString
                            If PhysicalState = "" Then
                                ErrorListBox.Items.Add("      Physical state can not be blank")
                            End If
                            Dim ReleaseInto As String = reader("chemical_release_into").ToString
                            If ReleaseInto = "" Then
                                ErrorListBox.Items.Add("      Released into can not be blank")
                            End If
                            Dim ReleaseCause As String = reader("chemical_release_cause").ToString
                            If ReleaseCause = "" Then
                                ErrorListBox.Items.Add("      Cause can not be blank")
                            End If
                        End If
                    End While
                Else
                    ' Reached when Hazard is set but no hazard module row exists.
                    ErrorListBox.Items.Add("      You must complete the hazard tab")
                End If
                reader.Close()
                dbConnection.Close() : cmd.Dispose() : dbConnection.Dispose()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ErrorsPresent = True
            MessageBox.Show(ex.Message, "Error checking hazard module", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "Emerging Hazard Module"
    ''' <summary>
    ''' Queries the emerging hazard table for the current incident when aid was not given.
    ''' </summary>
    Private Sub CheckEmergingHazardModule()
        Try
            ErrorListBox.Items.Add("")
            ErrorListBox.Items.Add("✓ EMERGING HAZARD MODULE:")
            If Was_Aid_Given = True Then Exit Sub
            ' Gated on the Fire flag rather than Hazard, so it runs under the same condition as
            ' the fire module check. No message is added when no row exists.
            If Fire = True Then
                Dim dbConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                dbConnection.Open()
                Dim Query As String
                Query = "SELECT* FROM NERIS_mod_emerging_hazard WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
                Dim cmd As MySqlCommand
                cmd = New MySqlCommand(Query, dbConnection)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@IncidentID", IncidentID)
                Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    While reader.Read
                    End While
                End If
                reader.Close()
                dbConnection.Close() : cmd.Dispose() : dbConnection.Dispose()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ErrorsPresent = True
            MessageBox.Show(ex.Message, "Error checking emerging hazard module", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "Fire Alarm Module"
    ''' <summary>
    ''' Checks alarm details in NERIS_mod_risk_reduction for structure fires. Smoke, fire and other
    ''' alarm presence are always required. Type and operation become required when presence is
    ''' exactly PRESENT, and the smoke alarm follow-ups depend further on the operation code.
    ''' </summary>
    Private Sub CheckFireAlarmModule()
        Try
            ErrorListBox.Items.Add("")
            ErrorListBox.Items.Add("✓ FIRE ALARM MODULE:")
            If Was_Aid_Given = True Then Exit Sub
            If StructureFire = True Then
                Dim dbConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                dbConnection.Open()
                Dim Query As String
                ' The automatic fire suppression check reads this same table, so one risk
                ' reduction row feeds both sections.
                Query = "SELECT* FROM NERIS_mod_risk_reduction WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
                Dim cmd As MySqlCommand
                cmd = New MySqlCommand(Query, dbConnection)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@IncidentID", IncidentID)
                Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    While reader.Read

                        Dim SmokePresence As String = reader("smoke_alarm_presence").ToString
                        If SmokePresence = "" Then
                            ErrorListBox.Items.Add("      Smoke alarm presence can not be blank")
                        End If
                        Dim SmokeType As String = reader("smoke_alarm_type").ToString
                        ' The type and operation checks share the PRESENT gate. A presence of
                        ' ABSENT, or any other code, skips every smoke follow-up.
                        If reader("smoke_alarm_presence").ToString = "PRESENT" And SmokeType = "" Then
                            ErrorListBox.Items.Add("      You must select 1 or more smoke alarm type(s)")
                        End If
                        Dim SmokeOperation As String = reader("smoke_alarm_operation").ToString
                        If reader("smoke_alarm_presence").ToString = "PRESENT" And SmokeOperation = "" Then
                            ErrorListBox.Items.Add("      Smoke alarm operation can not be blank")
                        End If
                        Dim SmokeFailed As String = reader("smoke_alarm_operation_fail").ToString
                        ' All three conditions must hold. Example: presence PRESENT, operation
                        ' FAILED_TO_OPERATE and failure empty adds this message. Operation
                        ' OPERATED_ALERTED_OCCUPANT instead skips it and requires the occupant
                        ' reaction below.
                        If reader("smoke_alarm_presence").ToString = "PRESENT" And reader("smoke_alarm_operation").ToString = "FAILED_TO_OPERATE" And SmokeFailed = "" Then
                            ErrorListBox.Items.Add("      Smoke alarm failure can not be blank")
                        End If
                        Dim SmokeAction As String = reader("smoke_alarm_operation_action").ToString
                        If reader("smoke_alarm_presence").ToString = "PRESENT" And reader("smoke_alarm_operation").ToString = "OPERATED_ALERTED_OCCUPANT" And SmokeAction = "" Then
                            ErrorListBox.Items.Add("      Occupant reaction can not be blank")
                        End If
                        Dim FirePresence As String = reader("fire_alarm_presence").ToString
                        If FirePresence = "" Then
                            ErrorListBox.Items.Add("      Fire alarm presence can not be blank")
                        End If
                        Dim FireType As String = reader("fire_alarm_type").ToString
                        If reader("fire_alarm_presence").ToString = "PRESENT" And FireType = "" Then
                            ErrorListBox.Items.Add("      You must select 1 or more fire alarm type(s)")
                        End If
                        ' For fire alarms, operation is required when the alarm is present, but no
                        ' failure or action follow-up is checked.
                        Dim FireOperation As String = reader("fire_alarm_operation").ToString
                        If reader("fire_alarm_presence").ToString = "PRESENT" And FireOperation = "" Then
                            ErrorListBox.Items.Add("      Fire alarm operation can not be blank")
                        End If
                        Dim OtherAlarm As String = reader("other_alarm_presence").ToString
                        If OtherAlarm = "" Then
                            ErrorListBox.Items.Add("      Other alarm presence can not be blank")
                        End If
                        Dim OtherType As String = reader("other_alarm_type").ToString
                        If reader("other_alarm_presence").ToString = "PRESENT" And OtherType = "" Then
                            ErrorListBox.Items.Add("      You must select 1 or more other alram type(s)")
                        End If
                    End While
                Else
                    ' Reached when StructureFire is set but no risk reduction row exists. The
                    ' suppression check below then reports its own missing tab too.
                    ErrorListBox.Items.Add("      You must complete the fire alarm tab")
                End If
                reader.Close()
                dbConnection.Close() : cmd.Dispose() : dbConnection.Dispose()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ErrorsPresent = True
            MessageBox.Show(ex.Message, "Error checking fire alarm module", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "Automatic Fire Suppression Module"
    ''' <summary>
    ''' Checks suppression details in the same risk reduction row for structure fires. It covers
    ''' automatic and cooking suppression, plus the extra requirement for incidents flagged with
    ''' CookingFire.
    ''' </summary>
    Private Sub CheckAutomaticFireSuppressionModule()
        Try
            ErrorListBox.Items.Add("")
            ErrorListBox.Items.Add("✓ AUTOMATIC FIRE SUPPRESSION MODULE:")
            If Was_Aid_Given = True Then Exit Sub
            If StructureFire = True Then

                Dim dbConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                dbConnection.Open()
                Dim Query As String
                Query = "SELECT* FROM NERIS_mod_risk_reduction WHERE Customers_CustomerID = @CustomerID AND Incident_IncidentID = @IncidentID"
                Dim cmd As MySqlCommand
                cmd = New MySqlCommand(Query, dbConnection)
                cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
                cmd.Parameters.AddWithValue("@IncidentID", IncidentID)
                Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If reader.HasRows Then
                    While reader.Read
                        Dim AutomaticPresence As String = reader("fire_suppression_presence").ToString
                        If AutomaticPresence = "" Then
                            ErrorListBox.Items.Add("      Automatic fire suppression presence can not be blank")
                        End If
                        Dim AutomaticType As String = reader("fire_suppression_type").ToString
                        ' Type, coverage and operation are required only when presence is exactly
                        ' PRESENT.
                        If reader("fire_suppression_presence").ToString = "PRESENT" And AutomaticType = "" Then
                            ErrorListBox.Items.Add("      You must select 1 or more automatic fire suppression type(s)")
                        End If
                        Dim AutomaticCoverage As String = reader("fire_suppression_full_partial").ToString
                        If reader("fire_suppression_presence").ToString = "PRESENT" And AutomaticCoverage = "" Then
                            ErrorListBox.Items.Add("      Full / Partial can not be blank")
                        End If
                        Dim AutomaticOperation As String = reader("fire_suppression_operation").ToString
                        If reader("fire_suppression_presence").ToString = "PRESENT" And AutomaticOperation = "" Then
                            ErrorListBox.Items.Add("      Automatic fire_suppression operation can not be blank")
                        End If
                        Dim AutomaticFailure As String = reader("fire_suppression_operation_failure").ToString
                        ' Unlike the smoke alarm check, this test uses <>, so any operation other
                        ' than OPERATED_EFFECTIVE, including a blank one, requires a failure
                        ' value. Example: presence PRESENT with operation and failure both empty
                        ' adds the operation message and this one.
                        If reader("fire_suppression_presence").ToString = "PRESENT" And reader("fire_suppression_operation").ToString <> "OPERATED_EFFECTIVE" And AutomaticFailure = "" Then
                            ErrorListBox.Items.Add("      Automatic fire_suppression failure can not be blank")
                        End If
                        Dim CookingPresence As String = reader("cooking_fire_suppression_presence").ToString
                        If CookingPresence = "" Then
                            ErrorListBox.Items.Add("      Cooking fire suppression presence can not be blank")
                        End If
                        Dim CookingType As String = reader("cooking_fire_suppression_type").ToString
                        If reader("cooking_fire_suppression_presence").ToString = "PRESENT" And CookingType = "" Then
                            ErrorListBox.Items.Add("      You must select 1 or more cooking fire suppression type(s)")
                        End If
                        ' When CookingFire is set, a blank cooking presence adds this line on top
                        ' of the generic presence message above, so the same blank field produces
                        ' two messages.
                        If CookingFire = True AndAlso CookingPresence = "" Then
                            ErrorListBox.Items.Add("      You must complete cooking fire suppression for all cooking fires")
                        End If

                    End While
                Else
                    ' With no row, the tab message is added, and for cooking fires the cooking
                    ' requirement is added as well.
                    ErrorListBox.Items.Add("      You must complete the automatic fire suppression tab")
                    If CookingFire = True Then ErrorListBox.Items.Add("      You must complete cooking fire suppression for all cooking fires")
                End If
                reader.Close()
                dbConnection.Close() : cmd.Dispose() : dbConnection.Dispose()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ErrorsPresent = True
            MessageBox.Show(ex.Message, "Error checking automatic fire suppression module", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
#End Region

#End Region

#Region "Export"


#End Region

End Class
