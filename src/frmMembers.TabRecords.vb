' Handles the record tabs of the member form: inventory, training, physicals, mask fit tests,
' journal, qualifications, driving hours and attachments. Most grids follow one pattern. Add and
' edit set a shared flag and open an editor form. Delete asks for confirmation, removes the
' current row from its binding source and pushes the dataset through
' TableAdapterManager1.UpdateAll. Print saves pending edits, when the user has edit rights, before
' showing a report viewer modally. The physicals and mask fit test tabs also query MySQL directly
' for the latest date and add the frequency in years to show an expiration date, rerunning after a
' delete or a frequency change. Attachments are listed from the database and opened on a
' background thread after a file-lock probe.
Imports System.IO
Imports MySql.Data.MySqlClient

Partial Public Class frmMembers
    Inherits System.Windows.Forms.Form

#Region "Private Sub PicPrintInventory_Click"

    ''' <summary>
    ''' Without edit rights the save branch is skipped, so unsaved grid edits are not written before
    ''' the viewer opens.
    ''' </summary>
    Private Sub PicPrintInventory_Click(sender As Object, e As EventArgs) Handles PicPrintInventory.Click

        Try

            'USER MUST LAUNCH A REPORT VIEWER WITHIN THIS FORM

            Cursor = Cursors.WaitCursor

            ' The order matters. Validate commits the focused control's value, EndEdit moves the
            ' pending row into the DataTable, and UpdateAll writes all DataSet changes to the
            ' database. With edit rights, edits made just before clicking print are therefore saved before the
            ' report opens.
            If MembersButtonEdit = True Then
                Me.Validate()

                Me.InventoryBindingSource.EndEdit()


                TableAdapterManager1.UpdateAll(DataDemonDataSet)
            End If

            ' ShowDialog is modal, so this handler does not return until the report viewer is
            ' closed.
            frmMemberInventoryReportViewer.ShowDialog()

        Catch ex As Exception

            ' Any failure in validation, saving or opening the viewer ends here. The cursor is
            ' restored first so the message box does not appear under a wait cursor.
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "DataError1"

    ''' <summary>
    ''' Handling DataError replaces the grid's default error dialog. CancelEdit discards the
    ''' uncommitted edit on the current inventory item, so a value the grid cannot convert is rolled
    ''' back instead of staying in the cell. An error from the cancel itself is ignored.
    ''' </summary>
    Private Sub DataGridView_DataError1(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblInventoryDataGridView.DataError

        Try
            Me.InventoryBindingSource.CancelEdit()
        Catch

        End Try

    End Sub

#End Region

#Region "AddTraining"

    ''' <summary>
    ''' Opens the training editor in add mode. Users without edit rights get no response to the
    ''' click. Show is modeless, so the cursor reset below runs as soon as the editor appears, not
    ''' when it closes.
    ''' </summary>
    Private Sub PicAddTraining_Click(sender As Object, e As EventArgs) Handles PicAddTraining.Click

        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            ' AddNewTraining is the only value that tells add from edit in this handler and the
            ' double-click handler. Setting it before Show keeps the value in place when the
            ' editor form opens.
            AddNewTraining = True


            frmEditTraining.Show()


            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try


    End Sub

#End Region

