Imports System.Threading
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.MonthCalendar
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports MySql.Data.MySqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmEventAttendance
    Inherits Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declares the form's designer-managed members: an attachments tab with add and delete
    ''' buttons, a list box and context menu, data grid column definitions, training data bindings,
    ''' event detail inputs, and four worker thread slots.
    ''' </summary>
    Friend WithEvents Attachments As TabPage
    Friend WithEvents PicDeleteAttachment As PictureBox
    Friend WithEvents PicAddAttachment As PictureBox
    Friend WithEvents lblDeleteAttachment As Label
    Friend WithEvents lblAddAttachment As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents AttachmentsListBox As ListBox
    ''' <summary>
    ''' The four menu items declared next are its entries; since they are WithEvents, click handlers
    ''' elsewhere in the partial class can attach to them with Handles clauses.
    ''' </summary>
    Friend WithEvents AttachmentsContextMenuStrip As ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Paste_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Open_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EventIDTextBox As TextBox
    Friend WithEvents IDNumberDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MIDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SuffixDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CreditHoursDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TimeStampDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UserNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AttendanceIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MemberInformation_MemberID As DataGridViewTextBoxColumn
    Friend WithEvents lblUpdateEducation As Label
    Friend WithEvents PicUpdateEducation As PictureBox
    ''' <summary>
    ''' The typed table adapter fills the Training table of a DataDemonDataSet, and the binding
    ''' source sits between that table and bound controls, so those controls follow the binding
    ''' source's current row.
    ''' </summary>
    Friend WithEvents TrainingTableAdapter As DataDemonDataSetTableAdapters.TrainingTableAdapter
    Friend WithEvents TrainingBindingSource As BindingSource
    Friend WithEvents EventDate As DataGridViewTextBoxColumn
    Friend WithEvents EventType As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents TotalAttendance As DataGridViewTextBoxColumn
    Friend WithEvents EventID As DataGridViewTextBoxColumn
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal held between Minimum and Maximum, so code using it as an
    ''' attendance count must convert it to an integer type.
    ''' </summary>
    Friend WithEvents TotalAttendanceNumericUpDown As NumericUpDown
    Friend WithEvents ClassNumberTextBox As TextBox

    ''' <summary>
    ''' Windows Forms controls may only be touched from the thread that created them. Any work run
    ''' on these threads must marshal control updates through Invoke or BeginInvoke, or it fails
    ''' with a cross-thread exception.
    ''' </summary>
    Friend Thread1 As Thread
    ''' <summary>
    ''' Each thread field stays Nothing until a Thread is assigned, and a Thread object can be
    ''' started only once, so running the work again needs a new instance.
    ''' </summary>
    Friend Thread2 As Thread
    Friend Thread3 As Thread
    Friend Thread4 As Thread

End Class
