' Imports a license file by drag-and-drop onto the text box or by pasting a file from the
' clipboard. Both paths take the last listed file, require its name to be exactly License.bdd,
' overwrite the copy in the startup folder, then close this form and the splash screen. A missing
' file, a wrong name or any exception shows the same import-failed message. A separate button
' launches a support executable from the startup folder on a background thread, after checking for
' a network and the executable's presence.
Imports System.IO
Imports System.Threading

Public Class frmImportLicenseFile
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Built from ApplicationPath when the field is initialised, so a startup folder of C:\App
    ''' gives C:\App\TeamViewerQS_en.exe.
    ''' </summary>
    Friend TeamViewerPathSupport As String = ApplicationPath & "\TeamViewerQS_en.exe"
    ''' <summary>
    ''' Holds the most recently started launcher thread; each button click replaces it with a new
    ''' one.
    ''' </summary>
    Friend Thread2 As Thread

    Private Sub frmImportLicenseFile_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' This is a Shared property, so it turns the cross-thread check off for every control
            ' in the process, not only this form.
            Control.CheckForIllegalCrossThreadCalls = False
            ' 10000 ms is ten seconds; the timer stays off until the remote-assistance button
            ' enables it.
            StartTeamViewerTimer.Interval = 10000
            StartTeamViewerTimer.Enabled = False
        Catch
        End Try
    End Sub

    Private Sub LicenseFileTextBox_DragEnter(sender As Object, e As DragEventArgs) Handles LicenseFileTextBox.DragEnter
        Try
            ' Only file drops get the Copy effect; anything else keeps the default None, so the
            ' drop is refused.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            End If
        Catch
        End Try
    End Sub

    Private Sub LicenseFileTextBox_DragDrop(sender As Object, e As DragEventArgs) Handles LicenseFileTextBox.DragDrop
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim applicationPathLocal As String = Application.StartupPath
            Dim fullPathDroped As String = String.Empty
            Dim fileNameDroped As String = String.Empty
            LicenseFileTextBox.Text = String.Empty

            'copy the file path of dragged item 
            Dim files() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())
            ' Only the last path survives the loop: dropping three files checks just the third.
            For Each file As String In files
                fullPathDroped = file
            Next

            ' File.Exists is False for folders and for the empty path left when nothing was
            ' dropped, so both reach the failure message.
            If IO.File.Exists(fullPathDroped) Then
                fileNameDroped = Path.GetFileName(fullPathDroped)
                LicenseFileTextBox.Text = fileNameDroped
                If fileNameDroped = "License.bdd" Then
                    ' True allows overwriting an existing License.bdd; Windows accepts the forward
                    ' slash as a separator.
                    IO.File.Copy(fullPathDroped, applicationPathLocal & "/License.bdd", True)
                    MessageBox.Show("License file successfully imported." & vbCrLf & "Data Demon will close and you need to restart it", "LICENSE", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The cursor is not reset here because the form is closing.
                    Me.Close()
                    ' Closing this form already raises frmImportLicenseFile_Closing, which makes
                    ' the same check, so this call only acts if the splash handle still exists.
                    If frmSplashScreen.IsHandleCreated() Then frmSplashScreen.Close()
                Else
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Check the file name you tried to import." & vbCrLf & "The file needs to be License.bdd", "IMPORT FAILED", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Me.Cursor = Cursors.Default
                MessageBox.Show("Check the file name you tried to import." & vbCrLf & "The file needs to be License.bdd", "IMPORT FAILED", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show("Check the file name you tried to import." & vbCrLf & "The file needs to be License.bdd", "IMPORT FAILED", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Paste_Click(sender As Object, e As EventArgs) Handles Paste_ToolStripMenuItem.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim applicationPathLocal As String = Application.StartupPath
            Dim fileNameDroped As String
            Dim fullPathDroped As String = String.Empty
            fileNameDroped = String.Empty
            LicenseFileTextBox.Text = String.Empty
            Dim dataObject As IDataObject
            dataObject = Clipboard.GetDataObject()
            ' If the clipboard holds no file list, GetData returns Nothing and the For Each
            ' throws; the Catch then shows the failure message. Each path is normalised with
            ' GetFullPath and, as with dropping, only the last one is kept.
            For Each fileItem As String In dataObject.GetData(DataFormats.FileDrop)
                fullPathDroped = Path.GetFullPath(fileItem.ToString)
            Next

            If IO.File.Exists(fullPathDroped) Then
                fileNameDroped = Path.GetFileName(fullPathDroped)
                LicenseFileTextBox.Text = fileNameDroped
                If fileNameDroped = "License.bdd" Then
                    IO.File.Copy(fullPathDroped, applicationPathLocal & "/License.bdd", True)
                    MessageBox.Show("License file successfully imported." & vbCrLf & "Data Demon will close and you need to restart it", "LICENSE", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Close()
                    If frmSplashScreen.IsHandleCreated() Then frmSplashScreen.Close()
                Else
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Check the file name you tried to import." & vbCrLf & "The file needs to be License.bdd", "IMPORT FAILED", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Me.Cursor = Cursors.Default
                MessageBox.Show("Check the file name you tried to import." & vbCrLf & "The file needs to be License.bdd", "IMPORT FAILED", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show("Check the file name you tried to import." & vbCrLf & "The file needs to be License.bdd", "IMPORT FAILED", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs for every close of this form, including the Me.Close calls after a successful import.
    ''' </summary>
    Private Sub frmImportLicenseFile_Closing(sender As Object, e As EventArgs) Handles Me.Closing
        Try
            If frmSplashScreen.IsHandleCreated() Then frmSplashScreen.Close()
        Catch
        End Try
    End Sub

    Private Sub RequestRemoteAssistanceButton_Click(sender As Object, e As EventArgs) Handles RequestRemoteAssistanceButton.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' IsAvailable only reports that some network connection exists, not that any remote
            ' host can be reached.
            If My.Computer.Network.IsAvailable = True Then
                If IO.File.Exists(TeamViewerPathSupport) Then
                    StartTeamViewerTimer.Enabled = True
                    ' The launch runs off the UI thread so the form stays responsive. IsBackground
                    ' lets the process exit without waiting for it. On success the cursor stays as
                    ' the wait cursor; only the failure path in StartTeamViwer resets it.
                    Thread2 = New Thread(AddressOf StartTeamViwer)
                    Thread2.IsBackground = True
                    Thread2.Start()
                Else
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("TeamViewerQS_en.exe not found", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Me.Cursor = Cursors.Default
                MessageBox.Show("No Network Connection", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch
        End Try
    End Sub

    Private Sub StartTeamViwer()
        Try
            Process.Start(TeamViewerPathSupport)
        Catch ex As Exception
            ' The launcher thread cannot touch the form directly, so BeginInvoke queues the cursor
            ' reset and the message onto the UI thread without making this thread wait.
            Me.BeginInvoke(New MethodInvoker(Sub()
                                                 Me.Cursor = Cursors.Default
                                                 MessageBox.Show(Me, ex.Message, "Error Connecting to Team Viewer", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                             End Sub))
        End Try
    End Sub

    Private Sub StartTeamViewerTimer_Tick(sender As Object, e As EventArgs) Handles StartTeamViewerTimer.Tick

    End Sub
End Class
