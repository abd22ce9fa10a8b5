Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Fills the rptMemberID_Card report with the member selected in frmMembers for the customer of
''' the logged-in session.
''' </summary>
Public Class frmMemberID_CardReportViewer
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Ends in a backslash, so a file name is appended straight after it, with no separator added.
    ''' </summary>
    Friend PhotoFilePath As String = ApplicationPath & "\Photos\"
    ''' <summary>
    ''' Stays empty when neither the member photo nor MaltCross.jpg exists, and is then passed as an
    ''' empty PhotoParameter.
    ''' </summary>
    Friend PhotoPath As String = String.Empty

    Private Sub frmMemberID_CardReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The member's photo, Photos\pic{customer}_MID{member}.jpg, or MaltCross.jpg without one.
            Dim PhotoFileName As String = PhotoFilePath & "pic" & GlobalCustomerID & "_MID" & frmMembers.GlobalMemberID & ".jpg"

            If System.IO.File.Exists(PhotoFileName) Then
                PhotoPath = "file:///" & PhotoFileName
            Else
                Dim PhotoFile As String = ApplicationPath & "\MaltCross.jpg"
                If System.IO.File.Exists(PhotoFile) Then
                    PhotoPath = "file:///" & PhotoFile
                End If
            End If

            ' Without this, the local report does not render images given by a file URI such as
            ' PhotoPath.
            ReportViewer1.LocalReport.EnableExternalImages = True

            Dim StationParameter As ReportParameter
            StationParameter = New ReportParameter("StationParameter", frmMainMenu.lblCurrentStation.Text)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StationParameter})

            Dim IDNumber As String = String.Empty
            Dim FullName As String = String.Empty
            Dim Rank As String = String.Empty
            Dim Hired As String = String.Empty
            Dim BadgeColor As String = String.Empty
            Dim BadgeColorCode As String = String.Empty
            Dim CardNumber As String = String.Empty

            Dim DbConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            DbConnection.Open()
            Dim SQL As String
            SQL = "SELECT * FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND MemberID = @MemberID"
            Dim DbCommand As MySqlCommand
            DbCommand = New MySqlCommand(SQL, DbConnection)
            DbCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DbCommand.Parameters.AddWithValue("@MemberID", frmMembers.GlobalMemberID)
            ' CloseConnection ties the connection's lifetime to the reader, so closing the reader
            ' also closes the connection.
            Dim DbDataReader As MySqlDataReader = DbCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' When no row matches, every value stays empty, including BadgeColorCode, so
            ' ColorParameter is blank rather than red.
            If DbDataReader.HasRows Then
                ' If several rows matched, the last row read would supply the card's values.
                Do While DbDataReader.Read
                    IDNumber = Convert.ToString(DbDataReader("IDNumber"))
                    ' A blank middle initial leaves two spaces between first and last name.
                    FullName = Convert.ToString(DbDataReader("FirstName") & " " & DbDataReader("MI") & " " & DbDataReader("LastName"))
                    Rank = Convert.ToString(DbDataReader("Rank"))
                    BadgeColor = Convert.ToString(DbDataReader("BadgeColor"))
                    CardNumber = Convert.ToString(DbDataReader("CardNumber"))
                    Try
                        ' Only the year is kept, so a hire date of 2015-06-01 gives "2015". A
                        ' missing hire date makes CDate throw; the message is shown, Hired stays
                        ' empty and the card still renders.
                        Hired = CDate(DbDataReader("HireDate")).ToString("yyyy")
                    Catch
                        MessageBox.Show("Hire Date can not be blank", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                    Try
                        ' Same colours as the accountability tags; red when blank or unknown.
                        BadgeColorCode = "#CA0000"
                        If BadgeColor.ToUpper = "RED" Then BadgeColorCode = "#CA0000"
                        If BadgeColor.ToUpper = "BLUE" Then BadgeColorCode = "#004080"
                        If BadgeColor.ToUpper = "GREEN" Then BadgeColorCode = "#008040"
                        If BadgeColor.ToUpper = "ORANGE" Then BadgeColorCode = "#FF9520"
                        If BadgeColor.ToUpper = "BLACK" Then BadgeColorCode = "#000000"
                        If BadgeColor.ToUpper = "PINK" Then BadgeColorCode = "#FF69B4"
                    Catch
                    End Try
                Loop
            End If
            DbDataReader.Close()
            DbConnection.Close()
            DbCommand.Dispose()
            DbConnection.Dispose()

            ' Each parameter is set in its own call. A name the report does not declare makes
            ' SetParameters throw, and the catch below shows the error without refreshing the
            ' report.
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {New ReportParameter("IDParameter", IDNumber)})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {New ReportParameter("MemberParameter", FullName)})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {New ReportParameter("RankParameter", Rank)})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {New ReportParameter("MemberSinceParameter", Hired)})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {New ReportParameter("ColorParameter", BadgeColorCode)})
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {New ReportParameter("CardNumberParameter", CardNumber)})
            ' The third argument marks the photo parameter as visible in the viewer's parameter
            ' area.
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {New ReportParameter("PhotoParameter", PhotoPath, True)})

            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Loading Member Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Disposing here lets the next frmMemberID_CardReportViewer.ShowDialog from frmMembers get a
    ''' fresh default instance. Its fields are then read again and Load runs again for the newly
    ''' selected member.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            frmMembers.Cursor = Cursors.Default
        Catch
        End Try
        Me.Dispose()
    End Sub
End Class
