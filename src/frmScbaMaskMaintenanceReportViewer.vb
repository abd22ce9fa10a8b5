' Builds a maintenance report for one mask over a date range and shows it in a report viewer. On
' load it fills the mask combo box with the current customer's mask numbers, presets the number
' from the mask form if that form has a handle, and sets the date pickers to the current calendar
' year. The refresh button sets the report parameters and resolves the chosen mask number to its
' database ID with a second query. It then fills the report's table adapter with the customer,
' that ID and the dates, and redraws the report. ScbaMaskID is shared between the lookup and the
' fill, so the lookup must run first.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Public Class frmScbaMaskMaintenanceReportViewer
    ''' <summary>
    ''' Read from the login form when this form is created; every query and the report fill filter
    ''' on this customer.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Database ID of the selected mask, written by LookUpGlobalMaskIdNumber and read by the table
    ''' adapter fill.
    ''' </summary>
    Dim ScbaMaskID As String = String.Empty
    ''' <summary>
    ''' Set by a form-level wheel event and cleared when it cancels the next page navigation.
    ''' </summary>
    Dim MouseScroll As Boolean = False

    Private Sub frmScbaMaskMaintenanceReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            lblSelect.Visible = True
            ' The combo box is preset only when the mask form already has a window handle.
            If frmScbaMask.IsHandleCreated Then
                IdNumberComboBox.Text = frmScbaMask.ID_NumberTextBox.Text
            End If

            SetDefaultDates()
            Load_Masks()
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The range covers the whole year of today's date, from January 1 through December 31 of that
    ''' year.
    ''' </summary>
    Private Sub SetDefaultDates()
        Try
            Dim dt As Date = Now.Date
            Dim sd As Date
            Dim ed As Date


            sd = New Date(dt.Year, 1, 1)
            ed = New Date(dt.Year, 12, 31)

            StartDateTimePicker.Value = sd
            EndDateTimePicker.Value = ed

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Date Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            ' Only empty text is refused; a typed number that is not in the list passes, and the
            ' lookup then leaves ScbaMaskID empty.
            If IdNumberComboBox.Text = String.Empty Then
                MessageBox.Show("You must select a Mask!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                lblSelect.Visible = True
                lblSelect.Text = "Please Wait...  Generating Report"
                ' Repaints so the wait message appears before the blocking queries run.
                Me.Refresh()
                ' set report parameters
                Dim sparam As New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
                Dim spparam As New ReportParameter("StartDateParameter", StartDateTimePicker.Value)
                Dim epparam As New ReportParameter("EndDateParameter", EndDateTimePicker.Value)
                Dim iparam As New ReportParameter("IDNumberParameter", IdNumberComboBox.Text)

                ' Each call sets one parameter, so the four calls together set all four report
                ' parameters.
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {epparam})
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {spparam})
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {iparam})
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {sparam})

                ' Must run before the fill, which reads the ScbaMaskID set here.
                Call LookUpGlobalMaskIdNumber()
                ' This line of code loads data into the 'DataDemonDataSet.ScbaMaskMaintReport' table.
                Me.ScbaMaskMaintReportTableAdapter.Fill(Me.DataDemonDataSet.ScbaMaskMaintReport, GlobalCustomerID, ScbaMaskID, StartDateTimePicker.Value, EndDateTimePicker.Value)

                ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 100
                ReportViewer1.RefreshReport()

                lblSelect.Visible = False
                lblSelect.Text = "Select dates and Mask to generate report"
            End If

        Catch ex As Exception
            ' The label text is reset, but the label stays visible after a failure.
            lblSelect.Text = "Select dates and Mask to generate report"
            MessageBox.Show(ex.Message, "Error Generating Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Sub Load_Masks()
        Try
            Dim RecordToView As String = String.Empty
            ' Cleared first so that a repeated load does not duplicate entries.
            IdNumberComboBox.Items.Clear()

            'create database connection
            Using myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()

            Dim SelectViewQuery As String = "SELECT MaskNumber " &
                    " FROM ScbaMaskInventory" &
                    " WHERE Customers_CustomerID = @CustomerID" &
                    "  ORDER BY MaskNumber"
            Dim myCommand As New MySqlCommand(SelectViewQuery, myConnection)
            myCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim myDataReader As MySqlDataReader
            ' CloseConnection closes the connection when the reader closes; the Using block also
            ' disposes it on exceptions.
            myDataReader = myCommand.ExecuteReader(CommandBehavior.CloseConnection)
            Dim ComboBoxItem As String = String.Empty
            If myDataReader.HasRows Then
                While myDataReader.Read
                    ComboBoxItem = myDataReader("MaskNumber").ToString()
                    IdNumberComboBox.Items.Add(ComboBoxItem)
                End While
            End If

            myDataReader.Close()
            myConnection.Close()
            myCommand.Dispose()
            myConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LookUpGlobalMaskIdNumber()
        ' Reset first so that an empty or failed lookup does not reuse an earlier mask's ID.
        ScbaMaskID = String.Empty
        Try
            'create database connection
            Using myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()

            Dim SelectGlobalLoginQuery As String = "SELECT ScbaMaskID FROM ScbaMaskInventory" &
                " WHERE Customers_CustomerID = @CustomerID" &
                " AND MaskNumber = @MaskNumber"
            Dim myCommand As New MySqlCommand(SelectGlobalLoginQuery, myConnection)
            myCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            myCommand.Parameters.AddWithValue("@MaskNumber", IdNumberComboBox.Text)
            Dim myDataReader As MySqlDataReader
            myDataReader = myCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If myDataReader.HasRows Then
                ' If more than one row matches, the last row read wins.
                While myDataReader.Read
                    ScbaMaskID = myDataReader("ScbaMaskID").ToString()
                End While
            End If

            myDataReader.Close()
            myConnection.Close()
            myCommand.Dispose()
            myConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up pack ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ReportViewer_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        MouseScroll = True
    End Sub

    ''' <summary>
    ''' Runs each time the viewer is about to change page.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' One page navigation is cancelled after each form-level wheel event.
            If MouseScroll = True Then
                MouseScroll = False
                ' Cancels only this one page change; the flag is cleared so later navigation
                ' proceeds normally.
                e.Cancel = True
            End If

        Catch
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' Restores the selector form's cursor; any error here is ignored so closing continues.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try

        MyBase.Dispose()
    End Sub
End Class
