Public Class frmScbaPackMaintenanceReportViewer
    ' Declare global variables
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Read once when the form is created; later changes on the login form are not seen here.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim ScbaPackID As String = String.Empty
    ''' <summary>
    ''' Set by a wheel event on the form and cleared only when a page turn is cancelled, so it stays
    ''' set until some page turn consumes it.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    Private Sub frmScbaPackMaintenanceReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' The prompt stays visible until a report has been generated.
            lblSelect.Visible = True

            ' Check if the form exists and has been loaded
            If frmScbaPack.IsHandleCreated Then
                ' Access a property of the form
                IdNumberComboBox.Text = frmScbaPack.ID_NumberTextBox.Text
            End If

            ' Set start and end date to report defaults
            Call SetDefaultDates()

            Call Load_Packs()

        Catch ex As Exception

            MessageBox.Show(ex.Message, " Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub SetDefaultDates()

        ' Set start and end date to report defaults
        Try

            Dim dateValue As Date = Now.Date

            ' Set start and end date to report defaults
            Dim startDate As DateTime = New Date(dateValue.Year, 1, 1)
            ' For a 2024 run the range is 1 Jan 2024 to 31 Dec 2024 at midnight.
            Dim endDate As DateTime = New Date(dateValue.Year, 12, 31)

            ' A year outside the pickers' 2000–2099 range makes this assignment throw.
            StartDateTimePicker.Value = startDate
            EndDateTimePicker.Value = endDate

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click

        Try

            ' Verify Pack
            If IdNumberComboBox.Text = String.Empty Then
                ' Only an empty string is rejected here; text that is not a listed pack still
                ' passes to the lookup.
                MessageBox.Show("You must select a Pack!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' Refresh repaints now, so the wait text shows before the blocking fill and render.
            lblSelect.Visible = True : lblSelect.Text = "Please Wait...  Generating Report" : Refresh()

            ' Declare report parameters
            Dim reportParameterStation As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ' Dates reach the report as culture-formatted strings, while Fill below gets the Date
            ' values themselves.
            Dim reportParameterStartDate As New Microsoft.Reporting.WinForms.ReportParameter("StartDateParameter", CStr(StartDateTimePicker.Value))
            Dim reportParameterEndDate As New Microsoft.Reporting.WinForms.ReportParameter("EndDateParameter", CStr(EndDateTimePicker.Value))
            Dim reportParameterPackIDNumber As New Microsoft.Reporting.WinForms.ReportParameter("IDNumberParameter", IdNumberComboBox.Text)

            ' Set the report parameters for the report
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameterEndDate})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameterStartDate})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameterPackIDNumber})
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameterStation})

            ' Navigate to Pack 
            Call LookUpGlobalPackIdNumber()

            ' This line of code loads data into the 'DataDemonDataSet.ScbaPackMaintReport' table.
            Call ScbaPackMaintReportTableAdapter.Fill(Me.DataDemonDataSet.ScbaPackMaintReport, CInt(GlobalCustomerID), CInt(ScbaPackID), StartDateTimePicker.Value, EndDateTimePicker.Value)

            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout) ' Set to Print Layout for page navigation
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()

            lblSelect.Visible = False : lblSelect.Text = "Select dates and pack to generate report"

            Exit Sub

        Catch ex As Exception

            lblSelect.Text = "Select dates and pack to generate report"
            MessageBox.Show(ex.Message, "Error Generating Report", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Exit Sub

    End Sub

    Public Sub Load_Packs()

        ' Select pack ID from ScbaPackInventory database table
        Try

            Dim packNumber As String = String.Empty

            ' Clear the pack combo box
            IdNumberComboBox.Items.Clear()

            Using conn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            conn.Open()

            ' Populate the Pack combo box with all pack ID numbers from within your station.
            Dim stringSQL As String = "SELECT PackNumber " &
                                  " FROM ScbaPackInventory WHERE Customers_CustomerID = @CustomerID" &
                                  "  ORDER BY PackNumber"

            Dim comm As New MySql.Data.MySqlClient.MySqlCommand(stringSQL, conn)
            ' Only the logged-in customer's packs are listed. The lookup uses the same filter, so
            ' pack numbers shared across customers do not collide.
            comm.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader As MySql.Data.MySqlClient.MySqlDataReader
            reader = comm.ExecuteReader(CommandBehavior.CloseConnection)

            ' Check to see if the results contain rows
            If reader.HasRows = True Then

                ' Read query results
                Do While reader.Read

                    ' Extract a pack ID number 
                    packNumber = reader("PackNumber").ToString
                    IdNumberComboBox.Items.Add(packNumber)

                Loop

            End If

            reader.Close() : conn.Close() : comm.Dispose() : conn.Dispose()
            End Using

            Exit Sub

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Exit Sub

    End Sub

    Private Sub LookUpGlobalPackIdNumber()

        ' Find and set the Global pack ID number 
        ScbaPackID = String.Empty
        Try

            Using conn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)

            conn.Open()

            Dim SQLstring As String = "SELECT ScbaPackID FROM ScbaPackInventory WHERE Customers_CustomerID = @CustomerID AND PackNumber = @PackNumber"

            Dim command As New MySql.Data.MySqlClient.MySqlCommand(SQLstring, conn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@PackNumber", IdNumberComboBox.Text)
            Dim reader As MySql.Data.MySqlClient.MySqlDataReader

            reader = command.ExecuteReader(CommandBehavior.CloseConnection)

            'Set global pack ID number
            If reader.HasRows = True Then
                While reader.Read
                    ' If several rows match, the last one read wins.
                    ScbaPackID = reader("ScbaPackID").ToString
                End While
            End If

            reader.Close() : conn.Close() : command.Dispose() : conn.Dispose()
            End Using

            Exit Sub

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Error Looking up pack ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Exit Sub

    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel

        ' This procedure controls the page movement of the report by only allowing Mouse Clicks

        MouseScroll = True ' Set mouse scroll event to true

    End Sub

    ''' <summary>
    ''' Cancels exactly one page turn per raised flag, then lowers the flag so the next turn goes
    ''' through.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation

        ' This procedure controls the page movement of the report by only allowing Mouse Clicks

        Try

            If MouseScroll = True Then

                MouseScroll = False ' Reset mouse scroll -- set to false

                ' Cancel the mouse scroll event
                e.Cancel = True

            End If

        Catch ex As Exception

        End Try

    End Sub

    ' Procedure to close form.
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed

        ' Change cursor icon to default
        Try
            ' A failure here is ignored so the form still disposes.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch ex As Exception
            ' Do nothing
        End Try

        ' Close and dispose of this form
        MyBase.Dispose()

    End Sub

End Class
