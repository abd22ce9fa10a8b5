'The town / zip code and mutual aid list editors, opened from the NERIS incident screen's pictures as the program does.
Public Class ListEditorTests
    Implements IDisposable

    Private ReadOnly watcher As New DialogWatcher() With {.Answer = DialogResult.Yes}

    Public Sub Dispose() Implements IDisposable.Dispose
        watcher.Dispose()
    End Sub

    'The screen's picture opens the editor and disables the screen; a row typed in there after Add is saved, and
    'when the editor closes the screen is enabled with the reloaded list.
    Private Shared Sub AddThroughEditor(form As Data_Demon.frmNERIS_Incidents, handler As String, editor As Form, ParamArray cells() As String)
        NerisIncidentTests.Click(form, handler)
        Assert.True(editor.Visible)
        Assert.False(form.Enabled)
        MembersTests.AddToList(editor, cells)
        editor.Close()
        Assert.True(form.Enabled)
    End Sub

    'The first town of a department.
    <Fact>
    Public Sub ATownWithItsZipCodeIsAddedFromTheIncidentScreen()
        Dim customer = Db.NewCustomer()
        Dim form = NerisIncidentTests.OpenIncidents(customer)
        Try
            AddThroughEditor(form, "PicEditTownList_Click", Data_Demon.My.MyProject.Forms.frmCity_ZipCodeList, "City", "Lakeville", "State", "NY", "ZipCode", "14480")
            Assert.Equal("Lakeville NY 14480", Db.Scalar("SELECT GROUP_CONCAT(CONCAT_WS(' ', City, State, ZipCode)) FROM City_ZipCodeList WHERE Customers_CustomerID = @p0", customer))
            Assert.Contains("Lakeville", form.CityComboBox.Items.Cast(Of Object).Select(Function(i) CStr(i)))
            Assert.Contains("14480", form.ZipCodeComboBox.Items.Cast(Of Object).Select(Function(i) CStr(i)))
            Assert.Contains("NY", form.StateComboBox.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    'A mutual aid department beside the one the list holds, which stays as it was.
    <Fact>
    Public Sub AMutualAidDepartmentIsAddedFromTheIncidentScreen()
        Dim customer = Db.NewCustomer()
        Db.Exec("INSERT INTO MutualAidList (Customers_CustomerID, FDIDNumber, Department) VALUES (@p0, '11111', 'Avon Fire')", customer)
        Dim form = NerisIncidentTests.OpenIncidents(customer)
        Try
            AddThroughEditor(form, "PicEditMutualAidDepartmentList_Click", Data_Demon.My.MyProject.Forms.frmMutualAidList, "FDIDNumber", "54321", "Department", "Lakeville Fire")
            Assert.Equal("11111 Avon Fire|54321 Lakeville Fire", Db.Scalar("SELECT GROUP_CONCAT(CONCAT_WS(' ', FDIDNumber, Department) ORDER BY FDIDNumber SEPARATOR '|') FROM MutualAidList WHERE Customers_CustomerID = @p0", customer))
            Assert.Contains("Lakeville Fire", form.MutualAidCheckedListBox.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub
End Class
