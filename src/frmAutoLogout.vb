''' <summary>
''' Counts down sixty seconds, one per timer tick, showing the time left; at zero it sets
''' frmMainMenu.AutoShutdown and closes the main menu and this form, unless the cancel button closes
''' this form first.
''' </summary>
Public Class frmAutoLogout

    Friend TimeRemaining As Integer = 60

    Private Sub frmAutoLogout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Cleared on load, so the flag is only true once a countdown reaches zero.
            frmMainMenu.AutoShutdown = False
            TimeRemaining = 60
            Timer1.Interval = 1000
            Timer1.Enabled = True

        Catch ex As Exception
            'Do Nothing
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            TimeRemaining -= 1
            lblTimeRemaining.Text = "Data Demon will close in " & TimeRemaining.ToString & " seconds"
            Refresh()
            ' With 60 at load, the sixtieth tick brings the count to zero, about a minute later.
            If TimeRemaining <= 0 Then
                frmMainMenu.AutoShutdown = True
                frmMainMenu.Close()
                Me.Close()
            End If
        Catch ex As Exception
            'Do Nothing
        End Try
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton1.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
