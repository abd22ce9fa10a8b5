' Polls an RFID reader on a timer, turns the active ID into a card number, and checks it against
' MemberInformation for the current customer. The timer's Enabled flag gates reading: it is turned
' off once a card is read and turned back on after a duplicate or a database error, so one card
' leads to one lookup. A new number is written into frmMembers' card field and saved through that
' form's adapters, then this form closes. Closing the form stops polling.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Runtime.InteropServices
Imports System.Data.Sql
Imports MySql.Data.MySqlClient

Public Class frmEnrollRFID

    ''' <summary>
    ''' These four fields are copied from other forms when this form is created, so later changes
    ''' there are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend ApplicationPath As String = Application.StartupPath
    Friend RFIDreaderConnected As Boolean = frmMainMenu.RFIDreaderConnected

    Private Sub frmEnroleRFID_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Each tick, every 250 ms, asks the reader for an active ID.
            RFIDreadTimer.Enabled = True
            RFIDreadTimer.Interval = 250
            CardNumberTextBox.Text = String.Empty

        Catch ex As Exception

        End Try
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton1.Click

        RFIDreadTimer.Enabled = False
        Me.Close()

    End Sub

    Private Sub RFIDreadTimer_Tick(sender As Object, e As EventArgs) Handles RFIDreadTimer.Tick
        Try
            ' Byte array to receive the ID
            Dim BinID(7) As Byte
            ' Get the active ID
            If pcProxDLLAPI.getActiveID(8) > 0 Then
                ' String to concatenate each byte in the array
                Dim ID As String = String.Empty
                ' Get the active ID as an array of bytes
                For ii As Int16 = 0 To 7
                    ' Each byte is appended as decimal text with no padding or separator, so bytes
                    ' 0,0,0,0,0,1,23,200 give the card number "00000123200".
                    BinID(ii) = pcProxDLLAPI.getActiveID_byte(ii)
                    ID &= BinID(ii)
                Next

                ' Display the active ID
                CardNumberTextBox.Text = ID
                ' Polling stops before the lookup, so further ticks cannot start a second check
                ' while the message boxes or the save are running.
                RFIDreadTimer.Enabled = False
                CheckForDuplicates()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RFID Read Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub CheckForDuplicates()
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Dim ExistingId As String = String.Empty
            Dim Fname As String = String.Empty
            Dim Lname As String = String.Empty
            Dim DestinationDataBaseconnection As MySqlConnection
            Dim DestinationDataBaseCommand As MySqlCommand = Nothing
            Dim DestinationDataBaseReader As MySqlDataReader = Nothing
            DestinationDataBaseconnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Try
            DestinationDataBaseconnection.Open()
            ' Check to see if a member already has this card number
            Dim sql = "SELECT IDNumber, FirstName, LastName  FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND CardNumber = @CardNumber"

            DestinationDataBaseCommand = New MySqlCommand(sql, DestinationDataBaseconnection)
            ' A Nothing customer ID is sent as an empty string.
            DestinationDataBaseCommand.Parameters.AddWithValue("@CustomerID", If(GlobalCustomerID, String.Empty))
            DestinationDataBaseCommand.Parameters.AddWithValue("@CardNumber", CardNumberTextBox.Text)
            ' CloseConnection closes the connection when the reader closes; the Finally block also
            ' closes and disposes both.
            DestinationDataBaseReader = DestinationDataBaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If DestinationDataBaseReader.HasRows Then
                ' If several members share the card, the last row read is the one reported.
                While (DestinationDataBaseReader.Read())
                    ExistingId = DestinationDataBaseReader.Item("IDNumber").ToString
                    Fname = DestinationDataBaseReader.Item("FirstName").ToString
                    Lname = DestinationDataBaseReader.Item("LastName").ToString
                End While
                Me.Cursor = System.Windows.Forms.Cursors.Default
                MessageBox.Show(ExistingId & "  " & Fname & " " & Lname & " is already enrolled with this ID", "Duplicate Credential", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Reading resumes and the field is cleared so another card can be presented.
                RFIDreadTimer.Enabled = True
                CardNumberTextBox.Text = ""
            Else
                ' This writes to the default frmMembers instance; Validate and EndEdit must run
                ' before UpdateAll, or the pending edit is not in the dataset that gets saved.
                frmMembers.CardNumberTextBox.Text = CardNumberTextBox.Text
                Me.Refresh()
                ' Refresh paints the new number, and the one-second Sleep blocks the UI thread
                ' while it stays visible.
                Threading.Thread.Sleep(1000)
                Try
                    frmMembers.Validate()
                    frmMembers.MemberInformationBindingSource.EndEdit()
                    frmMembers.TableAdapterManager1.UpdateAll(frmMembers.DataDemonDataSet)

                    Me.Cursor = System.Windows.Forms.Cursors.Default
                Catch ex As Exception
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
                Me.Cursor = System.Windows.Forms.Cursors.Default
                ' The form closes even when the save failed.
                Me.Close()
            End If
            Finally
            If DestinationDataBaseReader IsNot Nothing Then DestinationDataBaseReader.Close()
            DestinationDataBaseconnection.Close()
            If DestinationDataBaseCommand IsNot Nothing Then DestinationDataBaseCommand.Dispose()
            DestinationDataBaseconnection.Dispose()
            End Try
        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Connection or query failures restart polling so the user can try the card again.
            RFIDreadTimer.Enabled = True
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Stops polling however the form is closed, before it is disposed.
        RFIDreadTimer.Enabled = False
        Dispose()
    End Sub
End Class
