Imports System.IO
Imports Microsoft.Data.Sqlite

'An Access file as the program's OLE DB stand-in (stubs/OleDb.vb) opens it: a SQLite database made by the statements.
Public Module AccessFile
    ''' <summary>
    ''' Builds a fresh SQLite file from the given statements. The folder is created if absent, and
    ''' any earlier file is deleted (File.Delete raises nothing when the file is missing), so a
    ''' rerun with the same path starts empty. Pooling=False makes disposing the connection close
    ''' the file, so the program and the next Write can open or delete it.
    ''' </summary>
    Public Sub Write(file As String, ParamArray statements() As String)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.Delete(file)
        Using conn As New SqliteConnection("Data Source=" & file & ";Pooling=False")
            conn.Open()
            For Each statement In statements
                Using cmd As New SqliteCommand(statement, conn)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Public Function Scalar(file As String, sql As String) As Object
        ' Uses the same unpooled connection and returns the first column of the first row, so a
        ' test can read the log back after the program has changed it.
        Using conn As New SqliteConnection("Data Source=" & file & ";Pooling=False"), cmd As New SqliteCommand(sql, conn)
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Module

'The ADI importer, opened by the incident screen's importer button for a customer whose ImporterName
'holds "ADI": it reads the dispatch centre's ADI log, an Access file, picked in its Setup tab.
Public Class AdiImporterTests

    <Fact>
    Public Sub TestConnectionListsTheLogAndImportMakesTheNewClosedIncidentANerisIncident()
        ' The path is fixed, so each run replaces the previous run's file through Write.
        Dim log = Path.Combine(Path.GetTempPath(), "adilog21.mdb")
        ' Two closed incidents: F24-0007 not yet processed (ProcessedByNFIRS 0) and F24-0006
        ' already processed (1). Date and time are in separate columns, with the times on
        ' 1899-12-30, the zero date of OLE Automation dates, so the import must join them. For
        ' example, 2024-06-08 with 09:15 gives the 2024-06-08 09:15 checked at the end.
        AccessFile.Write(log,
            "CREATE TABLE tblIncidents (Incident TEXT, IncidentNFIRS TEXT, IncidentSeries TEXT, XmissionType TEXT, ProcessedByNFIRS YESNO, FinalTypeText TEXT, " &
            "LocNumberPost TEXT, LocPrefix TEXT, LocStreetName TEXT, LocStreetType TEXT, LocSuffix TEXT, LocApt TEXT, Municipality TEXT, CountyFormat TEXT, " &
            "Latitude TEXT, Longitude TEXT, DispatchDate DATETIME, DispatchTime DATETIME, CloseDate DATETIME, CloseTime DATETIME)",
            "INSERT INTO tblIncidents VALUES ('F24-0007', '2400007', 'F', 'Closed', 0, 'STRUCTURE FIRE', '123', '', 'MAIN', 'ST', '', '', 'TULLY_V', '1', '42.79', '-76.11', '2024-06-08 00:00:00', '1899-12-30 09:15:00', '2024-06-08 00:00:00', '1899-12-30 10:05:00')",
            "INSERT INTO tblIncidents VALUES ('F24-0006', '2400006', 'F', 'Closed', 1, 'CAR FIRE', '9', '', 'ELM', 'ST', '', '', 'TULLY_V', '1', '', '', '2024-06-07 00:00:00', '1899-12-30 20:00:00', '2024-06-07 00:00:00', '1899-12-30 20:40:00')",
            "CREATE TABLE tblXmissionText (Incident TEXT, CompleteText TEXT)",
            "INSERT INTO tblXmissionText VALUES ('F24-0007', 'E1 ON SCENE 09:22')",
            "CREATE TABLE tblUnitTimes (Incident TEXT, Unit TEXT, Dispatch DATETIME, Respond DATETIME, OnScene DATETIME, Available DATETIME)")
        Dim customer = Db.NewCustomer()
        ' With ADI as its importer name, the customer's incident screen shows the importer button
        ' checked below.
        Db.Exec("UPDATE Customers SET ImporterName = 'ADI' WHERE CustomerID = @p0", customer)
        Using watcher As New DialogWatcher()
            Dim incidents = NerisIncidentTests.OpenIncidents(customer)
            Try
                Assert.True(incidents.PicIncidentImporter1.Visible)
                NerisIncidentTests.Click(incidents, "PicIncidentImporter1_Click")
                Dim adi = Application.OpenForms.OfType(Of Data_Demon.frmIncidentImporter_ADI)().Single()
                Try
                    adi.TabControl1.SelectedTab = adi.TabPage2
                    ' When the file dialog appears, the watcher's hook picks the log in it, so
                    ' Browse sets the path without a user.
                    watcher.OnShown("DialogForm") = Sub(d) DialogWatcher.PickFile(adi.OpenFileDialog, log)
                    StationUi.Click(adi.BrowseADIButton)
                    StationUi.Click(adi.TestConnectionButton)
                    Assert.Contains("Connection Test: ADI Connection Successful", watcher.Seen)
                    ' The test connection lists both incidents, processed or not, as IncidentNFIRS
                    ' and FinalTypeText in table order; the grid's blank new row is left out.
                    Assert.Equal({"2400007|STRUCTURE FIRE", "2400006|CAR FIRE"}, adi.ImportIncidentDataGridView.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value))

                    adi.TabControl1.SelectedTab = adi.TabPage1
                    ' The import reads the log path from this box on the first tab.
                    adi.AdiPathTextBox.Text = log
                    StationUi.Click(adi.ImportButton)
                    Assert.Contains("Incident Import Complete", adi.LogListBox.Items.Cast(Of Object).Select(Function(o) o.ToString()))
                Finally
                    adi.Close()
                End Try
            Finally
                incidents.Close()
            End Try
            ' Once both forms have closed, no message box seen during the whole run may contain
            ' "Error".
            Assert.Empty(watcher.Seen.Where(Function(m) m.Contains("Error")))
        End Using
        ' Only F24-0007 becomes a NERIS incident for the customer. Its Incident is the local
        ' number and IncidentNFIRS the internal id. Dispatch and close are each joined from their
        ' date and time columns, FinalTypeText is the nature, and its transmission text is the
        ' close report. MySQL's CONCAT_WS and DATE_FORMAT put all of this into one string.
        Assert.Equal("F24-0007|2400007|2024-06-08 09:15|2024-06-08 10:05|STRUCTURE FIRE|E1 ON SCENE 09:22",
                     CStr(Db.Scalar("SELECT CONCAT_WS('|', LocalIncidentNumber, incident_internal_id, DATE_FORMAT(DispatchDate, '%Y-%m-%d %H:%i'), DATE_FORMAT(close_date_time, '%Y-%m-%d %H:%i'), Nature, IncidentCloseReport) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0", customer)))
        ' The sum was 0 + 1 before the import and is 1 + 1 = 2 after, so the imported incident is
        ' now flagged as processed. SQLite returns the sum of integers as a 64-bit integer, hence
        ' 2L.
        Assert.Equal(2L, AccessFile.Scalar(log, "SELECT SUM(ProcessedByNFIRS) FROM tblIncidents"))
    End Sub
End Class
