Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NERIS_mod_rescue_nonff() As NERIS_mod_rescue_nonffDataTable
        Get
            Return Me.tableNERIS_mod_rescue_nonff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNERIS_mod_rescue_nonff() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub NERIS_mod_rescue_nonffRowChangeEventHandler(ByVal sender As Object, ByVal e As NERIS_mod_rescue_nonffRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NERIS_mod_rescue_nonffDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_rescue_nonffRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_mod_rescue_nonff"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Rescue_nonFF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRescue_nonFF_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Customers_CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomers_CustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Incident_IncidentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncident_IncidentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_birth_month_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_birth_month_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_gender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_raceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_race
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_presence_knownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_presence_known
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_primary_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_primary_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_actionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_actions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_impedance_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_impedance_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_room_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_room_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_elevation_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_elevation_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_gas_isolationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_gas_isolation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_removal_path_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_removal_path_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_rescue_fire_relative_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_rescue_fire_relative_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_casualty_casualty_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_casualty_casualty_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nonff_casualty_casualty_causeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonff_casualty_casualty_cause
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NERIS_mod_rescue_nonffRow
            Get
                Return CType(Me.Rows(index),NERIS_mod_rescue_nonffRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_rescue_nonffRowChanging As NERIS_mod_rescue_nonffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_rescue_nonffRowChanged As NERIS_mod_rescue_nonffRowChangeEventHandler
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NERIS_mod_rescue_nonffRow
        Inherits Global.System.Data.DataRow
        
        Private tableNERIS_mod_rescue_nonff As NERIS_mod_rescue_nonffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNERIS_mod_rescue_nonff = CType(Me.Table,NERIS_mod_rescue_nonffDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rescue_nonFF_ID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_rescue_nonff.Rescue_nonFF_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.Rescue_nonFF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Customers_CustomerID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_rescue_nonff.Customers_CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.Customers_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Incident_IncidentID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_rescue_nonff.Incident_IncidentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.Incident_IncidentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_birth_month_year() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_birth_month_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_birth_month_year' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_birth_month_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_genderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_gender' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_genderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_race() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_raceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_race' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_raceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_type' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_presence_known() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_presence_knownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_presence_known' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_presence_knownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_primary_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_primary_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_primary_mode' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_primary_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_actions() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_actionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_actions' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_actionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_impedance_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_impedance_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_impedance_type' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_impedance_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_room_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_room_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_room_type' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_room_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_elevation_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_elevation_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_elevation_type' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_elevation_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_gas_isolation() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_gas_isolationColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_gas_isolation' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_gas_isolationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_removal_path_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_removal_path_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_removal_path_type' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_removal_path_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_rescue_fire_relative_time() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_fire_relative_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_rescue_fire_relative_time' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_fire_relative_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_casualty_casualty_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_casualty_casualty_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_casualty_casualty_type' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_casualty_casualty_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nonff_casualty_casualty_cause() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_rescue_nonff.nonff_casualty_casualty_causeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonff_casualty_casualty_cause' in table 'NERIS_mod_rescue_nonff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_rescue_nonff.nonff_casualty_casualty_causeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_birth_month_yearNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_birth_month_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_birth_month_yearNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_birth_month_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_genderNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_genderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_genderNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_genderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_raceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_raceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_raceNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_raceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_typeNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_presence_knownNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_presence_knownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_presence_knownNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_presence_knownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_primary_modeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_primary_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_primary_modeNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_primary_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_actionsNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_actionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_actionsNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_actionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_impedance_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_impedance_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_impedance_typeNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_impedance_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_room_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_room_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_room_typeNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_room_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_elevation_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_elevation_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_elevation_typeNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_elevation_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_gas_isolationNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_gas_isolationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_gas_isolationNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_gas_isolationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_removal_path_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_removal_path_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_removal_path_typeNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_removal_path_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_rescue_fire_relative_timeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_fire_relative_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_rescue_fire_relative_timeNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_rescue_fire_relative_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_casualty_casualty_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_casualty_casualty_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_casualty_casualty_typeNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_casualty_casualty_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnonff_casualty_casualty_causeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_rescue_nonff.nonff_casualty_casualty_causeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnonff_casualty_casualty_causeNull()
            Me(Me.tableNERIS_mod_rescue_nonff.nonff_casualty_casualty_causeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class NERIS_mod_rescue_nonffRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NERIS_mod_rescue_nonffRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As NERIS_mod_rescue_nonffRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As NERIS_mod_rescue_nonffRow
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
