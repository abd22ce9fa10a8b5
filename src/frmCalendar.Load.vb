' On load, sets the main menu's label and cursor, then runs LoadCalendar and FillDates in order,
' catching any exception.
Imports MySql.Data.MySqlClient

Imports System.Threading

Partial Public Class frmCalendar
    Inherits System.Windows.Forms.Form

    Private Sub frmCalendar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            frmMainMenu.lblCalendar.Text = "Calendar"
            frmMainMenu.Cursor = Cursors.Default
            LoadCalendar()
            FillDates()

        Catch ex As Exception
            ' An exception from either call is shown here rather than raised, and FillDates is
            ' skipped if LoadCalendar fails.
            MessageBox.Show(ex.Message, "Error Loading Calendar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
