' Lets the user pick member statuses from a collapsible checklist and renders a mailing-labels
' local report for the logged-in customer. The refresh button turns checklist items 1 to 14 into
' fourteen named report parameters, fills the member table for the customer ID taken from the
' login form, then renders in print layout at 100 percent. A flag shared by the mouse-wheel and
' page-navigation handlers lets a wheel event cancel the next page turn. Closing restores the
' report selector's cursor and disposes the form.
Imports System
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Public Class frmMailingLabelsReportViewer
    ''' <summary>
    ''' Read once when this form instance is created, so a later change on the login form is not
    ''' seen by this instance.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Starts False, so a page navigation before any wheel event goes through.
    ''' </summary>
    Dim MouseScroll As Boolean = False


    ''' <summary>
    ''' The checklist starts collapsed to a single-row height and stays that way until the open
    ''' button is clicked.
    ''' </summary>
    Private Sub frmMailingLabelsReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StatusCheckedListBox.Height = 20 'Status Checklist
        lblSelect.Visible = True
    End Sub

    ''' <summary>
    ''' 244 is the expanded height; both load and refresh set it back to the collapsed 20.
    ''' </summary>
    Private Sub OpenListButton_Click_1(sender As Object, e As EventArgs) Handles OpenListButton.Click
        'Open status checklist
        StatusCheckedListBox.Height = 244
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Try
            lblSelect.Visible = True
            lblSelect.Text = "Please Wait...  Generating Report"
            ' Repaints now so the wait text shows before the fill and render block the UI thread.
            Me.Refresh()

            'Member Status filter
            '--------------------------------------------------------------------------------
            Dim Status As String = "NONE"

            StatusCheckedListBox.Height = 20
            ' Index 0 is never read; indexes 1 through 14 each feed one parameter in list order,
            ' so reordering the checklist items changes which parameter gets which status. A list
            ' with fewer than 15 items makes GetItemCheckState throw, which lands in the Catch.
            If StatusCheckedListBox.GetItemCheckState(1) = CheckState.Checked Then
                Status = "ACTIVE"
            End If
            Dim StatusActiveParamerter As New ReportParameter("ActiveParameter", Status)
            ' Each call sets only the one named parameter, and the name must match a parameter
            ' defined in the report.
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusActiveParamerter})

            If StatusCheckedListBox.GetItemCheckState(2) = CheckState.Checked Then
                Status = "ASSOCIATE"
            End If
            Dim StatusAssociateParamerter As New ReportParameter("AssociateParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusAssociateParamerter})

            If StatusCheckedListBox.GetItemCheckState(3) = CheckState.Checked Then
                Status = "CAREER"
            End If
            Dim StatusCareerParamerter As New ReportParameter("CareerParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusCareerParamerter})

            If StatusCheckedListBox.GetItemCheckState(4) = CheckState.Checked Then
                Status = "DECEASED"
            End If
            Dim StatusDeceasedParamerter As New ReportParameter("DeceasedParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusDeceasedParamerter})

            If StatusCheckedListBox.GetItemCheckState(5) = CheckState.Checked Then
                Status = "DISABILITY"
            End If
            Dim StatusDisabilityParamerter As New ReportParameter("DisabilityParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusDisabilityParamerter})

            If StatusCheckedListBox.GetItemCheckState(6) = CheckState.Checked Then
                Status = "INACTIVE"
            End If
            Dim StatusInactiveParamerter As New ReportParameter("InactiveParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusInactiveParamerter})

            If StatusCheckedListBox.GetItemCheckState(7) = CheckState.Checked Then
                Status = "MEDICAL LEAVE"
            End If
            Dim StatusMedicalParamerter As New ReportParameter("MedicalParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusMedicalParamerter})

            If StatusCheckedListBox.GetItemCheckState(8) = CheckState.Checked Then
                Status = "MILITARY LEAVE"
            End If
            Dim StatusMilitaryParamerter As New ReportParameter("MilitaryParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusMilitaryParamerter})

            If StatusCheckedListBox.GetItemCheckState(9) = CheckState.Checked Then
                Status = "PROBATIONARY"
            End If
            Dim StatusProbationaryParamerter As New ReportParameter("ProbationaryParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusProbationaryParamerter})

            If StatusCheckedListBox.GetItemCheckState(10) = CheckState.Checked Then
                Status = "RESIGNED"
            End If
            Dim StatusResignedParamerter As New ReportParameter("ResignedParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusResignedParamerter})

            If StatusCheckedListBox.GetItemCheckState(11) = CheckState.Checked Then
                Status = "RETIRED"
            End If
            Dim StatusRetiredParamerter As New ReportParameter("RetiredParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusRetiredParamerter})

            If StatusCheckedListBox.GetItemCheckState(12) = CheckState.Checked Then
                Status = "SOCIAL"
            End If
            Dim StatusSocialParamerter As New ReportParameter("SocialParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusSocialParamerter})

            If StatusCheckedListBox.GetItemCheckState(13) = CheckState.Checked Then
                Status = "SUPPORT STAFF"
            End If
            Dim StatusSupportParamerter As New ReportParameter("SupportParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusSupportParamerter})

            If StatusCheckedListBox.GetItemCheckState(14) = CheckState.Checked Then
                Status = "TERMINATED"
            End If
            Dim StatusTerminatedParamerter As New ReportParameter("TerminatedParameter", Status)
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {StatusTerminatedParamerter})
            '---------------------------------------------------------------------------------------


            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, CInt(GlobalCustomerID))     'Load the data in the report viewer

            'Report settings
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ' By this point the member table holds this customer's rows; CInt throws on a
            ' non-numeric ID, which sends control to the Catch before any display settings change.
            ' ZoomMode must be Percent for ZoomPercent to take effect.
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
            Me.ReportViewer1.ZoomPercent = 100
            ' Renders with the freshly filled data and the parameters set above; the wait label is
            ' hidden only after this returns.
            Me.ReportViewer1.RefreshReport()
            lblSelect.Visible = False
        Catch ex As Exception
            ' On any failure the label stays visible with the prompt restored, and any parameters
            ' set before the error remain on the report.
            lblSelect.Text = "Select members to print"
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Handles the form's wheel event rather than the viewer's, and only raises the flag.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseWheel
        MouseScroll = True         'Report is being viewed by using the mouse
    End Sub

    Private Sub ReportViewer_PageNavigation(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' One navigation is cancelled per raised flag, however many wheel events came before
            ' it; navigations with the flag down go through.
            If MouseScroll Then
                MouseScroll = False
                e.Cancel = True
            End If
        Catch
            'ignore errors
        End Try
    End Sub

    ''' <summary>
    ''' Errors from resetting the selector's cursor are swallowed so Dispose still runs.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        Try
            frmReportSelectorTree.Cursor = System.Windows.Forms.Cursors.Default
        Catch
            'ignore errors
        End Try
        MyBase.Dispose()
    End Sub


End Class
