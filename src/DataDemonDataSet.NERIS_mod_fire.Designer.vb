Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NERIS_mod_fire() As NERIS_mod_fireDataTable
        Get
            Return Me.tableNERIS_mod_fire
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNERIS_mod_fire() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub NERIS_mod_fireRowChangeEventHandler(ByVal sender As Object, ByVal e As NERIS_mod_fireRowChangeEvent)
    
    Partial Public Class NERIS_mod_fireDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_fireRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_fireRowChanged As NERIS_mod_fireRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_fireRowDeleting As NERIS_mod_fireRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_fireRowDeleted As NERIS_mod_fireRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_mod_fireRow(ByVal row As NERIS_mod_fireRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_mod_fireRow(ByVal parentCustomersRowByfk_NERIS_mod_fire_Customers As CustomersRow, ByVal parentNERIS_core_mod_incidentRowByfk_NERIS_mod_fire_NERIS_core_mod_incident As NERIS_core_mod_incidentRow, ByVal fire_suppression_appliance As String, ByVal fire_water_supply As String, ByVal fire_investigation_need As String, ByVal fire_investigation_type As String, ByVal structure_progression_conditions As String, ByVal structure_damage As String, ByVal structure_room_of_origin As String, ByVal structure_fire_cause As String, ByVal outside_fire_cause As String, ByVal structure_floor_of_origin As Integer, ByVal outside_fire_acres_burned As Integer, ByVal structure_arrival_conditions As String) As NERIS_mod_fireRow
            Dim rowNERIS_mod_fireRow As NERIS_mod_fireRow = CType(Me.NewRow,NERIS_mod_fireRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, fire_suppression_appliance, fire_water_supply, fire_investigation_need, fire_investigation_type, structure_progression_conditions, structure_damage, structure_room_of_origin, structure_fire_cause, outside_fire_cause, structure_floor_of_origin, outside_fire_acres_burned, structure_arrival_conditions}
            If (Not (parentCustomersRowByfk_NERIS_mod_fire_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_mod_fire_Customers(0)
            End If
            If (Not (parentNERIS_core_mod_incidentRowByfk_NERIS_mod_fire_NERIS_core_mod_incident) Is Nothing) Then
                columnValuesArray(2) = parentNERIS_core_mod_incidentRowByfk_NERIS_mod_fire_NERIS_core_mod_incident(0)
            End If
            rowNERIS_mod_fireRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_mod_fireRow)
            Return rowNERIS_mod_fireRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByFireID(ByVal FireID As Integer) As NERIS_mod_fireRow
            Return CType(Me.Rows.Find(New Object() {FireID}),NERIS_mod_fireRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_mod_fireDataTable = CType(MyBase.Clone,NERIS_mod_fireDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_mod_fireDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFireID = MyBase.Columns("FireID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncident_IncidentID = MyBase.Columns("Incident_IncidentID")
            Me.columnfire_suppression_appliance = MyBase.Columns("fire_suppression_appliance")
            Me.columnfire_water_supply = MyBase.Columns("fire_water_supply")
            Me.columnfire_investigation_need = MyBase.Columns("fire_investigation_need")
            Me.columnfire_investigation_type = MyBase.Columns("fire_investigation_type")
            Me.columnstructure_progression_conditions = MyBase.Columns("structure_progression_conditions")
            Me.columnstructure_damage = MyBase.Columns("structure_damage")
            Me.columnstructure_room_of_origin = MyBase.Columns("structure_room_of_origin")
            Me.columnstructure_fire_cause = MyBase.Columns("structure_fire_cause")
            Me.columnoutside_fire_cause = MyBase.Columns("outside_fire_cause")
            Me.columnstructure_floor_of_origin = MyBase.Columns("structure_floor_of_origin")
            Me.columnoutside_fire_acres_burned = MyBase.Columns("outside_fire_acres_burned")
            Me.columnstructure_arrival_conditions = MyBase.Columns("structure_arrival_conditions")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFireID = New Global.System.Data.DataColumn("FireID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFireID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncident_IncidentID = New Global.System.Data.DataColumn("Incident_IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncident_IncidentID)
            Me.columnfire_suppression_appliance = New Global.System.Data.DataColumn("fire_suppression_appliance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_appliance)
            Me.columnfire_water_supply = New Global.System.Data.DataColumn("fire_water_supply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_water_supply)
            Me.columnfire_investigation_need = New Global.System.Data.DataColumn("fire_investigation_need", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_investigation_need)
            Me.columnfire_investigation_type = New Global.System.Data.DataColumn("fire_investigation_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_investigation_type)
            Me.columnstructure_progression_conditions = New Global.System.Data.DataColumn("structure_progression_conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_progression_conditions)
            Me.columnstructure_damage = New Global.System.Data.DataColumn("structure_damage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_damage)
            Me.columnstructure_room_of_origin = New Global.System.Data.DataColumn("structure_room_of_origin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_room_of_origin)
            Me.columnstructure_fire_cause = New Global.System.Data.DataColumn("structure_fire_cause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_fire_cause)
            Me.columnoutside_fire_cause = New Global.System.Data.DataColumn("outside_fire_cause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutside_fire_cause)
            Me.columnstructure_floor_of_origin = New Global.System.Data.DataColumn("structure_floor_of_origin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_floor_of_origin)
            Me.columnoutside_fire_acres_burned = New Global.System.Data.DataColumn("outside_fire_acres_burned", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutside_fire_acres_burned)
            Me.columnstructure_arrival_conditions = New Global.System.Data.DataColumn("structure_arrival_conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_arrival_conditions)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFireID}, true))
            Me.columnFireID.AutoIncrement = true
            Me.columnFireID.AutoIncrementSeed = -1
            Me.columnFireID.AutoIncrementStep = -1
            Me.columnFireID.AllowDBNull = false
            Me.columnFireID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnfire_suppression_appliance.MaxLength = 255
            Me.columnfire_water_supply.MaxLength = 255
            Me.columnfire_investigation_need.MaxLength = 255
            Me.columnfire_investigation_type.MaxLength = 255
            Me.columnstructure_progression_conditions.MaxLength = 255
            Me.columnstructure_damage.MaxLength = 255
            Me.columnstructure_room_of_origin.MaxLength = 255
            Me.columnstructure_fire_cause.MaxLength = 255
            Me.columnoutside_fire_cause.MaxLength = 255
            Me.columnstructure_arrival_conditions.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_mod_fireRow() As NERIS_mod_fireRow
            Return CType(Me.NewRow,NERIS_mod_fireRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_mod_fireRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_mod_fireRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_mod_fireRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_fireRowChanged(Me, New NERIS_mod_fireRowChangeEvent(CType(e.Row,NERIS_mod_fireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_mod_fireRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_fireRowChanging(Me, New NERIS_mod_fireRowChangeEvent(CType(e.Row,NERIS_mod_fireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_mod_fireRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_fireRowDeleted(Me, New NERIS_mod_fireRowChangeEvent(CType(e.Row,NERIS_mod_fireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_mod_fireRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_fireRowDeleting(Me, New NERIS_mod_fireRowChangeEvent(CType(e.Row,NERIS_mod_fireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_mod_fireRow(ByVal row As NERIS_mod_fireRow)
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
            attribute2.FixedValue = "NERIS_mod_fireDataTable"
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
    Partial Public Class NERIS_mod_fireRow
        Inherits Global.System.Data.DataRow
        
        Private tableNERIS_mod_fire As NERIS_mod_fireDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNERIS_mod_fire = CType(Me.Table,NERIS_mod_fireDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FireID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_fire.FireIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.FireIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Customers_CustomerID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_fire.Customers_CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.Customers_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Incident_IncidentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.Incident_IncidentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Incident_IncidentID' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.Incident_IncidentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_appliance() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.fire_suppression_applianceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_appliance' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.fire_suppression_applianceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_water_supply() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.fire_water_supplyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_water_supply' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.fire_water_supplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_investigation_need() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.fire_investigation_needColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_investigation_need' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.fire_investigation_needColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_investigation_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.fire_investigation_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_investigation_type' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.fire_investigation_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_progression_conditions() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.structure_progression_conditionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_progression_conditions' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.structure_progression_conditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_damage() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.structure_damageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_damage' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.structure_damageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_room_of_origin() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.structure_room_of_originColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_room_of_origin' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.structure_room_of_originColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_fire_cause() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.structure_fire_causeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_fire_cause' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.structure_fire_causeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property outside_fire_cause() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.outside_fire_causeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outside_fire_cause' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.outside_fire_causeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_floor_of_origin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.structure_floor_of_originColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_floor_of_origin' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.structure_floor_of_originColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property outside_fire_acres_burned() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.outside_fire_acres_burnedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outside_fire_acres_burned' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.outside_fire_acres_burnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_arrival_conditions() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_fire.structure_arrival_conditionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_arrival_conditions' in table 'NERIS_mod_fire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_fire.structure_arrival_conditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIncident_IncidentIDNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.Incident_IncidentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIncident_IncidentIDNull()
            Me(Me.tableNERIS_mod_fire.Incident_IncidentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_suppression_applianceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.fire_suppression_applianceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_suppression_applianceNull()
            Me(Me.tableNERIS_mod_fire.fire_suppression_applianceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_water_supplyNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.fire_water_supplyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_water_supplyNull()
            Me(Me.tableNERIS_mod_fire.fire_water_supplyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_investigation_needNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.fire_investigation_needColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_investigation_needNull()
            Me(Me.tableNERIS_mod_fire.fire_investigation_needColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isfire_investigation_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.fire_investigation_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setfire_investigation_typeNull()
            Me(Me.tableNERIS_mod_fire.fire_investigation_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isstructure_progression_conditionsNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.structure_progression_conditionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setstructure_progression_conditionsNull()
            Me(Me.tableNERIS_mod_fire.structure_progression_conditionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isstructure_damageNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.structure_damageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setstructure_damageNull()
            Me(Me.tableNERIS_mod_fire.structure_damageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isstructure_room_of_originNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.structure_room_of_originColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setstructure_room_of_originNull()
            Me(Me.tableNERIS_mod_fire.structure_room_of_originColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isstructure_fire_causeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.structure_fire_causeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setstructure_fire_causeNull()
            Me(Me.tableNERIS_mod_fire.structure_fire_causeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isoutside_fire_causeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.outside_fire_causeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setoutside_fire_causeNull()
            Me(Me.tableNERIS_mod_fire.outside_fire_causeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isstructure_floor_of_originNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.structure_floor_of_originColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setstructure_floor_of_originNull()
            Me(Me.tableNERIS_mod_fire.structure_floor_of_originColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isoutside_fire_acres_burnedNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.outside_fire_acres_burnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setoutside_fire_acres_burnedNull()
            Me(Me.tableNERIS_mod_fire.outside_fire_acres_burnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isstructure_arrival_conditionsNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_fire.structure_arrival_conditionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setstructure_arrival_conditionsNull()
            Me(Me.tableNERIS_mod_fire.structure_arrival_conditionsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class NERIS_mod_fireRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NERIS_mod_fireRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As NERIS_mod_fireRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As NERIS_mod_fireRow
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
