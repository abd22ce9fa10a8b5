' Runs an equipment inspection checklist. The user picks an equipment type, then a piece of
' equipment, and the form shows that equipment's template items in a grid where each item can be
' marked checked and given a comment. Picking a type lists that type's equipment. Picking
' equipment runs LookUpTemplateName, which stores CurrentSelectedEquipment and
' CurrentSelectedTemplate and then calls PopulateChecklistDataGrid to fill the grid. If
' NewChecklistComboBox reads "Open last checklist", LoadExistingChecklist then fills in the newest
' saved answers. Saving inserts one row per grid row, and the grid columns are addressed by index:
' 0 image, 1 "Checked" marker, 2 inspection ID, 4 station, 5 comments.
Imports MySql.Data.MySqlClient


Public Class frmEquipmentChecklist


        ''' <summary>
        ''' These initializers run once, when the form instance is created, so they hold the
        ''' frmLogin values from that moment, including the user name shown in the login combo.
        ''' </summary>
        Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
       Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
        Friend EquipmentMaintButtonEdit As Boolean = frmLogin.EquipmentMaintButtonEdit
        Friend CurrentItemIndex As Integer
      Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    ''' <summary>
    ''' Typed as Object and set to the chosen equipment description and its template name; both are
    ''' passed as query parameters and to the table adapter.
    ''' </summary>
    Friend CurrentSelectedEquipment As Object = String.Empty
    Friend CurrentSelectedTemplate As Object = String.Empty

