' Lets the user pick a data source, loads that table's column names from MySQL into a checked
' list, and exports the checked columns of the logged-in customer's rows to a CSV file in My
' Documents. Choosing a source maps its display name to a table name, shows or hides the date
' pickers, and starts a background thread running LoadFields. The Export button starts a second
' background thread running CreateCSV. CreateCSV builds the header and a SELECT statement from the
' checked names, filters by customer ID and, for dated sources, by the picker range, then writes
' one line per row. Both threads read the form fields set on the UI thread and touch controls
' directly.
Imports System.IO
Imports System.Text
Imports MySql.Data.MySqlClient
Imports System.Threading

Public Class frmExportData
    'Declare Initial Variables
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend SelectedTrainingID As String = String.Empty
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Set by CreateCSV to the file it writes, so after an export it holds the last output path.
    ''' </summary>
    Friend ExportFilePath As String = String.Empty
    ''' <summary>
    ''' SelectedDataSource holds the combo box text and SelectedTable the mapped table name. Both
    ''' are written on the UI thread and read later by LoadFields and CreateCSV on their worker
    ''' threads.
    ''' </summary>
    Friend SelectedDataSource As String = String.Empty
    Friend SelectedTable As String = String.Empty
    ''' <summary>
    ''' Starts as the number of checked fields and gets 4 added for the two joined member sources.
    ''' CreateCSV uses it as the number of reader columns to read per row.
    ''' </summary>
    Friend FieldCheckedCount As Integer = 0
    ''' <summary>
    ''' Each click or selection replaces the reference with a new thread, so only the most recent
    ''' thread of each kind is held here.
    ''' </summary>
    Friend Thread1 As Thread
    Friend Thread2 As Thread
    ''' <summary>
    ''' Private lock object used only by LoadFields to serialize field loads.
    ''' </summary>
    Private ReadOnly LoadFieldsLock As New Object

    Private Sub frmExportData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Purpose:  Setup initial form appearance and values
        Try
            ' Turning this off lets LoadFields and CreateCSV set the cursor, fill the list and
            ' read the pickers from their own threads without the cross-thread
            ' InvalidOperationException.
            Control.CheckForIllegalCrossThreadCalls = False
            SelectedFieldsCheckedListBox.Items.Clear()
            lblStartDate.Visible = False
            lblEndDate.Visible = False
            StartDateTimePicker.Visible = False
            EndDateTimePicker.Visible = False

            ' Called after the pickers are hidden, so the values are ready if a dated source is
            ' chosen later.
            SetDefaultDates()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SetDefaultDates()
        'Purpose:  Set the starting/earliest date value and ending/latest date value for Start/End Date Time Picker
        '************************************************************************************************************
        Dim CurrentDate As Date
        Dim StartDate As Date
        Dim EndDate As Date
        Try
            'Get Date Values
            CurrentDate = Now.Date
            ' The default range runs from the first to the last day of the current year, taken
            ' from the local clock.
            StartDate = New Date(CurrentDate.Year, 1, 1)
            EndDate = New Date(CurrentDate.Year, 12, 31)

            'Set Default Dates
            StartDateTimePicker.Value = StartDate
            EndDateTimePicker.Value = EndDate
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub SelectedTableComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SelectedTableComboBox.SelectedIndexChanged
        'Purpose:  Initiate procedure to load list of fields under selected report name
        '******************************************************************************
        Try
            'Clear Lists
            SelectedFieldsCheckedListBox.Items.Clear()

            'Set Data Table & Hide Date Selection
            SelectedDataSource = SelectedTableComboBox.Text
            ' Reset first, so combo text that matches none of the names below leaves it empty and
            ' the method exits before starting a load.
            SelectedTable = ""
            ' Each display name maps to one table. Sources with a date column show the pickers,
            ' and undated ones hide them. CreateCSV later reads that visibility to choose between
            ' a dated and an undated query.
            If SelectedDataSource = "Incidents" Then
                SelectedTable = "Incidents"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "Incident Attendance" Then
                SelectedTable = "IncidentAttendance"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "Events" Then
                ' The display name and the table name differ here: "Events" reads the Attendance
                ' table, while "Event Attendance" reads AttendanceLink.
                SelectedTable = "Attendance"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "Event Attendance" Then
                SelectedTable = "AttendanceLink"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "Education" Then
                SelectedTable = "Training"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            ' Hiding the pickers makes CreateCSV take the undated branch, which filters by
            ' customer ID only.
            If SelectedDataSource = "Members" Then
                SelectedTable = "MemberInformation"
                lblStartDate.Visible = False
                lblEndDate.Visible = False
                StartDateTimePicker.Visible = False
                EndDateTimePicker.Visible = False
            End If

            If SelectedDataSource = "Apparatus" Then
                SelectedTable = "Apparatus"
                lblStartDate.Visible = False
                lblEndDate.Visible = False
                StartDateTimePicker.Visible = False
                EndDateTimePicker.Visible = False
            End If

            If SelectedDataSource = "Apparatus Maintenance" Then
                SelectedTable = "ApparatusMaint"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "Equipment Inventory" Then
                SelectedTable = "Inventory"
                lblStartDate.Visible = False
                lblEndDate.Visible = False
                StartDateTimePicker.Visible = False
                EndDateTimePicker.Visible = False
            End If

            If SelectedDataSource = "Equipment Maintenance" Then
                SelectedTable = "EquipmentMaint"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "SCBA Packs" Then
                SelectedTable = "ScbaPackInventory"
                lblStartDate.Visible = False
                lblEndDate.Visible = False
                StartDateTimePicker.Visible = False
                EndDateTimePicker.Visible = False
            End If

            If SelectedDataSource = "SCBA Pack Maintenance" Then
                SelectedTable = "ScbaPackMaint"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "SCBA Cylinders" Then
                SelectedTable = "ScbaCylinderInventory"
                lblStartDate.Visible = False
                lblEndDate.Visible = False
                StartDateTimePicker.Visible = False
                EndDateTimePicker.Visible = False
            End If

            If SelectedDataSource = "SCBA Cylinder Maintenance" Then
                SelectedTable = "ScbaCylinderMaint"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "SCBA Masks" Then
                SelectedTable = "ScbaMaskInventory"
                lblStartDate.Visible = False
                lblEndDate.Visible = False
                StartDateTimePicker.Visible = False
                EndDateTimePicker.Visible = False
            End If

            If SelectedDataSource = "SCBA Mask Maintenance" Then
                SelectedTable = "ScbaMaskMaint"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "SCBA Batteries" Then
                SelectedTable = "ScbaBatteryInventory"
                lblStartDate.Visible = False
                lblEndDate.Visible = False
                StartDateTimePicker.Visible = False
                EndDateTimePicker.Visible = False
            End If

            If SelectedDataSource = "SCBA Battery Maintenance" Then
                SelectedTable = "ScbaBatteryMaint"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "Member Physicals" Then
                SelectedTable = "Physicals"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            If SelectedDataSource = "Member Mask Fit Test" Then
                SelectedTable = "MaskFitTest"
                lblStartDate.Visible = True
                lblEndDate.Visible = True
                StartDateTimePicker.Visible = True
                EndDateTimePicker.Visible = True
            End If

            ' No matching source means there are no fields to load, so the list stays empty after
            ' the clear above.
            If SelectedTable = "" Then Exit Sub
            Thread1 = New Thread(AddressOf LoadFields)
            ' Background threads do not keep the process alive, so closing the application does
            ' not wait for a pending load.
            Thread1.IsBackground = True
            Thread1.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LoadFields()
        'Purpose:  Load list of fields under selected report name
        '********************************************************
        ' Only one load runs at a time, so loads started by quick source changes do not fill the
        ' list together.
        SyncLock LoadFieldsLock
        ' Anything that fails inside the lock ends in the catch below, so the cursor is reset and
        ' the lock is released when End SyncLock is reached.
        Try
            'Set Cursor
            Cursor = Cursors.WaitCursor

            'Clear Box
            SelectedFieldsCheckedListBox.Items.Clear()

            ' Opens a fresh connection for each load, because this runs on its own thread and
            ' shares no connection with CreateCSV.
            Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()

            'Set SQL
            Dim SQL As String = "Select column_name from information_schema.columns WHERE table_schema = DATABASE() AND table_name = @TableName ORDER BY ordinal_position"

            'Setup Command
            Using cmd As New MySqlCommand(SQL, cn)
            ' The table name is passed as a parameter, because it is compared as a value in
            ' information_schema and not used as an identifier. ORDER BY ordinal_position lists
            ' columns in their table definition order.
            cmd.Parameters.AddWithValue("@TableName", SelectedTable)
            ' CloseConnection makes closing the reader also close the connection.
            Using dr As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            'Get Fields
            If dr.HasRows = True Then
                Do While dr.Read
                    Dim FieldName As String = dr.Item("column_name").ToString

                    ' The customer key column is never offered, since every export already filters
                    ' on it.
                    If Not FieldName = "Customers_CustomerID" Then
                        SelectedFieldsCheckedListBox.Items.Add(FieldName)
                    End If
                Loop
            End If

            dr.Close()  'close data reader
            cn.Close()  'Close connection
            cmd.Dispose()
            cn.Dispose()
            End Using
            End Using
            End Using

            'Clear Cursor
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            ' Errors surface as a message box from this worker thread, and the list keeps whatever
            ' was added before the failure.
            MessageBox.Show(ex.Message, "Error Loading Column Names", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        End SyncLock
    End Sub

    Private Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click
        'Purpose:  Initiate procedure to create CSV file
        '***********************************************
        Try
            ' The whole export, including its validation messages, runs on this thread, so the UI
            ' stays responsive during long queries.
            Thread2 = New Thread(AddressOf CreateCSV)
            Thread2.IsBackground = True
            Thread2.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateCSV()
        'Purpose:  Create new CSV file
        '******************************
        Dim FieldsSelected As String
        Dim SQL As String
        Dim ExportStream As System.IO.StreamWriter = Nothing
        Dim StartDate As String
        Dim EndDate As String

        ' Every exit path below resets the cursor to Default before showing its message.
        Try
            'Set Cursor
            Cursor = Cursors.WaitCursor

            'Verify data source has been selected
            If SelectedTableComboBox.Text = "" Then
                Cursor = Cursors.Default
                MessageBox.Show("Data Source must be selected", "EXPORT DATA", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            'Loop through selected fields & verify at least one is selected before continuing 
            FieldCheckedCount = 0
            For f = 0 To SelectedFieldsCheckedListBox.Items.Count - 1
                If SelectedFieldsCheckedListBox.GetItemCheckState(f) = CheckState.Checked Then
                    FieldCheckedCount += 1
                End If
            Next
            If FieldCheckedCount = 0 Then
                Cursor = Cursors.Default
                MessageBox.Show("One or more field(s) must be selected", "EXPORT DATA", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            'Loop through selected fields & add to variable
            FieldsSelected = ""
            For f = 0 To SelectedFieldsCheckedListBox.Items.Count - 1
                If SelectedFieldsCheckedListBox.GetItemCheckState(f) = CheckState.Checked Then
                    If FieldsSelected = "" Then
                        FieldsSelected = CStr(SelectedFieldsCheckedListBox.Items(f))
                    Else
                        FieldsSelected = CStr(FieldsSelected & "," & SelectedFieldsCheckedListBox.Items(f))
                    End If
                End If
            Next

            'Write selected fields to CSV file
            ExportFilePath = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "Export " & SelectedDataSource & ".csv")
            ' Append is False, so an earlier export of the same source is overwritten. ASCII
            ' encoding writes characters outside that range as question marks.
            ExportStream = My.Computer.FileSystem.OpenTextFileWriter(ExportFilePath, False, System.Text.Encoding.ASCII)
            ' The header uses the same comma-joined names as the SELECT list, plus the four
            ' member columns the joined sources add, so it follows the same order as the data.
            If SelectedDataSource = "Member Physicals" OrElse SelectedDataSource = "Member Mask Fit Test" Then
                ExportStream.WriteLine(FieldsSelected & ",IDNumber,LastName,FirstName,MI")
            Else
                ExportStream.WriteLine(FieldsSelected)
            End If

            'Replace query join locations
            If SelectedDataSource = "Member Physicals" Then
                ' Both tables are joined in this query, so the column is qualified with its table
                ' name to leave no doubt about which table it refers to.
                FieldsSelected = FieldsSelected.Replace("Physician", "Physicals.Physician")
                FieldsSelected = FieldsSelected.Replace("Customers_CustomerID", "Physicals.Customers_CustomerID")
            End If
            If SelectedDataSource = "Member Mask Fit Test" Then
                FieldsSelected = FieldsSelected.Replace("Customers_CustomerID", "MaskFitTest.Customers_CustomerID")
            End If

            'Build SQL to run based on data source selected and date selection if used
            SQL = ""
            ' The picker value is turned into a string and parsed back under the current culture,
            ' then formatted with literal slashes as a four-digit year, two-digit month and
            ' two-digit day. These strings become the query parameters.
            StartDate = Date.Parse(CStr(StartDateTimePicker.Value)).ToString("yyyy'/'MM'/'dd")
            EndDate = Date.Parse(CStr(EndDateTimePicker.Value)).ToString("yyyy'/'MM'/'dd")
            ' The visibility set in SelectedTable_SelectedIndexChanged picks the branch. Each
            ' source that shows the pickers has its own dated query below, and BETWEEN includes
            ' both end dates.
            If StartDateTimePicker.Visible = False Then
                'No Dates Available
                SQL = "SELECT " & FieldsSelected & " FROM " & SelectedTable & " WHERE Customers_CustomerID = @CustomerID"
            Else
                'Dates Available
                If SelectedDataSource = "Incidents" Then
                    ' Each dated source filters on its own date column, such as the dispatch date
                    ' for incidents, the completion date for education and the log date for SCBA
                    ' maintenance.
                    SQL = "SELECT " & FieldsSelected & " FROM " & SelectedTable & " WHERE Customers_CustomerID = @CustomerID" &
                        " AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "Education" Then
                    SQL = "SELECT " & FieldsSelected & " FROM " & SelectedTable & " WHERE Customers_CustomerID = @CustomerID" &
                        " AND CompletionDate BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "Events" Then
                    SQL = "SELECT " & FieldsSelected & " FROM " & SelectedTable & " WHERE Customers_CustomerID = @CustomerID" &
                        " AND EventDate BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "Apparatus Maintenance" Then
                    SQL = "SELECT " & FieldsSelected & " FROM " & SelectedTable & " WHERE Customers_CustomerID = @CustomerID" &
                        " AND CompletedDate BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "Equipment Maintenance" Then
                    SQL = "SELECT " & FieldsSelected & " FROM " & SelectedTable & " WHERE Customers_CustomerID = @CustomerID" &
                        " AND CompletedDate BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "SCBA Pack Maintenance" Then
                    SQL = "SELECT " & FieldsSelected & " FROM " & SelectedTable & " WHERE Customers_CustomerID = @CustomerID" &
                        " AND LogDate BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "SCBA Cylinder Maintenance" Then
                    SQL = "SELECT " & FieldsSelected & " FROM " & SelectedTable & " WHERE Customers_CustomerID = @CustomerID" &
                        " AND LogDate BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "SCBA Mask Maintenance" Then
                    SQL = "SELECT " & FieldsSelected & " FROM " & SelectedTable & " WHERE Customers_CustomerID = @CustomerID" &
                        " AND LogDate BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "SCBA Battery Maintenance" Then
                    SQL = "SELECT " & FieldsSelected & " FROM " & SelectedTable & " WHERE Customers_CustomerID = @CustomerID" &
                        " AND LogDate BETWEEN @StartDate AND @EndDate"
                End If

                ' Attendance rows have no date of their own here, so they are joined to their
                ' parent incident and filtered by that incident's dispatch date. The customer
                ' filter still applies to the attendance table.
                If SelectedDataSource = "Incident Attendance" Then
                    SQL = "SELECT " & FieldsSelected & " 
	                       FROM IncidentAttendance INNER JOIN Incidents ON Incidents.IncidentID = IncidentAttendance.Incidents_IncidentID
	                       WHERE IncidentAttendance.Customers_CustomerID = @CustomerID" &
                        " AND Incidents.DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "Event Attendance" Then
                    ' Event attendance is filtered by the date of the linked event in the
                    ' Attendance table.
                    SQL = "SELECT " & FieldsSelected & " 
	                       FROM AttendanceLink INNER JOIN Attendance ON Attendance.EventID = AttendanceLink.Attendance_EventID
	                       WHERE AttendanceLink.Customers_CustomerID = @CustomerID" &
                        " AND Attendance.EventDate BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "Member Physicals" Then
                    ' The joined query adds four member identity columns after the checked ones,
                    ' in the same order as the header written above, and filters on the physical's
                    ' date.
                    SQL = "SELECT " & FieldsSelected & ", MemberInformation.IDNumber,  MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI 
                    From Physicals INNER JOIN MemberInformation ON MemberInformation.MemberID = Physicals.MemberInformation_MemberID
	                WHERE Physicals.Customers_CustomerID = @CustomerID AND Physicals.PhysicalDate BETWEEN @StartDate AND @EndDate"
                End If

                If SelectedDataSource = "Member Mask Fit Test" Then
                    ' Same pattern as physicals, with the range applied to the fit test's date.
                    SQL = "SELECT " & FieldsSelected & ", MemberInformation.IDNumber,  MemberInformation.LastName, MemberInformation.FirstName, MemberInformation.MI 
                    From MaskFitTest INNER JOIN MemberInformation ON MemberInformation.MemberID = MaskFitTest.MemberInformation_MemberID
	                WHERE MaskFitTest.Customers_CustomerID = @CustomerID AND MaskFitTest.TestDate BETWEEN @StartDate AND @EndDate"
                End If
            End If

            'If physicals, custom SELECT statement reads 4 extra columns
            If SelectedDataSource = "Member Physicals" Then FieldCheckedCount += 4
            'If mask fit test, custom SELECT statement reads 4 extra columns
            If SelectedDataSource = "Member Mask Fit Test" Then FieldCheckedCount += 4

            'Open the connection
            Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()

            'Setup Command
            Using cmd As New MySqlCommand(SQL, cn)
            ' The customer ID and both dates are added for every query, including undated ones
            ' that use only @CustomerID.
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmd.Parameters.AddWithValue("@StartDate", StartDate)
            cmd.Parameters.AddWithValue("@EndDate", EndDate)
            Using dr As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If dr.HasRows = True Then
                Do While dr.Read
                    Dim TextLine As String = ""
                    ' Columns are read by ordinal, which follows the SELECT list, so each value
                    ' lines up with its header column.
                    For i = 0 To FieldCheckedCount - 1
                        Dim text As String = dr.Item(i).ToString
                        ' Values are joined with bare commas, so commas inside a value are removed
                        ' to keep each row at the header's column count. A value holding a quote or
                        ' a line break is quoted, with its quotes doubled, so it stays one field.
                        text = Replace(text, ",", "")
                        ' For example, 5,000 becomes 5000, and a value written as say "hi" becomes
                        ' "say ""hi""" in quotes.
                        If text.IndexOfAny(New Char() {""""c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                            text = """" & text.Replace("""", """""") & """"
                        End If
                        If i = 0 Then
                            TextLine = text
                        Else
                            TextLine = TextLine & "," & text
                        End If
                    Next
                    ' One CSV record is written per database row. No rows leaves a file with only
                    ' the header.
                    ExportStream.WriteLine(TextLine)
                Loop
            End If

            dr.Close()  'close data reader
            cn.Close()  'Close connection
            cmd.Dispose()
            cn.Dispose()
            End Using
            End Using
            End Using
            ' Closing flushes the buffered lines to disk before the completion message is shown.
            ExportStream.Close()    'close the stream writer
            ExportStream.Dispose()  'dispose the stream writer
            Cursor = Cursors.Default
            MessageBox.Show("Export Saved in the MyDocuments Folder. ", "EXPORT COMPLETE", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Creating CSV File", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on every exit, including the validation exits before the writer was opened,
            ' where it is still Nothing. It releases the file if the query or a write throws
            ' partway.
            If ExportStream IsNot Nothing Then ExportStream.Dispose()
        End Try
    End Sub

    Private Sub SelectAllButton_Click(sender As Object, e As EventArgs) Handles SelectAllButton.Click
        'Purpose:  Check all checkboxes
        '******************************
        Try
            ' Checks each item in turn. An empty list makes the loop run zero times.
            For i = 0 To SelectedFieldsCheckedListBox.Items.Count - 1
                SelectedFieldsCheckedListBox.SetItemChecked(i, True)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SelectNoneButton_Click(sender As Object, e As EventArgs) Handles SelectNoneButton.Click
        'Purpose:  Uncheck all checkboxes
        '********************************
        Try
            ' Unchecking every item makes the next export stop at the at-least-one-field check.
            For i = 0 To SelectedFieldsCheckedListBox.Items.Count - 1
                SelectedFieldsCheckedListBox.SetItemChecked(i, False)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Disposes the form once it has closed, releasing its controls. The background threads
        ' hold no reference to the form instance that keeps it open.
        Me.Dispose()
    End Sub
End Class
