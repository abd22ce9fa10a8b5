' Edits one existing journal entry, or adds a new one, for the member chosen on frmMembers, and
' keeps frmMembers disabled while this form is open. Load fills the event list for the current
' customer, then either loads the row whose ID is in frmMembers' JournalIDTextBox or adds a blank
' row prefilled with the member and customer IDs. Saving writes the dataset to the database and
' refills frmMembers' Journal table before closing. Closing re-enables and shows frmMembers.
Imports MySql.Data.MySqlClient

Public Class frmEditJournal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These three values are read once, when the form is created, so later changes on frmLogin or
    ''' frmMembers are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalMemberId As String = frmMembers.GlobalMemberID
    Private Sub frmEditTraining_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            frmMembers.Enabled = False
            Call DatabaseConnection_JournalList()
            If frmMembers.AddNewEvent <> True Then
                ' If JournalIDTextBox is not numeric, CInt throws and the empty Catch leaves the
                ' form with no row loaded.
                Call JournalTableAdapter.FillByJournalID(Me.DataDemonDataSet.Journal, GlobalCustomerID, GlobalMemberId, CInt(frmMembers.JournalIDTextBox.Text))
            Else
                Call JournalBindingSource.RemoveFilter()
                Call JournalBindingSource.AddNew()
                MemberInformation_MemberIDTextBox.Text = GlobalMemberId
                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                EventComboBox.Text = ""
                CommentsTextBox.Text = ""
                ' Setting yesterday first makes the next assignment a real change even when the
                ' picker already shows today, so today's date reaches the new bound row.
                Event_DateDateTimePicker.Value = Today.Date.AddDays(-1)
                Event_DateDateTimePicker.Value = Today.Date
            End If
        Catch
        End Try

    End Sub


    Public Sub DatabaseConnection_JournalList()
        Try
            EventComboBox.Items.Clear()
            Using Connection As New MySql.Data.MySqlClient.MySqlConnection(MysqlDatabaseConnectionString)
            Connection.Open()
            Dim Query As String
            Query = "SELECT JournalEvent FROM JournalList WHERE Customers_CustomerID = @CustomerID ORDER BY JournalEvent"
            Using Command As New MySql.Data.MySqlClient.MySqlCommand(Query, Connection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim Reader As MySql.Data.MySqlClient.MySqlDataReader
            ' With CloseConnection, closing the reader also closes the connection.
            Reader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If Reader.HasRows Then
                Do While Reader.Read
                    EventComboBox.Items.Add(Reader("JournalEvent").ToString)
                Loop
            End If
            Reader.Close()
            Connection.Close()
            Command.Dispose()
            Connection.Dispose()
            End Using
            End Using
        Catch err As Exception
            ' After an error the form still opens, with an empty event list.
            MessageBox.Show(err.Message, "Error Loading Journal List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub frmEditTraining_Closing(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            ' Discards uncommitted edits to the current row; after a save, EndEdit has already
            ' committed them, so nothing is lost.
            Call JournalBindingSource.CancelEdit()
        Catch
        End Try
        Try
            Call frmMembers.Show()
            frmMembers.Enabled = True
            Call Dispose()
        Catch
        End Try
    End Sub

    Private Sub PicSaveInventory_Click(sender As Object, e As EventArgs) Handles PicSaveInventory.Click
        Try
            ' Order matters: Validate pushes control values into the binding, EndEdit commits them
            ' to the dataset, and only then can UpdateAll send them to the database.
            Validate()
            Call JournalBindingSource.EndEdit()
            Call TableAdapterManager1.UpdateAll(Me.DataDemonDataSet)
            ' Refills frmMembers' copy of the table so it shows the saved entry.
            Call frmMembers.JournalTableAdapter.FillBySelectedMember(frmMembers.DataDemonDataSet.Journal, GlobalCustomerID, GlobalMemberId)
            Call Beep()
        Catch err As Exception
            MessageBox.Show(err.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' This runs only after a successful save; a failed save leaves the dialog open with its
        ' edits.
        Try
            Call frmMembers.Show()
            frmMembers.Enabled = True
            Call Close()
        Catch
        End Try
    End Sub
    Private Sub PicEditCourseList_Click(sender As Object, e As EventArgs) Handles PicEditJournalEntryList.Click
        Call frmJournalEntryList.ShowDialog()
    End Sub

    Private Sub PicSaveInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSaveInventory.MouseEnter
        Try
            ' Draws a border around the save picture while the pointer is over it; the leave
            ' handler removes it.
            PicSaveInventory.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub PicSaveInventory_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSaveInventory.MouseLeave
        Try
            PicSaveInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub


    Private Sub EventComboBox_keydown(sender As Object, e As EventArgs) Handles EventComboBox.KeyDown
        ' Typing in the box closes its open list.
        EventComboBox.DroppedDown = False
    End Sub

End Class
