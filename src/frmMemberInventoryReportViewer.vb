' Shows one member's inventory in a local report. On load it checks which caller forms have
' handles: with the report selector tree open it fills a combo box of members from MySQL, and with
' the members form or the member inventory form open it reads the member straight from that form's
' text boxes. Picking a combo entry takes the ID number off the front of the text, looks up the
' matching MemberID, fills the Inventory table through the table adapter and refreshes the report.
' Both report parameters are set before each fill.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

Public Class frmMemberInventoryReportViewer

    ''' <summary>
    ''' Copied from frmLogin when the form is created. The customer ID goes through CInt before each
    ''' fill, so text that is not an integer raises an error, which the handler's Catch shows in a
    ''' message box.
    ''' </summary>
    Dim MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Set only by LookUpGlobalMemberIdNumber. It stays empty when no member matches the ID number.
    ''' </summary>
    Dim GlobalMemberID As String = String.Empty

    ''' <summary>
    ''' Holds the ID number taken from the combo text. It must be set before
    ''' LookUpGlobalMemberIdNumber runs, because the query reads it.
    ''' </summary>
    Dim IDNumber As String = String.Empty
    Dim MouseScroll As Boolean = False

    Private Sub frmMemberInventoryReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            ' The three handle checks are independent. If both frmMembers and frmMemberInventory
            ' are open, both blocks run, and the second fill and refresh are the ones left on
            ' screen.
            If frmReportSelectorTree.IsHandleCreated Then
                lblSelect.Visible = True
                lblMember.Visible = True
                MemberComboBox.Visible = True
                Call Load_Members()
            Else
                lblSelect.Visible = False
                lblMember.Visible = False
                MemberComboBox.Visible = False
            End If

            If frmMembers.IsHandleCreated Then
                ' The filter parameter gets the visible ID number, while the fill below uses
                ' MemberIDTextBox.
                Dim rptParamater1 As New ReportParameter("MemberFilterParameter", frmMembers.txtIDNumber.Text)
                ReportViewer1.LocalReport.SetParameters(rptParamater1)

                Dim rptParamater2 As New ReportParameter("MemberParameter", frmMembers.txtIDNumber.Text & "  " & frmMembers.txtFirstName.Text & " " & frmMembers.txtLastName.Text)
                ReportViewer1.LocalReport.SetParameters(rptParamater2)

                lblSelect.Visible = False

                Me.InventoryTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), frmMembers.MemberIDTextBox.Text)

                ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 100

                ReportViewer1.RefreshReport()

                ' Puts the default cursor back on the calling form once the report is drawn.
                frmMembers.Cursor = Cursors.Default

            End If

            If frmMemberInventory.IsHandleCreated Then
                ' Unlike the frmMembers branch, the filter parameter here and the fill both use
                ' GlobalMemberIDTextBox.
                Dim rptParamater1 As New ReportParameter("MemberFilterParameter", frmMemberInventory.GlobalMemberIDTextBox.Text)
                ReportViewer1.LocalReport.SetParameters(rptParamater1)

                Dim rptParamater2 As New ReportParameter("MemberParameter", frmMemberInventory.IDNumberTextBox.Text & "  " & frmMemberInventory.FirstNameTextBox.Text & " " & frmMemberInventory.LastNameTextBox.Text)
                ReportViewer1.LocalReport.SetParameters(rptParamater2)

                lblSelect.Visible = False

                Me.InventoryTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), frmMemberInventory.GlobalMemberIDTextBox.Text)

                ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

                ReportViewer1.RefreshReport()

                frmMemberInventory.Cursor = Cursors.Default

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub MemberComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MemberComboBox.SelectedIndexChanged
        Try


            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"

            ' Repaints the form so the wait text shows before the database work blocks the UI
            ' thread.
            Me.Refresh()

            ' For "1234  Smith, John A", IndexOf(" ") is 4, and Mid, which counts from 1, takes 4
            ' characters, giving "1234". This depends on the ID never containing a space.
            If MemberComboBox.Text.Length > 4 And MemberComboBox.Text.Contains(" ") Then

                IDNumber = Mid(MemberComboBox.Text, 1, MemberComboBox.Text.IndexOf(" "))

                Dim rptParamater1 As New ReportParameter("MemberFilterParameter", IDNumber)
                ReportViewer1.LocalReport.SetParameters(rptParamater1)

                Dim rptParamater2 As New ReportParameter("MemberParameter", MemberComboBox.Text)
                ReportViewer1.LocalReport.SetParameters(rptParamater2)

                ' Turns IDNumber into GlobalMemberID for the fill. If nothing matches, the fill
                ' gets an empty member ID.
                Call LookUpGlobalMemberIdNumber()

                lblSelect.Visible = False

                Me.InventoryTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalMemberID)

                ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)

                ReportViewer1.RefreshReport()

            End If

        Catch ex As Exception
            ' On failure, the prompt text comes back and the selector tree's cursor is reset.
            lblSelect.Text = "Select member to generate report"
            frmReportSelectorTree.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub LookUpGlobalMemberIdNumber()
        ' Cleared first so that a failed or empty lookup does not leave the previous member's ID
        ' in place.
        GlobalMemberID = String.Empty
        Try


            Using cnData As New MySqlConnection(MysqlDatabaseConnectionString)
            cnData.Open()

            Dim Sql As String = "SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDNumber"
            Dim cmdData As New MySqlCommand(Sql, cnData)
            cmdData.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmdData.Parameters.AddWithValue("@IDNumber", IDNumber)
            Dim rdData As MySqlDataReader

            ' CloseConnection closes the connection when the reader is closed.
            rdData = cmdData.ExecuteReader(CommandBehavior.CloseConnection)
            If rdData.HasRows Then
                ' If several rows match, each overwrites the last, so the final row's MemberID is
                ' kept.
                Do While rdData.Read
                    GlobalMemberID = rdData.Item("MemberID").ToString
                Loop

            End If
            rdData.Close()
            cnData.Close()

            cmdData.Dispose()
            cnData.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub Load_Members()
        Try

            ' Cleared so that calling this again does not add the members twice.
            MemberComboBox.Items.Clear()

            Dim IDnumberDr, LastNameDr, FirstNameDr, MIDr As String
            IDnumberDr = ""
            LastNameDr = ""
            FirstNameDr = ""
            MIDr = ""


            Using cnMemberData As New MySqlConnection(MysqlDatabaseConnectionString)
            cnMemberData.Open()

            ' Lists only members with one of the four statuses, sorted by last name.
            Dim SQL As String = "SELECT IDNumber,LastName, FirstName, MI  FROM MemberInformation WHERE Customers_CustomerID = @CustomerID " & " AND (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'CAREER') ORDER BY LastName"
            Dim cmdMemberData As MySqlCommand = New MySqlCommand(SQL, cnMemberData)
            cmdMemberData.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim drMemberData As MySqlDataReader

            drMemberData = cmdMemberData.ExecuteReader(CommandBehavior.CloseConnection)
            If drMemberData.HasRows Then
                Do While drMemberData.Read
                    IDnumberDr = drMemberData.Item("IDNumber").ToString
                    LastNameDr = drMemberData.Item("LastName").ToString
                    FirstNameDr = drMemberData.Item("FirstName").ToString
                    MIDr = drMemberData.Item("MI").ToString

                    ' Builds entries such as "1234  Smith, John A". The selection handler expects
                    ' the ID number before the first space.
                    MemberComboBox.Items.Add(IDnumberDr & "  " & LastNameDr & ", " & FirstNameDr & " " & MIDr)
                Loop

            End If

            drMemberData.Close()
            cnMemberData.Close()
            cmdMemberData.Dispose()
            cnMemberData.Dispose()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Fires on the form's own wheel event and only raises a flag for the navigation handler.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel

        MouseScroll = True

    End Sub

    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' Each wheel event on the form cancels only the next navigation.
            If MouseScroll = True Then
                MouseScroll = False
                ' Cancelling keeps the viewer on its current page.
                e.Cancel = True
            End If
        Catch

        End Try
    End Sub


    ''' <summary>
    ''' Resets the cursor on frmMembers. Any error doing so is ignored, and the form is then
    ''' disposed.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As System.EventArgs) Handles MyBase.FormClosed
        Try
            frmMembers.Cursor = Cursors.Default

        Catch

        End Try
        MyBase.Dispose()
    End Sub


End Class
