' Edits one incident attendance record in a dialog opened from one of two incident forms. On load
' it disables whichever parent form has a handle and copies that form's selected attendance and
' incident IDs. It then fills the local dataset with that attendance row and loads the customer's
' apparatus and position choices from MySQL. Saving writes the chosen apparatus, position, LOSAP
' flag, timestamp and user back through the table adapter, then closes. Closing re-enables the
' parent and refreshes its attendance grid and totals, using the IDs gathered on load.
Imports MySql.Data.MySqlClient

Public Class frmEditIncidentAttendance
    ''' <summary>
    ''' These field initializers read the login form once, when this form instance is constructed,
    ''' so later reassignments on the login form are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Set in Load from the parent form. If neither parent has a handle it stays empty, and both
    ''' the fill and the later update receive an empty ID.
    ''' </summary>
    Friend IncidentAttendanceID As String = String.Empty
    Friend UserName As String = frmLogin.UserNameComboBox.Text
    Friend GlobalIncidentID As String = String.Empty
    Private Sub frmEditIncidentAttendance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' If both parent forms have handles, the second block runs last, so its IDs overwrite
            ' these.
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = False
                IncidentAttendanceID = frmIncidents.SelectedAttendanceID
                GlobalIncidentID = frmIncidents.CurrentSelectedIncident
            End If
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.Enabled = False
                IncidentAttendanceID = frmNERIS_Incidents.SelectedAttendanceID
                GlobalIncidentID = frmNERIS_Incidents.CurrentSelectedIncident
            End If

            ' Loads the single record being edited, filtered by customer and attendance ID.
            IncidentAttendanceTableAdapter.FillByIncident(DataDemonDataSet.IncidentAttendance, GlobalCustomerID, IncidentAttendanceID)

            LoadApparatus()
            LoadPossitions()
        Catch ex As Exception
            ' A failure here leaves the form open with whatever was loaded so far; the two list
            ' loaders trap their own errors.
            MessageBox.Show(ex.Message, "Error loading the form", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicSaveInventory_Click(sender As Object, e As EventArgs) Handles PicSaveInventory.Click
        Try
            ' The member ID is taken from the text box at save time rather than from a stored
            ' field.
            Dim MemberID As String = MemberInformation_MemberIDTextBox.Text
            Dim Apparatus As String = ApparatusComboBox.Text
            Dim Possition As String = PossitionComboBox.Text
            Dim OmitFromLosap As Boolean = OmitFromLosapCheckBox.Checked
            ' Local time from Now is saved as the edit timestamp alongside UserName.
            Dim CurrentTime As DateTime = Now
            IncidentAttendanceTableAdapter.UpdateIncidentAttendance(Apparatus, Possition, CurrentTime, UserName, OmitFromLosap, GlobalCustomerID, MemberID, IncidentAttendanceID)
            ' Close is reached only after a successful update, so on error the dialog stays open
            ' for another try.
            Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub LoadApparatus()
        Try
            ' Clearing first keeps repeated calls from duplicating entries.
            ApparatusComboBox.Items.Clear()
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            ' Only the current customer's units are listed, sorted by name.
            Dim Query As String = "SELECT unit_name FROM NERIS_Unit WHERE Customers_CustomerID = @CustomerID ORDER BY unit_name"
            Dim Command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection makes closing the reader also close the connection; the later Close
            ' and Dispose calls repeat cleanup the Using blocks already perform.
            Using Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            ' An empty result simply leaves the list empty.
            If Reader.HasRows = True Then
                Do While Reader.Read() = True
                    ApparatusComboBox.Items.Add(Reader("unit_name").ToString)
                Loop
            End If
            Reader.Close()
            End Using
            MysqlConn.Close()
            Command.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading apparatus", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub LoadPossitions()
        Try
            PossitionComboBox.Items.Clear()
            Using MysqlConn As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            MysqlConn.Open()
            ' Same pattern as LoadApparatus, applied to the position list table.
            Dim Query As String = "SELECT Possition FROM PossitionList WHERE Customers_CustomerID = @CustomerID ORDER BY Possition"
            Dim Command As MySqlCommand = New MySqlCommand(Query, MysqlConn)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Using Reader As MySqlDataReader = Command.ExecuteReader(CommandBehavior.CloseConnection)
            If Reader.HasRows = True Then
                Do While Reader.Read() = True
                    PossitionComboBox.Items.Add(Reader("Possition").ToString)
                Loop
            End If
            Reader.Close()
            End Using
            MysqlConn.Close()
            Command.Dispose()
            MysqlConn.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading duty", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RankListPic_Click(sender As Object, e As EventArgs) Handles RankListPic.Click
        ' The position combo box is not reloaded after this dialog returns, so entries added there
        ' appear only once LoadPossitions runs again.
        frmPossitionList.ShowDialog()
    End Sub

    Private Sub PicSaveInventory_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSaveInventory.MouseEnter
        Try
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
    Private Sub ApparatusComboBox_keydown(sender As Object, e As EventArgs) Handles ApparatusComboBox.KeyDown
        ' Any key collapses the drop-down, so typing edits the text without the list open.
        ApparatusComboBox.DroppedDown = False
    End Sub
    Private Sub PossitionComboBox_keydown(sender As Object, e As EventArgs) Handles PossitionComboBox.KeyDown
        PossitionComboBox.DroppedDown = False
    End Sub
    ''' <summary>
    ''' Runs on every close, saved or not, so the parent form is always re-enabled.
    ''' </summary>
    Private Sub frmIncidentAttendance_Closing(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        Try
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Enabled = True
                ' Re-queries the parent's attendance for the incident so the grid shows the
                ' change; both totals are then taken from the grid's row count.
                frmIncidents.IncidentAttendanceTableAdapter.FillByMember(frmIncidents.DataDemonDataSet.IncidentAttendance, GlobalCustomerID, GlobalIncidentID)
                frmIncidents.TotalAttendanceValueLabel.Text = frmIncidents.tblAlarmLinkDataGridView.RowCount.ToString
                frmIncidents.TotalPersonnelValueLabel.Text = frmIncidents.TotalAttendanceValueLabel.Text
            End If
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.Enabled = True
                ' Unit times are updated before the attendance grid is refilled.
                frmNERIS_Incidents.UpdateUnitTimes()
                frmNERIS_Incidents.IncidentAttendanceTableAdapter.FillByNerisID(frmNERIS_Incidents.DataDemonDataSet.IncidentAttendance, GlobalCustomerID, GlobalIncidentID)
                frmNERIS_Incidents.TotalAttendanceValueLabel.Text = frmNERIS_Incidents.IncidentAttendanceDataGridView.RowCount.ToString
            End If
        Catch
        End Try
    End Sub
End Class
