' Builds a per-customer list of items that are overdue or will fall due within a chosen number of
' days, and shows it in a grid. On load and on each refresh, a short timer starts a background
' thread. That thread empties the customer's rows in the CurrentAlerts table and refills them with
' a series of INSERT ... SELECT statements over member, SCBA, inventory and apparatus tables. It
' then loads the table into the grid through the table adapter and highlights rows. All statements
' share the connection string, customer ID and AlertDate cutoff held in fields, so AlertDate must
' be set before the worker starts. When the form closes, the customer's alert rows are deleted
' again.
Imports MySql.Data.MySqlClient
Imports System.Threading

Public Class frmCurrentAlerts
    ''' <summary>
    ''' Copied from the login form when this form is created, so a later change on the login form is
    ''' not seen here; every statement below opens its connection with it.
    ''' </summary>
    Friend MySqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Grid column index as text. PicPrint_Click overwrites it with the index of the column the
    ''' user sorted on.
    ''' </summary>
    Friend SortColumn As String = "4"
    ''' <summary>
    ''' Starts as ASC, but PicPrint_Click replaces it with the DataGridView SortOrder enum name,
    ''' which is Ascending, Descending or None, not ASC or DESC.
    ''' </summary>
    Friend SortOrder As String = "ASC"
    ''' <summary>
    ''' Cutoff date as yyyy-MM-dd text, set on each LoadTimer tick before the worker starts; every
    ''' alert query keeps rows dated on or before it.
    ''' </summary>
    Friend AlertDate As String = String.Empty
    ''' <summary>
    ''' Days to look ahead, recomputed on every tick as the up-down value times 30; the initial 30
    ''' only holds until the first tick.
    ''' </summary>
    Friend CurrentAlarmsProjection As Integer = 30
    ''' <summary>
    ''' Holds the most recently started rebuild worker; it is created fresh on each tick.
    ''' </summary>
    Friend Thread1 As Thread
    ''' <summary>
    ''' Holds the worker started on closing to delete this customer's alert rows.
    ''' </summary>
    Friend Thread2 As Thread

    Private Sub frmCurrentAlarms_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Turned off so the worker thread can set the form's cursor, fill the bound grid and
            ' show message boxes without the cross-thread check raising InvalidOperationException.
            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

            ' Header visual styles are disabled so that the red back color, white fore color and
            ' bold Tahoma font set next take effect.
            Me.CurrentAlarmsDataGridView.EnableHeadersVisualStyles = False
            Me.CurrentAlarmsDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Red
            Me.CurrentAlarmsDataGridView.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            Me.CurrentAlarmsDataGridView.ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 12, FontStyle.Bold)

            'Shows the expiration date column as a short date
            CurrentAlarmsDataGridView.Columns(4).DefaultCellStyle.Format = "d"

            ' A 100 ms one-shot delay lets the form finish showing before the tick starts the
            ' first query run.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True

            ' Puts the main menu form's cursor back to default once this form has loaded.
            frmMainMenu.Cursor = Cursors.Default

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
        ' Refresh reuses the load path. The wait cursor stays on until the worker resets it, and
        ' enabling the timer makes the next tick start a new run with the current projection
        ' value.
        Me.Cursor = Cursors.WaitCursor
        'Populate current alarms when the load timer ticks
        LoadTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' The timer acts as a one-shot trigger: it is disabled first, so each enable from load or
    ''' refresh gives exactly one run.
    ''' </summary>
    Private Sub CheckAlarmsTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadTimer.Tick
        Try

            Me.Cursor = Cursors.WaitCursor
            LoadTimer.Enabled = False
            ' The up-down counts 30-day blocks, so a value of 3 gives a 90-day projection.
            CurrentAlarmsProjection = CInt(CurrentAlarmsProjectionNumericUpDown.Value * 30)
            ' The cutoff is today plus the projection. With the up-down at 2 it is 60 days from
            ' now, so anything already expired or expiring within those 60 days is listed.
            AlertDate = Now.AddDays(CurrentAlarmsProjection).ToString("yyyy-MM-dd")

            ' The queries run off the UI thread so the form stays responsive. IsBackground means
            ' the process does not wait for this thread when it exits.
            Thread1 = New Thread(AddressOf QueryCurrentAlarms)
            Thread1.IsBackground = True
            Thread1.Start()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds this customer's alerts from scratch and shows them. The delete runs first so the
    ''' table holds only this run's rows before the inserts add to it. Each insert method catches
    ''' its own errors and shows a message, so one failing source does not stop the later ones. The
    ''' grid is filled only after every insert, then colored, and the cursor is reset here because
    ''' the tick handler left the wait cursor on.
    ''' </summary>
    Sub QueryCurrentAlarms()

        Try

            ' DeleteCurrentAlarms shows its own error and does not rethrow, so the inserts below
            ' still run after a failed delete.
            DeleteCurrentAlarms()
            UpdateCurrentAlarmsWithMemberPhysicals()
            UpdateCurrentAlarmsWithMemberMaskFitTest()
            UpdateCurrentAlarmsWithMemberDL()
            UpdateCurrentAlarmsWithMemberEMS()
            UpdateCurrentAlarmsWithMemberCPR()
            UpdateCurrentAlarmsWithMemberFirstAid()
            UpdateCurrentAlarmsWithMemberScbaPack()
            UpdateCurrentAlarmsWithMemberScbaCylinder()
            UpdateCurrentAlarmsWithMemberScbaCylinderHydro()
            UpdateCurrentAlarmsWithMemberScbaMask()
            UpdateCurrentAlarmsWithMemberQualifiedToOperate()
            UpdateCurrentAlarmsWithEquipmentInventoryExpiration()
            UpdateCurrentAlarmsWithMemberInventoryExpiration()
            UpdateCurrentAlarmsWithApparatusSchedMaint()
            ' Fill replaces the dataset table's contents with this customer's rows, which updates
            ' the bound grid. A non-numeric customer ID makes CInt throw, and that is reported by
            ' the catch below.
            Me.CurrentAlertsTableAdapter.Fill(Me.DataDemonDataSet.CurrentAlerts, CInt(GlobalCustomerID))
            ' Coloring must follow the fill because it reads the bound row values.
            ColorRows()

            Me.Cursor = Cursors.Default

        Catch ex As Exception

            ' Reset here on failure too, otherwise the wait cursor set by the tick would stay on.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message(), "Error Populating Current Alerts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Removes every CurrentAlerts row for the current customer. It runs at the start of each
    ''' rebuild and again on a background thread when the form closes; errors are shown in a message
    ''' box rather than thrown.
    ''' </summary>
    Private Sub DeleteCurrentAlarms()

        Try

            ' Each query method opens and disposes its own connection, so the methods share
            ' nothing but the string fields.
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlDeleteCommand As String = "DELETE FROM CurrentAlerts WHERE Customers_CustomerID = @CustomerID"
            Dim MySqlDeleteCommandSql As New MySqlCommand(MySqlDeleteCommand, MySqlDatabaseConnection)
            MySqlDeleteCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlDatabaseConnection.Open()
            MySqlDeleteCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error Deleting Current Alerts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Adds one alert per member whose physical exam date is on or before AlertDate and after
    ''' 2000-01-01. Only active, probationary or career members count, and only those whose
    ''' DisablePhysicalAlert is '0'. CONCAT_WS joins the name parts with two spaces and skips NULL
    ''' parts, so a member with NULL MI and Suffix shows as the last name, two spaces, then the
    ''' first name.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberPhysicals()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' @CustomerID both filters the source rows and is written into Customers_CustomerID,
            ' so every inserted row belongs to the current customer and the later delete and fill
            ' find it.
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Member, ExpirationDate, Customers_CustomerID)" & " SELECT 'Physical Exam needed' AS AlarmDescription, IDNumber AS ID, CONCAT_WS('  ', LastName, FirstName, MI, Suffix) AS Member, PhysicalExpDate AS ExpirationDate, @CustomerID AS Customers_CustomerID FROM MemberInformation" & " WHERE Customers_CustomerID = @CustomerID AND PhysicalExpDate <= @AlertDate" & " AND PhysicalExpDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')" & " AND DisablePhysicalAlert = '0'"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' AlertDate is bound as text that MySQL compares with the date column. Because the
            ' test is <=, an item expiring exactly on the cutoff day is included.
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with member physicals", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same shape as the physicals query, but it reads MaskFitTestExpDate and honors
    ''' DisableMaskFitTestAlert.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberMaskFitTest()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Member, ExpirationDate, Customers_CustomerID)" & " SELECT 'Mask fit test overdue' AS AlarmDescription, IDNumber AS ID, CONCAT_WS('  ', LastName, FirstName, MI, Suffix) AS Member, MaskFitTestExpDate AS ExpirationDate, @CustomerID AS Customers_CustomerID FROM MemberInformation" & " WHERE Customers_CustomerID = @CustomerID AND MaskFitTestExpDate <= @AlertDate" & " AND MaskFitTestExpDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')" & " AND DisableMaskFitTestAlert = '0'"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with member mask fit test", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other member checks, this one also includes INACTIVE members and requires a
    ''' non-empty DriversLicenceNumber. It has no per-member disable flag.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberDL()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Member, ExpirationDate, Customers_CustomerID)" & " SELECT 'Drivers License expired' AS AlarmDescription, IDNumber AS ID, CONCAT_WS('  ', LastName, FirstName, MI, Suffix) AS Member, DriversLicenceExpDate AS ExpirationDate, @CustomerID AS Customers_CustomerID FROM MemberInformation" & " WHERE Customers_CustomerID = @CustomerID AND DriversLicenceExpDate <= @AlertDate" & " AND DriversLicenceExpDate > '2000-01-01' AND DriversLicenceNumber <>''" & " AND (Status ='ACTIVE' OR Status ='INACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with member drivers license", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Limited to active, probationary and career members, with no per-member disable flag; rows
    ''' dated on or before 2000-01-01 are skipped.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberEMS()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Member, ExpirationDate, Customers_CustomerID)" & " SELECT 'EMS expired' AS AlarmDescription, IDNumber AS ID, CONCAT_WS('  ', LastName, FirstName, MI, Suffix) AS Member, EMSExpDate AS ExpirationDate, @CustomerID AS Customers_CustomerID FROM MemberInformation" & " WHERE Customers_CustomerID = @CustomerID AND EMSExpDate  <= @AlertDate" & " AND EMSExpDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with member EMS", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same filters as the EMS query, applied to CPRExpDate.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberCPR()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Member, ExpirationDate, Customers_CustomerID)" & " SELECT 'CPR expired' AS AlarmDescription, IDNumber AS ID, CONCAT_WS('  ', LastName, FirstName, MI, Suffix) AS Member, CPRExpDate AS ExpirationDate, @CustomerID AS Customers_CustomerID FROM MemberInformation" & " WHERE Customers_CustomerID = @CustomerID AND CPRExpDate  <= @AlertDate" & " AND CPRExpDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with member CPR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same filters as the EMS query, applied to FirstAidExpDate.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberFirstAid()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Member, ExpirationDate, Customers_CustomerID)" & " SELECT 'First Aid Expired' AS AlarmDescription, IDNumber AS ID, CONCAT_WS('  ', LastName, FirstName, MI, Suffix) AS Member, FirstAidExpDate AS ExpirationDate, @CustomerID AS Customers_CustomerID FROM MemberInformation" & " WHERE Customers_CustomerID = @CustomerID AND FirstAidExpDate  <= @AlertDate" & " AND FirstAidExpDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with member First Aid", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Equipment alerts fill Location from the inventory's Loacation column instead of Member, and
    ''' the pack number becomes the ID. There is no status filter, so every pack of this customer
    ''' past the cutoff is listed.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberScbaPack()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Location, ExpirationDate, Customers_CustomerID)" & " SELECT 'SCBA Pack has past retire date' AS AlarmDescription, PackNumber AS ID, Loacation, ScheduledRetireDate AS ExpirationDate, @CustomerID AS Customers_CustomerID FROM ScbaPackInventory" & " WHERE Customers_CustomerID = @CustomerID AND ScheduledRetireDate  <= @AlertDate" & " AND ScheduledRetireDate > '2000-01-01'"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with SCBA Pack", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same shape as the pack query, but over ScbaCylinderInventory, with the cylinder number as
    ''' ID.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberScbaCylinder()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Location, ExpirationDate, Customers_CustomerID)" & " SELECT 'SCBA Cylinder has past retire date' AS AlarmDescription, CylinderNumber AS ID, Loacation, ScheduledRetireDate AS ExpirationDate, @CustomerID AS Customers_CustomerID FROM ScbaCylinderInventory" & " WHERE Customers_CustomerID = @CustomerID AND ScheduledRetireDate  <= @AlertDate" & " AND ScheduledRetireDate > '2000-01-01'"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with SCBA Cylinder", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' This reads the same cylinder table again on HydroDueDate, so one cylinder can produce both a
    ''' retire alert and a hydro alert in the same run.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberScbaCylinderHydro()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Location, ExpirationDate, Customers_CustomerID)" & " SELECT 'SCBA Cylinder has past hydro date' AS AlarmDescription, CylinderNumber AS ID, Loacation, HydroDueDate AS ExpirationDate, @CustomerID AS Customers_CustomerID FROM ScbaCylinderInventory" & " WHERE Customers_CustomerID = @CustomerID And HydroDueDate <= @AlertDate" & " AND HydroDueDate > '2000-01-01'"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with SCBA Cylinder Hydro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same shape as the pack query, but over ScbaMaskInventory, with the mask number as ID.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberScbaMask()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Location, ExpirationDate, Customers_CustomerID)" & " SELECT 'SCBA Mask has past retire date' AS AlarmDescription, MaskNumber AS ID, Loacation, ScheduledRetireDate AS ExpirationDate " & ", @CustomerID AS Customers_CustomerID FROM ScbaMaskInventory" & " WHERE Customers_CustomerID = @CustomerID AND ScheduledRetireDate  <= @AlertDate" & " AND ScheduledRetireDate > '2000-01-01'"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with SCBA Mask", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The description is built from the qualification name, so each lapsed qualification gets its
    ''' own row; a member with two of them appears twice. The customer filter is applied to
    ''' MemberQualifications, and the join matches on MemberID.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberQualifiedToOperate()

        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Member, ExpirationDate, Customers_CustomerID)" & " SELECT  CONCAT(MemberQualifications.QualifiedToOperate, ' requalification date has past') AS AlarmDescription, MemberInformation.IDNumber AS ID, CONCAT_WS('  ', MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI," & " MemberInformation.Suffix) AS Member, MemberQualifications.ExpirationDate AS ExpirationDate, @CustomerID AS Customers_CustomerID" & " FROM MemberInformation" & " INNER JOIN MemberQualifications ON MemberInformation.MemberID = MemberQualifications.MemberInformation_MemberID" & " WHERE MemberQualifications.Customers_CustomerID = @CustomerID" & " AND MemberQualifications.ExpirationDate <= @AlertDate AND MemberQualifications.ExpirationDate > '2000-01-01'" & " AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with member qualifications", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Covers non-personal inventory, where PersonalInventory is '0'. Each item is joined to its
    ''' location by casting the location ID to CHAR, so the match is a string comparison with
    ''' Inventory's location field. Items without a location name, or with DisableAlarm set, are
    ''' left out.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithEquipmentInventoryExpiration()
        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Location, ExpirationDate, Customers_CustomerID)" & " SELECT  CONCAT(Inventory.InventoryItem, ' has past expiration date') AS AlarmDescription, Inventory.InventoryNumber AS ID, EquipmentLocations.EquipmentLocation AS Location," & " Inventory.ExpirationDate AS ExpirationDate, @CustomerID AS Customers_CustomerID FROM Inventory" & " INNER JOIN EquipmentLocations ON Inventory.EquipmentLocation_LocationID = CAST(EquipmentLocations.EquipmentLocationsID AS CHAR(255))" & " WHERE Inventory.Customers_CustomerID = @CustomerID AND Inventory.ExpirationDate  <= @AlertDate" & " AND Inventory.ExpirationDate > '2000-01-01' AND Inventory.PersonalInventory = '0'" & "AND EquipmentLocations.EquipmentLocation IS NOT NULL" & " AND Inventory.DisableAlarm = '0'"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with expired equipment inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Covers personal inventory, where PersonalInventory is '1', reported against the member who
    ''' holds the item: the member's IDNumber becomes the ID and the joined name fills Member. There
    ''' is no member status filter here.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberInventoryExpiration()
        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, ID, Member, ExpirationDate, Customers_CustomerID)" & " SELECT   CONCAT(Inventory.InventoryItem, ' has past expiration date') AS AlarmDescription, MemberInformation.IDNumber AS ID," & " CONCAT_WS('  ', MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI, MemberInformation.Suffix) AS Member, Inventory.ExpirationDate AS ExpirationDate, @CustomerID AS Customers_CustomerID" & " FROM Inventory" & " INNER JOIN MemberInformation ON CAST(Inventory.MemberInformation_MemberID AS CHAR(255)) = MemberInformation.MemberID" & " WHERE Inventory.Customers_CustomerID = @CustomerID AND Inventory.ExpirationDate  <= @AlertDate" & " AND Inventory.ExpirationDate > '2000-01-01' AND Inventory.PersonalInventory = '1'" & " AND Inventory.DisableAlarm = '0'"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with expired member inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Lists scheduled maintenance dated on or before AlertDate that is not done. A NULL
    ''' CompletedDate, or one before 2000-01-01, counts as not done. No ID column is written, and
    ''' ScheduledDate has no 2000-01-01 lower bound.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithApparatusSchedMaint()
        Try
            Dim MySqlDatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim MySqlInsertCommand As String = "INSERT INTO CurrentAlerts (AlarmDescription, Location, ExpirationDate, Customers_CustomerID)" & " SELECT  CONCAT('Scheduled ', ApparatusMaint.MaintItem, ' is past due') AS AlarmDescription, Apparatus.ApparatusName AS Location," & " ApparatusMaint.ScheduledDate AS ExpirationDate , @CustomerID AS Customers_CustomerID FROM  ApparatusMaint INNER JOIN Apparatus ON" & " ApparatusMaint.Apparatus_ApparatusID = CAST(Apparatus.ApparatusID AS CHAR(255))" & " WHERE  ApparatusMaint.Customers_CustomerID = @CustomerID AND ApparatusMaint.ScheduledDate  <= @AlertDate" & " AND  (ApparatusMaint.CompletedDate  Is Null OR ApparatusMaint.CompletedDate < '2000-01-01')"
            Dim MySqlInsertCommandSql As New MySqlCommand(MySqlInsertCommand, MySqlDatabaseConnection)
            MySqlInsertCommandSql.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlInsertCommandSql.Parameters.AddWithValue("@AlertDate", AlertDate)
            MySqlDatabaseConnection.Open()
            MySqlInsertCommandSql.ExecuteNonQuery()
            MySqlDatabaseConnection.Close()
            MySqlDatabaseConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error updating current alarms with apparatus sched maint", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Highlights rows by the expiration date in column 4, the same column shown as a short date on
    ''' load. Rows whose date is DBNull are skipped, and any exception ends the pass silently.
    ''' </summary>
    Private Sub ColorRows()

        Try

            ' Only the date part is kept, so an item expiring today is not greater than Today and
            ' falls to the else branch.
            Dim Today As Date = Now.Date

            For RowIndex As Integer = 0 To CurrentAlarmsDataGridView.RowCount - 1

                If (CurrentAlarmsDataGridView.Rows(RowIndex).Cells(4).Value) IsNot DBNull.Value Then
                    ' Late-bound comparison of the cell value with Today. A future date means the
                    ' item is due within the projection window but has not yet passed; with a
                    ' 30-day window, an item due in ten days is colored yellow.
                    If CurrentAlarmsDataGridView.Rows(RowIndex).Cells(4).Value > Today Then
                        CurrentAlarmsDataGridView.Rows(RowIndex).DefaultCellStyle.BackColor = Color.Yellow
                    Else
                        CurrentAlarmsDataGridView.DefaultCellStyle.BackColor = Color.White
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Row colors are applied by row index, so they are worked out again once a column sort has
    ''' moved the rows.
    ''' </summary>
    Private Sub CurrentAlarmsDataGridView_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentAlarmsDataGridView.Sorted

        ColorRows()

    End Sub


    ''' <summary>
    ''' Records the grid's sort column and order, then opens the report viewer. When no column is
    ''' sorted, SortedColumn is Nothing and reading its Index throws. The empty catch swallows that,
    ''' so both fields keep their previous values.
    ''' </summary>
    Private Sub PicPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicPrint.Click


        Try
            SortColumn = CurrentAlarmsDataGridView.SortedColumn.Index.ToString()
            SortOrder = CurrentAlarmsDataGridView.SortOrder.ToString()

        Catch
        End Try
        ' ShowDialog blocks this form until the viewer is closed.
        frmCurrentAlarmsReportViewer.ShowDialog()

    End Sub

    ''' <summary>
    ''' The border is shown only while the mouse is over the print picture, as a hover cue; the
    ''' leave handler below removes it.
    ''' </summary>
    Private Sub PicPrint_Mouse_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrint.MouseEnter

        PicPrint.BorderStyle = BorderStyle.FixedSingle

    End Sub

    Private Sub PicPrint_Mouse_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicPrint.MouseLeave

        PicPrint.BorderStyle = BorderStyle.None

    End Sub

    ''' <summary>
    ''' Handling DataError stops the grid from showing its default error dialog; instead, the
    ''' pending row edit is rolled back through the binding source.
    ''' </summary>
    Private Sub DataGridView_DataError1(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles CurrentAlarmsDataGridView.DataError

        Try
            'Abort changes made to the row
            Me.CurrentAlertsBindingSource.CancelEdit()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Deletes this customer's alert rows on a background thread so the close is not held up.
    ''' Because it is a background thread, it can be cut short if the process exits first.
    ''' </summary>
    Private Sub frmCurrentAlarms_closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closing

        Try
            Thread2 = New Thread(AddressOf DeleteCurrentAlarms)
            Thread2.IsBackground = True
            Thread2.Start()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Releases the form and its components once it has closed; any error during disposal is
    ''' ignored.
    ''' </summary>
    Private Sub frmCurrentAlarms_closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Try
            Me.Dispose()
        Catch
        End Try

    End Sub

End Class
