' Plain stand-in for Microsoft.Reporting.WinForms (the ReportViewer control), which no package
' registry serves. It does not read .rdlc report definitions: RefreshReport lists the report's
' name, its parameters (name = values) and the rows of each data source (DataTable, DataView,
' BindingSource or any other list) exactly as the calling form's TableAdapters filled them.
' Only the members that the program's report viewer forms call are here, plus RenderedLines,
' which hands back what is shown so a test can read it.

Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal = 0
        PrintLayout = 1
    End Enum

    Public Enum ZoomMode
        FullPage = 0
        PageWidth = 1
        Percent = 2
    End Enum

    Public Class ReportParameter

        Private ReadOnly m_Values As New Specialized.StringCollection()

        Public Sub New(name As String, value As String)
            Me.New(name, value, True)
        End Sub

        Public Sub New(name As String, value As String, visible As Boolean)
            Me.Name = name
            m_Values.Add(value)
            Me.Visible = visible
        End Sub

        Public Property Name As String

        Public ReadOnly Property Values As Specialized.StringCollection
            Get
                Return m_Values
            End Get
        End Property

        Public Property Visible As Boolean

    End Class

    Public Class ReportDataSource

        ''' <summary>
        ''' Only a parameterless constructor is here; the real ReportDataSource also takes a name,
        ''' or a name and a value, in its constructors.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Property Name As String

        ''' <summary>A DataTable, DataView, BindingSource or other list whose rows the report shows.</summary>
        Public Property Value As Object

    End Class

    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    Public Class LocalReport

        Private ReadOnly m_DataSources As New ReportDataSourceCollection()
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        Public Property ReportEmbeddedResource As String

        ''' <summary>
        ''' This value is stored and never read here, whereas the real LocalReport uses it to let a
        ''' report load external images.
        ''' </summary>
        Public Property EnableExternalImages As Boolean

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return m_DataSources
            End Get
        End Property

        ''' <summary>A parameter set again under the same name replaces the earlier one.</summary>
        Public Sub SetParameters(parameter As ReportParameter)
            SetParameters(New ReportParameter() {parameter})
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Me.Parameters.RemoveAll(Function(old) old.Name = p.Name)
                Me.Parameters.Add(p)
            Next
        End Sub

    End Class

    Public Class ServerReport

        Public Property BearerToken As String

    End Class

    Public Class PageNavigationEventArgs
        Inherits CancelEventArgs

        Private ReadOnly m_NewPage As Integer

        Public Sub New(newPage As Integer)
            m_NewPage = newPage
        End Sub

        Public ReadOnly Property NewPage As Integer
            Get
                Return m_NewPage
            End Get
        End Property

    End Class

    Public Delegate Sub PageNavigationEventHandler(sender As Object, e As PageNavigationEventArgs)

    ''' <summary>
    ''' Shows the listing in a list box, split into pages in print layout. The arrow buttons and the
    ''' mouse wheel at the top or bottom of a page turn pages; each turn raises PageNavigation first
    ''' and is dropped when a handler cancels it.
    ''' </summary>
    Public Class ReportViewer
        Inherits UserControl

        ''' <summary>
        ''' Print layout splits the listing into fixed 60-line pages here, whereas the real control
        ''' takes its pages from the report definition's page size.
        ''' </summary>
        Private Const LinesPerPage As Integer = 60
        Private Const BaseFontSize As Single = 9.0F

        Private ReadOnly m_LocalReport As New LocalReport()
        Private ReadOnly m_ServerReport As New ServerReport()
        Private m_DisplayMode As DisplayMode = DisplayMode.Normal
        Private m_ZoomMode As ZoomMode = ZoomMode.Percent
        Private m_ZoomPercent As Integer = 100
        Private m_Lines As New List(Of String)
        Private m_Page As Integer = 1

        Private ReadOnly Listing As New ListBox()
        Private ReadOnly PreviousButton As New Button()
        Private ReadOnly NextButton As New Button()
        Private ReadOnly PageLabel As New Label()

        Public Event PageNavigation As PageNavigationEventHandler

        Public Sub New()
            Dim bar As New Panel() With {.Dock = DockStyle.Top, .Height = 28}
            PreviousButton.Text = "<"
            PreviousButton.SetBounds(3, 3, 30, 22)
            NextButton.Text = ">"
            NextButton.SetBounds(36, 3, 30, 22)
            PageLabel.AutoSize = True
            PageLabel.Location = New Point(72, 7)
            bar.Controls.AddRange(New Control() {PreviousButton, NextButton, PageLabel})
            Listing.Dock = DockStyle.Fill
            Listing.IntegralHeight = False
            Listing.HorizontalScrollbar = True
            Listing.Font = New Font(FontFamily.GenericMonospace, BaseFontSize)
            Controls.Add(Listing)
            Controls.Add(bar)
            AddHandler PreviousButton.Click, Sub() GoToPage(m_Page - 1)
            AddHandler NextButton.Click, Sub() GoToPage(m_Page + 1)
            AddHandler Listing.MouseWheel, AddressOf Listing_MouseWheel
            ShowPage()
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return m_LocalReport
            End Get
        End Property

        Public ReadOnly Property ServerReport As ServerReport
            Get
                Return m_ServerReport
            End Get
        End Property

        Public ReadOnly Property DisplayMode As DisplayMode
            Get
                Return m_DisplayMode
            End Get
        End Property

        Public Sub SetDisplayMode(mode As DisplayMode)
            m_DisplayMode = mode
            m_Page = 1
            ShowPage()
        End Sub

        Public Property ZoomMode As ZoomMode
            Get
                Return m_ZoomMode
            End Get
            Set(value As ZoomMode)
                m_ZoomMode = value
                ApplyZoom()
            End Set
        End Property

        Public Property ZoomPercent As Integer
            Get
                Return m_ZoomPercent
            End Get
            Set(value As Integer)
                m_ZoomPercent = value
                ApplyZoom()
            End Set
        End Property

        ''' <summary>Every line of the last RefreshReport, across all pages.</summary>
        Public ReadOnly Property RenderedLines As String()
            Get
                Return m_Lines.ToArray()
            End Get
        End Property

        ''' <summary>Lists the report name, the parameters and the current rows of every data source.</summary>
        Public Sub RefreshReport()
            Dim lines As New List(Of String)
            lines.Add("Report: " & m_LocalReport.ReportEmbeddedResource)
            For Each p As ReportParameter In m_LocalReport.Parameters
                Dim values As New List(Of String)
                For Each v As String In p.Values
                    values.Add(v)
                Next
                lines.Add(p.Name & " = " & String.Join(", ", values))
            Next
            For Each source As ReportDataSource In m_LocalReport.DataSources
                lines.Add("")
                AddRows(lines, source)
            Next
            m_Lines = lines
            m_Page = 1
            ShowPage()
        End Sub

        Private Shared Sub AddRows(lines As List(Of String), source As ReportDataSource)
            Dim rows As New List(Of String)
            Dim columns As PropertyDescriptorCollection = Nothing
            If source.Value IsNot Nothing Then
                Dim itemType As Type = ListBindingHelper.GetListItemType(source.Value)
                If itemType IsNot GetType(String) AndAlso Not itemType.IsPrimitive Then
                    columns = ListBindingHelper.GetListItemProperties(source.Value)
                End If
                Dim list As Object = ListBindingHelper.GetList(source.Value)
                If TypeOf list Is IEnumerable AndAlso Not TypeOf list Is String Then
                    For Each item As Object In CType(list, IEnumerable)
                        rows.Add(RowText(item, columns))
                    Next
                Else
                    rows.Add(RowText(list, columns))
                End If
            End If
            lines.Add("Data source " & source.Name & " (" & rows.Count & " rows)")
            If columns IsNot Nothing AndAlso columns.Count > 0 Then
                Dim names As New List(Of String)
                For Each column As PropertyDescriptor In columns
                    names.Add(column.Name)
                Next
                lines.Add(String.Join(" | ", names))
            End If
            lines.AddRange(rows)
        End Sub

        Private Shared Function RowText(item As Object, columns As PropertyDescriptorCollection) As String
            If columns Is Nothing OrElse columns.Count = 0 Then Return CellText(item)
            Dim cells As New List(Of String)
            For Each column As PropertyDescriptor In columns
                cells.Add(CellText(column.GetValue(item)))
            Next
            Return String.Join(" | ", cells)
        End Function

        Private Shared Function CellText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Return value.ToString()
        End Function

        Private Function PageCount() As Integer
            If m_DisplayMode = DisplayMode.Normal OrElse m_Lines.Count = 0 Then Return 1
            Return (m_Lines.Count + LinesPerPage - 1) \ LinesPerPage
        End Function

        Private Sub GoToPage(page As Integer)
            If page < 1 OrElse page > PageCount() OrElse page = m_Page Then Return
            Dim e As New PageNavigationEventArgs(page)
            RaiseEvent PageNavigation(Me, e)
            If e.Cancel Then Return
            m_Page = page
            ShowPage()
        End Sub

        Private Sub ShowPage()
            Dim first As Integer = 0
            Dim count As Integer = m_Lines.Count
            If m_DisplayMode = DisplayMode.PrintLayout Then
                first = (m_Page - 1) * LinesPerPage
                count = Math.Min(LinesPerPage, m_Lines.Count - first)
            End If
            Listing.BeginUpdate()
            Listing.Items.Clear()
            For i As Integer = first To first + count - 1
                Listing.Items.Add(m_Lines(i))
            Next
            Listing.EndUpdate()
            PageLabel.Text = "Page " & m_Page & " of " & PageCount()
        End Sub

        ''' <summary>
        ''' FullPage and PageWidth leave the base 9-point font here, and a percent of 0 or less does
        ''' too; the real control fits the page to the view for those modes.
        ''' </summary>
        Private Sub ApplyZoom()
            Dim size As Single = BaseFontSize
            If m_ZoomMode = ZoomMode.Percent AndAlso m_ZoomPercent > 0 Then size = BaseFontSize * m_ZoomPercent / 100.0F
            Listing.Font = New Font(FontFamily.GenericMonospace, size)
        End Sub

        Private Sub Listing_MouseWheel(sender As Object, e As MouseEventArgs)
            Dim visible As Integer = Math.Max(1, Listing.ClientSize.Height \ Math.Max(1, Listing.ItemHeight))
            If e.Delta < 0 AndAlso Listing.TopIndex + visible >= Listing.Items.Count Then
                GoToPage(m_Page + 1)
            ElseIf e.Delta > 0 AndAlso Listing.TopIndex = 0 Then
                GoToPage(m_Page - 1)
            End If
        End Sub

    End Class

End Namespace
