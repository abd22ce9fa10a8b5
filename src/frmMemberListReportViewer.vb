' Shows a printable member list report for the customer ID read from the login form, with a
' collapsible checked list of member statuses used as report filters. Loading fills the member
' table for that customer, and the refresh button turns the checked statuses into report
' parameters, refills the data and redraws the report. A form-wide flag set by mouse-wheel events
' cancels the viewer's next page change. Closing the form restores the default cursor on the
' report selector form and disposes this one.
Imports Microsoft.Reporting.WinForms



Public Class frmMemberListReportViewer
    ''' <summary>
    ''' Read from frmLogin once, when this form is created; a later change on the login form does
    ''' not reach this form.
    ''' </summary>
    Dim GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Set by the form's mouse-wheel handler and cleared by the page-navigation handler, so each
    ''' wheel event cancels at most one page change.
    ''' </summary>
    Private MouseScroll As Boolean = False
    Friend CustomerId As String = 1
    ''' <summary>
    ''' Loads the data before the report is first refreshed. The status list starts collapsed to one
    ''' row, and the prompt label asks for a selection.
    ''' </summary>
    Private Sub MembersReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, GlobalCustomerID)
        StatusCheckedListBox.Height = 20
        lblSelect.Visible = True
    End Sub

    ''' <summary>
    ''' Expands the collapsed status list so its items can be checked; RefreshButton_Click collapses
    ''' it again to 20.
    ''' </summary>
    Private Sub OpenListButton_Click(sender As Object, e As EventArgs) Handles OpenListButton.Click
        StatusCheckedListBox.Height = 244

    End Sub

    ''' <summary>
    ''' Builds one report parameter per status from list items 1 to 14, then refills the data and
    ''' redraws the report. The whole sequence is inside the Try, so a failure shows a message box
    ''' instead of closing the form.
    ''' </summary>
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        'Load report based on filtered member list selected
        Try
            lblSelect.Visible = True
            lblSelect.Text = ("Please Wait...  Generating Report")
            ' Forces the wait text to paint before the slower work below blocks the UI thread.
            Me.Refresh()
            Dim FilterList As String = "NONE"
            StatusCheckedListBox.Height = 20
            ' A check state of 1 is CheckState.Checked, so an indeterminate item (state 2) does
            ' not count as selected.
            If StatusCheckedListBox.GetItemCheckState(1) = 1 Then
                FilterList = "ACTIVE"
            End If
            Dim ActiveParameter As ReportParameter = New ReportParameter("ActiveParameter", FilterList)
            ' Each call passes a single-element array and sets only that named parameter. All
            ' fourteen must be set before RefreshReport for the report to use the new values.
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ActiveParameter})
            If StatusCheckedListBox.GetItemCheckState(2) = 1 Then
                FilterList = "ASSOCIATE"
            End If
            Dim AssociateParameter As ReportParameter = New ReportParameter("AssociateParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {AssociateParameter})
            If StatusCheckedListBox.GetItemCheckState(3) = 1 Then
                FilterList = "CAREER"
            End If
            Dim CareerParameter As ReportParameter = New ReportParameter("CareerParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {CareerParameter})
            If StatusCheckedListBox.GetItemCheckState(4) = 1 Then
                FilterList = "DECEASED"
            End If
            Dim DeceasedParameter As ReportParameter = New ReportParameter("DeceasedParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {DeceasedParameter})
            If StatusCheckedListBox.GetItemCheckState(5) = 1 Then
                FilterList = "DISABILITY"
            End If
            Dim Disabilityparameter As ReportParameter = New ReportParameter("DisabilityParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Disabilityparameter})
            If StatusCheckedListBox.GetItemCheckState(6) = 1 Then
                FilterList = "INACTIVE"
            End If
            Dim Inactiveparameter As ReportParameter = New ReportParameter("InactiveParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Inactiveparameter})
            If StatusCheckedListBox.GetItemCheckState(7) = 1 Then
                FilterList = "MEDICAL LEAVE"
            End If
            Dim Medicalparameter As ReportParameter = New ReportParameter("MedicalParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Medicalparameter})
            If StatusCheckedListBox.GetItemCheckState(8) = 1 Then
                FilterList = "MILITARY LEAVE"
            End If
            Dim Militaryparameter As ReportParameter = New ReportParameter("MilitaryParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Militaryparameter})
            If StatusCheckedListBox.GetItemCheckState(9) = 1 Then
                FilterList = "PROBATIONARY"
            End If
            Dim Probationaryparameter As ReportParameter = New ReportParameter("ProbationaryParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Probationaryparameter})
            If StatusCheckedListBox.GetItemCheckState(10) = 1 Then
                FilterList = "RESIGNED"
            End If
            Dim Resignedparameter As ReportParameter = New ReportParameter("ResignedParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Resignedparameter})
            If StatusCheckedListBox.GetItemCheckState(11) = 1 Then
                FilterList = "RETIRED"
            End If
            Dim Retiredparameter As ReportParameter = New ReportParameter("RetiredParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Retiredparameter})
            If StatusCheckedListBox.GetItemCheckState(12) = 1 Then
                FilterList = "SOCIAL"
            End If
            Dim Socialparameter As ReportParameter = New ReportParameter("SocialParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Socialparameter})
            If StatusCheckedListBox.GetItemCheckState(13) = 1 Then
                FilterList = "SUPPORT STAFF"
            End If
            Dim Supportparameter As ReportParameter = New ReportParameter("SupportParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Supportparameter})
            If StatusCheckedListBox.GetItemCheckState(14) = 1 Then
                FilterList = "TERMINATED"
            End If
            Dim Terminatedparameter As ReportParameter = New ReportParameter("TerminatedParameter", FilterList)
            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Terminatedparameter})
            ' Re-queries the member table for the same customer so the redrawn report reads
            ' current data.
            Me.MemberInformationTableAdapter.Fill(Me.DataDemonDataSet.MemberInformation, GlobalCustomerID)
            ' Print layout at a fixed 100 percent zoom, applied on every refresh so earlier zoom
            ' changes are reset.
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.ZoomMode = ZoomMode.Percent
            ReportViewer1.ZoomPercent = 100
            ReportViewer1.RefreshReport()
            ' The label is hidden only on success. On failure the catch block leaves it visible
            ' with the selection prompt restored.
            lblSelect.Visible = False
        Catch ex As Exception
            lblSelect.Text = "Select members to generate report"
            MessageBox.Show(ex.Message, "Error generating report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Handles the wheel on the form itself. The event does not carry the scroll direction, so
    ''' every wheel movement sets the flag.
    ''' </summary>
    Private Sub ReportViewer_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        MouseScroll = True
    End Sub
    Private Sub ReportViewer_PageNavigation(sender As Object, e As PageNavigationEventArgs) Handles ReportViewer1.PageNavigation
        Try
            ' While the flag is set, the next page change is cancelled and the flag cleared.
            If MouseScroll Then
                MouseScroll = False
                ' Cancelling keeps the viewer on the current page, so a wheel movement does not
                ' also flip pages.
                e.Cancel = True
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Any error while resetting the cursor is ignored so Dispose still runs.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        'Turn off wait cursor
        Try
            ' Reaches the selector form through its default instance; this handler only restores
            ' its cursor.
            frmReportSelectorTree.Cursor = Cursors.Default
        Catch
        End Try
        Me.Dispose()
    End Sub


End Class
