' Records which members attended the incident currently selected on frmIncidents, one member per
' save. On load it fills the member, apparatus and position combo boxes from MySQL for the
' logged-in customer. Enter moves focus from ID number to apparatus to position, and Enter on
' position or the add button saves. A save checks the typed ID against the member list and
' resolves it to a MemberID through LookUpGlobalMemberIdNumber. It then skips the member if they
' are already recorded, inserts through the table adapter, clears the inputs and refreshes the
' attendance grid on frmIncidents. Closing re-shows frmIncidents and refreshes frmNERIS_Incidents
' when that form has a handle.
Imports MySql.Data.MySqlClient

Public Class frmAddIncidentAttendanceOldSchool
    ''' <summary>
    ''' These initializers read the default instances of frmLogin and frmIncidents once, when this
    ''' form is constructed, so later changes on those forms do not reach these fields.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend UserName As String = frmLogin.UserNameComboBox.Text
    Friend GlobalIncidentID As String = frmIncidents.CurrentSelectedIncident
    Friend GlobalNFIRSIncidentNumber As String = frmIncidents.IncidentNFIRSTextBox.Text
    ''' <summary>
    ''' Set by SaveAttendance before LookUpGlobalMemberIdNumber runs, which uses it as the query
    ''' parameter, so that order must be kept.
    ''' </summary>
    Friend idNumber As String = String.Empty
    ''' <summary>
    ''' Filled by LookUpGlobalMemberIdNumber and read by the duplicate check and the insert in the
    ''' same save.
    ''' </summary>
    Friend GlobalMemberID As String = String.Empty
    Friend NfirsIncidentNumber As String = frmIncidents.IncidentNFIRSTextBox.Text

    ''' <summary>
    ''' The lists are loaded before the Text values are blanked because binding a DataSource selects
    ''' its first row; clearing afterwards leaves every input empty.
    ''' </summary>
    Private Sub frmEditIncidentAttendance_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            LoadMembers()
            LoadApparatus()
            LoadPossitions()
            ID_NumberComboBox.Text = ""
            ApparatusComboBox.Text = ""
            PossitionComboBox.Text = ""
            OmitFromLosapCheckBox.Checked = False

            ID_NumberComboBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading the form", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on the ID box moves on to apparatus, and Enter there (below) moves to position, giving
    ''' a keyboard-only entry path.
    ''' </summary>
    Private Sub ID_NumberComboBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ID_NumberComboBox.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ApparatusComboBox.Focus()
            End If
        Catch
            'do nothing
        End Try
    End Sub

    Private Sub ApparatusComboBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ApparatusComboBox.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                PossitionComboBox.Focus()
            End If
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Enter on the position box saves, which is the same path as the add button.
    ''' </summary>
    Private Sub PossitionComboBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PossitionComboBox.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                SaveAttendance()
            End If
        Catch
            'do nothing
        End Try
    End Sub

    Private Sub AddMoreButton_Click(sender As Object, e As System.EventArgs) Handles AddMoreButton.Click
        SaveAttendance()
    End Sub

    Private Sub SaveAttendance()
        Try
            Dim apparatus As String = String.Empty
            Dim possition As String = String.Empty
            Dim timeStamp As DateTime = Now()


            ' An empty ID ends the save with no message.
            If ID_NumberComboBox.Text = "" Then
                Exit Sub

            Else

            End If

            ' FindStringExact compares against the displayed text, which is the ID column, so only
            ' a listed ID number passes. The check trims, but idNumber below keeps the text as
            ' typed, so surrounding spaces still reach the lookup query.
            If ID_NumberComboBox.FindStringExact(ID_NumberComboBox.Text.Trim) = -1 Then
                MessageBox.Show("Your selection is limited to the members listed", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ID_NumberComboBox.Text = ""
                ID_NumberComboBox.Focus()
                Exit Sub
            End If

            idNumber = ID_NumberComboBox.Text

            Dim selectedPossition As String = PossitionComboBox.Text
            Dim selectedApparatus As String = ApparatusComboBox.Text
            Dim omitFromLosap As Boolean = OmitFromLosapCheckBox.Checked
            Dim attendanceDate As Date = Now()

            ' Must follow the idNumber assignment. If no member matches, GlobalMemberID stays
            ' empty.
            LookUpGlobalMemberIdNumber()

            'Check to see if member is already in attendance for this incident to prevent dupes
            Try
                ' Any existing row for the same customer, member and incident ends the save and
                ' clears the inputs without a message, so one member is recorded once per
                ' incident.
                Dim CheckDataBaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                Dim CheckDataBaseCommand As MySqlCommand
                Dim CheckDataBaseReader As MySqlDataReader

                CheckDataBaseConnection.Open()
                Dim CheckDataBaseQuery As String
                CheckDataBaseQuery = "SELECT IncidentAttendanceID FROM IncidentAttendance WHERE Customers_CustomerID = @CustomerID AND MemberInformation_MemberID = @MemberID AND Incidents_IncidentID = @IncidentID"
                CheckDataBaseCommand = New MySqlCommand(CheckDataBaseQuery, CheckDataBaseConnection)
                CheckDataBaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                CheckDataBaseCommand.Parameters.AddWithValue("@MemberID", GlobalMemberID)
                CheckDataBaseCommand.Parameters.AddWithValue("@IncidentID", GlobalIncidentID)
                ' With CloseConnection, closing the reader also closes the connection.
                CheckDataBaseReader = CheckDataBaseCommand.ExecuteReader(CommandBehavior.CloseConnection)

                If CheckDataBaseReader.HasRows Then
                    ID_NumberComboBox.Text = ""
                    ApparatusComboBox.Text = ""
                    PossitionComboBox.Text = ""
                    OmitFromLosapCheckBox.Checked = False
                    ID_NumberComboBox.Focus()
                    CheckDataBaseReader.Close()
                    CheckDataBaseCommand.Dispose()
                    CheckDataBaseConnection.Dispose()
                    Exit Sub
                End If

                CheckDataBaseCommand.Dispose()
                CheckDataBaseConnection.Dispose()

            Catch CheckDataBaseEx As Exception
                ' A failure in the check is only reported; execution falls through to the insert
                ' below without the duplicate test.
                MessageBox.Show(CheckDataBaseEx.Message, "Error checking attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try

            ' CInt on an empty or non-numeric ID (for example when the member lookup found
            ' nothing) throws, and the outer handler shows "Error saving attendance", so no row is
            ' inserted. The attendance time is the current local time.
            IncidentAttendanceTableAdapter.InsertIncidentAttendance(CInt(GlobalIncidentID), CInt(GlobalCustomerID), CInt(GlobalMemberID), idNumber, selectedApparatus, selectedPossition, UserName, omitFromLosap, attendanceDate, GlobalNFIRSIncidentNumber)

            'clear inputs
            ID_NumberComboBox.Text = ""
            ApparatusComboBox.Text = ""
            PossitionComboBox.Text = ""
            OmitFromLosapCheckBox.Checked = False

            ID_NumberComboBox.Focus()

            'attendance updates
            Try
                ' The refresh runs only when frmIncidents has a window handle. It refills that
                ' form's attendance data for this customer and incident, then copies the grid's
                ' row count into both total labels. Errors here are ignored because the insert has
                ' already succeeded.
                If frmIncidents.IsHandleCreated Then
                    frmIncidents.IncidentAttendanceTableAdapter.FillByMember(frmIncidents.DataDemonDataSet.IncidentAttendance, CInt(GlobalCustomerID), CInt(GlobalIncidentID))
                    frmIncidents.TotalAttendanceValueLabel.Text = frmIncidents.tblAlarmLinkDataGridView.RowCount.ToString
                    frmIncidents.TotalPersonnelValueLabel.Text = frmIncidents.TotalAttendanceValueLabel.Text
                End If
            Catch
                'do nothing
            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error saving attendance", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Resolves the typed ID number to MemberID for this customer. If several rows match, the last
    ''' one read wins. If none match, GlobalMemberID is left empty.
    ''' </summary>
    Private Sub LookUpGlobalMemberIdNumber()
        ' Cleared first so a failed or empty lookup cannot leave the previous member's ID behind
        ' for the insert.
        GlobalMemberID = String.Empty
        Try

            Dim CheckDataBaseConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            Dim CheckDataBaseCommand As MySqlCommand
            Dim CheckDataBaseReader As MySqlDataReader

            CheckDataBaseConnection.Open()
            Dim CheckDataBaseQuery As String
            CheckDataBaseQuery = "SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDnumber"
            CheckDataBaseCommand = New MySqlCommand(CheckDataBaseQuery, CheckDataBaseConnection)
            CheckDataBaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            CheckDataBaseCommand.Parameters.AddWithValue("@IDnumber", idNumber)
            CheckDataBaseReader = CheckDataBaseCommand.ExecuteReader(CommandBehavior.CloseConnection)

            If CheckDataBaseReader.HasRows Then
                Do While CheckDataBaseReader.Read
                    GlobalMemberID = CheckDataBaseReader("MemberID").ToString
                Loop
            End If
            CheckDataBaseReader.Close()
            CheckDataBaseConnection.Close()
            CheckDataBaseCommand.Dispose()
            CheckDataBaseConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member ID number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a two-column table (ID number, display name) from members whose status is ACTIVE,
    ''' PROBATIONARY, MUTUAL AID or CAREER, ordered by last then first name, and binds it to the ID
    ''' box.
    ''' </summary>
    Sub LoadMembers()
        Try
            Dim Id As String = Nothing
            Dim MemberName As String = Nothing
            Dim Last As String = Nothing
            Dim First As String = Nothing
            Dim Mi As String = Nothing
            Dim Suffix As String = Nothing

            Dim MemberList As New DataTable
            MemberList.Columns.Add("ID", GetType(String))
            MemberList.Columns.Add("MemberName", GetType(String))

            Dim UserConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            UserConnection.Open()

            Dim Query As String
            Query = "SELECT IDNumber,LastName, FirstName, MI, Suffix  FROM MemberInformation WHERE Customers_CustomerID = @CustomerID  AND (Status = 'ACTIVE'  OR Status = 'PROBATIONARY' OR Status = 'MUTUAL AID' OR  Status = 'CAREER') ORDER BY LastName, FirstName"

            Dim Command As MySqlCommand
            Dim Reader As MySqlDataReader


            Command = New MySqlCommand(Query, UserConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Reader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                Do While Reader.Read

                    Id = Reader("IDNumber").ToString
                    Last = Reader("LastName").ToString
                    First = Reader("FirstName").ToString
                    Mi = Reader("MI").ToString
                    Suffix = Reader("Suffix").ToString

                    ' Example: last "Doe", first "Jane", MI "Q", empty suffix gives "Doe, Jane   Q
                    ' " with three-space gaps and trailing spaces left in.
                    MemberName = Last & ", " & First & "   " & Mi & "   " & Suffix

                    MemberList.Rows.Add(Id, MemberName)

                Loop
            End If

            Reader.Close()
            UserConnection.Close()
            Command.Dispose()
            UserConnection.Dispose()

            ' DisplayMember "ID" makes the box text the ID number, which is what SaveAttendance
            ' validates and reads. The name is only the ValueMember and is shown by the custom
            ' drawing below.
            ID_NumberComboBox.DataSource = MemberList
            ID_NumberComboBox.DisplayMember = "ID"
            ID_NumberComboBox.ValueMember = "MemberName"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Draws each row as two columns: the ID in a 50-pixel strip, a black divider, then the name.
    ''' When e.Index is -1 (no item), Items(-1) throws and the empty Catch skips drawing.
    ''' </summary>
    Private Sub ID_NumberComboBox_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles ID_NumberComboBox.DrawItem
        Try
            e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

            e.DrawBackground()

            Dim row As DataRowView = CType(ID_NumberComboBox.Items(e.Index), DataRowView)

            Dim Id As String = row("ID").ToString
            Dim MemberName As String = row("MemberName").ToString

            Dim IdRect As Rectangle = e.Bounds
            IdRect.Width = 50

            Using brush As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(Id, e.Font, brush, IdRect)
            End Using

            Using pen As New Pen(Color.Black)
                ' The divider runs from y 0 to the bottom of the current row rather than from the
                ' row's top edge.
                e.Graphics.DrawLine(pen, IdRect.Right, 0, IdRect.Right, IdRect.Bottom)
            End Using


            Dim RestOfRect As Rectangle = e.Bounds
            ' X is set to the absolute value 50, not offset from e.Bounds.X, and the name area is
            ' fixed at 200 pixels wide, so longer names are clipped.
            RestOfRect.X = 50
            RestOfRect.Width = 200


            Using brush As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(MemberName, e.Font, brush, RestOfRect)
            End Using

        Catch
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Items are cleared first so that calling this again does not duplicate entries. Apparatus
    ''' names are added as plain strings in alphabetical order.
    ''' </summary>
    Sub LoadApparatus()
        Try
            ApparatusComboBox.Items.Clear()

            Dim UserConnection As New MySqlConnection(MysqlDatabaseConnectionString)

            UserConnection.Open()

            Dim Query As String
            Query = "SELECT Apparatus FROM ApparatusList WHERE Customers_CustomerID = @CustomerID ORDER BY Apparatus"

            Dim Command As MySqlCommand
            Dim Reader As MySqlDataReader

            Command = New MySqlCommand(Query, UserConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Reader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                Do While Reader.Read
                    ApparatusComboBox.Items.Add(Reader("Apparatus").ToString)
                Loop
            End If

            Reader.Close()
            UserConnection.Close()

            Command.Dispose()
            UserConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading apparatus", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as LoadApparatus, for the customer's position list.
    ''' </summary>
    Sub LoadPossitions()
        Try
            PossitionComboBox.Items.Clear()

            Dim UserConnection As New MySqlConnection(MysqlDatabaseConnectionString)

            UserConnection.Open()

            Dim Query As String
            Query = "SELECT Possition FROM PossitionList WHERE Customers_CustomerID = @CustomerID ORDER BY Possition"

            Dim Command As MySqlCommand
            Dim Reader As MySqlDataReader

            Command = New MySqlCommand(Query, UserConnection)
            Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Reader = Command.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                Do While Reader.Read
                    PossitionComboBox.Items.Add(Reader("Possition").ToString)
                Loop
            End If

            Reader.Close()
            UserConnection.Close()

            Command.Dispose()
            UserConnection.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading possitions", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RankListPic_Click(sender As Object, e As System.EventArgs) Handles RankListPic.Click
        ' Opens the position list as a modal dialog, so this form waits until it closes.
        frmPossitionList.ShowDialog()
    End Sub

    Private Sub PicApparatusList_Click(sender As Object, e As System.EventArgs) Handles PicApparatusList.Click
        frmApparatusList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Re-shows frmIncidents. If frmNERIS_Incidents has a handle, it updates that form's unit
    ''' times, refills its attendance by the incident ID and recounts its grid rows. Any error is
    ''' swallowed so that closing is never blocked.
    ''' </summary>
    Private Sub frm_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            If frmIncidents.IsHandleCreated Then
                frmIncidents.Show()
            End If

            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.UpdateUnitTimes()
                frmNERIS_Incidents.IncidentAttendanceTableAdapter.FillByNerisID(frmNERIS_Incidents.DataDemonDataSet.IncidentAttendance, CInt(GlobalCustomerID), CInt(GlobalIncidentID))
                frmNERIS_Incidents.TotalAttendanceValueLabel.Text = frmNERIS_Incidents.IncidentAttendanceDataGridView.RowCount.ToString
            End If

        Catch
            'do nothing
        End Try
    End Sub

    Private Sub frm_Closed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Releases this form's resources once it has closed, so the next time it is opened
            ' starts with fresh controls and freshly read fields.
            Dispose()
        Catch
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Both this handler and the earlier one handle KeyDown for this box, so every key press, Enter
    ''' included, also collapses the drop-down list.
    ''' </summary>
    Private Sub ApparatusComboBox_KeyDown(sender As Object, e As EventArgs) Handles ApparatusComboBox.KeyDown
        ApparatusComboBox.DroppedDown = False
    End Sub

    ''' <summary>
    ''' Like the apparatus handler above, this adds a second KeyDown handler that closes the
    ''' position drop-down on each key press.
    ''' </summary>
    Private Sub PossitionComboBox_KeyDown(sender As Object, e As EventArgs) Handles PossitionComboBox.KeyDown
        PossitionComboBox.DroppedDown = False
    End Sub
End Class
