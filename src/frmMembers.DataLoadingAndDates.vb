' Loads the members form's data and keeps its date pickers readable. Two one-shot timers split
' startup: LoadTimer fills and filters the member table and then enables or disables the inputs,
' while LoadTimer1 reads this machine's RFID setting and fills the lookup combo boxes from MySQL,
' with each query scoped by GlobalCustomerID. Selecting a grid row sets GlobalMemberID, reformats
' the dates, starts the photo load on a background thread and loads only the selected tab's table,
' and changing tabs reloads that tab. Date pickers show a blank custom format unless their bound
' text holds a year above 1901, and their Enter and delete handlers switch between the blank
' format and MM/dd/yyyy.
Imports System.Threading
Imports System.IO
Imports MailBee
Imports MailBee.SmtpMail
Imports MailBee.Mime
Imports MailBee.ImapMail
Imports MailBee.Pop3Mail

Partial Public Class frmMembers
    Inherits Form

    Private Sub LoadTimer_Tick(sender As Object, e As EventArgs) Handles LoadTimer.Tick
        Try
            ' Disabling the timer first makes this tick run once, and because the timer is already
            ' off, an error later in the body cannot cause a repeat.
            LoadTimer.Enabled = False

            ' Fills the member rows for the current customer; FilterMemberList below sets the
            ' binding source filter and fills the same table again.
            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, GlobalCustomerID)
            tblEmployeeInformationDataGridView.Focus()

            txtIDNumber.ReadOnly = True


            'Filter current members only

            FilterMemberList()

            ' Runs after the fill and the filter, so it reads the bound text boxes of the row that
            ' is current by then.
            FormatDates()

            ' The row count is read after filtering, so the inputs are enabled only when the
            ' filtered grid shows at least one member and are disabled when it shows none.
            If tblEmployeeInformationDataGridView.Rows.Count >= 1 Then

                ' Me.Controls holds only the form's direct children, so inputs placed inside
                ' panels or tab pages are not touched by either loop.
                For Each c As Control In Me.Controls
                    If TypeOf c Is ComboBox Then
                        CType(c, ComboBox).Enabled = True
                    End If
                    If TypeOf c Is TextBox Then
                        CType(c, TextBox).Enabled = True
                    End If
                    If TypeOf c Is DateTimePicker Then
                        CType(c, DateTimePicker).Enabled = True
                    End If
                    If TypeOf c Is NumericUpDown Then
                        CType(c, NumericUpDown).Enabled = True
                    End If
                Next
            Else

                For Each c As Control In Me.Controls
                    If TypeOf c Is ComboBox Then
                        CType(c, ComboBox).Enabled = False
                    End If
                    If TypeOf c Is TextBox Then
                        CType(c, TextBox).Enabled = False
                    End If
                    If TypeOf c Is DateTimePicker Then
                        CType(c, DateTimePicker).Enabled = False
                    End If
                    If TypeOf c Is NumericUpDown Then
                        CType(c, NumericUpDown).Enabled = False
                    End If
                Next
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    Private Sub LoadTimer1_Tick(sender As Object, e As EventArgs) Handles LoadTimer1.Tick

        Try
            ' Like LoadTimer, this runs once, because the timer is turned off before any lookup
            ' runs.
            LoadTimer1.Enabled = False

            ' Each loader catches and reports its own errors, so a failure in one of them still
            ' lets the later ones run.
            LoadRFIDReaderInstalled()
            DatabaseConnection_StationNames()
            DatabaseConnection_Streets()
            DatabaseConnection_Towns_ZipCodes()
            DatabaseConnection_Rank()
            DatabaseConnection_HazMat()
            ' This line is reached only when no exception escapes the calls above; otherwise the
            ' catch below resets the cursor.
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Reapplying the filter also refills the member table from the database.
    ''' </summary>
    Private Sub CurrentMembersOnlyCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles CurrentMembersOnlyCheckBox.CheckedChanged
        'Filter current members only
        FilterMemberList()

    End Sub

    Private Sub FilterMemberList()

        ' Any error from setting the filter or filling the table is swallowed here, so callers get
        ' no message.
        Try
            If CurrentMembersOnlyCheckBox.Checked = True Then
                ' The filter keeps eight status values; rows with any other status, or with a null
                ' status, are hidden from the grid.
                MemberInformationBindingSource.Filter = "[Status] = 'Active' OR [Status] = 'Inactive' OR [Status] = 'Probationary' OR [Status] = 'Social'  OR [Status] = 'Career' OR [Status] = 'Mutual Aid' OR [Status] = 'Support Staff' OR [Status] = 'Associate'"
                ' The table is refilled after the filter is set, in both branches, so the grid
                ' shows fresh rows under the new filter.
                MemberInformationTableAdapter.Fill(DataDemonDataSet.MemberInformation, GlobalCustomerID) 'Load MembersInformation Table
            Else
                ' An empty filter string removes filtering and shows every member of the customer.
                MemberInformationBindingSource.Filter = String.Empty
                MemberInformationTableAdapter.Fill(DataDemonDataSet.MemberInformation, GlobalCustomerID)
            End If

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' The member is read from the bound MemberIDTextBox rather than from the grid row, so this
    ''' depends on the binding having already moved to the new row.
    ''' </summary>
    Private Sub TblEmployeeInformationDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles tblEmployeeInformationDataGridView.SelectionChanged
        Try
            Me.Cursor = Cursors.WaitCursor
            txtIDNumber.ReadOnly = True

            ' A blank or non-numeric ID, as with an empty grid, skips every load and leaves
            ' GlobalMemberID unchanged.
            If IsNumeric(MemberIDTextBox.Text) Then
                GlobalMemberID = MemberIDTextBox.Text

                FormatDates()

                'Load Photo
                Try
                    ' The photo lookup is started on a separate thread, which hands it to the form's
                    ' thread. IsBackground lets the application exit without waiting for it.
                    Thread5 = New Thread(AddressOf LoadPhoto)
                    Thread5.IsBackground = True
                    Thread5.Start()
                Catch

                End Try

                ' Only the selected tab's table is filled here; the other tabs load when the tab
                ' control's selection changes.
                LoadTabData()

            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Filter Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub MemberTabControl_SelectionChanged(sender As Object, e As EventArgs) Handles MemberTabControl.SelectedIndexChanged
        LoadTabData()
    End Sub
    ''' <summary>
    ''' Fills only the table behind the selected tab, so switching members does not refetch every
    ''' tab. Indexes 0 and 8 load nothing here.
    ''' </summary>
    Private Sub LoadTabData()
        Try
            ' The ID is read again here because the tab-change handler calls this method without
            ' going through the grid handler.
            GlobalMemberID = MemberIDTextBox.Text

            Dim intselectedIndex As Integer = MemberTabControl.SelectedIndex

            'Inventory List
            If intselectedIndex = 1 Then
                ' Inventory receives GlobalMemberID without CInt. The other fills convert it,
                ' throw on a non-numeric ID, and the catch below reports that as a tab selection
                ' error.
                Me.InventoryTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalMemberID)
            End If

            'Training List
            If intselectedIndex = 2 Then
                Me.TrainingTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.Training, CInt(GlobalCustomerID), CInt(GlobalMemberID))
            End If

            'PHYSICAL List
            If intselectedIndex = 3 Then
                Me.PhysicalsTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.Physicals, CInt(GlobalCustomerID), CInt(GlobalMemberID))

                DatabaseConnection_LastPhysical()
            End If
            'Mask Fit Test
            If intselectedIndex = 4 Then
                Me.MaskFitTestTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.MaskFitTest, CInt(GlobalCustomerID), CInt(GlobalMemberID))

                DatabaseConnection_LastMaskFitTest()
            End If

            'JOURNAL List
            If intselectedIndex = 5 Then
                Me.JournalTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.Journal, CInt(GlobalCustomerID), CInt(GlobalMemberID))
            End If

            'MemberQualifications
            If intselectedIndex = 6 Then
                Me.MemberQualificationsTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.MemberQualifications, CInt(GlobalCustomerID), CInt(GlobalMemberID))
            End If

            'Driving Hours List
            If intselectedIndex = 7 Then
                Me.DrivingHoursTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.DrivingHours, CInt(GlobalCustomerID), CInt(GlobalMemberID))
            End If

            'Attachments List
            If intselectedIndex = 9 Then

                LoadAttachmentList()

            End If

            ' Resets the WaitCursor that the grid handler sets; when this method is called from a
            ' tab change, this is the only reset.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Tab Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Each date picker pairs with a bound text box. The picker is first blanked with a ten-space
    ''' custom format and switched to MM/dd/yyyy only when the year read from the text is above
    ''' 1901. Each field has its own Try, so an unreadable date blanks just that picker.
    ''' </summary>
    Private Sub FormatDates()

        ' the date of birth
        Try
            DateOfBirth.CustomFormat = "          "
            ' The year is the four characters after the last slash. For "03/15/1985 12:00:00 AM",
            ' LastIndexOf gives 5, Mid starts at 1-based position 7 and returns "1985", so the
            ' date shows. "1/1/1900" yields "1900", which is not above 1901, so the picker stays
            ' blank. Empty text makes CInt("") throw, and the catch leaves the picker blank.
            If CInt(Mid(DateOfBirthTextBox.Text, DateOfBirthTextBox.Text.LastIndexOf("/") + 2, 4)) > 1901 Then
                DateOfBirth.CustomFormat = "MM/dd/yyyy"
            End If
        Catch
        End Try

        Try
            HireDate.CustomFormat = "          "
            If CInt(Mid(HireDateTextBox.Text, HireDateTextBox.Text.LastIndexOf("/") + 2, 4)) > 1901 Then
                HireDate.CustomFormat = "MM/dd/yyyy"
            End If
        Catch
        End Try

        Try
            RetireDate.CustomFormat = "          "
            If CInt(Mid(RetireDateTextBox.Text, RetireDateTextBox.Text.LastIndexOf("/") + 2, 4)) > 1901 Then
                RetireDate.CustomFormat = "MM/dd/yyyy"
            End If
        Catch
        End Try


        Try

            InteriorStartDate.CustomFormat = "          "
            If CInt(Mid(InteriorDutyStartDateTextBox.Text, InteriorDutyStartDateTextBox.Text.LastIndexOf("/") + 2, 4)) > 1901 Then
                InteriorStartDate.CustomFormat = "MM/dd/yyyy"
            End If

        Catch
        End Try

        Try


            InteriorEndDate.CustomFormat = "          "
            If CInt(Mid(InteriorDutyStopDateTextBox.Text, InteriorDutyStopDateTextBox.Text.LastIndexOf("/") + 2, 4)) > 1901 Then
                InteriorEndDate.CustomFormat = "MM/dd/yyyy"
            End If

        Catch
        End Try

        Try
            EMSExpDate.CustomFormat = "          "
            If CInt(Mid(EMSExpDateTextBox.Text, EMSExpDateTextBox.Text.LastIndexOf("/") + 2, 4)) > 1901 Then
                EMSExpDate.CustomFormat = "MM/dd/yyyy"
            End If
        Catch
        End Try

        Try
            CPRExpDate.CustomFormat = "          "
            If CInt(Mid(CPRExpDateTextBox.Text, CPRExpDateTextBox.Text.LastIndexOf("/") + 2, 4)) > 1901 Then
                CPRExpDate.CustomFormat = "MM/dd/yyyy"
            End If
        Catch
        End Try

        Try


            FirstAidExpDate.CustomFormat = "          "
            If CInt(Mid(FirstAidExpDateTextBox.Text, FirstAidExpDateTextBox.Text.LastIndexOf("/") + 2, 4)) > 1901 Then
                FirstAidExpDate.CustomFormat = "MM/dd/yyyy"
            End If
        Catch
        End Try

        Try


            DriversLicenceExpDate.CustomFormat = "          "
            If CInt(Mid(DriversLicenceExpDateTextBox.Text, DriversLicenceExpDateTextBox.Text.LastIndexOf("/") + 2, 4)) > 1901 Then
                DriversLicenceExpDate.CustomFormat = "MM/dd/yyyy"
            End If
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' The handlers named _ValueChanged are wired to Enter, so focusing a blanked picker reveals
    ''' its date in MM/dd/yyyy before the user edits it.
    ''' </summary>
    Private Sub RetireDate_ValueChanged(sender As Object, e As EventArgs) Handles RetireDate.Enter
        RetireDate.CustomFormat = "MM/dd/yyyy"
    End Sub

    Private Sub DateOfBirth_ValueChanged(sender As Object, e As EventArgs) Handles DateOfBirth.Enter
        DateOfBirth.CustomFormat = "MM/dd/yyyy"
    End Sub

    Private Sub HireDate_ValueChanged(sender As Object, e As EventArgs) Handles HireDate.Enter
        HireDate.CustomFormat = "MM/dd/yyyy"

    End Sub

    Private Sub LastPhysicalDate_ValueChanged(sender As Object, e As EventArgs) Handles InteriorStartDate.Enter
        InteriorStartDate.CustomFormat = "MM/dd/yyyy"
    End Sub

    Private Sub InteriorEndDate_ValueChanged(sender As Object, e As EventArgs) Handles InteriorEndDate.Enter
        InteriorEndDate.CustomFormat = "MM/dd/yyyy"

    End Sub

    Private Sub LastMaskFitTestDate_ValueChanged(sender As Object, e As EventArgs)
        LastMaskFitTestDate2.CustomFormat = "MM/dd/yyyy"
    End Sub

    Private Sub EMSExpDate_ValueChanged(sender As Object, e As EventArgs) Handles EMSExpDate.Enter
        EMSExpDate.CustomFormat = "MM/dd/yyyy"
    End Sub

    Private Sub CPRExpDate_ValueChanged(sender As Object, e As EventArgs) Handles CPRExpDate.Enter
        CPRExpDate.CustomFormat = "MM/dd/yyyy"
    End Sub

    Private Sub FirstAidExpDate_ValueChanged(sender As Object, e As EventArgs) Handles FirstAidExpDate.Enter
        FirstAidExpDate.CustomFormat = "MM/dd/yyyy"
    End Sub

    Private Sub DriversLicenceExpDate_ValueChanged(sender As Object, e As EventArgs) Handles DriversLicenceExpDate.Enter
        DriversLicenceExpDate.CustomFormat = "MM/dd/yyyy"
    End Sub

    ''' <summary>
    ''' Sets the picker to 1/1/1900 and blanks it. The year 1900 is not above FormatDates' 1901
    ''' threshold, so a text box that holds that date keeps the picker blank on the next FormatDates
    ''' pass.
    ''' </summary>
    Private Sub DeleteRetireDate_Click(sender As Object, e As EventArgs) Handles DeleteRetireDate.Click
        Try

            RetireDate.Value = #1/1/1900#
            RetireDate.CustomFormat = "          "

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' This handler is wired to DeleteInteriorStartDate and clears InteriorStartDate.
    ''' </summary>
    Private Sub DeleteLastPhysicalDate_Click(sender As Object, e As EventArgs) Handles DeleteInteriorStartDate.Click
        Try

            InteriorStartDate.Value = #1/1/1900#
            InteriorStartDate.CustomFormat = "          "

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This handler is wired to DeleteInteriorEndDate and clears InteriorEndDate.
    ''' </summary>
    Private Sub DeletePhysicalExpDate_Click(sender As Object, e As EventArgs) Handles DeleteInteriorEndDate.Click
        Try

            InteriorEndDate.Value = #1/1/1900#
            InteriorEndDate.CustomFormat = "          "

        Catch
        End Try
    End Sub

    Private Sub DeleteEMSExpDate_Click(sender As Object, e As EventArgs) Handles DeleteEMSExpDate.Click
        Try

            EMSExpDate.Value = #1/1/1900#
            EMSExpDate.CustomFormat = "          "

        Catch
        End Try
    End Sub

    Private Sub DeleteCPRExpDate_Click(sender As Object, e As EventArgs) Handles DeleteCPRExpDate.Click
        Try

            CPRExpDate.Value = #1/1/1900#
            CPRExpDate.CustomFormat = "          "

        Catch
        End Try
    End Sub

    Private Sub DeleteFirstAidExpDate_Click(sender As Object, e As EventArgs) Handles DeleteFirstAidExpDate.Click
        Try

            FirstAidExpDate.Value = #1/1/1900#
            FirstAidExpDate.CustomFormat = "          "

        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Called off the form's thread, it re-enters itself through Invoke, which blocks the calling
    ''' thread until the copy on the form's thread has picked and set the file.
    ''' </summary>
    Public Sub LoadPhoto()
        ' Picking a member starts this on a thread of its own, which hands it to the form's thread;
        ' a form closed in the meantime has no photo left to show.
        If Me.InvokeRequired Then
            Try
                Me.Invoke(New MethodInvoker(AddressOf LoadPhoto))
            Catch
            End Try
            ' The off-thread call stops here, because the real work has already run inside the
            ' Invoke.
            Exit Sub
        End If
        Try
            ' Mono loads an ImageLocation at once, not at the next paint as .NET does, and refuses a second load while one runs.
            PicMember.WaitOnLoad = True
            Dim fileNameNoPhoto As String = ApplicationPath + "\MaltCross.jpg"
            ' For customer 7 and member 42, this gives pic7_MID42.jpg inside PhotoFilePath. The ID
            ' is taken from MemberIDTextBox1.
            Dim fileNameClientPhoto As String = IO.Path.Combine(PhotoFilePath, "pic" + GlobalCustomerID + "_MID" + MemberIDTextBox1.Text + ".jpg")

            ' If neither the member photo nor MaltCross.jpg exists, ImageLocation is left as it
            ' was, so the previous member's picture stays on screen.
            If System.IO.File.Exists(fileNameClientPhoto) = True Then
                PicMember.ImageLocation = fileNameClientPhoto
            ElseIf System.IO.File.Exists(fileNameNoPhoto) Then
                PicMember.ImageLocation = fileNameNoPhoto
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Member Photo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' The list is cleared first, so a reload does not duplicate entries; if the query returns no
    ''' rows or fails, the combo box stays empty.
    ''' </summary>
    Public Sub DatabaseConnection_Streets()
        Try
            Street_NameComboBox.Items.Clear()

            Dim mysqlCon As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()

            Dim mysqlSelect As String = "SELECT StreetName FROM StreetNameList WHERE Customers_CustomerID = @CustomerID ORDER BY StreetName"

            Dim mysqlCommand As New MySql.Data.MySqlClient.MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            ' CommandBehavior.CloseConnection closes mysqlCon when the reader is closed, so the
            ' later explicit Close finds the connection already closed.
            Dim mysqlReader As MySql.Data.MySqlClient.MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If mysqlReader.HasRows Then

                While mysqlReader.Read()

                    Street_NameComboBox.Items.Add(mysqlReader("StreetName").ToString)

                End While

            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Streets", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Public Sub DatabaseConnection_Towns_ZipCodes()
        Try
            CityComboBox.Items.Clear()
            ZipCodeComboBox.Items.Clear()

            Dim mysqlCon As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()

            ' City and ZipCode are added row by row to two separate lists, so item i in each list
            ' comes from the same row. Because ordering is by city, the zip list follows city
            ' order, and a city with several zip codes appears once per row.
            Dim mysqlSelect As String = "SELECT City, ZipCode  FROM City_ZipCodeList WHERE Customers_CustomerID = @CustomerID ORDER BY City"

            Dim mysqlCommand As New MySql.Data.MySqlClient.MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            Dim mysqlReader As MySql.Data.MySqlClient.MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If mysqlReader.HasRows Then

                While mysqlReader.Read()

                    CityComboBox.Items.Add(mysqlReader("City").ToString)
                    ZipCodeComboBox.Items.Add(mysqlReader("ZipCode").ToString)

                End While

            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Citys and Zipcodes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the state and zip code for the chosen city text. When several rows match, the loop
    ''' overwrites both fields and the last row read wins; when none match, both fields are left
    ''' unchanged.
    ''' </summary>
    Private Sub CityComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CityComboBox.SelectedIndexChanged
        Try
            Dim mysqlCon As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()

            Dim mysqlSelect As String = "SELECT State, ZipCode" _
                                      & " FROM City_ZipCodeList" _
                                      & " WHERE Customers_CustomerID = @CustomerID" _
                                      & " AND City_ZipCodeList.City = @City"

            Dim mysqlCommand As New MySql.Data.MySqlClient.MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            mysqlCommand.Parameters.AddWithValue("@City", CityComboBox.Text)

            Dim mysqlReader As MySql.Data.MySqlClient.MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If mysqlReader.HasRows Then

                While mysqlReader.Read()

                    StateComboBox.Text = mysqlReader("State").ToString
                    ZipCodeComboBox.Text = mysqlReader("ZipCode").ToString

                End While

            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up Zipcodes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same clear, query and fill pattern as the street list, scoped to the current
    ''' customer.
    ''' </summary>
    Public Sub DatabaseConnection_StationNames()

        Try
            StationComboBox.Items.Clear()

            Dim mysqlCon As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()

            Dim mysqlSelect As String = "SELECT StationName FROM StationList WHERE Customers_CustomerID = @CustomerID ORDER BY StationName"

            Dim mysqlCommand As New MySql.Data.MySqlClient.MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            Dim mysqlReader As MySql.Data.MySqlClient.MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If mysqlReader.HasRows Then

                While mysqlReader.Read()

                    StationComboBox.Items.Add(mysqlReader("StationName").ToString)

                End While

            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Station Names", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same pattern; if loading fails, the rank list stays empty after the clear and a
    ''' message names the rank load.
    ''' </summary>
    Public Sub DatabaseConnection_Rank()
        Try
            RankComboBox.Items.Clear()

            Dim mysqlCon As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()

            Dim mysqlSelect As String = "SELECT MemberRank FROM RankList WHERE Customers_CustomerID = @CustomerID ORDER BY MemberRank"

            Dim mysqlCommand As New MySql.Data.MySqlClient.MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            Dim mysqlReader As MySql.Data.MySqlClient.MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If mysqlReader.HasRows Then

                While mysqlReader.Read()

                    RankComboBox.Items.Add(mysqlReader("MemberRank").ToString)

                End While

            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Rank", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same pattern for hazmat levels; an error leaves the list empty and shows its own
    ''' message.
    ''' </summary>
    Public Sub DatabaseConnection_HazMat()
        Try
            HAZ_MAT_LevelComboBox.Items.Clear()

            Dim mysqlCon As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()

            Dim mysqlSelect As String = "SELECT HazMatLevel FROM HazMatLevelList WHERE Customers_CustomerID = @CustomerID ORDER BY HazMatLevel"

            Dim mysqlCommand As New MySql.Data.MySqlClient.MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            Dim mysqlReader As MySql.Data.MySqlClient.MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If mysqlReader.HasRows Then

                While mysqlReader.Read()

                    HAZ_MAT_LevelComboBox.Items.Add(mysqlReader("HazMatLevel").ToString)

                End While

            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Hazmat Levels", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Public Sub LoadRFIDReaderInstalled()
        Try
            ' The flag is reset first, so a machine with no RegisteredComputers row for this
            ' customer counts as having no reader.
            RFIDreaderConnected = False

            Dim mysqlCon As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            mysqlCon.Open()

            Dim mysqlSelect As String = "SELECT RFIDinstalled FROM RegisteredComputers WHERE MachineName = @MachineName AND Customers_CustomerID = @CustomerID"
            Dim mysqlCommand As New MySql.Data.MySqlClient.MySqlCommand(mysqlSelect, mysqlCon)
            mysqlCommand.Parameters.AddWithValue("@MachineName", myMachineName)
            mysqlCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            Dim mysqlReader As MySql.Data.MySqlClient.MySqlDataReader = mysqlCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If mysqlReader.HasRows Then

                While mysqlReader.Read()

                    ' The column value is converted implicitly into the flag, and if several rows
                    ' match, the last one read wins.
                    RFIDreaderConnected = mysqlReader("RFIDinstalled")

                End While

            End If
            mysqlReader.Close()
            mysqlCon.Close()
            mysqlCommand.Dispose()
            mysqlCon.Dispose()
            'Load the reader if RFID = true otherwise hide the RFID UI
            If RFIDreaderConnected = True Then
                ConnectReader()

            Else
                ' The card controls are only hidden in this method and never shown, so when a
                ' reader is registered they keep whatever visibility they already had.
                lblCardNumber.Visible = False
                CardNumberTextBox.Visible = False
                EnroleButton.Visible = False
                DeleteCredentialButton.Visible = False

            End If

        Catch ex As Exception
            ' An exception thrown by ConnectReader also lands here and is shown under the RFID
            ' caption.
            MessageBox.Show(ex.Message, "Error Loading RFID Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
