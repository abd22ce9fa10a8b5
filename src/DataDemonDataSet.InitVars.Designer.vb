Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomers = CType(MyBase.Tables("Customers"),CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomers) Is Nothing) Then
                Me.tableCustomers.InitVars
            End If
        End If
        Me.tableRegisteredComputers = CType(MyBase.Tables("RegisteredComputers"),RegisteredComputersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegisteredComputers) Is Nothing) Then
                Me.tableRegisteredComputers.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableGlobal_Messages = CType(MyBase.Tables("Global_Messages"),Global_MessagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGlobal_Messages) Is Nothing) Then
                Me.tableGlobal_Messages.InitVars
            End If
        End If
        Me.tableMaxLosapCredit = CType(MyBase.Tables("MaxLosapCredit"),MaxLosapCreditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaxLosapCredit) Is Nothing) Then
                Me.tableMaxLosapCredit.InitVars
            End If
        End If
        Me.tableStreetNameList = CType(MyBase.Tables("StreetNameList"),StreetNameListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStreetNameList) Is Nothing) Then
                Me.tableStreetNameList.InitVars
            End If
        End If
        Me.tableCity_ZipCodeList = CType(MyBase.Tables("City_ZipCodeList"),City_ZipCodeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCity_ZipCodeList) Is Nothing) Then
                Me.tableCity_ZipCodeList.InitVars
            End If
        End If
        Me.tableStationList = CType(MyBase.Tables("StationList"),StationListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStationList) Is Nothing) Then
                Me.tableStationList.InitVars
            End If
        End If
        Me.tableTrainingList = CType(MyBase.Tables("TrainingList"),TrainingListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingList) Is Nothing) Then
                Me.tableTrainingList.InitVars
            End If
        End If
        Me.tableInstructorList = CType(MyBase.Tables("InstructorList"),InstructorListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInstructorList) Is Nothing) Then
                Me.tableInstructorList.InitVars
            End If
        End If
        Me.tableJournal = CType(MyBase.Tables("Journal"),JournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJournal) Is Nothing) Then
                Me.tableJournal.InitVars
            End If
        End If
        Me.tableJournalList = CType(MyBase.Tables("JournalList"),JournalListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJournalList) Is Nothing) Then
                Me.tableJournalList.InitVars
            End If
        End If
        Me.tablePhysicals = CType(MyBase.Tables("Physicals"),PhysicalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePhysicals) Is Nothing) Then
                Me.tablePhysicals.InitVars
            End If
        End If
        Me.tableHazMatLevelList = CType(MyBase.Tables("HazMatLevelList"),HazMatLevelListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHazMatLevelList) Is Nothing) Then
                Me.tableHazMatLevelList.InitVars
            End If
        End If
        Me.tableRankList = CType(MyBase.Tables("RankList"),RankListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRankList) Is Nothing) Then
                Me.tableRankList.InitVars
            End If
        End If
        Me.tableMaskFitTest = CType(MyBase.Tables("MaskFitTest"),MaskFitTestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaskFitTest) Is Nothing) Then
                Me.tableMaskFitTest.InitVars
            End If
        End If
        Me.tableSizeList = CType(MyBase.Tables("SizeList"),SizeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSizeList) Is Nothing) Then
                Me.tableSizeList.InitVars
            End If
        End If
        Me.tableManufacturerList = CType(MyBase.Tables("ManufacturerList"),ManufacturerListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableManufacturerList) Is Nothing) Then
                Me.tableManufacturerList.InitVars
            End If
        End If
        Me.tableModelList = CType(MyBase.Tables("ModelList"),ModelListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelList) Is Nothing) Then
                Me.tableModelList.InitVars
            End If
        End If
        Me.tableDeletedRecords = CType(MyBase.Tables("DeletedRecords"),DeletedRecordsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeletedRecords) Is Nothing) Then
                Me.tableDeletedRecords.InitVars
            End If
        End If
        Me.tableApparatusList = CType(MyBase.Tables("ApparatusList"),ApparatusListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApparatusList) Is Nothing) Then
                Me.tableApparatusList.InitVars
            End If
        End If
        Me.tableDrivingHours = CType(MyBase.Tables("DrivingHours"),DrivingHoursDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDrivingHours) Is Nothing) Then
                Me.tableDrivingHours.InitVars
            End If
        End If
        Me.tableInventory = CType(MyBase.Tables("Inventory"),InventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventory) Is Nothing) Then
                Me.tableInventory.InitVars
            End If
        End If
        Me.tableInventoryList = CType(MyBase.Tables("InventoryList"),InventoryListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventoryList) Is Nothing) Then
                Me.tableInventoryList.InitVars
            End If
        End If
        Me.tableCompartmentList = CType(MyBase.Tables("CompartmentList"),CompartmentListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompartmentList) Is Nothing) Then
                Me.tableCompartmentList.InitVars
            End If
        End If
        Me.tableApprovedByList = CType(MyBase.Tables("ApprovedByList"),ApprovedByListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApprovedByList) Is Nothing) Then
                Me.tableApprovedByList.InitVars
            End If
        End If
        Me.tableMemberQualifications = CType(MyBase.Tables("MemberQualifications"),MemberQualificationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMemberQualifications) Is Nothing) Then
                Me.tableMemberQualifications.InitVars
            End If
        End If
        Me.tableQualifiedToOperateList = CType(MyBase.Tables("QualifiedToOperateList"),QualifiedToOperateListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQualifiedToOperateList) Is Nothing) Then
                Me.tableQualifiedToOperateList.InitVars
            End If
        End If
        Me.tableEquipmentLocations = CType(MyBase.Tables("EquipmentLocations"),EquipmentLocationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentLocations) Is Nothing) Then
                Me.tableEquipmentLocations.InitVars
            End If
        End If
        Me.tableContacts = CType(MyBase.Tables("Contacts"),ContactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContacts) Is Nothing) Then
                Me.tableContacts.InitVars
            End If
        End If
        Me.tableFuelUsage = CType(MyBase.Tables("FuelUsage"),FuelUsageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFuelUsage) Is Nothing) Then
                Me.tableFuelUsage.InitVars
            End If
        End If
        Me.tableWaterUsage = CType(MyBase.Tables("WaterUsage"),WaterUsageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWaterUsage) Is Nothing) Then
                Me.tableWaterUsage.InitVars
            End If
        End If
        Me.tableApparatusMaint = CType(MyBase.Tables("ApparatusMaint"),ApparatusMaintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApparatusMaint) Is Nothing) Then
                Me.tableApparatusMaint.InitVars
            End If
        End If
        Me.tableMaintenanceList = CType(MyBase.Tables("MaintenanceList"),MaintenanceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaintenanceList) Is Nothing) Then
                Me.tableMaintenanceList.InitVars
            End If
        End If
        Me.tableWorkCompletedByList = CType(MyBase.Tables("WorkCompletedByList"),WorkCompletedByListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWorkCompletedByList) Is Nothing) Then
                Me.tableWorkCompletedByList.InitVars
            End If
        End If
        Me.tableCommentsList = CType(MyBase.Tables("CommentsList"),CommentsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommentsList) Is Nothing) Then
                Me.tableCommentsList.InitVars
            End If
        End If
        Me.tableOfficerCredit = CType(MyBase.Tables("OfficerCredit"),OfficerCreditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOfficerCredit) Is Nothing) Then
                Me.tableOfficerCredit.InitVars
            End If
        End If
        Me.tableOfficerList = CType(MyBase.Tables("OfficerList"),OfficerListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOfficerList) Is Nothing) Then
                Me.tableOfficerList.InitVars
            End If
        End If
        Me.tableScbaPackInventory = CType(MyBase.Tables("ScbaPackInventory"),ScbaPackInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaPackInventory) Is Nothing) Then
                Me.tableScbaPackInventory.InitVars
            End If
        End If
        Me.tableScbaPackMaint = CType(MyBase.Tables("ScbaPackMaint"),ScbaPackMaintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaPackMaint) Is Nothing) Then
                Me.tableScbaPackMaint.InitVars
            End If
        End If
        Me.tableScbaCylinderInventory = CType(MyBase.Tables("ScbaCylinderInventory"),ScbaCylinderInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaCylinderInventory) Is Nothing) Then
                Me.tableScbaCylinderInventory.InitVars
            End If
        End If
        Me.tableScbaMaskInventory = CType(MyBase.Tables("ScbaMaskInventory"),ScbaMaskInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaMaskInventory) Is Nothing) Then
                Me.tableScbaMaskInventory.InitVars
            End If
        End If
        Me.tableScbaCylinderMaint = CType(MyBase.Tables("ScbaCylinderMaint"),ScbaCylinderMaintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaCylinderMaint) Is Nothing) Then
                Me.tableScbaCylinderMaint.InitVars
            End If
        End If
        Me.tableScbaMaskMaint = CType(MyBase.Tables("ScbaMaskMaint"),ScbaMaskMaintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaMaskMaint) Is Nothing) Then
                Me.tableScbaMaskMaint.InitVars
            End If
        End If
        Me.tableEventDescriptionList = CType(MyBase.Tables("EventDescriptionList"),EventDescriptionListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventDescriptionList) Is Nothing) Then
                Me.tableEventDescriptionList.InitVars
            End If
        End If
        Me.tableAttendanceLink = CType(MyBase.Tables("AttendanceLink"),AttendanceLinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttendanceLink) Is Nothing) Then
                Me.tableAttendanceLink.InitVars
            End If
        End If
        Me.tableEducation = CType(MyBase.Tables("Education"),EducationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEducation) Is Nothing) Then
                Me.tableEducation.InitVars
            End If
        End If
        Me.tableEquipmentMaint = CType(MyBase.Tables("EquipmentMaint"),EquipmentMaintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentMaint) Is Nothing) Then
                Me.tableEquipmentMaint.InitVars
            End If
        End If
        Me.tableEquipmentInventory = CType(MyBase.Tables("EquipmentInventory"),EquipmentInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentInventory) Is Nothing) Then
                Me.tableEquipmentInventory.InitVars
            End If
        End If
        Me.tableMemberInventory = CType(MyBase.Tables("MemberInventory"),MemberInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMemberInventory) Is Nothing) Then
                Me.tableMemberInventory.InitVars
            End If
        End If
        Me.tableInventoryMaint = CType(MyBase.Tables("InventoryMaint"),InventoryMaintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventoryMaint) Is Nothing) Then
                Me.tableInventoryMaint.InitVars
            End If
        End If
        Me.tableIncidentDescriptionList = CType(MyBase.Tables("IncidentDescriptionList"),IncidentDescriptionListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncidentDescriptionList) Is Nothing) Then
                Me.tableIncidentDescriptionList.InitVars
            End If
        End If
        Me.tableMutualAidList = CType(MyBase.Tables("MutualAidList"),MutualAidListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMutualAidList) Is Nothing) Then
                Me.tableMutualAidList.InitVars
            End If
        End If
        Me.tablePossitionList = CType(MyBase.Tables("PossitionList"),PossitionListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePossitionList) Is Nothing) Then
                Me.tablePossitionList.InitVars
            End If
        End If
        Me.tableIncidentAttendance = CType(MyBase.Tables("IncidentAttendance"),IncidentAttendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncidentAttendance) Is Nothing) Then
                Me.tableIncidentAttendance.InitVars
            End If
        End If
        Me.tableCurrentAlerts = CType(MyBase.Tables("CurrentAlerts"),CurrentAlertsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentAlerts) Is Nothing) Then
                Me.tableCurrentAlerts.InitVars
            End If
        End If
        Me.tableIncidents = CType(MyBase.Tables("Incidents"),IncidentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncidents) Is Nothing) Then
                Me.tableIncidents.InitVars
            End If
        End If
        Me.tableCivillianFireCasualty = CType(MyBase.Tables("CivillianFireCasualty"),CivillianFireCasualtyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCivillianFireCasualty) Is Nothing) Then
                Me.tableCivillianFireCasualty.InitVars
            End If
        End If
        Me.tableFireServiceCasualty = CType(MyBase.Tables("FireServiceCasualty"),FireServiceCasualtyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFireServiceCasualty) Is Nothing) Then
                Me.tableFireServiceCasualty.InitVars
            End If
        End If
        Me.tableMemberInformation = CType(MyBase.Tables("MemberInformation"),MemberInformationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMemberInformation) Is Nothing) Then
                Me.tableMemberInformation.InitVars
            End If
        End If
        Me.tableInventoryByItemReport = CType(MyBase.Tables("InventoryByItemReport"),InventoryByItemReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventoryByItemReport) Is Nothing) Then
                Me.tableInventoryByItemReport.InitVars
            End If
        End If
        Me.tableInventoryByLocation = CType(MyBase.Tables("InventoryByLocation"),InventoryByLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventoryByLocation) Is Nothing) Then
                Me.tableInventoryByLocation.InitVars
            End If
        End If
        Me.tableQualifiedToOperateReport = CType(MyBase.Tables("QualifiedToOperateReport"),QualifiedToOperateReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQualifiedToOperateReport) Is Nothing) Then
                Me.tableQualifiedToOperateReport.InitVars
            End If
        End If
        Me.tableScbaPackMaintReport = CType(MyBase.Tables("ScbaPackMaintReport"),ScbaPackMaintReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaPackMaintReport) Is Nothing) Then
                Me.tableScbaPackMaintReport.InitVars
            End If
        End If
        Me.tableScbaCylinderMaintReport = CType(MyBase.Tables("ScbaCylinderMaintReport"),ScbaCylinderMaintReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaCylinderMaintReport) Is Nothing) Then
                Me.tableScbaCylinderMaintReport.InitVars
            End If
        End If
        Me.tableScbaMaskMaintReport = CType(MyBase.Tables("ScbaMaskMaintReport"),ScbaMaskMaintReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaMaskMaintReport) Is Nothing) Then
                Me.tableScbaMaskMaintReport.InitVars
            End If
        End If
        Me.tableFireStation = CType(MyBase.Tables("FireStation"),FireStationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFireStation) Is Nothing) Then
                Me.tableFireStation.InitVars
            End If
        End If
        Me.tableEventAttendanceByMemberReport = CType(MyBase.Tables("EventAttendanceByMemberReport"),EventAttendanceByMemberReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventAttendanceByMemberReport) Is Nothing) Then
                Me.tableEventAttendanceByMemberReport.InitVars
            End If
        End If
        Me.tableAttendance = CType(MyBase.Tables("Attendance"),AttendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttendance) Is Nothing) Then
                Me.tableAttendance.InitVars
            End If
        End If
        Me.tableEventAttendanceReport = CType(MyBase.Tables("EventAttendanceReport"),EventAttendanceReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventAttendanceReport) Is Nothing) Then
                Me.tableEventAttendanceReport.InitVars
            End If
        End If
        Me.tableIncidentAttendanceReport = CType(MyBase.Tables("IncidentAttendanceReport"),IncidentAttendanceReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncidentAttendanceReport) Is Nothing) Then
                Me.tableIncidentAttendanceReport.InitVars
            End If
        End If
        Me.tableApparatusUseageReport = CType(MyBase.Tables("ApparatusUseageReport"),ApparatusUseageReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApparatusUseageReport) Is Nothing) Then
                Me.tableApparatusUseageReport.InitVars
            End If
        End If
        Me.tableApparatusMaintenanceReport = CType(MyBase.Tables("ApparatusMaintenanceReport"),ApparatusMaintenanceReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApparatusMaintenanceReport) Is Nothing) Then
                Me.tableApparatusMaintenanceReport.InitVars
            End If
        End If
        Me.tableOshaReport = CType(MyBase.Tables("OshaReport"),OshaReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOshaReport) Is Nothing) Then
                Me.tableOshaReport.InitVars
            End If
        End If
        Me.tableMemberPointsReport = CType(MyBase.Tables("MemberPointsReport"),MemberPointsReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMemberPointsReport) Is Nothing) Then
                Me.tableMemberPointsReport.InitVars
            End If
        End If
        Me.tableLosapReportCapped = CType(MyBase.Tables("LosapReportCapped"),LosapReportCappedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLosapReportCapped) Is Nothing) Then
                Me.tableLosapReportCapped.InitVars
            End If
        End If
        Me.tableMutualAidGivenReport = CType(MyBase.Tables("MutualAidGivenReport"),MutualAidGivenReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMutualAidGivenReport) Is Nothing) Then
                Me.tableMutualAidGivenReport.InitVars
            End If
        End If
        Me.tableEquipmentMaintenanceReport = CType(MyBase.Tables("EquipmentMaintenanceReport"),EquipmentMaintenanceReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentMaintenanceReport) Is Nothing) Then
                Me.tableEquipmentMaintenanceReport.InitVars
            End If
        End If
        Me.tableApparatus = CType(MyBase.Tables("Apparatus"),ApparatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApparatus) Is Nothing) Then
                Me.tableApparatus.InitVars
            End If
        End If
        Me.tableSupplementalLocationList = CType(MyBase.Tables("SupplementalLocationList"),SupplementalLocationListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupplementalLocationList) Is Nothing) Then
                Me.tableSupplementalLocationList.InitVars
            End If
        End If
        Me.tablePhysicianList = CType(MyBase.Tables("PhysicianList"),PhysicianListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePhysicianList) Is Nothing) Then
                Me.tablePhysicianList.InitVars
            End If
        End If
        Me.tableScannedInventory = CType(MyBase.Tables("ScannedInventory"),ScannedInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScannedInventory) Is Nothing) Then
                Me.tableScannedInventory.InitVars
            End If
        End If
        Me.tableCompletedEducationReport = CType(MyBase.Tables("CompletedEducationReport"),CompletedEducationReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompletedEducationReport) Is Nothing) Then
                Me.tableCompletedEducationReport.InitVars
            End If
        End If
        Me.tableScbaBatteryInventory = CType(MyBase.Tables("ScbaBatteryInventory"),ScbaBatteryInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaBatteryInventory) Is Nothing) Then
                Me.tableScbaBatteryInventory.InitVars
            End If
        End If
        Me.tableScbaBatteryMaint = CType(MyBase.Tables("ScbaBatteryMaint"),ScbaBatteryMaintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaBatteryMaint) Is Nothing) Then
                Me.tableScbaBatteryMaint.InitVars
            End If
        End If
        Me.tableScbaBatteryMaintReport = CType(MyBase.Tables("ScbaBatteryMaintReport"),ScbaBatteryMaintReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScbaBatteryMaintReport) Is Nothing) Then
                Me.tableScbaBatteryMaintReport.InitVars
            End If
        End If
        Me.tableCivillianFireCasualtyReport = CType(MyBase.Tables("CivillianFireCasualtyReport"),CivillianFireCasualtyReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCivillianFireCasualtyReport) Is Nothing) Then
                Me.tableCivillianFireCasualtyReport.InitVars
            End If
        End If
        Me.tableFireServiceCasualtyReport = CType(MyBase.Tables("FireServiceCasualtyReport"),FireServiceCasualtyReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFireServiceCasualtyReport) Is Nothing) Then
                Me.tableFireServiceCasualtyReport.InitVars
            End If
        End If
        Me.tableTraining = CType(MyBase.Tables("Training"),TrainingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTraining) Is Nothing) Then
                Me.tableTraining.InitVars
            End If
        End If
        Me.tableNERIS_station = CType(MyBase.Tables("NERIS_station"),NERIS_stationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_station) Is Nothing) Then
                Me.tableNERIS_station.InitVars
            End If
        End If
        Me.tableNERIS_rel_dept_fd_serv = CType(MyBase.Tables("NERIS_rel_dept_fd_serv"),NERIS_rel_dept_fd_servDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_rel_dept_fd_serv) Is Nothing) Then
                Me.tableNERIS_rel_dept_fd_serv.InitVars
            End If
        End If
        Me.tableNERIS_rel_dept_ems_serv = CType(MyBase.Tables("NERIS_rel_dept_ems_serv"),NERIS_rel_dept_ems_servDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_rel_dept_ems_serv) Is Nothing) Then
                Me.tableNERIS_rel_dept_ems_serv.InitVars
            End If
        End If
        Me.tableNERIS_rev_dept_invest_serv = CType(MyBase.Tables("NERIS_rev_dept_invest_serv"),NERIS_rev_dept_invest_servDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_rev_dept_invest_serv) Is Nothing) Then
                Me.tableNERIS_rev_dept_invest_serv.InitVars
            End If
        End If
        Me.tableNERIS_Unit = CType(MyBase.Tables("NERIS_Unit"),NERIS_UnitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_Unit) Is Nothing) Then
                Me.tableNERIS_Unit.InitVars
            End If
        End If
        Me.tableNERIS_TypeList = CType(MyBase.Tables("NERIS_TypeList"),NERIS_TypeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_TypeList) Is Nothing) Then
                Me.tableNERIS_TypeList.InitVars
            End If
        End If
        Me.tableCompletedChecklistReport = CType(MyBase.Tables("CompletedChecklistReport"),CompletedChecklistReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompletedChecklistReport) Is Nothing) Then
                Me.tableCompletedChecklistReport.InitVars
            End If
        End If
        Me.tableDeficientChecklistReport = CType(MyBase.Tables("DeficientChecklistReport"),DeficientChecklistReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeficientChecklistReport) Is Nothing) Then
                Me.tableDeficientChecklistReport.InitVars
            End If
        End If
        Me.tableEquipmentInspectionList = CType(MyBase.Tables("EquipmentInspectionList"),EquipmentInspectionListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentInspectionList) Is Nothing) Then
                Me.tableEquipmentInspectionList.InitVars
            End If
        End If
        Me.tableEquipmentInspectionTemplateList = CType(MyBase.Tables("EquipmentInspectionTemplateList"),EquipmentInspectionTemplateListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentInspectionTemplateList) Is Nothing) Then
                Me.tableEquipmentInspectionTemplateList.InitVars
            End If
        End If
        Me.tableEquipmentInspections = CType(MyBase.Tables("EquipmentInspections"),EquipmentInspectionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipmentInspections) Is Nothing) Then
                Me.tableEquipmentInspections.InitVars
            End If
        End If
        Me.tableCompletedEquipmentCkecklistReport = CType(MyBase.Tables("CompletedEquipmentCkecklistReport"),CompletedEquipmentCkecklistReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompletedEquipmentCkecklistReport) Is Nothing) Then
                Me.tableCompletedEquipmentCkecklistReport.InitVars
            End If
        End If
        Me.tableDeficientEquipmentChecklistReport = CType(MyBase.Tables("DeficientEquipmentChecklistReport"),DeficientEquipmentChecklistReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDeficientEquipmentChecklistReport) Is Nothing) Then
                Me.tableDeficientEquipmentChecklistReport.InitVars
            End If
        End If
        Me.tableNERIS_core_mod_incident = CType(MyBase.Tables("NERIS_core_mod_incident"),NERIS_core_mod_incidentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_core_mod_incident) Is Nothing) Then
                Me.tableNERIS_core_mod_incident.InitVars
            End If
        End If
        Me.tableNERIS_mod_civic_location = CType(MyBase.Tables("NERIS_mod_civic_location"),NERIS_mod_civic_locationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_civic_location) Is Nothing) Then
                Me.tableNERIS_mod_civic_location.InitVars
            End If
        End If
        Me.tableNERIS_mod_fire = CType(MyBase.Tables("NERIS_mod_fire"),NERIS_mod_fireDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_fire) Is Nothing) Then
                Me.tableNERIS_mod_fire.InitVars
            End If
        End If
        Me.tableNERIS_mod_hazard = CType(MyBase.Tables("NERIS_mod_hazard"),NERIS_mod_hazardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_hazard) Is Nothing) Then
                Me.tableNERIS_mod_hazard.InitVars
            End If
        End If
        Me.tableNERIS_mod_location_use = CType(MyBase.Tables("NERIS_mod_location_use"),NERIS_mod_location_useDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_location_use) Is Nothing) Then
                Me.tableNERIS_mod_location_use.InitVars
            End If
        End If
        Me.tableNERIS_mod_medical = CType(MyBase.Tables("NERIS_mod_medical"),NERIS_mod_medicalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_medical) Is Nothing) Then
                Me.tableNERIS_mod_medical.InitVars
            End If
        End If
        Me.tableNERIS_mod_emerging_hazard = CType(MyBase.Tables("NERIS_mod_emerging_hazard"),NERIS_mod_emerging_hazardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_emerging_hazard) Is Nothing) Then
                Me.tableNERIS_mod_emerging_hazard.InitVars
            End If
        End If
        Me.tableNERIS_mod_risk_reduction = CType(MyBase.Tables("NERIS_mod_risk_reduction"),NERIS_mod_risk_reductionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_risk_reduction) Is Nothing) Then
                Me.tableNERIS_mod_risk_reduction.InitVars
            End If
        End If
        Me.tableNERIS_mod_unit_response = CType(MyBase.Tables("NERIS_mod_unit_response"),NERIS_mod_unit_responseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_unit_response) Is Nothing) Then
                Me.tableNERIS_mod_unit_response.InitVars
            End If
        End If
        Me.tableNERIS_mod_tactic_timestamps = CType(MyBase.Tables("NERIS_mod_tactic_timestamps"),NERIS_mod_tactic_timestampsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_tactic_timestamps) Is Nothing) Then
                Me.tableNERIS_mod_tactic_timestamps.InitVars
            End If
        End If
        Me.tableNERIS_mod_rescue_nonff = CType(MyBase.Tables("NERIS_mod_rescue_nonff"),NERIS_mod_rescue_nonffDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_rescue_nonff) Is Nothing) Then
                Me.tableNERIS_mod_rescue_nonff.InitVars
            End If
        End If
        Me.tableNERIS_mod_rescue_ff = CType(MyBase.Tables("NERIS_mod_rescue_ff"),NERIS_mod_rescue_ffDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_rescue_ff) Is Nothing) Then
                Me.tableNERIS_mod_rescue_ff.InitVars
            End If
        End If
        Me.tableNERIS_mod_parcel = CType(MyBase.Tables("NERIS_mod_parcel"),NERIS_mod_parcelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_mod_parcel) Is Nothing) Then
                Me.tableNERIS_mod_parcel.InitVars
            End If
        End If
        Me.tableNERIS_core_mod_entity_fd = CType(MyBase.Tables("NERIS_core_mod_entity_fd"),NERIS_core_mod_entity_fdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_core_mod_entity_fd) Is Nothing) Then
                Me.tableNERIS_core_mod_entity_fd.InitVars
            End If
        End If
        Me.tableNERIS_Incident_Reports = CType(MyBase.Tables("NERIS_Incident_Reports"),NERIS_Incident_ReportsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_Incident_Reports) Is Nothing) Then
                Me.tableNERIS_Incident_Reports.InitVars
            End If
        End If
        Me.tablePOVusageReport = CType(MyBase.Tables("POVusageReport"),POVusageReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOVusageReport) Is Nothing) Then
                Me.tablePOVusageReport.InitVars
            End If
        End If
        Me.tableEnouteTimesReport = CType(MyBase.Tables("EnouteTimesReport"),EnouteTimesReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnouteTimesReport) Is Nothing) Then
                Me.tableEnouteTimesReport.InitVars
            End If
        End If
        Me.tableNoResponceReport = CType(MyBase.Tables("NoResponceReport"),NoResponceReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNoResponceReport) Is Nothing) Then
                Me.tableNoResponceReport.InitVars
            End If
        End If
        Me.tableVehicle_Operation_Report = CType(MyBase.Tables("Vehicle_Operation_Report"),Vehicle_Operation_ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicle_Operation_Report) Is Nothing) Then
                Me.tableVehicle_Operation_Report.InitVars
            End If
        End If
        Me.tableNERIS_Printable_Incident_Report = CType(MyBase.Tables("NERIS_Printable_Incident_Report"),NERIS_Printable_Incident_ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_Printable_Incident_Report) Is Nothing) Then
                Me.tableNERIS_Printable_Incident_Report.InitVars
            End If
        End If
        Me.tableNERIS_dispatch_comments = CType(MyBase.Tables("NERIS_dispatch_comments"),NERIS_dispatch_commentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_dispatch_comments) Is Nothing) Then
                Me.tableNERIS_dispatch_comments.InitVars
            End If
        End If
        Me.tableNERIS_CloseReport = CType(MyBase.Tables("NERIS_CloseReport"),NERIS_CloseReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNERIS_CloseReport) Is Nothing) Then
                Me.tableNERIS_CloseReport.InitVars
            End If
        End If
        Me.relationfk_RegisteredComputers_Customers = Me.Relations("fk_RegisteredComputers_Customers")
        Me.relationfk_MaxLosapCredit_Customers = Me.Relations("fk_MaxLosapCredit_Customers")
        Me.relationfk_Users_Customers1 = Me.Relations("fk_Users_Customers1")
        Me.relationfk_Customers_CustomerID = Me.Relations("fk_Customers_CustomerID")
        Me.relationfk_City_ZipCodeList_Customers = Me.Relations("fk_City_ZipCodeList_Customers")
        Me.relationfk_StationList_Customers = Me.Relations("fk_StationList_Customers")
        Me.relationfk_TrainingList_Customers = Me.Relations("fk_TrainingList_Customers")
        Me.relationfk_InstructorList_Customers = Me.Relations("fk_InstructorList_Customers")
        Me.relationfk_Journal_Customers = Me.Relations("fk_Journal_Customers")
        Me.relationfk_JournalList_Customers = Me.Relations("fk_JournalList_Customers")
        Me.relationfk_Physicals_Customers = Me.Relations("fk_Physicals_Customers")
        Me.relationfk_HazMatLevelList_Customers = Me.Relations("fk_HazMatLevelList_Customers")
        Me.relationfk_RankList_Customers = Me.Relations("fk_RankList_Customers")
        Me.relationfk_MaskFitTest_Customers = Me.Relations("fk_MaskFitTest_Customers")
        Me.relationfk_SizeList_Customers = Me.Relations("fk_SizeList_Customers")
        Me.relationfk_ManufacturerList_Customers = Me.Relations("fk_ManufacturerList_Customers")
        Me.relationfk_ModelNumberList_Customers = Me.Relations("fk_ModelNumberList_Customers")
        Me.relationfk_DeletedRecords_Customers = Me.Relations("fk_DeletedRecords_Customers")
        Me.relationfk_ApparatusList_Customers = Me.Relations("fk_ApparatusList_Customers")
        Me.relationfk_DrivingHours_Customers = Me.Relations("fk_DrivingHours_Customers")
        Me.relationfk_Inventory_Customers = Me.Relations("fk_Inventory_Customers")
        Me.relationfk_InventoryList_Customers = Me.Relations("fk_InventoryList_Customers")
        Me.relationfk_CompartmentList_Customers = Me.Relations("fk_CompartmentList_Customers")
        Me.relationfk_PerformedByList_Customers = Me.Relations("fk_PerformedByList_Customers")
        Me.relationfk_MemberQualifications_Customers = Me.Relations("fk_MemberQualifications_Customers")
        Me.relationfk_QualifiedToOperateList_Customers = Me.Relations("fk_QualifiedToOperateList_Customers")
        Me.relationfk_EquipmentLocations_Customers = Me.Relations("fk_EquipmentLocations_Customers")
        Me.relationfk_Contacts_Customers = Me.Relations("fk_Contacts_Customers")
        Me.relationfk_FuelUseage_Customers = Me.Relations("fk_FuelUseage_Customers")
        Me.relationfk_WaterUseage_Customers = Me.Relations("fk_WaterUseage_Customers")
        Me.relationfk_ApparatusMaint_Customers = Me.Relations("fk_ApparatusMaint_Customers")
        Me.relationfk_MaintenanceList_Customers = Me.Relations("fk_MaintenanceList_Customers")
        Me.relationfk_WorkCompletedByList1_Customers = Me.Relations("fk_WorkCompletedByList1_Customers")
        Me.relationfk_CommentsList_Customers = Me.Relations("fk_CommentsList_Customers")
        Me.relationfk_OfficerList_Customers = Me.Relations("fk_OfficerList_Customers")
        Me.relationfk_OfficerCredit_OfficerLIst = Me.Relations("fk_OfficerCredit_OfficerLIst")
        Me.relationfk_OfficerCredit_Customers = Me.Relations("fk_OfficerCredit_Customers")
        Me.relationfk_ScbaPackInventory_ScbaPackID = Me.Relations("fk_ScbaPackInventory_ScbaPackID")
        Me.relationfk_ScbaPackMaint_Customers = Me.Relations("fk_ScbaPackMaint_Customers")
        Me.relationfk_ScbaCylinderInventory_Customers = Me.Relations("fk_ScbaCylinderInventory_Customers")
        Me.relationfk_ScbaMaskInventory_Customers = Me.Relations("fk_ScbaMaskInventory_Customers")
        Me.relationfk_ScbaCylinderInventory_ScbaCylinderID = Me.Relations("fk_ScbaCylinderInventory_ScbaCylinderID")
        Me.relationfk_ScbaCylinderMaint_Customers = Me.Relations("fk_ScbaCylinderMaint_Customers")
        Me.relationfk_ScbaMaskInventory_ScbaMaskID = Me.Relations("fk_ScbaMaskInventory_ScbaMaskID")
        Me.relationfk_ScbaMaskMaint_Customers = Me.Relations("fk_ScbaMaskMaint_Customers")
        Me.relationfk_EventDescriptionList_Customers = Me.Relations("fk_EventDescriptionList_Customers")
        Me.relationfk_AttendanceLink_Customers = Me.Relations("fk_AttendanceLink_Customers")
        Me.relationfk_Journal_MemberInformation1 = Me.Relations("fk_Journal_MemberInformation1")
        Me.relationfk_Physicals_MemberInformation1 = Me.Relations("fk_Physicals_MemberInformation1")
        Me.relationfk_MaskFitTest_MemberInformation1 = Me.Relations("fk_MaskFitTest_MemberInformation1")
        Me.relationfk_DrivingHours_MemberInformation1 = Me.Relations("fk_DrivingHours_MemberInformation1")
        Me.relationfk_MemberQualifications_MemberInformation1 = Me.Relations("fk_MemberQualifications_MemberInformation1")
        Me.relationfk_MemberInformation_Customers1 = Me.Relations("fk_MemberInformation_Customers1")
        Me.relationfk_EquipmentMaint_Customers = Me.Relations("fk_EquipmentMaint_Customers")
        Me.relationfk_EquipmentMaint_Inventory = Me.Relations("fk_EquipmentMaint_Inventory")
        Me.relationfk_EquipmentLocations_Customers1 = Me.Relations("fk_EquipmentLocations_Customers1")
        Me.relationfk_EquipmentMaint_Inventory1 = Me.Relations("fk_EquipmentMaint_Inventory1")
        Me.relationfk_Inventory_Customers1 = Me.Relations("fk_Inventory_Customers1")
        Me.relationfk_EquipmentMaint_Inventory2 = Me.Relations("fk_EquipmentMaint_Inventory2")
        Me.relationfk_Inventory_Customers2 = Me.Relations("fk_Inventory_Customers2")
        Me.relationfk_IncidentDescriptionList_Customers = Me.Relations("fk_IncidentDescriptionList_Customers")
        Me.relationfk_MutualAidList_Customers = Me.Relations("fk_MutualAidList_Customers")
        Me.relationfk_PossitionList_Customers = Me.Relations("fk_PossitionList_Customers")
        Me.relationfk_IncidentAttendance_Customers = Me.Relations("fk_IncidentAttendance_Customers")
        Me.relationfk_CurrentAlerts_Customers = Me.Relations("fk_CurrentAlerts_Customers")
        Me.relationfk_Incidents_Customers = Me.Relations("fk_Incidents_Customers")
        Me.relationfk_CivillianFireCasualty_Customers = Me.Relations("fk_CivillianFireCasualty_Customers")
        Me.relationfk_CivillianFireCasualty_Incidents = Me.Relations("fk_CivillianFireCasualty_Incidents")
        Me.relationfk_FireServiceCasualty_Incidents = Me.Relations("fk_FireServiceCasualty_Incidents")
        Me.relationfk_FireServiceCasualty_Customers = Me.Relations("fk_FireServiceCasualty_Customers")
        Me.relationfk_EquipmentMaint_Inventory3 = Me.Relations("fk_EquipmentMaint_Inventory3")
        Me.relationfk_Inventory_Customers3 = Me.Relations("fk_Inventory_Customers3")
        Me.relationfk_EquipmentLocations_Customers2 = Me.Relations("fk_EquipmentLocations_Customers2")
        Me.relationfk_MemberInformation_Customers2 = Me.Relations("fk_MemberInformation_Customers2")
        Me.relationfk_ScbaPackInventory_Customers1 = Me.Relations("fk_ScbaPackInventory_Customers1")
        Me.relationfk_ScbaCylinderInventory_Customers1 = Me.Relations("fk_ScbaCylinderInventory_Customers1")
        Me.relationfk_ScbaMaskInventory_Customers1 = Me.Relations("fk_ScbaMaskInventory_Customers1")
        Me.relationfk_FireStation_Customers = Me.Relations("fk_FireStation_Customers")
        Me.relationfk_AttendanceLink_Attendance_EventID = Me.Relations("fk_AttendanceLink_Attendance_EventID")
        Me.relationfk_Attendance_Customers = Me.Relations("fk_Attendance_Customers")
        Me.relationfk_Attendance_Customers1 = Me.Relations("fk_Attendance_Customers1")
        Me.relationfk_IncidentAttendance_Customers3 = Me.Relations("fk_IncidentAttendance_Customers3")
        Me.relationfk_IncidentAttendance_Customers4 = Me.Relations("fk_IncidentAttendance_Customers4")
        Me.relationfk_Apparatus_Customers1 = Me.Relations("fk_Apparatus_Customers1")
        Me.relationfk_Attendance_Customers2 = Me.Relations("fk_Attendance_Customers2")
        Me.relationfk_MemberPointsReport_Customers = Me.Relations("fk_MemberPointsReport_Customers")
        Me.relationfk_LosapReportCapped_Customers = Me.Relations("fk_LosapReportCapped_Customers")
        Me.relationfk_Incidents_Customers1 = Me.Relations("fk_Incidents_Customers1")
        Me.relationfk_EquipmentMaint_Customers1 = Me.Relations("fk_EquipmentMaint_Customers1")
        Me.relationfk_EquipmentMaint_Inventory4 = Me.Relations("fk_EquipmentMaint_Inventory4")
        Me.relationfk_ApparatusMaint_Apparatus = Me.Relations("fk_ApparatusMaint_Apparatus")
        Me.relationfk_Apparatus_Customers = Me.Relations("fk_Apparatus_Customers")
        Me.relationfk_SupplementalLocationList_Customers = Me.Relations("fk_SupplementalLocationList_Customers")
        Me.relationfk_PhysicianList_Customers = Me.Relations("fk_PhysicianList_Customers")
        Me.relationfk_ScannedInventory_Customers = Me.Relations("fk_ScannedInventory_Customers")
        Me.relationfk_ScannedInventory_Inventory = Me.Relations("fk_ScannedInventory_Inventory")
        Me.relationfk_ScbaBatteryMaint_ScbaBatteryInventory = Me.Relations("fk_ScbaBatteryMaint_ScbaBatteryInventory")
        Me.relationfk_ScbaPackInventory_Customers = Me.Relations("fk_ScbaPackInventory_Customers")
        Me.relationfk_ScbaBatteryInventory_Customers = Me.Relations("fk_ScbaBatteryInventory_Customers")
        Me.relationfk_ScbaBatteryInventory_Customers1 = Me.Relations("fk_ScbaBatteryInventory_Customers1")
        Me.relationfk_AttendanceLink_MemberInformation = Me.Relations("fk_AttendanceLink_MemberInformation")
        Me.relationfk_MemberInformation_Customers = Me.Relations("fk_MemberInformation_Customers")
        Me.relationfk_MemberQualifications_MemberInformation = Me.Relations("fk_MemberQualifications_MemberInformation")
        Me.relationfk_DrivingHours_MemberInformation = Me.Relations("fk_DrivingHours_MemberInformation")
        Me.relationfk_MaskFitTest_MemberInformation = Me.Relations("fk_MaskFitTest_MemberInformation")
        Me.relationfk_Physicals_MemberInformation = Me.Relations("fk_Physicals_MemberInformation")
        Me.relationfk_Journal_MemberInformation = Me.Relations("fk_Journal_MemberInformation")
        Me.relationfk_CivillianFireCasualty_Customers1 = Me.Relations("fk_CivillianFireCasualty_Customers1")
        Me.relationfk_CivillianFireCasualty_Incidents1 = Me.Relations("fk_CivillianFireCasualty_Incidents1")
        Me.relationfk_FireServiceCasualty_Customers1 = Me.Relations("fk_FireServiceCasualty_Customers1")
        Me.relationfk_FireServiceCasualty_Incidents1 = Me.Relations("fk_FireServiceCasualty_Incidents1")
        Me.relationfk_Training_Customers1 = Me.Relations("fk_Training_Customers1")
        Me.relationfk_Training_Members2 = Me.Relations("fk_Training_Members2")
        Me.relationfk_NERIS_Station_Customers = Me.Relations("fk_NERIS_Station_Customers")
        Me.relationfk_fd_serv_Customers = Me.Relations("fk_fd_serv_Customers")
        Me.relationfk_ems_serv_Customers = Me.Relations("fk_ems_serv_Customers")
        Me.relationfk_invest_serv_Customers = Me.Relations("fk_invest_serv_Customers")
        Me.relationfk_NERIS_Unit_Customers = Me.Relations("fk_NERIS_Unit_Customers")
        Me.relationfk_NERIS_Unit_station_nuid = Me.Relations("fk_NERIS_Unit_station_nuid")
        Me.relationfk_ScannedInventory_Customers1 = Me.Relations("fk_ScannedInventory_Customers1")
        Me.relationfk_ScannedInventory_Inventory1 = Me.Relations("fk_ScannedInventory_Inventory1")
        Me.relationfk_ScannedInventory_Customers2 = Me.Relations("fk_ScannedInventory_Customers2")
        Me.relationfk_ScannedInventory_Inventory2 = Me.Relations("fk_ScannedInventory_Inventory2")
        Me.relationfk_EquipmentInspectionLocation_Customers = Me.Relations("fk_EquipmentInspectionLocation_Customers")
        Me.relationfk_Inspections_Customers = Me.Relations("fk_Inspections_Customers")
        Me.relationfk_EquipmentInspections_Customers = Me.Relations("fk_EquipmentInspections_Customers")
        Me.relationfk_EquipmentInspections_Customers1 = Me.Relations("fk_EquipmentInspections_Customers1")
        Me.relationfk_EquipmentInspections_Customers2 = Me.Relations("fk_EquipmentInspections_Customers2")
        Me.relationfk_NERIS_core_mod_incident_Customers = Me.Relations("fk_NERIS_core_mod_incident_Customers")
        Me.relationfk_NERIS_mod_civic_location_Customers = Me.Relations("fk_NERIS_mod_civic_location_Customers")
        Me.relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_civic_location_NERIS_core_mod_incident")
        Me.relationfk_IncidentAttendance_Incidents1 = Me.Relations("fk_IncidentAttendance_Incidents1")
        Me.relationfk_IncidentAttendance_MemberInformation3 = Me.Relations("fk_IncidentAttendance_MemberInformation3")
        Me.relationfk_IncidentAttendance_NERIS_core_mod_incident = Me.Relations("fk_IncidentAttendance_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_fire_Customers = Me.Relations("fk_NERIS_mod_fire_Customers")
        Me.relationfk_NERIS_mod_fire_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_fire_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_hazard_Customers = Me.Relations("fk_NERIS_mod_hazard_Customers")
        Me.relationfk_NERIS_mod_hazard_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_hazard_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_location_use_Customers = Me.Relations("fk_NERIS_mod_location_use_Customers")
        Me.relationfk_NERIS_mod_location_use_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_location_use_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_medical_Customers = Me.Relations("fk_NERIS_mod_medical_Customers")
        Me.relationfk_NERIS_mod_medical_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_medical_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_emerging_hazard_Customers = Me.Relations("fk_NERIS_mod_emerging_hazard_Customers")
        Me.relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_risk_reduction_Customers = Me.Relations("fk_NERIS_mod_risk_reduction_Customers")
        Me.relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_risk_reduction_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_unit_response_Customers = Me.Relations("fk_NERIS_mod_unit_response_Customers")
        Me.relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_unit_response_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_tactic_timestamps_Customers = Me.Relations("fk_NERIS_mod_tactic_timestamps_Customers")
        Me.relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_rescue_nonff_Customers = Me.Relations("fk_NERIS_mod_rescue_nonff_Customers")
        Me.relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_rescue_ff_Customers = Me.Relations("fk_NERIS_mod_rescue_ff_Customers")
        Me.relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_rescue_ff_NERIS_core_mod_incident")
        Me.relationfk_NERIS_mod_parcel_Customers = Me.Relations("fk_NERIS_mod_parcel_Customers")
        Me.relationfk_NERIS_mod_parcel_NERIS_core_mod_incident = Me.Relations("fk_NERIS_mod_parcel_NERIS_core_mod_incident")
        Me.relationfk_NERIS_core_mod_entity_fd_Customers = Me.Relations("fk_NERIS_core_mod_entity_fd_Customers")
        Me.relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_civic_location_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_fire_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_fire_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_hazard_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_hazard_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_location_use_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_location_use_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_medical_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_medical_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_risk_reduction_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_unit_response_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_rescue_ff_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_mod_parcel_NERIS_core_mod_incident1 = Me.Relations("fk_NERIS_mod_parcel_NERIS_core_mod_incident1")
        Me.relationfk_NERIS_core_mod_incident_Customers1 = Me.Relations("fk_NERIS_core_mod_incident_Customers1")
        Me.relationfk_IncidentAttendance_MemberInformation2 = Me.Relations("fk_IncidentAttendance_MemberInformation2")
        Me.relationfk_IncidentAttendance_Customers1 = Me.Relations("fk_IncidentAttendance_Customers1")
        Me.relationfk_IncidentAttendance_MemberInformation = Me.Relations("fk_IncidentAttendance_MemberInformation")
        Me.relationfk_NERIS_core_mod_incident_Customers2 = Me.Relations("fk_NERIS_core_mod_incident_Customers2")
        Me.relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_civic_location_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_fire_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_fire_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_hazard_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_hazard_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_location_use_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_location_use_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_medical_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_medical_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_risk_reduction_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_unit_response_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_rescue_ff_NERIS_core_mod_incident2")
        Me.relationfk_NERIS_mod_parcel_NERIS_core_mod_incident2 = Me.Relations("fk_NERIS_mod_parcel_NERIS_core_mod_incident2")
        Me.relationfk_IncidentAttendance_Customers2 = Me.Relations("fk_IncidentAttendance_Customers2")
        Me.relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_civic_location_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_fire_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_fire_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_hazard_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_hazard_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_location_use_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_location_use_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_medical_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_medical_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_risk_reduction_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_unit_response_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_rescue_ff_NERIS_core_mod_incident3")
        Me.relationfk_NERIS_mod_parcel_NERIS_core_mod_incident3 = Me.Relations("fk_NERIS_mod_parcel_NERIS_core_mod_incident3")
        Me.relationfk_IncidentAttendance_MemberInformation1 = Me.Relations("fk_IncidentAttendance_MemberInformation1")
        Me.relationfk_IncidentAttendance_Customers5 = Me.Relations("fk_IncidentAttendance_Customers5")
        Me.relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_civic_location_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_fire_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_fire_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_hazard_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_hazard_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_location_use_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_location_use_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_medical_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_medical_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_risk_reduction_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_unit_response_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_rescue_ff_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_mod_parcel_NERIS_core_mod_incident4 = Me.Relations("fk_NERIS_mod_parcel_NERIS_core_mod_incident4")
        Me.relationfk_NERIS_core_mod_incident_Customers3 = Me.Relations("fk_NERIS_core_mod_incident_Customers3")
        Me.relationfk_NERIS_dispatch_comments_Customers = Me.Relations("fk_NERIS_dispatch_comments_Customers")
        Me.relationfk_NERIS_dispatch_comments_Incidents = Me.Relations("fk_NERIS_dispatch_comments_Incidents")
        Me.relationfk_NERIS_dispatch_comments_Incidents1 = Me.Relations("fk_NERIS_dispatch_comments_Incidents1")
        Me.relationfk_NERIS_mod_civic_location_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_civic_location_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_fire_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_fire_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_hazard_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_hazard_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_location_use_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_location_use_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_medical_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_medical_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_emerging_hazard_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_risk_reduction_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_risk_reduction_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_unit_response_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_unit_response_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_tactic_timestamps_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_rescue_nonff_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_rescue_ff_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_rescue_ff_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_mod_parcel_NERIS_core_mod_incident5 = Me.Relations("fk_NERIS_mod_parcel_NERIS_core_mod_incident5")
        Me.relationfk_NERIS_dispatch_comments_Incidents2 = Me.Relations("fk_NERIS_dispatch_comments_Incidents2")
        Me.relationfk_NERIS_core_mod_incident_Customers4 = Me.Relations("fk_NERIS_core_mod_incident_Customers4")
        Me.relationfk_NERIS_dispatch_comments_Incidents3 = Me.Relations("fk_NERIS_dispatch_comments_Incidents3")
    End Sub
    
End Class
