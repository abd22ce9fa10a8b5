Imports MySql.Data.MySqlClient

''' <summary>
''' Dialog for one firefighter casualty row. It disables the incidents form while open and
''' re-enables it when closed.
''' </summary>
Public Class frmNERIS_FirefighterCasualies
    ''' <summary>
    ''' Both values are read from the login form once, when this form instance is created. Every
    ''' query and key this dialog writes is scoped to that customer.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = My.Forms.frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = My.Forms.frmLogin.GlobalCustomerID
    ''' <summary>
    ''' Load overwrites these three from the incidents form. The defaults only remain when that form
    ''' has no handle, in which case no row is added or filled.
    ''' </summary>
    Friend CurrentSelectedIncident As String = String.Empty
    Friend SelectedCasualtyID As String = String.Empty
    Friend AddNewCasualty As Boolean = False

    Private Sub frmNERIS_FirefighterCasualies_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            LoadRank()
            LoadApparatus()
            ' All record setup depends on the incidents form having a handle. Without one, the
            ' lists still fill but no row is bound, and Save exits early because
            ' CurrentSelectedIncident stays empty.
            If My.Forms.frmNERIS_Incidents.IsHandleCreated = True Then

                My.Forms.frmNERIS_Incidents.Enabled = False

                CurrentSelectedIncident = My.Forms.frmNERIS_Incidents.CurrentSelectedIncident
                AddNewCasualty = My.Forms.frmNERIS_Incidents.AddNewCasualty
                SelectedCasualtyID = My.Forms.frmNERIS_Incidents.SelectedCasialtyID

                ' A new row gets its customer and incident keys through the bound text boxes. Each
                ' of the five flags is set explicitly, so every checkbox column holds a definite
                ' False before the first save.
                If AddNewCasualty = True Then
                    NERIS_mod_rescue_ffBindingSource.AddNew()
                    Customers_CustomerIDTextBox.Text = GlobalCustomerID
                    Incident_IncidentIDTextBox.Text = CurrentSelectedIncident
                    Ff_rescue_maydayCheckBox.Checked = False
                    Ff_rescue_rit_activatedCheckBox.Checked = False
                    Ff_rescue_gas_isolationCheckBox.Checked = False
                    Ff_casualty_unit_contCheckBox.Checked = False
                    Ff_casualty_incident_commandCheckBox.Checked = False
                End If

                If AddNewCasualty = False Then
                    ' Editing loads only the chosen casualty row. For example, ID "17" with
                    ' customer "3" fills with 17 and 3. An empty or non-numeric ID makes CInt
                    ' throw, and the Catch reports it.
                    NERIS_mod_rescue_ffTableAdapter.FillByCasualtyID(Me.DataDemonDataSet.NERIS_mod_rescue_ff, CInt(SelectedCasualtyID), CInt(GlobalCustomerID))
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading casualies", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the rank list from RankList. frmRankList calls this after its list is edited.
    ''' </summary>
    Public Sub LoadRank()
        Try
            ' The current text is saved before the clear and restored at the end, so the shown
            ' rank survives a reload even when it is not in the new list.
            Dim CurrentText As String = Ff_casualty_rankComboBox.Text
            Ff_casualty_rankComboBox.Items.Clear()
            Dim myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            Dim mysqlComm As New MySqlCommand("SELECT MemberRank FROM RankList WHERE Customers_CustomerID = @CustomerID ORDER BY MemberRank", myConnection)
            mysqlComm.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection ties the connection's lifetime to the reader, so closing the reader
            ' also closes the connection.
            Dim mysqlReader As MySqlDataReader = mysqlComm.ExecuteReader(CommandBehavior.CloseConnection)
            While mysqlReader.Read()
                Ff_casualty_rankComboBox.Items.Add(mysqlReader.Item("MemberRank").ToString)
            End While
            mysqlReader.Close()
            myConnection.Close()
            mysqlComm.Dispose()
            myConnection.Dispose()
            Ff_casualty_rankComboBox.Text = CurrentText
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Ranks", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the reported unit list from NERIS_Unit. frmApparatusList calls this after its list is edited.
    ''' </summary>
    Public Sub LoadApparatus()
        Try
            Dim CurrentText As String = Ff_casualty_reported_unit_idComboBox.Text
            Ff_casualty_reported_unit_idComboBox.Items.Clear()
            ' The Using blocks release the reader and connection even when the query throws,
            ' before the Catch shows the message.
            Using Connection As New MySqlConnection(MysqlDatabaseConnectionString)
                Connection.Open()
                Dim Command As New MySqlCommand("SELECT unit_name FROM NERIS_Unit WHERE Customers_CustomerID = @CustomerID ORDER BY unit_name", Connection)
                Command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                Using Reader As MySqlDataReader = Command.ExecuteReader()
                    While Reader.Read
                        Ff_casualty_reported_unit_idComboBox.Items.Add(Reader.Item("unit_name").ToString)
                    End While
                End Using
            End Using
            Ff_casualty_reported_unit_idComboBox.Text = CurrentText
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading apparatus", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Show is non-modal, so this dialog stays open while the rank list is edited.
    ''' </summary>
    Private Sub PicEditRankList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicEditRankList.Click
        frmRankList.Show()
    End Sub

    Private Sub PicSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicSave.Click
        Try
            ' With no incident there is nothing to attach the row to, so the click does nothing
            ' and shows no message.
            If CurrentSelectedIncident = "" Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ' Validate and then EndEdit push pending control edits into the bound row before
            ' UpdateAll writes the dataset's changes.
            Me.Validate()
            NERIS_mod_rescue_ffBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.DataDemonDataSet)

            If My.Forms.frmNERIS_Incidents.IsHandleCreated = True Then
                ' Refills the incidents form's casualty grid for this incident so it shows the
                ' saved row. This fill takes customer then incident, while FillByCasualtyID takes
                ' casualty then customer.
                My.Forms.frmNERIS_Incidents.NERIS_mod_rescue_ffTableAdapter.FillByIncidentID(My.Forms.frmNERIS_Incidents.DataDemonDataSet.NERIS_mod_rescue_ff, CInt(GlobalCustomerID), CInt(CurrentSelectedIncident))
                Me.Cursor = Cursors.Default
                My.Forms.frmNERIS_Incidents.Show()
                ' Closing raises FormClosed, whose handler re-enables the incidents form.
                Me.Close()
            End If
            ' Reached when the incidents form has no handle. The data is saved but the dialog
            ' stays open.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every close, including a close without saving, so the incidents form is re-enabled
    ''' whenever it has a handle.
    ''' </summary>
    Private Sub frmNERIS_Casualies_Close(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosed
        Try
            If My.Forms.frmNERIS_Incidents.IsHandleCreated = True Then
                My.Forms.frmNERIS_Incidents.Enabled = True
                My.Forms.frmNERIS_Incidents.Show()
            End If
            MyBase.Dispose()
        Catch ex As Exception
        End Try
    End Sub

End Class
