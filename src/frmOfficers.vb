Option Explicit On
Imports MySql.Data.MySqlClient
Imports system.Collections.ObjectModel
Public Class frmOfficers
    ''' <summary>
    ''' These three values are copied from frmLogin when the form is created, so an open instance
    ''' keeps the values it started with.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend OfficersButtonEdit As Boolean = frmLogin.OfficersButtonEdit
    ''' <summary>
    ''' Set only by the two lookup methods just before an insert or update; an empty string here
    ''' means the lookup found no matching row.
    ''' </summary>
    Friend GlobalMemberId As String = ""
    Friend GlobalPositionId As String = ""
    ''' <summary>
    ''' CurrentDate stays fixed for the life of the form; the shown year is always recomputed from
    ''' it plus IncDecYear.
    ''' </summary>
    Friend CurrentDate As Date = Now.Date
    Friend SelectedDate As Date = CurrentDate
    Friend CurrentYear As String = CurrentDate.ToString("yyyy")
    Friend SelectedYear As String = CurrentYear
    ''' <summary>
    ''' Bounds of the year filter, built as month/day/year text from SelectedYear; SelectedDate,
    ''' SelectedYear, FromDate and ToDate are rebuilt together on every year change.
    ''' </summary>
    Friend FromDate As String = ("1/1/" + SelectedYear)
    Friend ToDate As String = ("12/31/" + SelectedYear)
    ''' <summary>
    ''' Number of years away from the current year: it goes negative after Previous clicks and
    ''' positive after Next clicks.
    ''' </summary>
    Friend IncDecYear As Int32 = 0
    ''' <summary>
    ''' True when the edit panel was opened by Add and False when it was opened by a grid
    ''' double-click; PicSaveEdit_Click uses it to choose between insert and update.
    ''' </summary>
    Friend AddNewOfficer As Boolean = False
    ''' <summary>
    ''' Sets the edit controls' visibility from OfficersButtonEdit, loads the customer's officer
    ''' credits, applies the selected-year filter and fills both combo boxes. Only then does it
    ''' decide on the copy button, which depends on the grid's row count.
    ''' </summary>
    Private Sub Street_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' Read-only users lose the save, add and delete buttons and their labels; those
            ' handlers also test the flag again.
            If OfficersButtonEdit = False Then
                OfficersLabel.Text = "Elected Officers (Read Only)"
                PicSave.Visible = False
                lblSave.Visible = False
                PicAdd.Visible = False
                lblAdd.Visible = False
                PicDelete.Visible = False
                lblDelete.Visible = False
            Else
                OfficersLabel.Text = "Elected Officers"
                PicSave.Visible = True
                lblSave.Visible = True
                PicAdd.Visible = True
                lblAdd.Visible = True
                PicDelete.Visible = True
                lblDelete.Visible = True
            End If
            ' The wait cursor is reset both on success and in the catch, so an error does not
            ' leave it showing.
            Cursor = Cursors.WaitCursor
            CopyPreviousYearButton.Visible = False
            EditOfficersPanel.Visible = False
            lblOfficerYear.Text = SelectedYear
            ' Header visual styles must be off, or the grid ignores the orange header BackColor
            ' set on the next line.
            TblOfficerLinkDataGridView.EnableHeadersVisualStyles = False
            TblOfficerLinkDataGridView.ColumnHeadersDefaultCellStyle.BackColor = Color.Orange
            ' Column index 7 gets the short date format, so reordering the grid's columns changes
            ' which column is formatted.
            TblOfficerLinkDataGridView.Columns(7).DefaultCellStyle.Format = "d"

            ' Fill is given only the customer ID, so rows from every year are loaded and the
            ' filter below narrows the view to one year.
            OfficerCreditTableAdapter.Fill(DataDemonDataSet.OfficerCredit, GlobalCustomerID)
            ' The filter compares ElectedDate with month/day/year text, so only rows whose
            ' ElectedDate falls between FromDate and ToDate stay visible.
            OfficerCreditBindingSource.Filter = "[ElectedDate] >= '" & FromDate & "' AND [ElectedDate] <= '" & ToDate & "'"

            LoadMembers()
            LoadOfficerList()
            ' Runs after the fill and the filter so that RowCount reflects only the selected year.
            ShowHideCopyButton()

            frmMainMenu.lblOfficers.Text = "Officers"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Loading Officers", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the copy button only to editors who are viewing a year with no rows. Example: with
    ''' SelectedYear Y and an empty grid, the caption reads "Copy Y-1 Officers to Y", where Y-1
    ''' comes from converting the year text to Double and subtracting one. If the conversion fails,
    ''' the empty Catch leaves the button unchanged.
    ''' </summary>
    Private Sub ShowHideCopyButton()
        Try
            If TblOfficerLinkDataGridView.RowCount = 0 And OfficersButtonEdit = True Then
                CopyPreviousYearButton.Visible = True
                CopyPreviousYearButton.Text = "Copy " & CType(SelectedYear, Double) - 1 & " Officers to " & SelectedYear
            Else
                CopyPreviousYearButton.Visible = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit panel in add mode with cleared combo boxes and today's date. The grid is
    ''' disabled so its current row cannot change while the panel is open.
    ''' </summary>
    Private Sub PicAdd_Click(sender As Object, e As EventArgs) Handles PicAdd.Click
        Try
            If OfficersButtonEdit = True Then
                TblOfficerLinkDataGridView.Enabled = False
                EditOfficersPanel.Visible = True
                AddNewOfficer = True

                Customers_CustomerIDTextBox.Text = GlobalCustomerID
                PositionComboBox.Text = ""
                ID_NumberComboBox.Text = ""
                ' The picker ends on today's date; the first assignment makes sure the final
                ' assignment changes the value.
                Elected_DateDateTimePicker.Value = Today.Date.AddDays(-1)
                Elected_DateDateTimePicker.Value = Today.Date
                PositionComboBox.Focus()

                ShowHideCopyButton()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the edit panel, asks for confirmation and deletes the credit whose ID is in
    ''' OfficerCreditIDTextBox. It then refills and refilters so the grid and the copy button match
    ''' the database.
    ''' </summary>
    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        Try
            If OfficersButtonEdit = True Then
                ' The grid is re-enabled and the panel closed before the question is asked, so
                ' choosing No still ends any open edit.
                TblOfficerLinkDataGridView.Enabled = True
                EditOfficersPanel.Visible = False
                ' DialogResult.Yes and vbYes both have the value 6, so this integer comparison
                ' matches a Yes click.
                Dim Response As Int32 = CInt(MessageBox.Show("Would you like to delete selected officer", "DELETE OFFICER", MessageBoxButtons.YesNo, MessageBoxIcon.Question))
                If Response = vbYes Then
                    Dim OfficerCreditId As String = OfficerCreditIDTextBox.Text
                    OfficerCreditTableAdapter.DeleteOfficerCredit(OfficerCreditId, GlobalCustomerID)
                    OfficerCreditTableAdapter.Fill(DataDemonDataSet.OfficerCredit, GlobalCustomerID)
                    OfficerCreditBindingSource.Filter = "[ElectedDate] >= '" & FromDate & "' AND [ElectedDate] <= '" & ToDate & "'"
                    Me.Cursor = Cursors.Default
                    ShowHideCopyButton()
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit panel in edit mode by copying the position, ID number and elected date from
    ''' the bound controls into the panel's combo boxes and picker. Any error is swallowed silently.
    ''' </summary>
    Private Sub TblOfficerLinkDataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblOfficerLinkDataGridView.CellDoubleClick
        Try
            If OfficersButtonEdit = True Then
                TblOfficerLinkDataGridView.Enabled = False
                EditOfficersPanel.Visible = True
                AddNewOfficer = False
                PositionComboBox.Text = PositionTextBox.Text
                ID_NumberComboBox.Text = IDNumberTextBox.Text
                Elected_DateDateTimePicker.Value = ElectedDateDateTimePicker.Value
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Saves the edit panel. If either combo box is empty, nothing happens and the panel stays
    ''' open. Otherwise it resolves the member and position IDs, then inserts or updates according
    ''' to AddNewOfficer and refills the grid.
    ''' </summary>
    Private Sub PicSaveEdit_Click(sender As Object, e As EventArgs) Handles PicSaveEdit.Click
        Try
            If PositionComboBox.Text <> "" And ID_NumberComboBox.Text <> "" Then
                TblOfficerLinkDataGridView.Enabled = True
                Cursor = Cursors.WaitCursor
                ' The panel and grid are reset before the writes, so they stay reset even if a
                ' write throws.
                EditOfficersPanel.Visible = False

                Dim OfficerPositionText As String = PositionComboBox.Text
                Dim OfficerElectedDate As Date = Elected_DateDateTimePicker.Value
                Dim OfficerIdNumber As String = ID_NumberComboBox.Text
                ' Only the update call uses OfficerCreditId; in add mode the value in the text box
                ' is ignored.
                Dim OfficerCreditId As String = OfficerCreditIDTextBox.Text
                ' Both lookups must run first because the insert and update read GlobalMemberId
                ' and GlobalPositionId. If a lookup finds no row, an empty string is passed as
                ' that ID.
                LookUpGlobalMemberIdNumber()
                LookUpGlobalOfficerListPositionID()

                If AddNewOfficer = True Then
                    OfficerCreditTableAdapter.InsertNewOfficerCredit(GlobalCustomerID, GlobalMemberId, GlobalPositionId, OfficerIdNumber, OfficerElectedDate, OfficerPositionText)         ''THIS INSERTS INTO SQL ********************************
                End If

                If AddNewOfficer = False Then
                    OfficerCreditTableAdapter.UpdateOfficerCredit(GlobalCustomerID, GlobalMemberId, GlobalPositionId, OfficerIdNumber, OfficerElectedDate, OfficerPositionText, OfficerCreditId, GlobalCustomerID)     ''THIS UPDATES SQL ********************************
                End If

                ' The grid is refreshed from the database after the write, and the same year
                ' filter is set again.
                OfficerCreditTableAdapter.Fill(DataDemonDataSet.OfficerCredit, GlobalCustomerID)
                OfficerCreditBindingSource.Filter = "[ElectedDate] >= '" & FromDate & "' AND [ElectedDate] <= '" & ToDate & "'"
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            ' Failures in the member lookup or in the write land here. The panel is hidden, and
            ' the grid was already re-enabled above.
            Try
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                EditOfficersPanel.Visible = False

            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Cancels the edit panel without saving; the Catch repeats the same steps so the grid is
    ''' re-enabled even if one step throws.
    ''' </summary>
    Private Sub PicExit_Click(sender As Object, e As EventArgs) Handles PicExit.Click
        Try
            EditOfficersPanel.Visible = False
            TblOfficerLinkDataGridView.Enabled = True
            Me.Cursor = Cursors.Default

        Catch
            EditOfficersPanel.Visible = False
            TblOfficerLinkDataGridView.Enabled = True
            Me.Cursor = Cursors.Default

        End Try
    End Sub
    ''' <summary>
    ''' Finds the MemberID for the ID number typed or chosen in ID_NumberComboBox, limited to the
    ''' current customer. When several rows match, the last one read wins, and no match leaves the
    ''' empty string. It has no Try of its own, so errors reach the caller's handler.
    ''' </summary>
    Private Sub LookUpGlobalMemberIdNumber()
        GlobalMemberId = ""
        Using ConnecOfficerCreditInfo As New MySqlConnection(MysqlDatabaseConnectionString)
            ConnecOfficerCreditInfo.Open()
            Dim cmdtext As String = "SELECT MemberID FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND IDnumber = @IDNumber"
            Using ComGetMemberInfo As New MySqlCommand(cmdtext, ConnecOfficerCreditInfo)
                ComGetMemberInfo.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ComGetMemberInfo.Parameters.AddWithValue("@IDNumber", ID_NumberComboBox.Text)
                ' CloseConnection makes closing the reader also close the connection.
                Dim DrGetmemberInfo As MySqlDataReader = ComGetMemberInfo.ExecuteReader(CommandBehavior.CloseConnection)
                If DrGetmemberInfo.HasRows Then
                    While DrGetmemberInfo.Read
                        GlobalMemberId = DrGetmemberInfo("MemberID").ToString
                    End While
                End If
                DrGetmemberInfo.Close()
                ConnecOfficerCreditInfo.Close()
                ComGetMemberInfo.Dispose()
                ConnecOfficerCreditInfo.Dispose()
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Resolves the position text to its PositionID for the customer, and the last matching row
    ''' wins. Errors are shown here and not rethrown, so a save continues with GlobalPositionId
    ''' empty.
    ''' </summary>
    Private Sub LookUpGlobalOfficerListPositionID()
        Try
            Dim sqlPosition As String = PositionComboBox.Text
            GlobalPositionId = ""
            Using ConnecPositionId As New MySqlConnection(MysqlDatabaseConnectionString)
                ConnecPositionId.Open()
                Dim cmdtext As String = "SELECT PositionID FROM OfficerList WHERE Customers_CustomerID = @CustomerID AND Position = @Position"
                Using ComGetMemberPosition As New MySqlCommand(cmdtext, ConnecPositionId)
                    ComGetMemberPosition.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                    ComGetMemberPosition.Parameters.AddWithValue("@Position", sqlPosition)
                    Dim DrGetPositionId As MySqlDataReader = ComGetMemberPosition.ExecuteReader(CommandBehavior.CloseConnection)
                    If DrGetPositionId.HasRows Then
                        While DrGetPositionId.Read
                            GlobalPositionId = DrGetPositionId("PositionID").ToString
                        End While
                    End If
                    DrGetPositionId.Close()
                    ConnecPositionId.Close()
                    ComGetMemberPosition.Dispose()
                    ConnecPositionId.Dispose()
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up officer position ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes nothing itself: it closes the edit panel, refills from the database, reapplies the
    ''' year filter and beeps to confirm.
    ''' </summary>
    Private Sub PicSave_Click(sender As Object, e As EventArgs) Handles PicSave.Click
        Try
            If OfficersButtonEdit = True Then
                TblOfficerLinkDataGridView.Enabled = True
                EditOfficersPanel.Visible = False
                Me.Cursor = Cursors.WaitCursor
                OfficerCreditTableAdapter.Fill(DataDemonDataSet.OfficerCredit, GlobalCustomerID)
                OfficerCreditBindingSource.Filter = "[ElectedDate] >= '" & FromDate & "' AND [ElectedDate] <= '" & ToDate & "'"
                Me.Cursor = Cursors.Default
                Beep()
            End If
        Catch ex As Exception
            Try
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Opens the report viewer as a modal dialog; the catch resets the cursor and shows the error.
    ''' </summary>
    Private Sub PicPrint_Click(sender As Object, e As EventArgs) Handles PicPrint.Click
        Try
            frmOfficerReportViewer.ShowDialog()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Print Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Steps the shown year back by one. Example: starting at the current year Y, one click sets
    ''' IncDecYear to -1, SelectedYear to Y-1 and the filter to 1/1/(Y-1) through 12/31/(Y-1). No
    ''' refill happens, because the table already holds every year for the customer.
    ''' </summary>
    Private Sub PreviousYearButton_Click(sender As Object, e As EventArgs) Handles PreviousYearButton.Click
        Try
            EditOfficersPanel.Visible = False
            IncDecYear -= 1
            ' Computed from CurrentDate rather than SelectedDate, so clicks in either direction
            ' add up only through IncDecYear.
            SelectedDate = CurrentDate.AddYears(IncDecYear)
            SelectedYear = SelectedDate.ToString("yyyy")
            FromDate = ("1/1/" + SelectedYear)
            ToDate = ("12/31/" + SelectedYear)
            lblOfficerYear.Text = SelectedYear
            OfficerCreditBindingSource.Filter = "[ElectedDate] >= '" & FromDate & "' AND [ElectedDate] <= '" & ToDate & "'"
            ShowHideCopyButton()

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors PreviousYearButton_Click with IncDecYear raised by one; the panel is hidden so an
    ''' open edit does not carry into another year.
    ''' </summary>
    Private Sub NextYearButton_Click(sender As Object, e As EventArgs) Handles NextYearButton.Click
        Try
            EditOfficersPanel.Visible = False
            IncDecYear += 1
            SelectedDate = CurrentDate.AddYears(IncDecYear)
            SelectedYear = SelectedDate.ToString("yyyy")
            FromDate = ("1/1/" + SelectedYear)
            ToDate = ("12/31/" + SelectedYear)
            lblOfficerYear.Text = SelectedYear
            OfficerCreditBindingSource.Filter = "[ElectedDate] >= '" & FromDate & "' AND [ElectedDate] <= '" & ToDate & "'"
            ShowHideCopyButton()

        Catch
        End Try
    End Sub

    Private Sub PicEditOfficerList_Click(sender As Object, e As EventArgs) Handles PicEditOfficerList.Click
        frmOfficerList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Refills PositionComboBox with the customer's positions in alphabetical order; the items are
    ''' cleared first so repeated calls do not add duplicates.
    ''' </summary>
    Public Sub LoadOfficerList()
        Try
            PositionComboBox.Items.Clear()
            Dim ConnecFillPositionCombo As New MySqlConnection(MysqlDatabaseConnectionString)
            ConnecFillPositionCombo.Open()
            Dim cmdtext As String = "SELECT Position FROM OfficerList WHERE Customers_CustomerID = @CustomerID ORDER BY Position"
            Dim ComFillPositionCombo As New MySqlCommand(cmdtext, ConnecFillPositionCombo)
            ComFillPositionCombo.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim DrFillPositionCombo As MySqlDataReader = ComFillPositionCombo.ExecuteReader(CommandBehavior.CloseConnection)
            If DrFillPositionCombo.HasRows Then
                While DrFillPositionCombo.Read
                    PositionComboBox.Items.Add(DrFillPositionCombo("Position").ToString)
                End While
            End If
            DrFillPositionCombo.Close()
            ConnecFillPositionCombo.Close()
            ComFillPositionCombo.Dispose()
            ConnecFillPositionCombo.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Officer Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a two-column table of ID number and formatted name for members whose status is
    ''' ACTIVE, INACTIVE, PROBATIONARY or SOCIAL, sorted by last name then first name, and binds it
    ''' to ID_NumberComboBox.
    ''' </summary>
    Public Sub LoadMembers()
        Try

            Dim Officerdt As New DataTable

            Officerdt.Columns.Add("ID", GetType(String))
            Officerdt.Columns.Add("MemberName", GetType(String))

            Dim MemberID As String = Nothing
            Dim MemberName As String = Nothing
            Dim MemberLast As String = Nothing
            Dim MemberFirst As String = Nothing
            Dim MemberMI As String = Nothing
            Dim MemberSuf As String = Nothing

            Dim ConnecFillMemberIDCombo As New MySqlConnection(MysqlDatabaseConnectionString)
            ConnecFillMemberIDCombo.Open()
            Dim cmdtext As String = "SELECT IDNumber, LastName, FirstName, MI, Suffix FROM MemberInformation WHERE Customers_CustomerID = @CustomerID AND  (Status = 'ACTIVE' OR Status = 'INACTIVE' OR Status = 'PROBATIONARY' OR Status = 'SOCIAL') ORDER BY LastName, FirstName"
            Dim ComFillMemberIDCombo As New MySqlCommand(cmdtext, ConnecFillMemberIDCombo)
            ComFillMemberIDCombo.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim DrFillMemberIDCombo As MySqlDataReader = ComFillMemberIDCombo.ExecuteReader(CommandBehavior.CloseConnection)
            If DrFillMemberIDCombo.HasRows Then
                While DrFillMemberIDCombo.Read
                    MemberID = DrFillMemberIDCombo("IDNumber").ToString
                    MemberLast = DrFillMemberIDCombo("LastName").ToString
                    MemberFirst = DrFillMemberIDCombo("FirstName").ToString
                    MemberMI = DrFillMemberIDCombo("MI").ToString
                    MemberSuf = DrFillMemberIDCombo("Suffix").ToString
                    ' Example: last name L and first name F with blank MI and suffix gives "L, F"
                    ' followed by two runs of three spaces, because empty parts keep their
                    ' separators.
                    MemberName = MemberLast + ", " + MemberFirst + "   " + MemberMI + "   " + MemberSuf
                    Officerdt.Rows.Add(New Object() {MemberID, MemberName})
                End While
            End If

            DrFillMemberIDCombo.Close()
            ConnecFillMemberIDCombo.Close()
            ComFillMemberIDCombo.Dispose()
            ConnecFillMemberIDCombo.Dispose()

            ' With ID as the display member, the combo box text is the ID number, which is what
            ' the member lookup and the edit copy work with.
            ID_NumberComboBox.DataSource = Officerdt
            ID_NumberComboBox.DisplayMember = "ID"
            ID_NumberComboBox.ValueMember = "MemberName"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Draws each ID_NumberComboBox item as two columns: the ID in the first 50 pixels, a black
    ''' line at x 50, and the member name in a 200-pixel box. When there is no item, e.Index is -1,
    ''' the Items lookup throws, and the empty Catch skips drawing.
    ''' </summary>
    Private Sub OfficeInChargeComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles ID_NumberComboBox.DrawItem
        Try
            e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
            e.DrawBackground()
            Dim drv As DataRowView = DirectCast(ID_NumberComboBox.Items(e.Index), DataRowView)
            Dim Id As String = drv("ID").ToString()
            Dim Name As String = drv("MemberName").ToString()
            Dim ColumnBounds As Rectangle = e.Bounds
            ColumnBounds.Width = 50
            Using b As SolidBrush = New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(Id, e.Font, b, ColumnBounds)
            End Using
            ' Draw separator
            Using p As Pen = New Pen(Color.Black)
                e.Graphics.DrawLine(p, ColumnBounds.Right, 0, ColumnBounds.Right, ColumnBounds.Bottom)
            End Using
            ' Draw remaining columns 
            Dim RemainingColumns As Rectangle = e.Bounds
            ' The name column's X is set to the first column's width, 50, as an absolute position
            ' rather than an offset from e.Bounds.X.
            RemainingColumns.X = ColumnBounds.Width
            RemainingColumns.Width = 200
            Using b As SolidBrush = New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(Name, e.Font, b, RemainingColumns)
            End Using
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, copies every officer credit elected in the year before SelectedYear into
    ''' SelectedYear with one INSERT...SELECT, then refills the grid and hides the button. Because
    ''' the button is shown only for an empty year, this path does not copy the same year in twice.
    ''' </summary>
    Private Sub CpoyPreviousYearButton_Click(sender As Object, e As EventArgs) Handles CopyPreviousYearButton.Click
        Try
            EditOfficersPanel.Visible = False
            Dim Response As Int32 = CInt(MessageBox.Show("Are you sure you want to copy all the officers from last year?", "COPY", MessageBoxButtons.YesNo, MessageBoxIcon.Question))
            If Response = vbYes Then
                Cursor = Cursors.WaitCursor
                ' The year text is converted to Double, reduced by one and stored back as text for
                ' the @LastYear parameter.
                Dim LastYear As String = CType(SelectedYear, Double) - 1

                Using Conn As New MySqlConnection(MysqlDatabaseConnectionString)
                    Dim CmdText As String
                    Dim Cmd As MySqlCommand
                    Conn.Open()
                    ' DATE_ADD shifts each copied ElectedDate forward by one year, so the new rows
                    ' fall inside the selected year's filter range.
                    CmdText = "INSERT INTO OfficerCredit (Customers_CustomerID, MemberInformation_MemberID, OfficerList_PositionID, IDNumber, Position, ElectedDate)
                       SELECT Customers_CustomerID, MemberInformation_MemberID, OfficerList_PositionID, IDNumber, Position, DATE_ADD(ElectedDate, INTERVAL 1 YEAR) AS Expr1
                       FROM OfficerCredit
                       WHERE (YEAR(ElectedDate)= @LastYear) AND (Customers_CustomerID = @CustomerID)"
                    Cmd = New MySqlCommand(CmdText, Conn)
                    Using Cmd
                        ' @LastYear is compared with YEAR(ElectedDate), and @CustomerID keeps both
                        ' the read and the insert within one customer's rows.
                        Cmd.Parameters.AddWithValue("@LastYear", LastYear)
                        Cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                        Cmd.ExecuteNonQuery()
                        Conn.Close()
                        Conn.Dispose()
                    End Using
                End Using

                OfficerCreditTableAdapter.Fill(DataDemonDataSet.OfficerCredit, GlobalCustomerID)
                OfficerCreditBindingSource.Filter = "[ElectedDate] >= '" & FromDate & "' AND [ElectedDate] <= '" & ToDate & "'"
                CopyPreviousYearButton.Visible = False
                Me.Cursor = Cursors.Default
                Beep()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Officer Copy Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Any key press closes the drop-down list, so typing a position is not hidden by the open
    ''' list.
    ''' </summary>
    Private Sub PositionComboBox_keydown(sender As Object, e As EventArgs) Handles PositionComboBox.KeyDown
        PositionComboBox.DroppedDown = False
    End Sub
    ''' <summary>
    ''' Handling DataError stops the grid from showing its default error dialog. The pending edit on
    ''' the binding source is cancelled and the grid re-enabled.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles TblOfficerLinkDataGridView.DataError
        Try
            TblOfficerLinkDataGridView.Enabled = True
            OfficerCreditBindingSource.CancelEdit()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Hover highlight: the entered toolbar button gets a single border and the other three are
    ''' cleared, so at most one of the four shows a border.
    ''' </summary>
    Private Sub PicSave_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSave.MouseEnter
        Try
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDElete_Mouse_Enter(sender As Object, e As EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicPrint_Mouse_Enter(sender As Object, e As EventArgs) Handles PicPrint.MouseEnter
        Try
            PicPrint.BorderStyle = BorderStyle.FixedSingle
            PicDelete.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Leaving any toolbar button clears the borders of all four buttons.
    ''' </summary>
    Private Sub PicSave_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSave.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAdd_Mouse_Leave(sender As Object, e As EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDelete_Mouse_Leave(sender As Object, e As EventArgs) Handles PicDelete.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicPrint_Mouse_Leave(sender As Object, e As EventArgs) Handles PicPrint.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The edit panel's save button is highlighted on its own, separately from the four toolbar
    ''' buttons.
    ''' </summary>
    Private Sub PicSaveEdit_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSaveEdit.MouseEnter
        PicSaveEdit.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub PicSaveEdit_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSaveEdit.MouseLeave
        PicSaveEdit.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Disposes the form once it has closed, which releases its controls and components.
    ''' </summary>
    Private Sub frm_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub lblOfficerYear_Click(sender As Object, e As EventArgs) Handles lblOfficerYear.Click

    End Sub
End Class
