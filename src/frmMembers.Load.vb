' Sets up the members form when it loads. Every top-level combo box, text box, date picker and
' numeric box starts disabled, and the edit, add, delete, list, photo and attachment buttons with
' their labels are hidden or shown according to the MembersButtonEdit flag. It then gives each
' data grid orange column headers and sets display formats on chosen columns by position. Last, it
' relabels the main menu entry and starts two timers, one at 100 ms and one at 2 seconds. Any
' exception inside the Try is shown in a message box and puts the form's cursor back to Default.
Imports MySql.Data.MySqlClient
Imports itextsharp.text
Imports itextsharp.text.html
Imports itextsharp.text.pdf
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.Resources
Imports MailBee.Mime
Imports Microsoft.Win32.SafeHandles
Imports MailBee.SmtpMail
Imports Microsoft.Reporting.WinForms
Imports MailBee
Imports MailBee.Pop3Mail
Imports MailBee.ImapMail
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports System.Text.Json

Partial Public Class frmMembers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form first loads, before it is shown. BindingsAsOnDotNet.Join is called
    ''' before the Try, so an exception from it is not handled by the Catch below.
    ''' </summary>
    Private Sub frmMembers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' The wait cursor is set on this form only, and the Catch restores it if any later
            ' step throws.
            Me.Cursor = Cursors.WaitCursor
            ' This is a shared Control setting, so it affects every control in the process, not
            ' just this form.
            Control.CheckForIllegalCrossThreadCalls = False

            'disable all combo boxes, text boxes, date pickers and numeric boxes
            Dim ctrl As Control
            ' Me.Controls holds only the form's direct children, so input controls placed inside
            ' panels, group boxes or tab pages are not reached by this loop and keep their
            ' designer state.
            For Each ctrl In Me.Controls
                If TypeOf ctrl Is ComboBox Then

                    CType(ctrl, ComboBox).Enabled = False

                End If
                If TypeOf ctrl Is TextBox Then

                    CType(ctrl, TextBox).Enabled = False

                End If
                If TypeOf ctrl Is DateTimePicker Then
                    CType(ctrl, DateTimePicker).Enabled = False
                End If
                If TypeOf ctrl Is NumericUpDown Then
                    CType(ctrl, NumericUpDown).Enabled() = False
                End If
            Next

            ' False means read-only mode: the caption says so, and every add, delete, save,
            ' edit-list, photo and attachment picture and label is hidden.
            If MembersButtonEdit = False Then
                Me.MembersLabel.Text = "Member Information (Read Only)"

                Me.PicSave.Visible = False
                Me.lblSave.Visible = False
                Me.PicAdd.Visible = False
                Me.lblAdd.Visible = False
                Me.PicDelete.Visible = False
                Me.lblDelete.Visible = False
                Me.EditMemberNumber.Visible = False
                Me.PicEditStreetList.Visible = False
                Me.PicEditTownList.Visible = False
                Me.PicEditZipCodeList.Visible = False
                Me.PhotoButton.Visible = False


                Me.PicAddInventory.Visible = False
                Me.lblAddInventory.Visible = False
                Me.PicDeleteInventory.Visible = False
                Me.lblDeleteInventory.Visible = False
                Me.PicMoveInventory.Visible = False
                Me.lblMoveInventory.Visible = False
                Me.PicViewStockRoom.Visible = False
                Me.lblViewStockRoom.Visible = False

                Me.PicAddTraining.Visible = False
                Me.lblAddTraining.Visible = False
                Me.PicDeleteTraining.Visible = False
                Me.lblDeleteTraining.Visible = False

                Me.PicAddJournal.Visible = False
                Me.lblAddJournal.Visible = False
                Me.PicDeleteJournal.Visible = False
                Me.lblDeleteJournal.Visible = False

                Me.PicAddQualified.Visible = False
                Me.lblAddQualified.Visible = False
                Me.PicDeleteQualified.Visible = False
                Me.lblDeleteQualified.Visible = False

                Me.PicAddCme.Visible = False
                Me.lblAddCme.Visible = False
                Me.PicDeleteCme.Visible = False
                Me.lblDeleteCme.Visible = False

                Me.RankListPic.Visible = False
                Me.HazmatListPic.Visible = False
                PicAddAttachment.Visible = False
                lblAddAttachment.Visible = False
                PicDeleteAttachment.Visible = False
                lblDeleteAttachment.Visible = False
                PhotoButton.Visible = False


            Else
                ' Edit mode restores the plain caption and makes the editing pictures and labels
                ' visible again.
                MembersLabel.Text = "Member Information"
                PicSave.Visible = True
                lblSave.Visible = True
                PicAdd.Visible = True
                lblAdd.Visible = True
                PicDelete.Visible = True
                lblDelete.Visible = True
                EditMemberNumber.Visible = True
                PicEditStreetList.Visible = True
                PicEditTownList.Visible = True
                PicEditZipCodeList.Visible = True
                PhotoButton.Visible = True


                Me.lblAddInventory.Visible = True
                Me.PicDeleteInventory.Visible = True
                Me.lblDeleteInventory.Visible = True
                Me.PicMoveInventory.Visible = True
                Me.lblMoveInventory.Visible = True
                PicViewStockRoom.Visible = True
                lblViewStockRoom.Visible = True

                Me.PicAddTraining.Visible = True
                Me.lblAddTraining.Visible = True
                Me.PicDeleteTraining.Visible = True
                Me.lblDeleteTraining.Visible = True

                Me.PicAddJournal.Visible = True
                Me.lblAddJournal.Visible = True
                Me.PicDeleteJournal.Visible = True
                Me.lblDeleteJournal.Visible = True

                Me.PicAddQualified.Visible = True
                Me.lblAddQualified.Visible = True
                Me.PicDeleteQualified.Visible = True
                Me.lblDeleteQualified.Visible = True

                Me.PicAddCme.Visible = True
                Me.lblAddCme.Visible = True
                Me.PicDeleteCme.Visible = True
                Me.lblDeleteCme.Visible = True

                Me.RankListPic.Visible = True
                Me.HazmatListPic.Visible = True
                PicAddAttachment.Visible = True
                lblAddAttachment.Visible = True
                PicDeleteAttachment.Visible = True
                lblDeleteAttachment.Visible = True
                PhotoButton.Visible = True

            End If

            'highlight the column headers of the data grids view
            tblEmployeeInformationdatagridview.EnableHeadersVisualStyles = False
            ' Header back colors only take effect because EnableHeadersVisualStyles is turned off
            ' first; otherwise the system theme draws the headers.
            tblEmployeeInformationdatagridview.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblTrainingDataGridView.EnableHeadersVisualStyles = False
            TblTrainingDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Columns are addressed by index, so reordering grid columns moves these formats. A
            ' missing index throws, which lands in the Catch. "N1" shows one decimal, for example
            ' 3.46 as "3.5".
            TblTrainingDataGridView.Columns(1).DefaultCellStyle.Format = "N1"
            ' "d" is the current culture's short date pattern, with no time part.
            TblTrainingDataGridView.Columns(3).DefaultCellStyle.Format = "d"

            TblInventoryDataGridView.EnableHeadersVisualStyles = False
            TblInventoryDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Columns 0 and 1 of the inventory grid get a gray background, while the other columns
            ' keep the default cell color.
            TblInventoryDataGridView.Columns(0).DefaultCellStyle.BackColor = Color.Gainsboro
            TblInventoryDataGridView.Columns(1).DefaultCellStyle.BackColor = Color.Gainsboro
            ' "c" formats as currency in the current culture, for example 12.5 as "$12.50" under
            ' en-US.
            TblInventoryDataGridView.Columns(6).DefaultCellStyle.Format = "c"
            TblInventoryDataGridView.Columns(7).DefaultCellStyle.Format = "d"
            TblInventoryDataGridView.Columns(8).DefaultCellStyle.Format = "d"
            TblInventoryDataGridView.Columns(9).DefaultCellStyle.Format = "d"


            TblMemberEventsDataGridView.EnableHeadersVisualStyles = False
            TblMemberEventsDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblMemberEventsDataGridView.Columns(0).DefaultCellStyle.Format = "d"
            ' "N2" always shows two decimals, so 1.5 appears as "1.50".
            TblMemberEventsDataGridView.Columns(1).DefaultCellStyle.Format = "N2"

            TblMemberQualificationsDataGridView.EnableHeadersVisualStyles = False
            TblMemberQualificationsDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblMemberQualificationsDataGridView.Columns(0).DefaultCellStyle.Format = "d"
            TblMemberQualificationsDataGridView.Columns(1).DefaultCellStyle.Format = "d"

            TblDrivingHoursDataGridView.EnableHeadersVisualStyles = False
            TblDrivingHoursDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblDrivingHoursDataGridView.Columns(0).DefaultCellStyle.Format = "d"

            TblMemberPhysicalsDataGridView.EnableHeadersVisualStyles = False
            TblMemberPhysicalsDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblMemberPhysicalsDataGridView.Columns(0).DefaultCellStyle.Format = "d"

            TblMemberMaskFitTestDataGridView.EnableHeadersVisualStyles = False
            TblMemberMaskFitTestDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            TblMemberMaskFitTestDataGridView.Columns(0).DefaultCellStyle.Format = "d"


            ' This sets the label on frmMainMenu's default instance, not on a particular opened
            ' copy.
            frmMainMenu.lblMembers.Text = "Members"

            ' The main menu's cursor is reset here, on the success path only.
            frmMainMenu.Cursor = Cursors.Default
            ' Both intervals are in milliseconds. The timers are started only if every earlier
            ' step in the Try succeeded, so an exception above leaves them off.
            LoadTimer.Interval = 100
            LoadTimer.Enabled = True
            LoadTimer1.Interval = 2000
            LoadTimer1.Enabled = True
        Catch ex As Exception
            ' Only this form's cursor is restored on error. The main menu cursor keeps whatever it
            ' had if the failure came before it was reset.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error loading Members", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
