Imports System.Reflection
Imports MySql.Data.MySqlClient

'Typed DataSet and TableAdapters: every adapter's SELECT queries run against src/schema.sql.
Public Class TableAdapterTests

    <Fact>
    Public Sub EverySelectQueryRunsAgainstTheSchema()
        Dim failures As New List(Of String)
        ' Finds every TableAdapter class of the typed DataSet by namespace and name suffix;
        ' NotEmpty makes sure the filter matched something, so the test cannot pass by checking
        ' nothing.
        Dim adapters = GetType(Data_Demon.DataDemonDataSet).Assembly.GetTypes().
            Where(Function(t) t.Namespace = "Data_Demon.DataDemonDataSetTableAdapters" AndAlso t.Name.EndsWith("TableAdapter")).ToList()
        Assert.NotEmpty(adapters)
        Using conn As New MySqlConnection(Db.ConnectionString)
            conn.Open()
            For Each t In adapters
                Dim adapter = Activator.CreateInstance(t)
                ' Reads each adapter's non-public CommandCollection, which holds its query
                ' commands; only those starting with SELECT, after leading whitespace and in any
                ' case, are run.
                Dim commands = CType(t.GetProperty("CommandCollection", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(adapter), MySqlCommand())
                For Each cmd In commands.Where(Function(c) c.CommandText.TrimStart().StartsWith("SELECT", StringComparison.OrdinalIgnoreCase))
                    cmd.Connection = conn
                    For Each p As MySqlParameter In cmd.Parameters
                        ' Every parameter gets DBNull so each query can execute without real
                        ' values, which checks that its tables and columns exist in the schema.
                        p.Value = DBNull.Value
                    Next
                    Try
                        ' The reader is closed at once because a MySQL connection allows only one
                        ' open reader, and the same connection runs the next command.
                        cmd.ExecuteReader().Close()
                    Catch ex As MySqlException
                        ' Failures are collected with the adapter's name so one run reports every
                        ' query that fails.
                        failures.Add(t.Name & ": " & ex.Message)
                    End Try
                Next
            Next
        End Using
        Assert.Empty(failures)
    End Sub

    'A member points report row edited, then deleted, through its adapter changes that row alone, not the
    'customer's other rows.
    <Fact>
    Public Sub MemberPointsReportRowsAreSavedOneByOne()
        Dim customer = Db.NewCustomer()
        Db.BehindLicence(customer)
        Db.Exec("INSERT INTO MemberPointsReport (Customers_CustomerID, LastName, Activity, Points) VALUES (@p0, 'Adams', 'Drill', 1), (@p0, 'Baker', 'Drill', 1)", customer)
        Dim report = Function() Convert.ToString(Db.Scalar("SELECT GROUP_CONCAT(CONCAT_WS(' ', LastName, Points) ORDER BY LastName SEPARATOR '|') FROM MemberPointsReport WHERE Customers_CustomerID = @p0", customer))
        Dim adapter As New Data_Demon.DataDemonDataSetTableAdapters.MemberPointsReportTableAdapter()
        Dim table As New Data_Demon.DataDemonDataSet.MemberPointsReportDataTable()
        ' Fill loads both of this customer's rows; changing Points on the first and calling Update
        ' sends only that modified row, so Baker stays at 1.00.
        adapter.Fill(table, customer)
        table(0).Points = 5
        adapter.Update(table)
        Assert.Equal("Adams 5.00|Baker 1.00", report())
        ' Delete marks the row, and the next Update removes only it from the database.
        table(0).Delete()
        adapter.Update(table)
        Assert.Equal("Baker 1.00", report())
    End Sub
End Class
