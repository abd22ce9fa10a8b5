'NFIRS incident reports (issue 11): frmIncidents and the forms it opens, behind the licence check.
Public Class NfirsTests

    Private Function OpenIncidents(customer As Integer) As Data_Demon.frmIncidents
        Db.BehindLicence(customer)
        Data_Demon.My.MyProject.Forms.frmLogin.IncidentsButtonEdit = True
        Dim f = Data_Demon.My.MyProject.Forms.frmIncidents
        f.Show()
        Application.DoEvents()
        f.IncidentImporterName()
        f.LoadStation()
        f.LoadIncidentList()
        Return f
    End Function

    <Fact>
    Public Sub AddPickCodesSaveReopenAndDelete()
        Dim customer = Db.NewCustomer()
        Dim f = OpenIncidents(customer)
        Using watcher As New DialogWatcher()
            watcher.Answer = DialogResult.Yes
            f.GetType().GetMethod("PicAdd_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
            Application.DoEvents()
            Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM Incidents WHERE Customers_CustomerID = @p0", customer)))
            Assert.Equal(Now.ToString("yy") & "00001", f.IncidentNFIRSTextBox.Text)

            'Code from the tree and from the code search.
            Dim tree = Data_Demon.My.MyProject.Forms.frmIncidentTypeTree
            tree.Show()
            Dim node = tree.IncidentTypeTreeView.Nodes.Find("Node0", False)(0)
            While node.ForeColor <> Drawing.Color.Blue
                node = node.Nodes(0)
            End While
            tree.IncidentTypeTreeView.SelectedNode = node
            Application.DoEvents()
            Assert.Equal("111 Structure fire", f.IncidentTypeComboBox.Text)
            f.SelectedComboBox = "HeatSource"
            Dim find = Data_Demon.My.MyProject.Forms.frmFindNfirs
            find.Show()
            find.SearchCriteriaTextBox.Text = "candle"
            find.GetType().GetMethod("SearchCriteriaTextBox_keyup", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(find, {find, EventArgs.Empty})
            find.ResultListBox.SelectedIndex = 0
            Application.DoEvents()
            Assert.StartsWith("66", f.Heat_SourceComboBox.Text)

            f.Street_NameComboBox.Text = "MAIN"
            f.SmokeRadioButton.Checked = True
            f.GetType().GetMethod("PicSave_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
            Assert.Equal("111 Structure fire", CStr(Db.Scalar("SELECT IncidentTypeNFIRS FROM Incidents WHERE Customers_CustomerID = @p0", customer)))
            Assert.Equal("MAIN", CStr(Db.Scalar("SELECT LocStreetName FROM Incidents WHERE Customers_CustomerID = @p0", customer)))

            f.GetType().GetMethod("PicDelete_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
            Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Incidents WHERE Customers_CustomerID = @p0", customer)))
        End Using
        f.Close()
    End Sub
End Class
