' Holds the shared state of the NERIS incidents form: the connection string, customer, user, edit
' permission and FTP settings are copied from the login and main menu forms when the instance is
' created, alongside date, selection, tab-activity and null-tracking flags that the form's other
' partial files read and change. The constructor builds the designer controls, and Dispose
' releases the designer's component container before the base form cleans up.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.xml
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports System.Text.Json
Imports Newtonsoft.Json.Linq

Imports System.Diagnostics.Eventing


Partial Public Class frmNERIS_Incidents

    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Field initializers run when the form object is constructed, before InitializeComponent, so
    ''' these values are snapshots of frmLogin at that moment; later changes on the login form do
    ''' not reach an existing instance.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text()
    Friend ApplicationPath As String = Application.StartupPath()
    ''' <summary>
    ''' The trailing backslash lets a file name be appended directly to build a full attachment
    ''' path.
    ''' </summary>
    Friend AttachmentsFilePath As String = ApplicationPath & "\Attachments\"
    Friend IncidentsButtonEdit As Boolean = frmLogin.IncidentsButtonEdit
    ''' <summary>
    ''' The incident ID starts as the text "0" rather than an empty string.
    ''' </summary>
    Friend IncidentID As String = "0"
    Friend CurrentSelectedIncident As String = String.Empty
    Friend CurrecntIncidentIndex As Integer = 0
    Friend NewIncident As Boolean = False
    Friend AddNewUnit As Boolean = False
    Friend AddNewCasualty As Boolean = False
    Friend UnitResponseID As String = String.Empty
    Friend SelectedCasialtyID As String = String.Empty
    Friend SelectedAttendanceID As String = String.Empty

    Friend PriDispatchCounty As String = String.Empty

    Friend CurrentDate As Date = Now.Date
    ''' <summary>
    ''' Today's date is read once at creation, so SelectedDate does not advance if the form stays
    ''' open past midnight.
    ''' </summary>
    Friend SelectedDate As Date = CurrentDate

    Friend CurrentYear As String = String.Empty
    Friend ShortYear As String = String.Empty
    Friend TwoYear As String = String.Empty
    ''' <summary>
    ''' Initializers run in declaration order, so SelectedYear receives CurrentYear's starting empty
    ''' value, not any year assigned later.
    ''' </summary>
    Friend SelectedYear As String = CurrentYear
    Friend StartDate As String = String.Empty
    Friend EndDate As String = String.Empty
    Friend IncDecYear As Integer = 0
    Friend MaxIncidentNumber As Integer = 0
    Friend AllFiresTabActive As Boolean = False
    Friend StructureFiresTabActive As Boolean = False
    Friend OutsideFiresTabActive As Boolean = False
    Friend MedicalTabActive As Boolean = False
    Friend HazardsTabActive As Boolean = False
    Friend EmergingHazardsTabActive As Boolean = False
    Friend ParcelTabActive As Boolean = False
    Friend FireAlarmTabActive As Boolean = False
    Friend AutomaticFireSuppressionTabActive As Boolean = False
    Friend EmergingHazzardsTabActive As Boolean = False
    Friend VehicleFiresTabActive As Boolean = False
    Friend CasualtiesTabActive As Boolean = False
    Friend NaritveTabActive As Boolean = False
    Friend AttachmentsTabActive As Boolean = False

    Friend LocationUseTabActive As Boolean = False
    Friend ExposuresTabActive As Boolean = False

#Region "FTP Declarations"
    ''' <summary>
    ''' The FTP settings are copied from frmMainMenu at creation in the same way as the login
    ''' values.
    ''' </summary>
    Friend ftpUrl As String = frmMainMenu.ftpUrl
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW
    Friend SourcePath As String = String.Empty

    Private CommandEstablishedNull As Boolean = False
    Private SizeupCompletedNull As Boolean = False
    Private SearchStartedNull As Boolean = False
    Private SearchCompletedNull As Boolean = False
    Private WaterNull As Boolean = False
    Private KnockedDownNull As Boolean = False
    Private UnderControlNull As Boolean = False
    Private SuppressionCompleteNull As Boolean = False
    Private ExtricationCompletedNull As Boolean = False

    Private neris_id As String = String.Empty
    Private IncidentSaved As Boolean = False

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
