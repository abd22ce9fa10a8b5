' Checks one incident's stored records for completeness before export and lists every problem
' found in ErrorListBox. Load only starts DelayTimer, and its tick does the work: it takes the
' selected incident from frmNERIS_Incidents, clears an old Response.json, disables that form, then
' runs the lookups and Check routines in a fixed order ending with CountErrors. The routines share
' the form's fields: CheckIncident fills the NERIS incident id, the times and the aid flag, and
' GetIncidentType sets the fire, medical and hazard flags. Database failures go to
' FileErrorListBox or a message box rather than ErrorListBox.
Imports System.Net.Http.Headers
Imports System.Net.Http
Imports System.IO
Imports MySql.Data.MySqlClient

Imports Newtonsoft.Json
Imports System.Text.Json
Imports MailBee.Mime
Imports System.Text

Partial Public Class frmNERIS_Exporter
#Region "Fields"

    ''' <summary>
    ''' These four values are read from frmLogin once, when this form is constructed, so later
    ''' changes on the login form are not seen here.
    ''' </summary>
    Private MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Private CustomerID As String = frmLogin.GlobalCustomerID
    Private CurrentUser As String = frmLogin.UserNameComboBox.Text
    Private SendIncidentReports As Boolean = frmLogin.SendIncidentReports
    ''' <summary>
    ''' The timer tick sets both this and myIncidentID to the same selected incident.
    ''' </summary>
    Friend IncidentID As String = String.Empty
    Friend myIncidentID As String = String.Empty
    Private StationID As String = String.Empty
    Private department_neris_id As String = String.Empty
    Private Incident_Neris_id As String = String.Empty
    Private ErrorsPresent As Boolean = False
    Private ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Response.json is looked for in this folder and deleted before each check run.
    ''' </summary>
    Friend NERISFilePath As String = ApplicationPath & "\NERIS"
    Private myIncidentTypeString As String = String.Empty
    Private Dispatch_Incident_Type As String = String.Empty
    Private UpdateIncident As Boolean = False

    ''' <summary>
    ''' These flags are reset and then set by GetIncidentType from the incident's final type codes.
    ''' </summary>
    Private Fire As Boolean = False
    Private StructureFire As Boolean = False
    Private OutsideFire As Boolean = False
    Private CookingFire As Boolean = False
    Private Hazard As Boolean = False
    Private Medical As Boolean = False


    ''' <summary>
    ''' CheckIncident resets these four fields and then fills them; Date.MinValue means the date
    ''' could not be parsed.
    ''' </summary>
    Private Was_Aid_Given As Boolean = False
    Private Has_casualty_rescues As Boolean = False
    Private CreateTime As Date = Date.MinValue
    Private CloseTime As Date = Date.MinValue
    Friend client As New NerisApiClient()
    Friend NERIS_Responce As String = String.Empty
    Private Responce_NERIS_incident_id As String = String.Empty
    ''' <summary>
    ''' The JsonTextWriter writes through sw into sb, so all three share one buffer for the form's
    ''' lifetime.
    ''' </summary>
    Dim sb As New StringBuilder()
    Dim sw As New StringWriter(sb)
    Dim writer As JsonWriter = New JsonTextWriter(sw)

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Methods"


#Region "Forms"

    Private Sub frmNERIS_Exporter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Turns off the WinForms check that throws when controls are touched from a thread
            ' other than the one that created them.
            CheckForIllegalCrossThreadCalls = False
            ErrorsChecked.Visible = False
            ErrorListBox.Items.Clear()



            ' Running the checks from the timer lets Load return and the form appear before the
            ' database work starts.
            DelayTimer.Enabled = True

        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub DelayTimer_Tick(sender As Object, e As EventArgs) Handles DelayTimer.Tick
        Try

            ' Disabling the timer first makes the checks run once per load instead of on every
            ' interval.
            DelayTimer.Enabled = False


            ' Without a handle on the incidents form there is no selected incident to read, so
            ' nothing is checked.
            If frmNERIS_Incidents.IsHandleCreated = True Then
                Me.IncidentID = frmNERIS_Incidents.CurrentSelectedIncident
                Me.myIncidentID = frmNERIS_Incidents.CurrentSelectedIncident

                Dim neris_response As String = NERISFilePath & "\Response.json"

                ' Deleting the file ensures no response from an earlier run remains in the NERIS
                ' folder.
                If File.Exists(neris_response) Then
                    File.Delete(neris_response)
                End If

                ' Disabling the incidents form keeps the selection from changing while the checks
                ' run.
                frmNERIS_Incidents.Enabled = False
                Me.Cursor = Cursors.WaitCursor


                GetEntityNerisID()

                ' CheckIncident clears Incident_Neris_id before reading it, and GetIncidentType
                ' then reads it again and sets the type flags.
                CheckIncident()
                GetIncidentType()
                CheckLocation()
                CheckUnitTimes()
                CheckFireModule()
                CheckMedicalModule()
                CheckHazardModule()
                CheckEmergingHazardModule()
                CheckFireAlarmModule()
                CheckAutomaticFireSuppressionModule()
                CheckLocationUseModule()

                CountErrors()

            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ErrorsPresent = True
        End Try
    End Sub

#End Region

#Region "Subs"

    ''' <summary>
    ''' Loads the department's NERIS id for the current customer; with several rows the last one
    ''' wins, and with none the field keeps its earlier value.
    ''' </summary>
    Private Sub GetEntityNerisID()

        Try
            Using cn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()

            Dim sSql As String
            sSql = "SELECT neris_id, neris_secret FROM Customers WHERE CustomerID = @CustomerID"
            Dim cm As MySqlCommand = New MySqlCommand(sSql, cn)
            cm.Parameters.AddWithValue("@CustomerID", CustomerID)
            Dim dr As MySqlDataReader


            ' CloseConnection makes closing the reader also close cn.
            dr = cm.ExecuteReader(CommandBehavior.CloseConnection)

            If dr.HasRows = True Then
                Do While dr.Read()
                    ' A NULL neris_id fails the conversion to String and lands in the catch below.
                    Me.department_neris_id = dr("neris_id".ToUpper)
                Loop
            End If

            dr.Close()
            cn.Close()

            cm.Dispose()
            cn.Dispose()
            End Using

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("Failed to load Entity NERIS ID")
            FileErrorListBox.Items.Add(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Derives the type flags by substring tests on the stored incident_final_type text.
    ''' </summary>
    Private Sub GetIncidentType()

        Try


            ' Clearing the flags first stops a previous run's flags from carrying over, since the
            ' tests below only ever set them True.
            Me.Fire = False
            Me.StructureFire = False
            Me.OutsideFire = False
            Me.CookingFire = False
            Me.Hazard = False
            Me.Medical = False

            Using cn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()

            Dim sSql As String
            sSql = "SELECT* FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND IncidentID = @IncidentID"
            Dim cm As MySqlCommand = New MySqlCommand(sSql, cn)
            cm.Parameters.AddWithValue("@CustomerID", CustomerID)
            cm.Parameters.AddWithValue("@IncidentID", Me.IncidentID)
            Dim dr As MySqlDataReader


            dr = cm.ExecuteReader(CommandBehavior.CloseConnection)

            If dr.HasRows = True Then
                Do While dr.Read()
                    Me.Incident_Neris_id = dr!incident_neris_id.ToString
                    ' A NULL incident_final_type fails this conversion and is reported by the
                    ' catch.
                    Dim x As String = dr("incident_final_type")


                    ' Example: a value containing "|FIRE" but not "STRUCTURE_FIRE" sets Fire and
                    ' OutsideFire, while one containing both sets Fire and StructureFire but not
                    ' OutsideFire.
                    If x.Contains("|FIRE") Then Me.Fire = True
                    If x.Contains("STRUCTURE_FIRE") Then Me.StructureFire = True
                    If x.Contains("|MEDICAL") Then Me.Medical = True
                    If x.Contains("|HAZSIT") Then Me.Hazard = True
                    If x.Contains("CONFINED_COOKING_APPLIANCE_FIRE") Then Me.CookingFire = True
                    If x.Contains("|FIRE") And Not x.Contains("STRUCTURE_FIRE") Then Me.OutsideFire = True

                Loop
            End If


            dr.Close()
            cn.Close()

            cm.Dispose()
            cn.Dispose()
            End Using

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            FileErrorListBox.Items.Add("Error getting incident type")
            FileErrorListBox.Items.Add(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Validates the core incident row, adding an indented message per broken rule beneath a module
    ''' header; if no row exists, only the header is added.
    ''' </summary>
    Private Sub CheckIncident()
        Try

            Me.Incident_Neris_id = String.Empty
            NERIS_Responce = String.Empty
            Me.Was_Aid_Given = False
            Me.Has_casualty_rescues = False
            Me.CreateTime = Date.MinValue
            Me.CloseTime = Date.MinValue

            ' The header and its check mark are added whether or not errors follow.
            ErrorListBox.Items.Add("")
            ErrorListBox.Items.Add("✓ INCIDENT MODULE:")

            Dim cn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()

            Dim sSql As String
            sSql = "SELECT* FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID AND IncidentID = @IncidentID"
            Dim cm As MySqlCommand = New MySqlCommand(sSql, cn)
            cm.Parameters.AddWithValue("@CustomerID", CustomerID)
            cm.Parameters.AddWithValue("@IncidentID", Me.IncidentID)
            Dim dr As MySqlDataReader


            dr = cm.ExecuteReader(CommandBehavior.CloseConnection)


            If dr.HasRows = True Then
                Do While dr.Read()

                    Me.Incident_Neris_id = dr!incident_neris_id.ToString

                    ' Unparseable dates leave the times at Date.MinValue, which the ordering test
                    ' below relies on.
                    If IsDate(dr("DispatchDate")) Then Me.CreateTime = CDate(dr("DispatchDate"))
                    If IsDate(dr("close_date_time")) Then Me.CloseTime = CDate(dr("close_date_time"))

                    If dr!incident_internal_id.ToString = "" Then


                        ErrorListBox.Items.Add("      Incident ID can not be blank")

                    End If
                    If dr!Nature.ToString = "" Then


                        ErrorListBox.Items.Add("      Incident Description can not be blank")

                    End If
                    If Not IsDate(dr("DispatchDate")) Then


                        ErrorListBox.Items.Add("      Creation date can not be blank")

                    End If
                    If Not IsDate(dr("close_date_time")) Then


                        ErrorListBox.Items.Add("      Close date can not be blank")

                    End If
                    ' Example: a valid dispatch date with a missing close date leaves CloseTime at
                    ' MinValue, so this reports an order error too; with both missing the times
                    ' are equal and it does not.
                    If Me.CloseTime < Me.CreateTime Then


                        ErrorListBox.Items.Add("      Close time must be after the incident creation time")

                    End If
                    If dr!incident_final_type.ToString = "" Then


                        ErrorListBox.Items.Add("      You must select 1 to 3 incident types")

                    End If
                    ' A blank value is caught above, and Split of an empty string still yields one
                    ' element, so this count only applies to non-blank text.
                    If dr!incident_final_type.ToString <> "" Then

                        Dim myResult As Integer = 0
                        Dim st1 As String = dr!incident_final_type.ToString
                        ' Example: "A||B||C||D" splits into 4 parts, which exceeds 3 and adds the
                        ' message.
                        Dim userstringArray() As String = Split(st1, "||")

                        For Each test In userstringArray
                            myResult = myResult + 1
                        Next
                        If myResult > 3 Then

                            ErrorListBox.Items.Add("      You must select 1 to 3 incident types")

                        End If

                    End If
                    If dr!incident_actions_taken.ToString = "" Then


                        ErrorListBox.Items.Add("      You must select 1 to 5 actions taken")

                    End If
                    ' Same counting as the incident types, with an upper limit of 5 parts.
                    If dr!incident_actions_taken.ToString <> "" Then

                        Dim myResult As Integer = 0
                        Dim st1 As String = dr!incident_actions_taken.ToString
                        Dim userstringArray() As String = Split(st1, "||")

                        For Each test In userstringArray
                            myResult = myResult + 1
                        Next
                        If myResult > 5 Then

                            ErrorListBox.Items.Add("      You must select 1 to 5 actions taken")

                        End If

                    End If

                    If dr!incident_aid_direction.ToString = "" Then


                        ErrorListBox.Items.Add("      Aid direction can not be blank")

                    End If
                    ' Aid type is required unless the direction is NONE, so a blank direction with
                    ' a blank type reports both.
                    If dr!incident_aid_type.ToString = "" And dr!incident_aid_direction.ToString <> "NONE" Then


                        ErrorListBox.Items.Add("      Aid type can not be blank")

                    End If

                    ' Receiving aid needs at least one department name.
                    If dr!incident_aid_direction.ToString = "RECEIVED" And dr!incident_aid_department_name.ToString = "" Then

                        ErrorListBox.Items.Add("      You must select 1 or more departments that you received aid from")

                    End If

                    ' Giving aid records the flag and allows exactly one department, counted by
                    ' splitting on commas.
                    If dr!incident_aid_direction.ToString = "GIVEN" Then

                        Me.Was_Aid_Given = True

                        If dr!incident_aid_department_name.ToString = "" Then


                            ErrorListBox.Items.Add("      You must select 1 deparment that you gave aid to")

                        End If

                        Dim myResult As Integer = 0
                        Dim st1 As String = dr!incident_aid_department_name.ToString
                        Dim userstringArray() As String = Split(st1, ",")

                        For Each test In userstringArray
                            myResult = myResult + 1
                        Next
                        ' Example: "A,B" gives 2 parts and adds the message; a blank name gives 1
                        ' part and is reported only by the blank check.
                        If myResult > 1 Then

                            ErrorListBox.Items.Add("      You must select only 1 deparment that you gave aid to")

                        End If

                    End If

                Loop
            End If
            dr.Close()
            cn.Close()

            cm.Dispose()
            cn.Dispose()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ErrorsPresent = True
            MessageBox.Show(ex.Message, "Error checking incident module", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#End Region

End Class
