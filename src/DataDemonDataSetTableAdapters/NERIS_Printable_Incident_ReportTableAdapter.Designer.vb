Option Strict Off
Option Explicit On

Namespace DataDemonDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
		", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class NERIS_Printable_Incident_ReportTableAdapter
		Inherits Global.System.ComponentModel.Component
		
		Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
		
		Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
		
		Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
		
		Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
		
		Private _clearBeforeFill As Boolean
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public Sub New()
			MyBase.New
			Me.ClearBeforeFill = true
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
			Get
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter
				End If
				Return Me._adapter
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
			Get
				If (Me._connection Is Nothing) Then
					Me.InitConnection
				End If
				Return Me._connection
			End Get
			Set
				Me._connection = value
				If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
					Me.Adapter.InsertCommand.Connection = value
				End If
				If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
					Me.Adapter.DeleteCommand.Connection = value
				End If
				If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
					Me.Adapter.UpdateCommand.Connection = value
				End If
				Dim i As Integer = 0
				Do While (i < Me.CommandCollection.Length)
					If (Not (Me.CommandCollection(i)) Is Nothing) Then
						CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
					End If
					i = (i + 1)
				Loop
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
			Get
				Return Me._transaction
			End Get
			Set
				Me._transaction = value
				Dim i As Integer = 0
				Do While (i < Me.CommandCollection.Length)
					Me.CommandCollection(i).Transaction = Me._transaction
					i = (i + 1)
				Loop
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
					Me.Adapter.DeleteCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
					Me.Adapter.InsertCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
					Me.Adapter.UpdateCommand.Transaction = Me._transaction
				End If
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
			Get
				If (Me._commandCollection Is Nothing) Then
					Me.InitCommandCollection
				End If
				Return Me._commandCollection
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Public Property ClearBeforeFill() As Boolean
			Get
				Return Me._clearBeforeFill
			End Get
			Set
				Me._clearBeforeFill = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Private Sub InitAdapter()
			Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "NERIS_Printable_Incident_Report"
			tableMapping.ColumnMappings.Add("nl_structure", "nl_structure")
			tableMapping.ColumnMappings.Add("nl_subsite", "nl_subsite")
			tableMapping.ColumnMappings.Add("nl_site", "nl_site")
			tableMapping.ColumnMappings.Add("an_prefix", "an_prefix")
			tableMapping.ColumnMappings.Add("an_number", "an_number")
			tableMapping.ColumnMappings.Add("an_suffix", "an_suffix")
			tableMapping.ColumnMappings.Add("an_complete", "an_complete")
			tableMapping.ColumnMappings.Add("an_distance_marker", "an_distance_marker")
			tableMapping.ColumnMappings.Add("sn_pre_modifier", "sn_pre_modifier")
			tableMapping.ColumnMappings.Add("sn_pre_dir", "sn_pre_dir")
			tableMapping.ColumnMappings.Add("sn_pre_type", "sn_pre_type")
			tableMapping.ColumnMappings.Add("sn_pre_type_separator", "sn_pre_type_separator")
			tableMapping.ColumnMappings.Add("sn_street_name", "sn_street_name")
			tableMapping.ColumnMappings.Add("sn_post_type", "sn_post_type")
			tableMapping.ColumnMappings.Add("sn_post_directional", "sn_post_directional")
			tableMapping.ColumnMappings.Add("sn_post_modifier", "sn_post_modifier")
			tableMapping.ColumnMappings.Add("sn_dir_of_travel", "sn_dir_of_travel")
			tableMapping.ColumnMappings.Add("nl_wing", "nl_wing")
			tableMapping.ColumnMappings.Add("nl_floor", "nl_floor")
			tableMapping.ColumnMappings.Add("nl_unit_pre_type", "nl_unit_pre_type")
			tableMapping.ColumnMappings.Add("nl_unit_value", "nl_unit_value")
			tableMapping.ColumnMappings.Add("nl_room", "nl_room")
			tableMapping.ColumnMappings.Add("nl_section", "nl_section")
			tableMapping.ColumnMappings.Add("nl_row", "nl_row")
			tableMapping.ColumnMappings.Add("nl_seat", "nl_seat")
			tableMapping.ColumnMappings.Add("nl_additional_info", "nl_additional_info")
			tableMapping.ColumnMappings.Add("nl_marker", "nl_marker")
			tableMapping.ColumnMappings.Add("csop_postal_comm", "csop_postal_comm")
			tableMapping.ColumnMappings.Add("csop_neighborhood_comm", "csop_neighborhood_comm")
			tableMapping.ColumnMappings.Add("csop_unincorporated_comm", "csop_unincorporated_comm")
			tableMapping.ColumnMappings.Add("csop_incorporated_muni", "csop_incorporated_muni")
			tableMapping.ColumnMappings.Add("csop_county", "csop_county")
			tableMapping.ColumnMappings.Add("csop_state", "csop_state")
			tableMapping.ColumnMappings.Add("csop_postal_code", "csop_postal_code")
			tableMapping.ColumnMappings.Add("csop_postal_code_ext", "csop_postal_code_ext")
			tableMapping.ColumnMappings.Add("csop_country", "csop_country")
			tableMapping.ColumnMappings.Add("place", "place")
			tableMapping.ColumnMappings.Add("additional_attributes", "additional_attributes")
			tableMapping.ColumnMappings.Add("cross_street", "cross_street")
			tableMapping.ColumnMappings.Add("IncidentID", "IncidentID")
			tableMapping.ColumnMappings.Add("Customers_CustomerID", "Customers_CustomerID")
			tableMapping.ColumnMappings.Add("incident_neris_id", "incident_neris_id")
			tableMapping.ColumnMappings.Add("incident_internal_id", "incident_internal_id")
			tableMapping.ColumnMappings.Add("incident_final_type", "incident_final_type")
			tableMapping.ColumnMappings.Add("incident_special_modifier", "incident_special_modifier")
			tableMapping.ColumnMappings.Add("incident_aid_direction", "incident_aid_direction")
			tableMapping.ColumnMappings.Add("incident_aid_type", "incident_aid_type")
			tableMapping.ColumnMappings.Add("incident_aid_department_name", "incident_aid_department_name")
			tableMapping.ColumnMappings.Add("Nature", "Nature")
			tableMapping.ColumnMappings.Add("type_cross_street", "type_cross_street")
			tableMapping.ColumnMappings.Add("cross_street1", "cross_street1")
			tableMapping.ColumnMappings.Add("cross_street2", "cross_street2")
			tableMapping.ColumnMappings.Add("fire_investigation_need", "fire_investigation_need")
			tableMapping.ColumnMappings.Add("structure_arrival_conditions", "structure_arrival_conditions")
			tableMapping.ColumnMappings.Add("structure_progression_conditions", "structure_progression_conditions")
			tableMapping.ColumnMappings.Add("structure_damage", "structure_damage")
			tableMapping.ColumnMappings.Add("structure_floor_of_origin", "structure_floor_of_origin")
			tableMapping.ColumnMappings.Add("structure_room_of_origin", "structure_room_of_origin")
			tableMapping.ColumnMappings.Add("structure_fire_cause", "structure_fire_cause")
			tableMapping.ColumnMappings.Add("outside_fire_cause", "outside_fire_cause")
			tableMapping.ColumnMappings.Add("outside_fire_acres_burned", "outside_fire_acres_burned")
			tableMapping.ColumnMappings.Add("use_type", "use_type")
			tableMapping.ColumnMappings.Add("use_subtype", "use_subtype")
			tableMapping.ColumnMappings.Add("use_status", "use_status")
			tableMapping.ColumnMappings.Add("use_intended", "use_intended")
			tableMapping.ColumnMappings.Add("use_vacancy", "use_vacancy")
			tableMapping.ColumnMappings.Add("use_secondary", "use_secondary")
			tableMapping.ColumnMappings.Add("use_subtype_secondary", "use_subtype_secondary")
			tableMapping.ColumnMappings.Add("use_type_secondary", "use_type_secondary")
			tableMapping.ColumnMappings.Add("hazsit_disposition", "hazsit_disposition")
			tableMapping.ColumnMappings.Add("hazsit_evacuated", "hazsit_evacuated")
			tableMapping.ColumnMappings.Add("chemical_dot_class", "chemical_dot_class")
			tableMapping.ColumnMappings.Add("chemical_name", "chemical_name")
			tableMapping.ColumnMappings.Add("chemical_release_occurred", "chemical_release_occurred")
			tableMapping.ColumnMappings.Add("chemical_amount_est_units", "chemical_amount_est_units")
			tableMapping.ColumnMappings.Add("chemical_release_into", "chemical_release_into")
			tableMapping.ColumnMappings.Add("chemical_amount_est", "chemical_amount_est")
			tableMapping.ColumnMappings.Add("chemical_physical_state", "chemical_physical_state")
			tableMapping.ColumnMappings.Add("chemical_release_cause", "chemical_release_cause")
			tableMapping.ColumnMappings.Add("Resuce_FF_Count", "Resuce_FF_Count")
			tableMapping.ColumnMappings.Add("Rescue_NonFF_Count", "Rescue_NonFF_Count")
			tableMapping.ColumnMappings.Add("smoke_alarm_presence", "smoke_alarm_presence")
			tableMapping.ColumnMappings.Add("smoke_alarm_type", "smoke_alarm_type")
			tableMapping.ColumnMappings.Add("smoke_alarm_working", "smoke_alarm_working")
			tableMapping.ColumnMappings.Add("smoke_alarm_operation", "smoke_alarm_operation")
			tableMapping.ColumnMappings.Add("smoke_alarm_operation_fail", "smoke_alarm_operation_fail")
			tableMapping.ColumnMappings.Add("smoke_alarm_operation_action", "smoke_alarm_operation_action")
			tableMapping.ColumnMappings.Add("fire_alarm_presence", "fire_alarm_presence")
			tableMapping.ColumnMappings.Add("fire_alarm_type", "fire_alarm_type")
			tableMapping.ColumnMappings.Add("fire_alarm_operation", "fire_alarm_operation")
			tableMapping.ColumnMappings.Add("other_alarm_presence", "other_alarm_presence")
			tableMapping.ColumnMappings.Add("other_alarm_type", "other_alarm_type")
			tableMapping.ColumnMappings.Add("fire_suppression_presence", "fire_suppression_presence")
			tableMapping.ColumnMappings.Add("fire_suppression_type", "fire_suppression_type")
			tableMapping.ColumnMappings.Add("fire_suppression_full_partial", "fire_suppression_full_partial")
			tableMapping.ColumnMappings.Add("fire_suppression_operation", "fire_suppression_operation")
			tableMapping.ColumnMappings.Add("fire_suppression_operation_sprinkler", "fire_suppression_operation_sprinkler")
			tableMapping.ColumnMappings.Add("fire_suppression_operation_failure", "fire_suppression_operation_failure")
			tableMapping.ColumnMappings.Add("cooking_fire_suppression_presence", "cooking_fire_suppression_presence")
			tableMapping.ColumnMappings.Add("cooking_fire_suppression_type", "cooking_fire_suppression_type")
			tableMapping.ColumnMappings.Add("parcel_value_assessed_land", "parcel_value_assessed_land")
			tableMapping.ColumnMappings.Add("parcel_value_assessed_imprv", "parcel_value_assessed_imprv")
			tableMapping.ColumnMappings.Add("parcel_year_built", "parcel_year_built")
			tableMapping.ColumnMappings.Add("parcel_use_code", "parcel_use_code")
			tableMapping.ColumnMappings.Add("parcel_building_number", "parcel_building_number")
			tableMapping.ColumnMappings.Add("parcel_building_sqft", "parcel_building_sqft")
			tableMapping.ColumnMappings.Add("parcel_stories", "parcel_stories")
			tableMapping.ColumnMappings.Add("parcel_basement_desc", "parcel_basement_desc")
			tableMapping.ColumnMappings.Add("parcel_unit_count", "parcel_unit_count")
			tableMapping.ColumnMappings.Add("parcel_land_sqft", "parcel_land_sqft")
			tableMapping.ColumnMappings.Add("elec_category", "elec_category")
			tableMapping.ColumnMappings.Add("elec_type", "elec_type")
			tableMapping.ColumnMappings.Add("elec_subtype", "elec_subtype")
			tableMapping.ColumnMappings.Add("elec_target", "elec_target")
			tableMapping.ColumnMappings.Add("elec_suppress", "elec_suppress")
			tableMapping.ColumnMappings.Add("elec_reignition", "elec_reignition")
			tableMapping.ColumnMappings.Add("elec_vehicle_status", "elec_vehicle_status")
			tableMapping.ColumnMappings.Add("powergen_hardware_type", "powergen_hardware_type")
			tableMapping.ColumnMappings.Add("powergen_pv_ignition", "powergen_pv_ignition")
			tableMapping.ColumnMappings.Add("powergen_pv_type", "powergen_pv_type")
			tableMapping.ColumnMappings.Add("csst_ignition_source", "csst_ignition_source")
			tableMapping.ColumnMappings.Add("csst_lightning", "csst_lightning")
			tableMapping.ColumnMappings.Add("csst_grounded", "csst_grounded")
			tableMapping.ColumnMappings.Add("incident_narrative_impedance", "incident_narrative_impedance")
			tableMapping.ColumnMappings.Add("incident_narrative_outcome", "incident_narrative_outcome")
			tableMapping.ColumnMappings.Add("incident_actions_taken", "incident_actions_taken")
			tableMapping.ColumnMappings.Add("incident_location", "incident_location")
			tableMapping.ColumnMappings.Add("incident_location_use", "incident_location_use")
			tableMapping.ColumnMappings.Add("incident_indoors", "incident_indoors")
			tableMapping.ColumnMappings.Add("incident_people_present", "incident_people_present")
			tableMapping.ColumnMappings.Add("incident_displaced_number", "incident_displaced_number")
			tableMapping.ColumnMappings.Add("incident_displaced_cause", "incident_displaced_cause")
			tableMapping.ColumnMappings.Add("incident_noaction", "incident_noaction")
			tableMapping.ColumnMappings.Add("incident_rescue_animal", "incident_rescue_animal")
			tableMapping.ColumnMappings.Add("fire_investigation_type", "fire_investigation_type")
			tableMapping.ColumnMappings.Add("fire_water_supply", "fire_water_supply")
			tableMapping.ColumnMappings.Add("fire_suppression_appliance", "fire_suppression_appliance")
			tableMapping.ColumnMappings.Add("incident_point", "incident_point")
			tableMapping.ColumnMappings.Add("DispatchDate", "DispatchDate")
			tableMapping.ColumnMappings.Add("Enroute", "Enroute")
			tableMapping.ColumnMappings.Add("Onscene", "Onscene")
			tableMapping.ColumnMappings.Add("close_date_time", "close_date_time")
			tableMapping.ColumnMappings.Add("LocalIncidentNumber", "LocalIncidentNumber")
			Me._adapter.TableMappings.Add(tableMapping)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Private Sub InitConnection()
			Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
			Me._connection.ConnectionString = Global.Data_Demon.My.MySettings.Default.DataDemonConnectionString1
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
			Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT        NERIS_mod_civic_location.nl_structure, NERIS_mod_civic_location.nl_subsite, NERIS_mod_civic_location.nl_site, NERIS_mod_civic_location.an_prefix, NERIS_mod_civic_location.an_number, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_civic_location.an_suffix, NERIS_mod_civic_location.an_complete, NERIS_mod_civic_location.an_distance_marker, NERIS_mod_civic_location.sn_pre_modifier, NERIS_mod_civic_location.sn_pre_dir, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_civic_location.sn_pre_type, NERIS_mod_civic_location.sn_pre_type_separator, NERIS_mod_civic_location.sn_street_name, NERIS_mod_civic_location.sn_post_type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_civic_location.sn_post_directional, NERIS_mod_civic_location.sn_post_modifier, NERIS_mod_civic_location.sn_dir_of_travel, NERIS_mod_civic_location.nl_wing, NERIS_mod_civic_location.nl_floor, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_civic_location.nl_unit_pre_type, NERIS_mod_civic_location.nl_unit_value, NERIS_mod_civic_location.nl_room, NERIS_mod_civic_location.nl_section, NERIS_mod_civic_location.nl_row, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_civic_location.nl_seat, NERIS_mod_civic_location.nl_additional_info, NERIS_mod_civic_location.nl_marker, NERIS_mod_civic_location.csop_postal_comm, NERIS_mod_civic_location.csop_neighborhood_comm, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_civic_location.csop_unincorporated_comm, NERIS_mod_civic_location.csop_incorporated_muni, NERIS_mod_civic_location.csop_county, NERIS_mod_civic_location.csop_state, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_civic_location.csop_postal_code, NERIS_mod_civic_location.csop_postal_code_ext, NERIS_mod_civic_location.csop_country, NERIS_mod_civic_location.place, NERIS_mod_civic_location.additional_attributes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_civic_location.cross_street, NERIS_core_mod_incident.IncidentID, NERIS_core_mod_incident.Customers_CustomerID, NERIS_core_mod_incident.incident_neris_id, NERIS_core_mod_incident.incident_internal_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_core_mod_incident.DispatchDate, NERIS_core_mod_incident.incident_final_type, NERIS_core_mod_incident.incident_special_modifier, NERIS_core_mod_incident.incident_aid_direction, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_core_mod_incident.incident_aid_type, NERIS_core_mod_incident.incident_aid_department_name, NERIS_core_mod_incident.Nature, NERIS_mod_civic_location.type_cross_street, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_civic_location.cross_street1, NERIS_mod_civic_location.cross_street2, MIN(NERIS_mod_unit_response.time_enroute_to_scene) AS Enroute, MIN(NERIS_mod_unit_response.time_on_scene) AS Onscene, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_fire.fire_investigation_need, NERIS_mod_fire.structure_arrival_conditions, NERIS_mod_fire.structure_progression_conditions, NERIS_mod_fire.structure_damage, NERIS_mod_fire.structure_floor_of_origin, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_fire.structure_room_of_origin, NERIS_mod_fire.structure_fire_cause, NERIS_mod_fire.outside_fire_cause, NERIS_mod_fire.outside_fire_acres_burned, NERIS_mod_location_use.use_type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_location_use.use_subtype, NERIS_mod_location_use.use_status, NERIS_mod_location_use.use_intended, NERIS_mod_location_use.use_vacancy, NERIS_mod_location_use.use_secondary, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_location_use.use_subtype_secondary, NERIS_mod_location_use.use_type_secondary, NERIS_mod_hazard.hazsit_disposition, NERIS_mod_hazard.hazsit_evacuated, NERIS_mod_hazard.chemical_dot_class, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_hazard.chemical_name, NERIS_mod_hazard.chemical_release_occurred, NERIS_mod_hazard.chemical_amount_est_units, NERIS_mod_hazard.chemical_release_into, NERIS_mod_hazard.chemical_amount_est, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_hazard.chemical_physical_state, NERIS_mod_hazard.chemical_release_cause, COUNT(DISTINCT NERIS_mod_rescue_ff.Rescue_FF_ID) AS Resuce_FF_Count, COUNT(DISTINCT NERIS_mod_rescue_nonff.Rescue_nonFF_ID) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         AS Rescue_NonFF_Count, NERIS_mod_risk_reduction.smoke_alarm_presence, NERIS_mod_risk_reduction.smoke_alarm_type, NERIS_mod_risk_reduction.smoke_alarm_working, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.smoke_alarm_operation, NERIS_mod_risk_reduction.smoke_alarm_operation_fail, NERIS_mod_risk_reduction.smoke_alarm_operation_action, NERIS_mod_risk_reduction.fire_alarm_presence, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.fire_alarm_type, NERIS_mod_risk_reduction.fire_alarm_operation, NERIS_mod_risk_reduction.other_alarm_presence, NERIS_mod_risk_reduction.other_alarm_type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.fire_suppression_presence, NERIS_mod_risk_reduction.fire_suppression_type, NERIS_mod_risk_reduction.fire_suppression_full_partial, NERIS_mod_risk_reduction.fire_suppression_operation, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.fire_suppression_operation_sprinkler, NERIS_mod_risk_reduction.fire_suppression_operation_failure, NERIS_mod_risk_reduction.cooking_fire_suppression_presence, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.cooking_fire_suppression_type, NERIS_mod_parcel.parcel_value_assessed_land, NERIS_mod_parcel.parcel_value_assessed_imprv, NERIS_mod_parcel.parcel_year_built, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_parcel.parcel_use_code, NERIS_mod_parcel.parcel_building_number, NERIS_mod_parcel.parcel_building_sqft, NERIS_mod_parcel.parcel_stories, NERIS_mod_parcel.parcel_basement_desc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_parcel.parcel_unit_count, NERIS_mod_parcel.parcel_land_sqft, NERIS_mod_emerging_hazard.elec_category, NERIS_mod_emerging_hazard.elec_type, NERIS_mod_emerging_hazard.elec_subtype, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_emerging_hazard.elec_target, NERIS_mod_emerging_hazard.elec_suppress, NERIS_mod_emerging_hazard.elec_reignition, NERIS_mod_emerging_hazard.elec_vehicle_status, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_emerging_hazard.powergen_hardware_type, NERIS_mod_emerging_hazard.powergen_pv_ignition, NERIS_mod_emerging_hazard.powergen_pv_type, NERIS_mod_emerging_hazard.csst_ignition_source, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_emerging_hazard.csst_lightning, NERIS_mod_emerging_hazard.csst_grounded, NERIS_core_mod_incident.incident_narrative_impedance, NERIS_core_mod_incident.incident_narrative_outcome, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_core_mod_incident.incident_actions_taken, NERIS_core_mod_incident.incident_location, NERIS_core_mod_incident.incident_location_use, NERIS_core_mod_incident.incident_indoors, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_core_mod_incident.incident_people_present, NERIS_core_mod_incident.incident_displaced_number, NERIS_core_mod_incident.incident_displaced_cause, NERIS_core_mod_incident.incident_noaction, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_core_mod_incident.incident_rescue_animal, NERIS_mod_fire.fire_investigation_type, NERIS_mod_fire.fire_water_supply, NERIS_mod_fire.fire_suppression_appliance, NERIS_core_mod_incident.incident_point, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_core_mod_incident.close_date_time, NERIS_core_mod_incident.LocalIncidentNumber"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"FROM            NERIS_core_mod_incident INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_civic_location ON NERIS_core_mod_incident.IncidentID = NERIS_mod_civic_location.Incident_IncidentID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_emerging_hazard ON NERIS_core_mod_incident.IncidentID = NERIS_mod_emerging_hazard.Incident_IncidentID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_parcel ON NERIS_core_mod_incident.IncidentID = NERIS_mod_parcel.Incident_IncidentID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction ON NERIS_core_mod_incident.IncidentID = NERIS_mod_risk_reduction.Incident_IncidentID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_rescue_nonff ON NERIS_core_mod_incident.IncidentID = NERIS_mod_rescue_nonff.Incident_IncidentID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_rescue_ff ON NERIS_core_mod_incident.IncidentID = NERIS_mod_rescue_ff.Incident_IncidentID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_hazard ON NERIS_core_mod_incident.IncidentID = NERIS_mod_hazard.Incident_IncidentID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_location_use ON NERIS_core_mod_incident.IncidentID = NERIS_mod_location_use.Incident_IncidentID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_unit_response ON NERIS_core_mod_incident.IncidentID = NERIS_mod_unit_response.Incident_IncidentID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_fire ON NERIS_core_mod_incident.IncidentID = NERIS_mod_fire.Incident_IncidentID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"WHERE        (NERIS_core_mod_incident.Customers_CustomerID = @CustomerID) AND (NERIS_core_mod_incident.IncidentID = @IncidentID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"GROUP BY NERIS_mod_fire.fire_investigation_need, NERIS_mod_fire.structure_arrival_conditions, NERIS_mod_fire.structure_progression_conditions, NERIS_mod_fire.structure_damage, NERIS_mod_fire.structure_floor_of_origin, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_fire.structure_room_of_origin, NERIS_mod_fire.structure_fire_cause, NERIS_mod_fire.outside_fire_cause, NERIS_mod_fire.outside_fire_acres_burned, NERIS_mod_location_use.use_type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_location_use.use_subtype, NERIS_mod_location_use.use_status, NERIS_mod_location_use.use_intended, NERIS_mod_location_use.use_vacancy, NERIS_mod_location_use.use_secondary, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_location_use.use_subtype_secondary, NERIS_mod_location_use.use_type_secondary, NERIS_mod_hazard.hazsit_disposition, NERIS_mod_hazard.hazsit_evacuated, NERIS_mod_hazard.chemical_dot_class, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_hazard.chemical_name, NERIS_mod_hazard.chemical_release_occurred, NERIS_mod_hazard.chemical_amount_est_units, NERIS_mod_hazard.chemical_release_into, NERIS_mod_hazard.chemical_amount_est, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_hazard.chemical_physical_state, NERIS_mod_hazard.chemical_release_cause, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.smoke_alarm_presence, NERIS_mod_risk_reduction.smoke_alarm_type, NERIS_mod_risk_reduction.smoke_alarm_working, NERIS_mod_risk_reduction.smoke_alarm_operation, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.smoke_alarm_operation_fail, NERIS_mod_risk_reduction.smoke_alarm_operation_action, NERIS_mod_risk_reduction.fire_alarm_presence, NERIS_mod_risk_reduction.fire_alarm_type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.fire_alarm_operation, NERIS_mod_risk_reduction.other_alarm_presence, NERIS_mod_risk_reduction.other_alarm_type, NERIS_mod_risk_reduction.fire_suppression_presence, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.fire_suppression_type, NERIS_mod_risk_reduction.fire_suppression_full_partial, NERIS_mod_risk_reduction.fire_suppression_operation, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.fire_suppression_operation_sprinkler, NERIS_mod_risk_reduction.fire_suppression_operation_failure, NERIS_mod_risk_reduction.cooking_fire_suppression_presence, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_risk_reduction.cooking_fire_suppression_type, NERIS_mod_parcel.parcel_value_assessed_land, NERIS_mod_parcel.parcel_value_assessed_imprv, NERIS_mod_parcel.parcel_year_built, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_parcel.parcel_use_code, NERIS_mod_parcel.parcel_building_number, NERIS_mod_parcel.parcel_building_sqft, NERIS_mod_parcel.parcel_stories, NERIS_mod_parcel.parcel_basement_desc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_parcel.parcel_unit_count, NERIS_mod_parcel.parcel_land_sqft, NERIS_mod_emerging_hazard.elec_category, NERIS_mod_emerging_hazard.elec_type, NERIS_mod_emerging_hazard.elec_subtype, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_emerging_hazard.elec_target, NERIS_mod_emerging_hazard.elec_suppress, NERIS_mod_emerging_hazard.elec_reignition, NERIS_mod_emerging_hazard.elec_vehicle_status, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_emerging_hazard.powergen_hardware_type, NERIS_mod_emerging_hazard.powergen_pv_ignition, NERIS_mod_emerging_hazard.powergen_pv_type, NERIS_mod_emerging_hazard.csst_ignition_source, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_mod_emerging_hazard.csst_lightning, NERIS_mod_emerging_hazard.csst_grounded, NERIS_core_mod_incident.incident_narrative_impedance, NERIS_core_mod_incident.incident_narrative_outcome, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_core_mod_incident.incident_actions_taken, NERIS_core_mod_incident.incident_location, NERIS_core_mod_incident.incident_location_use, NERIS_core_mod_incident.incident_indoors, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_core_mod_incident.incident_people_present, NERIS_core_mod_incident.incident_displaced_number, NERIS_core_mod_incident.incident_displaced_cause, NERIS_core_mod_incident.incident_noaction, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_core_mod_incident.incident_rescue_animal, NERIS_mod_fire.fire_investigation_type, NERIS_mod_fire.fire_water_supply, NERIS_mod_fire.fire_suppression_appliance, NERIS_core_mod_incident.incident_point, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
				"                         NERIS_core_mod_incident.close_date_time, NERIS_core_mod_incident.LocalIncidentNumber"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
			Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
			param.ParameterName = "@CustomerID"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
			param.IsNullable = true
			param.SourceColumn = "Customers_CustomerID"
			param.SourceVersion = Global.System.Data.DataRowVersion.Current
			Me._commandCollection(0).Parameters.Add(param)
			param = New Global.MySql.Data.MySqlClient.MySqlParameter()
			param.ParameterName = "@IncidentID"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
			param.IsNullable = true
			param.SourceColumn = "IncidentID"
			param.SourceVersion = Global.System.Data.DataRowVersion.Current
			Me._commandCollection(0).Parameters.Add(param)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As DataDemonDataSet.NERIS_Printable_Incident_ReportDataTable, ByVal CustomerID As Integer, ByVal IncidentID As Integer) As Integer
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustomerID,Integer)
			Me.Adapter.SelectCommand.Parameters(1).Value = CType(IncidentID,Integer)
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overloads Overridable Function GetData(ByVal CustomerID As Integer, ByVal IncidentID As Integer) As DataDemonDataSet.NERIS_Printable_Incident_ReportDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustomerID,Integer)
			Me.Adapter.SelectCommand.Parameters(1).Value = CType(IncidentID,Integer)
			Dim dataTable As DataDemonDataSet.NERIS_Printable_Incident_ReportDataTable = New DataDemonDataSet.NERIS_Printable_Incident_ReportDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
	End Class
	
End Namespace
