' Checks one fire incident against NFIRS coding rules, turns it into caret-delimited flat file
' records, and emails the pending records to a state address over SMTP. PicCheckErrors_Click
' copies the selected incident row from MySQL into the form's string fields. ErrorCheck then
' normalizes those fields, fills the error and warning lists, builds the records, appends casualty
' lines and saves the text through UpdateIncidentAsChecked. PicSend_Click later runs
' BuildBulkDownloadFile, which writes every checked, unsent incident of the customer into one text
' file and passes it to SendFileToNFIRS. The send depends on the mail settings and state address
' that the Load handler reads through LoadMailSettings.
Imports MySql.Data.MySqlClient
Imports MailBee.SmtpMail

''' <summary>
''' All incident values are form-level fields so that the reading step, ErrorCheck and the record
''' builders can share them. The fields persist between clicks on the same form instance. A second
''' check therefore starts from whatever the first one left, wherever the new row supplies nothing.
''' </summary>
Public Class frmNFIRSExporter
    ''' <summary>
    ''' These four values are copied from the login and incident forms when this form is
    ''' constructed. A later change on those forms does not reach an exporter that is already open.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' This is the incident key used in every query here. It is the selection at construction time,
    ''' not at click time.
    ''' </summary>
    Friend CurrentIncident As String = frmIncidents.CurrentSelectedIncident
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' CheckFoldersExist moves NFIRSFilePath to an NFIRS folder beside this path only when the path
    ''' names an existing file.
    ''' </summary>
    Friend DatabasePath As String = ""
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' The Load handler refuses to set up the form unless this assembly is in the startup folder.
    ''' </summary>
    Friend MailBeePath As String = ApplicationPath & "\MailBee.NET.dll"
    ''' <summary>
    ''' When this is False, the Load handler hides the send picture and its labels, so the user has
    ''' no way to reach PicSend_Click.
    ''' </summary>
    Friend SendIncidentReports As Boolean = frmLogin.SendIncidentReports
    ''' <summary>
    ''' This is the folder for bulk output files, and BuildBulkDownloadFile names its file inside
    ''' it. CheckFoldersExist may redirect it.
    ''' </summary>
    Friend NFIRSFilePath As String = ApplicationPath & "\NFIRS"
    Friend NERISFilePath As String = ApplicationPath & "\NERIS"
    ''' <summary>
    ''' BuildBulkDownloadFile sets this full path, and SendFileToNFIRS attaches whatever path it
    ''' holds, so the build must run before the send.
    ''' </summary>
    Friend BulkDownloadFile As String = String.Empty
    ''' <summary>
    ''' LoadMailSettings fills these from the customer's FireStation row, and SendFileToNFIRS uses
    ''' them to log in to the SMTP server and as the sender.
    ''' </summary>
    Friend smtpServerName As String = String.Empty
    Friend smtpPortNumber As String = String.Empty
    Friend MyEmailAddress As String = String.Empty
    Friend MyEmailPassword As String = String.Empty
    ''' <summary>
    ''' FDID and MyState lead every record line and decide the destination address. MyState is
    ''' upper-cased and trimmed on load so the state comparisons match.
    ''' </summary>
    Friend FDID As String = String.Empty
    Friend MyState As String = String.Empty

    'Friend local variables
    Friend State As String = String.Empty
    ''' <summary>
    ''' PicCheckErrors_Click reads these per-incident values and ErrorCheck rewrites them before
    ''' they reach the records. Their initial values survive only when no incident row is found.
    ''' </summary>
    Friend Incident As String = String.Empty
    ''' <summary>
    ''' Only the value 3 survives ErrorCheck, and it marks a report of no calls for the month.
    ''' </summary>
    Friend TransactionType As String = String.Empty
    ''' <summary>
    ''' This is kept as a Date for the on-screen summary and the no-calls mail subject. For a
    ''' no-calls report it carries the last day of the month, as noted in ErrorCheck.
    ''' </summary>
    Friend DDispatchDate As Date
    ''' <summary>
    ''' Dates are held as eight digits, year first. ErrorCheck appends the hour and minute digits of
    ''' the matching time to build the twelve-character values below.
    ''' </summary>
    Friend DispatchDate As String = String.Empty
    Friend DispatchTime As String = String.Empty
    Friend OnSceneDate As String = String.Empty
    Friend OnSceneTime As String = String.Empty
    Friend CloseDate As String = String.Empty
    Friend CloseTime As String = String.Empty
    ''' <summary>
    ''' ErrorCheck builds these twelve-character date-and-time strings. Because they are fixed width
    ''' with the year first, they are compared as plain strings to test the order of dispatch,
    ''' arrival and close.
    ''' </summary>
    Friend DispatchTimeDate As String = String.Empty
    Friend OnSceneTimeDate As String = String.Empty
    Friend CloseTimeDate As String = String.Empty
    Friend OfficerInCharge As String = String.Empty
    Friend MemberMakingReport As String = String.Empty
    Friend AuthorizationDate As String = String.Empty
    ''' <summary>
    ''' IncidentType holds the leading characters of the stored text as the code.
    ''' IncidentTypeDescription keeps the whole text, upper-cased, for the summary list.
    ''' </summary>
    Friend IncidentType As String = String.Empty
    Friend IncidentTypeDescription As String = String.Empty
    Friend ActionTaken As String = String.Empty
    Friend ActionTakenDescription As String = String.Empty
    Friend ActionTaken2 As String = String.Empty
    Friend MutualAidType As String = String.Empty
    Friend MutualAidFDID As String = String.Empty
    Friend MutualAidState As String = String.Empty
    Friend MutualAidIncident As String = String.Empty
    ''' <summary>
    ''' Counts and dollar values stay strings until ErrorCheck converts them to Integer. Blanks are
    ''' turned into 0 there first so the conversions do not throw.
    ''' </summary>
    Friend SuppressionAparatus As String = "0"
    Friend EmsAparatus As String = "0"
    Friend OtherAparatus As String = "0"
    Friend SuppressionPersonnel As String = "0"
    Friend EMSPersonnel As String = "0"
    Friend OtherPersonnel As String = "0"
    Friend PropertyLossR As String = "0"
    Friend ContentLossR As String = "0"
    Friend PropertyValueR As String = "0"
    Friend ContentValueR As String = "0"
    Friend FFDeaths As String = "0"
    Friend OtherDeaths As String = "0"
    Friend FFInjuries As String = "0"
    Friend OtherInjuries As String = "0"
    Friend LocationType As String = String.Empty
    Friend StreetNumber As String = String.Empty
    Friend StreetPrefix As String = String.Empty
    Friend StreetName As String = String.Empty
    Friend StreetType As String = String.Empty
    Friend StreetSuffix As String = String.Empty
    Friend Appartment As String = String.Empty
    Friend City As String = String.Empty
    Friend ZipCode As String = String.Empty
    Friend CrossStreet As String = String.Empty
    ''' <summary>
    ''' ErrorCheck puts NNN and NN back when the stored use codes are blank, and turns a HazMat of 9
    ''' into N.
    ''' </summary>
    Friend PropertyUse As String = "NNN"
    Friend MixPropUse As String = "NN"
    Friend HazMat As String = "N"
    Friend MobilePropInvolved As String = "N"
    Friend MobilePropType As String = String.Empty
    Friend MobilePropMake As String = String.Empty
    Friend MobilePropModel As String = String.Empty
    Friend LicensePlate As String = String.Empty
    Friend VehicleYear As String = String.Empty
    Friend VehicleState As String = String.Empty
    Friend VehicleVIN As String = String.Empty
    Friend FireSpread As String = String.Empty
    Friend NoFireSpread As String = String.Empty
    Friend ConfinedToOrigin As String = String.Empty
    Friend NumOfResUnits As String = String.Empty
    Friend NotRes As String = String.Empty
    Friend NumOfBuildings As String = String.Empty
    Friend NumOfAcresBurned As String = String.Empty
    Friend LessThanOne As String = String.Empty
    Friend Origin As String = String.Empty
    Friend HeatSource As String = String.Empty
    Friend ItemIgnited As String = String.Empty
    Friend TypeOfMat As String = String.Empty
    Friend CauseOfIgn As String = String.Empty
    Friend ContFactors As String = String.Empty
    Friend HumanFactors As String = String.Empty
    Friend Age As String = String.Empty
    Friend Gender As String = String.Empty
    Friend EquipInvolved As String = String.Empty
    Friend EquipPowerSource As String = String.Empty
    Friend EquipPortability As String = String.Empty
    Friend EquipBrand As String = String.Empty
    Friend EquipModel As String = String.Empty
    Friend EquipSerialNumber As String = String.Empty
    Friend EquipYear As String = String.Empty
    Friend SuppressionFactor As String = String.Empty
    Friend StructureType As String = String.Empty
    Friend StructureStatus As String = String.Empty
    Friend BldgHeightAboveGradeR As String = String.Empty
    Friend BldgHeightBelowGradeR As String = String.Empty
    Friend BldgLength As String = String.Empty
    Friend BldgWidth As String = String.Empty
    Friend FloorFireOrigin As String = String.Empty
    ''' <summary>
    ''' Detector and sprinkler fields start at U. ErrorCheck maps a stored 9 to U and blanks the
    ''' dependent fields when presence is N or U.
    ''' </summary>
    Friend DetPresence As String = "U"
    Friend DetType As String = "U"
    Friend DetPower As String = "U"
    Friend DetOperation As String = "U"
    Friend DetEffectiveness As String = "U"
    Friend DetAlertOcc As String = "U"
    Friend DetFailure As String = "U"
    Friend AesPresence As String = "U"
    Friend AesType As String = "U"
    Friend AesOperation As String = "U"
    Friend NumberSprinklerActivated As String = "0"
    Friend AesFailure As String = "U"
    ''' <summary>
    ''' ErrorCheck sums these four damage counts and compares the total with the building's floors
    ''' above and below grade.
    ''' </summary>
    Friend StoriesWithMinorDamage As String = "0"
    Friend StoriesWithSignificantDamage As String = "0"
    Friend StoriesWithHeavyDamage As String = "0"
    Friend StoriesWithExtremeDamage As String = "0"
    Friend UnNumber As String = String.Empty
    Friend DotHazardClass As String = String.Empty
    Friend CasRegistration As String = String.Empty
    Friend ChemName As String = String.Empty
    Friend ContainerType As String = String.Empty
    Friend ContainerCapacity As String = String.Empty
    Friend ContainerUnits As String = String.Empty
    Friend AmountReleased As String = String.Empty
    Friend AmountReleasedUnits As String = String.Empty
    Friend PhysicalState As String = String.Empty
    Friend ReleasedInto As String = String.Empty
    ''' <summary>
    ''' The owner name fields go into the 1055 record, which is written only when BuissnessName or
    ''' OwnerLastName is set. The owner address fields read alongside them are overwritten in
    ''' ErrorCheck with the incident location.
    ''' </summary>
    Friend BuissnessName As String = String.Empty
    Friend OwnerLastName As String = String.Empty
    Friend OwnerFirstName As String = String.Empty
    Friend OwnerMI As String = String.Empty
    Friend OwnerSuffix As String = String.Empty
    Friend AddressSameAsIncident As String = String.Empty
    Friend OwnerStreetNumber As String = String.Empty
    Friend OwnerStreetPrefix As String = String.Empty
    Friend OwnerStreetName As String = String.Empty
    Friend OwnerStreetType As String = String.Empty
    Friend OwnerStreetSuffix As String = String.Empty
    Friend OwnerPOBox As String = String.Empty
    Friend OwnerApartment As String = String.Empty
    Friend OwnerCity As String = String.Empty
    Friend OwnerState As String = String.Empty
    Friend OwnerZipcode As String = String.Empty
    ''' <summary>
    ''' LoadMailSettings chooses this from FDID and MyState, and SendFileToNFIRS mails the bulk file
    ''' to it.
    ''' </summary>
    Friend StateEmailAddress As String = String.Empty
    ''' <summary>
    ''' This is the default subject and body for a send. Each time ErrorCheck passes the
    ''' incident-number checks it replaces both, using a no-calls text when the transaction type is
    ''' 3.
    ''' </summary>
    Friend MyEmailSubject As String = "NFIRS"
    Friend MyEmailBody As String = "This fire report was sent by Example Software." & vbNewLine &
        "If you encounter any problems importing this file please contact." & vbNewLine & vbNewLine &
        "Contact: Alex Morgan" & vbNewLine &
        "Phone: (555)010-0100" & vbNewLine &
        "Email: support@vendor.example" & vbNewLine &
        "Customer service is our #1 priority!"

    Friend CurrentIncidentIndex As Integer

    ''' <summary>
    ''' Sets up the form: it checks for the mail library, shows or hides the send controls, empties
    ''' the lists, then loads the folder and mail settings. ErrorListBox and WarningListBox are
    ''' emptied only here, so on the same form instance they keep entries from earlier checks.
    ''' </summary>
    Private Sub NFIRSExporterForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' This clears the pending-send reminder that UpdateIncidentAsChecked sets on the send
            ' label.
            WarningProvider1.SetError(lblSendIncidentsToNFIRS, "")
            If System.IO.File.Exists(MailBeePath) = True Then
                ' The library key is set once here, before SendFileToNFIRS creates any Smtp
                ' object.
                MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"
                If SendIncidentReports = False Then
                    NfireExporterLabel.Text = "User restricted from sending incidents"
                    PicSend.Visible = False
                    LabelSend.Visible = False
                    lblSendIncidentsToNFIRS.Visible = False
                Else
                    NfireExporterLabel.Text = "NFIRS Exporter"
                    PicSend.Visible = True
                    LabelSend.Visible = True
                    lblSendIncidentsToNFIRS.Visible = True
                End If
                ' The flat file box starts empty, so nothing reaches a save until ErrorCheck has
                ' built text in this session.
                NFIRSFlatFileTextBox.Text = String.Empty
                IncidentListBox.Items.Clear()
                ErrorListBox.Items.Clear()
                WarningListBox.Items.Clear()
                ' The folder and mail settings load only on the path where the library exists.
                ' When the library is missing, the form closes without them.
                CheckFoldersExist()
                LoadMailSettings()
            Else
                MessageBox.Show("File MailBee.NET.dll is missing.  Contact Example Software", "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Points NFIRSFilePath at an NFIRS folder beside the database file and creates that folder if
    ''' it is absent. When DatabasePath names no existing file, nothing is created and the
    ''' startup-folder default stays.
    ''' </summary>
    Private Sub CheckFoldersExist()
        Try
            If System.IO.File.Exists(DatabasePath) Then
                'Check if nfirs folder is in main data demon folder
                Dim Directory As String = IO.Path.GetDirectoryName(DatabasePath) 'Current path'
                NFIRSFilePath = Directory & "\NFIRS" ''Path to new NFIRS files
                If Not System.IO.Directory.Exists(NFIRSFilePath) Then 'If the data log path is not there...make it
                    System.IO.Directory.CreateDirectory(NFIRSFilePath)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the SMTP credentials, FDID and department state for the customer, then picks the
    ''' destination address and state label. The two Try blocks are separate so an address is still
    ''' chosen when the query fails; it falls to the last branch because FDID and MyState then keep
    ''' their earlier values.
    ''' </summary>
    Private Sub LoadMailSettings()
        Try
            Dim SQLQuery As String
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection
            MysqlConn.ConnectionString = MysqlDatabaseConnectionString
            MysqlConn.Open()
            SQLQuery = "SELECT smtpServerName, MyEmailAddress, MyEmailPassword, smtpPortNumber, FDID, State FROM FireStation WHERE Customers_CustomerID = @CustomerID"
            Dim CMD As MySqlCommand = New MySqlCommand(SQLQuery, MysqlConn)
            CMD.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim READER As MySqlDataReader
            ' CloseConnection makes READER.Close also close MysqlConn, so the explicit Close that
            ' follows finds the connection already closed.
            READER = CMD.ExecuteReader(CommandBehavior.CloseConnection)
            If READER.HasRows = True Then
                ' If the customer has more than one FireStation row, the values of the last row
                ' read are the ones kept.
                While READER.Read
                    smtpServerName = READER.Item("smtpServerName").ToString
                    MyEmailAddress = READER.Item("MyEmailAddress").ToString
                    MyEmailPassword = READER.Item("MyEmailPassword").ToString
                    ' This is assigned without ToString, so a NULL port raises an exception here
                    ' and the Catch below reports it. FDID and MyState then keep what they held
                    ' before.
                    smtpPortNumber = READER.Item("smtpPortNumber")
                    FDID = READER.Item("FDID").ToString.Trim
                    ' Upper-casing and trimming let a stored value such as "ny " match the NY
                    ' branch below.
                    MyState = READER.Item("State").ToString.ToUpper.Trim
                End While
            End If
            READER.Close()
            MysqlConn.Close()
            CMD.Dispose()
            MysqlConn.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading mail settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Try
            ' The Demo FDID is tested first, so it wins over any state. An unlisted state falls to
            ' the last branch, which shows Demo Mode.
            If FDID = "Demo" Then
                StateEmailAddress = "support@vendor.example"
                lblState.Text = "Demo Mode"
            ElseIf MyState = "NY" Then
                StateEmailAddress = "ofpc.nfirs5@dhses.ny.gov"
                lblState.Text = "NEW YORK"
            ElseIf MyState = "TX" Then
                StateEmailAddress = "texfirs@tdi.texas.gov"
                lblState.Text = "TEXAS"
            ElseIf MyState = "NJ" Then
                StateEmailAddress = "nfirs@dca.state.nj.us"
                lblState.Text = "NEW JERSEY"
            ElseIf MyState = "VA" Then
                StateEmailAddress = "vfirsreports@vdfp.virginia.gov"
                lblState.Text = "VIRGINIA"
            Else
                StateEmailAddress = "support@vendor.example"
                lblState.Text = "Demo Mode"
            End If

            ' The chosen address is shown so the user can see where a send will go before pressing
            ' it.
            lblEmailAddress.Text = StateEmailAddress
            Me.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading mail settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the current incident's row into the form fields and runs ErrorCheck on them. If no row
    ''' matches, the fields keep their previous values and ErrorCheck works on those.
    ''' </summary>
    Private Sub PicCheckErrors_Click(sender As Object, e As EventArgs) Handles PicCheckErrors.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim SQLQuery As String
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection
            MysqlConn.ConnectionString = MysqlDatabaseConnectionString
            MysqlConn.Open()
            ' Every column of one incident is selected, filtered by both the customer and the
            ' incident key.
            SQLQuery = "SELECT* FROM Incidents WHERE Customers_CustomerID = @CustomerID AND IncidentID = @IncidentID"
            Dim CMD As MySqlCommand = New MySqlCommand(SQLQuery, MysqlConn)
            CMD.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            CMD.Parameters.AddWithValue("@IncidentID", CurrentIncident)
            Dim READER As MySqlDataReader
            READER = CMD.ExecuteReader(CommandBehavior.CloseConnection)
            If READER.HasRows = True Then
                While READER.Read
                    ' State is the incident's own state, which the 1010 record uses and ErrorCheck
                    ' copies to the owner. The department's state is MyState from
                    ' LoadMailSettings.
                    State = READER.Item("State").ToString.ToUpper.Trim
                    Incident = READER.Item("IncidentNFIRS").ToString.Trim
                    TransactionType = READER.Item("TransactionType").ToString.Trim
                    ' Each date is set only when its column holds a date. Otherwise the field
                    ' keeps its earlier value, and on a fresh form ErrorCheck then reports the
                    ' date as missing.
                    If IsDate(READER.Item("DispatchDateNFIRS")) Then
                        DDispatchDate = READER.Item("DispatchDateNFIRS")
                    End If
                    If IsDate(READER.Item("DispatchDateNFIRS")) Then
                        ' The yyy pattern pads the year to at least three digits, so a four-digit
                        ' year prints in full and the result is eight digits with the year first.
                        DispatchDate = Format(READER.Item("DispatchDateNFIRS"), "yyyMMdd")
                    End If
                    DispatchTime = READER.Item("DispatchTimeNFIRS").ToString.Trim
                    If IsDate(READER.Item("OnsceneDateNFIRS")) Then
                        OnSceneDate = Format(READER.Item("OnsceneDateNFIRS"), "yyyMMdd")
                    End If
                    OnSceneTime = READER.Item("OnsceneTimeNFIRS").ToString.Trim
                    If IsDate(READER.Item("CloseDateNFIRS")) Then
                        CloseDate = Format(READER.Item("CloseDateNFIRS"), "yyyMMdd")
                    End If
                    CloseTime = READER.Item("CloseTimeNFIRS").ToString.Trim
                    OfficerInCharge = READER.Item("OfficerInCharge").ToString.Trim
                    MemberMakingReport = READER.Item("OfficerFilingReport").ToString.Trim
                    If IsDate(READER.Item("AthorizationDate")) Then
                        ' Authorization uses a four-digit year pattern; ErrorCheck expects exactly
                        ' eight characters.
                        AuthorizationDate = Format(READER.Item("AthorizationDate"), "yyyyMMdd")
                    End If
                    ' Left keeps only the leading three characters as the code. It returns shorter
                    ' text unchanged, and an empty string for a NULL column, whose ToString is
                    ' empty.
                    IncidentType = Microsoft.VisualBasic.Strings.Left(READER.Item("IncidentTypeNFIRS").ToString, 3)
                    IncidentTypeDescription = READER.Item("IncidentTypeNFIRS").ToString.ToUpper.Trim
                    ActionTaken = Microsoft.VisualBasic.Strings.Left(READER.Item("PrimaryActionTaken").ToString, 2)
                    ActionTakenDescription = READER.Item("PrimaryActionTaken").ToString.ToUpper.Trim
                    ActionTaken2 = Microsoft.VisualBasic.Strings.Left(READER.Item("AdditionalActionTaken1").ToString, 2)
                    MutualAidType = READER.Item("MutualAidType").ToString.Trim
                    MutualAidFDID = READER.Item("ThierFDIDNumber").ToString.Trim
                    MutualAidState = READER.Item("MutualAidThierState").ToString.ToUpper.Trim
                    MutualAidIncident = READER.Item("ThierIncidentNumber").ToString.Trim
                    SuppressionAparatus = READER.Item("ApparatusSupression").ToString.Trim
                    EmsAparatus = READER.Item("ApparatusEMS").ToString.Trim
                    OtherAparatus = READER.Item("ApparatusOther").ToString.Trim
                    SuppressionPersonnel = READER.Item("PersonelSupression").ToString.Trim
                    EMSPersonnel = READER.Item("PersonelEMS").ToString.Trim
                    OtherPersonnel = READER.Item("PersonelOther").ToString.Trim
                    PropertyLossR = READER.Item("PropertyLoss").ToString.Trim
                    ContentLossR = READER.Item("ContentLoss").ToString.Trim
                    PropertyValueR = READER.Item("PreIncidentPropertyValue").ToString.Trim
                    ContentValueR = READER.Item("PreIncidentContentValue").ToString.Trim
                    FFDeaths = READER.Item("FireServiceDeaths").ToString.Trim
                    OtherDeaths = READER.Item("CivilianDeaths").ToString.Trim
                    FFInjuries = READER.Item("FireServiceInjuries").ToString.Trim
                    OtherInjuries = READER.Item("CivilianInjuries").ToString.Trim
                    ' The location type comes from the Direction column. ErrorCheck uses it to
                    ' decide which of street name, street number and cross street must be filled.
                    LocationType = READER.Item("Direction").ToString.ToUpper.Trim
                    StreetNumber = READER.Item("LocNumberPost").ToString.ToUpper.Trim
                    StreetPrefix = READER.Item("LocPrefix").ToString.ToUpper.Trim
                    StreetName = READER.Item("LocStreetName").ToString.ToUpper.Trim
                    StreetType = READER.Item("LocStreetType").ToString.ToUpper.Trim
                    StreetSuffix = READER.Item("LocSuffix").ToString.ToUpper.Trim
                    Appartment = READER.Item("Appartment").ToString.ToUpper.Trim
                    City = READER.Item("City").ToString.ToUpper.Trim
                    ZipCode = READER.Item("ZipCode").ToString.ToUpper.Trim
                    CrossStreet = READER.Item("LocCrossStreet").ToString.ToUpper.Trim
                    ' The use codes are cut to three and two characters. A blank result is
                    ' restored to NNN or NN in ErrorCheck.
                    PropertyUse = Microsoft.VisualBasic.Strings.Left(READER.Item("PropertyUse").ToString, 3)
                    MixPropUse = Microsoft.VisualBasic.Strings.Left(READER.Item("MixedPropertyUse").ToString, 2)
                    HazMat = READER.Item("HazardousMaterialsRelease").ToString.ToUpper.Trim.Trim
                    MobilePropInvolved = READER.Item("MobilePropertyInvolved").ToString.Trim
                    MobilePropType = Microsoft.VisualBasic.Strings.Left(READER.Item("MobilePropertyType").ToString, 2)
                    MobilePropMake = Microsoft.VisualBasic.Strings.Left(READER.Item("MobilePropertyMake").ToString, 2)
                    MobilePropModel = READER.Item("MoblePropertyModel").ToString.ToUpper.Trim
                    LicensePlate = READER.Item("MoblePropertyLicencePlate").ToString.ToUpper.Trim
                    VehicleYear = READER.Item("MoblePropertyYear").ToString.ToUpper.Trim
                    VehicleState = READER.Item("MoblePropertyState").ToString.ToUpper.Trim
                    VehicleVIN = READER.Item("MoblePropertyVinNumber").ToString.ToUpper.Trim
                    ' Only the first character is kept as the spread code. ErrorCheck forces it to
                    ' 1 unless the incident type is 111 or 112.
                    FireSpread = Microsoft.VisualBasic.Strings.Left(READER.Item("FireSpread").ToString, 1)
                    ' These flags are reset to N on every read, and ErrorCheck switches them to Y
                    ' when the matching value shows nothing applies. This keeps a Y from an
                    ' earlier check from carrying over.
                    NoFireSpread = "N"
                    NumOfResUnits = READER.Item("NumberOfResidentialUnitsInBuilding").ToString.Trim
                    NotRes = "N"
                    NumOfBuildings = READER.Item("NumberOfBuildingsInvolved").ToString.ToUpper.Trim
                    NumOfAcresBurned = READER.Item("WildlandAcresBurned").ToString.ToUpper.Trim
                    LessThanOne = "N"
                    ' The cause codes keep two or one leading characters. Blanks become UU, U or N
                    ' during normalization.
                    Origin = Microsoft.VisualBasic.Strings.Left(READER.Item("AreaOfFireOrigin").ToString, 2)
                    HeatSource = Microsoft.VisualBasic.Strings.Left(READER.Item("HeatSource").ToString, 2)
                    ItemIgnited = Microsoft.VisualBasic.Strings.Left(READER.Item("ItemFirstIgnited").ToString, 2)
                    TypeOfMat = Microsoft.VisualBasic.Strings.Left(READER.Item("TypeOfMateialFirstIgnited").ToString, 2)
                    CauseOfIgn = Microsoft.VisualBasic.Strings.Left(READER.Item("CauseOfIgnition").ToString, 1)
                    ContFactors = Microsoft.VisualBasic.Strings.Left(READER.Item("ContributingFactors").ToString, 2)
                    HumanFactors = Microsoft.VisualBasic.Strings.Left(READER.Item("HumanFactors").ToString, 1)
                    Age = READER.Item("Age").ToString.Trim
                    Gender = Microsoft.VisualBasic.Strings.Left(READER.Item("Gender").ToString, 1)
                    EquipInvolved = Microsoft.VisualBasic.Strings.Left(READER.Item("EquipmentInvolved").ToString, 3)
                    EquipPowerSource = Microsoft.VisualBasic.Strings.Left(READER.Item("EquipmentPowerSource").ToString, 2)
                    EquipPortability = Microsoft.VisualBasic.Strings.Left(READER.Item("EquipmentPortability").ToString, 1)
                    EquipBrand = READER.Item("EquipmentBrand").ToString.ToUpper.Trim
                    EquipModel = READER.Item("EquipmentModel").ToString.ToUpper.Trim
                    EquipSerialNumber = READER.Item("EquipmentSerialNumber").ToString.ToUpper.Trim
                    EquipYear = READER.Item("EquipmentYear").ToString.ToUpper.Trim
                    ' The suppression factor and equipment codes become NNN in ErrorCheck when
                    ' blank.
                    SuppressionFactor = Microsoft.VisualBasic.Strings.Left(READER.Item("FireSuppressionFactors").ToString, 3)
                    StructureType = Microsoft.VisualBasic.Strings.Left(READER.Item("StructureType").ToString, 1)
                    StructureStatus = Microsoft.VisualBasic.Strings.Left(READER.Item("BuildingStatus").ToString, 1)
                    ' The heights remain strings here and are converted to Integer in ErrorCheck
                    ' after blanks become 0.
                    BldgHeightAboveGradeR = READER.Item("StoriesAboveGrade").ToString.Trim
                    BldgHeightBelowGradeR = READER.Item("StoriesBelowGrade").ToString.Trim
                    BldgLength = READER.Item("BuildingLenghtFeet").ToString.Trim
                    BldgWidth = READER.Item("BuildingWidthFeet").ToString.Trim
                    FloorFireOrigin = READER.Item("StoryOfFireOrigin").ToString.Trim
                    DetPresence = READER.Item("DetectorPresent").ToString.Trim
                    DetType = READER.Item("DetectorType").ToString.Trim
                    DetPower = READER.Item("DetectorPower").ToString.Trim
                    DetOperation = READER.Item("DetectorOperation").ToString.Trim
                    DetEffectiveness = READER.Item("DetectorEffectiveness").ToString.Trim
                    ' This is read from the same DetectorEffectiveness column as DetEffectiveness.
                    ' ErrorCheck then maps it to the alert code written in the 1005 record.
                    DetAlertOcc = READER.Item("DetectorEffectiveness").ToString.Trim
                    DetFailure = READER.Item("DetectorFailure").ToString.Trim
                    AesPresence = READER.Item("SprinklerPresent").ToString.Trim
                    AesType = READER.Item("SprinklerType").ToString.Trim
                    AesOperation = READER.Item("SprinklerOperation").ToString.Trim
                    NumberSprinklerActivated = READER.Item("NumberOfHeadsActivated").ToString.Trim
                    AesFailure = READER.Item("SprinklerFailure").ToString
                    StoriesWithMinorDamage = READER.Item("NumberOfFloorsWithMinorDamage").ToString.Trim
                    StoriesWithSignificantDamage = READER.Item("NumberOfFloorsWithSignificantDamage").ToString.Trim
                    StoriesWithHeavyDamage = READER.Item("NumberOfFloorsWithHeavyDamage").ToString.Trim
                    StoriesWithExtremeDamage = READER.Item("NumberOfFloorsWithExtremeDamage").ToString.Trim
                    ' The hazmat fields are checked only for types 400 to 423 with HazMat 0, and
                    ' are written then in the 1710 record.
                    UnNumber = READER.Item("UNNumber").ToString.Trim
                    DotHazardClass = Microsoft.VisualBasic.Strings.Left(READER.Item("DotHazardClass").ToString, 2)
                    CasRegistration = READER.Item("CASRegistrantion").ToString.ToUpper.Trim
                    ChemName = READER.Item("ChemicalName").ToString.ToUpper.Trim
                    ContainerType = Microsoft.VisualBasic.Strings.Left(READER.Item("ContainerType").ToString, 2)
                    ContainerCapacity = READER.Item("ContainerCapacity").ToString.Trim
                    ContainerUnits = Microsoft.VisualBasic.Strings.Left(READER.Item("CapacityUnits").ToString, 2)
                    AmountReleased = READER.Item("AmountReleased").ToString.Trim
                    AmountReleasedUnits = Microsoft.VisualBasic.Strings.Left(READER.Item("ReleasedUnits").ToString, 2)
                    PhysicalState = Microsoft.VisualBasic.Strings.Left(READER.Item("PhysicalState").ToString, 1)
                    ReleasedInto = Microsoft.VisualBasic.Strings.Left(READER.Item("ReleasedInto").ToString, 1)
                    BuissnessName = READER.Item("BusinessName").ToString.ToUpper.Trim
                    OwnerLastName = READER.Item("OwnerLastName").ToString.ToUpper.Trim
                    OwnerFirstName = READER.Item("OwnerFirstName").ToString.ToUpper.Trim
                    OwnerMI = READER.Item("OwnerMI").ToString.ToUpper.Trim
                    OwnerSuffix = READER.Item("OwnerSuffix").ToString.ToUpper.Trim
                    AddressSameAsIncident = READER.Item("AddressSameAsIncident").ToString
                    OwnerStreetNumber = READER.Item("OwnerAddress").ToString.Trim
                    OwnerStreetPrefix = READER.Item("OwnerStreetPrefix").ToString.ToUpper.Trim
                    OwnerStreetName = READER.Item("OwnerStreetName").ToString.ToUpper.Trim
                    OwnerStreetType = READER.Item("OwnerStreetType").ToString.ToUpper.Trim
                    OwnerStreetSuffix = READER.Item("OwnerStreetSuffix").ToString.ToUpper.Trim
                    OwnerPOBox = READER.Item("OwnerPOBox").ToString.ToUpper.Trim
                    OwnerApartment = READER.Item("OwnerAppartment_Room").ToString.ToUpper.Trim
                    OwnerCity = READER.Item("OwnerCity").ToString.ToUpper.Trim
                    OwnerState = READER.Item("OwnerState").ToString.ToUpper.Trim
                    OwnerZipcode = READER.Item("OwnerZipCode").ToString.Trim
                End While
            End If
            READER.Close()
            MysqlConn.Close()
            MysqlConn = Nothing

            ' ErrorCheck runs only after this reader is closed, and it opens its own connections
            ' for the two casualty tables.
            ErrorCheck()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error.. loading incident", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Normalizes the loaded fields, validates them, shows a summary and sets the mail text. When
    ''' no errors are listed, it builds the flat file text, adds casualty lines from two more tables
    ''' and saves the result. Any entry in ErrorListBox stops it before the save. The order of the
    ''' normalization steps matters because later rules read values that earlier ones set.
    ''' </summary>
    Private Sub ErrorCheck()
        Try
            ' A blank or wrong-length incident number stops the check at once with a single error.
            ' None of the later steps run, including the summary and the mail text.
            If Incident = "" Then
                ErrorListBox.Items.Add("ERROR...INVALID INCIDENT NUMBER")
                Exit Sub
            End If
            'Incident number must start with dispatch year. Example 20 for 2020 must be followed by 5 digits 20XXXXX
            If Incident.Length <> 7 Then
                ErrorListBox.Items.Add("ERROR...INVALID INCIDENT NUMBER")
                Exit Sub
            End If
            ' Only 3 is kept. Every other stored value, 1 and 2 included, becomes empty, and that
            ' empty value is what the records carry in their transaction field.
            If TransactionType <> "3" Then TransactionType = ""

            ' Mutual aid codes other than 1 to 4 become N. Codes 3 and 4 also zero the dollar
            ' fields below and skip most of the fire checks and the detail records.
            If MutualAidType <> "1" And MutualAidType <> "2" And MutualAidType <> "3" And MutualAidType <> "4" Then MutualAidType = "N"
            ' Blank counts become 0 so the Integer conversions further down do not throw.
            If SuppressionAparatus = "" Then SuppressionAparatus = "0"
            If EmsAparatus = "" Then EmsAparatus = "0"
            If OtherAparatus = "" Then OtherAparatus = "0"
            If SuppressionPersonnel = "" Then SuppressionPersonnel = "0"
            If EMSPersonnel = "" Then EMSPersonnel = "0"
            If OtherPersonnel = "" Then OtherPersonnel = "0"
            If FFDeaths = "" Then FFDeaths = "0"
            If OtherDeaths = "" Then OtherDeaths = "0"
            If FFInjuries = "" Then FFInjuries = "0"
            If OtherInjuries = "" Then OtherInjuries = "0"
            ' For mutual aid 3 or 4, the four dollar fields are forced to 0 even when the row
            ' holds amounts.
            If PropertyLossR = "" Or MutualAidType = "3" Or MutualAidType = "4" Then PropertyLossR = "0"
            If ContentLossR = "" Or MutualAidType = "3" Or MutualAidType = "4" Then ContentLossR = "0"
            If PropertyValueR = "" Or MutualAidType = "3" Or MutualAidType = "4" Then PropertyValueR = "0"
            If ContentValueR = "" Or MutualAidType = "3" Or MutualAidType = "4" Then ContentValueR = "0"

            '1006 printed on one line
            If PropertyUse = "" Then PropertyUse = "NNN"
            If MixPropUse = "" Then MixPropUse = "NN"
            If HazMat = "9" Then HazMat = "N"
            If MobilePropInvolved = "0" Then MobilePropInvolved = "N"

            ' Fire spread is kept only for incident types 111 and 112 that have a value; every
            ' other case becomes 1. A value of 1 then sets NoFireSpread to Y, the buildings
            ' involved to 0 and ConfinedToOrigin to 1. For example, type 113 with spread 3 ends as
            ' 1, while type 111 with spread 3 stays 3.
            If FireSpread = "" Or (IncidentType <> "111" And IncidentType <> "112") Then FireSpread = "1"
            If FireSpread = "1" Then NoFireSpread = "Y"
            If FireSpread = "1" Then NumOfBuildings = "0"
            If FireSpread = "1" Then ConfinedToOrigin = "1"
            ' Blank residential units become 0, and 0 sets NotRes to Y. Acres burned work the same
            ' way with LessThanOne.
            If NumOfResUnits = "" Then NumOfResUnits = "0"
            If NumOfResUnits = "0" Then NotRes = "Y"
            If NumOfBuildings = "" Then NumOfBuildings = "0"
            If NumOfAcresBurned = "" Then NumOfAcresBurned = "0"
            If NumOfAcresBurned = "0" Then LessThanOne = "Y"

            '1100 Section
            If Origin = "" Then Origin = "UU"
            ' Blank origin, heat source, item and material codes become UU.
            If HeatSource = "" Then HeatSource = "UU"
            If ItemIgnited = "" Then ItemIgnited = "UU"
            If TypeOfMat = "" Then TypeOfMat = "UU"
            ' Cause is normalized here, before the human factors line, because a cause of 1 clears
            ' human factors there.
            If CauseOfIgn = "" Or CauseOfIgn = "9" Then CauseOfIgn = "U"

            If ContFactors = "" Then ContFactors = "NN"
            ' Human factors become N when blank, when 9, or when the cause is 1. N then clears
            ' Gender and Age, so the 1100 record leaves them empty.
            If HumanFactors = "" Or HumanFactors = "9" Or CauseOfIgn = "1" Then HumanFactors = "N"
            If HumanFactors = "N" Then Gender = ""
            If HumanFactors = "N" Then Age = ""

            ' Blank equipment and suppression factors become NNN, the value the equipment checks
            ' later treat as none.
            If EquipInvolved = "" Then EquipInvolved = "NNN"
            If SuppressionFactor = "" Then SuppressionFactor = "NNN"

            ' For type 112 the structure type is forced to 0.
            If IncidentType = "112" Then StructureType = "0"
            ' Presence is normalized first: 0 and 2 become N, and 9 becomes U. Each detector field
            ' below then maps 9 to U and is blanked when presence is N or U, so the 1200 record
            ' leaves it empty.
            If DetPresence = "0" Or DetPresence = "2" Then DetPresence = "N"
            If DetPresence = "9" Then DetPresence = "U"

            If DetType = "9" Then DetType = "U"
            If DetPresence = "N" Or DetPresence = "U" Then DetType = ""

            If DetPower = "9" Then DetPower = "U"
            If DetPresence = "N" Or DetPresence = "U" Then DetPower = ""

            If DetOperation = "9" Then DetOperation = "U"
            If DetPresence = "N" Or DetPresence = "U" Then DetOperation = ""

            If DetEffectiveness = "9" Then DetEffectiveness = "U"
            If DetPresence = "N" Or DetPresence = "U" Then DetEffectiveness = ""

            If DetFailure = "9" Then DetFailure = "U"
            ' Failure is also blanked when the operation is 1, 2 or U. This reads DetOperation
            ' after its own blanking, and an emptied operation matches none of these values.
            If DetPresence = "N" Or DetPresence = "U" Or DetOperation = "1" Or DetOperation = "2" Or DetOperation = "U" Then DetFailure = ""

            ' Effectiveness is blanked again when the operation is 1 or 3.
            If DetOperation = "1" Or DetOperation = "3" Or DetPresence = "U" Then DetEffectiveness = ""

            ' Sprinkler presence 3 becomes N and 9 becomes U. The sprinkler fields then follow the
            ' same blanking rule as the detector fields, except that the activated-head count
            ' falls back to 0 rather than empty.
            If AesPresence = "3" Then AesPresence = "N"
            If AesPresence = "9" Then AesPresence = "U"

            If AesType = "9" Then AesType = "U"
            If AesPresence = "N" Or AesPresence = "U" Then AesType = ""

            If AesOperation = "9" Then AesOperation = "U"
            If AesPresence = "N" Or AesPresence = "U" Then AesOperation = ""

            If NumberSprinklerActivated = "" Then NumberSprinklerActivated = "0"
            If AesPresence = "N" Or AesPresence = "U" Then NumberSprinklerActivated = "0"

            If AesFailure = "9" Then AesFailure = "U"
            ' Sprinkler failure stays only when presence is known and the operation is not 1.
            If AesPresence = "N" Or AesPresence = "U" Or AesOperation = "1" Then AesFailure = ""

            ' Blank heights and damage counts become 0 so the Integer assignments after this Try
            ' do not throw.
            If BldgHeightAboveGradeR = "" Then BldgHeightAboveGradeR = "0"
            If BldgHeightBelowGradeR = "" Then BldgHeightBelowGradeR = "0"

            If StoriesWithMinorDamage = "" Then StoriesWithMinorDamage = "0"
            If StoriesWithSignificantDamage = "" Then StoriesWithSignificantDamage = "0"
            If StoriesWithHeavyDamage = "" Then StoriesWithHeavyDamage = "0"
            If StoriesWithExtremeDamage = "" Then StoriesWithExtremeDamage = "0"

            'Logic changed to reflect code change after 1/1/2021
            If DetAlertOcc = "1" Or DetAlertOcc = "2" Or DetAlertOcc = "3" Then DetAlertOcc = "1" 'DetAlertOcc = Not detector present
            If DetAlertOcc = "4" Or DetPresence = "N" Then DetAlertOcc = "2" 'DetAlertOcc = Detector Not present
            If DetAlertOcc = "" Or DetAlertOcc = "9" Or DetPresence = "U" Then DetAlertOcc = "U"
            '1101 Flat File Dependencies. If a field in this appendix has a null value for a particular incident type, then the delimiters for the 
            'same exist in the record but with nothing inbetween them. Printed on one line.

            If MobilePropInvolved = "N" Then MobilePropType = ""
            ' With the line above, these empty every vehicle field when no mobile property is
            ' involved, so a 1120 record carries blanks.
            If MobilePropInvolved = "N" Then MobilePropMake = ""
            If MobilePropInvolved = "N" Then MobilePropModel = ""
            If MobilePropInvolved = "N" Then LicensePlate = ""
            If MobilePropInvolved = "N" Then VehicleYear = ""
            If MobilePropInvolved = "N" Then VehicleState = ""
            If MobilePropInvolved = "N" Then VehicleVIN = ""
            ' Blank hazmat amounts become 0. The hazmat checks still report them because the
            ' string 0 sorts below 1.
            If ContainerCapacity = "" Then ContainerCapacity = "0"
            If AmountReleased = "" Then AmountReleased = "0"
            ' Type 611 records no arrival, so the on-scene date and time are emptied and the
            ' on-scene checks below exempt that type.
            If IncidentType = "611" Then OnSceneDate = ""
            If IncidentType = "611" Then OnSceneTime = ""

        Catch
        End Try
        ' The heights convert from string to Integer implicitly, outside any Try. A non-numeric
        ' height therefore throws out of ErrorCheck and reaches the message box in
        ' PicCheckErrors_Click.
        Dim NumberOfBuildingFloorsAboveGrade As Integer = 0
        Dim NumberOfBuildingFloorsBelowGrade As Integer = 0
        Dim TotalNumberOfBuildingFloors As Integer = 0
        NumberOfBuildingFloorsAboveGrade = BldgHeightAboveGradeR
        NumberOfBuildingFloorsBelowGrade = BldgHeightBelowGradeR
        ' For example, 2 floors above and 1 below give 3, which is the limit for the damaged-story
        ' total checked later.
        TotalNumberOfBuildingFloors = NumberOfBuildingFloorsAboveGrade + NumberOfBuildingFloorsBelowGrade

        'Total Number of Floors Damaged
        Dim AboveCodeFloors As Integer = 0
        Dim MinorFloors As Integer = 0
        Dim SignificantFloors As Integer = 0
        Dim Heavyfloors As Integer = 0
        Dim TotalNumberOfFloorsDamaged As Integer = 0
        Try
            ' The minor, significant, heavy and extreme counts are summed in that order. A
            ' non-numeric count throws before the sum is stored, which leaves the total at 0.
            AboveCodeFloors = StoriesWithMinorDamage
            MinorFloors = StoriesWithSignificantDamage
            SignificantFloors = StoriesWithHeavyDamage
            Heavyfloors = StoriesWithExtremeDamage
            TotalNumberOfFloorsDamaged = AboveCodeFloors + MinorFloors + SignificantFloors + Heavyfloors
        Catch
        End Try

        '1260 Property loss/value
        Dim PropertyLoss As Integer = 0
        Dim ContentsLoss As Integer = 0
        Dim PropertyValue As Integer = 0
        Dim ContentsValue As Integer = 0
        Try
            ' A non-numeric amount leaves that value, and every one after it, at 0.
            PropertyLoss = PropertyLossR
            ContentsLoss = ContentLossR
            PropertyValue = PropertyValueR
            ContentsValue = ContentValueR
        Catch
        End Try

        '1510 CIV Casualties.
        Dim CivilianCasualties As Integer = 0
        Dim FirefighterCasualties As Integer = 0
        Try
            ' Injuries plus deaths give the counts that the casualty lines must match. For
            ' example, one civilian injury and one civilian death require two 1400 lines.
            CivilianCasualties = CInt(OtherInjuries) + CInt(OtherDeaths)
            FirefighterCasualties = CInt(FFInjuries) + CInt(FFDeaths)
        Catch
        End Try

        ' The owner address read from the row is replaced with the incident location, so the 1055
        ' record always carries the incident address and the incident state.
        OwnerStreetNumber = StreetNumber
        OwnerStreetPrefix = StreetPrefix
        OwnerStreetName = StreetName
        OwnerStreetType = StreetType
        OwnerStreetSuffix = StreetSuffix
        OwnerApartment = Appartment
        OwnerCity = City
        OwnerState = State 'State of incident should be owners state
        OwnerZipcode = ZipCode

        '1000 Checks
        Try  'Check Dispatch time and date
            If DispatchDate <> "" Then
                If DispatchTime <> "" Then
                    ' The time is accepted as four characters, or five with a separator, and its
                    ' first two and last two characters give the hour and minute. For example, an
                    ' eight-digit date with 14:30 yields those digits followed by 1430, twelve
                    ' characters in all.
                    If DispatchTime.Length = 4 Or DispatchTime.Length = 5 Then
                        DispatchTimeDate = DispatchDate & "" &
                        Microsoft.VisualBasic.Left(DispatchTime, 2) & "" & Microsoft.VisualBasic.Right(DispatchTime, 2)
                        'TransactionType = 3 Is no call report. DispatchTimeDate is not recorded
                        If DispatchTimeDate.Length <> 12 And TransactionType <> "3" Then
                            ErrorListBox.Items.Add("ERROR...INVALID DISPATCH TIME & DATE")
                        End If
                    Else
                        If TransactionType <> "3" Then ErrorListBox.Items.Add("ERROR...INVALID DISPATCH TIME")
                    End If
                Else
                    If TransactionType <> "3" Then ErrorListBox.Items.Add("ERROR...INVALID DISPATCH TIME")
                End If
            Else
                ' A missing dispatch date is an error even for a no-calls report, whose only
                ' record still carries the date.
                ErrorListBox.Items.Add("ERROR...INVALID DISPATCH DATE")
            End If
            '20YY is based on the dispatch date
            If Mid(DispatchDate, 3, 2) <> Mid(Incident, 1, 2) Then
                ErrorListBox.Items.Add("ERROR...INCIDENT NUMBER MUST START WITH THE DISPATCH YEAR " & "" & " example: " & Mid(DispatchDate, 3, 2) & "00XXX")
            End If

        Catch
            ErrorListBox.Items.Add("ERROR...INVALID DISPATCH TIME & DATE")
        End Try

        Try 'Chack OnScene time and date 
            ' This has the same shape as the dispatch check, but type 611 and no-calls reports are
            ' exempt in every branch.
            If OnSceneDate <> "" Then
                If OnSceneTime <> "" Then
                    If OnSceneTime.Length = 4 Or OnSceneTime.Length = 5 Then
                        OnSceneTimeDate = OnSceneDate & "" &
                         Microsoft.VisualBasic.Left(OnSceneTime, 2) & "" & Microsoft.VisualBasic.Right(OnSceneTime, 2)
                        'TransactionType = 3. No call report. OnSceneTimeDate is not recorded
                        If OnSceneTimeDate.Length <> 12 And IncidentType <> "611" And TransactionType <> "3" Then
                            ErrorListBox.Items.Add("ERROR...INVALID ONSCENE TIME & DATE")
                        End If
                    Else
                        If IncidentType <> "611" And TransactionType <> "3" Then ErrorListBox.Items.Add("ERROR...INVALID ONSCENE TIME")
                    End If
                Else
                    If IncidentType <> "611" And TransactionType <> "3" Then ErrorListBox.Items.Add("ERROR...INVALID ONSCENE TIME")
                End If
            Else
                If IncidentType <> "611" And TransactionType <> "3" Then ErrorListBox.Items.Add("ERROR...INVALID ONSCENE DATE")

            End If
        Catch
            ErrorListBox.Items.Add("ERROR...INVALID ONSCENE TIME & DATE")
        End Try

        Try   'Check Close time and date
            ' The close date and time are both required unless the report is a no-calls one.
            If CloseDate <> "" Then
                If CloseTime <> "" Then
                    If CloseTime.Length = 4 Or CloseTime.Length = 5 Then
                        CloseTimeDate = CloseDate & "" &
                         Microsoft.VisualBasic.Left(CloseTime, 2) & "" & Microsoft.VisualBasic.Right(CloseTime, 2)
                        'TransactionType = 3. No call report. CloseTimeDate is not recorded
                        If CloseTimeDate.Length <> 12 And TransactionType <> "3" Then
                            ErrorListBox.Items.Add("ERROR...INVALID CLOSE TIME & DATE")
                        End If
                    Else
                        If TransactionType <> "3" Then ErrorListBox.Items.Add("ERROR...INVALID CLOSE TIME")
                    End If
                Else
                    If TransactionType <> "3" Then ErrorListBox.Items.Add("ERROR...INVALID CLOSE TIME")
                End If
            Else
                If TransactionType <> "3" Then ErrorListBox.Items.Add("ERROR...INVALID CLOSE DATE")
            End If
        Catch
            ErrorListBox.Items.Add("ERROR...INVALID CLOSE TIME & DATE")
        End Try

        Try  'check Authorization date
            ' AuthorizationDate is formatted with a four-digit year on load, so any value it holds
            ' has eight characters. The practical test here is that it was set at all.
            If AuthorizationDate <> "" Then
                If AuthorizationDate.Length <> 8 Then ErrorListBox.Items.Add("ERROR...INVALID AUTHORIZATION DATE")
            Else
                ErrorListBox.Items.Add("ERROR...INVALID AUTHORIZATION DATE")
            End If
        Catch
            ErrorListBox.Items.Add("ERROR...INVALID AUTHORIZATION DATE")
        End Try

        ' Builds the summary lines and the mail text. TransactionType is by now either 3 or empty,
        ' so the label shows NEW unless the report is a no-calls one.
        Dim TransactionTypeDescription As String = "NEW"
        Dim MaAid As String = "NONE"
        IncidentListBox.Items.Clear()
        If TransactionType = "1" Then TransactionTypeDescription = "CHANGE"
        If TransactionType = "2" Then TransactionTypeDescription = "DELETE"

        If TransactionType = "3" Then 'Is No Call report
            TransactionTypeDescription = "NO CALLS REPORTED THIS MONTH"
            ' A no-calls report lists only the department, FDID, incident number and month end.
            ' The mail subject names the FDID and that date.
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Department State:         " & MyState)
            IncidentListBox.Items.Add("FDID Number:              " & FDID)
            IncidentListBox.Items.Add("Incident Number:          " & Incident)
            IncidentListBox.Items.Add("Last day of the month:             " & DDispatchDate) 'Last day of month is in the DDispatchDate field
            MyEmailSubject = FDID & " HAD NO CALLS FOR THE MONTH OF " & DDispatchDate
            MyEmailBody = FDID & " HAD NO CALLS FOR THE MONTH OF " & DDispatchDate &
             vbNewLine & vbLf & vbLf &
        "This fire report was sent by Example Software." & vbNewLine &
        "Contact: Alex Morgan" & vbNewLine &
        "Phone: (555)010-0100" & vbNewLine &
        "Email: support@vendor.example" & vbNewLine &
        "Customer service is our #1 priority!"

        Else
            IncidentListBox.Items.Add("Transaction Type:         " & TransactionTypeDescription)
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Department State:         " & MyState)
            IncidentListBox.Items.Add("FDID Number:              " & FDID)
            IncidentListBox.Items.Add("Incident Number:          " & Incident)
            IncidentListBox.Items.Add("Dispatch Date:             " & DDispatchDate)
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Location:                     " & StreetNumber & "  " & StreetPrefix & " " &
                                      StreetName & " " & StreetType & " " & StreetSuffix & "    " & City & ",   " & State & "    " & ZipCode)
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Incident Type:             " & IncidentTypeDescription)
            IncidentListBox.Items.Add("Action Taken:             " & ActionTakenDescription)
            IncidentListBox.Items.Add("")
            If MutualAidType = "1" Or MutualAidType = "2" Then
                MaAid = "RECEIVED"
            End If
            If MutualAidType = "3" Or MutualAidType = "4" Then
                MaAid = "GIVEN"
            End If
            IncidentListBox.Items.Add("Mutual Aid:                  " & MaAid)
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Civilian Casualties:      " & CivilianCasualties)
            IncidentListBox.Items.Add("Firefighter Casualties:  " & FirefighterCasualties)
            ' Any other report restores the default subject and body, replacing a no-calls text
            ' left from an earlier check on the same form.
            MyEmailSubject = "NFIRS"
            MyEmailBody = "This fire report was sent by Example Software." & vbNewLine &
        "If you encounter any problems importing this file please contact." & vbNewLine & vbNewLine &
        "Contact: Alex Morgan" & vbNewLine &
        "Phone: (555)010-0100" & vbNewLine &
        "Email: support@vendor.example" & vbNewLine &
        "Customer service is our #1 priority!"
        End If

        ' A no-calls report needs only the department state, dispatch date, reporting member and
        ' authorization date. All other checks and all warnings are skipped for it.
        If TransactionType = "3" Then
            If MyState = "" Then ErrorListBox.Items.Add("ERROR...INVALID DEPARTMENT STATE")
            If DispatchDate = "" Then ErrorListBox.Items.Add("ERROR...INVALID DISPATCH DATE")
            If MemberMakingReport = "" Then ErrorListBox.Items.Add("ERROR...INVALID MEMBER FILING REPORT")
            If AuthorizationDate = "" Then ErrorListBox.Items.Add("ERROR...INVALID ATHURIZATION DATE")
        Else
            If MyState = "" Then ErrorListBox.Items.Add("ERROR...INVALID DEPARTMENT STATE")
            If State = "" Then ErrorListBox.Items.Add("ERROR...INVALID INCIDENT STATE")
            If OfficerInCharge = "" Then ErrorListBox.Items.Add("ERROR...INVALID OFFICER IN CHARGE")
            If MemberMakingReport = "" Then ErrorListBox.Items.Add("ERROR...INVALID MEMBER FILING REPORT")
            ' These limits use string order, which matches numeric order for codes of equal width:
            ' 111 to 911 for incident type, and 00 to 93 for action taken.
            If IncidentType <> "" Then
                If IncidentType < "111" Then ErrorListBox.Items.Add("ERROR...INVALID INCIDENT TYPE")
                If IncidentType > "911" Then ErrorListBox.Items.Add("ERROR...INVALID INCIDENT TYPE")
            Else
                ErrorListBox.Items.Add("ERROR...INVALID INCIDENT TYPE")
            End If
            If ActionTaken <> "" Then
                If ActionTaken < "00" Then ErrorListBox.Items.Add("ERROR...INVALID ACTION TAKEN")
                If ActionTaken > "93" Then ErrorListBox.Items.Add("ERROR...INVALID ACTION TAKEN")
            Else
                ErrorListBox.Items.Add("ERROR...INVALID ACTION TAKEN")
            End If

            ' Mutual aid given, code 3 or 4, must name the other department's FDID and state,
            ' because the 1020 record carries them.
            If (MutualAidType = "3" Or MutualAidType = "4") And MutualAidFDID = "" Then ErrorListBox.Items.Add("ERROR...INVALID MUTUAL AID FDID NUMBER")
            If (MutualAidType = "3" Or MutualAidType = "4") And MutualAidState = "" Then ErrorListBox.Items.Add("ERROR...INVALID MUTUAL AID STATE")
            ' Which address parts are required depends on the location type. A street name is
            ' needed for types below 6, a cross street for 2, 6 and 7, and a street number for 1,
            ' 3, 4 and 5.
            If LocationType = "" Then ErrorListBox.Items.Add("ERROR...INVALID LOCATION TYPE")
            If StreetName = "" And LocationType < "6" Then ErrorListBox.Items.Add("ERROR...STREET NAME CAN NOT BE BLANK")
            If City = "" Then ErrorListBox.Items.Add("ERROR...CITY CAN NOT BE BLANK")
            ' The ZIP code must be exactly five characters, so a nine-digit ZIP with its dash
            ' fails.
            If ZipCode.Length <> 5 Then ErrorListBox.Items.Add("ERROR...INVALID ZIPCODE")

            If LocationType = "2" And CrossStreet = "" Then ErrorListBox.Items.Add("ERROR...CROSS STREET / DIRECTION CAN NOT BE BLANK")
            If LocationType = "6" And CrossStreet = "" Then ErrorListBox.Items.Add("ERROR...CROSS STREET / DIRECTION CAN NOT BE BLANK")
            If LocationType = "7" And CrossStreet = "" Then ErrorListBox.Items.Add("ERROR...CROSS STREET / DIRECTION CAN NOT BE BLANK")
            If LocationType = "1" And StreetNumber = "" Then ErrorListBox.Items.Add("ERROR...STREET NUMBER CAN NOT BE BLANK")
            If LocationType = "3" And StreetNumber = "" Then ErrorListBox.Items.Add("ERROR...STREET NUMBER CAN NOT BE BLANK")
            If LocationType = "4" And StreetNumber = "" Then ErrorListBox.Items.Add("ERROR...STREET NUMBER CAN NOT BE BLANK")
            If LocationType = "5" And StreetNumber = "" Then ErrorListBox.Items.Add("ERROR...STREET NUMBER CAN NOT BE BLANK")
            ' The timestamps compare correctly as strings because each is fixed width with the
            ' year first. An empty on-scene value sorts below any dispatch value, so it also
            ' triggers this error unless the type is 611. The matching field on frmIncidents is
            ' flagged as well.
            If IncidentType <> "611" And DispatchTimeDate > OnSceneTimeDate Then
                ErrorListBox.Items.Add("ERROR...ONSCENE TIME MUST BE AFTER DISPATCH TIME")
                frmIncidents.ErrorProvider1.SetError(frmIncidents.OnSceneTime, "Onscene time must be after dispatch time")
            End If
            If IncidentType <> "611" And CloseTimeDate < OnSceneTimeDate Then
                ErrorListBox.Items.Add("ERROR...CLOSE TIME MUST BE AFTER ONSCENE TIME")
                frmIncidents.ErrorProvider1.SetError(frmIncidents.CloseTime, "Close time must be after onscene time")
            End If
            ' Unlike the two checks above, this one also applies to type 611.
            If DispatchTimeDate > CloseTimeDate Then
                ErrorListBox.Items.Add("ERROR...CLOSE TIME MUST BE AFTER DISPATCH TIME")
                frmIncidents.ErrorProvider1.SetError(frmIncidents.CloseTime, "Close time must be after dispatch time")
            End If
            ' Both sides are eight-digit, year-first strings, so the string test works as a date
            ' test, and an authorization on the close date passes.
            If CloseDate > AuthorizationDate Then
                ErrorListBox.Items.Add("ERROR...AUTHORIZATION DATE MUST BE AFTER THE CLOSE DATE")
                frmIncidents.ErrorProvider1.SetError(frmIncidents.Authorization_Date, "Authorization date must be after close date")
            End If
            ' Type 611 and action 93 must appear together, and 93 may not be the additional
            ' action.
            If IncidentType = "611" And ActionTaken <> "93" Then ErrorListBox.Items.Add("ERROR...PRIMARY ACTION TAKEN MUST BE 93")
            If IncidentType <> "611" And ActionTaken = "93" Then ErrorListBox.Items.Add("ERROR...INCIDENT TYPE MUST BE 611")
            If ActionTaken2 = "93" Then ErrorListBox.Items.Add("ERROR...SECONDARY ACTION TAKEN MUST NEVER BE 93")

            ' These rules limit the action taken by incident type, all compared as strings. For
            ' example, type 715 with action 32 fails the 710 to 719 rule, because 32 is below 50
            ' and is not 00; action 00 would pass.
            If IncidentType > "199" And IncidentType <> "561" And IncidentType <> "631" And IncidentType <> "632" And (ActionTaken >= "11" And ActionTaken <= "17") Then ErrorListBox.Items.Add("ERROR...ACTION TAKEN CAN NOT BE 11,12,13,14,15,16,17")
            If IncidentType >= "540" And IncidentType <= "549" And ActionTaken < "50" And ActionTaken <> "00" Then ErrorListBox.Items.Add("ERROR...ACTION TAKEN MUST >50 OR 00")
            If IncidentType >= "710" And IncidentType <= "719" And (ActionTaken < "50" Or ActionTaken > "90") And ActionTaken <> "00" Then ErrorListBox.Items.Add("ERROR...ACTION TAKEN MUST >=50 AND <90 OR 00")
            If IncidentType >= "730" And IncidentType <= "739" And (ActionTaken < "50" Or ActionTaken > "90") Then ErrorListBox.Items.Add("ERROR...ACTION TAKEN MUST >=50 AND <90")
            If IncidentType >= "740" And IncidentType <= "749" And (ActionTaken < "50" Or ActionTaken > "90") Then ErrorListBox.Items.Add("ERROR...ACTION TAKEN MUST >=50 AND <90")
            If IncidentType >= "720" And IncidentType <= "729" And ActionTaken < "50" Then ErrorListBox.Items.Add("ERROR...ACTION TAKEN MUST >=50")
            If IncidentType >= "910" And IncidentType <= "919" And (ActionTaken < "50" Or ActionTaken > "90") And ActionTaken <> "00" Then ErrorListBox.Items.Add("ERROR...ACTION TAKEN MUST >=50 AND <90 OR 00")

            ' These comparisons use the Integer copies, so they are numeric. Mutual aid given is
            ' skipped because its dollar values were forced to 0.
            If PropertyLoss > PropertyValue And MutualAidType <> "3" And MutualAidType <> "4" Then ErrorListBox.Items.Add("ERROR...PROPERTY LOSS CAN NOT BE LARGER THAN PROPERTY VALUE")
            If ContentsLoss > ContentsValue And MutualAidType <> "3" And MutualAidType <> "4" Then ErrorListBox.Items.Add("ERROR...CONTENT LOSS CAN NOT BE LARGER THAN CONTENT VALUE")

            ' Blank human factors already became N during normalization, so this can trigger only
            ' when normalization stopped before that step.
            If IncidentType >= "100" And IncidentType <= "199" And HumanFactors = "" And MutualAidType <> "3" And MutualAidType <> "4" Then ErrorListBox.Items.Add("ERROR...HUMAN FACTOR CAN NOT BE LEFT BLANK")
            ' Age is compared as a string, so a blank age or 0 counts as missing when human factor
            ' 7 is chosen.
            If HumanFactors = "7" And Age < "1" And MutualAidType <> "3" And MutualAidType <> "4" Then ErrorListBox.Items.Add("ERROR...AGE CAN NOT BE LEFT BLANK")
            ' Vehicle fires, types 130 to 139, need mobile property involved. For values 2 and 3
            ' they also need a type that is neither blank nor NN, and a make that is not blank.
            If IncidentType >= "130" And IncidentType <= "139" And MobilePropInvolved = "N" And MutualAidType <> "3" And MutualAidType <> "4" Then ErrorListBox.Items.Add("ERROR...MOBILE PROPERTY INVOLVED CAN NOT BE NONE")

            If IncidentType >= "130" And IncidentType <= "139" And MobilePropInvolved = "2" And MutualAidType <> "3" And MutualAidType <> "4" And MobilePropType = "" Then
                ErrorListBox.Items.Add("ERROR...MOBILE PROPERTY TYPE CAN NOT BE LEFT BLANK")
            End If
            If IncidentType >= "130" And IncidentType <= "139" And MobilePropInvolved = "3" And MutualAidType <> "3" And MutualAidType <> "4" And MobilePropType = "" Then
                ErrorListBox.Items.Add("ERROR...MOBILE PROPERTY TYPE CAN NOT BE LEFT BLANK")
            End If

            If IncidentType >= "130" And IncidentType <= "139" And MobilePropInvolved = "2" And MutualAidType <> "3" And MutualAidType <> "4" And MobilePropType = "NN" Then
                ErrorListBox.Items.Add("ERROR...MOBILE PROPERTY TYPE CAN NOT BE NONE")
            End If
            If IncidentType >= "130" And IncidentType <= "139" And MobilePropInvolved = "3" And MutualAidType <> "3" And MutualAidType <> "4" And MobilePropType = "NN" Then
                ErrorListBox.Items.Add("ERROR...MOBILE PROPERTY TYPE CAN NOT BE NONE")
            End If

            If IncidentType >= "130" And IncidentType <= "139" And MobilePropInvolved = "2" And MutualAidType <> "3" And MutualAidType <> "4" And MobilePropMake = "" Then
                ErrorListBox.Items.Add("ERROR...MOBILE PROPERTY MAKE CAN NOT BE LEFT BLANK")
            End If
            If IncidentType >= "130" And IncidentType <= "139" And MobilePropInvolved = "3" And MutualAidType <> "3" And MutualAidType <> "4" And MobilePropMake = "" Then
                ErrorListBox.Items.Add("ERROR...MOBILE PROPERTY MAKE CAN NOT BE LEFT BLANK")
            End If

            ' Cause 3 is refused for vehicle fires. For the other fire types, it requires the
            ' equipment involved, power source, portability and brand.
            If IncidentType >= "130" And IncidentType <= "139" And CauseOfIgn = "3" And MutualAidType <> "3" And MutualAidType <> "4" Then
                ErrorListBox.Items.Add("ERROR...INCIDENT TYPE 130-139, FAILURE OF EQUIPMENT IS NOT ALLOWED")
            End If

            If ((IncidentType >= "100" And IncidentType <= "129") Or (IncidentType >= "140" And IncidentType <= "199")) And CauseOfIgn = "3" And MutualAidType <> "3" And MutualAidType <> "4" And EquipInvolved = "" Then
                ErrorListBox.Items.Add("ERROR...EQUIPMENT INVOLVED CAN NOT BE LEFT BLANK")
            End If
            If ((IncidentType >= "100" And IncidentType <= "129") Or (IncidentType >= "140" And IncidentType <= "199")) And CauseOfIgn = "3" And MutualAidType <> "3" And MutualAidType <> "4" And EquipInvolved = "NNN" Then
                ErrorListBox.Items.Add("ERROR...EQUIPMENT INVOLVED CAN NOT BE NONE")
            End If

            If ((IncidentType >= "100" And IncidentType <= "129") Or (IncidentType >= "140" And IncidentType <= "199")) And CauseOfIgn = "3" And MutualAidType <> "3" And MutualAidType <> "4" And EquipPowerSource = "" Then
                ErrorListBox.Items.Add("ERROR...EQUIPMENT POWER SOURCE CAN NOT BE LEFT BLANK")
            End If
            If ((IncidentType >= "100" And IncidentType <= "129") Or (IncidentType >= "140" And IncidentType <= "199")) And CauseOfIgn = "3" And MutualAidType <> "3" And MutualAidType <> "4" And EquipPortability = "" Then
                ErrorListBox.Items.Add("ERROR...EQUIPMENT PORTABILITY CAN NOT BE LEFT BLANK")
            End If
            If ((IncidentType >= "100" And IncidentType <= "129") Or (IncidentType >= "140" And IncidentType <= "199")) And CauseOfIgn = "3" And MutualAidType <> "3" And MutualAidType <> "4" And EquipBrand = "" Then
                ErrorListBox.Items.Add("ERROR...EQUIPMENT BRAND CAN NOT BE LEFT BLANK")
            End If

            ' Heat sources 10 to 19, and contributing factors 36, 37 or 52 to 58, also require an
            ' equipment entry other than NNN.
            If ((IncidentType >= "100" And IncidentType <= "129") Or (IncidentType >= "140" And IncidentType <= "199")) And ((HeatSource >= "10" And HeatSource <= "19") Or (ContFactors >= "52" And ContFactors <= "58") Or (ContFactors = "36" Or ContFactors = "37")) And MutualAidType <> "3" And MutualAidType <> "4" And EquipInvolved = "NNN" Then
                ErrorListBox.Items.Add("ERROR...EQUIPMENT INVOLVED CAN NOT BE NONE")
            End If

            ' The structure checks run for types 110, 111, 120 and 121, while the 1200 record is
            ' written for 111, 112, 120 and 121.
            If (IncidentType = "110" Or IncidentType = "111" Or IncidentType = "120" Or IncidentType = "121") And MutualAidType <> "3" And MutualAidType <> "4" Then
                If StructureType = "" Or StructureType > "9" Then ErrorListBox.Items.Add("ERROR...INVALID STRUCTURE TYPE")
                If StructureStatus = "" Or StructureStatus > "9" Then ErrorListBox.Items.Add("ERROR...INVALID STRUCTURE STATUS")
                ' Floor counts are compared as Integers, while length, width and the story of
                ' origin are tested as strings.
                If NumberOfBuildingFloorsAboveGrade > 999 Then ErrorListBox.Items.Add("ERROR...INVALID BUILDING HEIGHT ABOVE GRADE")
                If NumberOfBuildingFloorsBelowGrade > 99 Then ErrorListBox.Items.Add("ERROR...INVALID BUILDING HEIGHT BELOW GRADE")
                If BldgLength = "" Or BldgLength > "9999" Then ErrorListBox.Items.Add("ERROR...INVALID BUILDING LENGTH")
                If BldgWidth = "" Or BldgWidth > "9999" Then ErrorListBox.Items.Add("ERROR...INVALID BUILDING WIDTH")
                If FloorFireOrigin = "" Or FloorFireOrigin > "999" Then ErrorListBox.Items.Add("ERROR...INVALID FIRE ORIGIN")
                If DetPresence = "" Then ErrorListBox.Items.Add("ERROR...INVALID DETECTOR PRESENCE")
                ' Spread codes 1 to 3 allow at most one damaged story in total, and the total may
                ' never exceed the floors above plus below grade.
                If (FireSpread = "1" Or FireSpread = "2" Or FireSpread = "3") And TotalNumberOfFloorsDamaged > 1 Then ErrorListBox.Items.Add("ERROR...STORIES WITH DAMAGE CAN NOT BE GREATER THAN 1 WITHOUT FIRE SPREAD")
                If TotalNumberOfFloorsDamaged > TotalNumberOfBuildingFloors Then ErrorListBox.Items.Add("ERROR...DAMAGED STORIES CAN NOT EXCEED THE BUILDING STORIES")
                ' These pairs of failure and power codes are refused together.
                If DetFailure = "1" And (DetPower = "1" Or DetPower = "6") Then ErrorListBox.Items.Add("ERROR...INVALID DETECTOR FAILURE OR POWER SUPPLY")
                If (DetFailure = "5" Or DetFailure = "6") And (DetPower = "2" Or DetPower = "3" Or DetPower = "6") Then ErrorListBox.Items.Add("ERROR...INVALID DETECTOR FAILURE OR POWER SUPPLY")
                ' Sprinkler operation 1 or 2 needs at least one activated head. A blank count or 0
                ' sorts below 1 as a string.
                If (AesOperation = "1" Or AesOperation = "2") And NumberSprinklerActivated < "1" Then ErrorListBox.Items.Add("ERROR...SPRINKLER HEADS ACTIVATED MUST BE GREATER THAN 0")
            End If

            ' Hazmat details are required for types 400 to 423 only when HazMat is 0, the same
            ' condition that writes the 1710 record.
            If IncidentType >= "400" And IncidentType <= "423" And HazMat = "0" Then
                If UnNumber = "" Or UnNumber < "1" Then ErrorListBox.Items.Add("ERROR...UN NUMBER CAN NOT BE LEFT BLANK")
                If DotHazardClass = "" Then ErrorListBox.Items.Add("ERROR...DOT HAZZARD CLASS CAN NOT BE LEFT BLANK")
                If ChemName = "" Then ErrorListBox.Items.Add("ERROR...CHEMICAL NAME CAN NOT BE LEFT BLANK")
                If ContainerCapacity = "" Or ContainerCapacity < "1" Then ErrorListBox.Items.Add("ERROR...CONTAINER CAPACITY CAN NOT BE LEFT BLANK")
                If ContainerUnits = "" Then ErrorListBox.Items.Add("ERROR...CONTAINER UNITS CAN NOT BE LEFT BLANK")
                If AmountReleased = "" Or AmountReleased < "1" Then ErrorListBox.Items.Add("ERROR...AMOUNT RELEASED CAN NOT BE LEFT BLANK")
                If AmountReleasedUnits = "" Then ErrorListBox.Items.Add("ERROR...RELEASED UNITS CAN NOT BE LEFT BLANK")
                If PhysicalState = "" Then ErrorListBox.Items.Add("ERROR...PHYICAL STATE CAN NOT BE LEFT BLANK")
                If ReleasedInto = "" Then ErrorListBox.Items.Add("ERROR...RELEASED INTO CAN NOT BE LEFT BLANK")
            End If

            'Warning Warning Warning .....Warning Warning Warning .....Warning Warning Warning .....Warning Warning Warning
            Try
                ' Each timestamp is split by position: characters 6 and 7 give the day, 8 and 9
                ' the hour, and 10 and 11 the minute. For example, day 15 at 14:30 gives 15*1440 +
                ' 14*60 + 30 = 22470 minutes. An arrival at 14:55 the same day gives 22495, a
                ' difference of 25, which raises the response-time warning.
                Dim DispatchDay As Integer = Convert.ToInt32(DispatchTimeDate.Substring(6, 2))
                Dim DispatchDayHour As Integer = Convert.ToInt32(DispatchTimeDate.Substring(8, 2))
                Dim DispatchDayMinute As Integer = Convert.ToInt32(DispatchTimeDate.Substring(10, 2))
                Dim DispatchTotalMinutes As Integer = DispatchDay * (24 * 60) + DispatchDayHour * 60 + DispatchDayMinute

                ' A timestamp shorter than twelve characters, such as the emptied on-scene value
                ' of type 611, makes Substring throw. The empty Catch then skips all the remaining
                ' warnings, including the dollar and resource ones.
                Dim OnsceneDay As Integer = Convert.ToInt32(OnSceneTimeDate.Substring(6, 2))
                Dim OnSceneDayHour As Integer = Convert.ToInt32(OnSceneTimeDate.Substring(8, 2))
                Dim OnSceneDayMinute As Integer = Convert.ToInt32(OnSceneTimeDate.Substring(10, 2))
                Dim OnSceneTotalMinutes As Integer = OnsceneDay * (24 * 60) + OnSceneDayHour * 60 + OnSceneDayMinute

                Dim CloseDay As Integer = Convert.ToInt32(CloseTimeDate.Substring(6, 2))
                Dim CloseDayHour As Integer = Convert.ToInt32(CloseTimeDate.Substring(8, 2))
                Dim CloseDayMinute As Integer = Convert.ToInt32(CloseTimeDate.Substring(10, 2))
                Dim CloseTotalMinutes As Integer = CloseDay * (24 * 60) + CloseDayHour * 60 + CloseDayMinute

                If OnSceneTotalMinutes - DispatchTotalMinutes >= 20 Then WarningListBox.Items.Add("WARNING...RESPONSE TIME IS GREATER THAN 20 MINUTES")
                ' The 1440 minutes are 24 hours from dispatch to close.
                If CloseTotalMinutes - DispatchTotalMinutes >= 1440 Then WarningListBox.Items.Add("WARNING...INCIDENT DURRATION IS GREATER THAN 24 HOURS")
                ' For fire types without mutual aid given, a zero dollar amount only warns and
                ' does not block the save.
                If IncidentType >= "100" And IncidentType <= "199" And MutualAidType <> "3" And MutualAidType <> "4" And PropertyLoss = 0 Then
                    WarningListBox.Items.Add("WARNING...CHECK PROPERTY LOSS DOLLAR AMOUNT")
                End If
                If IncidentType >= "100" And IncidentType <= "199" And MutualAidType <> "3" And MutualAidType <> "4" And ContentsLoss = 0 Then
                    WarningListBox.Items.Add("WARNING...CHECK CONTENT LOSS DOLLAR AMOUNT")
                End If
                If IncidentType >= "100" And IncidentType <= "199" And MutualAidType <> "3" And MutualAidType <> "4" And PropertyValue = 0 Then
                    WarningListBox.Items.Add("WARNING...CHECK PROPERTY VALUE DOLLAR AMOUNT")
                End If
                If IncidentType >= "100" And IncidentType <= "199" And MutualAidType <> "3" And MutualAidType <> "4" And ContentsValue = 0 Then
                    WarningListBox.Items.Add("WARNING...CHECK CONTENT VALUE DOLLAR AMOUNT")
                End If
                ' The resource warnings compare the strings with 0, which any blanks already
                ' became during normalization.
                If SuppressionAparatus = "0" And EmsAparatus = "0" And OtherAparatus = "0" Then
                    WarningListBox.Items.Add("WARNING...CHECK APPARATUS RESOURCES")
                End If
                If SuppressionPersonnel = "0" And EMSPersonnel = "0" And OtherPersonnel = "0" Then
                    WarningListBox.Items.Add("WARNING...CHECK PERSONNEL RESOURCES")
                End If
            Catch
            End Try

        End If

        ' Warnings only inform, and the build continues.
        If WarningListBox.Items.Count >= 1 Then
            MessageBox.Show("Check Warning Log for details...You may send incidents with active warnings", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        '2000 Section
        If ErrorListBox.Items.Count >= 1 Then
            MessageBox.Show("Check Error Log for details...Then Exit NFIRS Exporter", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        Else
            ' The box is cleared so that only text built in this pass can reach the save.
            NFIRSFlatFileTextBox.Text = String.Empty
        End If

        'Build main NFIRS text file 1000 1005 1010 1020 1030 1035 1055 1100 1110 1120 1200 1130 1400 1500 1510
        Dim FileString As String = String.Empty
        '1000 Section
        If TransactionType = "3" Then 'No call report 1000
            ' A no-calls report is this single 1000 line, with a zero incident number and
            ' transaction 3.
            FileString = FDID & "^" & MyState & "^" & DispatchDate & "^" & "0000000" & "^" & "000" & "^" & "1000" & "^" & "3" & "^" & "1" & "^" & "5.0" & "^"
        Else
            ' A normal report starts with this 1000 line and always adds the 1005, 1010, 1030 and
            ' 1035 lines. It adds 1020 only with mutual aid, and 1055 only when an owner or
            ' business name exists.
            FileString = FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1000" & "^" & TransactionType & "^" & "1" & "^" & "5.0" & "^"

            '1005 & 1006 Section
            FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1005" & "^" & TransactionType & "^" & IncidentType & "^" & "N" & "^" & MutualAidType & "^" & DispatchTimeDate & "^" & OnSceneTimeDate & "^" & CloseTimeDate & "^" & CloseTimeDate & "^" & "^" & "^" & "^" & ActionTaken & ";" & ActionTaken2 & ";" & "^" & "N" & "^" & SuppressionAparatus & "^" & EmsAparatus & "^" & OtherAparatus & "^" & SuppressionPersonnel & "^" & EMSPersonnel & "^" & OtherPersonnel & "^" & "N" & "^" & PropertyLoss & "^" & ContentsLoss & "^" & PropertyValue & "^" & ContentsValue & "^" & FFDeaths & "^" & OtherDeaths & "^" & FFInjuries & "^" & OtherInjuries & "^" & DetAlertOcc & "^" & HazMat & "^" & MixPropUse & "^" & PropertyUse & "^"
            '1010 Location section
            FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1010" & "^" & TransactionType & "^" & "^" & LocationType & "^" & StreetNumber & "^" & StreetPrefix & "^" & StreetName & "^" & StreetType & "^" & StreetSuffix & "^" & Appartment & "^" & City & "^" & State & "^" & ZipCode & "^" & CrossStreet & "^"
            '1020 Alarm/external Alarm Id
            If MutualAidType = "1" Or MutualAidType = "2" Then
                ' Mutual aid received, code 1 or 2, repeats this department's FDID, the incident
                ' state and the incident number. Mutual aid given, code 3 or 4, uses the other
                ' department's values.
                FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1020" & "^" & TransactionType & "^" & FDID & "^" & State & "^" & Incident & "^"
            End If
            If MutualAidType = "3" Or MutualAidType = "4" Then 'Auto mutual aid given and recieved
                FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1020" & "^" & TransactionType & "^" & MutualAidFDID & "^" & MutualAidState & "^" & MutualAidIncident & "^"
            End If
            '1030 Officer in Charge
            FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1030" & "^" & TransactionType & "^" & OfficerInCharge & "^" & "^" & "^" & "^" & "^" & "OIC" & "^" & AuthorizationDate & "^"
            '1035 Reporting Person
            FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1035" & "^" & TransactionType & "^" & MemberMakingReport & "^" & "^" & "^" & "^" & "^" & "REPORTING" & "^" & AuthorizationDate & "^"
            '1055 Owner/Contact information
            If BuissnessName <> "" Or OwnerLastName <> "" Then
                ' The address parts here are the incident location that was copied into the owner
                ' fields earlier.
                FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1055" & "^" & TransactionType & "^" & "^" & OwnerFirstName & "^" & OwnerMI & "^" & OwnerLastName & "^" & OwnerSuffix & "^" & BuissnessName & "^" & "^" & OwnerStreetNumber & "^" & OwnerStreetPrefix & "^" & OwnerStreetName & "^" & OwnerStreetType & "^" & OwnerStreetSuffix & "^" & OwnerPOBox & "^" & OwnerApartment & "^" & OwnerCity & "^" & OwnerState & "^" & OwnerZipcode & "^"

            End If
            ' For mutual aid given, the fire, vehicle, structure, equipment and hazmat records are
            ' left out, and this block never fills the text box; the casualty steps below do.
            If MutualAidType <> "3" And MutualAidType <> "4" Then
                '1100 Section
                If IncidentType >= "100" And IncidentType <= "199" Then
                    ' Fire types 100 to 199 get the 1100 record with the normalized cause fields.
                    ' The NNN and N in the middle are written as fixed values.
                    FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1100" & "^" & TransactionType & "^" & NumOfResUnits & "^" & NotRes & "^" & NumOfBuildings & "^" & NumOfAcresBurned & "^" & LessThanOne & "^" & "NNN" & "^" & "N" & "^" & Origin & "^" & HeatSource & "^" & ItemIgnited & "^" & ConfinedToOrigin & "^" & TypeOfMat & "^" & CauseOfIgn & "^" & ContFactors & "^" & HumanFactors & "^" & Age & "^" & Gender & "^" & EquipInvolved & "^" & MobilePropInvolved & "^" & SuppressionFactor & "^"
                End If
                '1120
                If IncidentType >= "130" And IncidentType <= "139" Then
                    ' Vehicle fire types 130 to 139 add the vehicle record, whose fields are blank
                    ' when no mobile property was involved.
                    FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1120" & "^" & TransactionType & "^" & MobilePropType & "^" & MobilePropMake & "^" & MobilePropModel & "^" & VehicleYear & "^" & LicensePlate & "^" & VehicleState & "^" & VehicleVIN & "^"
                End If
                '1200 Section
                If IncidentType = "111" Or IncidentType = "112" Or IncidentType = "120" Or IncidentType = "121" Then
                    FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1200" & "^" & TransactionType & "^" & StructureType & "^" & StructureStatus & "^" & NumberOfBuildingFloorsAboveGrade & "^" & NumberOfBuildingFloorsBelowGrade & "^" & BldgLength & "^" & BldgWidth & "^" & "^" & FloorFireOrigin & "^" & FireSpread & "^" & StoriesWithMinorDamage & "^" & StoriesWithSignificantDamage & "^" & StoriesWithHeavyDamage & "^" & StoriesWithExtremeDamage & "^" & NoFireSpread & "^" & ItemIgnited & "^" & TypeOfMat & "^" & DetPresence & "^" & DetType & "^" & DetPower & "^" & DetOperation & "^" & DetEffectiveness & "^" & DetFailure & "^" & AesPresence & "^" & AesType & "^" & AesOperation & "^" & NumberSprinklerActivated & "^" & AesFailure & "^"
                End If
                '1130 Equipment Section
                If IncidentType >= "100" And IncidentType <= "199" And CauseOfIgn = "3" Then
                    ' Only cause 3 adds the equipment detail record.
                    FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1130" & "^" & TransactionType & "^" & EquipBrand & "^" & EquipModel & "^" & EquipSerialNumber & "^" & EquipYear & "^" & EquipPowerSource & "^" & EquipPortability & "^"
                End If
                '1700 Haz-mat release
                If IncidentType >= "400" And IncidentType <= "423" And HazMat = "0" Then
                    ' This record is written with section number 1710 and a fixed 1 before the UN
                    ' number.
                    FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1710" & "^" & TransactionType & "^" & "1" & "^" & UnNumber & "^" & DotHazardClass & "^" & CasRegistration & "^" & ChemName & "^" & ContainerType & "^" & ContainerCapacity & "^" & ContainerUnits & "^" & AmountReleased & "^" & AmountReleasedUnits & "^" & PhysicalState & "^" & ReleasedInto & "^"
                End If
                ' The box gets the records built so far. The casualty steps replace it with the
                ' longer text when their counts match.
                NFIRSFlatFileTextBox.Text = FileString
            End If
        End If

        'Begin validation of the multi lines. Civilian casualties must match the value in the 1060 section. One line for each casulty.
        'If CivilianCasualties <> Total from civ casulty then error
        '1400 section. Line for each civilian casualty
        Try
            ' Civilian casualty lines are read only for types above 110 and below 129 in string
            ' order, so 111 to 128 qualify and 110 does not. Other types skip this block and its
            ' count check entirely.
            If IncidentType > "110" And IncidentType < "129" Then 'Fire section incident type.
                Dim TotalCivilianCasualtyLines As Integer = 0
                Dim MysqlConn As MySqlConnection
                MysqlConn = New MySqlConnection
                MysqlConn.ConnectionString = MysqlDatabaseConnectionString
                MysqlConn.Open()
                ' Casualty rows are filtered by the same customer and incident keys as the
                ' incident itself.
                Dim SQLQuery As String = "SELECT* FROM CivillianFireCasualty WHERE  " &
                     "Customers_CustomerID = @CustomerID AND Incidents_IncidentID = @IncidentID"
                Dim CMD As MySqlCommand = New MySqlCommand(SQLQuery, MysqlConn)
                CMD.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                CMD.Parameters.AddWithValue("@IncidentID", CurrentIncident)
                Dim READER As MySqlDataReader
                READER = CMD.ExecuteReader(CommandBehavior.CloseConnection)
                If READER.HasRows = True Then
                    While READER.Read
                        ' Each casualty row produces one 1400 line, repeating the dispatch
                        ' timestamp. Left on a NULL column throws, and the Catch below turns that
                        ' into the all-fields-required error.
                        FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1400" & "^" & TransactionType & "^" & READER.Item("CasualtyNumber").ToString.ToUpper & "^" &
                                 READER.Item("FirstName").ToString.ToUpper & "^" & READER.Item("MiddleInitial").ToString.ToUpper & "^" & READER.Item("LastName").ToString.ToUpper & "^" & READER.Item("Suffix").ToString.ToUpper & "^" &
                                 Microsoft.VisualBasic.Left(READER.Item("Gender"), 1).ToString & "^" & READER.Item("Age").ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("Race"), 1).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("Ethnicity"), 1).ToString.ToUpper & "^" &
                                 Microsoft.VisualBasic.Left(READER.Item("Affiliation"), 1).ToString & "^" & DispatchTimeDate & "^" & Microsoft.VisualBasic.Left(READER.Item("Severity"), 1).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("CauseOfInjury"), 1).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("HumanFactors"), 1).ToString &
                                 "^" & Microsoft.VisualBasic.Left(READER.Item("ContributingFactors"), 2).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("ActivityWhenInjured"), 1).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("LocationOfIncident"), 1).ToString &
                                 "^" & Microsoft.VisualBasic.Left(READER.Item("GeneralLocation"), 1).ToString & "^" & READER.Item("StoryOfIncident").ToString & "^" & READER.Item("StoryOfInjury").ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("SpecificLocation"), 2).ToString &
                                 "^" & Microsoft.VisualBasic.Left(READER.Item("PriApparentSymtom"), 2).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("PriAreaOfBodyInjured"), 1).ToString.ToUpper & "^" & "1" & "^"
                        TotalCivilianCasualtyLines = TotalCivilianCasualtyLines + 1
                    End While
                End If
                READER.Close()
                MysqlConn.Close()
                MysqlConn = Nothing

                ' The number of lines must equal civilian injuries plus deaths. On a mismatch the
                ' text box keeps its earlier value, and the error stops the save at the end.
                If TotalCivilianCasualtyLines <> CivilianCasualties Then
                    ErrorListBox.Items.Add("ERROR....CIVILIAN CASUALTIES DO NOT MATCH THE NUMBER REPORTED")
                Else
                    NFIRSFlatFileTextBox.Text = FileString
                End If
            End If
        Catch ex As Exception
            ' Any failure while reading civilian casualties ends ErrorCheck without a save.
            ErrorListBox.Items.Add("ERROR....CIVILIAN CASUALTIES.. ALL FIELDS NEED TO BE POPULATED FOR EACH CASUALTY")
            MessageBox.Show("Check Error Log for details...Then Exit NFIRS Exporter", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End Try

        '1500 section Firefighter casualties
        Try
            ' Firefighter casualties are read for every incident type, so the count check below
            ' always runs.
            Dim TotalFirefighterCasualtyLines As Integer = 0
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection
            MysqlConn.ConnectionString = MysqlDatabaseConnectionString
            MysqlConn.Open()
            Dim SQLQuery As String = "SELECT* FROM FireServiceCasualty WHERE  " &
                     "Customers_CustomerID = @CustomerID AND Incidents_IncidentID = @IncidentID"
            Dim CMD As MySqlCommand = New MySqlCommand(SQLQuery, MysqlConn)
            CMD.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            CMD.Parameters.AddWithValue("@IncidentID", CurrentIncident)
            Dim READER As MySqlDataReader
            READER = CMD.ExecuteReader(CommandBehavior.CloseConnection)
            If READER.HasRows = True Then
                While READER.Read

                    ' Each row produces one 1500 line, and a NULL in any column cut with Left
                    ' throws into the Catch below.
                    FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1500" & "^" & TransactionType & "^" & READER.Item("CasualtyNumber").ToString & "^" &
                                             READER.Item("IDNumber").ToString & "^" & READER.Item("FirstName").ToString & "^" & READER.Item("MI").ToString & "^" & READER.Item("LastName").ToString & "^" & READER.Item("SUffix").ToString &
                                             "^" & Microsoft.VisualBasic.Left(READER.Item("Gender"), 1).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("Career"), 1).ToString & "^" & READER.Item("Age").ToString & "^" & DispatchTimeDate & "^" &
                                             Microsoft.VisualBasic.Left(READER.Item("Responses"), 2).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("Assignment"), 1).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("PhysCondition"), 1).ToString &
                                             "^" & Microsoft.VisualBasic.Left(READER.Item("Severity"), 1).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("TakenTo"), 1).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("Activity"), 2).ToString &
                                             "^" & Microsoft.VisualBasic.Left(READER.Item("PriSymtom"), 2).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("PriAreaInjured"), 2).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("CauseOfInjury"), 1).ToString &
                                             "^" & Microsoft.VisualBasic.Left(READER.Item("Factors"), 2).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("ObjectInvolved"), 2).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("InjuryAccured"), 1).ToString &
                                             "^" & Microsoft.VisualBasic.Left(READER.Item("InjuryRelated"), 1).ToString & "^" & READER.Item("StoryOfInjury").ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("SpecificLoc"), 2).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("VehicalType"), 1).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("PPE_Fail"), 1).ToString & "^"
                    TotalFirefighterCasualtyLines = TotalFirefighterCasualtyLines + 1
                    ' A casualty whose PPE_Fail starts with Y gets a 1510 line right after its
                    ' 1500 line. These extra lines do not count toward the total.
                    If Microsoft.VisualBasic.Left(READER.Item("PPE_Fail"), 1).ToString = "Y" Then
                        FileString = FileString & vbNewLine & FDID & "^" & MyState & "^" & DispatchDate & "^" & Incident & "^" & "000" & "^" & "1510" & "^" & TransactionType & "^" & READER.Item("CasualtyNumber").ToString & "^" &
                            "1" & "^" & Microsoft.VisualBasic.Left(READER.Item("PPE_Item"), 2).ToString & "^" & Microsoft.VisualBasic.Left(READER.Item("PPE_Problem"), 2).ToString & "^" & READER.Item("Manufacturer").ToString.ToUpper & "^" & READER.Item("ModelNumber").ToString.ToUpper & "^" & READER.Item("SerialNumber").ToString.ToUpper & "^"
                    End If
                End While
            End If
            READER.Close()
            MysqlConn.Close()
            MysqlConn = Nothing

            ' A match means injuries plus deaths equal the number of 1500 lines. Reaching the save
            ' therefore means the text box holds the full FileString set here.
            If TotalFirefighterCasualtyLines <> FirefighterCasualties Then
                ErrorListBox.Items.Add("Error....FIRE FIGHTER CASUALTIES Do Not MATCH THE NUMBER REPORTED")
            Else
                NFIRSFlatFileTextBox.Text = FileString
            End If
        Catch ex As Exception
            ErrorListBox.Items.Add("Error....FIRE FIGHTER CASUALTIES.. ALL FIELDS NEED To BE POPULATED For Each CASUALTY")
            MessageBox.Show("Check Error Log For details...Then Exit NFIRS Exporter", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End Try
        ' Errors added by either casualty step stop the save here.
        If ErrorListBox.Items.Count >= 1 Then
            MessageBox.Show("Check Error Log For details...Then Exit NFIRS Exporter", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        UpdateIncidentAsChecked()

    End Sub

    ''' <summary>
    ''' Saves the checked flat file text for the current incident through the table adapter,
    ''' refreshes the incident list on frmIncidents and sets the send reminder. The incident grid is
    ''' disabled during the update and enabled again on both paths.
    ''' </summary>
    Private Sub UpdateIncidentAsChecked()
        Try
            Me.Cursor = Cursors.WaitCursor
            frmIncidents.IncidentListDataGridView.Enabled = False
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Updating Database .........")
            ' The text is stored upper-cased, together with the customer and incident keys;
            ' BuildBulkDownloadFile upper-cases it again when writing.
            IncidentsTableAdapter.UpdateErrorCheck(True, False, NFIRSFlatFileTextBox.Text.ToUpper, GlobalCustomerID, CurrentIncident)

            frmIncidents.LoadIncidentList()
            IncidentListBox.Items.Add("Database Updated")
            IncidentListBox.Items.Add("Done")
            Me.Cursor = Cursors.Default
            ' The reminder icon stays on the send label until BuildBulkDownloadFile or the next
            ' Load clears it.
            WarningProvider1.SetError(lblSendIncidentsToNFIRS, "Send pending incidents To NFIRS monthly")
            MessageBox.Show("Incident Saved ...... Send pending incidents To NFIRS monthly", "Save", MessageBoxButtons.OK, MessageBoxIcon.Information)
            frmIncidents.IncidentListDataGridView.Enabled = True
        Catch ex As Exception
            frmIncidents.IncidentListDataGridView.Enabled = True
            MessageBox.Show(ex.Message, "Error updating incidents", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Builds and sends only when a network is reported. The empty Catch hides any exception that
    ''' escapes the build.
    ''' </summary>
    Private Sub PicSend_Click(sender As Object, e As EventArgs) Handles PicSend.Click
        Try
            If My.Computer.Network.IsAvailable Then
                IncidentListBox.Items.Clear()
                IncidentListBox.Items.Add("Building Output File .........")
                BuildBulkDownloadFile()
            Else
                IncidentListBox.Items.Clear()
                IncidentListBox.Items.Add("NETWORK CONNECTION FAILURE")
                Me.Refresh()
                MessageBox.Show("Network Connection Failure", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Writes every incident of the customer that is marked checked and not yet sent into one ASCII
    ''' text file, ordered by incident number, then sends that file. When there are no such
    ''' incidents, no file is written and nothing is sent.
    ''' </summary>
    Private Sub BuildBulkDownloadFile()
        Try
            WarningProvider1.SetError(lblSendIncidentsToNFIRS, "")
            ' The name joins the department state and FDID, then a space, then the local time as
            ' M-d-yyyy HHmm, then .txt. Two builds in the same minute share a name.
            Dim DateString As String = Date.Now.ToString("M-d-yyyy HHmm")
            BulkDownloadFile = NFIRSFilePath & "\" & MyState & FDID & " " & DateString & ".txt"

            Dim SQLQuery As String
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection
            MysqlConn.ConnectionString = MysqlDatabaseConnectionString
            MysqlConn.Open()
            ' The flags are compared as the strings 1 and 0.
            SQLQuery = "Select FlatFileNFIRS FROM Incidents WHERE Customers_CustomerID = @CustomerID" &
                 " AND ErrorChecked = '1' AND SentToNFIRS = '0' ORDER BY IncidentNFIRS"
            Dim CMD As MySqlCommand = New MySqlCommand(SQLQuery, MysqlConn)
            CMD.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim READER As MySqlDataReader
            READER = CMD.ExecuteReader(CommandBehavior.CloseConnection)
            If READER.HasRows = True Then

                ' The file is opened in append mode, so a file with the same name keeps its old
                ' lines and gains the new ones after them.
                Dim BulkDownloadTextFile As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(BulkDownloadFile, True, System.Text.Encoding.ASCII)
                ' Two fixed header lines come first, then each stored flat file. A stored text
                ' already holds several record lines, so one WriteLine per incident adds a single
                ' line break after its last record.
                BulkDownloadTextFile.WriteLine("^")
                BulkDownloadTextFile.WriteLine("QQUPMWVHWY^WQSTA^")
                While READER.Read
                    BulkDownloadTextFile.WriteLine(READER.Item("FlatFileNFIRS").ToString.ToUpper)

                End While
                BulkDownloadTextFile.Close()
                BulkDownloadTextFile.Dispose()
                IncidentListBox.Items.Add("Output File Created Successfully")
                ' SendFileToNFIRS is called while READER is still open, but only after the file is
                ' closed, so the attachment is complete.
                SendFileToNFIRS()
            Else
                IncidentListBox.Items.Add("")
                IncidentListBox.Items.Add("INCIDENTS NOT SENT TO NFIRS")
                IncidentListBox.Items.Add("YOU MUST FIRST CHECK COMPLETED INCIDENTS FOR ERRORS")
                MessageBox.Show("Incidents not sent to NFIRS" & vbNewLine &
                     "You must first check completed incidents for errors", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            READER.Close()
            MysqlConn.Close()
            CMD.Dispose()
            MysqlConn.Dispose()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            IncidentListBox.Items.Add("ERROR Reading incident flat file from database")
            MessageBox.Show(ex.Message, "ERROR Reading incident flat file from database", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Emails the bulk file to StateEmailAddress using the SMTP settings from LoadMailSettings.
    ''' After a successful send it marks the customer's incidents as sent and refreshes the incident
    ''' list. Only MailBee exceptions are caught here.
    ''' </summary>
    Private Sub SendFileToNFIRS()
        Try
            frmIncidents.IncidentListDataGridView.Enabled = False
            IncidentListBox.Items.Add("")
            IncidentListBox.Items.Add("Sending incidents to NFIRS ............ ")
            Dim MailBeeSmtp As New Smtp 'MailBee
            Dim MyMailServer As New SmtpServer(smtpServerName, MyEmailAddress, MyEmailPassword)
            ' The port string converts to a number implicitly, so a non-numeric value throws
            ' before any connection is made.
            MyMailServer.Port = smtpPortNumber
            MailBeeSmtp.SmtpServers.Add(MyMailServer)
            MailBeeSmtp.SmtpServers(0).IgnoreLoginFailure = True

            ' For the three listed hosts, chunking is turned off and a line in the list records
            ' it.
            If smtpServerName = "smtp.live.com" Or smtpServerName = "smtp.office365.com" Or smtpServerName = "smtp-mail.outlook.com" Then
                MailBeeSmtp.SmtpServers(0).SmtpOptions = ExtendedSmtpOptions.NoChunking
                IncidentListBox.Items.Add("CHUNKING disabled")
            End If

            MailBeeSmtp.Message.From.AsString = MyEmailAddress
            MailBeeSmtp.Message.To.AsString = StateEmailAddress
            ' The subject and body are those left by the last ErrorCheck on this form, or the
            ' field defaults if none ran, even though the file may hold many incidents.
            MailBeeSmtp.Message.Subject = MyEmailSubject
            MailBeeSmtp.BodyPlainText = MyEmailBody
            MailBeeSmtp.AddAttachment(BulkDownloadFile)
            'NFIRS Exporter MailBee log file
            Dim MailBeeLogFile As String = ApplicationPath & "\Data\SMTP_log.txt"
            MailBeeSmtp.Log.Enabled = True
            MailBeeSmtp.Log.Filename = MailBeeLogFile
            MailBeeSmtp.Log.Format = MailBee.LogFormatOptions.Extended
            MailBeeSmtp.Log.DisableOnException = True
            MailBeeSmtp.Log.Clear()
            Me.Cursor = Cursors.WaitCursor

            MailBeeSmtp.Send()
            ' This is reached only when Send returns normally. A MailBee failure jumps to the
            ' Catch and skips this update.
            IncidentsTableAdapter.UpdateSentToNFIRS(GlobalCustomerID)
            frmIncidents.LoadIncidentList()
            Me.Cursor = Cursors.Default
            frmIncidents.IncidentListDataGridView.Enabled = True
            IncidentListBox.Items.Add("Incidents sent to NFIRS ...... " & StateEmailAddress)
            MessageBox.Show("Incident sent to NFIRS ...... " & StateEmailAddress, "Data Demon", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As MailBee.MailBeeException
            Me.Cursor = Cursors.Default
            frmIncidents.IncidentListDataGridView.Enabled = True
            MessageBox.Show(ex.Message, "SMTP ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' When this form closes, the incident form is re-enabled and shown, provided its window handle
    ''' exists.
    ''' </summary>
    Private Sub NFIRSExporterForm_Closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            If frmIncidents.IsHandleCreated = True Then
                frmIncidents.Enabled = True
                frmIncidents.Show()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Hovering puts a border on the picture under the mouse and removes the other picture's
    ''' border.
    ''' </summary>
    Private Sub PicCheckErrors_MouseEnter(sender As Object, e As EventArgs) Handles PicCheckErrors.MouseEnter
        Try
            PicCheckErrors.BorderStyle = BorderStyle.FixedSingle
            PicSend.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicSend_MouseEnter(sender As Object, e As EventArgs) Handles PicSend.MouseEnter
        Try
            PicSend.BorderStyle = BorderStyle.FixedSingle
            PicCheckErrors.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The form disposes itself once it has closed.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub


End Class
