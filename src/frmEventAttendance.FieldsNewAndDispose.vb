' Holds the attendance form's shared state, copying the connection string, customer ID and edit
' permission from the login form and the FTP settings from the main menu form when an instance is
' created; the constructor builds the designer controls and Dispose releases them.
Imports System.Net.Mail
Imports MailBee
Imports MailBee.Mime
Imports MailBee.ImapMail
Imports MailBee.SmtpMail
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports iTextSharp.text.pdf
Imports System.Security.Cryptography

Partial Public Class frmEventAttendance
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region " Global Variables "
    ''' <summary>
    ''' Copied once at construction, so later changes on the login form are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend SelectedEventNumber As String = String.Empty
    Friend ApplicationPath As String = Application.StartupPath
    Friend AttendanceButtonEdit As Boolean = frmLogin.AttendanceButtonEdit
    ''' <summary>
    ''' Relies on ApplicationPath being set first; the trailing backslash lets file names be
    ''' appended directly.
    ''' </summary>
    Friend AttachmentsFilePath As String = ApplicationPath + "\Attachments\"

    Friend CurrentDate As Date = Now.Date
    Friend SelectedDate As Date = CurrentDate
    Friend CurrentYear As String = String.Empty
    ''' <summary>
    ''' CurrentYear is still empty when this runs, so SelectedYear starts empty too.
    ''' </summary>
    Friend SelectedYear As String = CurrentYear

    Friend StartDate As String = String.Empty
    Friend EndDate As String = String.Empty
    Friend IncDecYear As Integer = 0

    Friend ftpUrl As String = frmMainMenu.ftpUrl
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW

    Friend SourcePath As String = String.Empty

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if component disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
