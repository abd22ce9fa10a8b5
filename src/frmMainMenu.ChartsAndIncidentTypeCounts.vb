' Builds the incident summary charts on the main menu from two MySQL tables, Incidents (coded by a
' three-digit NFIRS type) and NERIS_core_mod_incident (coded by a text type string), for
' GlobalCustomerID between StartDate and EndDate. LoadCharts drives everything: it zeroes the
' shared counter fields, calls each count method, derives the Other count from what is left, then
' draws two pie charts and a monthly bar chart from those fields. Each count method runs the NFIRS
' query first, which assigns the field, and then the NERIS query, which adds to it, so that order
' must be kept. A failing query only shows a message box, and the charts are still drawn from
' whatever counts were reached.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Math
Imports Newtonsoft.Json
Imports System.Net.Http.Headers
Imports System.Web.Script.Serialization
Imports System.Text.Json

Partial Public Class frmMainMenu
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    ''' <summary>
    ''' Shows the wait cursor for the whole refresh, since every count opens its own database
    ''' connection and the form would otherwise look frozen.
    ''' </summary>
    Public Sub LoadCharts()
        Try
            Dim c As Integer
            Me.Cursor = Cursors.WaitCursor
            ' Points are cleared up front, so if anything throws before the redraw the charts are
            ' left empty rather than showing numbers from an earlier date range.
            Me.IncidenTotalsPieChart.Series(0).Points.Clear()
            Me.IncidentPercentagePieChart.Series(0).Points.Clear()
            Me.IncidentCountByMonthChart.Series(0).Points.Clear()
            'Reset all counters to zero
            IncidentCount = 0
            ' Zeroing matters even though each NFIRS query assigns its field: if that query fails,
            ' the NERIS query adds onto this zero instead of onto the previous run's total.
            FireCount = 0
            RescueCount = 0
            EmsCount = 0
            AlarmActivationCount = 0
            HazardCount = 0
            OtherCount = 0

            ' The monthly fields are cleared here because the bar chart below plots JanCount
            ' through DecCount after the monthly calls, and anything left from a prior load would
            ' show up in the bars.
            JanCount = 0
            FebCount = 0
            MarCount = 0
            AprCount = 0
            MayCount = 0
            JunCount = 0
            JulCount = 0
            AugCount = 0
            SepCount = 0
            OctCount = 0
            NovCount = 0
            DecCount = 0

            Year0Count = 0
            Year1Count = 0
            Year2Count = 0
            Year3Count = 0
            Year4Count = 0
            Year5Count = 0
            Year6Count = 0
            Year7Count = 0
            Year8Count = 0
            Year9Count = 0

            'Total number of incidents for the date range
            TotalIncidentCount()

            'All of the type incident counts
            TotalFireCount()
            ' Every type count except TotalHazardCount combines an NFIRS query and a NERIS query;
            ' the hazard count comes from NERIS rows only, so NFIRS rows with hazard codes fall
            ' into Other.
            TotalEmsCount()
            TotalRescueCount()
            TotalHazardCount()
            TotalAlarmActivationCount()

            'Monthly Count Totals
            GetMonthlyIncidentTotalsNFIRS()
            ' Both monthly calls run in turn, NFIRS first, before any chart is drawn.
            GetMonthlyIncidentTotalsNERIS()


            'Get mutual aid given totals
            MutualAidGivenTotals()

            'Get the mutual aid received totals
            MutualAidReceivedTotals()

            'Get the number of "other" incidents
            OtherCount = IncidentCount - FireCount - EmsCount - RescueCount - HazardCount - AlarmActivationCount


            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '     Incident Totals Pie Chart
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Me.IncidenTotalsPieChart.Titles(0).Text = "Total Number of Incidents  " & IncidentCount
            ' "#VALX" puts each slice's category name in the legend and "#VALY" labels the slice
            ' with its raw count, unlike the second pie, which shows percentages.
            Me.IncidenTotalsPieChart.Series(0).IsValueShownAsLabel = True
            Me.IncidenTotalsPieChart.Series(0).LegendText = "#VALX"
            Me.IncidenTotalsPieChart.Series(0).Label = "#VALY"
            Me.IncidenTotalsPieChart.Series(0).Points.Clear()

            ' Other is IncidentCount minus the five type counts, e.g. 120 total with Fire 20, EMS
            ' 60, Rescue 10, Hazard 5 and Alarm 15 leaves 10. A NERIS row whose type string
            ' matches more than one pattern is counted in each, so Other can reach zero or below,
            ' and the > 0 test then leaves it off.
            c = 0
            ' Only categories with a positive count get a slice, so c tracks the index of the
            ' point just added. For example, with Fire 0 and EMS 5, EMS becomes point 0 and is
            ' coloured through Points(0).
            If FireCount > 0 Then
                Me.IncidenTotalsPieChart.Series(0).Points.AddXY("Fire", FireCount)
                Me.IncidenTotalsPieChart.Series(0).Points(c).Color = Color.Crimson
                c = c + 1
            End If

            If EmsCount > 0 Then
                Me.IncidenTotalsPieChart.Series(0).Points.AddXY("EMS", EmsCount)
                Me.IncidenTotalsPieChart.Series(0).Points(c).Color = Color.SkyBlue
                c = c + 1
            End If

            If RescueCount > 0 Then
                Me.IncidenTotalsPieChart.Series(0).Points.AddXY("Rescue", RescueCount)
                Me.IncidenTotalsPieChart.Series(0).Points(c).Color = Color.Orange
                c = c + 1
            End If

            If AlarmActivationCount > 0 Then
                Me.IncidenTotalsPieChart.Series(0).Points.AddXY("Alarm Activation", AlarmActivationCount)
                Me.IncidenTotalsPieChart.Series(0).Points(c).Color = Color.DarkGray
                c = c + 1
            End If

            If HazardCount > 0 Then
                Me.IncidenTotalsPieChart.Series(0).Points.AddXY("Hazardous Situation", HazardCount)
                Me.IncidenTotalsPieChart.Series(0).Points(c).Color = Color.MediumAquamarine
                c = c + 1
            End If

            If OtherCount > 0 Then
                Me.IncidenTotalsPieChart.Series(0).Points.AddXY("Other", OtherCount)
                ' Other is always the last slice added, so c is not advanced after it.
                Me.IncidenTotalsPieChart.Series(0).Points(c).Color = Color.MediumPurple
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '          Incident Percentage Pie Chart
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Me.IncidentPercentagePieChart.Titles(0).Text = "Incident Percentages by Type"
            Me.IncidentPercentagePieChart.Series(0).IsValueShownAsLabel = True
            Me.IncidentPercentagePieChart.Series(0).LegendText = "#VALX"
            ' "#PERCENT{P0}" labels each slice with its share of the plotted slices, rounded to a
            ' whole percent. Fire 10 and EMS 30 show as 25% and 75%. The share is taken over the
            ' slices shown, not over IncidentCount.
            Me.IncidentPercentagePieChart.Series(0).Label = "#PERCENT{P0}"
            Me.IncidentPercentagePieChart.Series(0).Points.Clear()

            ' Same category order, same zero-skipping and same colours as the totals pie, so both
            ' legends line up.
            c = 0
            If FireCount > 0 Then
                Me.IncidentPercentagePieChart.Series(0).Points.AddXY("Fire", FireCount)
                Me.IncidentPercentagePieChart.Series(0).Points(c).Color = Color.Crimson
                c = c + 1
            End If

            If EmsCount > 0 Then
                Me.IncidentPercentagePieChart.Series(0).Points.AddXY("EMS", EmsCount)
                Me.IncidentPercentagePieChart.Series(0).Points(c).Color = Color.SkyBlue
                c = c + 1
            End If

            If RescueCount > 0 Then
                Me.IncidentPercentagePieChart.Series(0).Points.AddXY("Rescue", RescueCount)
                Me.IncidentPercentagePieChart.Series(0).Points(c).Color = Color.Orange
                c = c + 1
            End If

            If AlarmActivationCount > 0 Then
                Me.IncidentPercentagePieChart.Series(0).Points.AddXY("Alarm Activation", AlarmActivationCount)
                Me.IncidentPercentagePieChart.Series(0).Points(c).Color = Color.DarkGray
                c = c + 1
            End If

            If HazardCount > 0 Then
                Me.IncidentPercentagePieChart.Series(0).Points.AddXY("Hazardous Situation", HazardCount)
                Me.IncidentPercentagePieChart.Series(0).Points(c).Color = Color.MediumAquamarine
                c = c + 1
            End If

            If OtherCount > 0 Then
                Me.IncidentPercentagePieChart.Series(0).Points.AddXY("Other", OtherCount)
                Me.IncidentPercentagePieChart.Series(0).Points(c).Color = Color.MediumPurple
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '          Incident Count By Month Bar Chart
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Me.IncidentCountByMonthChart.ChartAreas(0).AxisX.LineWidth = 0
            Me.IncidentCountByMonthChart.ChartAreas(0).AxisX.MajorGrid.Enabled = False
            Me.IncidentCountByMonthChart.ChartAreas(0).AxisX.Interval = 1

            Me.IncidentCountByMonthChart.Series(0).Points.Clear()
            ' All twelve months are added even when their count is zero, always in Jan to Dec
            ' order, so a bar's position always matches its month.
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Jan", JanCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Feb", FebCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Mar", MarCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Apr", AprCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("May", MayCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Jun", JunCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Jul", JulCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Aug", AugCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Sep", SepCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Oct", OctCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Nov", NovCount)
            Me.IncidentCountByMonthChart.Series(0).Points.AddXY("Dec", DecCount)

            ' The cursor is restored on both the normal path and the error path.
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Only errors that escape the count methods reach this handler, since each of those
            ' methods catches and reports its own query failures.
            MessageBox.Show(ex.Message, "Error loading charts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    'Gets the various incident type totals
    Public Sub TotalIncidentCount()
        'This section gets a complete count of all incidents recorded
        Try
            ' Adds the NFIRS and NERIS counts. For example, 40 Incidents rows plus 15 NERIS rows
            ' give IncidentCount 55. BETWEEN includes both StartDate and EndDate. The NFIRS table
            ' is filtered on DispatchDateNFIRS and the NERIS table on DispatchDate.
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim QueryString As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID  AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            ' Assigns rather than adds, so this NFIRS query has to run before the NERIS query
            ' below, which adds onto it.
            IncidentCount = DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            ' When this query fails, IncidentCount keeps its value from before the call (zero
            ' after LoadCharts' reset), and the NERIS block below still runs and adds its count.
            MessageBox.Show(ex.Message, "Error loading total NFIRS incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        'Adds all NERIS Incidents
        Try
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            Dim QueryString As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  AND DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            ' Accumulates onto the NFIRS total, so calling this method twice in a row without a
            ' reset would not double the count, because the first block reassigns.
            IncidentCount = IncidentCount + DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading total NERIS incidents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub TotalFireCount()
        Try
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' Left(IncidentTypeNFIRS,3) is compared as text, which works for plain three-digit
            ' codes. Code 111 gives '111' and is counted, while 200 falls outside '100' to '199'.
            Dim QueryString As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID  AND (Left(IncidentTypeNFIRS,3) >='100' AND Left(IncidentTypeNFIRS,3) <='199') AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            ' Sets FireCount from the NFIRS rows. The NERIS block below then adds to it.
            FireCount = DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading NFIRS Fire count", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'NERIS Fire Counts
        Try
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' LIKE '%|FIRE%' counts any row whose incident_final_type contains "|FIRE" anywhere,
            ' so the text after it does not matter.
            Dim QueryString As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  AND incident_final_type LIKE '%|FIRE%' AND DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            ' Adds the NERIS fire rows to the NFIRS fire count already stored.
            FireCount = FireCount + DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading NERIS Fire count", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub TotalEmsCount()
        Try
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' EMS takes NFIRS codes 300 to 321 and the rescue count takes 322 to 399. The two
            ' ranges split the 300 series without overlap, so an NFIRS row lands in at most one of
            ' them.
            Dim QueryString As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID  AND (Left(IncidentTypeNFIRS,3) >='300' AND Left(IncidentTypeNFIRS,3) <='321') AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            ' Assigns the NFIRS EMS count, which the NERIS block then adds to.
            EmsCount = DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading NFIRS EMS count", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'NERIS EMS Counts
        Try
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' NERIS medical incidents are found by the "|MEDICAL" substring in
            ' incident_final_type.
            Dim QueryString As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  AND incident_final_type LIKE '%|MEDICAL%' AND DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            ' Adds the NERIS medical rows onto the NFIRS EMS count.
            EmsCount = EmsCount + DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading NERIS EMS count", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub TotalRescueCount()
        Try
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' Starts at '322', right after the EMS range ends at '321'.
            Dim QueryString As String = "SELECT Count(*) FROM Incidents WHERE Customers_CustomerID = @CustomerID  AND (Left(IncidentTypeNFIRS,3) >='322' AND Left(IncidentTypeNFIRS,3) <='399') AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            ' Assigns the NFIRS rescue count before the NERIS rows are added.
            RescueCount = DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading NFIRS rescue count", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'NERIS Rescue Counts
        Try
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' Matches any incident_final_type containing "|RESCUE". A NERIS row is counted again
            ' here if its type string also matched another category's pattern.
            Dim QueryString As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @CustomerID  AND incident_final_type Like '%|RESCUE%' AND DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            RescueCount = RescueCount + DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading NERIS rescue count", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub TotalHazardCount()

        Try
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' A single query, so HazardCount is simply assigned. If it fails, HazardCount keeps
            ' the zero set by LoadCharts.
            Dim QueryString As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE incident_final_type Like '%|HAZSIT%' AND Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            ' HazardCount comes only from NERIS rows that contain "|HAZSIT".
            HazardCount = DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading NERIS Hazard", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Public Sub TotalAlarmActivationCount()
        Try
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' Alarm activations on the NFIRS side are codes 700 to 799, compared as
            ' three-character text like the other ranges.
            Dim QueryString As String = "SELECT Count(*) FROM Incidents WHERE (Left(IncidentTypeNFIRS,3) >='700' AND Left(IncidentTypeNFIRS,3) <='799') AND Customers_CustomerID = @CustomerID AND DispatchDateNFIRS BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            ' Assigns the NFIRS alarm count, which the NERIS block below adds to.
            AlarmActivationCount = DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading NFIRS Alarm Activation", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Try
            Using DatabaseConnection As New MySqlConnection(MySqlDatabaseConnectionString)
            ' The pattern includes the comma and space, so only type strings containing the exact
            ' text "|PUBSERV, ALARMS" are counted.
            Dim QueryString As String = "SELECT Count(*) FROM NERIS_core_mod_incident WHERE incident_final_type Like '%|PUBSERV, ALARMS%' AND Customers_CustomerID = @CustomerID AND DispatchDate BETWEEN @StartDate AND @EndDate"

            Dim DatabaseCommand As New MySqlCommand(QueryString, DatabaseConnection)
            DatabaseCommand.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            DatabaseCommand.Parameters.AddWithValue("@StartDate", StartDate)
            DatabaseCommand.Parameters.AddWithValue("@EndDate", EndDate)
            DatabaseConnection.Open()
            ' Adds the NERIS alarm rows onto the NFIRS alarm count, which finishes the last type
            ' total used in the Other subtraction.
            AlarmActivationCount = AlarmActivationCount + DatabaseCommand.ExecuteScalar
            DatabaseConnection.Close()
            DatabaseCommand.Dispose()
            DatabaseConnection.Dispose()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading NERIS Alarm Activation", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
