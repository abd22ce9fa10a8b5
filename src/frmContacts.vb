' Edits the contacts of one customer through a bound grid and detail fields, and saves them with a
' table adapter manager. Settings are read from frmLogin once, when the form object is created.
' ContactsButtonEdit picks read-only or editable mode, and GlobalCustomerID limits each Fill to
' one customer. Add, Save, Delete and closing all commit in the same order: Validate, EndEdit on
' the binding source, then UpdateAll. Add and Save then refill from the database, and a pending
' row whose first name, last name and company are all blank is cancelled instead of saved.
Imports System.Text.RegularExpressions
Imports System.Net.Mail
Imports Data_Demon.DataDemonDataSet
Imports Data_Demon.DataDemonDataSetTableAdapters

Public Class frmContacts
    ''' <summary>
    ''' Copied from frmLogin when this form object is created, so a later change there is not seen
    ''' by an open form. False hides Save, Add and Delete in Load, and makes Add, Save and closing
    ''' skip their saves.
    ''' </summary>
    Friend ContactsButtonEdit As Boolean = frmLogin.ContactsButtonEdit
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Kept as text and converted by CInt at each Fill, so a non-numeric value such as "abc"
    ''' throws. In Load this shows a Load Error message, and the header styling and main menu
    ''' updates after the Fill are skipped as well.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Row position that PicSave reselects after it refills the table.
    ''' </summary>
    Friend CurrentContactsIndex As Int32 = 0
    Private Sub frmContacts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            If ContactsButtonEdit = False Then
                ContactsLabel.Text = "Contacts (Read Only)"
                PicSave.Visible = False
                lblSave.Visible = False
                PicAdd.Visible = False
                lblAdd.Visible = False
                PicDelete.Visible = False
                lblDelete.Visible = False
            Else
                ContactsLabel.Text = "Contacts"
                PicSave.Visible = True
                lblSave.Visible = True
                PicAdd.Visible = True
                lblAdd.Visible = True
                PicDelete.Visible = True
                lblDelete.Visible = True
            End If
            ' Fill is passed the customer ID, so the Contacts table holds only the rows loaded for
            ' that customer.
            Me.ContactsTableAdapter.Fill(Me.DataDemonDataSet.Contacts, CInt(GlobalCustomerID))
            TblContactsDataGridView.EnableHeadersVisualStyles = False
            TblContactsDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Restores the main menu's label and its default cursor once loading has finished.
            frmMainMenu.lblContacts.Text = "Contacts"
            frmMainMenu.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAdd.Click
        Try
            If ContactsButtonEdit = True Then
                ' Empty only when first name, last name and company are all blank. The pending row
                ' is then dropped instead of saved, and no new row is added. An empty list has no
                ' row to drop: its first row is added.
                If ContactsBindingSource.Count > 0 AndAlso txtFirstName.Text + txtLastName.Text + txtCompanyName.Text = "" Then
                    Me.ContactsBindingSource.CancelEdit()
                    Exit Sub
                End If
                ' Saving before AddNew means a new row is started only after the previous one has
                ' gone through UpdateAll. For example, blank first and last names with company
                ' Acme concatenate to "Acme", so that row is saved.
                Me.Validate()
                Me.ContactsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                ' Reloads this customer's rows from the database before the new row is appended.
                Me.ContactsTableAdapter.Fill(Me.DataDemonDataSet.Contacts, CInt(GlobalCustomerID))
                Me.ContactsBindingSource.AddNew()
                ' Puts the current customer's ID in the new row's customer field, since the user
                ' never types it.
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                ' Every detail field is blanked by hand, and focus goes to last name, ready for
                ' entry.
                txtLastName.Text = ""
                txtFirstName.Text = ""
                txtPhone.Text = ""
                txtCell.Text = ""
                txtEmailAddress.Text = ""
                txtCompanyName.Text = ""
                txtCompanyServices.Text = ""
                txtCompanyPhone.Text = ""
                txtCompanyFax.Text = ""
                txtCompanyWebsite.Text = ""
                txtCompanyAddress.Text = ""
                txtNotes.Text = ""
                txtLastName.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDelete.Click
        Try
            ' Delete is not checked against ContactsButtonEdit; Load hides this button in
            ' read-only mode instead. Answering No leaves the data untouched.
            If MessageBox.Show("Would you like to delete " + txtFirstName.Text + " " + txtLastName.Text + "?", "DELETE CONTACT", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' The row is removed from the bound table first, and UpdateAll then sends the
                ' deletion to the database.
                ContactsBindingSource.RemoveCurrent()
                Me.Validate()
                Me.ContactsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSave.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The index is kept because Fill moves the selection back to the first row.
            CurrentContactsIndex = ContactsBindingSource.Position
            If ContactsButtonEdit = True Then
                ' When all three fields are blank, the edit is cancelled, nothing is saved and no
                ' refill takes place.
                If txtFirstName.Text + txtLastName.Text + txtCompanyName.Text = "" Then
                    Me.ContactsBindingSource.CancelEdit()
                Else
                    Me.Validate()
                    Me.ContactsBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
                    Me.ContactsTableAdapter.Fill(Me.DataDemonDataSet.Contacts, CInt(GlobalCustomerID))
                    Beep()
                End If
                ' With position 3 and five grid rows after the refill, cell (0, 3) is selected
                ' again. If only three rows remain, 3 is not below 3, and the selection stays
                ' where Fill left it.
                If CurrentContactsIndex < TblContactsDataGridView.Rows.Count Then
                    TblContactsDataGridView.CurrentCell = TblContactsDataGridView.Item(0, CurrentContactsIndex)
                End If
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The errors from cancelling or from showing the message are swallowed, so this
            ' handler never throws. The cursor is reset here because the normal reset was skipped.
            Try
                Me.ContactsBindingSource.CancelEdit()
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Pending edits are saved without asking. Any failure is shown, and the form still closes.
    ''' </summary>
    Private Sub frmContacts_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Try
            Me.Cursor = Cursors.WaitCursor
            If ContactsButtonEdit = True Then
                Me.Validate()
                Me.ContactsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Handling this event keeps the grid from showing its default error dialog. The current edit
    ''' is cancelled so the rejected value is dropped, and any error from that cancel is ignored.
    ''' </summary>
    Private Sub DataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblContactsDataGridView.DataError
        Try
            ContactsBindingSource.CancelEdit()
        Catch
        End Try
    End Sub
    Private Sub txtWebsite_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtCompanyWebsite.DoubleClick
        Try
            Dim urlPattern As String = "^http(s)?://([\w+?\.\w+])+([a-zA-Z0-9\~\!\@\#\$\%\^\&\*\(\)_\-\=\+\\\/\?\.\:\;\'\,]*)?"
            If Regex.IsMatch(txtCompanyWebsite.Text, urlPattern) Then
                ' Process.Start opens the address with the program associated with it on this
                ' system.
                Process.Start(txtCompanyWebsite.Text)
            Else
                MessageBox.Show("Not a valid URL address", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub txtEmail_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtEmailAddress.DoubleClick
        Try
            ' Constructing MailAddress acts as the format check. It throws on a malformed address,
            ' so the handler returns before mailto is launched.
            Dim email = New MailAddress(txtEmailAddress.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Email Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        Try
            ' The mailto: prefix makes the shell open the default mail client, addressed to this
            ' contact.
            Process.Start("mailto:" + txtEmailAddress.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Email Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Entering a picture box gives it a single border and clears the other three, so at most one
    ''' toolbar icon shows a border at a time.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSave.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAdd_Mouse_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDElete_Mouse_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicPrint_Mouse_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicPrint.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each leave handler clears all four borders, not only its own.
    ''' </summary>
    Private Sub PicSave_Mouse_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSave.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAdd_Mouse_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDelete_Mouse_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicDelete.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicPrint_Mouse_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicPrint.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub frm_Close(sender As System.Object, e As System.EventArgs) Handles Me.FormClosed
        ' Once disposed after closing, this instance cannot be shown again, so a new frmContacts
        ' must be created.
        Me.Dispose()
    End Sub
End Class
