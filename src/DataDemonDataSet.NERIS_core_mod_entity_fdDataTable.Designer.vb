Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_core_mod_entity_fdDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_core_mod_entity_fdRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_core_mod_entity_fdRow(ByVal parentCustomersRowByfk_NERIS_core_mod_entity_fd_Customers As CustomersRow, ByVal fd_neris_id As String, ByVal fd_id_legacy As String, ByVal fd_name As String, ByVal fd_parent_name As String, ByVal fd_child_name As String, ByVal fd_aid_name As String, ByVal fd_aid_type As String, ByVal fd_address_1 As String, ByVal fd_address_2 As String, ByVal fd_city As String, ByVal fd_state As String, ByVal fd_zip As String, ByVal fd_mailing_address_1 As String, ByVal fd_mailing_address_2 As String, ByVal fd_mailing_city As String, ByVal fd_mailing_state As String, ByVal fd_mailing_zip As String, ByVal fd_point As String, ByVal fd_email As String, ByVal fd_website As String, ByVal fd_telephone As String, ByVal fd_type As String, ByVal fd_organization As String, ByVal fd_jurisiction_set As String, ByVal fd_jurisdiction_type As String, ByVal fd_primary_division_set As String, ByVal fd_primary_division_type As String, ByVal fd_coverage_set As String, ByVal fd_coverage_type As String, ByVal fd_population_protected As Integer, ByVal fd_population_protected_source As String, ByVal fd_station_count As Integer, ByVal fd_fire_services As String, ByVal fd_ems_services As String, ByVal fd_investigation_services As String, ByVal fd_continue_education As ULong, ByVal fd_shift_count As Integer, ByVal fd_shift_duration As Integer, ByVal fd_shift_signup As Integer, ByVal dispatch_center_id As String, ByVal dispatch_psap_type As String, ByVal dispatch_psap_jurisdiction As String, ByVal dispatch_psap_discipline As String, ByVal dispatch_psap_capability As String, ByVal dispatch_cad_software As String, ByVal dispatch_protocol_fire As String, ByVal dispatch_protocol_medical As String, ByVal dispatch_avl_usage As ULong, ByVal rms_software As String, ByVal station_id As String, ByVal station_address_1 As String, ByVal station_address_2 As String, ByVal station_city As String, ByVal station_state As String, ByVal station_zip As String, ByVal station_point As String, ByVal station_primary_division As String, ByVal station_coverage As String, ByVal station_staffing As Integer, ByVal station_unit_id_1 As String, ByVal station_unit_id_2 As String, ByVal station_unit_capability As String, ByVal station_unit_staffing As Integer, ByVal staff_total As Integer, ByVal staff_active_ff_career_ft As Integer, ByVal staff_active_ff_career_pt As Integer, ByVal staff_active_ff_volunteer As Integer, ByVal staff_active_ems_only_career_ft As Integer, ByVal staff_active_ems_only_career_pt As Integer, ByVal staff_active_ems_only_volunteer As Integer, ByVal staff_active_civilians_career_ft As Integer, ByVal staff_active_civilians_career_pt As Integer, ByVal staff_active_civilians_volunteer As Integer, ByVal assess_iso_rating As Integer, ByVal assess_cpse_acredit As ULong, ByVal assess_caas_acredit As ULong) As NERIS_core_mod_entity_fdRow
            Dim rowNERIS_core_mod_entity_fdRow As NERIS_core_mod_entity_fdRow = CType(Me.NewRow,NERIS_core_mod_entity_fdRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, fd_neris_id, fd_id_legacy, fd_name, fd_parent_name, fd_child_name, fd_aid_name, fd_aid_type, fd_address_1, fd_address_2, fd_city, fd_state, fd_zip, fd_mailing_address_1, fd_mailing_address_2, fd_mailing_city, fd_mailing_state, fd_mailing_zip, fd_point, fd_email, fd_website, fd_telephone, fd_type, fd_organization, fd_jurisiction_set, fd_jurisdiction_type, fd_primary_division_set, fd_primary_division_type, fd_coverage_set, fd_coverage_type, fd_population_protected, fd_population_protected_source, fd_station_count, fd_fire_services, fd_ems_services, fd_investigation_services, fd_continue_education, fd_shift_count, fd_shift_duration, fd_shift_signup, dispatch_center_id, dispatch_psap_type, dispatch_psap_jurisdiction, dispatch_psap_discipline, dispatch_psap_capability, dispatch_cad_software, dispatch_protocol_fire, dispatch_protocol_medical, dispatch_avl_usage, rms_software, station_id, station_address_1, station_address_2, station_city, station_state, station_zip, station_point, station_primary_division, station_coverage, station_staffing, station_unit_id_1, station_unit_id_2, station_unit_capability, station_unit_staffing, staff_total, staff_active_ff_career_ft, staff_active_ff_career_pt, staff_active_ff_volunteer, staff_active_ems_only_career_ft, staff_active_ems_only_career_pt, staff_active_ems_only_volunteer, staff_active_civilians_career_ft, staff_active_civilians_career_pt, staff_active_civilians_volunteer, assess_iso_rating, assess_cpse_acredit, assess_caas_acredit}
            If (Not (parentCustomersRowByfk_NERIS_core_mod_entity_fd_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_core_mod_entity_fd_Customers(0)
            End If
            rowNERIS_core_mod_entity_fdRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_core_mod_entity_fdRow)
            Return rowNERIS_core_mod_entity_fdRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByEntityID(ByVal EntityID As Integer) As NERIS_core_mod_entity_fdRow
            Return CType(Me.Rows.Find(New Object() {EntityID}),NERIS_core_mod_entity_fdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_core_mod_entity_fdDataTable = CType(MyBase.Clone,NERIS_core_mod_entity_fdDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_core_mod_entity_fdDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnfd_neris_id = MyBase.Columns("fd_neris_id")
            Me.columnfd_id_legacy = MyBase.Columns("fd_id_legacy")
            Me.columnfd_name = MyBase.Columns("fd_name")
            Me.columnfd_parent_name = MyBase.Columns("fd_parent_name")
            Me.columnfd_child_name = MyBase.Columns("fd_child_name")
            Me.columnfd_aid_name = MyBase.Columns("fd_aid_name")
            Me.columnfd_aid_type = MyBase.Columns("fd_aid_type")
            Me.columnfd_address_1 = MyBase.Columns("fd_address_1")
            Me.columnfd_address_2 = MyBase.Columns("fd_address_2")
            Me.columnfd_city = MyBase.Columns("fd_city")
            Me.columnfd_state = MyBase.Columns("fd_state")
            Me.columnfd_zip = MyBase.Columns("fd_zip")
            Me.columnfd_mailing_address_1 = MyBase.Columns("fd_mailing_address_1")
            Me.columnfd_mailing_address_2 = MyBase.Columns("fd_mailing_address_2")
            Me.columnfd_mailing_city = MyBase.Columns("fd_mailing_city")
            Me.columnfd_mailing_state = MyBase.Columns("fd_mailing_state")
            Me.columnfd_mailing_zip = MyBase.Columns("fd_mailing_zip")
            Me.columnfd_point = MyBase.Columns("fd_point")
            Me.columnfd_email = MyBase.Columns("fd_email")
            Me.columnfd_website = MyBase.Columns("fd_website")
            Me.columnfd_telephone = MyBase.Columns("fd_telephone")
            Me.columnfd_type = MyBase.Columns("fd_type")
            Me.columnfd_organization = MyBase.Columns("fd_organization")
            Me.columnfd_jurisiction_set = MyBase.Columns("fd_jurisiction_set")
            Me.columnfd_jurisdiction_type = MyBase.Columns("fd_jurisdiction_type")
            Me.columnfd_primary_division_set = MyBase.Columns("fd_primary_division_set")
            Me.columnfd_primary_division_type = MyBase.Columns("fd_primary_division_type")
            Me.columnfd_coverage_set = MyBase.Columns("fd_coverage_set")
            Me.columnfd_coverage_type = MyBase.Columns("fd_coverage_type")
            Me.columnfd_population_protected = MyBase.Columns("fd_population_protected")
            Me.columnfd_population_protected_source = MyBase.Columns("fd_population_protected_source")
            Me.columnfd_station_count = MyBase.Columns("fd_station_count")
            Me.columnfd_fire_services = MyBase.Columns("fd_fire_services")
            Me.columnfd_ems_services = MyBase.Columns("fd_ems_services")
            Me.columnfd_investigation_services = MyBase.Columns("fd_investigation_services")
            Me.columnfd_continue_education = MyBase.Columns("fd_continue_education")
            Me.columnfd_shift_count = MyBase.Columns("fd_shift_count")
            Me.columnfd_shift_duration = MyBase.Columns("fd_shift_duration")
            Me.columnfd_shift_signup = MyBase.Columns("fd_shift_signup")
            Me.columndispatch_center_id = MyBase.Columns("dispatch_center_id")
            Me.columndispatch_psap_type = MyBase.Columns("dispatch_psap_type")
            Me.columndispatch_psap_jurisdiction = MyBase.Columns("dispatch_psap_jurisdiction")
            Me.columndispatch_psap_discipline = MyBase.Columns("dispatch_psap_discipline")
            Me.columndispatch_psap_capability = MyBase.Columns("dispatch_psap_capability")
            Me.columndispatch_cad_software = MyBase.Columns("dispatch_cad_software")
            Me.columndispatch_protocol_fire = MyBase.Columns("dispatch_protocol_fire")
            Me.columndispatch_protocol_medical = MyBase.Columns("dispatch_protocol_medical")
            Me.columndispatch_avl_usage = MyBase.Columns("dispatch_avl_usage")
            Me.columnrms_software = MyBase.Columns("rms_software")
            Me.columnstation_id = MyBase.Columns("station_id")
            Me.columnstation_address_1 = MyBase.Columns("station_address_1")
            Me.columnstation_address_2 = MyBase.Columns("station_address_2")
            Me.columnstation_city = MyBase.Columns("station_city")
            Me.columnstation_state = MyBase.Columns("station_state")
            Me.columnstation_zip = MyBase.Columns("station_zip")
            Me.columnstation_point = MyBase.Columns("station_point")
            Me.columnstation_primary_division = MyBase.Columns("station_primary_division")
            Me.columnstation_coverage = MyBase.Columns("station_coverage")
            Me.columnstation_staffing = MyBase.Columns("station_staffing")
            Me.columnstation_unit_id_1 = MyBase.Columns("station_unit_id_1")
            Me.columnstation_unit_id_2 = MyBase.Columns("station_unit_id_2")
            Me.columnstation_unit_capability = MyBase.Columns("station_unit_capability")
            Me.columnstation_unit_staffing = MyBase.Columns("station_unit_staffing")
            Me.columnstaff_total = MyBase.Columns("staff_total")
            Me.columnstaff_active_ff_career_ft = MyBase.Columns("staff_active_ff_career_ft")
            Me.columnstaff_active_ff_career_pt = MyBase.Columns("staff_active_ff_career_pt")
            Me.columnstaff_active_ff_volunteer = MyBase.Columns("staff_active_ff_volunteer")
            Me.columnstaff_active_ems_only_career_ft = MyBase.Columns("staff_active_ems_only_career_ft")
            Me.columnstaff_active_ems_only_career_pt = MyBase.Columns("staff_active_ems_only_career_pt")
            Me.columnstaff_active_ems_only_volunteer = MyBase.Columns("staff_active_ems_only_volunteer")
            Me.columnstaff_active_civilians_career_ft = MyBase.Columns("staff_active_civilians_career_ft")
            Me.columnstaff_active_civilians_career_pt = MyBase.Columns("staff_active_civilians_career_pt")
            Me.columnstaff_active_civilians_volunteer = MyBase.Columns("staff_active_civilians_volunteer")
            Me.columnassess_iso_rating = MyBase.Columns("assess_iso_rating")
            Me.columnassess_cpse_acredit = MyBase.Columns("assess_cpse_acredit")
            Me.columnassess_caas_acredit = MyBase.Columns("assess_caas_acredit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnfd_neris_id = New Global.System.Data.DataColumn("fd_neris_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_neris_id)
            Me.columnfd_id_legacy = New Global.System.Data.DataColumn("fd_id_legacy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_id_legacy)
            Me.columnfd_name = New Global.System.Data.DataColumn("fd_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_name)
            Me.columnfd_parent_name = New Global.System.Data.DataColumn("fd_parent_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_parent_name)
            Me.columnfd_child_name = New Global.System.Data.DataColumn("fd_child_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_child_name)
            Me.columnfd_aid_name = New Global.System.Data.DataColumn("fd_aid_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_aid_name)
            Me.columnfd_aid_type = New Global.System.Data.DataColumn("fd_aid_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_aid_type)
            Me.columnfd_address_1 = New Global.System.Data.DataColumn("fd_address_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_address_1)
            Me.columnfd_address_2 = New Global.System.Data.DataColumn("fd_address_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_address_2)
            Me.columnfd_city = New Global.System.Data.DataColumn("fd_city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_city)
            Me.columnfd_state = New Global.System.Data.DataColumn("fd_state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_state)
            Me.columnfd_zip = New Global.System.Data.DataColumn("fd_zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_zip)
            Me.columnfd_mailing_address_1 = New Global.System.Data.DataColumn("fd_mailing_address_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_mailing_address_1)
            Me.columnfd_mailing_address_2 = New Global.System.Data.DataColumn("fd_mailing_address_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_mailing_address_2)
            Me.columnfd_mailing_city = New Global.System.Data.DataColumn("fd_mailing_city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_mailing_city)
            Me.columnfd_mailing_state = New Global.System.Data.DataColumn("fd_mailing_state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_mailing_state)
            Me.columnfd_mailing_zip = New Global.System.Data.DataColumn("fd_mailing_zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_mailing_zip)
            Me.columnfd_point = New Global.System.Data.DataColumn("fd_point", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_point)
            Me.columnfd_email = New Global.System.Data.DataColumn("fd_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_email)
            Me.columnfd_website = New Global.System.Data.DataColumn("fd_website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_website)
            Me.columnfd_telephone = New Global.System.Data.DataColumn("fd_telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_telephone)
            Me.columnfd_type = New Global.System.Data.DataColumn("fd_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_type)
            Me.columnfd_organization = New Global.System.Data.DataColumn("fd_organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_organization)
            Me.columnfd_jurisiction_set = New Global.System.Data.DataColumn("fd_jurisiction_set", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_jurisiction_set)
            Me.columnfd_jurisdiction_type = New Global.System.Data.DataColumn("fd_jurisdiction_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_jurisdiction_type)
            Me.columnfd_primary_division_set = New Global.System.Data.DataColumn("fd_primary_division_set", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_primary_division_set)
            Me.columnfd_primary_division_type = New Global.System.Data.DataColumn("fd_primary_division_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_primary_division_type)
            Me.columnfd_coverage_set = New Global.System.Data.DataColumn("fd_coverage_set", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_coverage_set)
            Me.columnfd_coverage_type = New Global.System.Data.DataColumn("fd_coverage_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_coverage_type)
            Me.columnfd_population_protected = New Global.System.Data.DataColumn("fd_population_protected", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_population_protected)
            Me.columnfd_population_protected_source = New Global.System.Data.DataColumn("fd_population_protected_source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_population_protected_source)
            Me.columnfd_station_count = New Global.System.Data.DataColumn("fd_station_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_station_count)
            Me.columnfd_fire_services = New Global.System.Data.DataColumn("fd_fire_services", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_fire_services)
            Me.columnfd_ems_services = New Global.System.Data.DataColumn("fd_ems_services", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_ems_services)
            Me.columnfd_investigation_services = New Global.System.Data.DataColumn("fd_investigation_services", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_investigation_services)
            Me.columnfd_continue_education = New Global.System.Data.DataColumn("fd_continue_education", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_continue_education)
            Me.columnfd_shift_count = New Global.System.Data.DataColumn("fd_shift_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_shift_count)
            Me.columnfd_shift_duration = New Global.System.Data.DataColumn("fd_shift_duration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_shift_duration)
            Me.columnfd_shift_signup = New Global.System.Data.DataColumn("fd_shift_signup", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfd_shift_signup)
            Me.columndispatch_center_id = New Global.System.Data.DataColumn("dispatch_center_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispatch_center_id)
            Me.columndispatch_psap_type = New Global.System.Data.DataColumn("dispatch_psap_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispatch_psap_type)
            Me.columndispatch_psap_jurisdiction = New Global.System.Data.DataColumn("dispatch_psap_jurisdiction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispatch_psap_jurisdiction)
            Me.columndispatch_psap_discipline = New Global.System.Data.DataColumn("dispatch_psap_discipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispatch_psap_discipline)
            Me.columndispatch_psap_capability = New Global.System.Data.DataColumn("dispatch_psap_capability", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispatch_psap_capability)
            Me.columndispatch_cad_software = New Global.System.Data.DataColumn("dispatch_cad_software", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispatch_cad_software)
            Me.columndispatch_protocol_fire = New Global.System.Data.DataColumn("dispatch_protocol_fire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispatch_protocol_fire)
            Me.columndispatch_protocol_medical = New Global.System.Data.DataColumn("dispatch_protocol_medical", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispatch_protocol_medical)
            Me.columndispatch_avl_usage = New Global.System.Data.DataColumn("dispatch_avl_usage", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndispatch_avl_usage)
            Me.columnrms_software = New Global.System.Data.DataColumn("rms_software", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrms_software)
            Me.columnstation_id = New Global.System.Data.DataColumn("station_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_id)
            Me.columnstation_address_1 = New Global.System.Data.DataColumn("station_address_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_address_1)
            Me.columnstation_address_2 = New Global.System.Data.DataColumn("station_address_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_address_2)
            Me.columnstation_city = New Global.System.Data.DataColumn("station_city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_city)
            Me.columnstation_state = New Global.System.Data.DataColumn("station_state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_state)
            Me.columnstation_zip = New Global.System.Data.DataColumn("station_zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_zip)
            Me.columnstation_point = New Global.System.Data.DataColumn("station_point", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_point)
            Me.columnstation_primary_division = New Global.System.Data.DataColumn("station_primary_division", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_primary_division)
            Me.columnstation_coverage = New Global.System.Data.DataColumn("station_coverage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_coverage)
            Me.columnstation_staffing = New Global.System.Data.DataColumn("station_staffing", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_staffing)
            Me.columnstation_unit_id_1 = New Global.System.Data.DataColumn("station_unit_id_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_unit_id_1)
            Me.columnstation_unit_id_2 = New Global.System.Data.DataColumn("station_unit_id_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_unit_id_2)
            Me.columnstation_unit_capability = New Global.System.Data.DataColumn("station_unit_capability", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_unit_capability)
            Me.columnstation_unit_staffing = New Global.System.Data.DataColumn("station_unit_staffing", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_unit_staffing)
            Me.columnstaff_total = New Global.System.Data.DataColumn("staff_total", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaff_total)
            Me.columnstaff_active_ff_career_ft = New Global.System.Data.DataColumn("staff_active_ff_career_ft", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaff_active_ff_career_ft)
            Me.columnstaff_active_ff_career_pt = New Global.System.Data.DataColumn("staff_active_ff_career_pt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaff_active_ff_career_pt)
            Me.columnstaff_active_ff_volunteer = New Global.System.Data.DataColumn("staff_active_ff_volunteer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaff_active_ff_volunteer)
            Me.columnstaff_active_ems_only_career_ft = New Global.System.Data.DataColumn("staff_active_ems_only_career_ft", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaff_active_ems_only_career_ft)
            Me.columnstaff_active_ems_only_career_pt = New Global.System.Data.DataColumn("staff_active_ems_only_career_pt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaff_active_ems_only_career_pt)
            Me.columnstaff_active_ems_only_volunteer = New Global.System.Data.DataColumn("staff_active_ems_only_volunteer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaff_active_ems_only_volunteer)
            Me.columnstaff_active_civilians_career_ft = New Global.System.Data.DataColumn("staff_active_civilians_career_ft", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaff_active_civilians_career_ft)
            Me.columnstaff_active_civilians_career_pt = New Global.System.Data.DataColumn("staff_active_civilians_career_pt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaff_active_civilians_career_pt)
            Me.columnstaff_active_civilians_volunteer = New Global.System.Data.DataColumn("staff_active_civilians_volunteer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaff_active_civilians_volunteer)
            Me.columnassess_iso_rating = New Global.System.Data.DataColumn("assess_iso_rating", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassess_iso_rating)
            Me.columnassess_cpse_acredit = New Global.System.Data.DataColumn("assess_cpse_acredit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassess_cpse_acredit)
            Me.columnassess_caas_acredit = New Global.System.Data.DataColumn("assess_caas_acredit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassess_caas_acredit)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEntityID}, true))
            Me.columnEntityID.AutoIncrement = true
            Me.columnEntityID.AutoIncrementSeed = -1
            Me.columnEntityID.AutoIncrementStep = -1
            Me.columnEntityID.AllowDBNull = false
            Me.columnEntityID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnfd_neris_id.MaxLength = 255
            Me.columnfd_id_legacy.MaxLength = 255
            Me.columnfd_name.MaxLength = 255
            Me.columnfd_parent_name.MaxLength = 255
            Me.columnfd_child_name.MaxLength = 255
            Me.columnfd_aid_name.MaxLength = 255
            Me.columnfd_aid_type.MaxLength = 255
            Me.columnfd_address_1.MaxLength = 255
            Me.columnfd_address_2.MaxLength = 255
            Me.columnfd_city.MaxLength = 255
            Me.columnfd_state.MaxLength = 255
            Me.columnfd_zip.MaxLength = 255
            Me.columnfd_mailing_address_1.MaxLength = 255
            Me.columnfd_mailing_address_2.MaxLength = 255
            Me.columnfd_mailing_city.MaxLength = 255
            Me.columnfd_mailing_state.MaxLength = 255
            Me.columnfd_mailing_zip.MaxLength = 255
            Me.columnfd_point.MaxLength = 255
            Me.columnfd_email.MaxLength = 255
            Me.columnfd_website.MaxLength = 255
            Me.columnfd_telephone.MaxLength = 255
            Me.columnfd_type.MaxLength = 255
            Me.columnfd_organization.MaxLength = 255
            Me.columnfd_jurisiction_set.MaxLength = 1000
            Me.columnfd_jurisdiction_type.MaxLength = 255
            Me.columnfd_primary_division_set.MaxLength = 1000
            Me.columnfd_primary_division_type.MaxLength = 255
            Me.columnfd_coverage_set.MaxLength = 1000
            Me.columnfd_coverage_type.MaxLength = 255
            Me.columnfd_population_protected.DefaultValue = CType(0,Object)
            Me.columnfd_population_protected_source.MaxLength = 255
            Me.columnfd_fire_services.MaxLength = 255
            Me.columnfd_ems_services.MaxLength = 255
            Me.columnfd_investigation_services.MaxLength = 255
            Me.columnfd_shift_count.DefaultValue = CType(0,Object)
            Me.columnfd_shift_duration.DefaultValue = CType(0,Object)
            Me.columnfd_shift_signup.DefaultValue = CType(0,Object)
            Me.columndispatch_center_id.MaxLength = 255
            Me.columndispatch_psap_type.MaxLength = 255
            Me.columndispatch_psap_jurisdiction.MaxLength = 255
            Me.columndispatch_psap_discipline.MaxLength = 255
            Me.columndispatch_psap_capability.MaxLength = 255
            Me.columndispatch_cad_software.MaxLength = 255
            Me.columndispatch_protocol_fire.MaxLength = 255
            Me.columndispatch_protocol_medical.MaxLength = 255
            Me.columnrms_software.MaxLength = 255
            Me.columnstation_id.MaxLength = 255
            Me.columnstation_address_1.MaxLength = 255
            Me.columnstation_address_2.MaxLength = 255
            Me.columnstation_city.MaxLength = 255
            Me.columnstation_state.MaxLength = 255
            Me.columnstation_zip.MaxLength = 255
            Me.columnstation_point.MaxLength = 255
            Me.columnstation_primary_division.MaxLength = 255
            Me.columnstation_coverage.MaxLength = 255
            Me.columnstation_staffing.DefaultValue = CType(0,Object)
            Me.columnstation_unit_id_1.MaxLength = 255
            Me.columnstation_unit_id_2.MaxLength = 255
            Me.columnstation_unit_capability.MaxLength = 255
            Me.columnstation_unit_staffing.DefaultValue = CType(0,Object)
            Me.columnstaff_total.DefaultValue = CType(0,Object)
            Me.columnstaff_active_ff_career_ft.DefaultValue = CType(0,Object)
            Me.columnstaff_active_ff_career_pt.DefaultValue = CType(0,Object)
            Me.columnstaff_active_ff_volunteer.DefaultValue = CType(0,Object)
            Me.columnstaff_active_ems_only_career_ft.DefaultValue = CType(0,Object)
            Me.columnstaff_active_ems_only_career_pt.DefaultValue = CType(0,Object)
            Me.columnstaff_active_ems_only_volunteer.DefaultValue = CType(0,Object)
            Me.columnstaff_active_civilians_career_ft.DefaultValue = CType(0,Object)
            Me.columnstaff_active_civilians_career_pt.DefaultValue = CType(0,Object)
            Me.columnstaff_active_civilians_volunteer.DefaultValue = CType(0,Object)
            Me.columnassess_iso_rating.DefaultValue = CType(0,Object)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_core_mod_entity_fdRow() As NERIS_core_mod_entity_fdRow
            Return CType(Me.NewRow,NERIS_core_mod_entity_fdRow)
        End Function
        
    End Class
    
End Class
