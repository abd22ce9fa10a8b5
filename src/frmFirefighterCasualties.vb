Imports MySql.Data.MySqlClient
Public Class frmFirefighterCasualties
    ''' <summary>
    ''' Each of these fields is copied from the other forms once, when this form instance is
    ''' created, so later changes on those forms are not seen here until a new instance is made.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString 'set connection string
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    Friend CurrentSelectedIncident As String = frmIncidents.CurrentSelectedIncident
    Friend IncidentNFIRS As String = frmIncidents.IncidentNFIRSTextBox.Text
    Private Sub frmFirefighterCasualties_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            Cursor = Cursors.WaitCursor
            ' Owner drawing hands item painting to IDNumberComboBox_DrawItem, which shows each
            ' member as an ID column and a name column.
            IDNumberComboBox.DrawMode = DrawMode.OwnerDrawFixed
            tblFireServiceCasualtyDataGridView.EnableHeadersVisualStyles = False
            tblFireServiceCasualtyDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' The member list is loaded before the casualty rows so the ID combo box already has
            ' its items when the bound record appears.
            DatabaseConnection_Members()
            ' Fill is filtered by both customer and incident, so the grid and bound fields hold
            ' only this customer's casualties for the incident selected on the incidents form.
            FireServiceCasualtyTableAdapter.Fill(DataDemonDataSet.FireServiceCasualty, GlobalCustomerID, CurrentSelectedIncident)
            ' Both key boxes are empty only when Fill returned no row to bind, so an incident
            ' without casualties opens straight onto a new blank record.
            If FireServiceCasualtyIDTextBox.Text = "" And Incidents_IncidentIDTextBox.Text = "" Then
                AddNewCasualty()
            End If

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading form", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            ' Captured before the reload because Fill clears the table and loses the selection.
            Dim currentIndex As Integer = FireServiceCasualtyBindingSource.Position
            ' Validate commits the focused control's value to its binding, and EndEdit then
            ' commits the current row, so UpdateAll sees every edit, including added rows and rows
            ' removed by PicDelete_Click.
            Validate()
            FireServiceCasualtyBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
            ' The reload brings back the rows as stored, including any values the database filled
            ' in on insert.
            FireServiceCasualtyTableAdapter.Fill(DataDemonDataSet.FireServiceCasualty, GlobalCustomerID, CurrentSelectedIncident)
            Beep()
            ' The old position is restored only if that row still exists; for example, position 3
            ' with three rows after the reload (indexes 0 to 2) is skipped and the selection stays
            ' where Fill left it.
            If (currentIndex < tblFireServiceCasualtyDataGridView.Rows.Count) Then
                tblFireServiceCasualtyDataGridView.CurrentCell = tblFireServiceCasualtyDataGridView(1, currentIndex)
            End If
        Catch ex As Exception
            ' The inner Try keeps a failure in CancelEdit or the message box from escaping the
            ' click handler.
            Try
                FireServiceCasualtyBindingSource.CancelEdit()
                Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        AddNewCasualty()
    End Sub
    Private Sub AddNewCasualty()
        Try
            ' AddNew appends a row and makes it current, so every bound control below writes into
            ' the new row rather than the one shown before.
            FireServiceCasualtyBindingSource.AddNew()
            F_IncidentTextBox.Text = frmIncidents.IncidentNFIRSTextBox.Text
            Dim totalRows As Integer = tblFireServiceCasualtyDataGridView.RowCount
            Dim firstColumnValue As String = ""
            Dim firstColumnNumber As Integer = 0
            Dim highestNumber As Integer = 0
            ' The casualty number is the highest whole number found in the grid's first column
            ' plus one; for example, values 1, 3 and an empty cell give 3, so the new casualty
            ' becomes 4, and an empty grid gives 1.
            For i As Integer = 0 To totalRows - 1
                Try
                    ' A cell value that cannot be turned into a String throws here, and the inner
                    ' Catch skips that row without stopping the scan.
                    firstColumnValue = tblFireServiceCasualtyDataGridView.Rows(i).Cells(0).Value
                    If Integer.TryParse(firstColumnValue, Nothing) Then
                        firstColumnNumber = CInt(firstColumnValue)
                        If firstColumnNumber > highestNumber Then
                            highestNumber = firstColumnNumber
                        End If
                    End If
                Catch ex As Exception
                End Try
            Next
            ' The Integer is converted to text implicitly when assigned.
            F_CasualtyTextBox.Text = highestNumber + 1
            ' Writing 1 first makes the following write of 0 a real change, so the control raises
            ' ValueChanged even if it already showed 0.
            F_AgeNumericUpDown.Value = 1 : F_AgeNumericUpDown.Value = 0
            F_Story_of_InjuryNumericUpDown.Value = 1
            F_ResponsesNumericUpDown.Value = 1 : F_ResponsesNumericUpDown.Value = 0
            ' The customer and incident keys are set to the same values that Fill filters on, so
            ' the new row still appears after the save reloads the table.
            Customers_CustomerIDTextBox.Text = GlobalCustomerID
            F_IncidentTextBox.Text = IncidentNFIRS
            Incidents_IncidentIDTextBox.Text = CurrentSelectedIncident
            ' The remaining fields are cleared so values left over from the previously shown
            ' casualty do not carry into the new row.
            IDNumberComboBox.Text = ""
            MITextBox.Text = ""
            SuffixTextBox.Text = ""
            F_GenderComboBox.Text = ""
            F_CareerComboBox.Text = ""
            F_AssignmentComboBox.Text = ""
            F_Cause_of_InjuryComboBox.Text = ""
            F_Phys_ConditionComboBox.Text = ""
            F_SeverityComboBox.Text = ""
            F_PPE_FailComboBox.Text = ""
            F_PPE_ItemComboBox.Text = ""
            F_PPE_ProblemComboBox.Text = ""
            F_ManufacturerTextBox.Text = ""
            F_Model_NumberTextBox.Text = ""
            F_Serial_NumberTextBox.Text = ""
            F_ActivityComboBox.Text = ""
            F_Pri_SymtomComboBox.Text = ""
            F_Pri_Area_InjuredComboBox.Text = ""
            F_FactorsComboBox.Text = ""
            F_Object_InvolvedComboBox.Text = ""
            F_Injury_AccuredComboBox.Text = ""
            F_Injury_RelatedComboBox.Text = ""
            F_Specific_LocComboBox.Text = ""
            F_Vehical_TypeComboBox.Text = ""
            F_Taken_toComboBox.Text = ""
            Cursor = Cursors.Default
            IDNumberComboBox.Focus()
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Adding casualty", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub IDNumberComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDNumberComboBox.SelectedIndexChanged
        Try
            ' The query is parameterized by customer and the ID number shown in the combo box; if
            ' several rows match, the last one read wins, and if none match the name fields keep
            ' their previous text.
            Using myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            Dim MyQuery As String = "SELECT LastName, FirstName, MI, Suffix FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDNumber"
            Dim cmd As New MySqlCommand(MyQuery, myConnection)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmd.Parameters.AddWithValue("@IDNumber", Me.IDNumberComboBox.Text)
            ' CloseConnection makes closing the reader also close the connection.
            Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read
                    Me.First_NameTextBox.Text = reader("FirstName").ToString
                    Me.Last_NameTextBox.Text = reader("LastName").ToString
                    Me.MITextBox.Text = reader("MI").ToString
                    Me.SuffixTextBox.Text = reader("Suffix").ToString
                End While
            End If
            reader.Close()
            myConnection.Close()
            cmd.Dispose()
            myConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up member name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Sub DatabaseConnection_Members()
        'subroutine to retrieve member's id numbers and names and put them into combobox
        Try
            'create new data table
            Dim dt As New DataTable()
            ' The table has two columns: ID for the member's ID number, and MemberName for the
            ' text built from the name fields.
            dt.Columns.Add("ID", GetType(String))
            dt.Columns.Add("MemberName", GetType(String))
            Dim selectedID As String = Nothing
            Dim selectedMember As String = Nothing
            Dim pLastname As String = Nothing
            Dim pFirstname As String = Nothing
            Dim pMI As String = Nothing
            Using myConnection As New MySqlConnection(MysqlDatabaseConnectionString)
            myConnection.Open()
            ' Only members whose status is ACTIVE, PROBATIONARY, MUTUAL AID or CAREER are listed,
            ' and they are sorted by last name and then first name.
            Dim MyQuery As String = "SELECT IDNumber,LastName, FirstName, MI, Suffix  FROM MemberInformation WHERE Customers_CustomerID = @CustomerID" &
        "  AND (Status = 'ACTIVE'  OR Status = 'PROBATIONARY' OR Status = 'MUTUAL AID' OR  Status = 'CAREER') ORDER BY LastName, FirstName"
            Dim cmd As New MySqlCommand(MyQuery, myConnection)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read
                    selectedID = reader("IDNumber").ToString
                    pLastname = reader("LastName").ToString
                    pFirstname = reader("FirstName").ToString
                    pMI = reader("MI").ToString
                    ' The display name takes the form "Last, First MI"; a member with no middle
                    ' initial still gets the trailing space.
                    selectedMember = pLastname & ", " & pFirstname & " " & pMI
                    dt.Rows.Add(selectedID, selectedMember)
                End While
            End If
            reader.Close()
            myConnection.Close()
            cmd.Dispose()
            myConnection.Dispose()
            End Using
            'load data table into combobox 
            IDNumberComboBox.DataSource = dt
            ' With DisplayMember set to ID, the combo box's Text is the ID number, which is what
            ' IDNumberComboBox_SelectedIndexChanged passes to its query.
            IDNumberComboBox.DisplayMember = "ID"
            IDNumberComboBox.ValueMember = "MemberName"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub IDNumberComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles IDNumberComboBox.DrawItem
        Try
            e.DrawBackground()
            ' Items are the DataRowView rows of the table built in DatabaseConnection_Members, so
            ' the ID and MemberName columns can be read by name.
            Dim item As DataRowView = DirectCast(IDNumberComboBox.Items(e.Index), DataRowView)
            Dim numberValue As String = item("ID").ToString()
            Dim textValue As String = item("MemberName").ToString()
            Dim numberRect As Rectangle = e.Bounds
            ' The ID takes the first 50 pixels, a black line marks its right edge, and the name is
            ' drawn in a 200-pixel area starting at x 50.
            numberRect.Width = 50
            Using brush As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(numberValue, e.Font, brush, numberRect)
            End Using
            Using separatorPen As New Pen(Color.Black)
                e.Graphics.DrawLine(separatorPen, numberRect.Right, 0, numberRect.Right, numberRect.Bottom)
            End Using
            Dim textRect As Rectangle = e.Bounds
            textRect.X = 50
            textRect.Width = 200
            Using brush As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(textValue, e.Font, brush, textRect)
            End Using
        Catch
        End Try
    End Sub
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If MessageBox.Show("Would you like to delete selected firefighter casualty ?",
           "DELETE CASUALTY", MessageBoxButtons.YesNo,
            MessageBoxIcon.Question) = DialogResult.Yes Then
                ' RemoveCurrent only marks the row as deleted in the dataset; the database row
                ' goes away at the next UpdateAll, run by the save button or when the form closes.
                FireServiceCasualtyBindingSource.RemoveCurrent()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub frmFirefighterCasualties_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            ' Closing saves pending edits with the same steps as the save button. Any failure here
            ' is reported in a message.
            Validate()
            FireServiceCasualtyBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(DataDemonDataSet)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        ' This separate Try still returns to the incidents form and disposes this one even when
        ' the save above failed.
        Try
            frmIncidents.Show()
            Dispose()
        Catch

        End Try
    End Sub
    Private Sub DataGridView_DataError2(sender As Object, e As DataGridViewDataErrorEventArgs)
        'this private routine handles errors that are raised by data gridviews
        Try
            FireServiceCasualtyBindingSource.CancelEdit()
        Catch
        End Try
    End Sub

    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        'subroutine to changeborder to fixed single
        'indicating object is selected when mouse enters picture box 
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
            ' Clearing the other two borders leaves exactly one of the three picture boxes
            ' outlined.
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        'subroutine to changeborder to fixed single
        'indicating object is selected when mouse enters picture box 
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        'subroutine to changeborder to fixed single
        'indicating object is selected when mouse enters picture box 
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        'subroutine to changeborder to none
        'indicating object is no longer selected when mouse leaves picture box 
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        'subroutine to changeborder to none
        'indicating object is no longer selected when mouse leaves picture box 
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        'subroutine to changeborder to none
        'indicating object is no longer selected when mouse leaves picture box 
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub F_PPE_FailComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles F_PPE_FailComboBox.SelectedIndexChanged
        'sub routine to enable/disable required form fields based on 
        'selection from F_PPE_FailComboBox
        Try
            ' Only a selection whose first character is "Y" enables the equipment-detail fields;
            ' an empty text gives an empty first character and falls to the Else branch.
            If Mid(F_PPE_FailComboBox.Text, 1, 1) = "Y" Then
                F_PPE_ItemComboBox.Enabled = True
                F_PPE_ProblemComboBox.Enabled = True
                F_ManufacturerTextBox.Enabled = True
                F_ManufacturerTextBox.Enabled = True
                F_Model_NumberTextBox.Enabled = True
                F_Serial_NumberTextBox.Enabled = True
            Else
                ' The detail values are cleared before the controls are disabled, so a row saved
                ' without an equipment failure carries no leftover item, problem, manufacturer,
                ' model or serial values.
                F_PPE_ItemComboBox.Text = String.Empty
                F_PPE_ProblemComboBox.Text = String.Empty
                F_ManufacturerTextBox.Text = String.Empty
                F_ManufacturerTextBox.Text = String.Empty
                F_Model_NumberTextBox.Text = String.Empty
                F_Serial_NumberTextBox.Text = String.Empty
                F_PPE_ItemComboBox.Enabled = False
                F_PPE_ProblemComboBox.Enabled = False
                F_ManufacturerTextBox.Enabled = False
                F_ManufacturerTextBox.Enabled = False
                F_Model_NumberTextBox.Enabled = False
                F_Serial_NumberTextBox.Enabled = False
            End If
        Catch

        End Try
    End Sub

    Private Sub F_Injury_RelatedComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles F_Injury_RelatedComboBox.SelectedIndexChanged
        'sub routine to enable/disable required form fields based on 
        'selection from F_Injury_RelatedComboBox
        Try
            ' Story of injury can be edited only when the selection's first character is "1"; any
            ' other choice resets it to 0 and locks it.
            If Mid(F_Injury_RelatedComboBox.Text, 1, 1) = "1" Then
                F_Story_of_InjuryNumericUpDown.Enabled = True
            Else
                F_Story_of_InjuryNumericUpDown.Value = 0
                F_Story_of_InjuryNumericUpDown.Enabled = False

            End If
        Catch

        End Try
    End Sub

    Private Sub F_Specific_LocComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles F_Specific_LocComboBox.SelectedIndexChanged
        'sub routine to enable/disable required form fields based on 
        'selection from F_Specific_LocComboBox
        Try
            ' The vehicle-type field is enabled only for location codes whose first two characters
            ' are 61, 63, 64 or 65; for example, a text starting "63" enables it, while one
            ' starting "62" sets it to "N None" and disables it.
            If Mid(F_Specific_LocComboBox.Text, 1, 2) = "61" Or
                Mid(F_Specific_LocComboBox.Text, 1, 2) = "63" Or
                Mid(F_Specific_LocComboBox.Text, 1, 2) = "64" Or
                Mid(F_Specific_LocComboBox.Text, 1, 2) = "65" Then
                F_Vehical_TypeComboBox.Enabled = True
            Else
                F_Vehical_TypeComboBox.Text = "N None"
                F_Vehical_TypeComboBox.Enabled = False
            End If
        Catch

        End Try
    End Sub
End Class
