' Layout of the main menu on resize.
Partial Public Class frmMainMenu
    Inherits System.Windows.Forms.Form

    Private Sub frmMainMenu_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        resizeform()
    End Sub

End Class
