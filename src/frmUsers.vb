Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions
Public Class frmUsers

    ''' <summary>
    ''' Read once from the login form when this form instance is created; later changes there are
    ''' not seen here. It is stamped into UpdatedByTextBox on a save that sets a new password.
    ''' </summary>
    Friend CurrentUser As String = frmLogin.CurrentUser
    ''' <summary>
    ''' Kept as a string and converted with CInt on every Fill. A non-numeric value throws there,
    ''' and the error reaches the Catch of whichever method did the Fill.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Row position saved before each save and used afterwards. Each Fill rebinds the grid and
    ''' loses the current selection, so this is how the selection comes back.
    ''' </summary>
    Friend CurrentUserIndex As Integer = 0

    ''' <summary>
    ''' Loads only the users whose customer ID matches GlobalCustomerID, after styling the grid
    ''' header. It also sets the caption and cursor on the main menu form, so that form must already
    ''' exist.
    ''' </summary>
    Private Sub frmUsers_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindingsAsOnDotNet.Join(Me)
        Try

            UsersDataGridView.EnableHeadersVisualStyles = False 'must be false or the color changes do not work!'
            UsersDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange

            ' The second argument filters the Users table by customer. A failed conversion or
            ' query is shown in the Load Error box, and the grid is left empty.
            Me.UsersTableAdapter.Fill(Me.DataDemonDataSet.Users, CInt(GlobalCustomerID))

            'display location in header
            frmMainMenu.lblUsers.Text = "Users"
            frmMainMenu.Cursor = Cursors.Default

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Pushes any pending grid or field edits to the database as the form closes. Any error is
    ''' swallowed, so a failed save here is silent.
    ''' </summary>
    Private Sub frmUsers_Close(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            ' The order matters. Validate commits the focused control's value to the binding,
            ' EndEdit commits the row to the dataset, and only then can UpdateAll send it.
            Me.Validate()
            Me.UsersBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

        Catch ex As Exception
            'don't display error, usually the result of form not being used'
        End Try

    End Sub

    ''' <summary>
    ''' Clears the password entry box whenever the selected row changes. An empty box tells SaveUser
    ''' to keep the row's stored password, so moving between users never re-saves one user's typed
    ''' password onto another.
    ''' </summary>
    Private Sub UsersDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles UsersDataGridView.SelectionChanged
        txtPassword.Text = ""
    End Sub

    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        SaveUser()
    End Sub

    ''' <summary>
    ''' Returns True only when a database update ran. Every validation message leaves the default
    ''' value False, and PicAdd relies on that result. A blank password box saves the row with its
    ''' existing encrypted password. A non-blank one must pass every rule, and is then encrypted
    ''' into the bound password field before saving.
    ''' </summary>
    Private Function SaveUser() As Boolean
        Try
            Dim pass As String = txtPassword.Text.Trim
            ' Captured before any Fill, because a refresh resets CurrentRow.
            If UsersDataGridView.CurrentRow IsNot Nothing Then CurrentUserIndex = UsersDataGridView.CurrentRow.Index

            If txtUser.Text = "" Then
                MessageBox.Show("The user can not be blank", "USER", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Discards the pending edits on the current row, not just the name, so the row
                ' returns to its last committed values.
                UsersBindingSource.CancelEdit()
                Exit Function          'avoid error
            ElseIf pass = "" Then  'passwords are disabled from view
                ' Blank password path: PasswordTextBox is not touched, so the encrypted value
                ' already in the row is saved unchanged. The audit fields are not stamped on this
                ' path.
                Me.Validate()
                UsersBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                SaveUser = True
                ' Refreshes from the database so the grid shows the stored values, including any
                ' keys assigned on insert.
                Me.UsersTableAdapter.Fill(Me.DataDemonDataSet.Users, CInt(GlobalCustomerID))                'refresh data'
                Beep()
                'return to last selected row'
                If CurrentUserIndex < UsersDataGridView.Rows.Count Then
                    ' Example: if row 3 was selected and the refresh returns 5 rows, row 3 is
                    ' reselected. If it returns only 3 rows (indexes 0 to 2), the check fails and
                    ' the grid keeps its default selection.
                    UsersDataGridView.CurrentCell = UsersDataGridView(0, CurrentUserIndex)
                End If
                Cursor = Cursors.Default
            End If
            ' Inside a character class the commas are literal, so a comma counts as a special
            ' character. The caret is literal too, since it is not first.
            Dim pattern = "[!,@,%,^,&,*,(,),#,$,<,>,?_,-,+,=,;,:]"

            ' Reached again after a blank-password save has finished; then pass is still empty, so
            ' nothing more happens.
            If txtUser.Text = "" Then
                MessageBox.Show("The user can not be blank", "USER", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                UsersBindingSource.CancelEdit()
                Exit Function          'avoid error
            ElseIf pass <> "" Then

                ' Rules are checked in order and only the first failure is shown. Example: "abc"
                ' fails on length; "abcdefgh" fails on number; "abcdefg1" fails on upper case;
                ' "ABCDEFG1" fails on lower case; "Abcdefg1" fails on special character;
                ' "Abcdefg1!" passes.
                If pass.Length < 8 Then
                    MessageBox.Show("The password must be a minimum of 8 characters", "PASSWORD", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                ElseIf Regex.IsMatch(pass, "[0-9]") = False Then
                    MessageBox.Show("The password must contain a minimum of 1 number", "PASSWORD", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                ElseIf Regex.IsMatch(pass, "[A-Z]") = False Then
                    MessageBox.Show("The password must contain a minimum of 1 upper case letter", "PASSWORD", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                ElseIf Regex.IsMatch(pass, "[a-z]") = False Then
                    MessageBox.Show("The password must contain a minimum of 1 lower case letter", "PASSWORD", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Else
                    If Regex.IsMatch(pass, pattern) = False Then
                        MessageBox.Show("The password must contain a minimum of 1 special character", "PASSWORD", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Else
                        ' The wait cursor is reset after the save or in the Catch block.
                        Cursor = Cursors.WaitCursor

                        ' Audit fields are written to their bound controls before Validate, so
                        ' they are committed with the same row update.
                        UpdatedByTextBox.Text = CurrentUser
                        LastUpdatedDateTimePicker.Value = Now
                        'encrypt password before saving'
                        Dim EncryptedPassword As String = ""
                        Dim key As String = "LICENSE_KEY_PLACEHOLDER"
                        ' UTF-16 bytes, two per character. Example: an 8-character password gives
                        ' 16 bytes. With the Aes default CBC mode and PKCS7 padding, that is a
                        ' full extra block, so the cipher text is 32 bytes and 44 Base64
                        ' characters.
                        Dim clearBytes As Byte() = Encoding.Unicode.GetBytes(pass)
                        Using encryptor As Aes = Aes.Create()
                            ' Key and IV come from one derivation stream with a fixed input and
                            ' salt. Successive GetBytes calls continue that stream, so the IV is
                            ' the 16 bytes after the 32-byte key. Because nothing varies per save,
                            ' the same password always produces the same stored text, and the same
                            ' key, salt and derivation are needed to decrypt it.
                            Dim pdb As New Rfc2898DeriveBytes(key, Encoding.UTF8.GetBytes("SALT_PLACEHOLDER"))
                            encryptor.Key = pdb.GetBytes(32)
                            encryptor.IV = pdb.GetBytes(16)
                            Using ms As New MemoryStream()
                                Using cs As New CryptoStream(ms, encryptor.CreateEncryptor(), CryptoStreamMode.Write)
                                    cs.Write(clearBytes, 0, clearBytes.Length)
                                    ' Closing the crypto stream writes the final padded block into
                                    ' ms. Without it, ms.ToArray would be missing the last block.
                                    cs.Close()
                                End Using
                                EncryptedPassword = Convert.ToBase64String(ms.ToArray())
                            End Using
                        End Using
                        ' Writing to the bound text box puts the cipher text into the current row
                        ' when EndEdit runs below.
                        PasswordTextBox.Text = EncryptedPassword

                        Me.Validate()
                        UsersBindingSource.EndEdit()
                        Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                        SaveUser = True
                        Me.UsersTableAdapter.Fill(Me.DataDemonDataSet.Users, CInt(GlobalCustomerID))             'refresh data'
                        Beep()
                    End If
                    ' Also runs after a rule failure in the special-character branch. There
                    ' nothing was refreshed, so it only reselects the same row.
                    If CurrentUserIndex < UsersDataGridView.Rows.Count Then
                        UsersDataGridView.CurrentCell = UsersDataGridView(0, CurrentUserIndex)
                    End If
                    Cursor = Cursors.Default
                End If
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

    Private Sub ViewPasswordRequirementsButton_Click(sender As Object, e As EventArgs) Handles ViewPasswordRequirementsButton.Click
        MessageBox.Show("Minimum Password Requirements:" & vbNewLine & vbNewLine & "8 characters" &
                                              vbCrLf & "1 Upper case letter" & vbCrLf & "1 Lower case letter" &
                                              vbCrLf & "1 Number" & vbCrLf & "1 Special character", "PASSWORD",
                                              MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The password box shows its plain text only while the mouse button is held on the icon.
    ''' </summary>
    Private Sub PicShowPassword_MouseDown(sender As Object, e As EventArgs) Handles PicShowPassword.MouseDown
        txtPassword.PasswordChar = ""
    End Sub

    Private Sub PicShowPassword_MouseUp(sender As Object, e As EventArgs) Handles PicShowPassword.MouseUp
        txtPassword.PasswordChar = "*"
    End Sub

    ''' <summary>
    ''' Saves the current row first and adds a new row only if that save ran. An edit that fails any
    ''' rule therefore blocks adding a user.
    ''' </summary>
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            If txtUser.Text = "" Then
                MessageBox.Show("The user can not be blank", "USER", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                UsersBindingSource.CancelEdit()
                Exit Sub               'avoid error
            End If
            If Not SaveUser() Then Exit Sub
            UsersBindingSource.AddNew()
            txtUser.Text = ""
            txtPassword.Text = ""
            ' The box ends holding GlobalCustomerID, which ties the new row to the logged-in
            ' customer. Writing "0" first means the text changes twice.
            Customers_CustomerIDTextBox.Text = 0
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
            txtUser.Focus()

            ' The net effect is that every permission box on the new row ends unchecked. Setting
            ' each to True first makes sure the False assignment is a real change.
            checkall()
            checkNone()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then removes the current row from the dataset. The removal reaches
    ''' the database only through the UpdateAll that follows.
    ''' </summary>
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If txtUser.Text = "" Then
                MessageBox.Show("No user selected", "DELETE USER", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Dim result = MessageBox.Show("Would you like to delete " & txtUser.Text & "?", "DELETE USER", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If result = DialogResult.Yes Then
                    ' After removal, the binding moves to a neighbouring row. SaveUser then saves
                    ' the deletion together with that row's pending state, but it saves nothing if
                    ' that row shows a blank name.
                    UsersBindingSource.RemoveCurrent()
                    'with the last user gone no name is shown for SaveUser to check: the deletion is saved as it is
                    If UsersBindingSource.Count = 0 Then Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet) Else SaveUser()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every text change, including when binding loads a name. It only warns; the quote
    ''' characters stay in the box and can still be saved.
    ''' </summary>
    Private Sub txtUser_TextChanged(sender As Object, e As EventArgs) Handles txtUser.TextChanged
        If txtUser.Text.Contains("'") Or txtUser.Text.Contains("""") Then
            MessageBox.Show("Restricted Characters "" and '", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub CheckAllButton_Click(sender As Object, e As EventArgs) Handles CheckAllButton.Click
        CheckAll()
    End Sub
    ''' <summary>
    ''' Sets every permission box; CheckNone clears the same set. Setting a box raises its
    ''' CheckedChanged handler, so the cascade rules below run as each box changes.
    ''' </summary>
    Private Sub CheckAll()
        Try
            AdminButtonEnabled.Checked = True
            StationButtonEnabled.Checked = True
            MembersButtonEnabled.Checked = True
            MembersButtonEdit.Checked = True
            OfficersButtonEnabled.Checked = True
            OfficersButtonEdit.Checked = True
            AttendanceButtonEnabled.Checked = True
            AttendanceButtonEdit.Checked = True
            IncidentsButtonEnabled.Checked = True
            IncidentsButtonEdit.Checked = True
            SendIncidentReports.Checked = True
            InventoryButtonEnabled.Checked = True
            InventoryButtonEdit.Checked = True
            CalendarButtonEnabled.Checked = True
            CalendarButtonEdit.Checked = True
            ScbaButtonEnabled.Checked = True
            ScbaButtonEdit.Checked = True
            EquipmentMaintButtonEnabled.Checked = True
            EquipmentMaintButtonEdit.Checked = True
            LogsButtonEnabled.Checked = True
            LogsButtonEdit.Checked = True
            UpdateSoftwareButtonEnabled.Checked = True
            ReportWizardButtonEnabled.Checked = True
            EducationButtonEnabled.Checked = True
            EducationButtonEdit.Checked = True
            ApparatusButtonEnabled.Checked = True
            ApparatusButtonEdit.Checked = True
            ContactsButtonEnabled.Checked = True
            ContactsButtonEdit.Checked = True
        Catch
        End Try
    End Sub

    Private Sub CheckNoneButton_Click(sender As Object, e As EventArgs) Handles CheckNoneButton.Click
        CheckNone()
    End Sub
    Private Sub CheckNone()
        Try
            AdminButtonEnabled.Checked = False
            StationButtonEnabled.Checked = False
            MembersButtonEnabled.Checked = False
            MembersButtonEdit.Checked = False
            OfficersButtonEnabled.Checked = False
            OfficersButtonEdit.Checked = False
            AttendanceButtonEnabled.Checked = False
            AttendanceButtonEdit.Checked = False
            IncidentsButtonEnabled.Checked = False
            IncidentsButtonEdit.Checked = False
            SendIncidentReports.Checked = False
            InventoryButtonEnabled.Checked = False
            InventoryButtonEdit.Checked = False
            CalendarButtonEnabled.Checked = False
            CalendarButtonEdit.Checked = False
            ScbaButtonEnabled.Checked = False
            ScbaButtonEdit.Checked = False
            EquipmentMaintButtonEnabled.Checked = False
            EquipmentMaintButtonEdit.Checked = False
            LogsButtonEnabled.Checked = False
            LogsButtonEdit.Checked = False
            UpdateSoftwareButtonEnabled.Checked = False
            ReportWizardButtonEnabled.Checked = False
            EducationButtonEnabled.Checked = False
            EducationButtonEdit.Checked = False
            ApparatusButtonEnabled.Checked = False
            ApparatusButtonEdit.Checked = False
            ContactsButtonEnabled.Checked = False
            ContactsButtonEdit.Checked = False
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Having a DataError handler stops the grid from showing its default error dialog. Any
    ''' rejected cell edit here instead rolls back the current row's pending edits.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles UsersDataGridView.DataError
        Try
            UsersBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each Edit/Enabled pair keeps one rule: Edit checked implies Enabled checked. Checking Edit
    ''' turns Enabled on, and unchecking Enabled turns Edit off. The handlers cannot loop, because
    ''' each reacts to only one direction of change.
    ''' </summary>
    Private Sub MembersButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles MembersButtonEdit.CheckedChanged
        If MembersButtonEdit.Checked = True Then MembersButtonEnabled.Checked = True
    End Sub
    Private Sub MembersButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles MembersButtonEnabled.CheckedChanged
        If MembersButtonEnabled.Checked = False Then MembersButtonEdit.Checked = False
    End Sub
    Private Sub OfficersButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles OfficersButtonEdit.CheckedChanged
        If OfficersButtonEdit.Checked = True Then OfficersButtonEnabled.Checked = True
    End Sub
    Private Sub OfficersButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles OfficersButtonEnabled.CheckedChanged
        If OfficersButtonEnabled.Checked = False Then OfficersButtonEdit.Checked = False
    End Sub
    Private Sub CalendarButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles CalendarButtonEdit.CheckedChanged
        If CalendarButtonEdit.Checked = True Then CalendarButtonEnabled.Checked = True
    End Sub
    Private Sub CalendarButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles CalendarButtonEnabled.CheckedChanged
        If CalendarButtonEnabled.Checked = False Then CalendarButtonEdit.Checked = False
    End Sub
    Private Sub AttendanceButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles AttendanceButtonEdit.CheckedChanged
        If AttendanceButtonEdit.Checked = True Then AttendanceButtonEnabled.Checked = True
    End Sub
    Private Sub AttendanceButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles AttendanceButtonEnabled.CheckedChanged
        If AttendanceButtonEnabled.Checked = False Then AttendanceButtonEdit.Checked = False
    End Sub
    Private Sub EducationButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles EducationButtonEdit.CheckedChanged
        If EducationButtonEdit.Checked = True Then EducationButtonEnabled.Checked = True
    End Sub
    Private Sub EducationButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles EducationButtonEnabled.CheckedChanged
        If EducationButtonEnabled.Checked = False Then EducationButtonEdit.Checked = False
    End Sub
    Private Sub IncidentsButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles IncidentsButtonEdit.CheckedChanged
        If IncidentsButtonEdit.Checked = True Then IncidentsButtonEnabled.Checked = True
    End Sub
    ''' <summary>
    ''' Unchecking Incidents Enabled also clears SendIncidentReports, besides Edit.
    ''' </summary>
    Private Sub IncidentsButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles IncidentsButtonEnabled.CheckedChanged
        If IncidentsButtonEnabled.Checked = False Then IncidentsButtonEdit.Checked = False
        If IncidentsButtonEnabled.Checked = False Then SendIncidentReports.Checked = False
    End Sub
    ''' <summary>
    ''' Checking SendIncidentReports forces both Incidents Enabled and Incidents Edit on. Unchecking
    ''' it changes nothing else.
    ''' </summary>
    Private Sub SendIncidentReports_CheckedChanged(sender As Object, e As EventArgs) Handles SendIncidentReports.CheckedChanged
        If SendIncidentReports.Checked = True Then IncidentsButtonEnabled.Checked = True
        If SendIncidentReports.Checked = True Then IncidentsButtonEdit.Checked = True
    End Sub

    Private Sub InventoryButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles InventoryButtonEdit.CheckedChanged
        If InventoryButtonEdit.Checked = True Then InventoryButtonEnabled.Checked = True
    End Sub
    Private Sub InventoryButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles InventoryButtonEnabled.CheckedChanged
        If InventoryButtonEnabled.Checked = False Then InventoryButtonEdit.Checked = False
    End Sub
    Private Sub EquipmentMaintButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles EquipmentMaintButtonEdit.CheckedChanged
        If EquipmentMaintButtonEdit.Checked = True Then EquipmentMaintButtonEnabled.Checked = True
    End Sub
    Private Sub EquipmentMaintButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles EquipmentMaintButtonEnabled.CheckedChanged
        If EquipmentMaintButtonEnabled.Checked = False Then EquipmentMaintButtonEdit.Checked = False
    End Sub
    Private Sub ScbaButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles ScbaButtonEdit.CheckedChanged
        If ScbaButtonEdit.Checked = True Then ScbaButtonEnabled.Checked = True
    End Sub
    Private Sub ScbaButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles ScbaButtonEnabled.CheckedChanged
        If ScbaButtonEnabled.Checked = False Then ScbaButtonEdit.Checked = False
    End Sub
    Private Sub ApparatusButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles ApparatusButtonEdit.CheckedChanged
        If ApparatusButtonEdit.Checked = True Then ApparatusButtonEnabled.Checked = True
    End Sub
    Private Sub ApparatusButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles ApparatusButtonEnabled.CheckedChanged
        If ApparatusButtonEnabled.Checked = False Then ApparatusButtonEdit.Checked = False
    End Sub
    Private Sub ContactsButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles ContactsButtonEdit.CheckedChanged
        If ContactsButtonEdit.Checked = True Then ContactsButtonEnabled.Checked = True
    End Sub
    Private Sub ContactsButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles ContactsButtonEnabled.CheckedChanged
        If ContactsButtonEnabled.Checked = False Then ContactsButtonEdit.Checked = False
    End Sub
    Private Sub LogsButtonEdit_CheckedChanged(sender As Object, e As EventArgs) Handles LogsButtonEdit.CheckedChanged
        If LogsButtonEdit.Checked = True Then LogsButtonEnabled.Checked = True
    End Sub
    Private Sub LogsButtonEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles LogsButtonEnabled.CheckedChanged
        If LogsButtonEnabled.Checked = False Then LogsButtonEdit.Checked = False
    End Sub
    ''' <summary>
    ''' The hover border is on only one of the three action icons at a time. Entering an icon
    ''' borders it and clears the other two, and leaving any icon clears all three.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form after it closes, so a later use of this instance needs a new form to be
    ''' created.
    ''' </summary>
    Private Sub frm_Close(sender As Object, e As System.EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

End Class
