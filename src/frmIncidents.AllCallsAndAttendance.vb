' Handles the incident form's events for location type, attendance, incident type, times and
' mutual aid. Hidden code text boxes such as DirectionTextBox and Mutual_Aid_TypeTextBox are kept
' in step with their radio buttons, and each choice toggles which companion fields show. The
' attendance buttons commit pending incident edits through the table adapter manager before
' opening modal attendance dialogs, and deletion refills the attendance grid and recounts the
' totals. Incident type changes derive a LOSAP call type from the leading three-digit code and
' flag combo text that is not in the list. Time boxes are clamped on Validating, and a MySQL
' lookup fills the mutual aid state from the chosen FDID.
Imports System.Linq
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html

Partial Public Class frmIncidents
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each location-type radio writes its own code, 1 to 7, into DirectionTextBox. Codes 1, 3, 4
    ''' and 5 show the address number box and hide the cross street fields, while 2, 6 and 7 do the
    ''' reverse. A handler acts only when its button becomes checked, so the unchecking event of the
    ''' previous choice changes nothing. Any exception is ignored.
    ''' </summary>
    Private Sub RadioButtonAddress_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonAddress.CheckedChanged
        Try
            If RadioButtonAddress.Checked = True Then
                DirectionTextBox.Text = "1"
                AddressLabel.Visible = True : LocNumberPostTextBox.Visible = True
                CrossStreetLabel.Visible = False : Cross_StreetComboBox.Visible = False : PicEditCrossStreetList.Visible = False
            End If
        Catch : End Try
    End Sub
    Private Sub RadioButtonIntersection_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonIntersection.CheckedChanged
        Try
            If RadioButtonIntersection.Checked = True Then
                DirectionTextBox.Text = "2"
                AddressLabel.Visible = False : LocNumberPostTextBox.Visible = False
                CrossStreetLabel.Visible = True : Cross_StreetComboBox.Visible = True : PicEditCrossStreetList.Visible = True
            End If
        Catch : End Try
    End Sub
    Private Sub RadioButtonInFrontOf_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonInFrontOf.CheckedChanged
        Try
            If RadioButtonInFrontOf.Checked = True Then
                DirectionTextBox.Text = "3"
                AddressLabel.Visible = True : LocNumberPostTextBox.Visible = True
                CrossStreetLabel.Visible = False : Cross_StreetComboBox.Visible = False : PicEditCrossStreetList.Visible = False
            End If
        Catch : End Try
    End Sub
    Private Sub RadioButtonRearOf_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonRearOf.CheckedChanged
        Try
            If RadioButtonRearOf.Checked = True Then
                DirectionTextBox.Text = "4"
                AddressLabel.Visible = True : LocNumberPostTextBox.Visible = True
                CrossStreetLabel.Visible = False : Cross_StreetComboBox.Visible = False : PicEditCrossStreetList.Visible = False
            End If
        Catch : End Try
    End Sub
    Private Sub RadioButtonAdjacentTo_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonAdjacentTo.CheckedChanged
        Try
            If RadioButtonAdjacentTo.Checked = True Then
                DirectionTextBox.Text = "5"
                AddressLabel.Visible = True : LocNumberPostTextBox.Visible = True
                CrossStreetLabel.Visible = False : Cross_StreetComboBox.Visible = False : PicEditCrossStreetList.Visible = False
            End If
        Catch : End Try
    End Sub
    Private Sub RadioButtonDirections_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonDirections.CheckedChanged
        Try
            If RadioButtonDirections.Checked = True Then
                DirectionTextBox.Text = "6"
                AddressLabel.Visible = False : LocNumberPostTextBox.Visible = False
                CrossStreetLabel.Visible = True : Cross_StreetComboBox.Visible = True : PicEditCrossStreetList.Visible = True
            End If
        Catch : End Try
    End Sub
    Private Sub RadioButtonGrid_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonGrid.CheckedChanged
        Try
            If RadioButtonGrid.Checked = True Then
                DirectionTextBox.Text = "7"
                AddressLabel.Visible = False : LocNumberPostTextBox.Visible = False
                CrossStreetLabel.Visible = True : Cross_StreetComboBox.Visible = True : PicEditCrossStreetList.Visible = True
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Restores the radio buttons from the stored code, the reverse of the handlers above. For
    ''' example, text "6" checks RadioButtonDirections and shows the cross street fields. Setting
    ''' Checked also fires that button's CheckedChanged handler, which writes the same code back, so
    ''' the text is unchanged. Any value outside "1" to "7", including empty, leaves the radios and
    ''' visibility as they were.
    ''' </summary>
    Public Sub LoadDirectionRadioButtons()
        Try
            If DirectionTextBox.Text = "1" Then
                RadioButtonAddress.Checked = True
                AddressLabel.Visible = True : LocNumberPostTextBox.Visible = True
                CrossStreetLabel.Visible = False : Cross_StreetComboBox.Visible = False : PicEditCrossStreetList.Visible = False
            End If
            If DirectionTextBox.Text = "2" Then
                RadioButtonIntersection.Checked = True
                AddressLabel.Visible = False : LocNumberPostTextBox.Visible = False
                CrossStreetLabel.Visible = True : Cross_StreetComboBox.Visible = True : PicEditCrossStreetList.Visible = True
            End If
            If DirectionTextBox.Text = "3" Then
                RadioButtonInFrontOf.Checked = True
                AddressLabel.Visible = True : LocNumberPostTextBox.Visible = True
                CrossStreetLabel.Visible = False : Cross_StreetComboBox.Visible = False : PicEditCrossStreetList.Visible = False
            End If
            If DirectionTextBox.Text = "4" Then
                RadioButtonRearOf.Checked = True
                AddressLabel.Visible = True : LocNumberPostTextBox.Visible = True
                CrossStreetLabel.Visible = False : Cross_StreetComboBox.Visible = False : PicEditCrossStreetList.Visible = False
            End If
            If DirectionTextBox.Text = "5" Then
                RadioButtonAdjacentTo.Checked = True
                AddressLabel.Visible = True : LocNumberPostTextBox.Visible = True
                CrossStreetLabel.Visible = False : Cross_StreetComboBox.Visible = False : PicEditCrossStreetList.Visible = False
            End If
            If DirectionTextBox.Text = "6" Then
                RadioButtonDirections.Checked = True
                AddressLabel.Visible = False : LocNumberPostTextBox.Visible = False
                CrossStreetLabel.Visible = True : Cross_StreetComboBox.Visible = True : PicEditCrossStreetList.Visible = True
            End If
            If DirectionTextBox.Text = "7" Then
                RadioButtonGrid.Checked = True
                AddressLabel.Visible = False : LocNumberPostTextBox.Visible = False
                CrossStreetLabel.Visible = True : Cross_StreetComboBox.Visible = True : PicEditCrossStreetList.Visible = True
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Needs a loaded incident with a non-empty NFIRS number. Validate, EndEdit and UpdateAll push
    ''' pending incident edits to the database before the modal attendance dialog opens, so that
    ''' dialog works against the saved incident. ShowDialog blocks, so the default cursor returns
    ''' only after the dialog closes or after a save error is caught.
    ''' </summary>
    Private Sub PicAddAttendance_Click(sender As Object, e As EventArgs) Handles PicAddAttendance.Click
        Try
            If IncidentNFIRSTextBox.Text = "" Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Me.Validate()
            Me.IncidentsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            frmIncidentAttendance.ShowDialog()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same save-then-open sequence as PicAddAttendance_Click, but opens
    ''' frmAddIncidentAttendanceOldSchool instead.
    ''' </summary>
    Private Sub PicAddAttendance1_Click(sender As Object, e As EventArgs) Handles PicAddAttendance1.Click
        Try
            If IncidentNFIRSTextBox.Text = "" Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Me.Validate()
            Me.IncidentsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            frmAddIncidentAttendanceOldSchool.ShowDialog()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicDeleteAttendance_Click(sender As Object, e As EventArgs) Handles PicDeleteAttendance.Click
        Try
            If IncidentNFIRSTextBox.Text = "" Then Exit Sub
            Dim result = MessageBox.Show("Would you like to delete selected member(s) ?", "DELETE ATTENDANCE", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                Dim PersonnelID As String = String.Empty
                ' Each selected grid row is deleted in the database using the personnel ID read
                ' from cell 10 by position. Reordering or inserting grid columns would change
                ' which value is sent.
                For Each row As DataGridViewRow In tblAlarmLinkDataGridView.SelectedRows
                    PersonnelID = tblAlarmLinkDataGridView.Rows(row.Index).Cells.Item(10).Value.ToString
                    IncidentAttendanceTableAdapter.DeleteIncidentAttendance(IncidentIDTextBox1.Text, GlobalCustomerID, PersonnelID)
                Next
                ' The table is refilled after the deletes instead of removing grid rows one by
                ' one. Both totals are then set to the new row count; for example, deleting 2 of 9
                ' rows shows 7 in each label.
                IncidentAttendanceTableAdapter.FillByMember(Me.DataDemonDataSet.IncidentAttendance, GlobalCustomerID, IncidentIDTextBox1.Text)
                TotalAttendanceValueLabel.Text = tblAlarmLinkDataGridView.RowCount.ToString
                TotalPersonnelValueLabel.Text = TotalAttendanceValueLabel.Text
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub tblAlarmLinkDataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles tblAlarmLinkDataGridView.CellDoubleClick
        Try
            ' Opens the edit dialog only while the form is in edit mode. Header double-clicks give
            ' RowIndex -1 and are ignored. The attendance ID reaches the dialog through
            ' SelectedAttendanceID, read from cell 12 by position.
            If IncidentsButtonEdit = True Then
                If e.RowIndex < 0 Then Exit Sub
                Dim row As DataGridViewRow = tblAlarmLinkDataGridView.Rows(e.RowIndex)
                SelectedAttendanceID = row.cells(12).value.tostring
                frmEditIncidentAttendance.ShowDialog()
            End If
        Catch : End Try
    End Sub
    Private Sub IncidentTypeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IncidentTypeComboBox.SelectedIndexChanged
        Try
            ' Fills in the LOSAP call type only while it is still empty. The code comes from the
            ' first three characters of the NFIRS type text box, or, since it is checked second,
            ' from the combo text; either text must be longer than three characters to count.
            Dim EMSIncident As String = 0
            If LOSAP_Call_TypeComboBox.Text = String.Empty Then
                If IncidentTypeNFIRSTextBox.Text.Length > 3 Then EMSIncident = Mid(IncidentTypeNFIRSTextBox.Text, 1, 3)
                If IncidentTypeComboBox.Text.Length > 3 Then EMSIncident = Mid(IncidentTypeComboBox.Text, 1, 3)
                ' EMSIncident stays 0 if neither text qualifies, and 0 matches neither branch.
                ' Codes compare as numbers: with MaxEmsCredit above 0, "321 ..." gives 321, inside
                ' 300 to 323, so EMS / MEDICAL. With MaxEmsCredit at 0 the same code falls through
                ' to FIRE / RESCUE, because 321 > 100. A prefix such as "1a2" fails IsNumeric and
                ' sets nothing.
                If IsNumeric(EMSIncident) Then
                    If MaxEmsCredit > 0 And EMSIncident >= 300 And EMSIncident <= 323 Then
                        LOSAP_Call_TypeComboBox.Text = "EMS / MEDICAL"
                    ElseIf EMSIncident > 100 Then
                        LOSAP_Call_TypeComboBox.Text = "FIRE / RESCUE"
                    End If
                End If
            End If
            ' These reload calls run on every type change, whether or not the call type was set.
            IncidentsTabControl.Refresh()
            LoadSmokeDetectorRadioButtons()
            LoadMobilePropertyRadioButtons()
            LoadHazMatRadioButtons()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Incident Type Update Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Thier_FDID_NumberComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Thier_FDID_NumberComboBox.SelectedIndexChanged
        Try
            ' Looks up the state for the chosen FDID in this customer's mutual aid list. If
            ' several rows match, the last one read wins; if none match, the state combo keeps its
            ' current text. CloseConnection ties closing the connection to closing the reader.
            Using cn As New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()
            Dim selectSql As String = "SELECT State FROM MutualAidList WHERE Customers_CustomerID = @CustomerID AND FDIDNumber = @FDIDNumber"
            Using cmd As New MySqlCommand(selectSql, cn)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmd.Parameters.AddWithValue("@FDIDNumber", Thier_FDID_NumberComboBox.Text)
            Using reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                Do While reader.Read
                    Mutual_Aid_StateComboBox.Text = reader("State").ToString
                Loop
            End If
            reader.Close() : cn.Close() : cmd.Dispose() : cn.Dispose()
            End Using
            End Using
            End Using
            IncidentsTabControl.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub MemberMakingReportComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MemberMakingReportComboBox.SelectedIndexChanged
        Try
            ' The second assignment leaves today's date with a midnight time. Blank member text
            ' shows an error icon and any other text clears it. The KeyUp handler below repeats
            ' this, so the check also runs while typing.
            Authorization_Date.Value = DateTime.Now
            Authorization_Date.Value = DateTime.Now.Date
            If MemberMakingReportComboBox.Text = "" Then
                ErrorProvider1.SetError(MemberMakingReportComboBox, "Member making reprot can not be blank")
            Else
                ErrorProvider1.SetError(MemberMakingReportComboBox, "")
            End If
        Catch : End Try
    End Sub
    Private Sub MemberMakingReportComboBox_Keyup(sender As Object, e As EventArgs) Handles MemberMakingReportComboBox.KeyUp
        Try
            Authorization_Date.Value = DateTime.Now
            Authorization_Date.Value = DateTime.Now.Date
            If MemberMakingReportComboBox.Text = "" Then
                ErrorProvider1.SetError(MemberMakingReportComboBox, "Member making reprot can not be blank")
            Else
                ErrorProvider1.SetError(MemberMakingReportComboBox, "")
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Copies only the dispatch date to the en route, on scene and close dates; their times stay as
    ''' typed. Focus then moves to the dispatch time for entry.
    ''' </summary>
    Private Sub CopyDatesButton_Click(sender As Object, e As EventArgs) Handles CopyDatesButton.Click
        Try
            EnrouteDate.Value = DispatchDate.Value
            OnSceneDate.Value = DispatchDate.Value
            CloseDate.Value = DispatchDate.Value
            DispatchTime.Focus()
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Despite its name, this runs on Validating, when focus leaves the box. Text containing two
    ''' adjacent spaces, such as a mostly blank entry, is left alone. Hour and minute parts are
    ''' compared as text: "2775" becomes "2375" and then "2359". Remaining single spaces become
    ''' zeros, so " 930" becomes "0930", since " 9" sorts below "23".
    ''' </summary>
    Private Sub DispatchTime_TextChanged(sender As Object, e As System.EventArgs) Handles DispatchTime.Validating
        Try
            If DispatchTime.Text.Contains("  ") Then Exit Sub
            If Strings.Left(DispatchTime.Text, 2) > "23" Then DispatchTime.Text = "23" & Strings.Right(DispatchTime.Text, 2)
            If Strings.Right(DispatchTime.Text, 2) > "59" Then DispatchTime.Text = Strings.Left(DispatchTime.Text, 2) & "59"
            If DispatchTime.Text <> "" Then DispatchTime.Text = DispatchTime.Text.Replace(" ", "0")
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Applies the same clamping as DispatchTime on Validating. Unlike DispatchTime, the
    ''' space-to-zero step also runs on empty text, where it changes nothing.
    ''' </summary>
    Private Sub EnrouteTime_TextChanged(sender As Object, e As System.EventArgs) Handles EnrouteTime.Validating
        Try
            If EnrouteTime.Text.Contains("  ") Then Exit Sub
            If Strings.Left(EnrouteTime.Text, 2) > "23" Then EnrouteTime.Text = "23" & Strings.Right(EnrouteTime.Text, 2)
            If Strings.Right(EnrouteTime.Text, 2) > "59" Then EnrouteTime.Text = Strings.Left(EnrouteTime.Text, 2) & "59"
            EnrouteTime.Text = EnrouteTime.Text.Replace(" ", "0")
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Applies the same hour and minute clamping and zero filling as DispatchTime when focus
    ''' leaves.
    ''' </summary>
    Private Sub OnSceneTime_TextChanged(sender As Object, e As System.EventArgs) Handles OnSceneTime.Validating
        Try
            If OnSceneTime.Text.Contains("  ") Then Exit Sub
            If Strings.Left(OnSceneTime.Text, 2) > "23" Then OnSceneTime.Text = "23" & Strings.Right(OnSceneTime.Text, 2)
            If Strings.Right(OnSceneTime.Text, 2) > "59" Then OnSceneTime.Text = Strings.Left(OnSceneTime.Text, 2) & "59"
            OnSceneTime.Text = OnSceneTime.Text.Replace(" ", "0")
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Applies the same hour and minute clamping and zero filling as DispatchTime when focus
    ''' leaves.
    ''' </summary>
    Private Sub CloseTime_TextChanged(sender As Object, e As System.EventArgs) Handles CloseTime.Validating
        Try
            If CloseTime.Text.Contains("  ") Then Exit Sub
            If Strings.Left(CloseTime.Text, 2) > "23" Then CloseTime.Text = "23" & Strings.Right(CloseTime.Text, 2)
            If Strings.Right(CloseTime.Text, 2) > "59" Then CloseTime.Text = Strings.Left(CloseTime.Text, 2) & "59"
            CloseTime.Text = CloseTime.Text.Replace(" ", "0")
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Selects the whole time on entry so typing replaces it. The other three time boxes do the
    ''' same.
    ''' </summary>
    Private Sub DispatchTime_GotFocus(sender As Object, e As EventArgs) Handles DispatchTime.GotFocus
        DispatchTime.Select(0, DispatchTime.Text.Length)
    End Sub
    Private Sub EnrouteTime_GotFocus(sender As Object, e As EventArgs) Handles EnrouteTime.GotFocus
        EnrouteTime.Select(0, EnrouteTime.Text.Length)
    End Sub
    Private Sub OnSceneTime_GotFocus(sender As Object, e As EventArgs) Handles OnSceneTime.GotFocus
        OnSceneTime.Select(0, OnSceneTime.Text.Length)
    End Sub
    Private Sub CloseTime_GotFocus(sender As Object, e As EventArgs) Handles CloseTime.GotFocus
        CloseTime.Select(0, CloseTime.Text.Length)
    End Sub
    Private Sub IncidentTypeTreeViewButton_Click(sender As Object, e As EventArgs) Handles IncidentTypeTreeViewButton.Click
        frmIncidentTypeTree.ShowDialog()
    End Sub
    Private Sub PrimaryActionTakenTreeViewButton_Click(sender As Object, e As EventArgs) Handles PrimaryActionTakenTreeViewButton.Click
        frmActionTakenTreePrimary.ShowDialog()
    End Sub
    Private Sub SecondaryActionTakenTreeViewButton_Click(sender As Object, e As EventArgs) Handles SecondaryActionTakenTreeViewButton.Click
        frmActionTakenTreeSecondary.ShowDialog()
    End Sub
    ''' <summary>
    ''' Bound to TextChanged despite its name. FindStringExact ignores case and the text is trimmed
    ''' first, so a trailing space still matches a list item. Text with no exact list item shows an
    ''' error icon, and empty text clears it.
    ''' </summary>
    Private Sub IncidentTypeComboBox_KeyUp(sender As Object, e As EventArgs) Handles IncidentTypeComboBox.TextChanged
        Try
            If IncidentTypeComboBox.Text <> "" Then
                If IncidentTypeComboBox.FindStringExact(IncidentTypeComboBox.Text.Trim) = -1 Then
                    ErrorProvider2.SetError(IncidentTypeComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider2.SetError(IncidentTypeComboBox, "")
                End If
            Else
                ErrorProvider2.SetError(IncidentTypeComboBox, "")
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Applies the same list-membership check as the incident type combo.
    ''' </summary>
    Private Sub Primary_Action_TakenComboBox_KeyUp(sender As Object, e As EventArgs) Handles Primary_Action_TakenComboBox.TextChanged
        Try
            If Primary_Action_TakenComboBox.Text <> "" Then
                If Primary_Action_TakenComboBox.FindStringExact(Primary_Action_TakenComboBox.Text.Trim) = -1 Then
                    ErrorProvider2.SetError(Primary_Action_TakenComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider2.SetError(Primary_Action_TakenComboBox, "")
                End If
            Else
                ErrorProvider2.SetError(Primary_Action_TakenComboBox, "")
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Applies the same list-membership check as the incident type combo.
    ''' </summary>
    Private Sub Additional_Action_Taken1ComboBox_KeyUp(sender As Object, e As EventArgs) Handles Additional_Action_Taken1ComboBox.TextChanged
        Try
            If Additional_Action_Taken1ComboBox.Text <> "" Then
                If Additional_Action_Taken1ComboBox.FindStringExact(Additional_Action_Taken1ComboBox.Text.Trim) = -1 Then
                    ErrorProvider2.SetError(Additional_Action_Taken1ComboBox, "Your selection is limited to the list items")
                Else
                    ErrorProvider2.SetError(Additional_Action_Taken1ComboBox, "")
                End If
            Else
                ErrorProvider2.SetError(Additional_Action_Taken1ComboBox, "")
            End If
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Runs on the same TextChanged event as the list check above. Choosing the cancelled-en-route
    ''' incident type forces the matching primary action and clears the first additional action
    ''' before RunErrorCheck is called.
    ''' </summary>
    Private Sub IncidentTypeComboBox_TextChanged(sender As Object, e As EventArgs) Handles IncidentTypeComboBox.TextChanged
        Try
            If IncidentTypeComboBox.Text = "611 Dispatched & cancelled en route" Then
                Primary_Action_TakenComboBox.Text = "93 Cancelled en route"
                Additional_Action_Taken1ComboBox.Text = ""
            End If
            RunErrorCheck()
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Mutual_Aid_TypeTextBox holds 0 to 3 for none, received, automatic received and given. Only
    ''' given (3) shows the other department's FDID, state and list button. The tab control is
    ''' refreshed on both checking and unchecking.
    ''' </summary>
    Private Sub RadioButtonNone_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNone.CheckedChanged
        Try
            If RadioButtonNone.Checked = True Then
                Mutual_Aid_TypeTextBox.Text = "0"
                Thier_FDID_NumberLabel.Visible = False
                Thier_FDID_NumberComboBox.Visible = False
                Mutual_Aid_Thier_StateLabel.Visible = False
                Mutual_Aid_StateComboBox.Visible = False
                PicMutualAidList.Visible = False
            End If
            IncidentsTabControl.Refresh()
        Catch : End Try
    End Sub
    Private Sub RadioButtonReceived_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonReceived.CheckedChanged
        Try
            If RadioButtonReceived.Checked = True Then
                Mutual_Aid_TypeTextBox.Text = "1"
                Thier_FDID_NumberLabel.Visible = False
                Thier_FDID_NumberComboBox.Visible = False
                Mutual_Aid_Thier_StateLabel.Visible = False
                Mutual_Aid_StateComboBox.Visible = False
                PicMutualAidList.Visible = False
            End If
            IncidentsTabControl.Refresh()
        Catch : End Try
    End Sub
    Private Sub RadioButtonAutomaticReceived_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonAutomaticReceived.CheckedChanged
        Try
            If RadioButtonAutomaticReceived.Checked = True Then
                Mutual_Aid_TypeTextBox.Text = "2"
                Thier_FDID_NumberLabel.Visible = False
                Thier_FDID_NumberComboBox.Visible = False
                Mutual_Aid_Thier_StateLabel.Visible = False
                Mutual_Aid_StateComboBox.Visible = False
                PicMutualAidList.Visible = False
            End If
            IncidentsTabControl.Refresh()
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Showing these fields lets a choice in Thier_FDID_NumberComboBox drive the state lookup
    ''' above.
    ''' </summary>
    Private Sub RadioButtonGiven_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonGiven.CheckedChanged
        Try
            If RadioButtonGiven.Checked = True Then
                Mutual_Aid_TypeTextBox.Text = "3"
                Thier_FDID_NumberLabel.Visible = True
                Thier_FDID_NumberComboBox.Visible = True
                Mutual_Aid_Thier_StateLabel.Visible = True
                Mutual_Aid_StateComboBox.Visible = True
                PicMutualAidList.Visible = True
            End If
            IncidentsTabControl.Refresh()
        Catch : End Try
    End Sub
End Class
