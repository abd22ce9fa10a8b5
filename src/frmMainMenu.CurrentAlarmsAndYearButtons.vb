' Counts the current customer's upcoming and overdue expirations, then shows the total on a red or
' green indicator; it also moves the chart year back and forth. QueryCurrentAlarms fixes AlertDate
' and runs each count method in turn, and every count adds to the shared AlertCount field. The
' physicals count assigns to AlertCount instead of adding, so it must stay first. CountAlarms
' reads the finished total. The year buttons keep an IncDecYear offset from CurrentDate, which
' SetCurrentYear sets. They rebuild the StartDate, EndDate and ShortYear strings and then reload
' the charts.
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports MailBee.SmtpMail
Imports Microsoft.Reporting.WinForms

Partial Public Class frmMainMenu
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter


#Region "Menu Alarms Query and Delete"

    ''QUERY FOR CURRENT ALARMS'

    Public Sub QueryCurrentAlarms()

        ' Each count method catches and reports its own errors, so this bare Catch mostly covers
        ' the date step and the control updates, and it only resets the cursor.
        Try

            ' AlertDate is the cutoff for every count below, as yyyy-MM-dd text. If
            ' CurrentAlarmsProjection is 30, anything due on or before the date 30 days from now
            ' is counted.
            AlertDate = (Now.AddDays(CurrentAlarmsProjection)).ToString("yyyy-MM-dd")

            ' The physicals count overwrites this value anyway, but zeroing it here keeps a stale
            ' total from showing if that first query fails.
            AlertCount = 0 'zero current alarm count



            ' This must run first because it assigns AlertCount with = rather than +=. Moved
            ' later, it would throw away the counts added before it.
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

            ' This runs only after all fourteen counts have added to AlertCount, so the indicator
            ' shows the full total.
            CountAlarms()

            ' Enabling both pictures lets their click handlers open the alert list, whichever one
            ' CountAlarms makes visible.
            PicCurrentAlarmsGreen.Enabled = True
            PicCurrentAlarmsRed.Enabled = True

            ' Reached only when no exception escaped. The Catch below resets the cursor the same
            ' way.
            Me.Cursor = Cursors.Default

        Catch

            Me.Cursor = Cursors.Default

        End Try

    End Sub


    ''DELETE CURRENT ALARMS'

    Private Sub DeleteCurrentAlarms()

        Try

            ' Deletes every CurrentAlerts row for GlobalCustomerID in one statement. The customer
            ' ID is passed as a parameter rather than joined into the SQL text.
            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "DELETE FROM CurrentAlerts WHERE Customers_CustomerID = @CustomerID"
            Dim command As MySqlCommand = New MySqlCommand(strCurrentAlarms, MySqlConnection)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            MySqlConnection.Open()
            command.ExecuteNonQuery()
            MySqlConnection.Close()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Deleting Current Alerts", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "Menu Current Alarms Update"

    ''' <summary>
    ''' Counts members of this customer whose physical expires on or before AlertDate. Only ACTIVE,
    ''' PROBATIONARY and CAREER members count, and only if their physical alert is not disabled.
    ''' Dates on or before 2000-01-01 are left out, which treats them as not set.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberPhysicals()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND PhysicalExpDate <= @AlertDate AND PhysicalExpDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER') AND DisablePhysicalAlert = '0'"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            ' ExecuteScalar returns the COUNT as an Object, and VB converts it when storing. This
            ' assignment sets the starting total that the later methods add to.
            AlertCount = Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with member physicals", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Same filter as the physicals count, applied to the mask fit test date and its own disable
    ''' flag.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberMaskFitTest()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND MaskFitTestExpDate <= @AlertDate AND MaskFitTestExpDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER') AND DisableMaskFitTestAlert = '0'"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            ' Adding to the Object result relies on VB's late-bound arithmetic. If this query
            ' fails, the message box shows and AlertCount keeps the sum from earlier methods.
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with member mask fit test", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other member counts, this one also includes INACTIVE members, skips members with
    ''' an empty licence number, and has no disable flag.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberDL()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND DriversLicenceExpDate <= @AlertDate AND DriversLicenceExpDate > '2000-01-01' AND DriversLicenceNumber <>'' AND (Status ='ACTIVE' OR Status ='INACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with member drivers license", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' EMS expirations, with the same status and 2000-01-01 filters as the physicals count but no
    ''' disable flag.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberEMS()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND EMSExpDate  <= @AlertDate AND EMSExpDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with member EMS", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' CPR expirations, filtered the same way as EMS.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberCPR()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND CPRExpDate  <= @AlertDate AND CPRExpDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with member CPR", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' First aid expirations, filtered the same way as EMS.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberFirstAid()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND FirstAidExpDate  <= @AlertDate AND FirstAidExpDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with member First Aid", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Packs have no member status filter, so every pack of this customer with a retire date in the
    ''' window counts.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberScbaPack()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM ScbaPackInventory WHERE Customers_CustomerID = @CustomerID AND ScheduledRetireDate  <= @AlertDate AND ScheduledRetireDate > '2000-01-01'"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with SCBA Pack", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Cylinders due for scheduled retirement, with the same date bounds as the packs.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberScbaCylinder()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM ScbaCylinderInventory WHERE Customers_CustomerID = @CustomerID AND ScheduledRetireDate  <= @AlertDate AND ScheduledRetireDate > '2000-01-01'"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with SCBA Cylinder", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Reads the same cylinder table as the method above but a different column. A cylinder due for
    ''' both hydro testing and retirement therefore adds two to the total.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberScbaCylinderHydro()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM ScbaCylinderInventory WHERE Customers_CustomerID = @CustomerID And HydroDueDate <= @AlertDate AND HydroDueDate > '2000-01-01'"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with SCBA Cylinder Hydro", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Masks due for scheduled retirement, with the same date bounds as packs and cylinders.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberScbaMask()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM ScbaMaskInventory WHERE Customers_CustomerID = @CustomerID AND ScheduledRetireDate  <= @AlertDate AND ScheduledRetireDate > '2000-01-01'"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with SCBA Mask", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Each matching qualification row counts, so a member with three expiring qualifications adds
    ''' three. The customer filter is on MemberQualifications, and the member status comes through
    ''' the join.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberQualifiedToOperate()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM MemberInformation INNER JOIN MemberQualifications ON MemberInformation.MemberID = MemberQualifications.MemberInformation_MemberID WHERE MemberQualifications.Customers_CustomerID = @CustomerID AND MemberQualifications.ExpirationDate <= @AlertDate AND MemberQualifications.ExpirationDate > '2000-01-01' AND (Status ='ACTIVE' OR Status ='PROBATIONARY' OR Status ='CAREER')"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with member qualifications", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Counts non-personal items (PersonalInventory '0') whose alarm is not disabled. The inner
    ''' join matches the location ID cast to text, so items with no matching named location are not
    ''' counted.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithEquipmentInventoryExpiration()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM Inventory INNER JOIN EquipmentLocations ON Inventory.EquipmentLocation_LocationID = CAST(EquipmentLocations.EquipmentLocationsID AS CHAR(255)) WHERE Inventory.Customers_CustomerID = @CustomerID AND Inventory.ExpirationDate  <= @AlertDate AND Inventory.ExpirationDate > '2000-01-01' AND Inventory.PersonalInventory = '0'AND EquipmentLocations.EquipmentLocation IS NOT NULL AND Inventory.DisableAlarm = '0'"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with expired equipment inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Counts personal items (PersonalInventory '1'), joined to their member by casting the member
    ''' ID to text. Unlike the member certification counts, there is no member status filter.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithMemberInventoryExpiration()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM Inventory INNER JOIN MemberInformation ON CAST(Inventory.MemberInformation_MemberID AS CHAR(255)) = MemberInformation.MemberID WHERE Inventory.Customers_CustomerID = @CustomerID AND Inventory.ExpirationDate  <= @AlertDate AND Inventory.ExpirationDate > '2000-01-01' AND Inventory.PersonalInventory = '1' AND Inventory.DisableAlarm = '0'"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with expired member inventory", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Counts maintenance on or before AlertDate that is not completed, meaning CompletedDate is
    ''' null or before 2000-01-01. There is no lower bound on ScheduledDate, so overdue tasks keep
    ''' counting until they are completed.
    ''' </summary>
    Private Sub UpdateCurrentAlarmsWithApparatusSchedMaint()

        Try

            Dim MySqlConnection As New MySql.Data.MySqlClient.MySqlConnection(MySqlDatabaseConnectionString)
            Dim strCurrentAlarms As String = "SELECT Count(*) FROM  ApparatusMaint INNER JOIN Apparatus ON ApparatusMaint.Apparatus_ApparatusID = CAST(Apparatus.ApparatusID AS CHAR(255)) WHERE  ApparatusMaint.Customers_CustomerID = @CustomerID AND ApparatusMaint.ScheduledDate  <= @AlertDate AND  (ApparatusMaint.CompletedDate  Is Null OR ApparatusMaint.CompletedDate < '2000-01-01')"
            Dim Command As New MySqlCommand(strCurrentAlarms, MySqlConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@AlertDate", AlertDate)

            MySqlConnection.Open()
            AlertCount += Command.ExecuteScalar()
            MySqlConnection.Close()
            Command.Dispose()
            MySqlConnection.Dispose()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating current alarms with apparatus sched maint", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


#End Region

#Region "Menu Count Alarms"

    ''' <summary>
    ''' Chooses the indicator from the total built by QueryCurrentAlarms. For example, a total of 3
    ''' shows the red picture with the label "Current Alerts (3)", while 0 shows the green picture.
    ''' </summary>
    Private Sub CountAlarms()

        Try

            If AlertCount > 0 Then

                PicCurrentAlarmsRed.Visible = True
                PicCurrentAlarmsGreen.Visible = False

                lblCurrentAlarms.Text = "Current Alerts (" & AlertCount & ")"

                ' Repaints the form right away, so the swap shows even while the calling code is
                ' still running.
                Me.Refresh()

            Else

                PicCurrentAlarmsRed.Visible = False
                PicCurrentAlarmsGreen.Visible = True

                Me.Refresh()

            End If

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Counting Alarms", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Both indicator pictures open the same alert list as a modal dialog, so this call blocks
    ''' until that dialog closes.
    ''' </summary>
    Private Sub PicCurrentAlarms_Click(sender As Object, e As EventArgs) Handles PicCurrentAlarmsRed.Click
        frmCurrentAlerts.ShowDialog()

    End Sub

    Private Sub PicCurrentAlarmsGreen_Click(sender As Object, e As EventArgs) Handles PicCurrentAlarmsGreen.Click
        frmCurrentAlerts.ShowDialog()

    End Sub

#End Region

#Region "Button Functions"


    ''' <summary>
    ''' Resets the selected year to today's year and builds the text bounds that the charts use. For
    ''' year Y, StartDate is "Y-01-01 00:00:00" and EndDate is "Y-12-31 23:59:59". ShortYear is the
    ''' two-digit year plus "%", the SQL LIKE wildcard.
    ''' </summary>
    Private Sub SetCurrentYear()

        Try

            ' Only the date part is kept, so later comparisons with SelectedDate measure whole
            ' days from midnight.
            CurrentDate = DateAndTime.Now.Date

            SelectedDate = CurrentDate
            CurrentYear = CurrentDate.ToString("yyyy")
            TwoYear = CurrentDate.ToString("yy")

            ShortYear = CurrentDate.ToString("yy") + "%"

            StartDate = CurrentYear & "-01-01 00:00:00"
            EndDate = CurrentYear & "-12-31 23:59:59"

            SelectedYear = CurrentYear
            lblIncidentYear.Text = CurrentYear

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading current year", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


    ''PREVIOUS YEAR BUTTON

    Private Sub PreviousYearButton_Click(sender As Object, e As EventArgs) Handles PreviousYearButton.Click

        Try

            ' IncDecYear counts years relative to CurrentDate. The new date is always worked out
            ' from CurrentDate, not stepped from SelectedDate, so an offset of -2 always means two
            ' years before today.
            IncDecYear -= 1
            SelectedDate = CurrentDate.AddYears(IncDecYear)

            SelectedYear = SelectedDate.ToString("yyyy")
            TwoYear = SelectedDate.ToString("yy")

            ShortYear = SelectedDate.ToString("yy") + "%"

            ' These strings cover the whole selected year down to the last second, so the chart
            ' queries can use them as inclusive bounds.
            StartDate = SelectedYear & "-01-01 00:00:00"
            EndDate = SelectedYear & "-12-31 23:59:59"

            lblIncidentYear.Text = SelectedYear

            ' This must come after the globals above are updated, because the charts are rebuilt
            ' for whatever year they hold. Any exception in this handler is swallowed without a
            ' message.
            LoadCharts()

        Catch

        End Try

    End Sub

    ''NEXT YEAR BUTTON

    Private Sub NextYearButton_Click(sender As Object, e As EventArgs) Handles NextYearButton.Click

        Try

            ' Stops navigation past the current year. At offset -1, SelectedDate is earlier than
            ' CurrentDate, so one click brings the offset back to 0. After that the dates are
            ' equal and further clicks do nothing.
            If SelectedDate < CurrentDate Then

                IncDecYear += 1
                ' As with the previous-year button, the date is rebuilt from CurrentDate and the
                ' offset, so it lands back on the same day as CurrentDate in the new year.
                SelectedDate = CurrentDate.AddYears(IncDecYear)

                SelectedYear = SelectedDate.ToString("yyyy")
                TwoYear = SelectedDate.ToString("yy")

                ShortYear = SelectedDate.ToString("yy") + "%"

                StartDate = SelectedYear & "-01-01 00:00:00"
                EndDate = SelectedYear & "-12-31 23:59:59"

                lblIncidentYear.Text = SelectedYear

                ' Reloads the charts for the new year only when the guard let the year change.
                LoadCharts()

            End If

        Catch

        End Try

    End Sub

    ''MANUAL REFRESH BUTTON

    Private Sub RefreshChartsButton_Click(sender As Object, e As EventArgs) Handles RefreshChartsButton.Click

        ' Reloads the charts using the current StartDate and EndDate, then the yearly totals. It
        ' does not change the selected year.
        LoadCharts()

        LoadChartsYearlyTotal()

    End Sub

#End Region


End Class
