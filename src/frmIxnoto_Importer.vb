' Declares the designer half of an importer form: its tab pages, list boxes, text boxes, numeric
' inputs and picture boxes, a typed data set with a FireStation table adapter, and many instance
' fields for incident, location, unit and hospital transport values. Customer, connection, user
' and department values are read from frmLogin once, when this form instance is built. Paths for a
' message file, an attachment file and a NERIS folder are built from the startup folder. The
' constructor builds the controls, and Dispose releases the component container before the base
' form cleans up.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports MailBee.Global
Imports MailBee.Mime
Imports MailBee.ImapMail
Imports MySql.Data.MySqlClient
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIxnoto_Importer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class attach to these
    ''' controls' events, and Friend makes them reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents IncidentListBox As System.Windows.Forms.ListBox
    Friend WithEvents FireApparatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FireOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LogListBox As System.Windows.Forms.ListBox
    Friend WithEvents ParseIncidentButton As System.Windows.Forms.Button
    Friend WithEvents InboxCountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnknowSenderCountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetMailButton As System.Windows.Forms.Button
    Friend WithEvents NumberOfProcessedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The second tab repeats several first-tab inputs under names ending in 1 or 2, so each pair
    ''' is two separate controls, and code must read the one on the intended tab.
    ''' </summary>
    Friend WithEvents FireApparatusTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FireOffset1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PicSave As System.Windows.Forms.PictureBox
    Friend WithEvents RawIncidentListBox As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents FireIDTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents EmsApparatusTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents EmsOffset1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents EmsIdTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents FireIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmsIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmsApparatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmsOffset As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' These data objects are only declared here; this file does not create them, so they stay
    ''' Nothing until something assigns them.
    ''' </summary>
    Friend WithEvents FireStationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataDemonDataSet As Data_Demon.DataDemonDataSet
    Friend WithEvents FireStationTableAdapter As Data_Demon.DataDemonDataSetTableAdapters.FireStationTableAdapter
    Friend WithEvents TableAdapterManager As Data_Demon.DataDemonDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FromTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SubjectLineFilterTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents UserextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A NumericUpDown exposes its Value as Decimal, so using it as a port number needs a
    ''' conversion to an integer type.
    ''' </summary>
    Friend WithEvents PortNumber2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PopServerNameTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents popPortNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents PopHostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AcceptEmailFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubjectLineFilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Field initializers run when the instance is constructed, before the body of New calls
    ''' InitializeComponent, so these hold frmLogin's values at that moment and do not follow later
    ''' changes there.
    ''' </summary>
    Dim CustomerID As String = frmLogin.GlobalCustomerID
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Holds whatever text the login combo box showed when this form was created.
    ''' </summary>
    Dim CurrentUser As String = frmLogin.UserNameComboBox.Text
    Dim FDID As String = frmLogin.DepartmentFDID
    ''' <summary>
    ''' Application.StartupPath has no trailing separator, so the backslash here gives
    ''' StartupPath\Data\Incident_Message.txt.
    ''' </summary>
    Dim MessageFilePath As String = ApplicationPath & "\Data\Incident_Message.txt"
    Dim AttachmentFilePath As String = ApplicationPath & "\Data\Incident_Attachment.txt"
    ''' <summary>
    ''' A folder path with no trailing separator, so a file name added to it needs its own
    ''' backslash.
    ''' </summary>
    Dim NERISFilePath As String = ApplicationPath & "\NERIS"
    ''' <summary>
    ''' As instance fields, these keep their values between method calls for the life of the form,
    ''' and an unset value is String.Empty rather than Nothing.
    ''' </summary>
    Dim neris_incident_id As String = String.Empty
    Dim incident_internal_id As String = String.Empty
    Dim Incident_Number As String = String.Empty
    Dim LocalIncidentNumber As String = String.Empty
    Dim incident_code As String = String.Empty
    ''' <summary>
    ''' Assigning Nothing to a Date gives Date.MinValue, not a null, because Date is a value type; a
    ''' "no time recorded" test must compare with Date.MinValue or with Nothing.
    ''' </summary>
    Dim incident_create As Date = Nothing
    Dim incident_close As Date = Nothing
    Dim myIncidentID As String = String.Empty
    ''' <summary>
    ''' Both flags start False and keep whatever value was last assigned for the life of the form.
    ''' </summary>
    Dim DuplicateIncident As Boolean = False
    Dim IncidentStoreFailed As Boolean = False
    Dim StationDispatch As Date = Nothing
    Dim incident_location As String = String.Empty
    Dim Municipality As String = String.Empty
    Dim County As String = String.Empty
    Dim Country As String = String.Empty
    Dim State As String = String.Empty
    Dim ZipCode As String = String.Empty
    Dim LocationName As String = String.Empty
    Dim StreetPrefix As String = String.Empty
    Dim StreetNumber As String = String.Empty
    Dim StreetName As String = String.Empty
    Dim StreetSuffix As String = String.Empty
    Dim StreetType As String = String.Empty
    Dim PlaceType As String = String.Empty
    Dim StructureName As String = String.Empty
    Dim Site1 As String = String.Empty
    Dim Subsite1 As String = String.Empty
    Dim UnitPrefix As String = String.Empty
    Dim UnitValue As String = String.Empty
    Dim DirOfTravel As String = String.Empty
    Dim DistanceMarker As String = String.Empty
    Dim Description As String = String.Empty
    Dim CrossStreet As String = String.Empty
    Dim IncidentCloseReport As String = String.Empty
    Dim GpsPoint As String = String.Empty
    Dim CommandEstablished As Date = Nothing
    Dim CompletedSizeup As Date = Nothing
    Dim ExtricationComplete As Date = Nothing
    Dim SuppressionComplete As Date = Nothing
    Dim WaterOnFire As Date = Nothing
    Dim PriSearchBegin As Date = Nothing
    Dim PriSearchCompleted As Date = Nothing
    Dim FireUnderControl As Date = Nothing
    Dim FireKnockedDown As Date = Nothing

    ''' <summary>
    ''' One set of unit fields, so only one unit's values can be held at a time.
    ''' </summary>
    Dim UnitID As String = String.Empty
    Dim UnitNerisID As String = String.Empty
    Dim UnitType As String = String.Empty
    Dim ResponseMode As String = String.Empty
    Dim UnitTransportMode As String = String.Empty
    Dim UnitDispatch As Date = Nothing
    Dim UnitEnroute As Date = Nothing
    Dim UnitOnscene As Date = Nothing
    Dim UnitClear As Date = Nothing
    Dim UnitStaging As Date = Nothing
    Dim UnitCanceled As Date = Nothing

    ''' <summary>
    ''' DateTime is the same type as Date, so these also default to Date.MinValue.
    ''' </summary>
    Dim at_patient As DateTime = Nothing
    Dim enroute_to_hospital As DateTime = Nothing
    Dim arrived_at_hospital As DateTime = Nothing
    Dim transfer_to_agency As DateTime = Nothing
    Dim transfer_to_facility As DateTime = Nothing
    Dim hospital_cleared As DateTime = Nothing
    Dim hospital_destination As String = String.Empty

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, since the control fields are
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone; components is Nothing when no component was added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form releases its own handle and child controls here, on both the disposing
            ' and the finalizing path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
