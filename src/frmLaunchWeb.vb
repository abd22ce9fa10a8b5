''' <summary>
''' On close, shows frmTechSupport modally if its handle exists, then disposes this form.
''' </summary>
Public Class frmLaunchWeb
    Private Sub frmLaunchWeb_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Try
            If frmTechSupport.IsHandleCreated Then
                frmTechSupport.ShowDialog()
            End If
            MyBase.Dispose()
        Catch
        End Try
    End Sub
End Class
