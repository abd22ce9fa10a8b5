Imports System.IO

'Start and log in (issue "Start, build file..."): the program's own frmLogin, as My.Application starts it.
Public Class StartTests

    <Fact>
    Public Sub WithoutLicenceFileTheImportDialogShows()
        Dim licence = Path.Combine(Application.StartupPath, "License.bdd")
        If File.Exists(licence) Then File.Delete(licence)
        Using watcher As New DialogWatcher("frmImportLicenseFile")
            Dim login = Data_Demon.My.MyProject.Forms.frmLogin
            login.Show()
            Application.DoEvents()
            Assert.Contains("frmImportLicenseFile", watcher.Seen)
            login.Close()
        End Using
    End Sub
End Class
