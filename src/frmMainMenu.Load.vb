' Start of the main menu.
Partial Public Class frmMainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the department's settings, draws the charts for the current year, counts the current
    ''' alerts on a background thread and starts watching for input for the auto log-out.
    ''' </summary>
    Private Sub frmMainMenu_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            lblCurrentUser.Text = frmLogin.CurrentUser
            lblSoftwareVersion.Text = "Version " & My.Application.Info.Version.ToString
            lblCopyright.Text = My.Application.Info.Copyright
            PicExpressText.Visible = frmLogin.ExpressTextButtonEnabled
            lblExpressText.Visible = frmLogin.ExpressTextButtonEnabled
            ' Each tuple pairs a menu picture and its label with one permission flag, so both are
            ' shown or hidden together. Some tiles share a flag: the inventory and inventory-check
            ' tiles, and the maintenance and equipment-check tiles.
            For Each tile In {(PicStation, lblStation, frmLogin.StationButtonEnabled), (PicMembers, lblMembers, frmLogin.MembersButtonEnabled), (PicUsers, lblUsers, frmLogin.AdminButtonEnabled),
                              (PicOfficers, lblOfficers, frmLogin.OfficersButtonEnabled), (PicCalendar, lblCalendar, frmLogin.CalendarButtonEnabled), (PicAttendance, lblAttendance, frmLogin.AttendanceButtonEnabled),
                              (PicIncidents, lblIncidents, frmLogin.IncidentsButtonEnabled), (PicApparatus, lblApparatus, frmLogin.ApparatusButtonEnabled), (PicMaintenance, lblMaintenance, frmLogin.EquipmentMaintButtonEnabled),
                              (PicInventory, lblInventory, frmLogin.InventoryButtonEnabled), (PicCheckInventory, lblCheckInventory, frmLogin.InventoryButtonEnabled), (PicCheckEquipment, lblCheckEquipment, frmLogin.EquipmentMaintButtonEnabled),
                              (PicSCBA, lblSCBA, frmLogin.ScbaButtonEnabled), (PicContacts, lblContacts, frmLogin.ContactsButtonEnabled), (PicLogs, lblLogs, frmLogin.FuelUsageButtonEnabled),
                              (PicSearch, lblSearch, frmLogin.EducationButtonEnabled), (PicReports, lblReports, frmLogin.ReportWizardButtonEnabled), (PicDownloadUpdates, lblDownloadUpdates, frmLogin.UpdateSoftwareButtonEnabled)}
                tile.Item1.Visible = tile.Item3
                tile.Item2.Visible = tile.Item3
            Next

            ' An exception in any step below jumps to the Catch, which skips the charts, the alert
            ' thread and the inactivity timer.
            GetStationSettings()
            GetNerisCredentials()
            GetGlobalMessages()

            ' CurrentYear must be set first because LoadChartsYearlyTotal turns it into the yearly
            ' axis labels. That method also resets the cursor to Default on its own.
            SetCurrentYear()
            LoadCharts()
            LoadChartsYearlyTotal()

            ' As a background thread it does not keep the process alive after the form closes.
            ' Load returns without waiting for it.
            Thread2 = New System.Threading.Thread(AddressOf QueryCurrentAlarms)
            Thread2.IsBackground = True
            Thread2.Start()

            ' The timestamp is set before the filter and timer start, so the first inactivity
            ' check measures from load. AddMessageFilter needs this form to implement
            ' IMessageFilter.
            ftLastActivity = DateTime.Now
            Application.AddMessageFilter(Me)
            tmrInactive.Enabled = True

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading main menu", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
