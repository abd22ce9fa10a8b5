Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_core_mod_incidentDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_core_mod_incidentRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIncidentID = MyBase.Columns("IncidentID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnincident_neris_id = MyBase.Columns("incident_neris_id")
            Me.columnincident_internal_id = MyBase.Columns("incident_internal_id")
            Me.columnincident_final_type = MyBase.Columns("incident_final_type")
            Me.columnincident_special_modifier = MyBase.Columns("incident_special_modifier")
            Me.columnfire = MyBase.Columns("fire")
            Me.columnmedical = MyBase.Columns("medical")
            Me.columnhazsit = MyBase.Columns("hazsit")
            Me.columnemerging_hazard = MyBase.Columns("emerging_hazard")
            Me.columnincident_point = MyBase.Columns("incident_point")
            Me.columnincident_polygon = MyBase.Columns("incident_polygon")
            Me.columnincident_location = MyBase.Columns("incident_location")
            Me.columnincident_location_use = MyBase.Columns("incident_location_use")
            Me.columnincident_indoors = MyBase.Columns("incident_indoors")
            Me.columnincident_people_present = MyBase.Columns("incident_people_present")
            Me.columnincident_displaced_number = MyBase.Columns("incident_displaced_number")
            Me.columnincident_displaced_cause = MyBase.Columns("incident_displaced_cause")
            Me.columnexposure = MyBase.Columns("exposure")
            Me.columnrescue_ff = MyBase.Columns("rescue_ff")
            Me.columnrescue_nonff = MyBase.Columns("rescue_nonff")
            Me.columnincident_rescue_animal = MyBase.Columns("incident_rescue_animal")
            Me.columnincident_actions_taken = MyBase.Columns("incident_actions_taken")
            Me.columnincident_noaction = MyBase.Columns("incident_noaction")
            Me.columnunit_response = MyBase.Columns("unit_response")
            Me.columnrisk_reduction = MyBase.Columns("risk_reduction")
            Me.columnincident_aid_direction = MyBase.Columns("incident_aid_direction")
            Me.columnincident_aid_type = MyBase.Columns("incident_aid_type")
            Me.columnincident_aid_department_name = MyBase.Columns("incident_aid_department_name")
            Me.columnincident_aid_nonfd = MyBase.Columns("incident_aid_nonfd")
            Me.columnincident_narrative_impedance = MyBase.Columns("incident_narrative_impedance")
            Me.columnincident_narrative_outcome = MyBase.Columns("incident_narrative_outcome")
            Me.columnparcel = MyBase.Columns("parcel")
            Me.columnweather = MyBase.Columns("weather")
            Me.columntactic_timestamps = MyBase.Columns("tactic_timestamps")
            Me.columnNature = MyBase.Columns("Nature")
            Me.columnLosapCredit = MyBase.Columns("LosapCredit")
            Me.columnIncidentCloseReport = MyBase.Columns("IncidentCloseReport")
            Me.columnAttendancePoints = MyBase.Columns("AttendancePoints")
            Me.columnIncidentChecked = MyBase.Columns("IncidentChecked")
            Me.columnSubmitIncident = MyBase.Columns("SubmitIncident")
            Me.columnclose_date_time = MyBase.Columns("close_date_time")
            Me.columnSubmitUser = MyBase.Columns("SubmitUser")
            Me.columnSubmitTimestamp = MyBase.Columns("SubmitTimestamp")
            Me.columnImportedFromDispatch = MyBase.Columns("ImportedFromDispatch")
            Me.columnLocalIncidentNumber = MyBase.Columns("LocalIncidentNumber")
            Me.columnDispatchDate = MyBase.Columns("DispatchDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIncidentID = New Global.System.Data.DataColumn("IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnincident_neris_id = New Global.System.Data.DataColumn("incident_neris_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_neris_id)
            Me.columnincident_internal_id = New Global.System.Data.DataColumn("incident_internal_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_internal_id)
            Me.columnincident_final_type = New Global.System.Data.DataColumn("incident_final_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_final_type)
            Me.columnincident_special_modifier = New Global.System.Data.DataColumn("incident_special_modifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_special_modifier)
            Me.columnfire = New Global.System.Data.DataColumn("fire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire)
            Me.columnmedical = New Global.System.Data.DataColumn("medical", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedical)
            Me.columnhazsit = New Global.System.Data.DataColumn("hazsit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhazsit)
            Me.columnemerging_hazard = New Global.System.Data.DataColumn("emerging_hazard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemerging_hazard)
            Me.columnincident_point = New Global.System.Data.DataColumn("incident_point", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_point)
            Me.columnincident_polygon = New Global.System.Data.DataColumn("incident_polygon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_polygon)
            Me.columnincident_location = New Global.System.Data.DataColumn("incident_location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_location)
            Me.columnincident_location_use = New Global.System.Data.DataColumn("incident_location_use", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_location_use)
            Me.columnincident_indoors = New Global.System.Data.DataColumn("incident_indoors", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_indoors)
            Me.columnincident_people_present = New Global.System.Data.DataColumn("incident_people_present", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_people_present)
            Me.columnincident_displaced_number = New Global.System.Data.DataColumn("incident_displaced_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_displaced_number)
            Me.columnincident_displaced_cause = New Global.System.Data.DataColumn("incident_displaced_cause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_displaced_cause)
            Me.columnexposure = New Global.System.Data.DataColumn("exposure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexposure)
            Me.columnrescue_ff = New Global.System.Data.DataColumn("rescue_ff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrescue_ff)
            Me.columnrescue_nonff = New Global.System.Data.DataColumn("rescue_nonff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrescue_nonff)
            Me.columnincident_rescue_animal = New Global.System.Data.DataColumn("incident_rescue_animal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_rescue_animal)
            Me.columnincident_actions_taken = New Global.System.Data.DataColumn("incident_actions_taken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_actions_taken)
            Me.columnincident_noaction = New Global.System.Data.DataColumn("incident_noaction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_noaction)
            Me.columnunit_response = New Global.System.Data.DataColumn("unit_response", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_response)
            Me.columnrisk_reduction = New Global.System.Data.DataColumn("risk_reduction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrisk_reduction)
            Me.columnincident_aid_direction = New Global.System.Data.DataColumn("incident_aid_direction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_aid_direction)
            Me.columnincident_aid_type = New Global.System.Data.DataColumn("incident_aid_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_aid_type)
            Me.columnincident_aid_department_name = New Global.System.Data.DataColumn("incident_aid_department_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_aid_department_name)
            Me.columnincident_aid_nonfd = New Global.System.Data.DataColumn("incident_aid_nonfd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_aid_nonfd)
            Me.columnincident_narrative_impedance = New Global.System.Data.DataColumn("incident_narrative_impedance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_narrative_impedance)
            Me.columnincident_narrative_outcome = New Global.System.Data.DataColumn("incident_narrative_outcome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_narrative_outcome)
            Me.columnparcel = New Global.System.Data.DataColumn("parcel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel)
            Me.columnweather = New Global.System.Data.DataColumn("weather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweather)
            Me.columntactic_timestamps = New Global.System.Data.DataColumn("tactic_timestamps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntactic_timestamps)
            Me.columnNature = New Global.System.Data.DataColumn("Nature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNature)
            Me.columnLosapCredit = New Global.System.Data.DataColumn("LosapCredit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLosapCredit)
            Me.columnIncidentCloseReport = New Global.System.Data.DataColumn("IncidentCloseReport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentCloseReport)
            Me.columnAttendancePoints = New Global.System.Data.DataColumn("AttendancePoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttendancePoints)
            Me.columnIncidentChecked = New Global.System.Data.DataColumn("IncidentChecked", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentChecked)
            Me.columnSubmitIncident = New Global.System.Data.DataColumn("SubmitIncident", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitIncident)
            Me.columnclose_date_time = New Global.System.Data.DataColumn("close_date_time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclose_date_time)
            Me.columnSubmitUser = New Global.System.Data.DataColumn("SubmitUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitUser)
            Me.columnSubmitTimestamp = New Global.System.Data.DataColumn("SubmitTimestamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitTimestamp)
            Me.columnImportedFromDispatch = New Global.System.Data.DataColumn("ImportedFromDispatch", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportedFromDispatch)
            Me.columnLocalIncidentNumber = New Global.System.Data.DataColumn("LocalIncidentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalIncidentNumber)
            Me.columnDispatchDate = New Global.System.Data.DataColumn("DispatchDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispatchDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIncidentID}, true))
            Me.columnIncidentID.AutoIncrement = true
            Me.columnIncidentID.AutoIncrementSeed = -1
            Me.columnIncidentID.AutoIncrementStep = -1
            Me.columnIncidentID.AllowDBNull = false
            Me.columnIncidentID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnincident_neris_id.MaxLength = 255
            Me.columnincident_internal_id.MaxLength = 255
            Me.columnincident_final_type.MaxLength = 500
            Me.columnincident_special_modifier.MaxLength = 255
            Me.columnfire.MaxLength = 255
            Me.columnmedical.MaxLength = 255
            Me.columnhazsit.MaxLength = 255
            Me.columnemerging_hazard.MaxLength = 255
            Me.columnincident_point.MaxLength = 255
            Me.columnincident_polygon.MaxLength = 65535
            Me.columnincident_location.MaxLength = 255
            Me.columnincident_location_use.MaxLength = 255
            Me.columnincident_displaced_cause.MaxLength = 255
            Me.columnexposure.MaxLength = 255
            Me.columnrescue_ff.MaxLength = 255
            Me.columnrescue_nonff.MaxLength = 255
            Me.columnincident_actions_taken.MaxLength = 500
            Me.columnincident_noaction.MaxLength = 255
            Me.columnunit_response.MaxLength = 255
            Me.columnrisk_reduction.MaxLength = 255
            Me.columnincident_aid_direction.MaxLength = 255
            Me.columnincident_aid_type.MaxLength = 255
            Me.columnincident_aid_department_name.MaxLength = 255
            Me.columnincident_aid_nonfd.MaxLength = 255
            Me.columnincident_narrative_impedance.MaxLength = 65535
            Me.columnincident_narrative_outcome.MaxLength = 65535
            Me.columnparcel.MaxLength = 255
            Me.columnweather.MaxLength = 255
            Me.columntactic_timestamps.MaxLength = 255
            Me.columnNature.MaxLength = 255
            Me.columnLosapCredit.MaxLength = 20
            Me.columnIncidentCloseReport.MaxLength = 65535
            Me.columnSubmitUser.MaxLength = 255
            Me.columnLocalIncidentNumber.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_core_mod_incidentRow() As NERIS_core_mod_incidentRow
            Return CType(Me.NewRow,NERIS_core_mod_incidentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_core_mod_incidentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_core_mod_incidentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_core_mod_incidentRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_core_mod_incidentRowChanged(Me, New NERIS_core_mod_incidentRowChangeEvent(CType(e.Row,NERIS_core_mod_incidentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_core_mod_incidentRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_core_mod_incidentRowChanging(Me, New NERIS_core_mod_incidentRowChangeEvent(CType(e.Row,NERIS_core_mod_incidentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_core_mod_incidentRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_core_mod_incidentRowDeleted(Me, New NERIS_core_mod_incidentRowChangeEvent(CType(e.Row,NERIS_core_mod_incidentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_core_mod_incidentRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_core_mod_incidentRowDeleting(Me, New NERIS_core_mod_incidentRowChangeEvent(CType(e.Row,NERIS_core_mod_incidentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_core_mod_incidentRow(ByVal row As NERIS_core_mod_incidentRow)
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
            attribute2.FixedValue = "NERIS_core_mod_incidentDataTable"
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
    Partial Public Class NERIS_mod_civic_locationDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_civic_locationRow)
        
        Private columnLocationID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncident_IncidentID As Global.System.Data.DataColumn
        
        Private columnnl_structure As Global.System.Data.DataColumn
        
        Private columnnl_subsite As Global.System.Data.DataColumn
        
        Private columnnl_site As Global.System.Data.DataColumn
        
        Private columnan_prefix As Global.System.Data.DataColumn
        
        Private columnan_number As Global.System.Data.DataColumn
        
        Private columnan_suffix As Global.System.Data.DataColumn
        
        Private columnan_complete As Global.System.Data.DataColumn
        
        Private columnan_distance_marker As Global.System.Data.DataColumn
        
        Private columnsn_pre_modifier As Global.System.Data.DataColumn
        
        Private columnsn_pre_dir As Global.System.Data.DataColumn
        
        Private columnsn_pre_type As Global.System.Data.DataColumn
        
        Private columnsn_pre_type_separator As Global.System.Data.DataColumn
        
        Private columnsn_street_name As Global.System.Data.DataColumn
        
        Private columnsn_post_type As Global.System.Data.DataColumn
        
        Private columnsn_post_directional As Global.System.Data.DataColumn
        
        Private columnsn_post_modifier As Global.System.Data.DataColumn
        
        Private columnsn_dir_of_travel As Global.System.Data.DataColumn
        
        Private columnnl_wing As Global.System.Data.DataColumn
        
        Private columnnl_floor As Global.System.Data.DataColumn
        
        Private columnnl_unit_pre_type As Global.System.Data.DataColumn
        
        Private columnnl_unit_value As Global.System.Data.DataColumn
        
        Private columnnl_room As Global.System.Data.DataColumn
        
        Private columnnl_section As Global.System.Data.DataColumn
        
        Private columnnl_row As Global.System.Data.DataColumn
        
        Private columnnl_seat As Global.System.Data.DataColumn
        
        Private columnnl_additional_info As Global.System.Data.DataColumn
        
        Private columnnl_marker As Global.System.Data.DataColumn
        
        Private columncsop_postal_comm As Global.System.Data.DataColumn
        
        Private columncsop_neighborhood_comm As Global.System.Data.DataColumn
        
        Private columncsop_unincorporated_comm As Global.System.Data.DataColumn
        
        Private columncsop_incorporated_muni As Global.System.Data.DataColumn
        
        Private columncsop_county As Global.System.Data.DataColumn
        
        Private columncsop_state As Global.System.Data.DataColumn
        
        Private columncsop_postal_code As Global.System.Data.DataColumn
        
        Private columncsop_postal_code_ext As Global.System.Data.DataColumn
        
        Private columncsop_country As Global.System.Data.DataColumn
        
        Private columnplace As Global.System.Data.DataColumn
        
        Private columnadditional_attributes As Global.System.Data.DataColumn
        
        Private columncross_street As Global.System.Data.DataColumn
        
        Private columntype_cross_street As Global.System.Data.DataColumn
        
        Private columncross_street1 As Global.System.Data.DataColumn
        
        Private columncross_street2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_mod_civic_location"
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
        Public ReadOnly Property LocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationID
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
        Public ReadOnly Property nl_structureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_structure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_subsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_subsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_siteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_site
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property an_prefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnan_prefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property an_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnan_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property an_suffixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnan_suffix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property an_completeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnan_complete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property an_distance_markerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnan_distance_marker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sn_pre_modifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_pre_modifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sn_pre_dirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_pre_dir
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_civic_locationRowChanging As NERIS_mod_civic_locationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_civic_locationRowChanged As NERIS_mod_civic_locationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_civic_locationRowDeleting As NERIS_mod_civic_locationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_civic_locationRowDeleted As NERIS_mod_civic_locationRowChangeEventHandler
        
    End Class
    
End Class
