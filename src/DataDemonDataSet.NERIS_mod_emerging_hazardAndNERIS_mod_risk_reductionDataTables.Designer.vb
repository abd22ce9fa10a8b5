Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_mod_emerging_hazardDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_emerging_hazardRow)
        
        Private columnEmergingHazzardID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncident_IncidentID As Global.System.Data.DataColumn
        
        Private columnelec_category As Global.System.Data.DataColumn
        
        Private columnelec_type As Global.System.Data.DataColumn
        
        Private columnelec_subtype As Global.System.Data.DataColumn
        
        Private columnelec_target As Global.System.Data.DataColumn
        
        Private columnelec_suppress As Global.System.Data.DataColumn
        
        Private columnelec_reignition As Global.System.Data.DataColumn
        
        Private columnelec_vehicle_status As Global.System.Data.DataColumn
        
        Private columnpowergen_hardware_type As Global.System.Data.DataColumn
        
        Private columnpowergen_pv_ignition As Global.System.Data.DataColumn
        
        Private columnpowergen_pv_type As Global.System.Data.DataColumn
        
        Private columncsst_ignition_source As Global.System.Data.DataColumn
        
        Private columncsst_lightning As Global.System.Data.DataColumn
        
        Private columncsst_grounded As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_emerging_hazardRowChanged As NERIS_mod_emerging_hazardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_emerging_hazardRowDeleting As NERIS_mod_emerging_hazardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_emerging_hazardRowDeleted As NERIS_mod_emerging_hazardRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_mod_emerging_hazardRow(ByVal row As NERIS_mod_emerging_hazardRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_mod_emerging_hazardRow(ByVal parentCustomersRowByfk_NERIS_mod_emerging_hazard_Customers As CustomersRow, ByVal parentNERIS_core_mod_incidentRowByfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident As NERIS_core_mod_incidentRow, ByVal elec_category As String, ByVal elec_type As String, ByVal elec_subtype As String, ByVal elec_target As String, ByVal elec_suppress As String, ByVal elec_reignition As ULong, ByVal elec_vehicle_status As ULong, ByVal powergen_hardware_type As String, ByVal powergen_pv_ignition As String, ByVal powergen_pv_type As String, ByVal csst_ignition_source As ULong, ByVal csst_lightning As String, ByVal csst_grounded As String) As NERIS_mod_emerging_hazardRow
            Dim rowNERIS_mod_emerging_hazardRow As NERIS_mod_emerging_hazardRow = CType(Me.NewRow,NERIS_mod_emerging_hazardRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, elec_category, elec_type, elec_subtype, elec_target, elec_suppress, elec_reignition, elec_vehicle_status, powergen_hardware_type, powergen_pv_ignition, powergen_pv_type, csst_ignition_source, csst_lightning, csst_grounded}
            If (Not (parentCustomersRowByfk_NERIS_mod_emerging_hazard_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_mod_emerging_hazard_Customers(0)
            End If
            If (Not (parentNERIS_core_mod_incidentRowByfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident) Is Nothing) Then
                columnValuesArray(2) = parentNERIS_core_mod_incidentRowByfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident(0)
            End If
            rowNERIS_mod_emerging_hazardRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_mod_emerging_hazardRow)
            Return rowNERIS_mod_emerging_hazardRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByEmergingHazzardID(ByVal EmergingHazzardID As Integer) As NERIS_mod_emerging_hazardRow
            Return CType(Me.Rows.Find(New Object() {EmergingHazzardID}),NERIS_mod_emerging_hazardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_mod_emerging_hazardDataTable = CType(MyBase.Clone,NERIS_mod_emerging_hazardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_mod_emerging_hazardDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEmergingHazzardID = MyBase.Columns("EmergingHazzardID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncident_IncidentID = MyBase.Columns("Incident_IncidentID")
            Me.columnelec_category = MyBase.Columns("elec_category")
            Me.columnelec_type = MyBase.Columns("elec_type")
            Me.columnelec_subtype = MyBase.Columns("elec_subtype")
            Me.columnelec_target = MyBase.Columns("elec_target")
            Me.columnelec_suppress = MyBase.Columns("elec_suppress")
            Me.columnelec_reignition = MyBase.Columns("elec_reignition")
            Me.columnelec_vehicle_status = MyBase.Columns("elec_vehicle_status")
            Me.columnpowergen_hardware_type = MyBase.Columns("powergen_hardware_type")
            Me.columnpowergen_pv_ignition = MyBase.Columns("powergen_pv_ignition")
            Me.columnpowergen_pv_type = MyBase.Columns("powergen_pv_type")
            Me.columncsst_ignition_source = MyBase.Columns("csst_ignition_source")
            Me.columncsst_lightning = MyBase.Columns("csst_lightning")
            Me.columncsst_grounded = MyBase.Columns("csst_grounded")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEmergingHazzardID = New Global.System.Data.DataColumn("EmergingHazzardID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergingHazzardID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncident_IncidentID = New Global.System.Data.DataColumn("Incident_IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncident_IncidentID)
            Me.columnelec_category = New Global.System.Data.DataColumn("elec_category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelec_category)
            Me.columnelec_type = New Global.System.Data.DataColumn("elec_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelec_type)
            Me.columnelec_subtype = New Global.System.Data.DataColumn("elec_subtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelec_subtype)
            Me.columnelec_target = New Global.System.Data.DataColumn("elec_target", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelec_target)
            Me.columnelec_suppress = New Global.System.Data.DataColumn("elec_suppress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelec_suppress)
            Me.columnelec_reignition = New Global.System.Data.DataColumn("elec_reignition", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelec_reignition)
            Me.columnelec_vehicle_status = New Global.System.Data.DataColumn("elec_vehicle_status", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnelec_vehicle_status)
            Me.columnpowergen_hardware_type = New Global.System.Data.DataColumn("powergen_hardware_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpowergen_hardware_type)
            Me.columnpowergen_pv_ignition = New Global.System.Data.DataColumn("powergen_pv_ignition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpowergen_pv_ignition)
            Me.columnpowergen_pv_type = New Global.System.Data.DataColumn("powergen_pv_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpowergen_pv_type)
            Me.columncsst_ignition_source = New Global.System.Data.DataColumn("csst_ignition_source", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsst_ignition_source)
            Me.columncsst_lightning = New Global.System.Data.DataColumn("csst_lightning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsst_lightning)
            Me.columncsst_grounded = New Global.System.Data.DataColumn("csst_grounded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsst_grounded)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmergingHazzardID}, true))
            Me.columnEmergingHazzardID.AutoIncrement = true
            Me.columnEmergingHazzardID.AutoIncrementSeed = -1
            Me.columnEmergingHazzardID.AutoIncrementStep = -1
            Me.columnEmergingHazzardID.AllowDBNull = false
            Me.columnEmergingHazzardID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnIncident_IncidentID.AllowDBNull = false
            Me.columnelec_category.MaxLength = 255
            Me.columnelec_type.MaxLength = 255
            Me.columnelec_subtype.MaxLength = 255
            Me.columnelec_target.MaxLength = 255
            Me.columnelec_suppress.MaxLength = 255
            Me.columnpowergen_hardware_type.MaxLength = 255
            Me.columnpowergen_pv_ignition.MaxLength = 255
            Me.columnpowergen_pv_type.MaxLength = 255
            Me.columncsst_lightning.MaxLength = 255
            Me.columncsst_grounded.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_mod_emerging_hazardRow() As NERIS_mod_emerging_hazardRow
            Return CType(Me.NewRow,NERIS_mod_emerging_hazardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_mod_emerging_hazardRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_mod_emerging_hazardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_mod_emerging_hazardRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_emerging_hazardRowChanged(Me, New NERIS_mod_emerging_hazardRowChangeEvent(CType(e.Row,NERIS_mod_emerging_hazardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_mod_emerging_hazardRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_emerging_hazardRowChanging(Me, New NERIS_mod_emerging_hazardRowChangeEvent(CType(e.Row,NERIS_mod_emerging_hazardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_mod_emerging_hazardRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_emerging_hazardRowDeleted(Me, New NERIS_mod_emerging_hazardRowChangeEvent(CType(e.Row,NERIS_mod_emerging_hazardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_mod_emerging_hazardRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_emerging_hazardRowDeleting(Me, New NERIS_mod_emerging_hazardRowChangeEvent(CType(e.Row,NERIS_mod_emerging_hazardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_mod_emerging_hazardRow(ByVal row As NERIS_mod_emerging_hazardRow)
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
            attribute2.FixedValue = "NERIS_mod_emerging_hazardDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NERIS_mod_risk_reductionDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_risk_reductionRow)
        
        Private columnRiskID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncident_IncidentID As Global.System.Data.DataColumn
        
        Private columnsmoke_alarm_presence As Global.System.Data.DataColumn
        
        Private columnsmoke_alarm_type As Global.System.Data.DataColumn
        
        Private columnsmoke_alarm_working As Global.System.Data.DataColumn
        
        Private columnsmoke_alarm_operation As Global.System.Data.DataColumn
        
        Private columnsmoke_alarm_operation_fail As Global.System.Data.DataColumn
        
        Private columnsmoke_alarm_operation_action As Global.System.Data.DataColumn
        
        Private columnfire_alarm_presence As Global.System.Data.DataColumn
        
        Private columnfire_alarm_type As Global.System.Data.DataColumn
        
        Private columnfire_alarm_operation As Global.System.Data.DataColumn
        
        Private columnother_alarm_presence As Global.System.Data.DataColumn
        
        Private columnother_alarm_type As Global.System.Data.DataColumn
        
        Private columnfire_suppression_presence As Global.System.Data.DataColumn
        
        Private columnfire_suppression_type As Global.System.Data.DataColumn
        
        Private columnfire_suppression_full_partial As Global.System.Data.DataColumn
        
        Private columnfire_suppression_operation As Global.System.Data.DataColumn
        
        Private columnfire_suppression_operation_sprinkler As Global.System.Data.DataColumn
        
        Private columnfire_suppression_operation_failure As Global.System.Data.DataColumn
        
        Private columncooking_fire_suppression_presence As Global.System.Data.DataColumn
        
        Private columncooking_fire_suppression_type As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_mod_risk_reduction"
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
        Public ReadOnly Property RiskIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskID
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
        Public ReadOnly Property smoke_alarm_presenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmoke_alarm_presence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property smoke_alarm_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmoke_alarm_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property smoke_alarm_workingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmoke_alarm_working
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property smoke_alarm_operationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmoke_alarm_operation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property smoke_alarm_operation_failColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmoke_alarm_operation_fail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property smoke_alarm_operation_actionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmoke_alarm_operation_action
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_alarm_presenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_alarm_presence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_alarm_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_alarm_type
            End Get
        End Property
        
    End Class
    
End Class
