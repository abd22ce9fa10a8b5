''' <summary>
''' Shows a per-course training report for the logged-in customer in a ReportViewer. On load, the
''' report's station parameter is set and the combo box is filled with that customer's course names.
''' Picking a course sets the course parameter, fills the Education table for that customer and
''' course, and redraws the report at 100% in print layout. A flag set by the mouse wheel cancels
''' the next page change in the viewer.
''' </summary>
Public Class frmTrainingReportByCourseReportViewer

    ''' <summary>
    ''' Both values are copied from frmLogin when this form is built, so later changes on frmLogin
    ''' are not seen here.
    ''' </summary>
    Private MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Private GlobalCustomerID As String = frmLogin.GlobalCustomerID

    Dim MouseScroll As Boolean = False

    Private Sub frmTrainingReportByCourseReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If this throws, LoadCourses is skipped and the combo box stays empty.
            Dim rp1 As New Microsoft.Reporting.WinForms.ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {rp1})
            '-------------------------------------------------------------------------------------------
            LoadCourses()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CourseComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CourseComboBox.SelectedIndexChanged
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Forces a repaint so the wait text shows before the blocking data fill and render
            ' below.
            Refresh()
            '-------------------------------------------------------------------------------------------------------------------
            Dim rp1 As New Microsoft.Reporting.WinForms.ReportParameter("CourseNameParameter", CourseComboBox.Text)
            ' A non-numeric GlobalCustomerID makes the CInt in the fill throw. The Catch then
            ' resets the label text, but the label stays visible.
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {rp1})
            '-------------------------------------------------------------------------------------------------------------------
            EducationTableAdapter.FillByCourseCompletion(DataDemonDataSet.Education, CInt(GlobalCustomerID), CourseComboBox.Text)
            '-------------------------------------------------------------------------------------------------------------------
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            ' Applied on every selection, so any zoom the user set is reset to 100% for each new
            ' course.
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
            lblSelect.Visible = False
        Catch ex As Exception
            lblSelect.Text = "Select course to generate report"
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub LoadCourses()
        Try
            ' Clearing first means a repeat call replaces the list instead of appending
            ' duplicates.
            CourseComboBox.Items.Clear()

            Dim CourseName As String = Nothing

            Using DBConn As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            DBConn.Open()

            ' DISTINCT with ORDER BY gives one sorted entry per course name. A customer with no
            ' training rows leaves the combo box empty.
            Dim SQLStmnt As String = "SELECT DISTINCT CourseName FROM Training WHERE Customers_CustomerID = @CustomerID ORDER BY CourseName"

            Dim DBCmnd As New MySql.Data.MySqlClient.MySqlCommand(SQLStmnt, DBConn)
            DBCmnd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection closes DBConn as soon as the reader is closed.
            Dim DBReader As MySql.Data.MySqlClient.MySqlDataReader = DBCmnd.ExecuteReader(CommandBehavior.CloseConnection)

            If DBReader.HasRows Then
                Do While DBReader.Read()
                    CourseName = DBReader("CourseName").ToString
                    CourseComboBox.Items.Add(CourseName)
                Loop
            End If
            DBReader.Close()
            DBConn.Close()
            DBCmnd.Dispose()
            DBConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading course names", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        ' The handler is on the form's wheel event. The flag stays set until the next
        ' PageNavigation consumes it.
        MouseScroll = True
    End Sub
    ''' <summary>
    ''' While MouseScroll is set, the next page change is cancelled and the flag cleared, so one
    ''' page navigation is swallowed per mouse wheel event.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(sender As Object, e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            '//////////////////////////////////////////////////
            frmMembers.Cursor = Cursors.Default
        Catch ex As Exception
        End Try

        ' Runs even if resetting the frmMembers cursor fails, because that error is swallowed
        ' above.
        MyBase.Dispose()
    End Sub

End Class
