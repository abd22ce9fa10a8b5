' Shows a tree of report names and opens the matching report viewer as a modal dialog when the
' user picks a blue node. Dispatch is by exact node text. For the event-attendance and hours
' reports, the handler first stores a category string in the shared EventType field, so one viewer
' can serve several categories. After each blue-node pick, the selection is cleared so the same
' node can be picked again. Exceptions from the pick are shown in a message box, and the form
' disposes itself when it closes.
Imports System.ComponentModel
Imports System.IO

Public Class frmReportSelectorTree

    ''' <summary>
    ''' Category string set just before certain viewers open, e.g. "Drills" or "Monthly Meeting". It
    ''' is Friend, so other forms in the assembly can read it while the dialog is open. It is never
    ''' reset. A report that sets no category leaves the last one in place: picking "Training Hours"
    ''' and then "Member List" leaves it as "Training".
    ''' </summary>
    Friend EventType As String

    ''' <summary>
    ''' Updates the main menu's reports label when this form loads. The empty Catch discards any
    ''' failure, so a load problem here never stops the form from opening.
    ''' </summary>
    Private Sub frmReportSelectorTree_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Uses the Visual Basic default instance of the main menu form, so it changes that
            ' shared instance and not a new copy.
            frmMainMenu.lblReports.Text = "Reports"


        Catch

        End Try


    End Sub



    ''' <summary>
    ''' Runs each time a node becomes selected. The checks below are separate If blocks, not ElseIf,
    ''' so every comparison is evaluated on each pick. A text opens only the dialogs whose condition
    ''' is that exact string. Each ShowDialog blocks until its viewer closes, so the later checks
    ''' and the selection reset run only afterwards.
    ''' </summary>
    Private Sub ReportSeletorTreeView_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles ReportSeletorTreeView.AfterSelect

        Try
            ' Only blue nodes act as report entries. Nodes of any other colour do nothing and stay
            ' selected, because the reset below is inside this block. Color equality also compares
            ' the colour's name, so a node coloured with Color.FromArgb(0, 0, 255) would not match
            ' Color.Blue and would be ignored.
            If ReportSeletorTreeView.SelectedNode.ForeColor = Color.Blue Then

                ' Worked example: picking "List of drills attended by a member" sets EventType to
                ' "Drills" and opens the per-member attendance viewer. The "members that attended"
                ' wording opens the attendees-list viewer instead. These two viewers serve the
                ' drill, meeting, training, miscellaneous, fire prevention and stand-by entries,
                ' which differ only in EventType.
                If ReportSeletorTreeView.SelectedNode.Text = "List of drills attended by a member" Then
                    EventType = "Drills"
                    frmEventAttendanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of members that attended a drill" Then
                    EventType = "Drills"
                    frmEventAttendeesListReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of meetings attended by a member" Then
                    ' The stored category is "Monthly Meeting", not the word "meeting" used in the
                    ' node text.
                    EventType = "Monthly Meeting"
                    frmEventAttendanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of members that attended a meeting" Then
                    EventType = "Monthly Meeting"
                    frmEventAttendeesListReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of training by a member" Then
                    EventType = "Training"
                    frmEventAttendanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of members that attended training" Then
                    EventType = "Training"
                    frmEventAttendeesListReportViewer.ShowDialog()
                End If


                ' Same pairing as above with the category "Miscellaneous". Only the EventType
                ' value tells the shared viewer which kind of event to use.
                If ReportSeletorTreeView.SelectedNode.Text = "List of miscellaneous events attended by a member" Then
                    EventType = "Miscellaneous"
                    frmEventAttendanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of members that attended miscellaneous events" Then
                    EventType = "Miscellaneous"
                    frmEventAttendeesListReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "List of fire prevention events attended by a member" Then
                    EventType = "Fire Prevention"
                    frmEventAttendanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of members that attended fire prevention events" Then
                    EventType = "Fire Prevention"
                    frmEventAttendeesListReportViewer.ShowDialog()
                End If

                ' The category string is "Stand-By", with a capital B and a hyphen. Node text and
                ' category are separate strings and need not match each other.
                If ReportSeletorTreeView.SelectedNode.Text = "List of stand-by attended by a member" Then
                    EventType = "Stand-By"
                    frmEventAttendanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of members that attended a stand-by" Then
                    EventType = "Stand-By"
                    frmEventAttendeesListReportViewer.ShowDialog()
                End If

                ' The hours viewer is shared by "Drill Hours" and "Training Hours". EventType
                ' ("Drills" or "Training") is its only difference between the two picks.
                If ReportSeletorTreeView.SelectedNode.Text = "Drill Hours" Then
                    EventType = "Drills"
                    frmISOtrainingHoursReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Training Hours" Then
                    EventType = "Training"
                    frmISOtrainingHoursReportViewer.ShowDialog()
                End If


                ' From here on, most entries open a viewer without touching EventType, so any of
                ' those viewers that read the field would see whatever the last event-type pick
                ' stored.
                If ReportSeletorTreeView.SelectedNode.Text = "Structure Fire Personnel Response" Then
                    frmISOstructureFirePersonnelReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Member List" Then
                    frmMemberListReportViewer.ShowDialog()
                End If


                ' The comparison is of the whole string, so "Incident List" does not match
                ' "Incident List Filtered"; each label opens only its own viewer.
                If ReportSeletorTreeView.SelectedNode.Text = "Incident List" Then
                    frmIncidentListReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Incident List Filtered" Then
                    frmIncidentListFilteredReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Incident Summary by Dispatch Information" Then
                    frmIncidentSumaryReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Incident Summary by NFIRS Type" Then
                    frmIncidentTypeSummaryReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Incident Summary by NFIRS Action Taken" Then
                    frmIncidentActionTakenSummaryReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Average Enroute Times" Then
                    frmIncidentEnouteTimesReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Average Onscene Times" Then
                    frmIncidentOnsceneTimesReportViewer.ShowDialog()
                End If

                ' The incident attendance reports use their own viewers rather than the shared
                ' event viewers, so no category is set for them.
                If ReportSeletorTreeView.SelectedNode.Text = "List of incidents attended by a member" Then
                    frmIncidentAttendanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of members that attended incidents" Then
                    frmIncidentAttendeesListReportViewer.ShowDialog()
                End If


                ' Each month-view entry has a dedicated viewer and sets no category.
                If ReportSeletorTreeView.SelectedNode.Text = "Incidents (month view)" Then
                    frmIncidentAttendanceMonthReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Drills (month view)" Then
                    frmDrillsByMonthReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Meetings (month view)" Then
                    frmMeetingAttendanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Training (month view)" Then
                    frmTrainingByMonthReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Miscellaneous (month view)" Then
                    frmMiscByMonthReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Member Inventory" Then
                    frmMemberInventoryReportViewer.ShowDialog()
                End If

                ' "Member Education" and "List of courses completed by a member" both open the
                ' same viewer, so a change to that viewer affects both entries.
                If ReportSeletorTreeView.SelectedNode.Text = "Member Education" Then
                    frmMemberTrainingReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Compartment List" Then
                    frmCompartmentListReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Inventory by Location" Then
                    frmEquipmentInventoryReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Inventory by Item" Then
                    frmInventoryByItemReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Complete Equipment Inventory" Then
                    frmCompleteEquipmentInventoryReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Complete Member Inventory" Then
                    frmCompleteMemberInventoryReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Member Points" Then
                    frmMemberPointsReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "LOSAP Report" Then
                    frmLosapReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Chief's Report" Then
                    frmChiefsReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Pack Inventory" Then
                    frmScbaPackInventoryReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Cylinder Inventory" Then
                    frmScbaCylinderInventoryReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Mask Inventory" Then
                    frmScbaMaskInventoryReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Pack Maintenance" Then
                    frmScbaPackMaintenanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Cylinder Maintenance" Then
                    frmScbaCylinderMaintenanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Mask Maintenance" Then
                    frmScbaMaskMaintenanceReportViewer.ShowDialog()
                End If

                ' The node text must match this spelling character for character. A blue node
                ' whose text matches no check opens nothing, raises no error, and is simply
                ' deselected.
                If ReportSeletorTreeView.SelectedNode.Text = "Fuel Useage Log" Then
                    frmFuelLogReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Water Useage Log" Then
                    frmWaterLogReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Top Responders" Then
                    frmTopRespondersReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Top Drill Attendance" Then
                    frmTopDrillAttendanceReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Incident attendance percentage" Then
                    frmIncidentAttendancePercentageReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Drivers License" Then
                    frmDriversLicenseReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Length of Service" Then
                    frmLengthOfServiceReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Current Firefighter List" Then
                    frmCurrentFirefighterReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Current Interior Firefighter List" Then
                    frmCurrentInteriorFirefightersReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Current Medical Personnel" Then
                    frmCurrentMedicalPersonnelReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Current Fire Police List" Then
                    frmCurrentFirePoliceReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Current Life Member List" Then
                    frmCurrentLifeMembersReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Member Status" Then
                    frmMemberStatusReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Emergency Contact Information" Then
                    frmEmergencyContactReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Current Drivers List" Then
                    frmCurrentDriversReportViewer.ShowDialog()
                End If

                ' The trailing period is part of the text that must match.
                If ReportSeletorTreeView.SelectedNode.Text = "Workmans Comp." Then
                    frmWorkmansCompReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Mailing Labels" Then
                    frmMailingLabelsReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Member Hours" Then
                    frmMemberHoursReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of members by course completion" Then
                    frmTrainingReportByCourseReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of courses completed by a member" Then
                    frmMemberTrainingReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of members with course completion" Then
                    frmCompletedEducationReportViewer.ShowDialog()
                End If

                ' The two matrix entries differ only after "Member Qualified", and each is
                ' compared as a whole string.
                If ReportSeletorTreeView.SelectedNode.Text = "Member Qualified to Operate Matrix" Then
                    frmMemberQualifiedDateReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Member Qualified Expiration Date Matrix" Then
                    frmMemberQualifedExpirationReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Apparatus Usage" Then
                    frmApparatusUseageReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "OSHA Report" Then
                    frmOshaReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Scheduled Maintenance" Then
                    frmScheduledApparatusMaintenaceReportViwer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Completed Maintenance" Then
                    frmCompletedApparatusMaintenanceReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Personal Vehicle Usage" Then
                    frmPersonalVehicleUsageReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Call Volume Totals by Weekday" Then
                    frmCallVolumeByWeekdayReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Call Volume Totals by Month" Then
                    frmCallVolumeByMonthReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Member Drill & Training Details" Then
                    frmDrillAndTrainingDetailsWithHoursReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Elected Positions Held" Then
                    frmMemberElectedPosHeldReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "List of members by drill completion" Then
                    frmDrillAttendanceByDescriptionReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Vehicle Operation Hours" Then
                    frmVehicleOperationReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Detailed Member Attendance Report" Then
                    frmDetailedMemberAttendanceReportViewer.ShowDialog()
                End If


                ' The text uses "Stand-by" in lower case after the hyphen. String = under the
                ' default Option Compare Binary is case-sensitive, so the node text must match
                ' this casing exactly.
                If ReportSeletorTreeView.SelectedNode.Text = "Stand-by (month view)" Then
                    frmStandbyByMonthReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Drill & Training Hours (month view)" Then
                    frmDrillAndTrainingHoursByMonthReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Drill & Training Attendance (month view)" Then
                    frmDrillAndTrainingAttendanceReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Fundraiser Attendance (month view)" Then
                    frmFundRaiserAttendanceByMonthReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Firefighter Casualty List" Then
                    frmFirefighterCasualtyReportViewer.ShowDialog()
                End If

                ' The node text must use this exact spelling for the viewer to open.
                If ReportSeletorTreeView.SelectedNode.Text = "Civillian Casualty List" Then
                    frmCivilianCasualtyReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Cancer Bill Report" Then
                    frmCancerBillReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Birthday List" Then
                    frmBirthdayListReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Mutual Aid Given by Department" Then
                    frmMutualAidGivenReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Mutual and Automatic Aid Totals" Then
                    frmMutualAidTotalsReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Detailed Attendance Audit" Then
                    frmAttendanceAuditReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Supplemental Location Totals" Then
                    frmSupplementalLocationTotalReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Daily Incident Report" Then
                    frmDailyIncidentReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Current Haz-Mat Team" Then
                    frmCurrentHazMatTeamReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Current Dive Team" Then
                    frmCurrentDiversReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Current Technical Rescue Team" Then
                    frmCurrentTechnicalRescueTeamReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Current Fire Investigation Team" Then
                    frmCurrentFireInvestigationeamReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Current Fire Coordinators" Then
                    frmCurrentFireCoordinatorsReportViewe.ShowDialog()
                End If

                ' "(Month View)" is capitalised here, unlike the other month-view entries. The
                ' node must carry this exact casing.
                If ReportSeletorTreeView.SelectedNode.Text = "Truck Checks (Month View)" Then
                    frmTruckChecksByMonthReportViewer.ShowDialog()
                End If


                If ReportSeletorTreeView.SelectedNode.Text = "Incident No Response" Then
                    frmIncidentNoResponseReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Completed Inventory Checklist" Then
                    frmCompletedInventoryChecklistReportViewer.ShowDialog()
                End If

                ' The inventory and equipment checklists each have separate completed and
                ' deficient viewers, chosen only by the node text.
                If ReportSeletorTreeView.SelectedNode.Text = "Deficient Inventory Checklist" Then

                    frmDeficientInventoryChecklistReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Completed Equipment Checklist" Then

                    frmCompletedEquipmentChecklistReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Deficient Equipment Checklist" Then

                    frmDeficientEquipmentChecklistReportViewer.ShowDialog()
                End If

                If ReportSeletorTreeView.SelectedNode.Text = "Member Attendance Percentages" Then

                    frmAttendancePercentagesReportViewer.ShowDialog()
                End If

                ' This entry opens a data export form instead of a report viewer, through the same
                ' modal mechanism.
                If ReportSeletorTreeView.SelectedNode.Text = "Export Data to CSV File" Then

                    frmExportData.ShowDialog()
                End If

                ' Clearing the selection after the dialog closes means a later click on the same
                ' node counts as a new selection and fires AfterSelect again. Without this,
                ' re-clicking the node that is already selected would do nothing. If an exception
                ' occurs earlier in the block, this line is skipped and the node stays selected.
                ReportSeletorTreeView.SelectedNode = Nothing

            End If
        Catch ex As Exception
            ' Restores the normal cursor before the error message, so a cursor changed on this
            ' form does not stay in place behind the dialog.
            Me.Cursor = Cursors.Default
            ' Shows only the exception message and then returns, so the error is reported and the
            ' form stays usable.
            MessageBox.Show(ex.Message, "Report Selection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form once it has closed. A form shown with ShowDialog is not disposed by
    ''' closing alone, so this frees it either way. After disposal, the next use of the form's
    ''' Visual Basic default instance creates a fresh one.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
End Class
