Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NERIS_mod_rescue_ff() As NERIS_mod_rescue_ffDataTable
        Get
            Return Me.tableNERIS_mod_rescue_ff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNERIS_mod_rescue_ff() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub NERIS_mod_rescue_ffRowChangeEventHandler(ByVal sender As Object, ByVal e As NERIS_mod_rescue_ffRowChangeEvent)
    
    Partial Public Class NERIS_mod_rescue_ffDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_rescue_ffRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_actionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_actions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_impedance_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_impedance_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_maydayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_mayday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_mayday_relative_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_mayday_relative_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_rit_activatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_rit_activated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_room_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_room_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_elevation_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_elevation_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_gas_isolationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_gas_isolation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_removal_path_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_removal_path_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_fire_relative_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_fire_relative_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_rankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_rank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_classificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_classification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_linked_unit_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_linked_unit_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_reported_unit_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_reported_unit_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_unit_contColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_unit_cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_duty_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_duty_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_causeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_cause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_actionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_action
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_ppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_ppe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_incident_commandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_incident_command
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_incident_timelineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_incident_timeline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_casualty_serviceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_casualty_service
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NERIS_mod_rescue_ffRow
            Get
                Return CType(Me.Rows(index),NERIS_mod_rescue_ffRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_rescue_ffRowChanging As NERIS_mod_rescue_ffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_rescue_ffRowChanged As NERIS_mod_rescue_ffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_rescue_ffRowDeleting As NERIS_mod_rescue_ffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_rescue_ffRowDeleted As NERIS_mod_rescue_ffRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_mod_rescue_ffRow(ByVal row As NERIS_mod_rescue_ffRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_mod_rescue_ffRow(ByVal parentCustomersRowByfk_NERIS_mod_rescue_ff_Customers As CustomersRow, ByVal parentNERIS_core_mod_incidentRowByfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident As NERIS_core_mod_incidentRow, ByVal ff_rescue_birth_month_year As String, ByVal ff_rescue_gender As String, ByVal ff_rescue_race As String, ByVal ff_rescue_type As String, ByVal ff_rescue_primary_mode As String, ByVal ff_rescue_actions As String, ByVal ff_rescue_impedance_type As String, ByVal ff_rescue_mayday As ULong, ByVal ff_rescue_mayday_relative_time As String, ByVal ff_rescue_rit_activated As ULong, ByVal ff_rescue_room_type As String, ByVal ff_rescue_elevation_type As String, ByVal ff_rescue_gas_isolation As ULong, ByVal ff_rescue_removal_path_type As String, ByVal ff_rescue_fire_relative_time As String, ByVal ff_casualty_type As String, ByVal ff_casualty_rank As String, ByVal ff_casualty_classification As String, ByVal ff_casualty_linked_unit_id As String, ByVal ff_casualty_reported_unit_id As String, ByVal ff_casualty_unit_cont As ULong, ByVal ff_casualty_duty_type As String, ByVal ff_casualty_cause As String, ByVal ff_casualty_action As String, ByVal ff_casualty_ppe As String, ByVal ff_casualty_incident_command As ULong, ByVal ff_casualty_incident_timeline As String, ByVal ff_casualty_service As Integer) As NERIS_mod_rescue_ffRow
            Dim rowNERIS_mod_rescue_ffRow As NERIS_mod_rescue_ffRow = CType(Me.NewRow,NERIS_mod_rescue_ffRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, ff_rescue_birth_month_year, ff_rescue_gender, ff_rescue_race, ff_rescue_type, ff_rescue_primary_mode, ff_rescue_actions, ff_rescue_impedance_type, ff_rescue_mayday, ff_rescue_mayday_relative_time, ff_rescue_rit_activated, ff_rescue_room_type, ff_rescue_elevation_type, ff_rescue_gas_isolation, ff_rescue_removal_path_type, ff_rescue_fire_relative_time, ff_casualty_type, ff_casualty_rank, ff_casualty_classification, ff_casualty_linked_unit_id, ff_casualty_reported_unit_id, ff_casualty_unit_cont, ff_casualty_duty_type, ff_casualty_cause, ff_casualty_action, ff_casualty_ppe, ff_casualty_incident_command, ff_casualty_incident_timeline, ff_casualty_service}
            If (Not (parentCustomersRowByfk_NERIS_mod_rescue_ff_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_mod_rescue_ff_Customers(0)
            End If
            If (Not (parentNERIS_core_mod_incidentRowByfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident) Is Nothing) Then
                columnValuesArray(2) = parentNERIS_core_mod_incidentRowByfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident(0)
            End If
            rowNERIS_mod_rescue_ffRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_mod_rescue_ffRow)
            Return rowNERIS_mod_rescue_ffRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByRescue_FF_ID(ByVal Rescue_FF_ID As Integer) As NERIS_mod_rescue_ffRow
            Return CType(Me.Rows.Find(New Object() {Rescue_FF_ID}),NERIS_mod_rescue_ffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_mod_rescue_ffDataTable = CType(MyBase.Clone,NERIS_mod_rescue_ffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_mod_rescue_ffDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRescue_FF_ID = MyBase.Columns("Rescue_FF_ID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncident_IncidentID = MyBase.Columns("Incident_IncidentID")
            Me.columnff_rescue_birth_month_year = MyBase.Columns("ff_rescue_birth_month_year")
            Me.columnff_rescue_gender = MyBase.Columns("ff_rescue_gender")
            Me.columnff_rescue_race = MyBase.Columns("ff_rescue_race")
            Me.columnff_rescue_type = MyBase.Columns("ff_rescue_type")
            Me.columnff_rescue_primary_mode = MyBase.Columns("ff_rescue_primary_mode")
            Me.columnff_rescue_actions = MyBase.Columns("ff_rescue_actions")
            Me.columnff_rescue_impedance_type = MyBase.Columns("ff_rescue_impedance_type")
            Me.columnff_rescue_mayday = MyBase.Columns("ff_rescue_mayday")
            Me.columnff_rescue_mayday_relative_time = MyBase.Columns("ff_rescue_mayday_relative_time")
            Me.columnff_rescue_rit_activated = MyBase.Columns("ff_rescue_rit_activated")
            Me.columnff_rescue_room_type = MyBase.Columns("ff_rescue_room_type")
            Me.columnff_rescue_elevation_type = MyBase.Columns("ff_rescue_elevation_type")
            Me.columnff_rescue_gas_isolation = MyBase.Columns("ff_rescue_gas_isolation")
            Me.columnff_rescue_removal_path_type = MyBase.Columns("ff_rescue_removal_path_type")
            Me.columnff_rescue_fire_relative_time = MyBase.Columns("ff_rescue_fire_relative_time")
            Me.columnff_casualty_type = MyBase.Columns("ff_casualty_type")
            Me.columnff_casualty_rank = MyBase.Columns("ff_casualty_rank")
            Me.columnff_casualty_classification = MyBase.Columns("ff_casualty_classification")
            Me.columnff_casualty_linked_unit_id = MyBase.Columns("ff_casualty_linked_unit_id")
            Me.columnff_casualty_reported_unit_id = MyBase.Columns("ff_casualty_reported_unit_id")
            Me.columnff_casualty_unit_cont = MyBase.Columns("ff_casualty_unit_cont")
            Me.columnff_casualty_duty_type = MyBase.Columns("ff_casualty_duty_type")
            Me.columnff_casualty_cause = MyBase.Columns("ff_casualty_cause")
            Me.columnff_casualty_action = MyBase.Columns("ff_casualty_action")
            Me.columnff_casualty_ppe = MyBase.Columns("ff_casualty_ppe")
            Me.columnff_casualty_incident_command = MyBase.Columns("ff_casualty_incident_command")
            Me.columnff_casualty_incident_timeline = MyBase.Columns("ff_casualty_incident_timeline")
            Me.columnff_casualty_service = MyBase.Columns("ff_casualty_service")
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NERIS_mod_rescue_ffRow
        Inherits Global.System.Data.DataRow
        
        Private tableNERIS_mod_rescue_ff As NERIS_mod_rescue_ffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNERIS_mod_rescue_ff = CType(Me.Table,NERIS_mod_rescue_ffDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rescue_FF_ID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_rescue_ff.Rescue_FF_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.Rescue_FF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Customers_CustomerID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_rescue_ff.Customers_CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.Customers_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Incident_IncidentID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_rescue_ff.Incident_IncidentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.Incident_IncidentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_birth_month_year() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_birth_month_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_birth_month_year' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_birth_month_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_genderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_gender' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_genderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_race() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_raceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_race' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_raceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_type' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_primary_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_primary_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_primary_mode' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_primary_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_actions() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_actionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_actions' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_actionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_impedance_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_impedance_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_impedance_type' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_impedance_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_mayday() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_maydayColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_mayday' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_maydayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_mayday_relative_time() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_mayday_relative_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_mayday_relative_time' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_mayday_relative_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_rit_activated() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_rit_activatedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_rit_activated' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_rit_activatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_room_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_room_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_room_type' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_room_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_elevation_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_elevation_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_elevation_type' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_elevation_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_gas_isolation() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_gas_isolationColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_gas_isolation' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_gas_isolationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_removal_path_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_removal_path_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_removal_path_type' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_removal_path_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_rescue_fire_relative_time() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_fire_relative_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_rescue_fire_relative_time' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_fire_relative_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_type' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_rank() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_rankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_rank' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_rankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_classification() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_classificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_classification' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_classificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_linked_unit_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_linked_unit_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_linked_unit_id' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_linked_unit_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_reported_unit_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_reported_unit_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_reported_unit_id' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_reported_unit_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_unit_cont() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_unit_contColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_unit_cont' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_unit_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_duty_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_duty_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_duty_type' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_duty_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_cause() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_causeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_cause' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_causeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_action() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_action' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_actionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_ppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_ppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_ppe' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_ppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_incident_command() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_incident_commandColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_incident_command' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_incident_commandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_incident_timeline() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_incident_timelineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_incident_timeline' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_incident_timelineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ff_casualty_service() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_serviceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ff_casualty_service' in table 'NERIS_mod_rescue_ff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_serviceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_birth_month_yearNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_birth_month_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_birth_month_yearNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_birth_month_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_genderNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_genderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_genderNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_genderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_raceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_raceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_raceNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_raceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_typeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_primary_modeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_primary_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_primary_modeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_primary_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_actionsNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_actionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_actionsNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_actionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_impedance_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_impedance_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_impedance_typeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_impedance_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_maydayNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_maydayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_maydayNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_maydayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_mayday_relative_timeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_mayday_relative_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_mayday_relative_timeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_mayday_relative_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_rit_activatedNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_rit_activatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_rit_activatedNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_rit_activatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_room_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_room_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_room_typeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_room_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_elevation_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_elevation_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_elevation_typeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_elevation_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_gas_isolationNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_gas_isolationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_gas_isolationNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_gas_isolationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_removal_path_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_removal_path_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_removal_path_typeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_removal_path_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_rescue_fire_relative_timeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_rescue_fire_relative_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_rescue_fire_relative_timeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_rescue_fire_relative_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_typeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_rankNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_rankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_rankNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_rankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_classificationNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_classificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_classificationNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_classificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_linked_unit_idNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_linked_unit_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_linked_unit_idNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_linked_unit_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_reported_unit_idNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_reported_unit_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_reported_unit_idNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_reported_unit_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_unit_contNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_unit_contColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_unit_contNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_unit_contColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_duty_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_duty_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_duty_typeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_duty_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_causeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_causeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_causeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_causeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_actionNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_actionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_actionNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_actionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_ppeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_ppeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_ppeNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_ppeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_incident_commandNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_incident_commandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_incident_commandNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_incident_commandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_incident_timelineNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_incident_timelineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_incident_timelineNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_incident_timelineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isff_casualty_serviceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_ff.ff_casualty_serviceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setff_casualty_serviceNull()
            Me(Me.tableNERIS_mod_rescue_ff.ff_casualty_serviceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class NERIS_mod_rescue_ffRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NERIS_mod_rescue_ffRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As NERIS_mod_rescue_ffRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As NERIS_mod_rescue_ffRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
