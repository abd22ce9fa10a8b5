' Plain stand-in for the Access database engine's OLE DB provider (System.Data.OleDb with
' Microsoft.Ace.OleDb.12.0), which Mono lacks. src/DataDemon.vbproj compiles this file into the
' program, so these types stand in place of System.Data's. It hands on to SQLite (Microsoft.Data.Sqlite
' with the system's libsqlite3): the file named by the connection string's Data Source opens as a SQLite
' database (it must exist, as an Access file must), and the given SQL runs on it as it stands, with LEN
' as a function and the positional ? parameters bound in their order. A column declared as a date or
' time reads as a Date, as Access's Date/Time does. Only the members that Express Text and the ADI
' importer call are here.

Imports Microsoft.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Sub Open()
            Dim file As String = ""
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair = part.Split({"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then file = pair(1).Trim()
            Next
            file = file.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Mode = SqliteOpenMode.ReadWrite, .Pooling = False}.ToString())
            Sqlite.Open()
            Sqlite.CreateFunction("LEN", Function(value As Object) If(value Is Nothing OrElse TypeOf value Is DBNull, Nothing, CType(value.ToString().Length, Integer?)))
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Items.Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ' OLE DB binds ? by position; Microsoft.Data.Sqlite binds by name, so each ? outside quotes and
        ' brackets becomes @p1, @p2 ... in its order.
        Private Function ToSqlite() As SqliteCommand
            Dim sql As New Text.StringBuilder
            Dim quote As Char = Nothing
            Dim n As Integer = 0
            For Each c As Char In CommandText
                If quote <> Nothing Then
                    If c = quote Then quote = Nothing
                    sql.Append(c)
                ElseIf c = "'"c Or c = """"c Or c = "["c Then
                    quote = If(c = "["c, "]"c, c)
                    sql.Append(c)
                ElseIf c = "?"c Then
                    n += 1
                    sql.Append("@p" & n)
                Else
                    sql.Append(c)
                End If
            Next
            Dim cmd As New SqliteCommand(sql.ToString(), Connection.Sqlite)
            For i As Integer = 0 To Parameters.Items.Count - 1
                cmd.Parameters.AddWithValue("@p" & (i + 1), If(Parameters.Items(i).Value, DBNull.Value))
            Next
            Return cmd
        End Function

        Public Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Using cmd = ToSqlite()
                Return New OleDbDataReader(cmd.ExecuteReader(), If(behavior = CommandBehavior.CloseConnection, Connection, Nothing))
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' The rows are read at once, so no statement holds the file while the program writes to it with
    ' another connection (Access lets it; SQLite would wait for the reader).
    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly names As New List(Of String)
        Private ReadOnly rows As New List(Of Object())
        Private row As Integer = -1
        Private ReadOnly closes As OleDbConnection

        Friend Sub New(reader As SqliteDataReader, closes As OleDbConnection)
            Me.closes = closes
            Using reader
                Dim dates(reader.FieldCount - 1) As Boolean
                For i As Integer = 0 To reader.FieldCount - 1
                    names.Add(reader.GetName(i))
                    Dim declared = reader.GetDataTypeName(i).ToUpperInvariant()
                    dates(i) = declared.Contains("DATE") Or declared.Contains("TIME")
                Next
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    For i As Integer = 0 To reader.FieldCount - 1
                        values(i) = If(dates(i) AndAlso Not reader.IsDBNull(i), reader.GetDateTime(i), reader.GetValue(i))
                    Next
                    rows.Add(values)
                End While
            End Using
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rows.Count > 0
            End Get
        End Property

        Public Function Read() As Boolean
            row += 1
            Return row < rows.Count
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Dim i = names.FindIndex(Function(n) n.Equals(name, StringComparison.OrdinalIgnoreCase))
                If i < 0 Then Throw New IndexOutOfRangeException(name)
                Return rows(row)(i)
            End Get
        End Property

        Public Sub Close()
            If closes IsNot Nothing Then closes.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

End Namespace
