' Edits one existing physical record, or adds a new one, for the member chosen on frmMembers,
' which stays disabled while this form is open. Load either fills the Physicals table with the
' single selected record or adds a blank row prefilled with the member and customer IDs. It then
' fills the physician choices for the current customer. Saving commits the row, refreshes
' frmMembers' physicals and latest-physical display, and closes. Closing discards any uncommitted
' edit and gives control back to frmMembers.
Imports MySql.Data.MySqlClient
Public Class frmEditPhysicals
    ''' <summary>
    ''' These three values are copied from the other forms when this instance is built, so later
    ''' changes there are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalMemberId As String = frmMembers.GlobalMemberID

    Private Sub frmEditPhysicals_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Re-enabled by the close handler and after a successful save.
            frmMembers.Enabled = False

            If Not frmMembers.AddNewPhysical Then
                ' An empty or non-numeric ID makes CInt throw; the Catch reports it and
                ' LoadPhysicianList still runs.
                Me.PhysicalsTableAdapter.FillByPhysicalsID(Me.DataDemonDataSet.Physicals, CInt(GlobalCustomerID), CInt(GlobalMemberId), CInt(frmMembers.PhysicalsIDTextBox.Text))
            Else
                PhysicalsBindingSource.RemoveFilter()
                PhysicalsBindingSource.AddNew()
                MemberInformation_MemberIDTextBox.Text = GlobalMemberId
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                PhysicianComboBox.Text = ""
                CommentsTextBox.Text = ""
                LevelComboBox.Text = ""
                ' Setting yesterday and then today makes the value really change, so the picker
                ' reports today's date to the new row even if it already showed today.
                PhysicalDateTimePicker.Value = Date.Today.Date.AddDays(-1)
                PhysicalDateTimePicker.Value = Date.Today.Date
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Physical", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Outside the Try, so the physician list still loads after a load error.
        LoadPhysicianList()
    End Sub
    Private Sub frmEditPhysicals_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' Discards edits not yet committed, including a new row added on load but never saved;
            ' after a save, EndEdit has already committed them.
            PhysicalsBindingSource.CancelEdit()
        Catch
        End Try
        Try
            frmMembers.Show()
            frmMembers.Enabled = True
            ' Disposing makes the next use of this form's default instance build a fresh one with
            ' current IDs.
            Me.Dispose()
        Catch
        End Try
    End Sub
    Private Sub PicSavePhysical_Click(sender As Object, e As EventArgs) Handles PicSavePhysical.Click
        Try
            Me.Validate()
            PhysicalsBindingSource.EndEdit()
            ' Writes the committed insert or update to the database before frmMembers re-reads its
            ' data.
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            frmMembers.PhysicalsTableAdapter.FillBySelectedMember(frmMembers.DataDemonDataSet.Physicals, CInt(GlobalCustomerID), CInt(GlobalMemberId))

            frmMembers.DatabaseConnection_LastPhysical()

            Beep()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' This runs only after a successful save; a failed save keeps the form open with the
        ' unsaved edit.
        Try
            frmMembers.Show()
            frmMembers.Enabled = True
            Me.Close()
        Catch
        End Try
    End Sub
    Public Sub LoadPhysicianList()
        Dim cn As MySqlConnection = Nothing
        Dim command As MySqlCommand = Nothing
        Dim mySQLReader As MySqlDataReader = Nothing
        Try

            PhysicianComboBox.Items.Clear()
            cn = New MySqlConnection(MysqlDatabaseConnectionString)
            cn.Open()
            Dim sql_string As String
            sql_string = "SELECT Physician FROM PhysicianList WHERE Customers_CustomerID = @CustomerID ORDER BY Physician"
            command = New MySqlCommand(sql_string, cn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection closes the connection when the reader is closed.
            mySQLReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            ' With no rows for this customer, the list stays empty.
            If mySQLReader.HasRows = True Then
                Do While mySQLReader.Read()
                    PhysicianComboBox.Items.Add(mySQLReader("Physician").ToString)
                Loop
            End If
            mySQLReader.Close()
            cn.Close()
            command.Dispose()
            cn.Dispose()
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "Error Loading Physicians", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' These release the reader, command and connection when an exception skipped the
            ' cleanup above.
            If mySQLReader IsNot Nothing Then mySQLReader.Close()
            If command IsNot Nothing Then command.Dispose()
            If cn IsNot Nothing Then cn.Dispose()
        End Try
    End Sub
    Private Sub PicSavePhysical_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSavePhysical.MouseEnter
        Try
            ' A border shows while the pointer is over the save image and is removed on leave.
            PicSavePhysical.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub
    Private Sub PicSavePhysical_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSavePhysical.MouseLeave
        Try
            PicSavePhysical.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicEditPhysicianList_Click(sender As Object, e As EventArgs) Handles PicEditPhysicianList.Click
        ' Shown modally, so this form waits until the physician list dialog closes.
        frmPhysicianList.ShowDialog()
    End Sub
End Class
