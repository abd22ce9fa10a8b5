Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_Printable_Incident_ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_Printable_Incident_ReportRow)
        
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
        
        Private columnIncidentID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnincident_neris_id As Global.System.Data.DataColumn
        
        Private columnincident_internal_id As Global.System.Data.DataColumn
        
        Private columnincident_final_type As Global.System.Data.DataColumn
        
        Private columnincident_special_modifier As Global.System.Data.DataColumn
        
        Private columnincident_aid_direction As Global.System.Data.DataColumn
        
        Private columnincident_aid_type As Global.System.Data.DataColumn
        
        Private columnincident_aid_department_name As Global.System.Data.DataColumn
        
        Private columnNature As Global.System.Data.DataColumn
        
        Private columntype_cross_street As Global.System.Data.DataColumn
        
        Private columncross_street1 As Global.System.Data.DataColumn
        
        Private columncross_street2 As Global.System.Data.DataColumn
        
        Private columnfire_investigation_need As Global.System.Data.DataColumn
        
        Private columnstructure_arrival_conditions As Global.System.Data.DataColumn
        
        Private columnstructure_progression_conditions As Global.System.Data.DataColumn
        
        Private columnstructure_damage As Global.System.Data.DataColumn
        
        Private columnstructure_floor_of_origin As Global.System.Data.DataColumn
        
        Private columnstructure_room_of_origin As Global.System.Data.DataColumn
        
        Private columnstructure_fire_cause As Global.System.Data.DataColumn
        
        Private columnoutside_fire_cause As Global.System.Data.DataColumn
        
        Private columnoutside_fire_acres_burned As Global.System.Data.DataColumn
        
        Private columnuse_type As Global.System.Data.DataColumn
        
        Private columnuse_subtype As Global.System.Data.DataColumn
        
        Private columnuse_status As Global.System.Data.DataColumn
        
        Private columnuse_intended As Global.System.Data.DataColumn
        
        Private columnuse_vacancy As Global.System.Data.DataColumn
        
        Private columnuse_secondary As Global.System.Data.DataColumn
        
        Private columnuse_subtype_secondary As Global.System.Data.DataColumn
        
        Private columnuse_type_secondary As Global.System.Data.DataColumn
        
        Private columnhazsit_disposition As Global.System.Data.DataColumn
        
        Private columnhazsit_evacuated As Global.System.Data.DataColumn
        
        Private columnchemical_dot_class As Global.System.Data.DataColumn
        
        Private columnchemical_name As Global.System.Data.DataColumn
        
        Private columnchemical_release_occurred As Global.System.Data.DataColumn
        
        Private columnchemical_amount_est_units As Global.System.Data.DataColumn
        
        Private columnchemical_release_into As Global.System.Data.DataColumn
        
        Private columnchemical_amount_est As Global.System.Data.DataColumn
        
        Private columnchemical_physical_state As Global.System.Data.DataColumn
        
        Private columnchemical_release_cause As Global.System.Data.DataColumn
        
        Private columnResuce_FF_Count As Global.System.Data.DataColumn
        
        Private columnRescue_NonFF_Count As Global.System.Data.DataColumn
        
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
        
        Private columnparcel_value_assessed_land As Global.System.Data.DataColumn
        
        Private columnparcel_value_assessed_imprv As Global.System.Data.DataColumn
        
        Private columnparcel_year_built As Global.System.Data.DataColumn
        
        Private columnparcel_use_code As Global.System.Data.DataColumn
        
        Private columnparcel_building_number As Global.System.Data.DataColumn
        
        Private columnparcel_building_sqft As Global.System.Data.DataColumn
        
        Private columnparcel_stories As Global.System.Data.DataColumn
        
        Private columnparcel_basement_desc As Global.System.Data.DataColumn
        
        Private columnparcel_unit_count As Global.System.Data.DataColumn
        
        Private columnparcel_land_sqft As Global.System.Data.DataColumn
        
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
        
        Private columnincident_narrative_impedance As Global.System.Data.DataColumn
        
        Private columnincident_narrative_outcome As Global.System.Data.DataColumn
        
        Private columnincident_actions_taken As Global.System.Data.DataColumn
        
        Private columnincident_location As Global.System.Data.DataColumn
        
        Private columnincident_location_use As Global.System.Data.DataColumn
        
        Private columnincident_indoors As Global.System.Data.DataColumn
        
        Private columnincident_people_present As Global.System.Data.DataColumn
        
        Private columnincident_displaced_number As Global.System.Data.DataColumn
        
        Private columnincident_displaced_cause As Global.System.Data.DataColumn
        
        Private columnincident_noaction As Global.System.Data.DataColumn
        
        Private columnincident_rescue_animal As Global.System.Data.DataColumn
        
        Private columnfire_investigation_type As Global.System.Data.DataColumn
        
        Private columnfire_water_supply As Global.System.Data.DataColumn
        
        Private columnfire_suppression_appliance As Global.System.Data.DataColumn
        
        Private columnincident_point As Global.System.Data.DataColumn
        
        Private columnDispatchDate As Global.System.Data.DataColumn
        
        Private columnEnroute As Global.System.Data.DataColumn
        
        Private columnOnscene As Global.System.Data.DataColumn
        
        Private columnclose_date_time As Global.System.Data.DataColumn
        
        Private columnLocalIncidentNumber As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_Printable_Incident_ReportRowDeleted As NERIS_Printable_Incident_ReportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_Printable_Incident_ReportRow(ByVal row As NERIS_Printable_Incident_ReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_Printable_Incident_ReportRow(ByVal nl_structure As String, ByVal nl_subsite As String, ByVal nl_site As String, ByVal an_prefix As String, ByVal an_number As Integer, ByVal an_suffix As String, ByVal an_complete As String, ByVal an_distance_marker As String, ByVal sn_pre_modifier As String, ByVal sn_pre_dir As String, ByVal sn_pre_type As String, ByVal sn_pre_type_separator As String, ByVal sn_street_name As String, ByVal sn_post_type As String, ByVal sn_post_directional As String, ByVal sn_post_modifier As String, ByVal sn_dir_of_travel As String, ByVal nl_wing As String, ByVal nl_floor As String, ByVal nl_unit_pre_type As String, ByVal nl_unit_value As String, ByVal nl_room As String, ByVal nl_section As String, ByVal nl_row As String, ByVal nl_seat As String, ByVal nl_additional_info As String, ByVal nl_marker As String, ByVal csop_postal_comm As String, ByVal csop_neighborhood_comm As String, ByVal csop_unincorporated_comm As String, ByVal csop_incorporated_muni As String, ByVal csop_county As String, ByVal csop_state As String, ByVal csop_postal_code As String, ByVal csop_postal_code_ext As String, ByVal csop_country As String, ByVal place As String, ByVal additional_attributes As String, ByVal cross_street As String, ByVal parentCustomersRowByfk_NERIS_core_mod_incident_Customers3 As CustomersRow, ByVal incident_neris_id As String, ByVal incident_internal_id As String, ByVal incident_final_type As String, ByVal incident_special_modifier As String, ByVal incident_aid_direction As String, ByVal incident_aid_type As String, ByVal incident_aid_department_name As String, ByVal Nature As String, ByVal type_cross_street As String, ByVal cross_street1 As String, ByVal cross_street2 As String, ByVal fire_investigation_need As String, ByVal structure_arrival_conditions As String, ByVal structure_progression_conditions As String, ByVal structure_damage As String, ByVal structure_floor_of_origin As Integer, ByVal structure_room_of_origin As String, ByVal structure_fire_cause As String, ByVal outside_fire_cause As String, ByVal outside_fire_acres_burned As Integer, ByVal use_type As String, ByVal use_subtype As String, ByVal use_status As ULong, ByVal use_intended As ULong, ByVal use_vacancy As String, ByVal use_secondary As ULong, ByVal use_subtype_secondary As String, ByVal use_type_secondary As String, ByVal hazsit_disposition As String, ByVal hazsit_evacuated As Integer, ByVal chemical_dot_class As String, ByVal chemical_name As String, ByVal chemical_release_occurred As ULong, ByVal chemical_amount_est_units As String, ByVal chemical_release_into As String, ByVal chemical_amount_est As Decimal, ByVal chemical_physical_state As String, ByVal chemical_release_cause As String, ByVal Resuce_FF_Count As Long, ByVal Rescue_NonFF_Count As Long, ByVal smoke_alarm_presence As String, ByVal smoke_alarm_type As String, ByVal smoke_alarm_working As ULong, ByVal smoke_alarm_operation As String, ByVal smoke_alarm_operation_fail As String, ByVal smoke_alarm_operation_action As String, ByVal fire_alarm_presence As String, ByVal fire_alarm_type As String, ByVal fire_alarm_operation As String, ByVal other_alarm_presence As String, ByVal other_alarm_type As String, ByVal fire_suppression_presence As String, ByVal fire_suppression_type As String, ByVal fire_suppression_full_partial As String, ByVal fire_suppression_operation As String, ByVal fire_suppression_operation_sprinkler As Integer, ByVal fire_suppression_operation_failure As String, ByVal cooking_fire_suppression_presence As String, ByVal cooking_fire_suppression_type As String, ByVal parcel_value_assessed_land As Integer, ByVal parcel_value_assessed_imprv As Integer, ByVal parcel_year_built As Integer, ByVal parcel_use_code As String, ByVal parcel_building_number As Integer, ByVal parcel_building_sqft As Integer, ByVal parcel_stories As Integer, ByVal parcel_basement_desc As String, ByVal parcel_unit_count As Integer, ByVal parcel_land_sqft As Integer, ByVal elec_category As String, ByVal elec_type As String, ByVal elec_subtype As String, ByVal elec_target As String, ByVal elec_suppress As String, ByVal elec_reignition As ULong, ByVal elec_vehicle_status As ULong, ByVal powergen_hardware_type As String, ByVal powergen_pv_ignition As String, ByVal powergen_pv_type As String, ByVal csst_ignition_source As ULong, ByVal csst_lightning As String, ByVal csst_grounded As String, ByVal incident_narrative_impedance As String, ByVal incident_narrative_outcome As String, ByVal incident_actions_taken As String, ByVal incident_location As String, ByVal incident_location_use As String, ByVal incident_indoors As ULong, ByVal incident_people_present As ULong, ByVal incident_displaced_number As Integer, ByVal incident_displaced_cause As String, ByVal incident_noaction As String, ByVal incident_rescue_animal As Integer, ByVal fire_investigation_type As String, ByVal fire_water_supply As String, ByVal fire_suppression_appliance As String, ByVal incident_point As String, ByVal DispatchDate As Date, ByVal Enroute As Date, ByVal Onscene As Date, ByVal close_date_time As Date, ByVal LocalIncidentNumber As String) As NERIS_Printable_Incident_ReportRow
            Dim rowNERIS_Printable_Incident_ReportRow As NERIS_Printable_Incident_ReportRow = CType(Me.NewRow,NERIS_Printable_Incident_ReportRow)
            Dim columnValuesArray() As Object = New Object() {nl_structure, nl_subsite, nl_site, an_prefix, an_number, an_suffix, an_complete, an_distance_marker, sn_pre_modifier, sn_pre_dir, sn_pre_type, sn_pre_type_separator, sn_street_name, sn_post_type, sn_post_directional, sn_post_modifier, sn_dir_of_travel, nl_wing, nl_floor, nl_unit_pre_type, nl_unit_value, nl_room, nl_section, nl_row, nl_seat, nl_additional_info, nl_marker, csop_postal_comm, csop_neighborhood_comm, csop_unincorporated_comm, csop_incorporated_muni, csop_county, csop_state, csop_postal_code, csop_postal_code_ext, csop_country, place, additional_attributes, cross_street, Nothing, Nothing, incident_neris_id, incident_internal_id, incident_final_type, incident_special_modifier, incident_aid_direction, incident_aid_type, incident_aid_department_name, Nature, type_cross_street, cross_street1, cross_street2, fire_investigation_need, structure_arrival_conditions, structure_progression_conditions, structure_damage, structure_floor_of_origin, structure_room_of_origin, structure_fire_cause, outside_fire_cause, outside_fire_acres_burned, use_type, use_subtype, use_status, use_intended, use_vacancy, use_secondary, use_subtype_secondary, use_type_secondary, hazsit_disposition, hazsit_evacuated, chemical_dot_class, chemical_name, chemical_release_occurred, chemical_amount_est_units, chemical_release_into, chemical_amount_est, chemical_physical_state, chemical_release_cause, Resuce_FF_Count, Rescue_NonFF_Count, smoke_alarm_presence, smoke_alarm_type, smoke_alarm_working, smoke_alarm_operation, smoke_alarm_operation_fail, smoke_alarm_operation_action, fire_alarm_presence, fire_alarm_type, fire_alarm_operation, other_alarm_presence, other_alarm_type, fire_suppression_presence, fire_suppression_type, fire_suppression_full_partial, fire_suppression_operation, fire_suppression_operation_sprinkler, fire_suppression_operation_failure, cooking_fire_suppression_presence, cooking_fire_suppression_type, parcel_value_assessed_land, parcel_value_assessed_imprv, parcel_year_built, parcel_use_code, parcel_building_number, parcel_building_sqft, parcel_stories, parcel_basement_desc, parcel_unit_count, parcel_land_sqft, elec_category, elec_type, elec_subtype, elec_target, elec_suppress, elec_reignition, elec_vehicle_status, powergen_hardware_type, powergen_pv_ignition, powergen_pv_type, csst_ignition_source, csst_lightning, csst_grounded, incident_narrative_impedance, incident_narrative_outcome, incident_actions_taken, incident_location, incident_location_use, incident_indoors, incident_people_present, incident_displaced_number, incident_displaced_cause, incident_noaction, incident_rescue_animal, fire_investigation_type, fire_water_supply, fire_suppression_appliance, incident_point, DispatchDate, Enroute, Onscene, close_date_time, LocalIncidentNumber}
            If (Not (parentCustomersRowByfk_NERIS_core_mod_incident_Customers3) Is Nothing) Then
                columnValuesArray(40) = parentCustomersRowByfk_NERIS_core_mod_incident_Customers3(0)
            End If
            rowNERIS_Printable_Incident_ReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_Printable_Incident_ReportRow)
            Return rowNERIS_Printable_Incident_ReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIncidentID(ByVal IncidentID As Integer) As NERIS_Printable_Incident_ReportRow
            Return CType(Me.Rows.Find(New Object() {IncidentID}),NERIS_Printable_Incident_ReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_Printable_Incident_ReportDataTable = CType(MyBase.Clone,NERIS_Printable_Incident_ReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_Printable_Incident_ReportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnl_structure = MyBase.Columns("nl_structure")
            Me.columnnl_subsite = MyBase.Columns("nl_subsite")
            Me.columnnl_site = MyBase.Columns("nl_site")
            Me.columnan_prefix = MyBase.Columns("an_prefix")
            Me.columnan_number = MyBase.Columns("an_number")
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
            Me.columnnl_floor = MyBase.Columns("nl_floor")
            Me.columnnl_unit_pre_type = MyBase.Columns("nl_unit_pre_type")
            Me.columnnl_unit_value = MyBase.Columns("nl_unit_value")
            Me.columnnl_room = MyBase.Columns("nl_room")
            Me.columnnl_section = MyBase.Columns("nl_section")
            Me.columnnl_row = MyBase.Columns("nl_row")
            Me.columnnl_seat = MyBase.Columns("nl_seat")
            Me.columnnl_additional_info = MyBase.Columns("nl_additional_info")
            Me.columnnl_marker = MyBase.Columns("nl_marker")
            Me.columncsop_postal_comm = MyBase.Columns("csop_postal_comm")
            Me.columncsop_neighborhood_comm = MyBase.Columns("csop_neighborhood_comm")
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
            Me.columnIncidentID = MyBase.Columns("IncidentID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnincident_neris_id = MyBase.Columns("incident_neris_id")
            Me.columnincident_internal_id = MyBase.Columns("incident_internal_id")
            Me.columnincident_final_type = MyBase.Columns("incident_final_type")
            Me.columnincident_special_modifier = MyBase.Columns("incident_special_modifier")
            Me.columnincident_aid_direction = MyBase.Columns("incident_aid_direction")
            Me.columnincident_aid_type = MyBase.Columns("incident_aid_type")
            Me.columnincident_aid_department_name = MyBase.Columns("incident_aid_department_name")
            Me.columnNature = MyBase.Columns("Nature")
            Me.columntype_cross_street = MyBase.Columns("type_cross_street")
            Me.columncross_street1 = MyBase.Columns("cross_street1")
            Me.columncross_street2 = MyBase.Columns("cross_street2")
            Me.columnfire_investigation_need = MyBase.Columns("fire_investigation_need")
            Me.columnstructure_arrival_conditions = MyBase.Columns("structure_arrival_conditions")
            Me.columnstructure_progression_conditions = MyBase.Columns("structure_progression_conditions")
            Me.columnstructure_damage = MyBase.Columns("structure_damage")
            Me.columnstructure_floor_of_origin = MyBase.Columns("structure_floor_of_origin")
            Me.columnstructure_room_of_origin = MyBase.Columns("structure_room_of_origin")
            Me.columnstructure_fire_cause = MyBase.Columns("structure_fire_cause")
            Me.columnoutside_fire_cause = MyBase.Columns("outside_fire_cause")
            Me.columnoutside_fire_acres_burned = MyBase.Columns("outside_fire_acres_burned")
            Me.columnuse_type = MyBase.Columns("use_type")
            Me.columnuse_subtype = MyBase.Columns("use_subtype")
            Me.columnuse_status = MyBase.Columns("use_status")
            Me.columnuse_intended = MyBase.Columns("use_intended")
            Me.columnuse_vacancy = MyBase.Columns("use_vacancy")
            Me.columnuse_secondary = MyBase.Columns("use_secondary")
            Me.columnuse_subtype_secondary = MyBase.Columns("use_subtype_secondary")
            Me.columnuse_type_secondary = MyBase.Columns("use_type_secondary")
            Me.columnhazsit_disposition = MyBase.Columns("hazsit_disposition")
            Me.columnhazsit_evacuated = MyBase.Columns("hazsit_evacuated")
            Me.columnchemical_dot_class = MyBase.Columns("chemical_dot_class")
            Me.columnchemical_name = MyBase.Columns("chemical_name")
            Me.columnchemical_release_occurred = MyBase.Columns("chemical_release_occurred")
            Me.columnchemical_amount_est_units = MyBase.Columns("chemical_amount_est_units")
            Me.columnchemical_release_into = MyBase.Columns("chemical_release_into")
            Me.columnchemical_amount_est = MyBase.Columns("chemical_amount_est")
            Me.columnchemical_physical_state = MyBase.Columns("chemical_physical_state")
            Me.columnchemical_release_cause = MyBase.Columns("chemical_release_cause")
            Me.columnResuce_FF_Count = MyBase.Columns("Resuce_FF_Count")
            Me.columnRescue_NonFF_Count = MyBase.Columns("Rescue_NonFF_Count")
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
            Me.columnparcel_value_assessed_land = MyBase.Columns("parcel_value_assessed_land")
            Me.columnparcel_value_assessed_imprv = MyBase.Columns("parcel_value_assessed_imprv")
            Me.columnparcel_year_built = MyBase.Columns("parcel_year_built")
            Me.columnparcel_use_code = MyBase.Columns("parcel_use_code")
            Me.columnparcel_building_number = MyBase.Columns("parcel_building_number")
            Me.columnparcel_building_sqft = MyBase.Columns("parcel_building_sqft")
            Me.columnparcel_stories = MyBase.Columns("parcel_stories")
            Me.columnparcel_basement_desc = MyBase.Columns("parcel_basement_desc")
            Me.columnparcel_unit_count = MyBase.Columns("parcel_unit_count")
            Me.columnparcel_land_sqft = MyBase.Columns("parcel_land_sqft")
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
            Me.columnincident_narrative_impedance = MyBase.Columns("incident_narrative_impedance")
            Me.columnincident_narrative_outcome = MyBase.Columns("incident_narrative_outcome")
            Me.columnincident_actions_taken = MyBase.Columns("incident_actions_taken")
            Me.columnincident_location = MyBase.Columns("incident_location")
            Me.columnincident_location_use = MyBase.Columns("incident_location_use")
            Me.columnincident_indoors = MyBase.Columns("incident_indoors")
            Me.columnincident_people_present = MyBase.Columns("incident_people_present")
            Me.columnincident_displaced_number = MyBase.Columns("incident_displaced_number")
            Me.columnincident_displaced_cause = MyBase.Columns("incident_displaced_cause")
            Me.columnincident_noaction = MyBase.Columns("incident_noaction")
            Me.columnincident_rescue_animal = MyBase.Columns("incident_rescue_animal")
            Me.columnfire_investigation_type = MyBase.Columns("fire_investigation_type")
            Me.columnfire_water_supply = MyBase.Columns("fire_water_supply")
            Me.columnfire_suppression_appliance = MyBase.Columns("fire_suppression_appliance")
            Me.columnincident_point = MyBase.Columns("incident_point")
            Me.columnDispatchDate = MyBase.Columns("DispatchDate")
            Me.columnEnroute = MyBase.Columns("Enroute")
            Me.columnOnscene = MyBase.Columns("Onscene")
            Me.columnclose_date_time = MyBase.Columns("close_date_time")
            Me.columnLocalIncidentNumber = MyBase.Columns("LocalIncidentNumber")
        End Sub
        
    End Class
    
End Class
