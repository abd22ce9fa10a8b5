Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_mod_parcelDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_parcelRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_parcelRowDeleted As NERIS_mod_parcelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_mod_parcelRow(ByVal row As NERIS_mod_parcelRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_mod_parcelRow(ByVal parentCustomersRowByfk_NERIS_mod_parcel_Customers As CustomersRow, ByVal parentNERIS_core_mod_incidentRowByfk_NERIS_mod_parcel_NERIS_core_mod_incident As NERIS_core_mod_incidentRow, ByVal parcel_value_assessed_land As Integer, ByVal parcel_value_assessed_imprv As Integer, ByVal parcel_use_code As String, ByVal parcel_year_built As Integer, ByVal parcel_building_number As Integer, ByVal parcel_building_sqft As Integer, ByVal parcel_stories As Integer, ByVal parcel_basement_desc As String, ByVal parcel_unit_count As Integer, ByVal parcel_land_sqft As Integer) As NERIS_mod_parcelRow
            Dim rowNERIS_mod_parcelRow As NERIS_mod_parcelRow = CType(Me.NewRow,NERIS_mod_parcelRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, parcel_value_assessed_land, parcel_value_assessed_imprv, parcel_use_code, parcel_year_built, parcel_building_number, parcel_building_sqft, parcel_stories, parcel_basement_desc, parcel_unit_count, parcel_land_sqft}
            If (Not (parentCustomersRowByfk_NERIS_mod_parcel_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_mod_parcel_Customers(0)
            End If
            If (Not (parentNERIS_core_mod_incidentRowByfk_NERIS_mod_parcel_NERIS_core_mod_incident) Is Nothing) Then
                columnValuesArray(2) = parentNERIS_core_mod_incidentRowByfk_NERIS_mod_parcel_NERIS_core_mod_incident(0)
            End If
            rowNERIS_mod_parcelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_mod_parcelRow)
            Return rowNERIS_mod_parcelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByParcelID(ByVal ParcelID As Integer) As NERIS_mod_parcelRow
            Return CType(Me.Rows.Find(New Object() {ParcelID}),NERIS_mod_parcelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_mod_parcelDataTable = CType(MyBase.Clone,NERIS_mod_parcelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_mod_parcelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncident_IncidentID = MyBase.Columns("Incident_IncidentID")
            Me.columnparcel_value_assessed_land = MyBase.Columns("parcel_value_assessed_land")
            Me.columnparcel_value_assessed_imprv = MyBase.Columns("parcel_value_assessed_imprv")
            Me.columnparcel_use_code = MyBase.Columns("parcel_use_code")
            Me.columnparcel_year_built = MyBase.Columns("parcel_year_built")
            Me.columnparcel_building_number = MyBase.Columns("parcel_building_number")
            Me.columnparcel_building_sqft = MyBase.Columns("parcel_building_sqft")
            Me.columnparcel_stories = MyBase.Columns("parcel_stories")
            Me.columnparcel_basement_desc = MyBase.Columns("parcel_basement_desc")
            Me.columnparcel_unit_count = MyBase.Columns("parcel_unit_count")
            Me.columnparcel_land_sqft = MyBase.Columns("parcel_land_sqft")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncident_IncidentID = New Global.System.Data.DataColumn("Incident_IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncident_IncidentID)
            Me.columnparcel_value_assessed_land = New Global.System.Data.DataColumn("parcel_value_assessed_land", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_value_assessed_land)
            Me.columnparcel_value_assessed_imprv = New Global.System.Data.DataColumn("parcel_value_assessed_imprv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_value_assessed_imprv)
            Me.columnparcel_use_code = New Global.System.Data.DataColumn("parcel_use_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_use_code)
            Me.columnparcel_year_built = New Global.System.Data.DataColumn("parcel_year_built", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_year_built)
            Me.columnparcel_building_number = New Global.System.Data.DataColumn("parcel_building_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_building_number)
            Me.columnparcel_building_sqft = New Global.System.Data.DataColumn("parcel_building_sqft", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_building_sqft)
            Me.columnparcel_stories = New Global.System.Data.DataColumn("parcel_stories", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_stories)
            Me.columnparcel_basement_desc = New Global.System.Data.DataColumn("parcel_basement_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_basement_desc)
            Me.columnparcel_unit_count = New Global.System.Data.DataColumn("parcel_unit_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_unit_count)
            Me.columnparcel_land_sqft = New Global.System.Data.DataColumn("parcel_land_sqft", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_land_sqft)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnParcelID}, true))
            Me.columnParcelID.AutoIncrement = true
            Me.columnParcelID.AutoIncrementSeed = -1
            Me.columnParcelID.AutoIncrementStep = -1
            Me.columnParcelID.AllowDBNull = false
            Me.columnParcelID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnIncident_IncidentID.AllowDBNull = false
            Me.columnparcel_value_assessed_land.DefaultValue = CType(0,Integer)
            Me.columnparcel_value_assessed_imprv.DefaultValue = CType(0,Integer)
            Me.columnparcel_use_code.MaxLength = 255
            Me.columnparcel_year_built.DefaultValue = CType(1970,Integer)
            Me.columnparcel_building_number.DefaultValue = CType(1,Integer)
            Me.columnparcel_building_sqft.DefaultValue = CType(0,Integer)
            Me.columnparcel_stories.DefaultValue = CType(1,Integer)
            Me.columnparcel_basement_desc.MaxLength = 255
            Me.columnparcel_unit_count.DefaultValue = CType(1,Integer)
            Me.columnparcel_land_sqft.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_mod_parcelRow() As NERIS_mod_parcelRow
            Return CType(Me.NewRow,NERIS_mod_parcelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_mod_parcelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_mod_parcelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_mod_parcelRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_parcelRowChanged(Me, New NERIS_mod_parcelRowChangeEvent(CType(e.Row,NERIS_mod_parcelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_mod_parcelRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_parcelRowChanging(Me, New NERIS_mod_parcelRowChangeEvent(CType(e.Row,NERIS_mod_parcelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_mod_parcelRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_parcelRowDeleted(Me, New NERIS_mod_parcelRowChangeEvent(CType(e.Row,NERIS_mod_parcelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_mod_parcelRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_parcelRowDeleting(Me, New NERIS_mod_parcelRowChangeEvent(CType(e.Row,NERIS_mod_parcelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_mod_parcelRow(ByVal row As NERIS_mod_parcelRow)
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
            attribute2.FixedValue = "NERIS_mod_parcelDataTable"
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
    Partial Public Class NERIS_core_mod_entity_fdDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_core_mod_entity_fdRow)
        
        Private columnEntityID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnfd_neris_id As Global.System.Data.DataColumn
        
        Private columnfd_id_legacy As Global.System.Data.DataColumn
        
        Private columnfd_name As Global.System.Data.DataColumn
        
        Private columnfd_parent_name As Global.System.Data.DataColumn
        
        Private columnfd_child_name As Global.System.Data.DataColumn
        
        Private columnfd_aid_name As Global.System.Data.DataColumn
        
        Private columnfd_aid_type As Global.System.Data.DataColumn
        
        Private columnfd_address_1 As Global.System.Data.DataColumn
        
        Private columnfd_address_2 As Global.System.Data.DataColumn
        
        Private columnfd_city As Global.System.Data.DataColumn
        
        Private columnfd_state As Global.System.Data.DataColumn
        
        Private columnfd_zip As Global.System.Data.DataColumn
        
        Private columnfd_mailing_address_1 As Global.System.Data.DataColumn
        
        Private columnfd_mailing_address_2 As Global.System.Data.DataColumn
        
        Private columnfd_mailing_city As Global.System.Data.DataColumn
        
        Private columnfd_mailing_state As Global.System.Data.DataColumn
        
        Private columnfd_mailing_zip As Global.System.Data.DataColumn
        
        Private columnfd_point As Global.System.Data.DataColumn
        
        Private columnfd_email As Global.System.Data.DataColumn
        
        Private columnfd_website As Global.System.Data.DataColumn
        
        Private columnfd_telephone As Global.System.Data.DataColumn
        
        Private columnfd_type As Global.System.Data.DataColumn
        
        Private columnfd_organization As Global.System.Data.DataColumn
        
        Private columnfd_jurisiction_set As Global.System.Data.DataColumn
        
        Private columnfd_jurisdiction_type As Global.System.Data.DataColumn
        
        Private columnfd_primary_division_set As Global.System.Data.DataColumn
        
        Private columnfd_primary_division_type As Global.System.Data.DataColumn
        
        Private columnfd_coverage_set As Global.System.Data.DataColumn
        
        Private columnfd_coverage_type As Global.System.Data.DataColumn
        
        Private columnfd_population_protected As Global.System.Data.DataColumn
        
        Private columnfd_population_protected_source As Global.System.Data.DataColumn
        
        Private columnfd_station_count As Global.System.Data.DataColumn
        
        Private columnfd_fire_services As Global.System.Data.DataColumn
        
        Private columnfd_ems_services As Global.System.Data.DataColumn
        
        Private columnfd_investigation_services As Global.System.Data.DataColumn
        
        Private columnfd_continue_education As Global.System.Data.DataColumn
        
        Private columnfd_shift_count As Global.System.Data.DataColumn
        
        Private columnfd_shift_duration As Global.System.Data.DataColumn
        
        Private columnfd_shift_signup As Global.System.Data.DataColumn
        
        Private columndispatch_center_id As Global.System.Data.DataColumn
        
        Private columndispatch_psap_type As Global.System.Data.DataColumn
        
        Private columndispatch_psap_jurisdiction As Global.System.Data.DataColumn
        
        Private columndispatch_psap_discipline As Global.System.Data.DataColumn
        
        Private columndispatch_psap_capability As Global.System.Data.DataColumn
        
        Private columndispatch_cad_software As Global.System.Data.DataColumn
        
        Private columndispatch_protocol_fire As Global.System.Data.DataColumn
        
        Private columndispatch_protocol_medical As Global.System.Data.DataColumn
        
        Private columndispatch_avl_usage As Global.System.Data.DataColumn
        
        Private columnrms_software As Global.System.Data.DataColumn
        
        Private columnstation_id As Global.System.Data.DataColumn
        
        Private columnstation_address_1 As Global.System.Data.DataColumn
        
        Private columnstation_address_2 As Global.System.Data.DataColumn
        
        Private columnstation_city As Global.System.Data.DataColumn
        
        Private columnstation_state As Global.System.Data.DataColumn
        
        Private columnstation_zip As Global.System.Data.DataColumn
        
        Private columnstation_point As Global.System.Data.DataColumn
        
        Private columnstation_primary_division As Global.System.Data.DataColumn
        
        Private columnstation_coverage As Global.System.Data.DataColumn
        
        Private columnstation_staffing As Global.System.Data.DataColumn
        
        Private columnstation_unit_id_1 As Global.System.Data.DataColumn
        
        Private columnstation_unit_id_2 As Global.System.Data.DataColumn
        
        Private columnstation_unit_capability As Global.System.Data.DataColumn
        
        Private columnstation_unit_staffing As Global.System.Data.DataColumn
        
        Private columnstaff_total As Global.System.Data.DataColumn
        
        Private columnstaff_active_ff_career_ft As Global.System.Data.DataColumn
        
        Private columnstaff_active_ff_career_pt As Global.System.Data.DataColumn
        
        Private columnstaff_active_ff_volunteer As Global.System.Data.DataColumn
        
        Private columnstaff_active_ems_only_career_ft As Global.System.Data.DataColumn
        
        Private columnstaff_active_ems_only_career_pt As Global.System.Data.DataColumn
        
        Private columnstaff_active_ems_only_volunteer As Global.System.Data.DataColumn
        
        Private columnstaff_active_civilians_career_ft As Global.System.Data.DataColumn
        
        Private columnstaff_active_civilians_career_pt As Global.System.Data.DataColumn
        
        Private columnstaff_active_civilians_volunteer As Global.System.Data.DataColumn
        
        Private columnassess_iso_rating As Global.System.Data.DataColumn
        
        Private columnassess_cpse_acredit As Global.System.Data.DataColumn
        
        Private columnassess_caas_acredit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_core_mod_entity_fd"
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
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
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
        Public ReadOnly Property fd_neris_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_neris_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_id_legacyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_id_legacy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_parent_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_parent_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_child_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_child_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_aid_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_aid_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_aid_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_aid_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_address_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_address_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_address_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_address_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_city
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_state
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_zipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_mailing_address_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_mailing_address_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_mailing_address_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_mailing_address_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_mailing_cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_mailing_city
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fd_mailing_stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_mailing_state
            End Get
        End Property
        
    End Class
    
End Class
