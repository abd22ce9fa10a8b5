' Holds the incident form's per-instance state, its construction and its disposal. Field
' initializers run top to bottom before InitializeComponent in the constructor. They copy
' connection, customer, user, permission and FTP values from the login and main menu forms at the
' moment the form is created. Every other field starts empty, zero or False.
Imports Microsoft.Reporting.WinForms

Partial Public Class frmIncidents
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Relies on ApplicationPath being declared above, since initializers run in order; yields the
    ''' startup folder plus "\Attachments\" with its trailing backslash.
    ''' </summary>
    Friend AttachmentsFilePath As String = ApplicationPath & "\Attachments\"
    Friend IncidentsButtonEdit As Boolean = frmLogin.IncidentsButtonEdit

    Friend IncidentLocationURL As String = String.Empty
    Friend CurrentSelectedIncident As String = String.Empty
    Friend CurrecntIncidentIndex As Integer = 0
    Friend PriDispatchCounty As String = String.Empty
    Friend DispatchDateTime As String = String.Empty
    Friend EnrouteDateTime As String = String.Empty
    Friend OnsceneDateTime As String = String.Empty
    Friend CloseDateTime As String = String.Empty
    Friend AllFiresTabActive As Boolean = False
    Friend StructureFiresTabActive As Boolean = False
    Friend PropertyLossTabActive As Boolean = False
    Friend SmokeDetectorsTabActive As Boolean = False
    Friend SprinklersTabActive As Boolean = False
    Friend EquipmentInvolvedTabActive As Boolean = False
    Friend VehicleFiresTabActive As Boolean = False
    Friend HazMatTabActive As Boolean = False
    Friend AttendanceTabActive As Boolean = False
    Friend CasualtiesTabActive As Boolean = False
    Friend NaritveTabActive As Boolean = False
    Friend AttachmentsTabActive As Boolean = False
    Friend RipAndRunTabActive As Boolean = False
    Friend MaxIncidentNumber As Integer = 0
    Friend MaxEmsCredit As Integer = 25
    Friend SelectedComboBox As String = String.Empty
    Friend ftpUrl As String = frmMainMenu.ftpUrl
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW
    Friend SourcePath As String = String.Empty
    Friend NewIncident As Boolean = False
    ''' <summary>
    ''' Keeps only the date part, so the time is midnight of today.
    ''' </summary>
    Friend CurrentDate As DateTime = Now.Date
    Friend SelectedDate As DateTime = CurrentDate
    Friend CurrentYear As String = String.Empty
    Friend ShortYear As String = String.Empty
    Friend TwoYear As String = String.Empty
    ''' <summary>
    ''' CurrentYear is still String.Empty when this runs, so SelectedYear starts empty rather than
    ''' holding a year.
    ''' </summary>
    Friend SelectedYear As String = CurrentYear
    Friend StartDate As String = String.Empty
    Friend EndDate As String = String.Empty
    Friend IncDecYear As Integer = 0
    Friend MyFDIDNumber As String = String.Empty
    Friend MyState As String = String.Empty
    Friend SelectedAttendanceID As String = String.Empty

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally ensures the base form is disposed even if disposing the component container
        ' throws. When disposing is False, only the base call runs.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
