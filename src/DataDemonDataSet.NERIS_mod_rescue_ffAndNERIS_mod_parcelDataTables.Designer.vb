Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_mod_rescue_ffDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_rescue_ffRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRescue_FF_ID = New Global.System.Data.DataColumn("Rescue_FF_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRescue_FF_ID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncident_IncidentID = New Global.System.Data.DataColumn("Incident_IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncident_IncidentID)
            Me.columnff_rescue_birth_month_year = New Global.System.Data.DataColumn("ff_rescue_birth_month_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_birth_month_year)
            Me.columnff_rescue_gender = New Global.System.Data.DataColumn("ff_rescue_gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_gender)
            Me.columnff_rescue_race = New Global.System.Data.DataColumn("ff_rescue_race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_race)
            Me.columnff_rescue_type = New Global.System.Data.DataColumn("ff_rescue_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_type)
            Me.columnff_rescue_primary_mode = New Global.System.Data.DataColumn("ff_rescue_primary_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_primary_mode)
            Me.columnff_rescue_actions = New Global.System.Data.DataColumn("ff_rescue_actions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_actions)
            Me.columnff_rescue_impedance_type = New Global.System.Data.DataColumn("ff_rescue_impedance_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_impedance_type)
            Me.columnff_rescue_mayday = New Global.System.Data.DataColumn("ff_rescue_mayday", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_mayday)
            Me.columnff_rescue_mayday_relative_time = New Global.System.Data.DataColumn("ff_rescue_mayday_relative_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_mayday_relative_time)
            Me.columnff_rescue_rit_activated = New Global.System.Data.DataColumn("ff_rescue_rit_activated", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_rit_activated)
            Me.columnff_rescue_room_type = New Global.System.Data.DataColumn("ff_rescue_room_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_room_type)
            Me.columnff_rescue_elevation_type = New Global.System.Data.DataColumn("ff_rescue_elevation_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_elevation_type)
            Me.columnff_rescue_gas_isolation = New Global.System.Data.DataColumn("ff_rescue_gas_isolation", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_gas_isolation)
            Me.columnff_rescue_removal_path_type = New Global.System.Data.DataColumn("ff_rescue_removal_path_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_removal_path_type)
            Me.columnff_rescue_fire_relative_time = New Global.System.Data.DataColumn("ff_rescue_fire_relative_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_rescue_fire_relative_time)
            Me.columnff_casualty_type = New Global.System.Data.DataColumn("ff_casualty_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_type)
            Me.columnff_casualty_rank = New Global.System.Data.DataColumn("ff_casualty_rank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_rank)
            Me.columnff_casualty_classification = New Global.System.Data.DataColumn("ff_casualty_classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_classification)
            Me.columnff_casualty_linked_unit_id = New Global.System.Data.DataColumn("ff_casualty_linked_unit_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_linked_unit_id)
            Me.columnff_casualty_reported_unit_id = New Global.System.Data.DataColumn("ff_casualty_reported_unit_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_reported_unit_id)
            Me.columnff_casualty_unit_cont = New Global.System.Data.DataColumn("ff_casualty_unit_cont", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_unit_cont)
            Me.columnff_casualty_duty_type = New Global.System.Data.DataColumn("ff_casualty_duty_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_duty_type)
            Me.columnff_casualty_cause = New Global.System.Data.DataColumn("ff_casualty_cause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_cause)
            Me.columnff_casualty_action = New Global.System.Data.DataColumn("ff_casualty_action", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_action)
            Me.columnff_casualty_ppe = New Global.System.Data.DataColumn("ff_casualty_ppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_ppe)
            Me.columnff_casualty_incident_command = New Global.System.Data.DataColumn("ff_casualty_incident_command", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_incident_command)
            Me.columnff_casualty_incident_timeline = New Global.System.Data.DataColumn("ff_casualty_incident_timeline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_incident_timeline)
            Me.columnff_casualty_service = New Global.System.Data.DataColumn("ff_casualty_service", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_casualty_service)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRescue_FF_ID}, true))
            Me.columnRescue_FF_ID.AutoIncrement = true
            Me.columnRescue_FF_ID.AutoIncrementSeed = -1
            Me.columnRescue_FF_ID.AutoIncrementStep = -1
            Me.columnRescue_FF_ID.AllowDBNull = false
            Me.columnRescue_FF_ID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnIncident_IncidentID.AllowDBNull = false
            Me.columnff_rescue_birth_month_year.MaxLength = 255
            Me.columnff_rescue_gender.MaxLength = 255
            Me.columnff_rescue_race.MaxLength = 255
            Me.columnff_rescue_type.MaxLength = 255
            Me.columnff_rescue_primary_mode.MaxLength = 255
            Me.columnff_rescue_actions.MaxLength = 255
            Me.columnff_rescue_impedance_type.MaxLength = 255
            Me.columnff_rescue_mayday_relative_time.MaxLength = 255
            Me.columnff_rescue_room_type.MaxLength = 255
            Me.columnff_rescue_elevation_type.MaxLength = 255
            Me.columnff_rescue_removal_path_type.MaxLength = 255
            Me.columnff_rescue_fire_relative_time.MaxLength = 255
            Me.columnff_casualty_type.MaxLength = 255
            Me.columnff_casualty_rank.MaxLength = 255
            Me.columnff_casualty_classification.MaxLength = 255
            Me.columnff_casualty_linked_unit_id.MaxLength = 255
            Me.columnff_casualty_reported_unit_id.MaxLength = 255
            Me.columnff_casualty_duty_type.MaxLength = 255
            Me.columnff_casualty_cause.MaxLength = 255
            Me.columnff_casualty_action.MaxLength = 255
            Me.columnff_casualty_ppe.MaxLength = 255
            Me.columnff_casualty_incident_timeline.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_mod_rescue_ffRow() As NERIS_mod_rescue_ffRow
            Return CType(Me.NewRow,NERIS_mod_rescue_ffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_mod_rescue_ffRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_mod_rescue_ffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_mod_rescue_ffRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_rescue_ffRowChanged(Me, New NERIS_mod_rescue_ffRowChangeEvent(CType(e.Row,NERIS_mod_rescue_ffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_mod_rescue_ffRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_rescue_ffRowChanging(Me, New NERIS_mod_rescue_ffRowChangeEvent(CType(e.Row,NERIS_mod_rescue_ffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_mod_rescue_ffRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_rescue_ffRowDeleted(Me, New NERIS_mod_rescue_ffRowChangeEvent(CType(e.Row,NERIS_mod_rescue_ffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_mod_rescue_ffRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_rescue_ffRowDeleting(Me, New NERIS_mod_rescue_ffRowChangeEvent(CType(e.Row,NERIS_mod_rescue_ffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_mod_rescue_ffRow(ByVal row As NERIS_mod_rescue_ffRow)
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
            attribute2.FixedValue = "NERIS_mod_rescue_ffDataTable"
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
    Partial Public Class NERIS_mod_parcelDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_parcelRow)
        
        Private columnParcelID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncident_IncidentID As Global.System.Data.DataColumn
        
        Private columnparcel_value_assessed_land As Global.System.Data.DataColumn
        
        Private columnparcel_value_assessed_imprv As Global.System.Data.DataColumn
        
        Private columnparcel_use_code As Global.System.Data.DataColumn
        
        Private columnparcel_year_built As Global.System.Data.DataColumn
        
        Private columnparcel_building_number As Global.System.Data.DataColumn
        
        Private columnparcel_building_sqft As Global.System.Data.DataColumn
        
        Private columnparcel_stories As Global.System.Data.DataColumn
        
        Private columnparcel_basement_desc As Global.System.Data.DataColumn
        
        Private columnparcel_unit_count As Global.System.Data.DataColumn
        
        Private columnparcel_land_sqft As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_mod_parcel"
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
        Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelID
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
        Public ReadOnly Property parcel_value_assessed_landColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel_value_assessed_land
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property parcel_value_assessed_imprvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel_value_assessed_imprv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property parcel_use_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel_use_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property parcel_year_builtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel_year_built
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property parcel_building_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel_building_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property parcel_building_sqftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel_building_sqft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property parcel_storiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel_stories
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property parcel_basement_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel_basement_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property parcel_unit_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel_unit_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property parcel_land_sqftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel_land_sqft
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NERIS_mod_parcelRow
            Get
                Return CType(Me.Rows(index),NERIS_mod_parcelRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_parcelRowChanging As NERIS_mod_parcelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_parcelRowChanged As NERIS_mod_parcelRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_parcelRowDeleting As NERIS_mod_parcelRowChangeEventHandler
        
    End Class
    
End Class
