' Prepares the importer form on load: it clears the log and incident lists, sets the MailBee
' license, fills the fire station table for the current customer and shows either the Get Mail or
' the Parse Incident button depending on the subject filter. It then test-opens the MySQL
' database, and Get Mail is enabled only if that open succeeds.
Imports System.Net.Http
Imports MailBee
Imports MailBee.Pop3
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json

Imports System.Uri
Imports Newtonsoft.Json.Linq

Partial Public Class frmIxnoto_Importer
    Inherits System.Windows.Forms.Form

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindingsAsOnDotNet.Join(Me)

        Try
            LogListBox.Items.Clear()
            IncidentListBox.Items.Clear()
            RawIncidentListBox.Items.Clear()
            Global.MailBee.Global.LicenseKey = "YOUR-MAILBEE-LICENSE-KEY"


            Me.FireStationTableAdapter.Fill(Me.DataDemonDataSet.FireStation, CInt(CustomerID))
            ' The subject filter text "Admin" swaps the Get Mail button for the Parse Incident
            ' button.
            If SubjectLineFilterTextBox.Text = "Admin" Then
                GetMailButton.Visible = False
                ParseIncidentButton.Visible = True
            Else
                GetMailButton.Visible = True
                ParseIncidentButton.Visible = False
            End If


            TestDatabaseConnection()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub TestDatabaseConnection()


        Try

            ' Disabled first so that a failed open leaves it disabled.
            GetMailButton.Enabled = False

            ' The connection is opened and closed only to prove the connection string works.
            Dim connMySql As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            connMySql.Open()
            connMySql.Close()
            connMySql.Dispose()

            LogListBox.Items.Add("Database Connection Successful")

            GetMailButton.Enabled = True
            Me.Refresh()


        Catch ex As Exception
            LogListBox.Items.Add("Database Connection Failed")
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
