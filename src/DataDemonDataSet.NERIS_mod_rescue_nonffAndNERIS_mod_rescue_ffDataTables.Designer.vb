Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_mod_rescue_nonffDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_rescue_nonffRow)
        
        Private columnRescue_nonFF_ID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncident_IncidentID As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_birth_month_year As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_gender As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_race As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_type As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_presence_known As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_primary_mode As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_actions As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_impedance_type As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_room_type As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_elevation_type As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_gas_isolation As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_removal_path_type As Global.System.Data.DataColumn
        
        Private columnnonff_rescue_fire_relative_time As Global.System.Data.DataColumn
        
        Private columnnonff_casualty_casualty_type As Global.System.Data.DataColumn
        
        Private columnnonff_casualty_casualty_cause As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_rescue_nonffRowDeleting As NERIS_mod_rescue_nonffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_rescue_nonffRowDeleted As NERIS_mod_rescue_nonffRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_mod_rescue_nonffRow(ByVal row As NERIS_mod_rescue_nonffRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_mod_rescue_nonffRow( _
                    ByVal parentCustomersRowByfk_NERIS_mod_rescue_nonff_Customers As CustomersRow,  _
                    ByVal parentNERIS_core_mod_incidentRowByfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident As NERIS_core_mod_incidentRow,  _
                    ByVal nonff_rescue_birth_month_year As String,  _
                    ByVal nonff_rescue_gender As String,  _
                    ByVal nonff_rescue_race As String,  _
                    ByVal nonff_rescue_type As String,  _
                    ByVal nonff_rescue_presence_known As String,  _
                    ByVal nonff_rescue_primary_mode As String,  _
                    ByVal nonff_rescue_actions As String,  _
                    ByVal nonff_rescue_impedance_type As String,  _
                    ByVal nonff_rescue_room_type As String,  _
                    ByVal nonff_rescue_elevation_type As String,  _
                    ByVal nonff_rescue_gas_isolation As ULong,  _
                    ByVal nonff_rescue_removal_path_type As String,  _
                    ByVal nonff_rescue_fire_relative_time As String,  _
                    ByVal nonff_casualty_casualty_type As String,  _
                    ByVal nonff_casualty_casualty_cause As String) As NERIS_mod_rescue_nonffRow
            Dim rowNERIS_mod_rescue_nonffRow As NERIS_mod_rescue_nonffRow = CType(Me.NewRow,NERIS_mod_rescue_nonffRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, nonff_rescue_birth_month_year, nonff_rescue_gender, nonff_rescue_race, nonff_rescue_type, nonff_rescue_presence_known, nonff_rescue_primary_mode, nonff_rescue_actions, nonff_rescue_impedance_type, nonff_rescue_room_type, nonff_rescue_elevation_type, nonff_rescue_gas_isolation, nonff_rescue_removal_path_type, nonff_rescue_fire_relative_time, nonff_casualty_casualty_type, nonff_casualty_casualty_cause}
            If (Not (parentCustomersRowByfk_NERIS_mod_rescue_nonff_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_mod_rescue_nonff_Customers(0)
            End If
            If (Not (parentNERIS_core_mod_incidentRowByfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident) Is Nothing) Then
                columnValuesArray(2) = parentNERIS_core_mod_incidentRowByfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident(0)
            End If
            rowNERIS_mod_rescue_nonffRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_mod_rescue_nonffRow)
            Return rowNERIS_mod_rescue_nonffRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByRescue_nonFF_ID(ByVal Rescue_nonFF_ID As Integer) As NERIS_mod_rescue_nonffRow
            Return CType(Me.Rows.Find(New Object() {Rescue_nonFF_ID}),NERIS_mod_rescue_nonffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_mod_rescue_nonffDataTable = CType(MyBase.Clone,NERIS_mod_rescue_nonffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_mod_rescue_nonffDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRescue_nonFF_ID = MyBase.Columns("Rescue_nonFF_ID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncident_IncidentID = MyBase.Columns("Incident_IncidentID")
            Me.columnnonff_rescue_birth_month_year = MyBase.Columns("nonff_rescue_birth_month_year")
            Me.columnnonff_rescue_gender = MyBase.Columns("nonff_rescue_gender")
            Me.columnnonff_rescue_race = MyBase.Columns("nonff_rescue_race")
            Me.columnnonff_rescue_type = MyBase.Columns("nonff_rescue_type")
            Me.columnnonff_rescue_presence_known = MyBase.Columns("nonff_rescue_presence_known")
            Me.columnnonff_rescue_primary_mode = MyBase.Columns("nonff_rescue_primary_mode")
            Me.columnnonff_rescue_actions = MyBase.Columns("nonff_rescue_actions")
            Me.columnnonff_rescue_impedance_type = MyBase.Columns("nonff_rescue_impedance_type")
            Me.columnnonff_rescue_room_type = MyBase.Columns("nonff_rescue_room_type")
            Me.columnnonff_rescue_elevation_type = MyBase.Columns("nonff_rescue_elevation_type")
            Me.columnnonff_rescue_gas_isolation = MyBase.Columns("nonff_rescue_gas_isolation")
            Me.columnnonff_rescue_removal_path_type = MyBase.Columns("nonff_rescue_removal_path_type")
            Me.columnnonff_rescue_fire_relative_time = MyBase.Columns("nonff_rescue_fire_relative_time")
            Me.columnnonff_casualty_casualty_type = MyBase.Columns("nonff_casualty_casualty_type")
            Me.columnnonff_casualty_casualty_cause = MyBase.Columns("nonff_casualty_casualty_cause")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRescue_nonFF_ID = New Global.System.Data.DataColumn("Rescue_nonFF_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRescue_nonFF_ID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncident_IncidentID = New Global.System.Data.DataColumn("Incident_IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncident_IncidentID)
            Me.columnnonff_rescue_birth_month_year = New Global.System.Data.DataColumn("nonff_rescue_birth_month_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_birth_month_year)
            Me.columnnonff_rescue_gender = New Global.System.Data.DataColumn("nonff_rescue_gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_gender)
            Me.columnnonff_rescue_race = New Global.System.Data.DataColumn("nonff_rescue_race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_race)
            Me.columnnonff_rescue_type = New Global.System.Data.DataColumn("nonff_rescue_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_type)
            Me.columnnonff_rescue_presence_known = New Global.System.Data.DataColumn("nonff_rescue_presence_known", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_presence_known)
            Me.columnnonff_rescue_primary_mode = New Global.System.Data.DataColumn("nonff_rescue_primary_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_primary_mode)
            Me.columnnonff_rescue_actions = New Global.System.Data.DataColumn("nonff_rescue_actions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_actions)
            Me.columnnonff_rescue_impedance_type = New Global.System.Data.DataColumn("nonff_rescue_impedance_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_impedance_type)
            Me.columnnonff_rescue_room_type = New Global.System.Data.DataColumn("nonff_rescue_room_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_room_type)
            Me.columnnonff_rescue_elevation_type = New Global.System.Data.DataColumn("nonff_rescue_elevation_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_elevation_type)
            Me.columnnonff_rescue_gas_isolation = New Global.System.Data.DataColumn("nonff_rescue_gas_isolation", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_gas_isolation)
            Me.columnnonff_rescue_removal_path_type = New Global.System.Data.DataColumn("nonff_rescue_removal_path_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_removal_path_type)
            Me.columnnonff_rescue_fire_relative_time = New Global.System.Data.DataColumn("nonff_rescue_fire_relative_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_rescue_fire_relative_time)
            Me.columnnonff_casualty_casualty_type = New Global.System.Data.DataColumn("nonff_casualty_casualty_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_casualty_casualty_type)
            Me.columnnonff_casualty_casualty_cause = New Global.System.Data.DataColumn("nonff_casualty_casualty_cause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonff_casualty_casualty_cause)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRescue_nonFF_ID}, true))
            Me.columnRescue_nonFF_ID.AutoIncrement = true
            Me.columnRescue_nonFF_ID.AutoIncrementSeed = -1
            Me.columnRescue_nonFF_ID.AutoIncrementStep = -1
            Me.columnRescue_nonFF_ID.AllowDBNull = false
            Me.columnRescue_nonFF_ID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnIncident_IncidentID.AllowDBNull = false
            Me.columnnonff_rescue_birth_month_year.MaxLength = 255
            Me.columnnonff_rescue_gender.MaxLength = 255
            Me.columnnonff_rescue_race.MaxLength = 255
            Me.columnnonff_rescue_type.MaxLength = 255
            Me.columnnonff_rescue_presence_known.MaxLength = 255
            Me.columnnonff_rescue_primary_mode.MaxLength = 255
            Me.columnnonff_rescue_actions.MaxLength = 255
            Me.columnnonff_rescue_impedance_type.MaxLength = 255
            Me.columnnonff_rescue_room_type.MaxLength = 255
            Me.columnnonff_rescue_elevation_type.MaxLength = 255
            Me.columnnonff_rescue_removal_path_type.MaxLength = 255
            Me.columnnonff_rescue_fire_relative_time.MaxLength = 255
            Me.columnnonff_casualty_casualty_type.MaxLength = 255
            Me.columnnonff_casualty_casualty_cause.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_mod_rescue_nonffRow() As NERIS_mod_rescue_nonffRow
            Return CType(Me.NewRow,NERIS_mod_rescue_nonffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_mod_rescue_nonffRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_mod_rescue_nonffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_mod_rescue_nonffRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_rescue_nonffRowChanged(Me, New NERIS_mod_rescue_nonffRowChangeEvent(CType(e.Row,NERIS_mod_rescue_nonffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_mod_rescue_nonffRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_rescue_nonffRowChanging(Me, New NERIS_mod_rescue_nonffRowChangeEvent(CType(e.Row,NERIS_mod_rescue_nonffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_mod_rescue_nonffRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_rescue_nonffRowDeleted(Me, New NERIS_mod_rescue_nonffRowChangeEvent(CType(e.Row,NERIS_mod_rescue_nonffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_mod_rescue_nonffRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_rescue_nonffRowDeleting(Me, New NERIS_mod_rescue_nonffRowChangeEvent(CType(e.Row,NERIS_mod_rescue_nonffRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_mod_rescue_nonffRow(ByVal row As NERIS_mod_rescue_nonffRow)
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
            attribute2.FixedValue = "NERIS_mod_rescue_nonffDataTable"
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
    Partial Public Class NERIS_mod_rescue_ffDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_rescue_ffRow)
        
        Private columnRescue_FF_ID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncident_IncidentID As Global.System.Data.DataColumn
        
        Private columnff_rescue_birth_month_year As Global.System.Data.DataColumn
        
        Private columnff_rescue_gender As Global.System.Data.DataColumn
        
        Private columnff_rescue_race As Global.System.Data.DataColumn
        
        Private columnff_rescue_type As Global.System.Data.DataColumn
        
        Private columnff_rescue_primary_mode As Global.System.Data.DataColumn
        
        Private columnff_rescue_actions As Global.System.Data.DataColumn
        
        Private columnff_rescue_impedance_type As Global.System.Data.DataColumn
        
        Private columnff_rescue_mayday As Global.System.Data.DataColumn
        
        Private columnff_rescue_mayday_relative_time As Global.System.Data.DataColumn
        
        Private columnff_rescue_rit_activated As Global.System.Data.DataColumn
        
        Private columnff_rescue_room_type As Global.System.Data.DataColumn
        
        Private columnff_rescue_elevation_type As Global.System.Data.DataColumn
        
        Private columnff_rescue_gas_isolation As Global.System.Data.DataColumn
        
        Private columnff_rescue_removal_path_type As Global.System.Data.DataColumn
        
        Private columnff_rescue_fire_relative_time As Global.System.Data.DataColumn
        
        Private columnff_casualty_type As Global.System.Data.DataColumn
        
        Private columnff_casualty_rank As Global.System.Data.DataColumn
        
        Private columnff_casualty_classification As Global.System.Data.DataColumn
        
        Private columnff_casualty_linked_unit_id As Global.System.Data.DataColumn
        
        Private columnff_casualty_reported_unit_id As Global.System.Data.DataColumn
        
        Private columnff_casualty_unit_cont As Global.System.Data.DataColumn
        
        Private columnff_casualty_duty_type As Global.System.Data.DataColumn
        
        Private columnff_casualty_cause As Global.System.Data.DataColumn
        
        Private columnff_casualty_action As Global.System.Data.DataColumn
        
        Private columnff_casualty_ppe As Global.System.Data.DataColumn
        
        Private columnff_casualty_incident_command As Global.System.Data.DataColumn
        
        Private columnff_casualty_incident_timeline As Global.System.Data.DataColumn
        
        Private columnff_casualty_service As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_mod_rescue_ff"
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
        Public ReadOnly Property Rescue_FF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRescue_FF_ID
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
        Public ReadOnly Property ff_rescue_birth_month_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_birth_month_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_gender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_raceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_race
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ff_rescue_primary_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnff_rescue_primary_mode
            End Get
        End Property
        
    End Class
    
End Class
