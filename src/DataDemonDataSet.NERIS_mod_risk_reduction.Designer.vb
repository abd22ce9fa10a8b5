Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NERIS_mod_risk_reduction() As NERIS_mod_risk_reductionDataTable
        Get
            Return Me.tableNERIS_mod_risk_reduction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNERIS_mod_risk_reduction() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub NERIS_mod_risk_reductionRowChangeEventHandler(ByVal sender As Object, ByVal e As NERIS_mod_risk_reductionRowChangeEvent)
    
    Partial Public Class NERIS_mod_risk_reductionDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_risk_reductionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_alarm_operationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_alarm_operation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property other_alarm_presenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnother_alarm_presence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property other_alarm_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnother_alarm_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_suppression_presenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_suppression_presence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_suppression_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_suppression_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_suppression_full_partialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_suppression_full_partial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_suppression_operationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_suppression_operation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_suppression_operation_sprinklerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_suppression_operation_sprinkler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_suppression_operation_failureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_suppression_operation_failure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cooking_fire_suppression_presenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncooking_fire_suppression_presence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cooking_fire_suppression_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncooking_fire_suppression_type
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NERIS_mod_risk_reductionRow
            Get
                Return CType(Me.Rows(index),NERIS_mod_risk_reductionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_risk_reductionRowChanging As NERIS_mod_risk_reductionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_risk_reductionRowChanged As NERIS_mod_risk_reductionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_risk_reductionRowDeleting As NERIS_mod_risk_reductionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_risk_reductionRowDeleted As NERIS_mod_risk_reductionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_mod_risk_reductionRow(ByVal row As NERIS_mod_risk_reductionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_mod_risk_reductionRow(ByVal parentCustomersRowByfk_NERIS_mod_risk_reduction_Customers As CustomersRow, ByVal parentNERIS_core_mod_incidentRowByfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident As NERIS_core_mod_incidentRow, ByVal smoke_alarm_presence As String, ByVal smoke_alarm_type As String, ByVal smoke_alarm_working As ULong, ByVal smoke_alarm_operation As String, ByVal smoke_alarm_operation_fail As String, ByVal smoke_alarm_operation_action As String, ByVal fire_alarm_presence As String, ByVal fire_alarm_type As String, ByVal fire_alarm_operation As String, ByVal other_alarm_presence As String, ByVal other_alarm_type As String, ByVal fire_suppression_presence As String, ByVal fire_suppression_type As String, ByVal fire_suppression_full_partial As String, ByVal fire_suppression_operation As String, ByVal fire_suppression_operation_sprinkler As Integer, ByVal fire_suppression_operation_failure As String, ByVal cooking_fire_suppression_presence As String, ByVal cooking_fire_suppression_type As String) As NERIS_mod_risk_reductionRow
            Dim rowNERIS_mod_risk_reductionRow As NERIS_mod_risk_reductionRow = CType(Me.NewRow,NERIS_mod_risk_reductionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, smoke_alarm_presence, smoke_alarm_type, smoke_alarm_working, smoke_alarm_operation, smoke_alarm_operation_fail, smoke_alarm_operation_action, fire_alarm_presence, fire_alarm_type, fire_alarm_operation, other_alarm_presence, other_alarm_type, fire_suppression_presence, fire_suppression_type, fire_suppression_full_partial, fire_suppression_operation, fire_suppression_operation_sprinkler, fire_suppression_operation_failure, cooking_fire_suppression_presence, cooking_fire_suppression_type}
            If (Not (parentCustomersRowByfk_NERIS_mod_risk_reduction_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_mod_risk_reduction_Customers(0)
            End If
            If (Not (parentNERIS_core_mod_incidentRowByfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident) Is Nothing) Then
                columnValuesArray(2) = parentNERIS_core_mod_incidentRowByfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident(0)
            End If
            rowNERIS_mod_risk_reductionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_mod_risk_reductionRow)
            Return rowNERIS_mod_risk_reductionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByRiskID(ByVal RiskID As Integer) As NERIS_mod_risk_reductionRow
            Return CType(Me.Rows.Find(New Object() {RiskID}),NERIS_mod_risk_reductionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_mod_risk_reductionDataTable = CType(MyBase.Clone,NERIS_mod_risk_reductionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_mod_risk_reductionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRiskID = MyBase.Columns("RiskID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncident_IncidentID = MyBase.Columns("Incident_IncidentID")
            Me.columnsmoke_alarm_presence = MyBase.Columns("smoke_alarm_presence")
            Me.columnsmoke_alarm_type = MyBase.Columns("smoke_alarm_type")
            Me.columnsmoke_alarm_working = MyBase.Columns("smoke_alarm_working")
            Me.columnsmoke_alarm_operation = MyBase.Columns("smoke_alarm_operation")
            Me.columnsmoke_alarm_operation_fail = MyBase.Columns("smoke_alarm_operation_fail")
            Me.columnsmoke_alarm_operation_action = MyBase.Columns("smoke_alarm_operation_action")
            Me.columnfire_alarm_presence = MyBase.Columns("fire_alarm_presence")
            Me.columnfire_alarm_type = MyBase.Columns("fire_alarm_type")
            Me.columnfire_alarm_operation = MyBase.Columns("fire_alarm_operation")
            Me.columnother_alarm_presence = MyBase.Columns("other_alarm_presence")
            Me.columnother_alarm_type = MyBase.Columns("other_alarm_type")
            Me.columnfire_suppression_presence = MyBase.Columns("fire_suppression_presence")
            Me.columnfire_suppression_type = MyBase.Columns("fire_suppression_type")
            Me.columnfire_suppression_full_partial = MyBase.Columns("fire_suppression_full_partial")
            Me.columnfire_suppression_operation = MyBase.Columns("fire_suppression_operation")
            Me.columnfire_suppression_operation_sprinkler = MyBase.Columns("fire_suppression_operation_sprinkler")
            Me.columnfire_suppression_operation_failure = MyBase.Columns("fire_suppression_operation_failure")
            Me.columncooking_fire_suppression_presence = MyBase.Columns("cooking_fire_suppression_presence")
            Me.columncooking_fire_suppression_type = MyBase.Columns("cooking_fire_suppression_type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRiskID = New Global.System.Data.DataColumn("RiskID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncident_IncidentID = New Global.System.Data.DataColumn("Incident_IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncident_IncidentID)
            Me.columnsmoke_alarm_presence = New Global.System.Data.DataColumn("smoke_alarm_presence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_presence)
            Me.columnsmoke_alarm_type = New Global.System.Data.DataColumn("smoke_alarm_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_type)
            Me.columnsmoke_alarm_working = New Global.System.Data.DataColumn("smoke_alarm_working", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_working)
            Me.columnsmoke_alarm_operation = New Global.System.Data.DataColumn("smoke_alarm_operation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_operation)
            Me.columnsmoke_alarm_operation_fail = New Global.System.Data.DataColumn("smoke_alarm_operation_fail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_operation_fail)
            Me.columnsmoke_alarm_operation_action = New Global.System.Data.DataColumn("smoke_alarm_operation_action", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_operation_action)
            Me.columnfire_alarm_presence = New Global.System.Data.DataColumn("fire_alarm_presence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_alarm_presence)
            Me.columnfire_alarm_type = New Global.System.Data.DataColumn("fire_alarm_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_alarm_type)
            Me.columnfire_alarm_operation = New Global.System.Data.DataColumn("fire_alarm_operation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_alarm_operation)
            Me.columnother_alarm_presence = New Global.System.Data.DataColumn("other_alarm_presence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_alarm_presence)
            Me.columnother_alarm_type = New Global.System.Data.DataColumn("other_alarm_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_alarm_type)
            Me.columnfire_suppression_presence = New Global.System.Data.DataColumn("fire_suppression_presence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_presence)
            Me.columnfire_suppression_type = New Global.System.Data.DataColumn("fire_suppression_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_type)
            Me.columnfire_suppression_full_partial = New Global.System.Data.DataColumn("fire_suppression_full_partial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_full_partial)
            Me.columnfire_suppression_operation = New Global.System.Data.DataColumn("fire_suppression_operation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_operation)
            Me.columnfire_suppression_operation_sprinkler = New Global.System.Data.DataColumn("fire_suppression_operation_sprinkler", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_operation_sprinkler)
            Me.columnfire_suppression_operation_failure = New Global.System.Data.DataColumn("fire_suppression_operation_failure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_operation_failure)
            Me.columncooking_fire_suppression_presence = New Global.System.Data.DataColumn("cooking_fire_suppression_presence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncooking_fire_suppression_presence)
            Me.columncooking_fire_suppression_type = New Global.System.Data.DataColumn("cooking_fire_suppression_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncooking_fire_suppression_type)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRiskID}, true))
            Me.columnRiskID.AutoIncrement = true
            Me.columnRiskID.AutoIncrementSeed = -1
            Me.columnRiskID.AutoIncrementStep = -1
            Me.columnRiskID.AllowDBNull = false
            Me.columnRiskID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnsmoke_alarm_presence.MaxLength = 255
            Me.columnsmoke_alarm_type.MaxLength = 255
            Me.columnsmoke_alarm_operation.MaxLength = 255
            Me.columnsmoke_alarm_operation_fail.MaxLength = 255
            Me.columnsmoke_alarm_operation_action.MaxLength = 255
            Me.columnfire_alarm_presence.MaxLength = 255
            Me.columnfire_alarm_type.MaxLength = 255
            Me.columnfire_alarm_operation.MaxLength = 255
            Me.columnother_alarm_presence.MaxLength = 255
            Me.columnother_alarm_type.MaxLength = 255
            Me.columnfire_suppression_presence.MaxLength = 255
            Me.columnfire_suppression_type.MaxLength = 255
            Me.columnfire_suppression_full_partial.MaxLength = 255
            Me.columnfire_suppression_operation.MaxLength = 255
            Me.columnfire_suppression_operation_failure.MaxLength = 255
            Me.columncooking_fire_suppression_presence.MaxLength = 255
            Me.columncooking_fire_suppression_type.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_mod_risk_reductionRow() As NERIS_mod_risk_reductionRow
            Return CType(Me.NewRow,NERIS_mod_risk_reductionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_mod_risk_reductionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_mod_risk_reductionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_mod_risk_reductionRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_risk_reductionRowChanged(Me, New NERIS_mod_risk_reductionRowChangeEvent(CType(e.Row,NERIS_mod_risk_reductionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_mod_risk_reductionRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_risk_reductionRowChanging(Me, New NERIS_mod_risk_reductionRowChangeEvent(CType(e.Row,NERIS_mod_risk_reductionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_mod_risk_reductionRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_risk_reductionRowDeleted(Me, New NERIS_mod_risk_reductionRowChangeEvent(CType(e.Row,NERIS_mod_risk_reductionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_mod_risk_reductionRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_risk_reductionRowDeleting(Me, New NERIS_mod_risk_reductionRowChangeEvent(CType(e.Row,NERIS_mod_risk_reductionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_mod_risk_reductionRow(ByVal row As NERIS_mod_risk_reductionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataDemonDataSet = New DataDemonDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "NERIS_mod_risk_reductionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NERIS_mod_risk_reductionRow
        Inherits Global.System.Data.DataRow
        
        Private tableNERIS_mod_risk_reduction As NERIS_mod_risk_reductionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNERIS_mod_risk_reduction = CType(Me.Table,NERIS_mod_risk_reductionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RiskID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_risk_reduction.RiskIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.RiskIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Customers_CustomerID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_risk_reduction.Customers_CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.Customers_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Incident_IncidentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.Incident_IncidentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Incident_IncidentID' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.Incident_IncidentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_presence() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_presenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_presence' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_presenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_type' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_working() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_workingColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_working' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_workingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_operation() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_operation' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_operation_fail() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operation_failColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_operation_fail' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operation_failColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_operation_action() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operation_actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_operation_action' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operation_actionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_alarm_presence() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.fire_alarm_presenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_alarm_presence' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.fire_alarm_presenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_alarm_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.fire_alarm_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_alarm_type' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.fire_alarm_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_alarm_operation() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.fire_alarm_operationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_alarm_operation' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.fire_alarm_operationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property other_alarm_presence() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.other_alarm_presenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'other_alarm_presence' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.other_alarm_presenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property other_alarm_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.other_alarm_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'other_alarm_type' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.other_alarm_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_presence() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_presenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_presence' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_presenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_type' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_full_partial() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_full_partialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_full_partial' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_full_partialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_operation() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_operationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_operation' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_operationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_operation_sprinkler() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_operation_sprinklerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_operation_sprinkler' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_operation_sprinklerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_operation_failure() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_operation_failureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_operation_failure' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_operation_failureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cooking_fire_suppression_presence() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.cooking_fire_suppression_presenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cooking_fire_suppression_presence' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.cooking_fire_suppression_presenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cooking_fire_suppression_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_risk_reduction.cooking_fire_suppression_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cooking_fire_suppression_type' in table 'NERIS_mod_risk_reduction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_risk_reduction.cooking_fire_suppression_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIncident_IncidentIDNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.Incident_IncidentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIncident_IncidentIDNull()
            Me(Me.tableNERIS_mod_risk_reduction.Incident_IncidentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issmoke_alarm_presenceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.smoke_alarm_presenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsmoke_alarm_presenceNull()
            Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_presenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issmoke_alarm_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.smoke_alarm_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsmoke_alarm_typeNull()
            Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issmoke_alarm_workingNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.smoke_alarm_workingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsmoke_alarm_workingNull()
            Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_workingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issmoke_alarm_operationNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsmoke_alarm_operationNull()
            Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issmoke_alarm_operation_failNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operation_failColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsmoke_alarm_operation_failNull()
            Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operation_failColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issmoke_alarm_operation_actionNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operation_actionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsmoke_alarm_operation_actionNull()
            Me(Me.tableNERIS_mod_risk_reduction.smoke_alarm_operation_actionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_alarm_presenceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.fire_alarm_presenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_alarm_presenceNull()
            Me(Me.tableNERIS_mod_risk_reduction.fire_alarm_presenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_alarm_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.fire_alarm_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_alarm_typeNull()
            Me(Me.tableNERIS_mod_risk_reduction.fire_alarm_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_alarm_operationNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.fire_alarm_operationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_alarm_operationNull()
            Me(Me.tableNERIS_mod_risk_reduction.fire_alarm_operationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isother_alarm_presenceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.other_alarm_presenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setother_alarm_presenceNull()
            Me(Me.tableNERIS_mod_risk_reduction.other_alarm_presenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isother_alarm_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.other_alarm_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setother_alarm_typeNull()
            Me(Me.tableNERIS_mod_risk_reduction.other_alarm_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_suppression_presenceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.fire_suppression_presenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_suppression_presenceNull()
            Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_presenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_suppression_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.fire_suppression_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_suppression_typeNull()
            Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_suppression_full_partialNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.fire_suppression_full_partialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_suppression_full_partialNull()
            Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_full_partialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_suppression_operationNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.fire_suppression_operationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_suppression_operationNull()
            Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_operationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_suppression_operation_sprinklerNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.fire_suppression_operation_sprinklerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_suppression_operation_sprinklerNull()
            Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_operation_sprinklerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_suppression_operation_failureNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.fire_suppression_operation_failureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_suppression_operation_failureNull()
            Me(Me.tableNERIS_mod_risk_reduction.fire_suppression_operation_failureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscooking_fire_suppression_presenceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.cooking_fire_suppression_presenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcooking_fire_suppression_presenceNull()
            Me(Me.tableNERIS_mod_risk_reduction.cooking_fire_suppression_presenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscooking_fire_suppression_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_risk_reduction.cooking_fire_suppression_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcooking_fire_suppression_typeNull()
            Me(Me.tableNERIS_mod_risk_reduction.cooking_fire_suppression_typeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class NERIS_mod_risk_reductionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NERIS_mod_risk_reductionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As NERIS_mod_risk_reductionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As NERIS_mod_risk_reductionRow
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
