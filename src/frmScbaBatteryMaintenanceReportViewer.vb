' Builds a maintenance report for one SCBA battery of the logged-in customer. On load, the date
' range is set to the current calendar year and the combo box is filled with that customer's
' battery numbers. Refresh passes station, dates and battery number to the report as parameters,
' looks up the battery's internal ID, fills the report table for customer, ID and dates, and then
' renders the report. A mouse-wheel flag cancels the next page change, and closing the form resets
' the report selector's cursor.
Imports MySql.Data.MySqlClient
Public Class frmScbaBatteryMaintenanceReportViewer

    ''' <summary>
    ''' The connection string and customer ID are copied from the login form once, when this form is
    ''' constructed.
    ''' </summary>
    Private MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Set only by LookUpGlobalBatteryIdNumber; it stays empty when no inventory row matches the
    ''' chosen battery number.
    ''' </summary>
    Private ScbaBatteryID As String = String.Empty
    ''' <summary>
    ''' Set by the wheel handler and cleared by the page navigation handler that consumes it.
    ''' </summary>
    Private MouseScroll As Boolean = False

    Private Sub frmScbaBatteryMaintenanceReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.lblSelect.Visible = True
            ' Prefill only when the battery screen has a window handle, so its text box holds a
            ' battery number.
            If frmScbaBattery.IsHandleCreated Then
                IdNumberComboBox.Text = frmScbaBattery.ID_NumberTextBox.Text
            End If
            Call SetDefaultDates()
            Call Load_Batteries()
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' For any day in year Y, the range becomes 1 January Y to 31 December Y, so the default report
    ''' covers the whole current year whatever today's month is.
    ''' </summary>
    Private Sub SetDefaultDates()
        Try
            Dim LocalData As Date = Now.Date
            'StartDate
            Dim Year As Date = New Date(LocalData.Year, 1, 1)
            'EndDate
            Dim LastEndYear As Date = New Date(LocalData.Year, 12, 31)
            Me.StartDateTimePicker.Value = Year
            Me.EndDateTimePicker.Value = LastEndYear

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            ' Only emptiness is checked, so a typed number that is not in the list gets through
            ' and is resolved by the ID lookup.
            If Me.IdNumberComboBox.Text = String.Empty Then
                MessageBox.Show("You must select a Battery!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Me.lblSelect.Visible = True
                Me.lblSelect.Text = "Please Wait...  Generating Report"
                ' Forces the wait message to paint before the blocking database and report work
                ' starts.
                Me.Refresh()
                Dim station = New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
                ' CStr formats the date with the current culture, so the report receives text
                ' rather than a Date.
                Dim startDate = New Microsoft.Reporting.WinForms.ReportParameter("StartDateParameter", CStr(Me.StartDateTimePicker.Value))
                Dim endDate = New Microsoft.Reporting.WinForms.ReportParameter("EndDateParameter", CStr(Me.EndDateTimePicker.Value))
                Dim battery = New Microsoft.Reporting.WinForms.ReportParameter("IDNumberParameter", Me.IdNumberComboBox.Text)
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {endDate})
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {startDate})
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {battery})
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {station})
                Call LookUpGlobalBatteryIdNumber()
                ' Fill reads ScbaBatteryID from the lookup just above, so the lookup must run
                ' first. If no battery matched, the ID is empty and CInt throws
                ' into the message box below.
                Me.ScbaBatteryMaintReportTableAdapter.Fill(Me.DataDemonDataSet.ScbaBatteryMaintReport, CInt(GlobalCustomerID), CInt(ScbaBatteryID), Me.StartDateTimePicker.Value, Me.EndDateTimePicker.Value)
                Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                Me.ReportViewer1.ZoomPercent = 100
                Me.ReportViewer1.RefreshReport()
                ' The text is reset while the label is hidden, so it reads correctly the next time
                ' it is shown.
                Me.lblSelect.Visible = False
                Me.lblSelect.Text = "Select dates and battery to generate report"
            End If
        Catch ex As Exception
            ' On failure the label stays visible and goes back to the prompt text.
            Me.lblSelect.Text = "Select dates and battery to generate report"
            MessageBox.Show(ex.Message, "Error Generating Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub Load_Batteries()
        Try
            Dim LocalString As String = String.Empty
            ' Clearing first keeps repeated calls from adding each battery number twice.
            IdNumberComboBox.Items.Clear()
            Using Connection As New MySqlConnection(MysqlDatabaseConnectionString)
            Connection.Open()
            Dim Query As String = "SELECT BatteryNumber  FROM ScbaBatteryInventory WHERE Customers_CustomerID = @CustomerID ORDER BY BatteryNumber"
            Dim Command As MySqlCommand = New MySqlCommand(Query, Connection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim Reader As MySqlDataReader
            ' With CloseConnection, closing the reader also closes the connection; the Using block
            ' disposes it in any case.
            Reader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If Reader.HasRows = True Then
                Do While Reader.Read
                    LocalString = Reader("BatteryNumber").ToString
                    Me.IdNumberComboBox.Items.Add(LocalString)
                Loop
            End If
            Reader.Close()
            Connection.Close()
            Command.Dispose()
            Connection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub LookUpGlobalBatteryIdNumber()
        ' Cleared before the query so that an ID from an earlier selection is not reused when
        ' nothing matches or the query fails.
        Me.ScbaBatteryID = String.Empty
        Try
            Using Connection As New MySqlConnection(MysqlDatabaseConnectionString)
            Connection.Open()
            'lookup batteryID
            Dim Query As String = "SELECT ScbaBatteryID FROM ScbaBatteryInventory WHERE Customers_CustomerID = @CustomerID AND BatteryNumber = @BatteryNumber"
            Dim Command As MySqlCommand = New MySqlCommand(Query, Connection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command.Parameters.AddWithValue("@BatteryNumber", Me.IdNumberComboBox.Text)
            Dim Reader As MySqlDataReader
            Reader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If Reader.HasRows = True Then
                ' If several rows match the customer and battery number, the last one read wins.
                Do While Reader.Read
                    Me.ScbaBatteryID = Reader("ScbaBatteryID").ToString
                Loop
            End If
            Reader.Close()
            Connection.Close()
            Command.Dispose()
            Connection.Dispose()
            End Using
        Catch ex As Exception
            ' The error is only shown here, so RefreshButton_Click still continues with an empty
            ' ID.
            MessageBox.Show(ex.Message, "Error Looking up battery ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This handles the form's own wheel event. The flag stays set until the next page navigation,
    ''' however much later that comes.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub

    ''' <summary>
    ''' A set flag cancels exactly one page navigation and is then cleared.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' A wheel scroll that reaches the viewer's page boundary would otherwise flip pages;
            ' this cancels that one flip.
            If MouseScroll Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Any error while restoring the report selector's cursor is ignored, so the form is
            ' still disposed.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch ex As Exception

        End Try
        MyBase.Dispose()
    End Sub


End Class
