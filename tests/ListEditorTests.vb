'The town / zip code and mutual aid list editors, opened from the NERIS incident screen's pictures as the program does.
Public Class ListEditorTests
    Implements IDisposable

    Private ReadOnly watcher As New DialogWatcher() With {.Answer = DialogResult.Yes}

    Public Sub Dispose() Implements IDisposable.Dispose
        watcher.Dispose()
    End Sub

    'The screen's picture opens the editor and disables the screen; a row added there (the customer id set by the add,
    'pushed as leaving its box does) is saved when the editor closes, and the screen is enabled with the reloaded list.
    Private Shared Sub AddThroughEditor(form As Data_Demon.frmNERIS_Incidents, handler As String, editor As Form, source As String, values As Dictionary(Of String, String))
        NerisIncidentTests.Click(form, handler)
        Assert.True(editor.Visible)
        Assert.False(form.Enabled)
        NerisIncidentTests.Click(editor, "PicAdd_Click")
        Dim idBox = CType(editor.Controls.Find("Customers_CustomerIDTextBox", True)(0), TextBox)
        For Each b As Binding In idBox.DataBindings
            b.WriteValue()
        Next
        Dim bs = CType(editor.GetType().GetProperty(source, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(editor), BindingSource)
        For Each v In values
            CType(bs.Current, DataRowView)(v.Key) = v.Value
        Next
        editor.Close()
        Assert.True(form.Enabled)
    End Sub

    <Fact>
    Public Sub ATownWithItsZipCodeIsAddedFromTheIncidentScreen()
        Dim customer = Db.NewCustomer()
        Dim form = NerisIncidentTests.OpenIncidents(customer)
        Try
            AddThroughEditor(form, "PicEditTownList_Click", Data_Demon.My.MyProject.Forms.frmCity_ZipCodeList, "City_ZipCodeListBindingSource",
                             New Dictionary(Of String, String) From {{"City", "Lakeville"}, {"State", "NY"}, {"ZipCode", "14480"}})
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM City_ZipCodeList WHERE Customers_CustomerID = @p0 AND City = 'Lakeville' AND State = 'NY' AND ZipCode = '14480'", customer)))
            Assert.Contains("Lakeville", form.CityComboBox.Items.Cast(Of Object).Select(Function(i) CStr(i)))
            Assert.Contains("14480", form.ZipCodeComboBox.Items.Cast(Of Object).Select(Function(i) CStr(i)))
            Assert.Contains("NY", form.StateComboBox.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub

    <Fact>
    Public Sub AMutualAidDepartmentIsAddedFromTheIncidentScreen()
        Dim customer = Db.NewCustomer()
        Dim form = NerisIncidentTests.OpenIncidents(customer)
        Try
            AddThroughEditor(form, "PicEditMutualAidDepartmentList_Click", Data_Demon.My.MyProject.Forms.frmMutualAidList, "MutualAidListBindingSource",
                             New Dictionary(Of String, String) From {{"FDIDNumber", "54321"}, {"Department", "Lakeville Fire"}})
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM MutualAidList WHERE Customers_CustomerID = @p0 AND FDIDNumber = '54321' AND Department = 'Lakeville Fire'", customer)))
            Assert.Contains("Lakeville Fire", form.MutualAidCheckedListBox.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        Finally
            form.Close()
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Try
    End Sub
End Class
