' Holds the designer half of an equipment inventory form: the constructor builds the controls,
' Dispose releases the designer's component container, and the fields hold those controls plus
' session values for the form's other code. Each session field is read from frmLogin once, when an
' instance is constructed, so it keeps that value even if the login form changes later.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEquipmentInventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates and assigns every control field, so no control may be touched
    ''' before it runs; the field initializers below have already run by the time this body starts.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, not on the finalizer path
            ' where disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this sits in Finally, the base form is still disposed even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field stays Nothing until InitializeComponent assigns it; WithEvents lets
    ''' Handles clauses attach to whichever control is currently assigned.
    ''' </summary>
    Friend WithEvents EquipmentLocationTextBox As TextBox
    Friend WithEvents ExpirationDateDateTimePicker As DateTimePicker
    Friend WithEvents DateManufacturedDateTimePicker As DateTimePicker
    Friend WithEvents InserviceDateDateTimePicker As DateTimePicker
    Friend WithEvents Quantity As NumericUpDown
    Friend WithEvents MemberInformation_MemberIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox As TextBox
    Friend WithEvents EquipmentIDTextBox As TextBox
    Friend WithEvents Customers_CustomerIDTextBox1 As TextBox
    Friend WithEvents LoadTimer As Timer
    Friend WithEvents EquipmentLocationsIDTextBox As TextBox
    Friend WithEvents EquipmentLocationTextBox1 As TextBox
    Friend WithEvents DeletedRecordsTableAdapter As DataDemonDataSetTableAdapters.DeletedRecordsTableAdapter
    Friend WithEvents DeletedRecordsBindingSource As BindingSource
    Friend WithEvents NotesTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Compartment As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DisableAlarm As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentLocation As DataGridViewTextBoxColumn
    Friend WithEvents MemberInformation_MemberID As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentID As DataGridViewTextBoxColumn
    Friend WithEvents Notes As DataGridViewTextBoxColumn

    ''' <summary>
    ''' These five values come from frmLogin at construction time; as strings and Booleans they are
    ''' fixed copies, unaffected by later edits on the login form.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend GlobalStockRoomID As String = frmLogin.GlobalStockRoomID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    Friend InventoryButtonEdit As Boolean = frmLogin.InventoryButtonEdit
    Friend GlobalMemberId As String = ""
    Friend GlobalEquipmentID As String = ""
    Friend GlobalEqipmentLocationID As String = ""
    Friend GlobalEqipmentLocationID2 As String = ""
    ''' <summary>
    ''' Without initializers, both indexes start at the Integer default of 0.
    ''' </summary>
    Friend CurrentItemIndex As Integer
    Friend CurrentMemberIndex As Integer
    Friend MoveQty As String = "1'"
    Friend AddNewInventory As Boolean = False
End Class
