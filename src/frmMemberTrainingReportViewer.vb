' Shows a local training report for one member of the logged-in customer. On load it sets the
' report's two member parameters from frmMembers. If frmReportSelectorTree has a handle, it fills
' a member combo box and waits for a choice; otherwise it fills the Training table for
' frmMembers.GlobalMemberID and refreshes. Choosing a combo entry takes the ID number before the
' first space, looks up that member's MemberID in MySQL, then refills Training and refreshes the
' viewer. A mouse-wheel flag shared between two handlers cancels the next page navigation.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

Public Class frmMemberTrainingReportViewer
    ''' <summary>
    ''' Copied from frmLogin when the form instance is created, so later changes on frmLogin are not
    ''' seen here.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Written by LookUpGlobalMemberIdNumber and read by the combo handler's fill, so the lookup
    ''' must run first.
    ''' </summary>
    Dim GlobalMemberID As String = String.Empty
    Dim IDNumber As String = String.Empty
    ''' <summary>
    ''' Set by the wheel handler and cleared by the page-navigation handler.
    ''' </summary>
    Dim MouseScroll As Boolean = False
    Private Sub frmMemberTrainingReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim LoggedinCustomer As String = frmLogin.GlobalCustomerID
            Dim ReportParameter1 As ReportParameter = New ReportParameter("MemberFilterParameter", frmMembers.txtIDNumber.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter1})

            Dim rds As New ReportDataSource
            rds.Name = "DataSet1"
            rds.Value = TrainingBindingSource
            TrainingBindingSource.DataMember = "Training"
            TrainingBindingSource.DataSource = DataDemonDataSet
            ' Example: ID "1234", first "Ann", last "Lee" gives "1234  Ann Lee", with two spaces
            ' after the ID.
            Dim ReportParameter2 As ReportParameter = New ReportParameter("MemberParameter", frmMembers.txtIDNumber.Text + "  " + frmMembers.txtFirstName.Text + " " + frmMembers.txtLastName.Text)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter2})

            ' The selector branch sets no data here; the report is filled only after a combo
            ' choice.
            If frmReportSelectorTree.IsHandleCreated Then ' DISPLAY MEMBER SELECTOR
                lblSelect.Visible = True
                lblMember.Visible = True
                MemberComboBox.Visible = True
                Load_Members()
            Else ' LOAD SELECTED MEMBER
                lblSelect.Visible = False
                lblMember.Visible = False
                MemberComboBox.Visible = False
                lblSelect.Visible = False
                ' Uses frmMembers.GlobalMemberID, not this form's GlobalMemberID field, which is
                ' still empty at load.
                TrainingTableAdapter.FillBySelectedMember(DataDemonDataSet.Training, LoggedinCustomer, frmMembers.GlobalMemberID)
                ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 100
                ReportViewer1.RefreshReport()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub MemberComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MemberComboBox.SelectedIndexChanged
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            Me.Refresh()

            Dim CustomerID As String = String.Empty
            CustomerID = frmLogin.GlobalCustomerID

            ' Entries too short or with no space are ignored, so the report stays unchanged.
            If MemberComboBox.Text.Length > 4 And MemberComboBox.Text.Contains(" ") Then
                ' Mid is 1-based and IndexOf is 0-based, so the space's index equals the ID's
                ' length. Example: "1234  Lee, Ann Q" has its first space at 4, and Mid(text, 1,
                ' 4) gives "1234".
                IDNumber = Mid(MemberComboBox.Text, 1, MemberComboBox.Text.IndexOf(" "))

                Dim ReportParameter1 As ReportParameter = New ReportParameter("MemberFilterParameter", IDNumber)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter1})

                Dim ReportParameter2 As ReportParameter = New ReportParameter("MemberParameter", MemberComboBox.Text)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter2})

                ' Must run before the fill, which reads GlobalMemberID. If no row matches,
                ' GlobalMemberID is left empty.
                LookUpGlobalMemberIdNumber()
                TrainingTableAdapter.FillBySelectedMember(DataDemonDataSet.Training, CustomerID, GlobalMemberID)
                ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
                ReportViewer1.RefreshReport()
                lblSelect.Visible = False
            End If
        Catch ex As Exception
            ' Restores the prompt, because the "Please Wait" text would otherwise stay visible
            ' after a failure.
            lblSelect.Text = "Select member to generate report"
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub LookUpGlobalMemberIdNumber()
        ' Cleared first, so a lookup that fails or matches no row leaves it empty rather than
        ' keeping the previous member.
        GlobalMemberID = String.Empty
        Try
            Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()
            Dim Select_Command As String = "SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDNumber"
            Dim cmd As New MySqlCommand(Select_Command, cn)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmd.Parameters.AddWithValue("@IDNumber", IDNumber)
            ' CloseConnection makes closing the reader also close the connection.
            Dim rdr As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If rdr.HasRows Then
                ' If several rows match, the last MemberID read is kept.
                While rdr.Read
                    GlobalMemberID = rdr("MemberID").ToString()
                End While
            End If
            rdr.Close()
            cn.Close()
            cmd.Dispose()
            cn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Sub Load_Members()
        Try
            ' Cleared before refilling so repeated loads do not duplicate entries.
            MemberComboBox.Items.Clear()
            Dim Display1 As String = Nothing
            Dim Display2 As String = Nothing
            Dim Display3 As String = Nothing
            Dim Display4 As String = Nothing
            Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()
            ' Only these six statuses are listed, ordered by last name, and only for the logged-in
            ' customer.
            Dim SqlCommand As String = "SELECT IDNumber, LastName, FirstName, MI FROM MemberInformation WHERE Customers_CustomerID = @CustomerID " & " AND (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'SOCIAL' OR Status = 'ASSOCIATE' OR Status = 'CAREER') ORDER BY LastName"
            Dim cmd As New MySqlCommand(SqlCommand, cn)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim rdr As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If rdr.HasRows Then
                While rdr.Read
                    Display1 = rdr("IDNumber").ToString()
                    Display2 = rdr("LastName").ToString()
                    Display3 = rdr("FirstName").ToString()
                    Display4 = rdr("MI").ToString()
                    ' Example: "1234  Lee, Ann Q". The ID followed by a space is what the combo
                    ' handler parses back out. An empty MI leaves a trailing space.
                    MemberComboBox.Items.Add(Display1 + "  " + Display2 + ", " + Display3 + " " + Display4)
                End While
            End If
            rdr.Close()
            cn.Close()
            cmd.Dispose()
            cn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Handles the form's own wheel event, not the report viewer's.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        MouseScroll = True
    End Sub
    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' The first navigation after each wheel event on the form is cancelled.
            If MouseScroll = True Then
                MouseScroll = False
                ' Cancelling stops the viewer from changing page for this navigation. Later
                ' navigations go ahead until another wheel event.
                e.Cancel = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Try
            ' Restores the member form's cursor. Any error here is ignored, so closing continues.
            frmMembers.Cursor = Cursors.Default
        Catch ex As Exception
        End Try
        ' Disposes this form after it has closed.
        MyBase.Dispose()
    End Sub
End Class
