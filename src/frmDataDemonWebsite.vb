''' <summary>
''' Disposes the form once it closes; any error is ignored.
''' </summary>
Public Class frmDataDemonWebsite
    Private Sub frmDataDemonWebsite_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Try
            MyBase.Dispose()
        Catch
        End Try
    End Sub
End Class