#Region "EditTraining"

    ''' <summary>
    ''' Opens the same editor in edit mode. The event arguments are not used, so the clicked row
    ''' index is not passed on. Double-clicks on header cells also reach this handler.
    ''' </summary>
    Private Sub TblTrainingDataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblTrainingDataGridView.CellDoubleClick


        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            AddNewTraining = False

            frmEditTraining.Show()

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "DeleteTraining"

    ''' <summary>
    ''' Deletes the selected training row after a Yes/No prompt. Only users with edit rights get
    ''' past the first check.
    ''' </summary>
    Private Sub PicDeleteTraining_Click(sender As Object, e As EventArgs) Handles PicDeleteTraining.Click


        Try

            If MembersButtonEdit = False Then Exit Sub

            Dim response As Integer

            response = MessageBox.Show("Would you like to delete selected item ?", "DELETE TRAINING", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            'IF yes then delete training record.

            If response = System.Windows.Forms.DialogResult.Yes Then

                ' RemoveCurrent drops the current row from the binding source, which marks it
                ' deleted in the DataTable. Validate and EndEdit then commit any other pending
                ' edit, so it goes out in the same UpdateAll call.
                Me.TrainingBindingSource.RemoveCurrent()

                Me.Validate()
                Me.TrainingBindingSource.EndEdit()

                ' UpdateAll writes every pending change in DataDemonDataSet, not only training
                ' rows, so edits left on other tabs are saved here too.
                Me.TableAdapterManager1.UpdateAll(DataDemonDataSet)


            End If

        Catch ex As Exception
            ' Any exception from the removal or the database save is shown with its message.
            ' Nothing is rolled back in this handler.
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region "DataError2"

    Private Sub DataGridView_DataError2(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblTrainingDataGridView.DataError

        Try
            ' Same rollback as the inventory grid, applied to the training binding source.
            Me.TrainingBindingSource.CancelEdit()
        Catch

        End Try

    End Sub

#End Region

#Region "Print Training ReportViewer"

    ''' <summary>
    ''' Same save-then-view order as the inventory print, committing through the training binding
    ''' source. UpdateAll still saves the whole dataset.
    ''' </summary>
    Private Sub PicPrintTraining_Click(sender As Object, e As EventArgs) Handles PicPrintTraining.Click

        Try

            'USER MUST LAUNCH A REPORT VIEWER WITHIN THIS FORM
            Cursor = Cursors.WaitCursor

            If MembersButtonEdit = True Then
                Me.Validate()

                Me.TrainingBindingSource.EndEdit()

                Me.TableAdapterManager1.UpdateAll(DataDemonDataSet)
            End If

            frmMemberTrainingReportViewer.ShowDialog()

        Catch ex As Exception

            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "AddPhysical"

    ''' <summary>
    ''' Opens the physicals editor in add mode. AddNewPhysical is set before Show so the flag is in
    ''' place when the editor opens.
    ''' </summary>
    Private Sub PicAddPhysical_Click(sender As Object, e As EventArgs) Handles PicAddPhysical.Click
        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            AddNewPhysical = True


            frmEditPhysicals.Show()

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "EditPhysical"

    ''' <summary>
    ''' Opens the physicals editor in edit mode from a double-click on any cell. The row index from
    ''' the event is not used.
    ''' </summary>
    Private Sub TblMemberPhysicalsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblMemberPhysicalsDataGridView.CellDoubleClick

        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            AddNewPhysical = False

            frmEditPhysicals.Show()

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "DeletePhysical"

    ''' <summary>
    ''' Deletes the selected physical after confirmation, saves the dataset, then recomputes the
    ''' last-physical display.
    ''' </summary>
    Private Sub PicDeletePysical_Click(sender As Object, e As EventArgs) Handles PicDeletePhysical.Click

        Try

            Dim response As Integer

            response = MessageBox.Show("Would you like to delete selected item ?", "DELETE PHYSICAL", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            'IF yes then delete physical record.

            If response = System.Windows.Forms.DialogResult.Yes Then

                Me.PhysicalsBindingSource.RemoveCurrent()

                Me.Validate()
                Me.PhysicalsBindingSource.EndEdit()

                Me.TableAdapterManager1.UpdateAll(DataDemonDataSet)

                ' The deleted row may have held the latest physical date, so both boxes are
                ' rebuilt from the database after the save has gone through.
                DatabaseConnection_LastPhysical()


            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region "DataError7"

    Private Sub DataGridView_DataError7(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblMemberPhysicalsDataGridView.DataError

        Try
            ' Discards the uncommitted edit on the current physicals item when the grid reports a
            ' data error.
            Me.PhysicalsBindingSource.CancelEdit()
        Catch

        End Try

    End Sub

#End Region

#Region "PhysicalFrequencyNumericUpDown_ValueChanged"


    ''' <summary>
    ''' Each change of the frequency reruns the whole database query instead of adjusting the shown
    ''' date, so every step of the control costs one round trip. ValueChanged also fires when code
    ''' sets the value.
    ''' </summary>
    Private Sub PhysicalFrequencyNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles PhysicalFrequencyNumericUpDown.ValueChanged

        DatabaseConnection_LastPhysical()

    End Sub

#End Region

#Region "DatabaseConnection_LastPhysical"

    ''' <summary>
    ''' Fills LastPhysicalTextBox1 and PhysicalExpirationDateTextBox1 for the member in
    ''' MemberIDTextBox under GlobalCustomerID. It uses its own connection rather than the dataset,
    ''' so it sees only what has already been saved to the database.
    ''' </summary>
    Public Sub DatabaseConnection_LastPhysical()

        Dim MysqlConn As MySqlConnection = Nothing
        Dim reader As MySqlDataReader = Nothing

        Try

            ' Both boxes are cleared first, so if the query fails the user sees blanks rather than
            ' dates left from an earlier call.
            LastPhysicalTextBox1.Text = String.Empty
            PhysicalExpirationDateTextBox1.Text = String.Empty
            ' Nothing for a Date gives its default of 01/01/0001. That value remains when no
            ' usable date is read, and the 1900 check below catches it.
            Dim MySQLLastPhysical As Date = Nothing


            MysqlConn = New MySqlConnection
            MysqlConn.ConnectionString = MysqlDatabaseConnectionString
            MysqlConn.Open()

            'DISPLAY LAST DATE PHYSICAL WAS COMPLETED FROM DATABASE

            Dim Query As String

            ' MAX without GROUP BY returns exactly one row, holding NULL when the member has no
            ' physicals. HasRows is therefore true even for a member with no records.
            Query = "SELECT MAX(PhysicalDate) AS LastPhysicalDate FROM Physicals WHERE MemberInformation_MemberID = @MemberID AND Customers_CustomerID = @CustomerID"

            Dim command As MySqlCommand

            command = New MySqlCommand(Query, MysqlConn)
            command.Parameters.AddWithValue("@MemberID", MemberIDTextBox.Text)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection makes closing the reader close the connection as well.
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)

            ' IF RECORDS FOUND DISPLAY DATA

            If reader.HasRows Then

                ' The single-row result means this loop body runs once.
                While reader.Read()

                    ' IsDate filters out the DBNull that MAX yields when there are no matching
                    ' rows, leaving the default date in place.
                    If IsDate(reader("LastPhysicalDate")) Then

                        MySQLLastPhysical = CDate(reader("LastPhysicalDate"))

                    End If

                End While


                'DISPLAY DATE PHYSICAL EXPIRES
                If MySQLLastPhysical < #01/01/1900# Then

                    'DISPLAY TO USER EMPTY TEXTBOXES INSTEAD OF FALSE DATE

                    LastPhysicalTextBox1.Text = ""

                    PhysicalExpirationDateTextBox1.Text = ""

                Else

                    'VARIABLE CONVERTS PHYSICAL FREQUENCY NUMERIC UP DOWN TO INTEGER

                    Dim NumericCheck As Integer = Convert.ToInt32(PhysicalFrequencyNumericUpDown.Value)

                    ' Example: MAX returns 03/15/2021 and the control shows 2, so the boxes read
                    ' 03/15/2021 and 03/15/2023. A member with no physicals keeps 01/01/0001,
                    ' falls below 1900 and gets blanks. Convert.ToInt32 rounds a fractional
                    ' decimal to the nearest even integer. AddYears turns 02/29 into 02/28 in a
                    ' non-leap target year. The '/' in the format is the culture's date separator.
                    LastPhysicalTextBox1.Text = MySQLLastPhysical.ToString("MM/dd/yyyy")

                    'TAKES THE LAST PHYSICAL DATE FROM MYSQL AND ADDS ADDITIONAL YEARS WHICH ARE CONVERTED FROM AN INTEGER EARLIER.

                    PhysicalExpirationDateTextBox1.Text = (MySQLLastPhysical.AddYears(NumericCheck)).ToString("MM/dd/yyyy")

                End If

            Else

                'IF NO RECORDS ARE FOUND THEN MAKE TEXTBOXES EMPTY

                LastPhysicalTextBox1.Text = ""
                PhysicalExpirationDateTextBox1.Text = ""

            End If


            ' Normal cleanup. The Finally repeats the reader close and connection dispose so they
            ' also run after an exception, and calling them twice is harmless.
            reader.Close()

            MysqlConn.Close()
            command.Dispose()
            MysqlConn.Dispose()

        Catch ex As Exception
            ' The error is shown but not rethrown, so a caller such as the delete handler carries
            ' on after a failed refresh.
            MessageBox.Show(ex.Message, "Error Reading last Physical", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If reader IsNot Nothing Then reader.Close()
            If MysqlConn IsNot Nothing Then MysqlConn.Dispose()
        End Try

    End Sub

#End Region

#Region "AddMaskFitTest"

    ''' <summary>
    ''' Opens the mask fit test editor in add mode. The flag is set before Show, and the cursor is
    ''' reset as soon as the modeless editor appears.
    ''' </summary>
    Private Sub PicAddFitTest_Click(sender As Object, e As EventArgs) Handles PicAddFitTest.Click

        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor


            AddNewMaskFitTest = True


            frmEditMaskFitTest.Show()


            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try


    End Sub

#End Region

#Region "EditMaskFitTest"

    ''' <summary>
    ''' Opens the mask fit test editor in edit mode from a double-click on any cell, without passing
    ''' the row index.
    ''' </summary>
    Private Sub TblMemberMaskFitTestDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblMemberMaskFitTestDataGridView.CellDoubleClick

        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            AddNewMaskFitTest = False

            frmEditMaskFitTest.Show()

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "DeleteMaskFitTest"

    ''' <summary>
    ''' Deletes the selected fit test after confirmation and saves the whole dataset through
    ''' UpdateAll.
    ''' </summary>
    Private Sub PicDeleteFitTest_Click(sender As Object, e As EventArgs) Handles PicDeleteFitTest.Click

        Try

            Dim response As Integer

            response = MessageBox.Show("Would you like to delete selected item ?", "DELETE FIT TEST", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            'IF yes then delete fit test record.

            If response = System.Windows.Forms.DialogResult.Yes Then

                Me.MaskFitTestBindingSource.RemoveCurrent()

                Me.Validate()
                Me.MaskFitTestBindingSource.EndEdit()

                Me.TableAdapterManager1.UpdateAll(DataDemonDataSet)


                'RE-EXECUTE THE CODE FOR LAST FIT TEST TO FIND OUT AND DISPLAY THE CORRECT DATE

                DatabaseConnection_LastMaskFitTest()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "DataError8"

    Private Sub DataGridView_DataError8(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblMemberMaskFitTestDataGridView.DataError

        Try
            ' Discards the uncommitted edit on the current mask fit test item when its grid
            ' reports a data error.
            Me.MaskFitTestBindingSource.CancelEdit()
        Catch

        End Try

    End Sub

#End Region

#Region "FitTestFrequencyNumericUpDown_ValueChanged"

    ''' <summary>
    ''' Reruns the last-fit-test query so the expiration date follows the new frequency.
    ''' </summary>
    Private Sub FitTestFrequencyNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles FitTestFrequencyNumericUpDown.ValueChanged

        DatabaseConnection_LastMaskFitTest()

    End Sub
#End Region

#Region "DatabaseConnection_LastMaskFitTest"

    ''' <summary>
    ''' Mirrors DatabaseConnection_LastPhysical for the MaskFitTest table and
    ''' FitTestFrequencyNumericUpDown. It differs in the columns read and in what the no-rows branch
    ''' writes.
    ''' </summary>
    Public Sub DatabaseConnection_LastMaskFitTest()

        Dim MysqlConn As MySqlConnection = Nothing
        Dim reader As MySqlDataReader = Nothing

        Try

            LastMaskFitTestTextBox1.Text = String.Empty
            MaskFitTestExpDateTextBox1.Text = String.Empty
            Dim MySQLLastMaskFitTest As Date = Nothing


            MysqlConn = New MySqlConnection
            MysqlConn.ConnectionString = MysqlDatabaseConnectionString
            MysqlConn.Open()


            'DISPLAY LAST MASK FIT TEST FROM DATABASE

            Dim Query As String

            ' As with the physicals query, MAX makes this return one row, NULL when the member has
            ' no tests.
            Query = "SELECT MAX(TestDate) AS LastTestDate FROM MaskFitTest WHERE MemberInformation_MemberID = @MemberID AND Customers_CustomerID = @CustomerID"

            Dim command As MySqlCommand

            command = New MySqlCommand(Query, MysqlConn)
            command.Parameters.AddWithValue("@MemberID", MemberIDTextBox.Text)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)

            ' IF RECORDS FOUND DISPLAY DATA

            If reader.HasRows Then

                While reader.Read()

                    ' IsDate skips the DBNull from an empty MAX, so the default 01/01/0001 remains
                    ' and leads to the blank branch.
                    If IsDate(reader("LastTestDate")) Then

                        MySQLLastMaskFitTest = CDate(reader("LastTestDate"))

                    End If

                End While

                ' Example: a latest TestDate of 06/30/2022 with a frequency of 1 shows 06/30/2022
                ' and 06/30/2023. A NULL result leaves the default date, which is below 1900, so
                ' both boxes are blanked.
                If MySQLLastMaskFitTest < #01/01/1900# Then

                    'DISPLAY TO USER EMPTY TEXTBOXES INSTEAD OF FALSE DATE
                    LastMaskFitTestTextBox1.Text = ""
                    MaskFitTestExpDateTextBox1.Text = ""

                Else

                    'VARIABLE CONVERTS FIT TEST FREQUENCY NUMERIC UP DOWN TO INTEGER

                    Dim NumericCheck As Integer = Convert.ToInt32(FitTestFrequencyNumericUpDown.Value)

                    LastMaskFitTestTextBox1.Text = MySQLLastMaskFitTest.ToString("MM/dd/yyyy")

                    'TAKES THE LAST FIT TEST DATE FROM MYSQL AND ADDS ADDITIONAL YEARS WHICH ARE CONVERTED FROM AN INTEGER EARLIER.

                    MaskFitTestExpDateTextBox1.Text = (MySQLLastMaskFitTest.AddYears(NumericCheck)).ToString("MM/dd/yyyy")

                    LastMaskFitTestTextBox1.Text = LastMaskFitTestTextBox1.Text

                    MaskFitTestExpDateTextBox1.Text = MaskFitTestExpDateTextBox1.Text

                End If

            Else

                ' This branch writes the text 1/1/1900 into both boxes rather than blanking them.
                ' Because MAX yields a row, a member without tests normally takes the blank branch
                ' above instead.
                LastMaskFitTestTextBox1.Text = "1/1/1900"
                MaskFitTestExpDateTextBox1.Text = "1/1/1900"

            End If

            ' The Finally below repeats the reader close and connection dispose for the exception
            ' path.
            reader.Close()

            MysqlConn.Close()
            command.Dispose()
            MysqlConn.Dispose()

        Catch ex As Exception
            ' The message is shown but not rethrown, so the delete handler that calls this
            ' continues normally.
            MessageBox.Show(ex.Message, "Error Reading last mask fit test", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If reader IsNot Nothing Then reader.Close()
            If MysqlConn IsNot Nothing Then MysqlConn.Dispose()
        End Try

    End Sub

#End Region

#Region "AddJournal"

    ''' <summary>
    ''' Opens the journal editor in add mode. AddNewEvent is set before Show, and Show is modeless,
    ''' so the cursor resets immediately.
    ''' </summary>
    Private Sub PicAddJournal_Click(sender As Object, e As EventArgs) Handles PicAddJournal.Click

        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            AddNewEvent = True


            frmEditJournal.Show()


            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "EditJournal"

    ''' <summary>
    ''' Opens the journal editor in edit mode from a double-click on any cell, without passing the
    ''' row index.
    ''' </summary>
    Private Sub TblMemberEventsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblMemberEventsDataGridView.CellDoubleClick

        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            AddNewEvent = False


            frmEditJournal.Show()


            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "DeleteJournal"

    ''' <summary>
    ''' Deletes the selected journal entry after confirmation. Removal marks the row deleted, and
    ''' UpdateAll sends that, plus any other pending dataset changes, to the database.
    ''' </summary>
    Private Sub PicDeleteJournal_Click(sender As Object, e As EventArgs) Handles PicDeleteJournal.Click

        Try

            Dim response As Integer

            response = MessageBox.Show("Would you like to delete selected item ?", "DELETE JOURNAL", MessageBoxButtons.YesNo, MessageBoxIcon.Question)


            'IF yes then delete journal record.

            If response = System.Windows.Forms.DialogResult.Yes Then

                Me.JournalBindingSource.RemoveCurrent()

                Me.Validate()
                Me.JournalBindingSource.EndEdit()

                Me.TableAdapterManager1.UpdateAll(DataDemonDataSet)


            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region "DataError3"

    Private Sub DataGridView_DataError3(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblMemberEventsDataGridView.DataError

        Try
            ' Discards the uncommitted edit on the current journal item when its grid reports a
            ' data error.
            Me.JournalBindingSource.CancelEdit()
        Catch

        End Try

    End Sub

#End Region

#Region "PrintJournal"

    ''' <summary>
    ''' Commits and saves journal edits when the user has edit rights, then shows the journal report
    ''' viewer modally.
    ''' </summary>
    Private Sub PicPrintJournal_Click(sender As Object, e As EventArgs) Handles PicPrintJournal.Click


        Try

            'USER MUST LAUNCH A REPORT VIEWER WITHIN THIS FORM
            Cursor = Cursors.WaitCursor

            If MembersButtonEdit = True Then
                Me.Validate()
                Me.JournalBindingSource.EndEdit()
                Me.TableAdapterManager1.UpdateAll(DataDemonDataSet)
            End If

            frmMemberJournalReportViewer.ShowDialog()

        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region "AddQualified"

    ''' <summary>
    ''' Opens the qualifications editor in add mode, with AddNewQualified set before the form is
    ''' shown.
    ''' </summary>
    Private Sub PicAddQualified_Click(sender As Object, e As EventArgs) Handles PicAddQualified.Click

        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            AddNewQualified = True


            frmEditQualifications.Show()

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "EditQualified"

    ''' <summary>
    ''' Opens the qualifications editor in edit mode from a double-click on any cell, without
    ''' passing the row index.
    ''' </summary>
    Private Sub TblMemberQualificationsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblMemberQualificationsDataGridView.CellDoubleClick


        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            AddNewQualified = False

            frmEditQualifications.Show()

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "DeleteQualified"

    ''' <summary>
    ''' Deletes the selected qualification after confirmation and saves the whole dataset through
    ''' UpdateAll.
    ''' </summary>
    Private Sub PicDeleteQualified_Click(sender As Object, e As EventArgs) Handles PicDeleteQualified.Click

        Try

            Dim response As Integer

            response = MessageBox.Show("Would you like to delete selected item ?", "DELETE QUALIFICATION", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            'IF yes then delete qualification record.

            If response = System.Windows.Forms.DialogResult.Yes Then

                Me.MemberQualificationsBindingSource.RemoveCurrent()

                Me.Validate()
                Me.MemberQualificationsBindingSource.EndEdit()

                Me.TableAdapterManager1.UpdateAll(DataDemonDataSet)


            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region "QualifiedDataBindingComplete"

    ''' <summary>
    ''' Runs after every rebind of the qualifications grid and checks the first two columns by
    ''' position, so reordering columns changes which cells are checked.
    ''' </summary>
    Private Sub TblMemberQualificationsDataGridView_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles TblMemberQualificationsDataGridView.DataBindingComplete

        'CODE DECLARES PADDING OF 20 FOR CELLS WHICH DO NOT HAVE A DATE. THERE SHOULND BE EMPTY BECAUSE WHN THE
        ' DATABASE RESETS ITSELF GIVES FALSE DATE OF 1899
        Try
            ' Any error in the loop is swallowed by the empty Catch, leaving the rows after the
            ' failing one unchecked.
            For I As Integer = 0 To TblMemberQualificationsDataGridView.RowCount - 1


                'IF CELL DOES NOT CONTAIN A DATE THEN PADDING IS ADDED FOR THE CELL
                If IsDate(Me.TblMemberQualificationsDataGridView.Rows(I).Cells(0).Value) Then

                    ' The Object cell value is compared to a Date literal through late binding.
                    ' Example: a cell holding 12/30/1899 is before 01/01/1901 and gets Padding(20)
                    ' on every side. A cell holding 05/01/2020 keeps its style. A DBNull cell
                    ' fails IsDate and is padded by the Else branch.
                    If Me.TblMemberQualificationsDataGridView.Rows(I).Cells(0).Value < #01/01/1901# Then

                        Me.TblMemberQualificationsDataGridView.Rows(I).Cells(0).Style.Padding = New Padding(20)

                    End If

                Else

                    Me.TblMemberQualificationsDataGridView.Rows(I).Cells(0).Style.Padding = New Padding(20)


                End If

                If IsDate(Me.TblMemberQualificationsDataGridView.Rows(I).Cells(1).Value) Then

                    ' Same check as column 0, applied to the second column.
                    If Me.TblMemberQualificationsDataGridView.Rows(I).Cells(1).Value < #01/01/1901# Then

                        Me.TblMemberQualificationsDataGridView.Rows(I).Cells(1).Style.Padding = New Padding(20)

                    End If

                Else

                    Me.TblMemberQualificationsDataGridView.Rows(I).Cells(1).Style.Padding = New Padding(20)


                End If


            Next

        Catch

        End Try


    End Sub

#End Region

#Region "DataError4"

    Private Sub DataGridView_DataError4(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblMemberQualificationsDataGridView.DataError

        Try
            ' Discards the uncommitted edit on the current qualification when its grid reports a
            ' data error.
            Me.MemberQualificationsBindingSource.CancelEdit()
        Catch

        End Try

    End Sub

#End Region

#Region "PrintQualified"

    ''' <summary>
    ''' Saves pending qualification edits when the user has edit rights, then shows the
    ''' qualifications report viewer modally.
    ''' </summary>
    Private Sub PicPrintQualified_Click(sender As Object, e As EventArgs) Handles PicPrintQualified.Click

        Try


            'USER MUST LAUNCH A REPORT VIEWER WITHIN THIS FORM
            Cursor = Cursors.WaitCursor

            If MembersButtonEdit = True Then
                Me.Validate()
                Me.MemberQualificationsBindingSource.EndEdit()
                Me.TableAdapterManager1.UpdateAll(DataDemonDataSet)
            End If

            frmMembersQualificationsReportViewer.ShowDialog()

        Catch ex As Exception

            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "AddCME"

    ''' <summary>
    ''' Opens the driving hours editor in add mode, with AddNewDrivingHours set before the form is
    ''' shown.
    ''' </summary>
    Private Sub PicAddCme_Click(sender As Object, e As EventArgs) Handles PicAddCme.Click
        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            AddNewDrivingHours = True


            frmEditDrivingHours.Show()


            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "EditCme"

    ''' <summary>
    ''' Handles double-clicks on TblDrivingHoursDataGridView and opens the driving hours editor in
    ''' edit mode.
    ''' </summary>
    Private Sub TblCMEDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblDrivingHoursDataGridView.CellDoubleClick

        Try

            If MembersButtonEdit = False Then Exit Sub

            Cursor = Cursors.WaitCursor

            AddNewDrivingHours = False

            frmEditDrivingHours.Show()


            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region "DeleteCme"

    ''' <summary>
    ''' Deletes the selected driving hours row after confirmation and saves the whole dataset
    ''' through UpdateAll.
    ''' </summary>
    Private Sub PicDEleteCme_Click(sender As Object, e As EventArgs) Handles PicDeleteCme.Click


        Try

            Dim response As Integer

            response = MessageBox.Show("Would you like to delete selected item ?", "DELETE DRIVING HOURS", MessageBoxButtons.YesNo, MessageBoxIcon.Question)


            'IF yes then delete driving hours record.

            If response = System.Windows.Forms.DialogResult.Yes Then

                Me.DrivingHoursBindingSource.RemoveCurrent()

                Me.Validate()
                Me.DrivingHoursBindingSource.EndEdit()


                Me.TableAdapterManager1.UpdateAll(DataDemonDataSet)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region "DataError5"

    Private Sub DataGridView_DataError5(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblDrivingHoursDataGridView.DataError

        Try
            ' Discards the uncommitted edit on the current driving hours item when its grid
            ' reports a data error.
            Me.DrivingHoursBindingSource.CancelEdit()
        Catch

        End Try

    End Sub

#End Region

#Region "PrintCme"

    ''' <summary>
    ''' Saves pending driving hours edits when the user has edit rights, then shows the driver
    ''' training report viewer modally.
    ''' </summary>
    Private Sub PicPrintCme_Click(sender As Object, e As EventArgs) Handles PicPrintCme.Click

        Try


            'USER MUST LAUNCH A REPORT VIEWER WITHIN THIS FORM
            Cursor = Cursors.WaitCursor

            If MembersButtonEdit = True Then
                Me.Validate()
                Me.DrivingHoursBindingSource.EndEdit()
                Me.TableAdapterManager1.UpdateAll(DataDemonDataSet)
            End If

            frmDriverTrainingReportViewer.ShowDialog()

        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

#Region "LoadAttachmentList"

    ''' <summary>
    ''' Rebuilds AttachmentsListBox from MemberAttachments for the member in MemberIDTextBox1 and
    ''' the current customer. DISTINCT turns repeated rows with the same file name into one entry,
    ''' and ORDER BY lists them in the database's sort order.
    ''' </summary>
    Private Sub LoadAttachmentList()

        'LOAD FILE NAMES FROM DATABASE TO THE LIST BOX


        Try
            Cursor = Cursors.WaitCursor

            ' Clearing first keeps repeated calls from stacking duplicates. On an exception the
            ' list keeps whatever was added before the failure.
            AttachmentsListBox.Items.Clear()

            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection
            MysqlConn.ConnectionString = MysqlDatabaseConnectionString
            MysqlConn.Open()

            Dim Query As String

            Query = "SELECT DISTINCT(AttachmentFileName) FROM MemberAttachments WHERE Customers_CustomerID = @CustomerID AND MemberInformation_MemberID = @MemberID  ORDER BY AttachmentFileName"

            Dim command As MySqlCommand

            command = New MySqlCommand(Query, MysqlConn)
            command.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            command.Parameters.AddWithValue("@MemberID", MemberIDTextBox1.Text)
            Dim reader As MySqlDataReader
            ' CloseConnection ties the connection's lifetime to the reader, so the reader close
            ' below also closes it.
            reader = command.ExecuteReader(CommandBehavior.CloseConnection)


            If reader.HasRows Then

                While reader.Read()


                    'LOAD DISTINCT ATTACHMENTFILENAME INTO FILE ATTACHMENT LIST BOX
                    AttachmentsListBox.Items.Add(reader("AttachmentFileName").ToString)

                End While

            End If

            ' On success the cursor is reset here. The Catch resets it on failure.
            Cursor = Cursors.Default
            reader.Close()
            MysqlConn.Close()
            command.Dispose()
            MysqlConn.Dispose()

        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error reading attachment list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
#End Region

#Region "AttachmentsListBox_DoubleClick"
    ''' <summary>
    ''' Runs on a list double-click and on the Open menu item. The selected name is joined to
    ''' AttachmentsFilePath to form the local path.
    ''' </summary>
    Private Sub AttachmentsListBox_DoubleClick(sender As Object, e As EventArgs) Handles AttachmentsListBox.DoubleClick, Open_ToolStripMenuItem.Click


        Try

            ' A double-click on empty space leaves SelectedItem as Nothing. Returning here avoids
            ' calling ToString on it.
            If AttachmentsListBox.SelectedItem Is Nothing Then Exit Sub

            Dim fileName As String

            ' The name is read on the UI thread and captured by the lambda below, so the worker
            ' thread never touches the list box.
            fileName = AttachmentsListBox.SelectedItem.ToString

            Dim filePath As String = System.IO.Path.Combine(AttachmentsFilePath, AttachmentsListBox.SelectedItem.ToString)


            ' Both branches start the same OpenAttachments call. Only a file that exists at the
            ' path is first probed for a lock.
            If File.Exists(filePath) = False Then

                'THE FILE DOES NOT EXIST

                'OPEN FILES USING ONE TIME THREAD SO NO ILLIGAL CROSS THREADING ERROR IS SHOWN.

                Thread4 = New System.Threading.Thread(Sub() OpenAttachments(fileName))
                ' A background thread does not keep the process alive, so closing the application
                ' does not wait for OpenAttachments. Thread4 is reassigned on each open and holds
                ' only the latest thread.
                Thread4.IsBackground = True
                Thread4.Start()

            Else

                'EXCEPTION WILL BE CAUGHT WHICH WILL LET USER KNOW FILE IS OPEN

                File.Open(filePath, FileMode.Open, FileAccess.Read, FileShare.None).Close()

                'THE FILE EXISTS AND IS NOT OPEN

                'OPEN FILES USING ONE TIME THREAD SO NO ILLIGAL CROSS THREADING ERROR IS SHOWN.
                Thread4 = New System.Threading.Thread(Sub() OpenAttachments(fileName))
                ' Reached only when the exclusive probe above opened and closed the file without
                ' an exception.
                Thread4.IsBackground = True
                Thread4.Start()

            End If

        Catch ex As IOException When (System.Runtime.InteropServices.Marshal.GetHRForException(ex) And &HFFFF) = 32
            ' A sharing violation ends in the "already open" notice.
            Cursor = Cursors.Default
            ' The When filter keeps the low 16 bits of the exception's HRESULT and compares them
            ' with 32. An IOException with any other code falls through to the general handler.
            MessageBox.Show("File is aready open", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            Cursor = Cursors.Default
            ' Any other failure, including an IOException with a different code, shows its own
            ' message.
            MessageBox.Show(ex.Message, "Error opening attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
#End Region


End Class
