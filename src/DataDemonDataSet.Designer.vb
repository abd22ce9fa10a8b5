'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataDemonDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCustomers As CustomersDataTable
    
    Private tableRegisteredComputers As RegisteredComputersDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableGlobal_Messages As Global_MessagesDataTable
    
    Private tableMaxLosapCredit As MaxLosapCreditDataTable
    
    Private tableStreetNameList As StreetNameListDataTable
    
    Private tableCity_ZipCodeList As City_ZipCodeListDataTable
    
    Private tableStationList As StationListDataTable
    
    Private tableTrainingList As TrainingListDataTable
    
    Private tableInstructorList As InstructorListDataTable
    
    Private tableJournal As JournalDataTable
    
    Private tableJournalList As JournalListDataTable
    
    Private tablePhysicals As PhysicalsDataTable
    
    Private tableHazMatLevelList As HazMatLevelListDataTable
    
    Private tableRankList As RankListDataTable
    
    Private tableMaskFitTest As MaskFitTestDataTable
    
    Private tableSizeList As SizeListDataTable
    
    Private tableManufacturerList As ManufacturerListDataTable
    
    Private tableModelList As ModelListDataTable
    
    Private tableDeletedRecords As DeletedRecordsDataTable
    
    Private tableApparatusList As ApparatusListDataTable
    
    Private tableDrivingHours As DrivingHoursDataTable
    
    Private tableInventory As InventoryDataTable
    
    Private tableInventoryList As InventoryListDataTable
    
    Private tableCompartmentList As CompartmentListDataTable
    
    Private tableApprovedByList As ApprovedByListDataTable
    
    Private tableMemberQualifications As MemberQualificationsDataTable
    
    Private tableQualifiedToOperateList As QualifiedToOperateListDataTable
    
    Private tableEquipmentLocations As EquipmentLocationsDataTable
    
    Private tableContacts As ContactsDataTable
    
    Private tableFuelUsage As FuelUsageDataTable
    
    Private tableWaterUsage As WaterUsageDataTable
    
    Private tableApparatusMaint As ApparatusMaintDataTable
    
    Private tableMaintenanceList As MaintenanceListDataTable
    
    Private tableWorkCompletedByList As WorkCompletedByListDataTable
    
    Private tableCommentsList As CommentsListDataTable
    
    Private tableOfficerCredit As OfficerCreditDataTable
    
    Private tableOfficerList As OfficerListDataTable
    
    Private tableScbaPackInventory As ScbaPackInventoryDataTable
    
    Private tableScbaPackMaint As ScbaPackMaintDataTable
    
    Private tableScbaCylinderInventory As ScbaCylinderInventoryDataTable
    
    Private tableScbaMaskInventory As ScbaMaskInventoryDataTable
    
    Private tableScbaCylinderMaint As ScbaCylinderMaintDataTable
    
    Private tableScbaMaskMaint As ScbaMaskMaintDataTable
    
    Private tableEventDescriptionList As EventDescriptionListDataTable
    
    Private tableAttendanceLink As AttendanceLinkDataTable
    
    Private tableEducation As EducationDataTable
    
    Private tableEquipmentMaint As EquipmentMaintDataTable
    
    Private tableEquipmentInventory As EquipmentInventoryDataTable
    
    Private tableMemberInventory As MemberInventoryDataTable
    
    Private tableInventoryMaint As InventoryMaintDataTable
    
    Private tableIncidentDescriptionList As IncidentDescriptionListDataTable
    
    Private tableMutualAidList As MutualAidListDataTable
    
    Private tablePossitionList As PossitionListDataTable
    
    Private tableIncidentAttendance As IncidentAttendanceDataTable
    
    Private tableCurrentAlerts As CurrentAlertsDataTable
    
    Private tableIncidents As IncidentsDataTable
    
    Private tableCivillianFireCasualty As CivillianFireCasualtyDataTable
    
    Private tableFireServiceCasualty As FireServiceCasualtyDataTable
    
    Private tableMemberInformation As MemberInformationDataTable
    
    Private tableInventoryByItemReport As InventoryByItemReportDataTable
    
    Private tableInventoryByLocation As InventoryByLocationDataTable
    
    Private tableQualifiedToOperateReport As QualifiedToOperateReportDataTable
    
    Private tableScbaPackMaintReport As ScbaPackMaintReportDataTable
    
    Private tableScbaCylinderMaintReport As ScbaCylinderMaintReportDataTable
    
    Private tableScbaMaskMaintReport As ScbaMaskMaintReportDataTable
    
    Private tableFireStation As FireStationDataTable
    
    Private tableEventAttendanceByMemberReport As EventAttendanceByMemberReportDataTable
    
    Private tableAttendance As AttendanceDataTable
    
    Private tableEventAttendanceReport As EventAttendanceReportDataTable
    
    Private tableIncidentAttendanceReport As IncidentAttendanceReportDataTable
    
    Private tableApparatusUseageReport As ApparatusUseageReportDataTable
    
    Private tableApparatusMaintenanceReport As ApparatusMaintenanceReportDataTable
    
    Private tableOshaReport As OshaReportDataTable
    
    Private tableMemberPointsReport As MemberPointsReportDataTable
    
    Private tableLosapReportCapped As LosapReportCappedDataTable
    
    Private tableMutualAidGivenReport As MutualAidGivenReportDataTable
    
    Private tableEquipmentMaintenanceReport As EquipmentMaintenanceReportDataTable
    
    Private tableApparatus As ApparatusDataTable
    
    Private tableSupplementalLocationList As SupplementalLocationListDataTable
    
    Private tablePhysicianList As PhysicianListDataTable
    
    Private tableScannedInventory As ScannedInventoryDataTable
    
    Private tableCompletedEducationReport As CompletedEducationReportDataTable
    
    Private tableScbaBatteryInventory As ScbaBatteryInventoryDataTable
    
    Private tableScbaBatteryMaint As ScbaBatteryMaintDataTable
    
    Private tableScbaBatteryMaintReport As ScbaBatteryMaintReportDataTable
    
    Private tableCivillianFireCasualtyReport As CivillianFireCasualtyReportDataTable
    
    Private tableFireServiceCasualtyReport As FireServiceCasualtyReportDataTable
    
    Private tableTraining As TrainingDataTable
    
    Private tableNERIS_station As NERIS_stationDataTable
    
    Private tableNERIS_rel_dept_fd_serv As NERIS_rel_dept_fd_servDataTable
    
    Private tableNERIS_rel_dept_ems_serv As NERIS_rel_dept_ems_servDataTable
    
    Private tableNERIS_rev_dept_invest_serv As NERIS_rev_dept_invest_servDataTable
    
    Private tableNERIS_Unit As NERIS_UnitDataTable
    
    Private tableNERIS_TypeList As NERIS_TypeListDataTable
    
    Private tableCompletedChecklistReport As CompletedChecklistReportDataTable
    
    Private tableDeficientChecklistReport As DeficientChecklistReportDataTable
    
    Private tableEquipmentInspectionList As EquipmentInspectionListDataTable
    
    Private tableEquipmentInspectionTemplateList As EquipmentInspectionTemplateListDataTable
    
    Private tableEquipmentInspections As EquipmentInspectionsDataTable
    
    Private tableCompletedEquipmentCkecklistReport As CompletedEquipmentCkecklistReportDataTable
    
    Private tableDeficientEquipmentChecklistReport As DeficientEquipmentChecklistReportDataTable
    
    Private tableNERIS_core_mod_incident As NERIS_core_mod_incidentDataTable
    
    Private tableNERIS_mod_civic_location As NERIS_mod_civic_locationDataTable
    
    Private tableNERIS_mod_fire As NERIS_mod_fireDataTable
    
    Private tableNERIS_mod_hazard As NERIS_mod_hazardDataTable
    
    Private tableNERIS_mod_location_use As NERIS_mod_location_useDataTable
    
    Private tableNERIS_mod_medical As NERIS_mod_medicalDataTable
    
    Private tableNERIS_mod_emerging_hazard As NERIS_mod_emerging_hazardDataTable
    
    Private tableNERIS_mod_risk_reduction As NERIS_mod_risk_reductionDataTable
    
    Private tableNERIS_mod_unit_response As NERIS_mod_unit_responseDataTable
    
    Private tableNERIS_mod_tactic_timestamps As NERIS_mod_tactic_timestampsDataTable
    
    Private tableNERIS_mod_rescue_nonff As NERIS_mod_rescue_nonffDataTable
    
    Private tableNERIS_mod_rescue_ff As NERIS_mod_rescue_ffDataTable
    
    Private tableNERIS_mod_parcel As NERIS_mod_parcelDataTable
    
    Private tableNERIS_core_mod_entity_fd As NERIS_core_mod_entity_fdDataTable
    
    Private tableNERIS_Incident_Reports As NERIS_Incident_ReportsDataTable
    
    Private tablePOVusageReport As POVusageReportDataTable
    
    Private tableEnouteTimesReport As EnouteTimesReportDataTable
    
    Private tableNoResponceReport As NoResponceReportDataTable
    
    Private tableVehicle_Operation_Report As Vehicle_Operation_ReportDataTable
    
    Private tableNERIS_Printable_Incident_Report As NERIS_Printable_Incident_ReportDataTable
    
    Private tableNERIS_dispatch_comments As NERIS_dispatch_commentsDataTable
    
    Private tableNERIS_CloseReport As NERIS_CloseReportDataTable
    
    Private relationfk_RegisteredComputers_Customers As Global.System.Data.DataRelation
    
    Private relationfk_MaxLosapCredit_Customers As Global.System.Data.DataRelation
    
    Private relationfk_Users_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_Customers_CustomerID As Global.System.Data.DataRelation
    
    Private relationfk_City_ZipCodeList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_StationList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_TrainingList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_InstructorList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_Journal_Customers As Global.System.Data.DataRelation
    
    Private relationfk_JournalList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_Physicals_Customers As Global.System.Data.DataRelation
    
    Private relationfk_HazMatLevelList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_RankList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_MaskFitTest_Customers As Global.System.Data.DataRelation
    
    Private relationfk_SizeList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ManufacturerList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ModelNumberList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_DeletedRecords_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ApparatusList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_DrivingHours_Customers As Global.System.Data.DataRelation
    
    Private relationfk_Inventory_Customers As Global.System.Data.DataRelation
    
    Private relationfk_InventoryList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_CompartmentList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_PerformedByList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_MemberQualifications_Customers As Global.System.Data.DataRelation
    
    Private relationfk_QualifiedToOperateList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentLocations_Customers As Global.System.Data.DataRelation
    
    Private relationfk_Contacts_Customers As Global.System.Data.DataRelation
    
    Private relationfk_FuelUseage_Customers As Global.System.Data.DataRelation
    
    Private relationfk_WaterUseage_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ApparatusMaint_Customers As Global.System.Data.DataRelation
    
    Private relationfk_MaintenanceList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_WorkCompletedByList1_Customers As Global.System.Data.DataRelation
    
    Private relationfk_CommentsList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_OfficerList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_OfficerCredit_OfficerLIst As Global.System.Data.DataRelation
    
    Private relationfk_OfficerCredit_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ScbaPackInventory_ScbaPackID As Global.System.Data.DataRelation
    
    Private relationfk_ScbaPackMaint_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ScbaCylinderInventory_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ScbaMaskInventory_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ScbaCylinderInventory_ScbaCylinderID As Global.System.Data.DataRelation
    
    Private relationfk_ScbaCylinderMaint_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ScbaMaskInventory_ScbaMaskID As Global.System.Data.DataRelation
    
    Private relationfk_ScbaMaskMaint_Customers As Global.System.Data.DataRelation
    
    Private relationfk_EventDescriptionList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_AttendanceLink_Customers As Global.System.Data.DataRelation
    
    Private relationfk_Journal_MemberInformation1 As Global.System.Data.DataRelation
    
    Private relationfk_Physicals_MemberInformation1 As Global.System.Data.DataRelation
    
    Private relationfk_MaskFitTest_MemberInformation1 As Global.System.Data.DataRelation
    
    Private relationfk_DrivingHours_MemberInformation1 As Global.System.Data.DataRelation
    
    Private relationfk_MemberQualifications_MemberInformation1 As Global.System.Data.DataRelation
    
    Private relationfk_MemberInformation_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentMaint_Customers As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentMaint_Inventory As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentLocations_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentMaint_Inventory1 As Global.System.Data.DataRelation
    
    Private relationfk_Inventory_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentMaint_Inventory2 As Global.System.Data.DataRelation
    
    Private relationfk_Inventory_Customers2 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentDescriptionList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_MutualAidList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_PossitionList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_Customers As Global.System.Data.DataRelation
    
    Private relationfk_CurrentAlerts_Customers As Global.System.Data.DataRelation
    
    Private relationfk_Incidents_Customers As Global.System.Data.DataRelation
    
    Private relationfk_CivillianFireCasualty_Customers As Global.System.Data.DataRelation
    
    Private relationfk_CivillianFireCasualty_Incidents As Global.System.Data.DataRelation
    
    Private relationfk_FireServiceCasualty_Incidents As Global.System.Data.DataRelation
    
    Private relationfk_FireServiceCasualty_Customers As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentMaint_Inventory3 As Global.System.Data.DataRelation
    
    Private relationfk_Inventory_Customers3 As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentLocations_Customers2 As Global.System.Data.DataRelation
    
    Private relationfk_MemberInformation_Customers2 As Global.System.Data.DataRelation
    
    Private relationfk_ScbaPackInventory_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_ScbaCylinderInventory_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_ScbaMaskInventory_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_FireStation_Customers As Global.System.Data.DataRelation
    
    Private relationfk_AttendanceLink_Attendance_EventID As Global.System.Data.DataRelation
    
    Private relationfk_Attendance_Customers As Global.System.Data.DataRelation
    
    Private relationfk_Attendance_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_Customers3 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_Customers4 As Global.System.Data.DataRelation
    
    Private relationfk_Apparatus_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_Attendance_Customers2 As Global.System.Data.DataRelation
    
    Private relationfk_MemberPointsReport_Customers As Global.System.Data.DataRelation
    
    Private relationfk_LosapReportCapped_Customers As Global.System.Data.DataRelation
    
    Private relationfk_Incidents_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentMaint_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentMaint_Inventory4 As Global.System.Data.DataRelation
    
    Private relationfk_ApparatusMaint_Apparatus As Global.System.Data.DataRelation
    
    Private relationfk_Apparatus_Customers As Global.System.Data.DataRelation
    
    Private relationfk_SupplementalLocationList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_PhysicianList_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ScannedInventory_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ScannedInventory_Inventory As Global.System.Data.DataRelation
    
    Private relationfk_ScbaBatteryMaint_ScbaBatteryInventory As Global.System.Data.DataRelation
    
    Private relationfk_ScbaPackInventory_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ScbaBatteryInventory_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ScbaBatteryInventory_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_AttendanceLink_MemberInformation As Global.System.Data.DataRelation
    
    Private relationfk_MemberInformation_Customers As Global.System.Data.DataRelation
    
    Private relationfk_MemberQualifications_MemberInformation As Global.System.Data.DataRelation
    
    Private relationfk_DrivingHours_MemberInformation As Global.System.Data.DataRelation
    
    Private relationfk_MaskFitTest_MemberInformation As Global.System.Data.DataRelation
    
    Private relationfk_Physicals_MemberInformation As Global.System.Data.DataRelation
    
    Private relationfk_Journal_MemberInformation As Global.System.Data.DataRelation
    
    Private relationfk_CivillianFireCasualty_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_CivillianFireCasualty_Incidents1 As Global.System.Data.DataRelation
    
    Private relationfk_FireServiceCasualty_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_FireServiceCasualty_Incidents1 As Global.System.Data.DataRelation
    
    Private relationfk_Training_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_Training_Members2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_Station_Customers As Global.System.Data.DataRelation
    
    Private relationfk_fd_serv_Customers As Global.System.Data.DataRelation
    
    Private relationfk_ems_serv_Customers As Global.System.Data.DataRelation
    
    Private relationfk_invest_serv_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_Unit_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_Unit_station_nuid As Global.System.Data.DataRelation
    
    Private relationfk_ScannedInventory_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_ScannedInventory_Inventory1 As Global.System.Data.DataRelation
    
    Private relationfk_ScannedInventory_Customers2 As Global.System.Data.DataRelation
    
    Private relationfk_ScannedInventory_Inventory2 As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentInspectionLocation_Customers As Global.System.Data.DataRelation
    
    Private relationfk_Inspections_Customers As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentInspections_Customers As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentInspections_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_EquipmentInspections_Customers2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_core_mod_incident_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_civic_location_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_Incidents1 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_MemberInformation3 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_fire_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_fire_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_hazard_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_hazard_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_location_use_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_location_use_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_medical_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_medical_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_emerging_hazard_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_risk_reduction_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_unit_response_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_tactic_timestamps_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_nonff_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_ff_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_parcel_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_parcel_NERIS_core_mod_incident As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_core_mod_entity_fd_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_fire_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_hazard_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_location_use_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_medical_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_parcel_NERIS_core_mod_incident1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_core_mod_incident_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_MemberInformation2 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_Customers1 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_MemberInformation As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_core_mod_incident_Customers2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_fire_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_hazard_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_location_use_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_medical_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_parcel_NERIS_core_mod_incident2 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_Customers2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_fire_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_hazard_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_location_use_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_medical_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_parcel_NERIS_core_mod_incident3 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_MemberInformation1 As Global.System.Data.DataRelation
    
    Private relationfk_IncidentAttendance_Customers5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_fire_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_hazard_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_location_use_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_medical_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_parcel_NERIS_core_mod_incident4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_core_mod_incident_Customers3 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_dispatch_comments_Customers As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_dispatch_comments_Incidents As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_dispatch_comments_Incidents1 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_fire_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_hazard_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_location_use_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_medical_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_mod_parcel_NERIS_core_mod_incident5 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_dispatch_comments_Incidents2 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_core_mod_incident_Customers4 As Global.System.Data.DataRelation
    
    Private relationfk_NERIS_dispatch_comments_Incidents3 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode
    
End Class
