Imports System.Reflection
Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'The local MariaDB loaded with src/schema.sql, and what a successful licence check and login leave behind.
Public Module Db
    Public ReadOnly ConnectionString As String =
        If(Environment.GetEnvironmentVariable("DATADEMON_TEST_DB"), "server=127.0.0.1;user id=datademon;password=datademon;database=datademon;persistsecurityinfo=True")

    Public Function Exec(sql As String, ParamArray args() As Object) As Integer
        Using conn As New MySqlConnection(ConnectionString), cmd As New MySqlCommand(sql, conn)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            conn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(sql As String, ParamArray args() As Object) As Object
        Using conn As New MySqlConnection(ConnectionString), cmd As New MySqlCommand(sql, conn)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    'A new department: its Customers row (what the licence check looks up) and its station settings.
    Public Function NewCustomer(Optional fdid As String = "12345") As Integer
        Exec("INSERT INTO Customers (FDID, Active, Suspended, ImporterName) VALUES (@p0, 1, 0, '')", fdid)
        Dim id As Integer = CInt(Scalar("SELECT MAX(CustomerID) FROM Customers"))
        Exec("INSERT INTO FireStation (Customers_CustomerID, FDID, State, Station, AutoLogoutTime) VALUES (@p0, @p1, 'NY', 'Test Station', 20)", id, fdid)
        Return id
    End Function

    'Sets what frmLogin leaves after its licence check: the connection string and the customer id.
    Public Sub BehindLicence(customerId As Integer)
        Dim login = Data_Demon.My.MyProject.Forms.frmLogin
        login.MySqlDatabaseConnectionString = ConnectionString
        login.GlobalCustomerID = customerId.ToString
        login.DepartmentFDID = "12345"
        Data_Demon.My.MySettings.Default("DataDemonConnectionString") = ConnectionString
        Data_Demon.My.MySettings.Default("DataDemonConnectionString1") = ConnectionString
    End Sub
End Module

'Answers the modal dialogs a job shows: message boxes are closed with their default button and their text
'kept; the forms named in Close are closed as soon as they show.
Public Class DialogWatcher
    Implements IDisposable
    Private WithEvents tick As New Timer With {.Interval = 100}
    Public ReadOnly Seen As New List(Of String)
    Public ReadOnly CloseForms As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    'Runs once on each form of the given type name when it first shows, instead of closing it.
    Public ReadOnly OnShown As New Dictionary(Of String, Action(Of Form))
    Private ReadOnly handled As New HashSet(Of Form)

    Public Sub New(ParamArray closeForms() As String)
        Me.CloseForms.AddRange(closeForms)
        tick.Start()
    End Sub

    Private Sub Poll(sender As Object, e As EventArgs) Handles tick.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim name As String = f.GetType().Name
            If name.Contains("MessageBox") Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Seen.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
                f.DialogResult = Answer
                f.Close()
            ElseIf OnShown.ContainsKey(name) AndAlso f.Visible AndAlso handled.Add(f) Then
                Seen.Add(name)
                OnShown(name)(f)
            ElseIf CloseForms.Contains(name) AndAlso f.Visible Then
                Seen.Add(name)
                f.DialogResult = DialogResult.Cancel
                f.Close()
            End If
        Next
    End Sub

    'Runs the message loop until the condition holds or the time is up.
    Public Shared Function PumpUntil(condition As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim stopAt = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function

    'A user's pick in Mono's file dialog: the file's folder typed in its file name box and opened, then the file's name.
    'A whole path is refused while the folder that the dialog remembers from an earlier run no longer exists.
    'The user looks at each folder first: Mono makes its pictures' thumbnails on a thread that ends the program when
    'the dialog closes before it is done.
    Public Shared Sub PickFile(dialog As FileDialog, file As String)
        Dim field = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
        For Each typed In {IO.Path.GetDirectoryName(file), IO.Path.GetFileName(file)}
            PumpUntil(Function() False, 1)
            CType(field("fileNameComboBox"), ComboBox).Text = typed
            CType(field("openSaveButton"), Button).PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tick.Stop()
        tick.Dispose()
    End Sub
End Class

'A user's click on a grid row and typing into the grid's current cell.
Public Module Grids
    'A click on the grid row that shows the given text.
    Public Sub ClickRow(grid As DataGridView, text As String)
        Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) CStr(c.FormattedValue) = text))
        grid.CurrentCell = row.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        Application.DoEvents()
    End Sub

    'Typing into the grid's current cell.
    Public Sub TypeInCell(grid As DataGridView, text As String)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        Application.DoEvents()
    End Sub
End Module
