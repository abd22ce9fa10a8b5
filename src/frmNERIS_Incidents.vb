' Designer-generated part of the incident form that declares its controls, its dispatch-comments
' data components and four thread references, with no logic of its own.
Imports iTextSharp.text
Imports System.ComponentModel
Imports System.Security.Permissions
Imports System.Text.Json
Imports System.Runtime.CompilerServices
Imports System.Net.Http

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNERIS_Incidents
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses bind to these controls, and assigning a new instance
    ''' to a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents ClosedDatePicker As DateTimePicker
    Friend WithEvents Elec_vehicle_statusLabel As Label
    Friend WithEvents Loc_numberNumericUpDown As NumericUpDown
    Friend WithEvents PLaceLabel As Label
    Friend WithEvents IncidentIDTextBox As TextBox
    Friend WithEvents CloseReport As TabPage
    Friend WithEvents DispatchersCommentsHeaderPanel As Panel
    Friend WithEvents Label40 As Label
    Friend WithEvents NERIS_dispatch_commentsBindingSource As BindingSource
    ''' <summary>
    ''' Typed table adapter from DataDemonDataSet for the NERIS_dispatch_comments table, kept beside
    ''' its binding source.
    ''' </summary>
    Friend WithEvents NERIS_dispatch_commentsTableAdapter As DataDemonDataSetTableAdapters.NERIS_dispatch_commentsTableAdapter
    Friend WithEvents CloseReportTextBox As TextBox
    Friend WithEvents Incident_internal_idTextBox As TextBox
    Friend WithEvents PicPrintRipAndRun As PictureBox
    Friend WithEvents Incident_aid_directionTextBox As TextBox
    Friend WithEvents SubmitUserTextBox As TextBox
    Friend WithEvents SubmitTimestampTextBox As TextBox

    ''' <summary>
    ''' Plain Thread fields start as Nothing, so any code that joins or checks them must test for
    ''' Nothing first.
    ''' </summary>
    Friend Thread1 As Threading.Thread
    Friend Thread2 As Threading.Thread
    Friend Thread3 As Threading.Thread
    Friend Thread4 As Threading.Thread

End Class
