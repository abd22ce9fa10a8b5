' Declares part of a Windows Forms form class that is marked as designer-generated: menu items,
' check boxes and data grid columns for equipment inventory and training records, plus an integer
' index and five thread references. Because the controls are declared WithEvents, handlers in the
' class can attach to their events through Handles clauses. None of these fields is assigned here,
' so each holds its type's default until other code sets it.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMembers
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Menu items for paste, delete and open actions. Assigning a new instance to a WithEvents
    ''' field moves any Handles-bound handlers onto that new object.
    ''' </summary>
    Friend WithEvents Paste_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Open_ToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Check box fields whose Checked state starts False, the CheckBox default, unless it is set
    ''' when the form is built.
    ''' </summary>
    Friend WithEvents DisablePhysicalAlertsCheckBox As CheckBox
    Friend WithEvents DisableMaskFitTestAlertsCheckBox As CheckBox
    ''' <summary>
    ''' Columns for an equipment inventory grid, from item and serial numbers through dates,
    ''' quantity, an alarm check box column, location and notes.
    ''' </summary>
    Friend WithEvents InventoryItemDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InventoryNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ManufacturerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ModelNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SerialNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SizeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CostDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InserviceDateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateManufacturedDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ExpirationDateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Quantity As DataGridViewTextBoxColumn
    Friend WithEvents DisableAlarm As DataGridViewCheckBoxColumn
    Friend WithEvents EquipmentLocation As DataGridViewTextBoxColumn
    Friend WithEvents MemberInformation_MemberID As DataGridViewTextBoxColumn
    Friend WithEvents PersonalInventory As DataGridViewTextBoxColumn
    Friend WithEvents EquipmentID As DataGridViewTextBoxColumn
    Friend WithEvents Notes As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Training record columns, with LocalTraining as a check box column.
    ''' </summary>
    Friend WithEvents CourseName As DataGridViewTextBoxColumn
    Friend WithEvents HoursOfTraining As DataGridViewTextBoxColumn
    Friend WithEvents CourseNumber As DataGridViewTextBoxColumn
    Friend WithEvents CompletionDate As DataGridViewTextBoxColumn
    Friend WithEvents Instructor As DataGridViewTextBoxColumn
    Friend WithEvents LocalTraining As DataGridViewCheckBoxColumn
    ''' <summary>
    ''' A second set of training columns in which LocalTraining is a text box column, so that field
    ''' shows as text rather than a check box.
    ''' </summary>
    Friend WithEvents TrainingIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CustomersCustomerIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MemberInformationMemberIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IDNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CourseNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HoursOfTrainingDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CompletionDateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InstructorDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LosapPointsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EventNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CourseNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LocalTrainingDataGridViewTextBoxColumn As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Being an Integer, this index is 0 until assigned, and Friend lets any code in the assembly
    ''' read or change it.
    ''' </summary>
    Friend CurrentMemberIndex As Integer

    ''' <summary>
    ''' Each Thread field stays Nothing until assigned, so using one before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend Thread1 As System.Threading.Thread

    Friend Thread2 As System.Threading.Thread

    Friend Thread3 As System.Threading.Thread

    Friend Thread4 As System.Threading.Thread

    Friend Thread5 As System.Threading.Thread

End Class