Private Sub frmEquipmentChecklist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.WindowState = FormWindowState.Maximized



            ' The wait cursor is restored on both the success and the error path below.
            Me.Cursor = Cursors.WaitCursor
            frmMainMenu.lblCheckEquipment.Text = "Check Equipment"

            'set for no selection for checklist
            lbChecklist.Visible = False
            ' Both stay hidden until a type is chosen, because
            ' EquipmentTypeComboBox_SelectedIndexChanged is what shows them.
            ChecklistComboBox.Visible = False

            'show/hide maint button
            If EquipmentMaintButtonEdit = True Then
                ' The edit-template button is shown only when the permission flag copied from
                ' frmLogin is True.
                EditTemplateButton.Visible = True
            Else
                EditTemplateButton.Visible = False
            End If

            Dim timeStamp As DateTime
            timeStamp = Now
            ' The timestamp shown here is the form's opening time; SaveButton_Click replaces it
            ' with the save time.
            lblTimeStamp.Text = "Timestamp: " & timeStamp.ToString

            lblUser.Text = "User: " & CurrentUser
            lblItemCount.Text = "Item Count: "


            'FORMATING DATAGRID "set gridview columns
            InspectionDataGridView.EnableHeadersVisualStyles = False
            InspectionDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            Dim HeaderFont As New Font("tahoma", 11, FontStyle.Bold)
            InspectionDataGridView.ColumnHeadersDefaultCellStyle.Font = HeaderFont

            ' Filling the type list is the first step of the selection chain; nothing else loads
            ' until the user picks a type.
            LoadequipmentType()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.message, "Error Loading Page", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Fills EquipmentTypeComboBox with the current customer's distinct equipment types in sorted
    ''' order. The list is cleared first, so on a query error it stays empty and the message box
    ''' explains why.
    ''' </summary>
    Private Sub LoadequipmentType()
        Try
            EquipmentTypeComboBox.Items.Clear()

            ' 1) Connection
            Using sqlConnection1 As New MySqlConnection(MysqlDatabaseConnectionString)

            ' 2) Command
            Dim cmd As MySqlCommand
            Dim reader As MySqlDataReader

            ' 3) Open Connection
            sqlConnection1.Open()

            Dim myQuery1 As String = "SELECT DISTINCT EquipmentType FROM EquipmentInspectionList" &
            " WHERE Customers_CustomerID = @CustomerID" &
        " ORDER BY EquipmentType"

            ' 4) Pass the connection to a command class
            cmd = New MySqlCommand(myQuery1, sqlConnection1)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)

            ' 5) Use the command to make a Reader
            reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            ' With no rows for this customer the combo is left empty and the user has nothing to
            ' pick.
            If reader.HasRows Then
                Do While reader.Read()
                    EquipmentTypeComboBox.Items.Add(reader("EquipmentType").ToString)
                Loop
            End If

            reader.Close()
            sqlConnection1.Close()
            cmd.Dispose()
            sqlConnection1.Dispose()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.message, "Error Loading Equipment Types", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Resets the grid and item count and then loads the equipment list for the new type, so items
    ''' from a different type never stay visible.
    ''' </summary>
    Private Sub EquipmentTypeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EquipmentTypeComboBox.SelectedIndexChanged
        Try
            'clears datagrid
            EquipmentInspectionTemplateListTableAdapter.FillByTemplate(DataDemonDataSet.EquipmentInspectionTemplateList, 0, 0)

            lblItemCount.Text = "Item Count: "
            'Set up vehcile or equipment dropdown
            lbChecklist.Visible = True
            ChecklistComboBox.Visible = True
            ' The prompt follows the chosen type; for a type of "Forklift" the combo shows "Select
            ' Forklift".
            ChecklistComboBox.Text = "Select " & EquipmentTypeComboBox.Text()

            LoadChecklistTemplateList()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Checklist", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' Loads the distinct equipment descriptions that belong to both the current customer and the
    ''' chosen type.
    ''' </summary>
    Private Sub LoadChecklistTemplateList()
        Try
            ' The type comes from the combo's visible text, which the mode change in
            ' NewChecklistComboBox_SelectedIndexChanged overwrites with a prompt.
            Dim SelectedEquipmentType As String = EquipmentTypeComboBox.Text
            ChecklistComboBox.Items.Clear()

            '1) connection
            Using sqlConnection1 As New MySqlConnection(MysqlDatabaseConnectionString)

            '2) command
            Dim cmd As MySqlCommand
            Dim reader As MySqlDataReader

            '3) open connection
            sqlConnection1.Open()

            Dim myQuery1 As String = "Select DISTINCT EquipmentDescription FROM EquipmentInspectionList" &
             " WHERE Customers_CustomerID = @CustomerID AND EquipmentType = @EquipmentType" &
             " ORDER BY EquipmentDescription"

            '4) pass connection to command class
            cmd = New MySqlCommand(myQuery1, sqlConnection1)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmd.Parameters.AddWithValue("@EquipmentType", SelectedEquipmentType)

            '5) use command to make reader
            reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            If reader.HasRows Then
                Do While reader.Read()
                    ChecklistComboBox.Items.Add(reader("EquipmentDescription").ToString)
                Loop
            End If

            reader.Close()
            sqlConnection1.Close()
            cmd.Dispose()
            sqlConnection1.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.message, "Error Loading Equipment Descriptions", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Choosing a description starts the template lookup, which in turn fills the grid.
    ''' </summary>
    Private Sub ChecklistComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChecklistComboBox.SelectedIndexChanged
        Try
            LookUpTemplateName()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Finds the template for the chosen equipment, then fills the grid with that template's items.
    ''' </summary>
    Private Sub LookUpTemplateName()
        Try
            CurrentSelectedEquipment = ChecklistComboBox.Text
            ' Reset first, so a template left over from earlier equipment is not reused when this
            ' lookup finds no row.
            CurrentSelectedTemplate = ""

            '1) connection
            Using sqlConnection1 As New MySqlConnection(MysqlDatabaseConnectionString)

            '2) command
            Dim cmd As MySqlCommand
            Dim reader As MySqlDataReader

            '3) open connection
            sqlConnection1.Open()

            Dim myQuery1 As String = "Select DISTINCT Template FROM EquipmentInspectionList" &
         " WHERE Customers_CustomerID = @CustomerID AND EquipmentDescription = @EquipmentDescription"

            '4) pass connection to command class
            cmd = New MySqlCommand(myQuery1, sqlConnection1)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmd.Parameters.AddWithValue("@EquipmentDescription", CurrentSelectedEquipment)

            '5) use command to make reader
            reader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            ' If more than one distinct template matches, the loop keeps the last row read, and
            ' with no ORDER BY the row order is not fixed.
            If reader.HasRows Then
                Do While reader.Read()
                    CurrentSelectedTemplate = reader("Template").ToString
                Loop
            End If

            reader.Close()
            sqlConnection1.Close()
            cmd.Dispose()
            sqlConnection1.Dispose()
            End Using

            ' The grid fill runs after the Using block has closed the connection, with
            ' CurrentSelectedTemplate already set.
            PopulateChecklistDataGrid()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Tempalate Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the template table for the current customer and template. It then
    ''' either leaves every item blank or copies in the last saved answers.
    ''' </summary>
    Private Sub PopulateChecklistDataGrid()
        Try
            Me.Cursor = Cursors.WaitCursor

            'clears datagrid
            EquipmentInspectionTemplateListTableAdapter.FillByTemplate(DataDemonDataSet.EquipmentInspectionTemplateList, 0, 0)
            lblItemCount.Text = "Item Count: "

            'loads new datagrid 
            EquipmentInspectionTemplateListTableAdapter.FillByTemplate(DataDemonDataSet.EquipmentInspectionTemplateList, GlobalCustomerID, CurrentSelectedTemplate)
            InspectionDataGridView.ClearSelection()
            ' Rows.Count is read right after the fill, so the label shows the number of template
            ' items.
            lblItemCount.Text = "Item Count: " & InspectionDataGridView.Rows.Count.ToString

            ' Only this exact text turns on loading the previous answers; any other mode leaves
            ' every item unanswered.
            If NewChecklistComboBox.Text = "Open last checklist" Then
                LoadExistingChecklist()
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Checklist", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the checklist mode clears both selections and the grid. The user must pick the type
    ''' and equipment again, which reruns PopulateChecklistDataGrid under the new mode.
    ''' </summary>
    Private Sub NewChecklistComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles NewChecklistComboBox.SelectedIndexChanged
        Try
            EquipmentTypeComboBox.Text() = "Select equipment type"
            lbChecklist.Visible = False
            ChecklistComboBox.Visible = False
            ChecklistComboBox.Text() = ""

            EquipmentInspectionTemplateListTableAdapter.FillByTemplate(DataDemonDataSet.EquipmentInspectionTemplateList, 0, 0)
            lblItemCount.Text = "Item Count: "
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Checklist", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles an item between checked and unchecked when its image cell is clicked.
    ''' </summary>
    Private Sub nspectionDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles InspectionDataGridView.CellContentClick
        Try
            ' Only clicks in an image column on a data row count; the header row arrives with
            ' RowIndex -1.
            If TypeOf InspectionDataGridView.Columns(e.ColumnIndex) Is DataGridViewImageColumn AndAlso e.RowIndex >= 0 Then

                ' Cell 1 holds "Checked" or an empty value. A click on "Checked" sets it to ""
                ' with the delete image, and any other value becomes "Checked" with the green
                ' checkmark. The image is always written to cell 0.
                If InspectionDataGridView.Rows(e.RowIndex).Cells(1).Value = "Checked" Then
                    InspectionDataGridView.Rows(e.RowIndex).Cells(0).Value = My.Resources.delete
                    InspectionDataGridView.Rows(e.RowIndex).Cells(1).Value = ""
                Else
                    InspectionDataGridView.Rows(e.RowIndex).Cells(0).Value = My.Resources.Green_Checkmark2
                    InspectionDataGridView.Rows(e.RowIndex).Cells(1).Value = "Checked"
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' For each grid row, reads the newest saved record for this customer, inspection ID and
    ''' equipment. It copies that record's answer and comments into the row and sets the matching
    ''' image.
    ''' </summary>
    Private Sub LoadExistingChecklist()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim SelectedDate As DateTime
            SelectedDate = Now
            Dim LastInspectionNumber As String = String.Empty
            Dim NewInspectionNumber As String = String.Empty
            Dim NewInspectionType As String = String.Empty
            Dim NewInspectionLocation As String = String.Empty

            'Get date item was last check
            Dim LastSavedDate As String = String.Empty
            Dim NewEquipmentDescription As String = String.Empty
            Dim NewAnswer As String = String.Empty
            Dim NewComments As String = String.Empty

            ' Read again from the combo instead of relying on LookUpTemplateName having just set
            ' it.
            CurrentSelectedEquipment = ChecklistComboBox.Text

            '1) CONNECTION
            Using sqlConnection1 As New MySqlConnection(MysqlDatabaseConnectionString)

            '2) COMMAND
            Dim cmd As MySqlCommand
            Dim myReader As MySqlDataReader

            '3) open connection
            sqlConnection1.Open()
            ' Despite its name, columnIndex counts grid rows; one query runs per row on the same
            ' open connection.
            For columnIndex = 0 To InspectionDataGridView.Rows.Count - 1
                    LastInspectionNumber = InspectionDataGridView.Rows(columnIndex).Cells(2).Value
                ' Cleared on each pass, so a row with no saved record shows unchecked with no
                ' comment rather than the previous row's values.
                NewAnswer = String.Empty
                NewComments = String.Empty
                ' 4) Pass the connection to a command class
                cmd = New MySqlCommand("SELECT Checked, Comments 
                                     FROM EquipmentInspections 
                                     WHERE Customers_CustomerID = @CustomerID AND InspectionID = @InspectionID AND EquipmentDescription = @EquipmentDescription
                                     ORDER BY TimeStamp DESC LIMIT 1", sqlConnection1)
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                cmd.Parameters.AddWithValue("@InspectionID", LastInspectionNumber)
                cmd.Parameters.AddWithValue("@EquipmentDescription", CurrentSelectedEquipment)
                        ' 5) Use the command to make a Reader
                        myReader = cmd.ExecuteReader()


                        ' ORDER BY TimeStamp DESC LIMIT 1 returns at most the newest record, so
                        ' the loop runs once or not at all.
                        If myReader.HasRows Then
                    Do While myReader.Read()
                        NewAnswer = myReader("Checked").ToString
                        NewComments = myReader("Comments").ToString
                    Loop
                End If
                myReader.Close()
                cmd.Dispose()

                ' A stored "YES" becomes "Checked" with the green checkmark; "NO", any other
                ' value, or no record gives "" and the delete image.
                If NewAnswer = "YES" Then
                    NewEquipmentDescription = "Checked"
                Else
                    NewEquipmentDescription = ""
                End If

                    InspectionDataGridView.Rows(columnIndex).Cells(1).Value = NewEquipmentDescription
                    InspectionDataGridView.Rows(columnIndex).Cells(5).Value = NewComments


                If InspectionDataGridView.Rows(columnIndex).Cells(1).Value = "Checked" Then
                    InspectionDataGridView.Rows(columnIndex).Cells(0).Value = My.Resources.Green_Checkmark2
                Else
                    InspectionDataGridView.Rows(columnIndex).Cells(0).Value = My.Resources.delete
                End If

            Next

            'CLose and dispose connection
            sqlConnection1.Close()
            sqlConnection1.Dispose()
            End Using

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Existing Inspection", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    'SAVE CHECKLIST BUTTON '''''''''''''''''''''''''
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' Writes one inspection record per grid row, then clears the grid and resets the equipment
        ' prompt.
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim timeStamp As DateTime
            ' All rows of one save share this single timestamp, and LoadExistingChecklist orders
            ' by it to find the newest answer.
            timeStamp = Now
            Dim DBInspectionNumber As String = String.Empty
            ' The inspection's template argument receives the equipment type text from the first
            ' combo.
            Dim NewInspectionTemplate As String = EquipmentTypeComboBox.Text
            Dim EquipmentDescription As String = ChecklistComboBox.Text
            Dim stationNumber As String = String.Empty
            Dim ResultStationID As String = String.Empty
            Dim NewComments As String = String.Empty
            Dim Answer As String = "NO"
            Dim NewIterationScansavedInspection As String = String.Empty

        'Retrieve fields from datagrid
        lblTimeStamp.Text = "Timestamp: " & timeStamp.ToString

        ' With an empty grid nothing is inserted and the grid is not cleared, but the combo prompt
        ' below is still reset.
        If InspectionDataGridView.Rows.Count > 0 Then
            For columnIndex = 0 To InspectionDataGridView.Rows.Count - 1
                    Dim CheckedOption As String = InspectionDataGridView.Rows(columnIndex).Cells(1).Value
                    DBInspectionNumber = InspectionDataGridView.Rows(columnIndex).Cells(2).Value
                    stationNumber = InspectionDataGridView.Rows(columnIndex).Cells(4).Value
                    ' Every saved row gets the iteration value "1".
                    NewIterationScansavedInspection = "1"
                    NewComments = InspectionDataGridView.Rows(columnIndex).Cells(5).Value

                    'sets to no answer if not checked
                    If CheckedOption = "Checked" Then
                        Answer = "YES"
                    Else
                    Answer = "NO"
                    End If

                    ' Each row is inserted on its own, so an error partway through leaves the
                    ' earlier rows saved and the catch reports the failure.
                    EquipmentInspectionsTableAdapter.InsertInspection(GlobalCustomerID, DBInspectionNumber, NewInspectionTemplate, EquipmentDescription, stationNumber, NewIterationScansavedInspection, CurrentUser, timeStamp, NewComments, Answer)
                Next

            'clears datagrid
            EquipmentInspectionTemplateListTableAdapter.FillByTemplate(DataDemonDataSet.EquipmentInspectionTemplateList, 0, 0)
            lblItemCount.Text = "Item Count: "
        End If

            ' After saving, the equipment combo shows a prompt instead of the saved equipment's
            ' description.
            ChecklistComboBox.Text = "Select a location"
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Saving Checked Checklist", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    'Add comment double click
    Private Sub InspectionDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles InspectionDataGridView.CellDoubleClick
        ' Lets the user edit a row's comment in cell 5 by double-clicking it.
        Try

            Dim NewComment As String = ""

            ' Columns 0 and 1 are excluded, so double-clicking the image or marker only toggles
            ' the item, and the header row (index -1) is ignored.
            If e.ColumnIndex > 1 AndAlso e.RowIndex >= 0 Then
                ' The row comes from the event arguments, not from CurrentRow.
                Dim row As Integer = e.RowIndex

                Dim previousComment As String = InspectionDataGridView.Rows(row).Cells(5).Value


                ' An empty comment opens a blank box; otherwise the box starts with the current
                ' text. InputBox returns an empty string on Cancel, so cancelling clears the
                ' comment.
                If previousComment = "" Then
                    NewComment = InputBox("Edit Comment", "Inventory Checklist")
                    InspectionDataGridView.Rows(row).Cells(5).Value = NewComment
                Else
                    NewComment = InputBox("Edit Comment", "Inventory Checklist", previousComment)
                    InspectionDataGridView.Rows(row).Cells(5).Value = NewComment
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Editing Comments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EditTemplateButton_Click(sender As Object, e As EventArgs) Handles EditTemplateButton.Click
        ' The button is visible only when the edit flag from frmLogin was True at load.
        frmEquipmentTemplateSetup.Show()
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' After disposal, showing this form again needs a new instance, whose field initializers
        ' read the frmLogin values again.
        Me.Dispose()
    End Sub

End Class
