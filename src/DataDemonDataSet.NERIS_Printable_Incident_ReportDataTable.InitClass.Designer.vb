Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_Printable_Incident_ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_Printable_Incident_ReportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnincident_aid_direction = New Global.System.Data.DataColumn("incident_aid_direction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_aid_direction)
            Me.columnincident_aid_type = New Global.System.Data.DataColumn("incident_aid_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_aid_type)
            Me.columnincident_aid_department_name = New Global.System.Data.DataColumn("incident_aid_department_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_aid_department_name)
            Me.columnNature = New Global.System.Data.DataColumn("Nature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNature)
            Me.columntype_cross_street = New Global.System.Data.DataColumn("type_cross_street", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype_cross_street)
            Me.columncross_street1 = New Global.System.Data.DataColumn("cross_street1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncross_street1)
            Me.columncross_street2 = New Global.System.Data.DataColumn("cross_street2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncross_street2)
            Me.columnfire_investigation_need = New Global.System.Data.DataColumn("fire_investigation_need", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_investigation_need)
            Me.columnstructure_arrival_conditions = New Global.System.Data.DataColumn("structure_arrival_conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_arrival_conditions)
            Me.columnstructure_progression_conditions = New Global.System.Data.DataColumn("structure_progression_conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_progression_conditions)
            Me.columnstructure_damage = New Global.System.Data.DataColumn("structure_damage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_damage)
            Me.columnstructure_floor_of_origin = New Global.System.Data.DataColumn("structure_floor_of_origin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_floor_of_origin)
            Me.columnstructure_room_of_origin = New Global.System.Data.DataColumn("structure_room_of_origin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_room_of_origin)
            Me.columnstructure_fire_cause = New Global.System.Data.DataColumn("structure_fire_cause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstructure_fire_cause)
            Me.columnoutside_fire_cause = New Global.System.Data.DataColumn("outside_fire_cause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutside_fire_cause)
            Me.columnoutside_fire_acres_burned = New Global.System.Data.DataColumn("outside_fire_acres_burned", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutside_fire_acres_burned)
            Me.columnuse_type = New Global.System.Data.DataColumn("use_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuse_type)
            Me.columnuse_subtype = New Global.System.Data.DataColumn("use_subtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuse_subtype)
            Me.columnuse_status = New Global.System.Data.DataColumn("use_status", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuse_status)
            Me.columnuse_intended = New Global.System.Data.DataColumn("use_intended", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuse_intended)
            Me.columnuse_vacancy = New Global.System.Data.DataColumn("use_vacancy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuse_vacancy)
            Me.columnuse_secondary = New Global.System.Data.DataColumn("use_secondary", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuse_secondary)
            Me.columnuse_subtype_secondary = New Global.System.Data.DataColumn("use_subtype_secondary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuse_subtype_secondary)
            Me.columnuse_type_secondary = New Global.System.Data.DataColumn("use_type_secondary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuse_type_secondary)
            Me.columnhazsit_disposition = New Global.System.Data.DataColumn("hazsit_disposition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhazsit_disposition)
            Me.columnhazsit_evacuated = New Global.System.Data.DataColumn("hazsit_evacuated", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhazsit_evacuated)
            Me.columnchemical_dot_class = New Global.System.Data.DataColumn("chemical_dot_class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_dot_class)
            Me.columnchemical_name = New Global.System.Data.DataColumn("chemical_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_name)
            Me.columnchemical_release_occurred = New Global.System.Data.DataColumn("chemical_release_occurred", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_release_occurred)
            Me.columnchemical_amount_est_units = New Global.System.Data.DataColumn("chemical_amount_est_units", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_amount_est_units)
            Me.columnchemical_release_into = New Global.System.Data.DataColumn("chemical_release_into", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_release_into)
            Me.columnchemical_amount_est = New Global.System.Data.DataColumn("chemical_amount_est", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_amount_est)
            Me.columnchemical_physical_state = New Global.System.Data.DataColumn("chemical_physical_state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_physical_state)
            Me.columnchemical_release_cause = New Global.System.Data.DataColumn("chemical_release_cause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_release_cause)
            Me.columnResuce_FF_Count = New Global.System.Data.DataColumn("Resuce_FF_Count", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResuce_FF_Count)
            Me.columnRescue_NonFF_Count = New Global.System.Data.DataColumn("Rescue_NonFF_Count", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRescue_NonFF_Count)
            Me.columnsmoke_alarm_presence = New Global.System.Data.DataColumn("smoke_alarm_presence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_presence)
            Me.columnsmoke_alarm_type = New Global.System.Data.DataColumn("smoke_alarm_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_type)
            Me.columnsmoke_alarm_working = New Global.System.Data.DataColumn("smoke_alarm_working", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_working)
            Me.columnsmoke_alarm_operation = New Global.System.Data.DataColumn("smoke_alarm_operation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_operation)
            Me.columnsmoke_alarm_operation_fail = New Global.System.Data.DataColumn("smoke_alarm_operation_fail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_operation_fail)
            Me.columnsmoke_alarm_operation_action = New Global.System.Data.DataColumn("smoke_alarm_operation_action", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke_alarm_operation_action)
            Me.columnfire_alarm_presence = New Global.System.Data.DataColumn("fire_alarm_presence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_alarm_presence)
            Me.columnfire_alarm_type = New Global.System.Data.DataColumn("fire_alarm_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_alarm_type)
            Me.columnfire_alarm_operation = New Global.System.Data.DataColumn("fire_alarm_operation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_alarm_operation)
            Me.columnother_alarm_presence = New Global.System.Data.DataColumn("other_alarm_presence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_alarm_presence)
            Me.columnother_alarm_type = New Global.System.Data.DataColumn("other_alarm_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_alarm_type)
            Me.columnfire_suppression_presence = New Global.System.Data.DataColumn("fire_suppression_presence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_presence)
            Me.columnfire_suppression_type = New Global.System.Data.DataColumn("fire_suppression_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_type)
            Me.columnfire_suppression_full_partial = New Global.System.Data.DataColumn("fire_suppression_full_partial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_full_partial)
            Me.columnfire_suppression_operation = New Global.System.Data.DataColumn("fire_suppression_operation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_operation)
            Me.columnfire_suppression_operation_sprinkler = New Global.System.Data.DataColumn("fire_suppression_operation_sprinkler", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_operation_sprinkler)
            Me.columnfire_suppression_operation_failure = New Global.System.Data.DataColumn("fire_suppression_operation_failure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_operation_failure)
            Me.columncooking_fire_suppression_presence = New Global.System.Data.DataColumn("cooking_fire_suppression_presence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncooking_fire_suppression_presence)
            Me.columncooking_fire_suppression_type = New Global.System.Data.DataColumn("cooking_fire_suppression_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncooking_fire_suppression_type)
            Me.columnparcel_value_assessed_land = New Global.System.Data.DataColumn("parcel_value_assessed_land", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_value_assessed_land)
            Me.columnparcel_value_assessed_imprv = New Global.System.Data.DataColumn("parcel_value_assessed_imprv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_value_assessed_imprv)
            Me.columnparcel_year_built = New Global.System.Data.DataColumn("parcel_year_built", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_year_built)
            Me.columnparcel_use_code = New Global.System.Data.DataColumn("parcel_use_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparcel_use_code)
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
            Me.columnincident_narrative_impedance = New Global.System.Data.DataColumn("incident_narrative_impedance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_narrative_impedance)
            Me.columnincident_narrative_outcome = New Global.System.Data.DataColumn("incident_narrative_outcome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_narrative_outcome)
            Me.columnincident_actions_taken = New Global.System.Data.DataColumn("incident_actions_taken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_actions_taken)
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
            Me.columnincident_noaction = New Global.System.Data.DataColumn("incident_noaction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_noaction)
            Me.columnincident_rescue_animal = New Global.System.Data.DataColumn("incident_rescue_animal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_rescue_animal)
            Me.columnfire_investigation_type = New Global.System.Data.DataColumn("fire_investigation_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_investigation_type)
            Me.columnfire_water_supply = New Global.System.Data.DataColumn("fire_water_supply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_water_supply)
            Me.columnfire_suppression_appliance = New Global.System.Data.DataColumn("fire_suppression_appliance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_suppression_appliance)
            Me.columnincident_point = New Global.System.Data.DataColumn("incident_point", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincident_point)
            Me.columnDispatchDate = New Global.System.Data.DataColumn("DispatchDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispatchDate)
            Me.columnEnroute = New Global.System.Data.DataColumn("Enroute", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnroute)
            Me.columnOnscene = New Global.System.Data.DataColumn("Onscene", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnscene)
            Me.columnclose_date_time = New Global.System.Data.DataColumn("close_date_time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclose_date_time)
            Me.columnLocalIncidentNumber = New Global.System.Data.DataColumn("LocalIncidentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalIncidentNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIncidentID}, true))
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
            Me.columncsop_state.MaxLength = 255
            Me.columncsop_postal_code.MaxLength = 255
            Me.columncsop_postal_code_ext.MaxLength = 255
            Me.columncsop_country.MaxLength = 255
            Me.columnplace.MaxLength = 255
            Me.columnadditional_attributes.MaxLength = 255
            Me.columncross_street.MaxLength = 255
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
            Me.columnincident_aid_direction.MaxLength = 255
            Me.columnincident_aid_type.MaxLength = 255
            Me.columnincident_aid_department_name.MaxLength = 255
            Me.columnNature.MaxLength = 255
            Me.columntype_cross_street.MaxLength = 255
            Me.columncross_street1.MaxLength = 45
            Me.columncross_street2.MaxLength = 45
            Me.columnfire_investigation_need.MaxLength = 255
            Me.columnstructure_arrival_conditions.MaxLength = 255
            Me.columnstructure_progression_conditions.MaxLength = 255
            Me.columnstructure_damage.MaxLength = 255
            Me.columnstructure_room_of_origin.MaxLength = 255
            Me.columnstructure_fire_cause.MaxLength = 255
            Me.columnoutside_fire_cause.MaxLength = 255
            Me.columnuse_type.MaxLength = 255
            Me.columnuse_subtype.MaxLength = 255
            Me.columnuse_vacancy.MaxLength = 255
            Me.columnuse_subtype_secondary.MaxLength = 255
            Me.columnuse_type_secondary.MaxLength = 255
            Me.columnhazsit_disposition.MaxLength = 255
            Me.columnchemical_dot_class.MaxLength = 255
            Me.columnchemical_name.MaxLength = 255
            Me.columnchemical_amount_est_units.MaxLength = 255
            Me.columnchemical_release_into.MaxLength = 255
            Me.columnchemical_physical_state.MaxLength = 255
            Me.columnchemical_release_cause.MaxLength = 255
            Me.columnResuce_FF_Count.AllowDBNull = false
            Me.columnRescue_NonFF_Count.AllowDBNull = false
            Me.columnsmoke_alarm_presence.MaxLength = 255
            Me.columnsmoke_alarm_type.MaxLength = 255
            Me.columnsmoke_alarm_operation.MaxLength = 255
            Me.columnsmoke_alarm_operation_fail.MaxLength = 255
            Me.columnsmoke_alarm_operation_action.MaxLength = 255
            Me.columnfire_alarm_presence.MaxLength = 255
            Me.columnfire_alarm_type.MaxLength = 255
            Me.columnfire_alarm_operation.MaxLength = 255
            Me.columnother_alarm_presence.MaxLength = 255
            Me.columnother_alarm_type.MaxLength = 255
            Me.columnfire_suppression_presence.MaxLength = 255
            Me.columnfire_suppression_type.MaxLength = 255
            Me.columnfire_suppression_full_partial.MaxLength = 255
            Me.columnfire_suppression_operation.MaxLength = 255
            Me.columnfire_suppression_operation_failure.MaxLength = 255
            Me.columncooking_fire_suppression_presence.MaxLength = 255
            Me.columncooking_fire_suppression_type.MaxLength = 255
            Me.columnparcel_use_code.MaxLength = 255
            Me.columnparcel_basement_desc.MaxLength = 255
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
            Me.columnincident_narrative_impedance.MaxLength = 65535
            Me.columnincident_narrative_outcome.MaxLength = 65535
            Me.columnincident_actions_taken.MaxLength = 500
            Me.columnincident_location.MaxLength = 255
            Me.columnincident_location_use.MaxLength = 255
            Me.columnincident_displaced_cause.MaxLength = 255
            Me.columnincident_noaction.MaxLength = 255
            Me.columnfire_investigation_type.MaxLength = 255
            Me.columnfire_water_supply.MaxLength = 255
            Me.columnfire_suppression_appliance.MaxLength = 255
            Me.columnincident_point.MaxLength = 255
            Me.columnLocalIncidentNumber.MaxLength = 255
        End Sub
        
    End Class
    
End Class
