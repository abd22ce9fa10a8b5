Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class POVusageReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of POVusageReportRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event POVusageReportRowChanging As POVusageReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event POVusageReportRowChanged As POVusageReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event POVusageReportRowDeleting As POVusageReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event POVusageReportRowDeleted As POVusageReportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPOVusageReportRow(ByVal row As POVusageReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPOVusageReportRow( _
                    ByVal IDNumber As String,  _
                    ByVal LastName As String,  _
                    ByVal FirstName As String,  _
                    ByVal MI As String,  _
                    ByVal Suffix As String,  _
                    ByVal Rank As String,  _
                    ByVal Status As String,  _
                    ByVal parentCustomersRowByfk_IncidentAttendance_Customers1 As CustomersRow,  _
                    ByVal incident_neris_id As String,  _
                    ByVal incident_internal_id As String,  _
                    ByVal DispatchDate As Date,  _
                    ByVal LosapCredit As String,  _
                    ByVal AttendancePoints As Integer,  _
                    ByVal parentMemberInformationRowByfk_IncidentAttendance_MemberInformation As MemberInformationRow,  _
                    ByVal Nature As String,  _
                    ByVal ApparatusName As String,  _
                    ByVal Position As String,  _
                    ByVal nl_structure As String,  _
                    ByVal nl_subsite As String,  _
                    ByVal nl_site As String,  _
                    ByVal an_number As Integer,  _
                    ByVal an_prefix As String,  _
                    ByVal an_suffix As String,  _
                    ByVal an_complete As String,  _
                    ByVal an_distance_marker As String,  _
                    ByVal sn_pre_modifier As String,  _
                    ByVal sn_pre_dir As String,  _
                    ByVal sn_pre_type As String,  _
                    ByVal sn_pre_type_separator As String,  _
                    ByVal sn_street_name As String,  _
                    ByVal sn_post_type As String,  _
                    ByVal sn_post_directional As String,  _
                    ByVal sn_post_modifier As String,  _
                    ByVal sn_dir_of_travel As String,  _
                    ByVal nl_wing As String,  _
                    ByVal nl_additional_info As String,  _
                    ByVal nl_marker As String,  _
                    ByVal csop_postal_comm As String,  _
                    ByVal csop_unincorporated_comm As String,  _
                    ByVal csop_incorporated_muni As String,  _
                    ByVal csop_county As String,  _
                    ByVal csop_state As String,  _
                    ByVal csop_postal_code As String,  _
                    ByVal csop_postal_code_ext As String,  _
                    ByVal csop_country As String,  _
                    ByVal place As String,  _
                    ByVal additional_attributes As String,  _
                    ByVal cross_street As String,  _
                    ByVal type_cross_street As String,  _
                    ByVal cross_street1 As String,  _
                    ByVal cross_street2 As String,  _
                    ByVal csop_neighborhood_comm As String,  _
                    ByVal nl_floor As String,  _
                    ByVal nl_unit_pre_type As String,  _
                    ByVal nl_unit_value As String,  _
                    ByVal nl_room As String,  _
                    ByVal nl_section As String,  _
                    ByVal nl_row As String,  _
                    ByVal nl_seat As String) As POVusageReportRow
            Dim rowPOVusageReportRow As POVusageReportRow = CType(Me.NewRow,POVusageReportRow)
            Dim columnValuesArray() As Object = New Object() {IDNumber, LastName, FirstName, MI, Suffix, Rank, Status, Nothing, Nothing, incident_neris_id, incident_internal_id, DispatchDate, LosapCredit, AttendancePoints, Nothing, Nature, ApparatusName, Position, nl_structure, nl_subsite, nl_site, an_number, an_prefix, an_suffix, an_complete, an_distance_marker, sn_pre_modifier, sn_pre_dir, sn_pre_type, sn_pre_type_separator, sn_street_name, sn_post_type, sn_post_directional, sn_post_modifier, sn_dir_of_travel, nl_wing, nl_additional_info, nl_marker, csop_postal_comm, csop_unincorporated_comm, csop_incorporated_muni, csop_county, csop_state, csop_postal_code, csop_postal_code_ext, csop_country, place, additional_attributes, cross_street, type_cross_street, cross_street1, cross_street2, csop_neighborhood_comm, nl_floor, nl_unit_pre_type, nl_unit_value, nl_room, nl_section, nl_row, nl_seat}
            If (Not (parentCustomersRowByfk_IncidentAttendance_Customers1) Is Nothing) Then
                columnValuesArray(8) = parentCustomersRowByfk_IncidentAttendance_Customers1(0)
            End If
            If (Not (parentMemberInformationRowByfk_IncidentAttendance_MemberInformation) Is Nothing) Then
                columnValuesArray(14) = parentMemberInformationRowByfk_IncidentAttendance_MemberInformation(0)
            End If
            rowPOVusageReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPOVusageReportRow)
            Return rowPOVusageReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIncidentID(ByVal IncidentID As Integer) As POVusageReportRow
            Return CType(Me.Rows.Find(New Object() {IncidentID}),POVusageReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As POVusageReportDataTable = CType(MyBase.Clone,POVusageReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New POVusageReportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDNumber = MyBase.Columns("IDNumber")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMI = MyBase.Columns("MI")
            Me.columnSuffix = MyBase.Columns("Suffix")
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnIncidentID = MyBase.Columns("IncidentID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnincident_neris_id = MyBase.Columns("incident_neris_id")
            Me.columnincident_internal_id = MyBase.Columns("incident_internal_id")
            Me.columnDispatchDate = MyBase.Columns("DispatchDate")
            Me.columnLosapCredit = MyBase.Columns("LosapCredit")
            Me.columnAttendancePoints = MyBase.Columns("AttendancePoints")
            Me.columnMemberInformation_MemberID = MyBase.Columns("MemberInformation_MemberID")
            Me.columnNature = MyBase.Columns("Nature")
            Me.columnApparatusName = MyBase.Columns("ApparatusName")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnnl_structure = MyBase.Columns("nl_structure")
            Me.columnnl_subsite = MyBase.Columns("nl_subsite")
            Me.columnnl_site = MyBase.Columns("nl_site")
            Me.columnan_number = MyBase.Columns("an_number")
            Me.columnan_prefix = MyBase.Columns("an_prefix")
            Me.columnan_suffix = MyBase.Columns("an_suffix")
            Me.columnan_complete = MyBase.Columns("an_complete")
            Me.columnan_distance_marker = MyBase.Columns("an_distance_marker")
            Me.columnsn_pre_modifier = MyBase.Columns("sn_pre_modifier")
            Me.columnsn_pre_dir = MyBase.Columns("sn_pre_dir")
            Me.columnsn_pre_type = MyBase.Columns("sn_pre_type")
            Me.columnsn_pre_type_separator = MyBase.Columns("sn_pre_type_separator")
            Me.columnsn_street_name = MyBase.Columns("sn_street_name")
            Me.columnsn_post_type = MyBase.Columns("sn_post_type")
            Me.columnsn_post_directional = MyBase.Columns("sn_post_directional")
            Me.columnsn_post_modifier = MyBase.Columns("sn_post_modifier")
            Me.columnsn_dir_of_travel = MyBase.Columns("sn_dir_of_travel")
            Me.columnnl_wing = MyBase.Columns("nl_wing")
            Me.columnnl_additional_info = MyBase.Columns("nl_additional_info")
            Me.columnnl_marker = MyBase.Columns("nl_marker")
            Me.columncsop_postal_comm = MyBase.Columns("csop_postal_comm")
            Me.columncsop_unincorporated_comm = MyBase.Columns("csop_unincorporated_comm")
            Me.columncsop_incorporated_muni = MyBase.Columns("csop_incorporated_muni")
            Me.columncsop_county = MyBase.Columns("csop_county")
            Me.columncsop_state = MyBase.Columns("csop_state")
            Me.columncsop_postal_code = MyBase.Columns("csop_postal_code")
            Me.columncsop_postal_code_ext = MyBase.Columns("csop_postal_code_ext")
            Me.columncsop_country = MyBase.Columns("csop_country")
            Me.columnplace = MyBase.Columns("place")
            Me.columnadditional_attributes = MyBase.Columns("additional_attributes")
            Me.columncross_street = MyBase.Columns("cross_street")
            Me.columntype_cross_street = MyBase.Columns("type_cross_street")
            Me.columncross_street1 = MyBase.Columns("cross_street1")
            Me.columncross_street2 = MyBase.Columns("cross_street2")
            Me.columncsop_neighborhood_comm = MyBase.Columns("csop_neighborhood_comm")
            Me.columnnl_floor = MyBase.Columns("nl_floor")
            Me.columnnl_unit_pre_type = MyBase.Columns("nl_unit_pre_type")
            Me.columnnl_unit_value = MyBase.Columns("nl_unit_value")
            Me.columnnl_room = MyBase.Columns("nl_room")
            Me.columnnl_section = MyBase.Columns("nl_section")
            Me.columnnl_row = MyBase.Columns("nl_row")
            Me.columnnl_seat = MyBase.Columns("nl_seat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDNumber = New Global.System.Data.DataColumn("IDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNumber)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMI = New Global.System.Data.DataColumn("MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMI)
            Me.columnSuffix = New Global.System.Data.DataColumn("Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuffix)
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnIncidentID = New Global.System.Data.DataColumn("IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnincident_neris_id = New Global.System.Data.DataColumn("incident_neris_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_neris_id)
            Me.columnincident_internal_id = New Global.System.Data.DataColumn("incident_internal_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_internal_id)
            Me.columnDispatchDate = New Global.System.Data.DataColumn("DispatchDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispatchDate)
            Me.columnLosapCredit = New Global.System.Data.DataColumn("LosapCredit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLosapCredit)
            Me.columnAttendancePoints = New Global.System.Data.DataColumn("AttendancePoints", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttendancePoints)
            Me.columnMemberInformation_MemberID = New Global.System.Data.DataColumn("MemberInformation_MemberID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberInformation_MemberID)
            Me.columnNature = New Global.System.Data.DataColumn("Nature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNature)
            Me.columnApparatusName = New Global.System.Data.DataColumn("ApparatusName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparatusName)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnnl_structure = New Global.System.Data.DataColumn("nl_structure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_structure)
            Me.columnnl_subsite = New Global.System.Data.DataColumn("nl_subsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_subsite)
            Me.columnnl_site = New Global.System.Data.DataColumn("nl_site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_site)
            Me.columnan_number = New Global.System.Data.DataColumn("an_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnan_number)
            Me.columnan_prefix = New Global.System.Data.DataColumn("an_prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnan_prefix)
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
            Me.columnnl_additional_info = New Global.System.Data.DataColumn("nl_additional_info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_additional_info)
            Me.columnnl_marker = New Global.System.Data.DataColumn("nl_marker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnl_marker)
            Me.columncsop_postal_comm = New Global.System.Data.DataColumn("csop_postal_comm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_postal_comm)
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
            Me.columncsop_neighborhood_comm = New Global.System.Data.DataColumn("csop_neighborhood_comm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsop_neighborhood_comm)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIncidentID}, true))
            Me.columnIDNumber.MaxLength = 255
            Me.columnLastName.MaxLength = 255
            Me.columnFirstName.MaxLength = 255
            Me.columnMI.MaxLength = 255
            Me.columnSuffix.MaxLength = 255
            Me.columnRank.MaxLength = 255
            Me.columnStatus.MaxLength = 255
            Me.columnIncidentID.AutoIncrement = true
            Me.columnIncidentID.AutoIncrementSeed = -1
            Me.columnIncidentID.AutoIncrementStep = -1
            Me.columnIncidentID.AllowDBNull = false
            Me.columnIncidentID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnincident_neris_id.MaxLength = 255
            Me.columnincident_internal_id.MaxLength = 255
            Me.columnLosapCredit.MaxLength = 20
            Me.columnMemberInformation_MemberID.AllowDBNull = false
            Me.columnNature.MaxLength = 255
            Me.columnApparatusName.MaxLength = 255
            Me.columnPosition.MaxLength = 255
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
            Me.columnnl_additional_info.MaxLength = 255
            Me.columnnl_marker.MaxLength = 255
            Me.columncsop_postal_comm.MaxLength = 255
            Me.columncsop_unincorporated_comm.MaxLength = 255
            Me.columncsop_incorporated_muni.MaxLength = 255
            Me.columncsop_county.MaxLength = 255
            Me.columncsop_state.MaxLength = 255
            Me.columncsop_postal_code.MaxLength = 255
            Me.columncsop_postal_code_ext.MaxLength = 255
            Me.columncsop_country.MaxLength = 255
            Me.columnplace.MaxLength = 255
            Me.columnadditional_attributes.MaxLength = 255
            Me.columncross_street.MaxLength = 255
            Me.columntype_cross_street.MaxLength = 255
            Me.columncross_street1.MaxLength = 45
            Me.columncross_street2.MaxLength = 45
            Me.columncsop_neighborhood_comm.MaxLength = 255
            Me.columnnl_floor.MaxLength = 255
            Me.columnnl_unit_pre_type.MaxLength = 255
            Me.columnnl_unit_value.MaxLength = 255
            Me.columnnl_room.MaxLength = 255
            Me.columnnl_section.MaxLength = 255
            Me.columnnl_row.MaxLength = 255
            Me.columnnl_seat.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPOVusageReportRow() As POVusageReportRow
            Return CType(Me.NewRow,POVusageReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New POVusageReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(POVusageReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.POVusageReportRowChangedEvent) Is Nothing) Then
                RaiseEvent POVusageReportRowChanged(Me, New POVusageReportRowChangeEvent(CType(e.Row,POVusageReportRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
