''' <summary>
''' Lists a customer's members and, once one is chosen, shows a local report for that member. Load
''' fills the combo box with entries built from MemberInformation rows. The selection handler cuts
''' the ID number off the chosen entry and stores it in the shared IDNumber field. The lookup then
''' uses IDNumber to write GlobalMemberID. That value and the entry text become report parameters
''' before the OfficerCredit table is refilled and the viewer redrawn. A wheel turn on the form sets
''' a flag that cancels the viewer's next page navigation.
''' </summary>
Public Class frmMemberElectedPosHeldReportViewer
    ''' <summary>
    ''' Both values are copied from frmLogin once, when this form is created, so later changes there
    ''' are not seen here.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Dim GlobalMemberID As String = String.Empty
    Dim IDNumber As String = String.Empty
    ''' <summary>
    ''' Set by the form's MouseWheel handler and cleared by the PageNavigation handler.
    ''' </summary>
    Dim MouseScroll As Boolean = False
    Private Sub frmMemberElectedPosHeldReportViewer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Load_Members()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub MemberComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MemberComboBox.SelectedIndexChanged
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Repaints now so the wait message shows before the blocking queries and report
            ' render.
            Me.Refresh()
            ' Entries look like "1234  Smith, John A"; text of four characters or fewer, or with
            ' no space, is ignored.
            If MemberComboBox.Text.Length > 4 And MemberComboBox.Text.Contains(" ") Then
                ' Mid is 1-based and IndexOf is 0-based. For "1234  Smith, John A" IndexOf gives
                ' 4, so Mid takes 4 characters, "1234". The ID itself must therefore contain no
                ' space.
                IDNumber = Mid(MemberComboBox.Text, 1, MemberComboBox.Text.IndexOf(" "))
                ' Must run before the parameters are built because it sets GlobalMemberID. If no
                ' row matches, the empty string is passed to the report.
                LookUpGlobalMemberIdNumber()
                Dim MemberFilterParameterNew As New Microsoft.Reporting.WinForms.ReportParameter("MemberFilterParameter", GlobalMemberID)
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {MemberFilterParameterNew})
                Dim MemberParameterNew As New Microsoft.Reporting.WinForms.ReportParameter("MemberParameter", MemberComboBox.Text)
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {MemberParameterNew})
                ' The table is filled for the whole customer; only the parameters name the member.
                OfficerCreditTableAdapter.Fill(DataDemonDataSet.OfficerCredit, GlobalCustomerID)
                Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                Me.ReportViewer1.ZoomPercent = 100
                Me.ReportViewer1.RefreshReport()
                lblSelect.Visible = False
            End If
        Catch ex As Exception
            ' The label stays visible and now prompts for a new selection.
            lblSelect.Text = "Select member to generate report"
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Each entry has the ID number, two spaces, then "Last, First MI", ordered by last name. The
    ''' selection handler depends on this layout.
    ''' </summary>
    Sub Load_Members()
        Try
            MemberComboBox.Items.Clear()
            Dim IDNumber As String = Nothing
            Dim LastName As String = Nothing
            Dim FirstName As String = Nothing
            Dim MI As String = Nothing
            Using objDbVKConnect As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            objDbVKConnect.Open()
            ' Only members in these four statuses are listed.
            Dim Query As String = "SELECT IDNumber,LastName, FirstName, MI " & " FROM MemberInformation WHERE Customers_CustomerID = @CustomerID " & " AND (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'CAREER') ORDER BY LastName"
            Dim objDbCmd As New MySql.Data.MySqlClient.MySqlCommand(Query, objDbVKConnect)
            objDbCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim objDbDR As MySql.Data.MySqlClient.MySqlDataReader
            ' CloseConnection closes the connection when the reader closes; the Using block
            ' disposes it as well.
            objDbDR = objDbCmd.ExecuteReader(CommandBehavior.CloseConnection)
            If objDbDR.HasRows Then
                Do While objDbDR.Read()
                    IDNumber = objDbDR("IDNumber").ToString
                    LastName = objDbDR("LastName").ToString
                    FirstName = objDbDR("FirstName").ToString
                    MI = objDbDR("MI").ToString
                    MemberComboBox.Items.Add(IDNumber & "  " & LastName & ", " & FirstName & " " & MI)
                Loop
            End If
            objDbDR.Close()
            objDbVKConnect.Close()
            objDbCmd.Dispose()
            objDbVKConnect.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub LookUpGlobalMemberIdNumber()
        ' Cleared first so a failed or empty lookup never leaves the previous member's ID in
        ' place.
        GlobalMemberID = String.Empty
        Try
            Using objDbVKConnect As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            objDbVKConnect.Open()
            Dim Query As String = Nothing
            Query = "SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDNumber"
            Dim objDbCmd As New MySql.Data.MySqlClient.MySqlCommand(Query, objDbVKConnect)
            objDbCmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            objDbCmd.Parameters.AddWithValue("@IDNumber", IDNumber)
            Dim objDbDR As MySql.Data.MySqlClient.MySqlDataReader
            objDbDR = objDbCmd.ExecuteReader(CommandBehavior.CloseConnection)
            If objDbDR.HasRows Then
                Do While objDbDR.Read()
                    ' If several rows share the ID number, the last one read wins.
                    GlobalMemberID = objDbDR("MemberID").ToString
                Loop
            End If
            objDbDR.Close()
            objDbVKConnect.Close()
            objDbCmd.Dispose()
            objDbVKConnect.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Handles the form's own wheel event, not the viewer's.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        MouseScroll = True
    End Sub
    ''' <summary>
    ''' Only the navigation right after a wheel turn on the form is cancelled.
    ''' </summary>
    Private Sub ReportViewer_PageNavigation(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            If MouseScroll = True Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub
    Private Sub frm_Close(sender As System.Object, e As System.EventArgs) Handles MyBase.FormClosed
        Try
            frmMembers.Cursor = Cursors.Default
        Catch
        End Try
        ' Disposes the form after closing, so it is not reused once shut.
        Me.Dispose()
    End Sub
End Class
