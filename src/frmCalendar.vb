' A calendar form whose day cells are list boxes, with a load timer and fields for the selected
' month, date and event. Connection and customer values are copied from the login form as fields
' initialize, before the constructor runs InitializeComponent. Dispose releases the component
' container, then the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCalendar
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The day list boxes are numbered by cell, not by day of the month.
    ''' </summary>
    Friend WithEvents Day33ListBox As ListBox
    Friend WithEvents Day32ListBox As ListBox
    Friend WithEvents Day31ListBox As ListBox
    Friend WithEvents Day30ListBox As ListBox
    Friend WithEvents Day29ListBox As ListBox
    Friend WithEvents Day28ListBox As ListBox
    Friend WithEvents Day27ListBox As ListBox
    Friend WithEvents Day26ListBox As ListBox
    Friend WithEvents Day25ListBox As ListBox
    Friend WithEvents Day24ListBox As ListBox
    Friend WithEvents Day23ListBox As ListBox
    Friend WithEvents Day22ListBox As ListBox
    Friend WithEvents Day21ListBox As ListBox
    Friend WithEvents Day20ListBox As ListBox
    Friend WithEvents Day19ListBox As ListBox
    Friend WithEvents Day18ListBox As ListBox
    Friend WithEvents Day17ListBox As ListBox
    Friend WithEvents Day16ListBox As ListBox
    Friend WithEvents Day15ListBox As ListBox
    Friend WithEvents Day14ListBox As ListBox
    Friend WithEvents Day13ListBox As ListBox
    Friend WithEvents Day12ListBox As ListBox
    Friend WithEvents Day11ListBox As ListBox
    Friend WithEvents Day10ListBox As ListBox
    Friend WithEvents Day9ListBox As ListBox
    Friend WithEvents Day8ListBox As ListBox
    Friend WithEvents Day7ListBox As ListBox
    Friend WithEvents Day41ListBox As ListBox
    Friend WithEvents Day40ListBox As ListBox
    Friend WithEvents Day39ListBox As ListBox
    Friend WithEvents Day38ListBox As ListBox
    Friend WithEvents Day37ListBox As ListBox
    Friend WithEvents Day36ListBox As ListBox
    Friend WithEvents Day35ListBox As ListBox
    Friend WithEvents LoadTimer As Timer

    ' Global variables
    Friend MysqlDatabaseConnectionString As String = My.Forms.frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' Both login values are copied once, at construction. Reading My.Forms.frmLogin creates that
    ''' form's default instance if none exists yet.
    ''' </summary>
    Friend GlobalCustomerID As String = My.Forms.frmLogin.GlobalCustomerID
    Friend SelectedEventNumber As String = String.Empty

    ' Vars for Data
    Friend ApplicationPath As String = Application.StartupPath
    Friend SelectedMonth As Integer = 0
    ''' <summary>
    ''' Assigning Nothing to a Date gives Date.MinValue, so an unset date compares equal to
    ''' Date.MinValue rather than to Nothing.
    ''' </summary>
    Friend FirstDay As Date = Nothing
    Friend DateListString = String.Empty
    Friend AddNewEvent As Boolean = False
    Friend SelectedDate As Date = Nothing
    Friend RefreshDay As String = String.Empty

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        ' When disposing is False, only the base call runs.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
