Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class frmScbaCylinderMaintenanceReportViewer

    'User variables
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Read once when the form is created. Later changes on frmLogin are not seen.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim ScbaCylinderID As String = String.Empty
    ''' <summary>
    ''' Starts False, so a page change before any wheel event goes through.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    Private Sub frmScbaCylinderMaintenanceReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'This displays the report by calling refresh button
        Try

            'show initial labels
            lblSelect.Visible = True

            'Set the selected item with  the current Pack in the combo box
            If frmScbaCylinder.IsHandleCreated Then
                ' Prefills the cylinder from the cylinder form only when that form has a window
                ' handle.
                IdNumberComboBox.Text = frmScbaCylinder.ID_NumberTextBox.Text
            End If

            'Set default dates
            SetDefaultDates()

            Load_Cylinders()

        Catch ex As Exception
            MessageBox.Show(ex.Message, " Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Defaults to the whole current year, for example 1/1 to 12/31 of this year.
    ''' </summary>
    Private Sub SetDefaultDates()
        'Sets the default dates to complete given the day of the month
        Try

            'Current System datetimers
            Dim D As DateTime = Now.Date

            'This calculates the date by passing in the year and first and last day
            Dim FirstDay As Date = New Date(D.Year, 1, 1)
            Dim LastDay As Date = New Date(D.Year, 12, 31)

            'Set the start and end datetimers
            StartDateTimePicker.Value = FirstDay
            ' Both pickers only accept dates from 2000 through 2099. A value outside that range
            ' throws here and is reported below.
            EndDateTimePicker.Value = LastDay

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        'This displays the report

        Try

            'Error checking
            If IdNumberComboBox.Text = String.Empty Then
                ' Only an empty entry is rejected. Typed text that matches no cylinder passes and
                ' finds no ID.
                MessageBox.Show("You must select a Cylinder!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            'show initial labels
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Repaints now so the wait text shows before the blocking queries and render on the UI
            ' thread.
            Me.Refresh()

            'Set the report parameters
            Dim StationParameter As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            Dim StartDateParameter As New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
            Dim EndDateParameter As New ReportParameter("EndDateParameter", EndDateTimePicker.Value)
            Dim IDNumberParameter As New ReportParameter("IDNumberParameter", IdNumberComboBox.Text)
            ' These names must match parameters declared in the embedded rdlc, or SetParameters
            ' throws. The rows themselves are filtered by the Fill call below, not by these
            ' values.
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {EndDateParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StartDateParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {IDNumberParameter})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationParameter})

            'Get ID of cylinder
            LookUpGlobalCylinderIdNumber()

            ' ScbaCylinderID comes from the lookup just above. If no row matches, it is empty.
            Me.ScbaCylinderMaintReportTableAdapter.Fill(Me.DataDemonDataSet.ScbaCylinderMaintReport, GlobalCustomerID, ScbaCylinderID, StartDateTimePicker.Value, EndDateTimePicker.Value)
            ' Shows the page as it will print, at 100 percent.
            Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            Me.ReportViewer1.RefreshReport()

            'hide labels
            lblSelect.Visible = False

            'Reset the labels
            lblSelect.Text = "Select dates and cylinder to generate report"
        Catch ex As Exception
            lblSelect.Text = "Select dates and cylinder to generate report"
            MessageBox.Show(ex.Message, "Error Generating Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub Load_Cylinders()
        'This procedure Loads the combobox
        Try
            'Temp Variables
            Dim Rows = String.Empty

            IdNumberComboBox.Items.Clear()

            'connect to the database
            Using MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)

            MysqlConn.Open()

            Dim Query As String
            Query = "SELECT CylinderNumber FROM ScbaCylinderInventory WHERE Customers_CustomerID = @CustomerID  ORDER BY CylinderNumber"

            'This contains the records
            Dim command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
            ' Scoped to the logged-in customer, so only that department's cylinders are listed.
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' With CloseConnection, closing the reader also closes the connection.
            Dim reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)

            If reader.HasRows Then
                Do While reader.Read     ' this loop may not be necessary
                    'output results to rows(x)
                    Rows = reader("CylinderNumber").ToString
                    IdNumberComboBox.Items.Add(Rows)
                Loop
            End If

            'close data reader
            reader.Close()

            ' Close connection
            MysqlConn.Close()
            command.Dispose()
            MysqlConn.Dispose()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LookUpGlobalCylinderIdNumber()
        'Looks up the currentComboBox value ID Number then sets the ScbaCylinderID
        ScbaCylinderID = String.Empty
        Try

            'connect to the database
            Using MysqlConn As New MySqlConnection(MysqlDatabaseConnectionString)

            ' Open connection
            MysqlConn.Open()
            Dim Query As String

            Query = "SELECT ScbaCylinderID FROM ScbaCylinderInventory WHERE Customers_CustomerID = @CustomerID AND CylinderNumber = @CylinderNumber"

            Dim command As MySqlCommand
            command = New MySqlCommand(Query, MysqlConn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@CylinderNumber", IdNumberComboBox.Text)
            Dim reader As MySqlDataReader
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)

            If reader.HasRows Then
                While reader.Read     ' this loop may not be necessary
                    ' If several rows share this cylinder number, the last row read wins.
                    ScbaCylinderID = reader("ScbaCylinderID").ToString
                End While
            End If

            'close data reader
            reader.Close()

            ' Close connection
            MysqlConn.Close()

            command.Dispose()
            MysqlConn.Dispose()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up pack ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseWheel

        MouseScroll = True

    End Sub

    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation

        Try

            ' One PageNavigation is cancelled after each wheel event so scrolling doesn't flip
            ' pages.
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed

        'set reports tree cursor
        Try
            ' Failures are ignored so closing always reaches Dispose.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch ex As Exception

        End Try

        'disposes this form
        Me.Dispose()
    End Sub

End Class
