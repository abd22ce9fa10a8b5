' Edits one mask fit test record for the member selected on frmMembers, or creates a new one,
' through a typed dataset and table adapters. On load it either fills the single existing record
' by customer, member and fit test ID, or adds a new row prefilled with the member and customer
' IDs. It then fills four drop-down lists from per-customer lookup tables with direct MySQL
' readers. Saving writes the changes, refreshes the fit test data on frmMembers and closes the
' form. Closing cancels any uncommitted edit and re-enables frmMembers, which stays disabled while
' this form is open.
Imports MySql.Data.MySqlClient

Public Class frmEditMaskFitTest

    ''' <summary>
    ''' These three initializers run once, when this form instance is created, so they hold the
    ''' login and member selection as they were at that moment.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalMemberId As String = frmMembers.GlobalMemberID

    Private Sub frmEditMaskFitTest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)
        Try
            ' The member form stays disabled until this form saves or closes, so the user cannot
            ' pick another member while this record is being edited.
            frmMembers.Enabled = False

            If frmMembers.AddNewMaskFitTest = False Then
                ' CInt throws on non-numeric text; the empty Catch below then swallows it, and
                ' because the list loads share this Try, they are skipped as well.
                Me.MaskFitTestTableAdapter.FillByMaskFitTestID(Me.DataDemonDataSet.MaskFitTest, CInt(GlobalCustomerID), CInt(GlobalMemberId), CInt(frmMembers.MaskFitTestIDTextBox.Text))
            Else
                ' Removing any filter keeps the row added next from being hidden; AddNew makes
                ' that row current, so the bound text boxes below write the IDs into it.
                MaskFitTestBindingSource.RemoveFilter()
                MaskFitTestBindingSource.AddNew()

                MemberInformation_MemberIDTextBox.Text = GlobalMemberId
                Customers_CustomerIDTextBox.Text = GlobalCustomerID

                MaskManufactureComboBox.Text = ""
                MaskModelComboBox.Text = ""
                MaskSizeComboBox.Text = ""
                TestResultComboBox.Text = ""
                TestPerformedByComboBox.Text = ""
                CommentsTextBox.Text = ""

                ' A DateTimePicker raises ValueChanged only when its value actually changes, so
                ' stepping to yesterday and back to today forces the binding to store today's date
                ' even if the picker already showed it.
                FitTestDateTimePicker.Value = Today.Date.AddDays(-1)
                FitTestDateTimePicker.Value = Today.Date
            End If

            ' Each list load opens and closes its own connection, and reports its own errors in a
            ' message box.
            LoadFormData_ManufactureList()
            LoadFormData_ModelList()
            LoadFormData_SizeList()
            LoadFormData_ApprovedByList()
        Catch
        End Try
    End Sub

    Private Sub frmEditFitTest_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Try
            ' This discards uncommitted edits when the user closes without saving; after a
            ' successful save EndEdit has already committed the row, so there is nothing left to
            ' cancel.
            MaskFitTestBindingSource.CancelEdit()
        Catch
        End Try

        Try
            frmMembers.Show()
            frmMembers.Enabled = True
            ' Disposing releases this instance, so any later opening needs a new one, whose field
            ' initializers read the IDs again.
            Me.Dispose()
        Catch
        End Try
    End Sub

    Private Sub PicSaveFitTest_Click(sender As Object, e As EventArgs) Handles PicSaveFitTest.Click
        Try
            ' The order matters: Validate pushes the focused control's value into the binding,
            ' EndEdit commits the row to the table, and only then can UpdateAll see it as added or
            ' modified and write it.
            Me.Validate()
            Me.MaskFitTestBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            ' The member form's fit test table is refilled only after the write, so its list and
            ' last fit test value include the saved row.
            frmMembers.MaskFitTestTableAdapter.FillBySelectedMember(frmMembers.DataDemonDataSet.MaskFitTest, CInt(GlobalCustomerID), CInt(GlobalMemberId))
            frmMembers.DatabaseConnection_LastMaskFitTest()

            Beep()
        Catch ex As Exception
            ' Any failure from validation through the refresh ends here; if the refresh fails
            ' after UpdateAll, the database already holds the changes.
            MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Runs only after a successful save; on an error the dialog stays open with the entered
        ' values kept.
        Try
            frmMembers.Show()
            frmMembers.Enabled = True
            ' Closing raises FormClosed, whose handler shows and enables frmMembers again and
            ' disposes this form.
            Me.Close()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads this customer's manufacturer names into the drop-down in alphabetical order; with no
    ''' matching rows the list stays empty.
    ''' </summary>
    Sub LoadFormData_ManufactureList()
        Dim ManufacturerListConnection As MySqlConnection = Nothing
        Dim ManufacturerListDatabaseCommand As MySqlCommand = Nothing
        Try
            MaskManufactureComboBox.Items.Clear()
            ManufacturerListConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ManufacturerListConnection.Open()
            Dim ManufacturerListCommand As String = "SELECT Manufacturer FROM ManufacturerList WHERE Customers_CustomerID = @CustomerID ORDER BY Manufacturer"
            ManufacturerListDatabaseCommand = New MySqlCommand(ManufacturerListCommand, ManufacturerListConnection)
            ManufacturerListDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            ' CloseConnection makes closing the reader also close the connection, so the explicit
            ' Close calls after it have nothing left to do.
            Dim ManufacturerListReader As MySqlDataReader = ManufacturerListDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If ManufacturerListReader.HasRows = True Then
                While ManufacturerListReader.Read()
                    MaskManufactureComboBox.Items.Add(ManufacturerListReader.Item("Manufacturer").ToString())
                End While
            End If
            ManufacturerListReader.Close()
            ManufacturerListConnection.Close()
            ManufacturerListDatabaseCommand.Dispose()
            ManufacturerListConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Manufacturers", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Dispose may be called more than once, so repeating it here is harmless, and it still
            ' releases the command and connection when an exception skipped the cleanup above.
            If ManufacturerListDatabaseCommand IsNot Nothing Then ManufacturerListDatabaseCommand.Dispose()
            If ManufacturerListConnection IsNot Nothing Then ManufacturerListConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the manufacturer list, here reading ModelList into the model drop-down.
    ''' </summary>
    Sub LoadFormData_ModelList()
        Dim ModelListConnection As MySqlConnection = Nothing
        Dim ModelListDatabaseCommand As MySqlCommand = Nothing
        Try
            MaskModelComboBox.Items.Clear()
            ModelListConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ModelListConnection.Open()
            Dim ModelListCommand As String = "SELECT Model FROM ModelList WHERE Customers_CustomerID = @CustomerID ORDER BY Model"
            ModelListDatabaseCommand = New MySqlCommand(ModelListCommand, ModelListConnection)
            ModelListDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim ModelListReader As MySqlDataReader = ModelListDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If ModelListReader.HasRows = True Then
                While ModelListReader.Read()
                    MaskModelComboBox.Items.Add(ModelListReader.Item("Model").ToString())
                End While
            End If
            ModelListReader.Close()
            ModelListConnection.Close()
            ModelListDatabaseCommand.Dispose()
            ModelListConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Model", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If ModelListDatabaseCommand IsNot Nothing Then ModelListDatabaseCommand.Dispose()
            If ModelListConnection IsNot Nothing Then ModelListConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern again, reading SizeList into the size drop-down.
    ''' </summary>
    Sub LoadFormData_SizeList()
        Dim SizeListConnection As MySqlConnection = Nothing
        Dim SizeListDatabaseCommand As MySqlCommand = Nothing
        Try
            MaskSizeComboBox.Items.Clear()
            SizeListConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            SizeListConnection.Open()
            Dim SizeListCommand As String = "SELECT Size FROM SizeList WHERE Customers_CustomerID = @CustomerID ORDER BY Size"
            SizeListDatabaseCommand = New MySqlCommand(SizeListCommand, SizeListConnection)
            SizeListDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim SizeListReader As MySqlDataReader = SizeListDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If SizeListReader.HasRows = True Then
                While SizeListReader.Read()
                    MaskSizeComboBox.Items.Add(SizeListReader.Item("Size").ToString())
                End While
            End If
            SizeListReader.Close()
            SizeListConnection.Close()
            SizeListDatabaseCommand.Dispose()
            SizeListConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Size", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If SizeListDatabaseCommand IsNot Nothing Then SizeListDatabaseCommand.Dispose()
            If SizeListConnection IsNot Nothing Then SizeListConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the tested-by drop-down from the ApprovedBy column of ApprovedByList, following the
    ''' same connection and cleanup pattern as the other lists.
    ''' </summary>
    Sub LoadFormData_ApprovedByList()
        Dim ApprovedByListConnection As MySqlConnection = Nothing
        Dim ApprovedByListDatabaseCommand As MySqlCommand = Nothing
        Try
            TestPerformedByComboBox.Items.Clear()
            ApprovedByListConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ApprovedByListConnection.Open()
            Dim ApprovedByListCommand As String = "SELECT ApprovedBy FROM ApprovedByList WHERE Customers_CustomerID = @CustomerID ORDER BY ApprovedBy"
            ApprovedByListDatabaseCommand = New MySqlCommand(ApprovedByListCommand, ApprovedByListConnection)
            ApprovedByListDatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim ApprovedByListReader As MySqlDataReader = ApprovedByListDatabaseCommand.ExecuteReader(CommandBehavior.CloseConnection)
            If ApprovedByListReader.HasRows = True Then
                While ApprovedByListReader.Read()
                    TestPerformedByComboBox.Items.Add(ApprovedByListReader.Item("ApprovedBy").ToString())
                End While
            End If
            ApprovedByListReader.Close()
            ApprovedByListConnection.Close()
            ApprovedByListDatabaseCommand.Dispose()
            ApprovedByListConnection.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Approved By", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If ApprovedByListDatabaseCommand IsNot Nothing Then ApprovedByListDatabaseCommand.Dispose()
            If ApprovedByListConnection IsNot Nothing Then ApprovedByListConnection.Dispose()
        End Try
    End Sub

    Private Sub PicEditManufactureList_Click(sender As Object, e As EventArgs) Handles PicEditManufactureList.Click
        ' ShowDialog blocks this form until the list editor closes.
        frmManufactureList.ShowDialog()
    End Sub

    Private Sub PicEditModelList_Click(sender As Object, e As EventArgs) Handles PicEditModelList.Click
        frmModelList.ShowDialog()
    End Sub

    Private Sub PicEditSizeList_Click(sender As Object, e As EventArgs) Handles PicEditSizeList.Click
        frmSizeList.ShowDialog()
    End Sub

    Private Sub PicEditApprovedByList_Click(sender As Object, e As EventArgs) Handles PicEditApprovedByList.Click
        frmApprovedByList.ShowDialog()
    End Sub

    Private Sub PicSaveFitTest_Mouse_Enter(sender As Object, e As EventArgs) Handles PicSaveFitTest.MouseEnter
        Try
            ' The border appears only while the pointer is over the save image, as a hover cue;
            ' the leave handler below removes it.
            PicSaveFitTest.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    Private Sub PicSaveFitTest_Mouse_Leave(sender As Object, e As EventArgs) Handles PicSaveFitTest.MouseLeave
        Try
            PicSaveFitTest.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub


End Class
