Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_mod_civic_locationDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_civic_locationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLocationID = New Global.System.Data.DataColumn("LocationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncident_IncidentID = New Global.System.Data.DataColumn("Incident_IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncident_IncidentID)
            Me.columnnl_structure = New Global.System.Data.DataColumn("nl_structure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_structure)
            Me.columnnl_subsite = New Global.System.Data.DataColumn("nl_subsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_subsite)
            Me.columnnl_site = New Global.System.Data.DataColumn("nl_site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_site)
            Me.columnan_prefix = New Global.System.Data.DataColumn("an_prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnan_prefix)
            Me.columnan_number = New Global.System.Data.DataColumn("an_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnan_number)
            Me.columnan_suffix = New Global.System.Data.DataColumn("an_suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnan_suffix)
            Me.columnan_complete = New Global.System.Data.DataColumn("an_complete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnan_complete)
            Me.columnan_distance_marker = New Global.System.Data.DataColumn("an_distance_marker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnan_distance_marker)
            Me.columnsn_pre_modifier = New Global.System.Data.DataColumn("sn_pre_modifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_pre_modifier)
            Me.columnsn_pre_dir = New Global.System.Data.DataColumn("sn_pre_dir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_pre_dir)
            Me.columnsn_pre_type = New Global.System.Data.DataColumn("sn_pre_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_pre_type)
            Me.columnsn_pre_type_separator = New Global.System.Data.DataColumn("sn_pre_type_separator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_pre_type_separator)
            Me.columnsn_street_name = New Global.System.Data.DataColumn("sn_street_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_street_name)
            Me.columnsn_post_type = New Global.System.Data.DataColumn("sn_post_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_post_type)
            Me.columnsn_post_directional = New Global.System.Data.DataColumn("sn_post_directional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_post_directional)
            Me.columnsn_post_modifier = New Global.System.Data.DataColumn("sn_post_modifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_post_modifier)
            Me.columnsn_dir_of_travel = New Global.System.Data.DataColumn("sn_dir_of_travel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsn_dir_of_travel)
            Me.columnnl_wing = New Global.System.Data.DataColumn("nl_wing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_wing)
            Me.columnnl_floor = New Global.System.Data.DataColumn("nl_floor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_floor)
            Me.columnnl_unit_pre_type = New Global.System.Data.DataColumn("nl_unit_pre_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_unit_pre_type)
            Me.columnnl_unit_value = New Global.System.Data.DataColumn("nl_unit_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_unit_value)
            Me.columnnl_room = New Global.System.Data.DataColumn("nl_room", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_room)
            Me.columnnl_section = New Global.System.Data.DataColumn("nl_section", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_section)
            Me.columnnl_row = New Global.System.Data.DataColumn("nl_row", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_row)
            Me.columnnl_seat = New Global.System.Data.DataColumn("nl_seat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_seat)
            Me.columnnl_additional_info = New Global.System.Data.DataColumn("nl_additional_info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_additional_info)
            Me.columnnl_marker = New Global.System.Data.DataColumn("nl_marker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_marker)
            Me.columncsop_postal_comm = New Global.System.Data.DataColumn("csop_postal_comm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_postal_comm)
            Me.columncsop_neighborhood_comm = New Global.System.Data.DataColumn("csop_neighborhood_comm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_neighborhood_comm)
            Me.columncsop_unincorporated_comm = New Global.System.Data.DataColumn("csop_unincorporated_comm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_unincorporated_comm)
            Me.columncsop_incorporated_muni = New Global.System.Data.DataColumn("csop_incorporated_muni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_incorporated_muni)
            Me.columncsop_county = New Global.System.Data.DataColumn("csop_county", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_county)
            Me.columncsop_state = New Global.System.Data.DataColumn("csop_state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_state)
            Me.columncsop_postal_code = New Global.System.Data.DataColumn("csop_postal_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_postal_code)
            Me.columncsop_postal_code_ext = New Global.System.Data.DataColumn("csop_postal_code_ext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_postal_code_ext)
            Me.columncsop_country = New Global.System.Data.DataColumn("csop_country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_country)
            Me.columnplace = New Global.System.Data.DataColumn("place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplace)
            Me.columnadditional_attributes = New Global.System.Data.DataColumn("additional_attributes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadditional_attributes)
            Me.columncross_street = New Global.System.Data.DataColumn("cross_street", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncross_street)
            Me.columntype_cross_street = New Global.System.Data.DataColumn("type_cross_street", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype_cross_street)
            Me.columncross_street1 = New Global.System.Data.DataColumn("cross_street1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncross_street1)
            Me.columncross_street2 = New Global.System.Data.DataColumn("cross_street2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncross_street2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLocationID}, true))
            Me.columnLocationID.AutoIncrement = true
            Me.columnLocationID.AutoIncrementSeed = -1
            Me.columnLocationID.AutoIncrementStep = -1
            Me.columnLocationID.AllowDBNull = false
            Me.columnLocationID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnIncident_IncidentID.AllowDBNull = false
            Me.columnnl_structure.MaxLength = 255
            Me.columnnl_subsite.MaxLength = 255
            Me.columnnl_site.MaxLength = 255
            Me.columnan_prefix.MaxLength = 255
            Me.columnan_suffix.MaxLength = 255
            Me.columnan_complete.MaxLength = 255
            Me.columnan_distance_marker.MaxLength = 255
            Me.columnsn_pre_modifier.MaxLength = 255
            Me.columnsn_pre_dir.MaxLength = 255
            Me.columnsn_pre_type.MaxLength = 255
            Me.columnsn_pre_type_separator.MaxLength = 255
            Me.columnsn_street_name.MaxLength = 255
            Me.columnsn_post_type.MaxLength = 255
            Me.columnsn_post_directional.MaxLength = 255
            Me.columnsn_post_modifier.MaxLength = 255
            Me.columnsn_dir_of_travel.MaxLength = 255
            Me.columnnl_wing.MaxLength = 255
            Me.columnnl_floor.MaxLength = 255
            Me.columnnl_unit_pre_type.MaxLength = 255
            Me.columnnl_unit_value.MaxLength = 255
            Me.columnnl_room.MaxLength = 255
            Me.columnnl_section.MaxLength = 255
            Me.columnnl_row.MaxLength = 255
            Me.columnnl_seat.MaxLength = 255
            Me.columnnl_additional_info.MaxLength = 255
            Me.columnnl_marker.MaxLength = 255
            Me.columncsop_postal_comm.MaxLength = 255
            Me.columncsop_neighborhood_comm.MaxLength = 255
            Me.columncsop_unincorporated_comm.MaxLength = 255
            Me.columncsop_incorporated_muni.MaxLength = 255
            Me.columncsop_county.MaxLength = 255
            Me.columncsop_state.DefaultValue = CType("NY",String)
            Me.columncsop_state.MaxLength = 255
            Me.columncsop_postal_code.MaxLength = 255
            Me.columncsop_postal_code_ext.MaxLength = 255
            Me.columncsop_country.DefaultValue = CType("US",String)
            Me.columncsop_country.MaxLength = 255
            Me.columnplace.MaxLength = 255
            Me.columnadditional_attributes.MaxLength = 255
            Me.columncross_street.MaxLength = 255
            Me.columntype_cross_street.MaxLength = 255
            Me.columncross_street1.MaxLength = 45
            Me.columncross_street2.MaxLength = 45
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_mod_civic_locationRow() As NERIS_mod_civic_locationRow
            Return CType(Me.NewRow,NERIS_mod_civic_locationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_mod_civic_locationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_mod_civic_locationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_mod_civic_locationRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_civic_locationRowChanged(Me, New NERIS_mod_civic_locationRowChangeEvent(CType(e.Row,NERIS_mod_civic_locationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_mod_civic_locationRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_civic_locationRowChanging(Me, New NERIS_mod_civic_locationRowChangeEvent(CType(e.Row,NERIS_mod_civic_locationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_mod_civic_locationRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_civic_locationRowDeleted(Me, New NERIS_mod_civic_locationRowChangeEvent(CType(e.Row,NERIS_mod_civic_locationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_mod_civic_locationRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_civic_locationRowDeleting(Me, New NERIS_mod_civic_locationRowChangeEvent(CType(e.Row,NERIS_mod_civic_locationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_mod_civic_locationRow(ByVal row As NERIS_mod_civic_locationRow)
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
            attribute2.FixedValue = "NERIS_mod_civic_locationDataTable"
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
    Partial Public Class NERIS_mod_fireDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_fireRow)
        
        Private columnFireID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncident_IncidentID As Global.System.Data.DataColumn
        
        Private columnfire_suppression_appliance As Global.System.Data.DataColumn
        
        Private columnfire_water_supply As Global.System.Data.DataColumn
        
        Private columnfire_investigation_need As Global.System.Data.DataColumn
        
        Private columnfire_investigation_type As Global.System.Data.DataColumn
        
        Private columnstructure_progression_conditions As Global.System.Data.DataColumn
        
        Private columnstructure_damage As Global.System.Data.DataColumn
        
        Private columnstructure_room_of_origin As Global.System.Data.DataColumn
        
        Private columnstructure_fire_cause As Global.System.Data.DataColumn
        
        Private columnoutside_fire_cause As Global.System.Data.DataColumn
        
        Private columnstructure_floor_of_origin As Global.System.Data.DataColumn
        
        Private columnoutside_fire_acres_burned As Global.System.Data.DataColumn
        
        Private columnstructure_arrival_conditions As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_mod_fire"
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
        Public ReadOnly Property FireIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFireID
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
        Public ReadOnly Property fire_suppression_applianceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_suppression_appliance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_water_supplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_water_supply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_investigation_needColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_investigation_need
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fire_investigation_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire_investigation_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property structure_progression_conditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstructure_progression_conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property structure_damageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstructure_damage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property structure_room_of_originColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstructure_room_of_origin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property structure_fire_causeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstructure_fire_cause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property outside_fire_causeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoutside_fire_cause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property structure_floor_of_originColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstructure_floor_of_origin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property outside_fire_acres_burnedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoutside_fire_acres_burned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property structure_arrival_conditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstructure_arrival_conditions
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NERIS_mod_fireRow
            Get
                Return CType(Me.Rows(index),NERIS_mod_fireRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_fireRowChanging As NERIS_mod_fireRowChangeEventHandler
        
    End Class
    
End Class
