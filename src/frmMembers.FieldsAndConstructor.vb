' Holds the members form's shared state, most of it copied from frmLogin and frmMainMenu when the
' form is created. The constructor builds the controls. Dispose frees the component container
' before handing off to the base form.
Imports System.Data.Odbc
Imports MySql.Data.MySqlClient
Imports System.Text.Json
Imports System.Drawing.Imaging
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Windows.Forms

Partial Public Class frmMembers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These initializers run as each frmMembers is constructed, before InitializeComponent. They
    ''' take whatever frmLogin and frmMainMenu hold at that moment, and later changes on those forms
    ''' are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' The Photos folder beside the program; a file name is joined to it with IO.Path.Combine.
    ''' </summary>
    Friend PhotoFilePath As String = IO.Path.Combine(ApplicationPath, "Photos")
    ''' <summary>
    ''' Unlike PhotoFilePath, this path is built by concatenation and ends in a backslash, so a file
    ''' name can be appended directly.
    ''' </summary>
    Friend AttachmentsFilePath As String = ApplicationPath & "\Attachments\"
    Friend MembersButtonEdit As Boolean = frmLogin.MembersButtonEdit
    Friend SelectedImage As String = String.Empty
    Friend SavePrompt As Boolean = False
    Friend RFIDreaderConnected As Boolean = False
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalStockRoomID As String = frmLogin.GlobalStockRoomID
    Friend myMachineName As Object = frmLogin.myMachineName
    Friend GlobalMemberID As String = String.Empty
    Friend AddNewTraining As Boolean = False
    Friend AddNewEvent As Boolean = False
    Friend AddNewPhysical As Boolean = False
    Friend AddNewMaskFitTest As Boolean = False
    Friend AddNewDrivingHours As Boolean = False
    Friend AddNewInventory As Boolean = False
    Friend AddNewQualified As Boolean = False
    Friend cpu_ids As String = frmLogin.cpu_ids
    Friend ftpUrl As String = frmMainMenu.ftpUrl
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW
    Friend SourcePath As String = String.Empty

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
