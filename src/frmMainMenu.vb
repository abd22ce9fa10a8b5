' Part of the main menu form that tracks idle time for the auto log-out, warns about lost network
' access, and loads department and vendor settings from the MySQL database. Once registered as a
' message filter, PreFilterMessage stamps ftLastActivity on each key or mouse press, and
' tmrInactive_Tick compares that time with AutologoutTime, which GetStationSettings may overwrite.
' GetStationSettings, GetNerisCredentials and GetGlobalMessages each open their own connection
' with the string copied from frmLogin, read at most one row, and copy only non-null columns into
' this form's fields or controls. When a column is null or no row comes back, the field keeps its
' initializer value, and any exception ends in an error box rather than leaving the method.
Imports System.Net.Mail
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlTypes
Imports System.Text.Json
Imports System.Text.Json.Serialization
Imports System.Data.Common
Imports iTextSharp.text.pdf
Imports MailBee
Imports MailBee.Security
Imports Newtonsoft.Json
Imports System.Net.Http.Headers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainMenu
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form dispose itself even if disposing the component container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PicCurrentAlarmsRed As PictureBox
    Friend WithEvents MessageTextBox As TextBox
    Friend WithEvents lblMessage As Label
    Friend WithEvents CheckAlarmsTimer As System.Windows.Forms.Timer
    Friend WithEvents PicCurrentAlarmsGreen As PictureBox
    Friend WithEvents PicSearch As PictureBox
    Friend WithEvents lblSearch As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents ProgressBarTimer As System.Windows.Forms.Timer
    Friend WithEvents RefreshAlertsButton As Button
    Friend WithEvents IncidenTotalsPieChart As DataVisualization.Charting.Chart
    Friend WithEvents IncidentPercentagePieChart As DataVisualization.Charting.Chart
    Friend WithEvents lblIncidentYear As Label
    Friend WithEvents PreviousYearButton As Button
    Friend WithEvents NextYearButton As Button
    Friend WithEvents RefreshChartsButton As Button
    Friend WithEvents IncidentCountByMonthChart As DataVisualization.Charting.Chart
    Friend WithEvents IncidentCountByYearChart As DataVisualization.Charting.Chart
    Friend WithEvents MutualAidDataGridView As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PicLogs As PictureBox
    Friend WithEvents lblLogs As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Department As DataGridViewTextBoxColumn
    Friend WithEvents Count As DataGridViewTextBoxColumn

    ' Win32 message constants for input types we care about
    Private Const WM_KEYDOWN As Integer = &H100
    ''' <summary>
    ''' Plain mouse movement counts as activity, so a user who only moves the pointer is never
    ''' logged out.
    ''' </summary>
    Private Const WM_MOUSEMOVE As Integer = &H200
    Private Const WM_LBUTTONDOWN As Integer = &H201
    Private Const WM_RBUTTONDOWN As Integer = &H204
    Private Const WM_MBUTTONDOWN As Integer = &H207
    Private Const WM_XBUTTONDOWN As Integer = &H20B
    Private Const WM_MOUSEWHEEL As Integer = &H20A

    ' Time of last user input
    Private ftLastActivity As DateTime


    ''' <summary>
    ''' Field initializers run in declaration order, so ApplicationPath is already set when
    ''' DDupdatePath and pathString are built from it.
    ''' </summary>
    Friend ApplicationPath As String = Application.StartupPath
    Friend DDupdatePath As String = ApplicationPath & "\Downloads\DD3update.exe"
    ''' <summary>
    ''' OLE DB connection string of the legacy Access database (tblFireStation, tblCarrierList,
    ''' tblEmployeeInformation) that frmExpressText reads, in the Data folder beside the program.
    ''' </summary>
    Friend pathString As String = "Provider=Microsoft.Ace.OleDb.12.0; Data Source = " & ApplicationPath & "\Data\DataDemon.mdb"
    ''' <summary>
    ''' These read frmLogin's values when this form is constructed, so frmLogin must have filled
    ''' them first; later changes there are not picked up here.
    ''' </summary>
    Friend MySqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend Station As String
    Friend FDID As String
    Friend cpu_ids As String = String.Empty
    Friend StationPhotoPath As String
    ''' <summary>
    ''' Kept as text in minutes; tmrInactive_Tick converts it with CInt, so a non-numeric value
    ''' throws inside that handler's Try and no log-out happens.
    ''' </summary>
    Friend AutologoutTime As String = "20"
    Friend AutoShutdown As Boolean = False
    Friend PriDispatchCounty As String
    Friend SecDispatchCounty As String
    Friend DBversion As String = String.Empty
    Friend AutoAttendance As Boolean = False
    Friend RFIDreaderConnected As Boolean = False
    Friend CurrentAlarmsProjection As Integer = 30
    Friend BackupPath As String = String.Empty
    Friend ftpUrl As String = String.Empty
    Friend ftpPort As String = String.Empty
    Friend ftpUser As String = String.Empty
    Friend ftpPW As String = String.Empty
    Friend myMachineName = frmLogin.myMachineName
    Friend Thread1 As Threading.Thread
    Friend Thread2 As Threading.Thread
    Friend Thread3 As Threading.Thread
    Friend Thread4 As Threading.Thread
    Friend AlertCount As Integer = 0
    Friend AlertDate As String = String.Empty
    Friend neris_client_id As String = String.Empty
    Friend neris_secret As String = String.Empty


    'Globals for the IncidentCountByMonthChart Bar graph. 
    Dim CurrentDate As DateTime = Now.Date

    ''' <summary>
    ''' Starts at today's date at midnight, because CurrentDate is initialized on the line above.
    ''' </summary>
    Dim SelectedDate As DateTime = CurrentDate

    Dim CurrentYear As String = String.Empty
    Dim ShortYear As String = String.Empty
    Dim TwoYear As String = String.Empty

    ''' <summary>
    ''' CurrentYear is still empty when this initializer runs, so SelectedYear also starts as an
    ''' empty string.
    ''' </summary>
    Dim SelectedYear As String = CurrentYear
    Dim StartDate As String = String.Empty
    Dim EndDate As String = String.Empty
    Dim IncDecYear As Integer = 0

    Dim IncidentCount As Integer = 0
    Dim FireCount As Integer = 0
    Dim RescueCount As Integer = 0
    Dim EmsCount As Integer = 0
    Dim AlarmActivationCount As Integer = 0
    Dim HazardCount As Integer = 0
    Dim OtherCount As Integer = 0

    Dim JanCount As Integer = 0
    Dim FebCount As Integer = 0
    Dim MarCount As Integer = 0
    Dim AprCount As Integer = 0
    Dim MayCount As Integer = 0
    Dim JunCount As Integer = 0
    Dim JulCount As Integer = 0
    Dim AugCount As Integer = 0
    Dim SepCount As Integer = 0
    Dim OctCount As Integer = 0
    Dim NovCount As Integer = 0
    Dim DecCount As Integer = 0

    Dim Year0Count As Integer = 0
    Dim Year1Count As Integer = 0
    Dim Year2Count As Integer = 0
    Dim Year3Count As Integer = 0
    Dim Year4Count As Integer = 0
    Dim Year5Count As Integer = 0
    Dim Year6Count As Integer = 0
    Dim Year7Count As Integer = 0
    Dim Year8Count As Integer = 0
    Dim Year9Count As Integer = 0

    ''' <summary>
    ''' InitializeComponent creates the designer controls declared above; all field initializers
    ''' have already run by then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Records the time of the last keyboard or mouse input anywhere in the program for the
    ''' auto log-out. It only watches; every message still goes on to its control.
    ''' </summary>
    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        ' Only key-down and button-down messages are matched, not the matching up messages, so
        ' each press updates the time once.
        Select Case m.Msg
            Case WM_KEYDOWN, WM_MOUSEMOVE, WM_LBUTTONDOWN, WM_RBUTTONDOWN, WM_MBUTTONDOWN, WM_XBUTTONDOWN, WM_MOUSEWHEEL
                ftLastActivity = DateTime.Now
        End Select
        Return False
    End Function

    ''' <summary>
    ''' Once AutologoutTime minutes have passed without input, frmAutoLogout counts down and then
    ''' closes the main menu. Cancel there starts the idle time again.
    ''' </summary>
    Private Sub tmrInactive_Tick(sender As Object, e As EventArgs) Handles tmrInactive.Tick
        Try
            ' For example, with AutologoutTime "20" and the last input at 10:00, the first tick at
            ' or after 10:20 opens the countdown; how late that can be depends on the timer's
            ' interval.
            If DateTime.Now.Subtract(ftLastActivity).TotalMinutes >= CInt(AutologoutTime) Then
                ' The timer is switched off first because ShowDialog keeps pumping messages, and
                ' further ticks would otherwise open a second countdown over the first.
                tmrInactive.Enabled = False
                frmAutoLogout.ShowDialog()
                ' AutoShutdown is read only after the dialog returns; if it is True by then, the
                ' timer stays off and idle tracking is not restarted.
                If AutoShutdown = False Then
                    ftLastActivity = DateTime.Now
                    tmrInactive.Enabled = True
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opens Express Text (text and e-mail pages to members). The tile shows only for users with
    ''' the ExpressTextButtonEnabled right (see Load); frmExpressText resets this form's cursor.
    ''' </summary>
    Private Sub PicExpressText_Click(sender As Object, e As EventArgs) Handles PicExpressText.Click, lblExpressText.Click
        Try
            ' The check only warns; the screen below opens whether or not a connection was found.
            CheckNetworkConnection()
            Me.Cursor = Cursors.WaitCursor
            lblExpressText.Text = "Loading..."
            ' Repainting now makes the "Loading..." text and the wait cursor visible before the
            ' modal dialog blocks this handler.
            Refresh()
            frmExpressText.ShowDialog()
            lblExpressText.Text = "Express Text"
            Me.Cursor = Cursors.Default
        Catch
            ' On any error the label and cursor are put back so the tile does not stay stuck on
            ' "Loading...".
            lblExpressText.Text = "Express Text"
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Warns before a screen opens when there is no network or no internet connection. The
    ''' address that is pinged and the page that is read come from My.Settings, as in frmLogin.
    ''' </summary>
    Private Sub CheckNetworkConnection()
        Try
            ' Without a local network the internet checks are skipped, so the user sees only one
            ' message box.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("You have no local network connection." & vbNewLine & "Repair your connection and try again.", "Network Connection Failure", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim internetConnection As Boolean = False
            Try
                ' The ping waits at most 1000 ms; an exception from it is treated the same as no
                ' reply.
                If My.Computer.Network.Ping(My.Settings.ConnectivityPingAddress, 1000) Then
                    internetConnection = True
                End If
            Catch
            End Try
            Try
                If internetConnection = False Then
                    ' Used as a fallback when the ping fails, for example where ICMP is blocked;
                    ' opening the stream is enough to count as connected, and the content is never
                    ' read.
                    Using client = New System.Net.WebClient()
                        Using stream = client.OpenRead(My.Settings.ConnectivityCheckUrl)
                            internetConnection = True
                        End Using
                    End Using
                End If
            Catch
            End Try
            If internetConnection = False Then
                MessageBox.Show("You have no internet connection." & vbNewLine & "Repair your connection and try again.", "Internet Connection Failure", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads the department's station name, FDID, auto log-out minutes and backup path.
    ''' </summary>
    Private Sub GetStationSettings()
        Try
            Dim DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim QueryString As String = "SELECT Station, FDID, AutoLogoutTime, BackupPath FROM FireStation WHERE Customers_CustomerID = @CustomerID"
            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseConnection.Open()
            ' CloseConnection makes reader.Close also close the connection, so the explicit Close
            ' on the connection afterwards does no extra work.
            Dim reader As MySqlDataReader = DatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' Only the first matching row is used; with no row, Station and FDID stay Nothing and
            ' AutologoutTime keeps "20".
            If reader.Read() Then
                If Not IsDBNull(reader("Station")) Then Station = reader("Station").ToString
                If Not IsDBNull(reader("FDID")) Then FDID = reader("FDID").ToString
                If Not IsDBNull(reader("AutoLogoutTime")) Then AutologoutTime = reader("AutoLogoutTime").ToString
                If Not IsDBNull(reader("BackupPath")) Then BackupPath = reader("BackupPath").ToString
            End If
            reader.Close()
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            ' The labels are set even when no row was found, so they then show whatever values the
            ' fields already held.
            lblCurrentStation.Text = Station
            lblLicensed.Text = "Licensed to: " & FDID
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading station settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the department's NERIS API credentials, which Config takes for the production API.
    ''' </summary>
    Private Sub GetNerisCredentials()
        Try
            Dim DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim QueryString As String = "SELECT neris_client_id, neris_secret FROM Customers WHERE CustomerID = @CustomerID"
            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseConnection.Open()
            Dim reader As MySqlDataReader = DatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' With no row or null columns both fields stay empty strings, and any code that uses
            ' them gets empty credentials.
            If reader.Read() Then
                If Not IsDBNull(reader("neris_client_id")) Then neris_client_id = reader("neris_client_id").ToString
                If Not IsDBNull(reader("neris_secret")) Then neris_secret = reader("neris_secret").ToString
            End If
            reader.Close()
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading NERIS settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the vendor's message, the current software version and the FTP server settings.
    ''' Global_Messages is shared by every customer, so it has no customer column to filter on.
    ''' When the served version is newer than this program, the update balloon shows.
    ''' </summary>
    Private Sub GetGlobalMessages()
        Try
            Dim SoftwareVersionDD3 As String = String.Empty
            Dim DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' Sorting by id descending with LIMIT 1 takes the most recently added row as the
            ' current message and version.
            Dim QueryString As String = "SELECT Message, SoftwareVersionDD3, ftpUrl, ftpPort, ftpUser, ftpPW FROM Global_Messages ORDER BY idGlobal_Messages DESC LIMIT 1"
            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseConnection.Open()
            Dim reader As MySqlDataReader = DatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.Read() Then
                ' The message goes straight into the text box, so this method has to run on the
                ' form's UI thread.
                If Not IsDBNull(reader("Message")) Then MessageTextBox.Text = reader("Message").ToString
                If Not IsDBNull(reader("SoftwareVersionDD3")) Then SoftwareVersionDD3 = reader("SoftwareVersionDD3").ToString
                If Not IsDBNull(reader("ftpUrl")) Then ftpUrl = reader("ftpUrl").ToString
                If Not IsDBNull(reader("ftpPort")) Then ftpPort = reader("ftpPort").ToString
                If Not IsDBNull(reader("ftpUser")) Then ftpUser = reader("ftpUser").ToString
                If Not IsDBNull(reader("ftpPW")) Then ftpPW = reader("ftpPW").ToString
            End If
            reader.Close()
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()

            Dim ServedVersion As Version = Nothing
            If Version.TryParse(SoftwareVersionDD3, ServedVersion) AndAlso ServedVersion > My.Application.Info.Version Then
                NotifyIconUpdateAvailable.Visible = True
                ' The balloon is asked to stay for 10000 ms, that is 10 seconds.
                NotifyIconUpdateAvailable.ShowBalloonTip(10000)
            End If
        Catch ex As Exception
            ' A failed read leaves the message box, version check and FTP fields at whatever
            ' values they already had.
            MessageBox.Show(ex.Message, "Error loading messages", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
