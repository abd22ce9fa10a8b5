Imports MySql.Data.MySqlClient

Partial Public Class frmMembers
    Inherits System.Windows.Forms.Form

#Region "MEMBER ADD, SAVE, DELETE, PRINT"

    ''' <summary>
    ''' Saving runs only with edit rights; without them the click does nothing and shows no message.
    ''' With a non-blank ID, the order is: remember the grid row, commit the focused control, stamp
    ''' the audit fields, commit the row, write the DataSet, then refill and restore the selection.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            If MembersButtonEdit = True Then
                ' A blank ID number discards the pending edit instead of saving, which is also how
                ' a new member left without a number is dropped.
                If txtIDNumber.Text = "" Then
                    Me.MemberInformationBindingSource.CancelEdit()
                    Exit Sub
                Else
                    ' The row index is taken before the refill, because FilterMemberList rebinds
                    ' the grid. The null-conditional gives 0 when there is no current row. For
                    ' example, with the fifth row selected this stores 4.
                    CurrentMemberIndex = If(tblEmployeeInformationDataGridView.CurrentRow?.Index, 0)
                    Me.Cursor = Cursors.WaitCursor
                    ' Validate pushes the focused control's value into the bound row, so it is not
                    ' lost when UpdateUser and LastUpdate are written next.
                    Me.Validate()
                    ' The user and time of the last change are kept with the member.
                    CType(Me.MemberInformationBindingSource.Current, DataRowView)("UpdateUser") = CurrentUser
                    CType(Me.MemberInformationBindingSource.Current, DataRowView)("LastUpdate") = Now()
                    ' EndEdit moves the pending row into the DataTable. UpdateAll then writes
                    ' every changed table in DataDemonDataSet, not only the member table.
                    Me.MemberInformationBindingSource.EndEdit()
                    Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
                    ' The ID number is locked again after a successful save, so only
                    ' EditMemberNumber or PicAdd can unlock it.
                    txtIDNumber.ReadOnly = True
                    ' The refill brings the database's MemberID for a member just added.
                    FilterMemberList()
                    ' The selection is restored only if the refilled list is still long enough.
                    ' For example, an index of 4 with four rows left skips this step, and the grid
                    ' keeps its default position.
                    If CurrentMemberIndex < tblEmployeeInformationDataGridView.Rows.Count Then tblEmployeeInformationDataGridView.CurrentCell = tblEmployeeInformationDataGridView.Item(0, CurrentMemberIndex)
                    Me.Cursor = Cursors.Default
                    Beep()
                End If
            End If
        Catch ex As Exception
            ' The inner Try keeps a failure of CancelEdit or of the message box from escaping the
            ' handler.
            Try
                Me.MemberInformationBindingSource.CancelEdit()
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            ' Without edit rights the click is ignored, so no new row is ever created.
            If MembersButtonEdit = False Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ' Pending edits are saved before AddNew so the new row is the only unsaved one.
            Me.Validate()
            Me.MemberInformationBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            ' AddNew makes the new row current, so the text boxes and combo boxes written below
            ' fill the new row and not the previous member.
            Me.MemberInformationBindingSource.AddNew()
            ' The new member gets this customer's ID through its bound text box, and a status that
            ' the current members filter lists.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
            MemberStatusComboBox.Text = "Active"
            FormatDates()
            ' The first tab is shown before Focus is called.
            MemberTabControl.SelectedIndex = 0
            txtIDNumber.ReadOnly = False
            ' The ID box starts unlocked and empty. If the user saves it still empty, PicSave
            ' cancels the new row instead of writing it.
            txtIDNumber.Text = ""
            txtIDNumber.Focus()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Deleting needs edit rights and two Yes answers. It logs the deletion, marks the member row
    ''' deleted, then writes the DataSet.
    ''' </summary>
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MembersButtonEdit = False Then Exit Sub
            If MessageBox.Show("Would you like to delete selected member", "DELETE MEMBER", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If MessageBox.Show("Are you sure? You can't undo delete!", "DELETE MEMBER", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Dim CurrentDate As DateTime = Now()
                    ' The description is built before RemoveCurrent, while the text boxes still
                    ' show the member being deleted. For example, ID 12, Ann and Lee give "Deleted
                    ' Member 12 Ann Lee".
                    Dim Description As String = "Deleted Member " & txtIDNumber.Text & " " & txtFirstName.Text & " " & txtLastName.Text
                    ' The log entry is written first, so it exists even if UpdateAll below fails.
                    Me.DeletedRecordsTableAdapter.InsertNewDeletedRecord(GlobalCustomerID, CurrentDate, CurrentUser, Description)
                    ' RemoveCurrent only marks the row deleted in DataDemonDataSet. The database
                    ' row goes when UpdateAll sends the change.
                    Me.MemberInformationBindingSource.RemoveCurrent()
                    Me.Validate()
                    Me.MemberInformationBindingSource.EndEdit()
                    Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Print saves pending edits (with edit rights) and prints the selected member's tab: education, journal,
    ''' qualifications, driving hours or inventory. On the other tabs it prints the member list.
    ''' </summary>
    Private Sub PicPrint_Click(sender As Object, e As EventArgs) Handles PicPrint.Click
        Try
            ' Tabs 1, 2, 5, 6 and 7 go to their own print handlers, which save only their own
            ' binding source and only with edit rights. Every other index, such as 0, 3 or 4,
            ' falls to Case Else.
            Select Case MemberTabControl.SelectedIndex
                Case 1
                    PicPrintInventory_Click(sender, e)
                Case 2
                    PicPrintTraining_Click(sender, e)
                Case 5
                    PicPrintJournal_Click(sender, e)
                Case 6
                    PicPrintQualified_Click(sender, e)
                Case 7
                    PicPrintCme_Click(sender, e)
                Case Else
                    ' Pending member edits are written before the list report opens. Without edit
                    ' rights the report opens with nothing saved.
                    If MembersButtonEdit = True Then
                        Me.Validate()
                        Me.MemberInformationBindingSource.EndEdit()
                        Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
                    End If
                    ' ShowDialog blocks until the report viewer is closed.
                    frmMemberListReportViewer.ShowDialog()
            End Select
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EditMemberNumber_Click(sender As Object, e As EventArgs) Handles EditMemberNumber.Click
        ' The ID number is read-only until this is clicked; a member change locks it again.
        If MembersButtonEdit = False Then Exit Sub
        txtIDNumber.ReadOnly = False
        txtIDNumber.Focus()
    End Sub

    Private Sub MemberStatusComboBox_TextChanged(sender As Object, e As EventArgs) Handles MemberStatusComboBox.TextChanged
        ' A member without a status is not listed while "Current members only" is checked.
        Try
            ' SetError with an empty string removes the error icon. Any other text shows the icon
            ' with that text as its tip.
            If MemberStatusComboBox.Text = "" Then
                ErrorProvider1.SetError(MemberStatusComboBox, "Select the member's status")
            Else
                ErrorProvider1.SetError(MemberStatusComboBox, "")
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' An invalid value typed into the member grid cancels the current member edit, and the grid
    ''' raises no dialog of its own. A failing CancelEdit is ignored.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles tblEmployeeInformationDataGridView.DataError
        Try
            Me.MemberInformationBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    Private Sub frmMembers_Closing(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosing
        ' Only users with edit rights save on close. Any error is swallowed so the form still closes.
        Try
            Me.Cursor = Cursors.WaitCursor
            If MembersButtonEdit = True Then
                Me.Validate()
                Me.MemberInformationBindingSource.EndEdit()
                Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frm_Close(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosed
        ' The form is disposed once it has closed, so its components are released after the
        ' FormClosing save has run.
        Dispose()
    End Sub

#End Region

#Region "LOOKUP LISTS AND PHOTO"

    Private Sub PicEditStreetList_Click(sender As Object, e As EventArgs) Handles PicEditStreetList.Click
        ' Each lookup list opens modally, so this form waits until the list is closed.
        frmStreetNameList.ShowDialog()
    End Sub

    ''' <summary>
    ''' One handler serves both the town and the zip code pictures, and both open the same list.
    ''' </summary>
    Private Sub PicEditTownList_Click(sender As Object, e As EventArgs) Handles PicEditTownList.Click, PicEditZipCodeList.Click
        frmCity_ZipCodeList.ShowDialog()
    End Sub

    Private Sub PicEditStationList_Click(sender As Object, e As EventArgs) Handles PicEditStationList.Click
        frmStationNameList.ShowDialog()
    End Sub

    Private Sub RankListPic_Click(sender As Object, e As EventArgs) Handles RankListPic.Click
        frmRankList.ShowDialog()
    End Sub

    Private Sub HazmatListPic_Click(sender As Object, e As EventArgs) Handles HazmatListPic.Click
        frmHazMatList.ShowDialog()
    End Sub

    Private Sub PhotoButton_Click(sender As Object, e As EventArgs) Handles PhotoButton.Click
        ' Changing the photo needs edit rights.
        If MembersButtonEdit = False Then Exit Sub
        frmUpdateImage.ShowDialog()
    End Sub

#End Region

#Region "INVENTORY"

    Private Sub PicAddInventory_Click(sender As Object, e As EventArgs) Handles PicAddInventory.Click
        Try
            If MembersButtonEdit = False Then Exit Sub
            Cursor = Cursors.WaitCursor
            ' The flag is set before Show, so frmEditInventory can tell an add from an edit. Show
            ' is modeless, so the cursor resets at once.
            AddNewInventory = True
            frmEditInventory.Show()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub TblInventoryDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblInventoryDataGridView.CellDoubleClick
        Try
            If MembersButtonEdit = False Then Exit Sub
            Cursor = Cursors.WaitCursor
            ' A double-click on any cell edits the current inventory row, since AddNewInventory is
            ' False.
            AddNewInventory = False
            frmEditInventory.Show()
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub PicDeleteInventory_Click(sender As Object, e As EventArgs) Handles PicDeleteInventory.Click
        Try
            If MembersButtonEdit = False Then Exit Sub
            If MessageBox.Show("Would you like to delete selected item(s) ?", "DELETE INVENTORY", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Each selected row is marked deleted. A row that was added and never saved is
                ' removed outright instead. With no rows selected, UpdateAll still runs and
                ' deletes nothing.
                For Each item As DataGridViewRow In Me.TblInventoryDataGridView.SelectedRows
                    CType(item.DataBoundItem, DataRowView).Delete()
                Next
                Me.Validate()
                Me.InventoryBindingSource.EndEdit()
                Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected items from the member back to the stock room (the reverse of the stock
    ''' room's move to a member).
    ''' </summary>
    Private Sub PicMoveInventory_Click(sender As Object, e As EventArgs) Handles PicMoveInventory.Click
        Try
            If MembersButtonEdit = False Then Exit Sub
            ' With no selected rows, the confirmation is not even shown.
            If TblInventoryDataGridView.SelectedRows.Count = 0 Then Exit Sub
            If MessageBox.Show("Would you like to move the selected item(s) to the stock room?", "MOVE INVENTORY", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Cursor = Cursors.WaitCursor
                For Each row As DataGridViewRow In TblInventoryDataGridView.SelectedRows
                    ' Column 15 is the hidden EquipmentID.
                    InventoryTableAdapter.UpdateMoveInventory("", GlobalStockRoomID, "", False, CInt(row.Cells(15).Value), CInt(GlobalCustomerID))
                Next
                ' The refill is needed because the moves went straight to the database. Without
                ' it, the moved items would still show in this member's grid.
                Me.InventoryTableAdapter.FillBySelectedMember(Me.DataDemonDataSet.Inventory, CInt(GlobalCustomerID), GlobalMemberID)
                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Move Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicViewStockRoom_Click(sender As Object, e As EventArgs) Handles PicViewStockRoom.Click
        Try
            ' Pending inventory edits are saved first; the stock room refreshes this grid when it
            ' closes.
            Me.Validate()
            Me.InventoryBindingSource.EndEdit()
            Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            frmStockRoom.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Stock Room Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TblInventoryDataGridView_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles TblInventoryDataGridView.DataBindingComplete
        ' Date cells (7 in service, 8 manufactured, 9 expires) without a date after 1900 get a
        ' padding of 20, which leaves no room for their text, so they show blank.
        Try
            ' An empty catch below means any exception ends the loop silently, leaving the later
            ' cells unpadded.
            For I As Integer = 0 To TblInventoryDataGridView.RowCount - 1
                For Each C As Integer In New Integer() {7, 8, 9}
                    If IsDate(TblInventoryDataGridView.Rows(I).Cells(C).Value) Then
                        ' The late-bound comparison runs only after IsDate has accepted the value,
                        ' since IsDate is False for DBNull. For example, 12/30/1899 gets the
                        ' padding and 03/15/2010 does not.
                        If TblInventoryDataGridView.Rows(I).Cells(C).Value < #01/01/1901# Then
                            TblInventoryDataGridView.Rows(I).Cells(C).Style.Padding = New Padding(20)
                        End If
                    Else
                        TblInventoryDataGridView.Rows(I).Cells(C).Style.Padding = New Padding(20)
                    End If
                Next
            Next
        Catch
        End Try
    End Sub

#End Region

#Region "RFID"

    ''' <summary>
    ''' Connects the pcProx RFID reader. Without a reader the card controls are hidden.
    ''' </summary>
    Public Sub ConnectReader()
        Try
            ' A return value of 0 is treated as no reader, and any other value as connected.
            If pcProxDLLAPI.usbConnect() = 0 Then
                RFIDreaderConnected = False
                lblCardNumber.Visible = False
                CardNumberTextBox.Visible = False
                EnroleButton.Visible = False
                DeleteCredentialButton.Visible = False
                MessageBox.Show("The RFID reader is not connected", "RFID Reader", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                RFIDreaderConnected = True
                ' The main menu's flag is set only in this branch. The failure branch leaves it as
                ' it was.
                frmMainMenu.RFIDreaderConnected = True
                lblCardNumber.Visible = True
                CardNumberTextBox.Visible = True
                ' The card is always shown, but enrolling and deleting cards are offered only to
                ' users with edit rights.
                EnroleButton.Visible = MembersButtonEdit
                DeleteCredentialButton.Visible = MembersButtonEdit
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Connecting RFID Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EnroleButton_Click(sender As Object, e As EventArgs) Handles EnroleButton.Click
        If MembersButtonEdit = False Then Exit Sub
        ' Enrolling needs a numeric MemberID. A new member gets one only after PicSave's refill,
        ' so an unsaved member cannot be enrolled.
        If Not IsNumeric(MemberIDTextBox.Text) Then Exit Sub
        frmEnrollRFID.ShowDialog()
    End Sub

    Private Sub DeleteCredentialButton_Click(sender As Object, e As EventArgs) Handles DeleteCredentialButton.Click
        Try
            If MembersButtonEdit = False Then Exit Sub
            ' With no card number there is nothing to delete, so no question is asked.
            If CardNumberTextBox.Text = "" Then Exit Sub
            If MessageBox.Show("Would you like to delete this member's card?", "DELETE CARD", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Clearing the bound text box and saving writes an empty card number to the member
                ' row.
                CardNumberTextBox.Text = ""
                Me.Validate()
                Me.MemberInformationBindingSource.EndEdit()
                Me.TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
