''' <summary>
''' A support form that shows live CPU usage, opens a website form, starts mail messages, opens a
''' license PDF and launches a bundled remote-support executable. The remote-assistance click sets a
''' wait cursor and starts the executable on a background thread. Two paths restore the cursor: a
''' one-shot 10-second timer, or the thread's error handler, which runs on the UI thread through
''' BeginInvoke. The CPU timer runs from load until the form closes.
''' </summary>
Public Class frmTechSupport
    Friend ApplicationPath As String = Application.StartupPath
    Friend LicenseAgreementPath As String = ApplicationPath & "\" & "Data Demon License Agreement.pdf"
    Friend TeamViewerPathSupport As String = ApplicationPath & "\" & "TeamViewerQS_en.exe"
    Friend Thread1 As Threading.Thread
    Friend Thread2 As Threading.Thread

    Private Sub frmTechSupport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' This turns off the cross-thread exception check for controls; StartTeamViwer, which
            ' runs on Thread2, passes its Cursor and MessageBox work to the UI thread.
            Control.CheckForIllegalCrossThreadCalls = False

            ' StartTeamViewerTimer works as a one-shot 10-second delay. The remote-assistance
            ' click enables it, and its first tick disables it again, so the wait cursor lasts
            ' about 10 s even when the launch succeeds.
            StartTeamViewerTimer.Interval = 10000
            StartTeamViewerTimer.Enabled = False

            ' The label stays hidden until the first CPU sample succeeds; if the counter throws on
            ' every tick, it never appears.
            cpuLabel.Visible = False
            CpuUsageTimer.Interval = 1000
            CpuUsageTimer.Enabled = True

        Catch

        End Try
    End Sub

    Private Sub CpuUsageTimer_Tick(sender As Object, e As EventArgs) Handles CpuUsageTimer.Tick
        Try

            ' A new counter is created each tick. A fresh rate counter's first NextValue has no
            ' earlier sample to compare against, so that reading is discarded. After a 100 ms
            ' sleep, the second reading gives usage over that interval. The sleep blocks the UI
            ' thread for 100 ms of every 1000 ms tick.
            Using cpuCounter As New PerformanceCounter("Processor", "% Processor Time", "_Total")

            Dim firstValue = cpuCounter.NextValue().ToString()
            Threading.Thread.Sleep(100)

            ' NextValue returns a Single shown with default formatting, so the text can include
            ' several decimals, for example "CPU Usage = 12.34567%".
            cpuLabel.Text = "CPU Usage = " & cpuCounter.NextValue().ToString() & "%"

            cpuLabel.Visible = True
            End Using

        Catch

        End Try
    End Sub

    Private Sub lblWebAddress_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblWebAddress.LinkClicked
        Try
            Cursor = Cursors.Default
            frmDataDemonWebsite.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Network Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lblemailaddr1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblemailaddr1.LinkClicked
        Try

            Cursor = Cursors.Default
            ' The mailto URI opens the shell's default mail client; if no client handles it, the
            ' exception message is shown.
            Diagnostics.Process.Start("mailto:amorgan@northwind-software.example")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mail Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lblEmailAddr2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblEmailAddr2.LinkClicked
        Try

            Cursor = Cursors.Default
            Diagnostics.Process.Start("mailto:staylor@northwind-software.example")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mail Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RequestRemoteAssistanceButton_Click(sender As Object, e As EventArgs) Handles RequestRemoteAssistanceButton.Click
        Try
            Cursor = Cursors.WaitCursor
            ' The timer and thread start only when both checks pass. Each failure branch restores
            ' the cursor itself before showing its message.
            If My.Computer.Network.IsAvailable Then
                If IO.File.Exists(TeamViewerPathSupport) Then
                    StartTeamViewerTimer.Enabled = True
                    Thread2 = New Threading.Thread(AddressOf StartTeamViwer)
                    ' As a background thread, it does not keep the process alive after the form
                    ' closes.
                    Thread2.IsBackground = True
                    Thread2.Start()
                Else
                    Cursor = Cursors.Default
                    MessageBox.Show("TeamViewerQS_en.exe not found", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Cursor = Cursors.Default
                MessageBox.Show("No Network Connection", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch

        End Try
    End Sub

    Private Sub StartTeamViwer()
        Try
            ' Process.Start runs on Thread2, so the click handler returns at once. The catch uses
            ' BeginInvoke because the cursor and message box belong to the UI thread.
            Diagnostics.Process.Start(TeamViewerPathSupport)
        Catch ex As Exception
            Me.BeginInvoke(New MethodInvoker(Sub()
                                                 Cursor = Cursors.Default
                                                 MessageBox.Show(ex.Message, "Error Connecting to Team Viewer", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                             End Sub))
        End Try
    End Sub

    Private Sub StartTeamViewerTimer_Tick(sender As Object, e As EventArgs) Handles StartTeamViewerTimer.Tick
        ' It is disabled before the cursor reset so the tick runs only once per click.
        StartTeamViewerTimer.Enabled = False
        Cursor = Cursors.Default
    End Sub

    Private Sub ViewLicenseAgreementButton_Click(sender As Object, e As EventArgs) Handles ViewLicenseAgreementButton.Click
        Try
            Cursor = Cursors.WaitCursor
            ' The PDF opens in whatever program the shell associates with it. The cursor is reset
            ' on both the success and error paths.
            Diagnostics.Process.Start(LicenseAgreementPath)
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Opening License Agreement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Dispose is called on the base form once the FormClosed event fires.
        MyBase.Dispose()
    End Sub
End Class
