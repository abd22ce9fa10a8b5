Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me._schemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        Me._schemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Customers")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            End If
            If (Not (ds.Tables("RegisteredComputers")) Is Nothing) Then
                MyBase.Tables.Add(New RegisteredComputersDataTable(ds.Tables("RegisteredComputers")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("Global_Messages")) Is Nothing) Then
                MyBase.Tables.Add(New Global_MessagesDataTable(ds.Tables("Global_Messages")))
            End If
            If (Not (ds.Tables("MaxLosapCredit")) Is Nothing) Then
                MyBase.Tables.Add(New MaxLosapCreditDataTable(ds.Tables("MaxLosapCredit")))
            End If
            If (Not (ds.Tables("StreetNameList")) Is Nothing) Then
                MyBase.Tables.Add(New StreetNameListDataTable(ds.Tables("StreetNameList")))
            End If
            If (Not (ds.Tables("City_ZipCodeList")) Is Nothing) Then
                MyBase.Tables.Add(New City_ZipCodeListDataTable(ds.Tables("City_ZipCodeList")))
            End If
            If (Not (ds.Tables("StationList")) Is Nothing) Then
                MyBase.Tables.Add(New StationListDataTable(ds.Tables("StationList")))
            End If
            If (Not (ds.Tables("TrainingList")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingListDataTable(ds.Tables("TrainingList")))
            End If
            If (Not (ds.Tables("InstructorList")) Is Nothing) Then
                MyBase.Tables.Add(New InstructorListDataTable(ds.Tables("InstructorList")))
            End If
            If (Not (ds.Tables("Journal")) Is Nothing) Then
                MyBase.Tables.Add(New JournalDataTable(ds.Tables("Journal")))
            End If
            If (Not (ds.Tables("JournalList")) Is Nothing) Then
                MyBase.Tables.Add(New JournalListDataTable(ds.Tables("JournalList")))
            End If
            If (Not (ds.Tables("Physicals")) Is Nothing) Then
                MyBase.Tables.Add(New PhysicalsDataTable(ds.Tables("Physicals")))
            End If
            If (Not (ds.Tables("HazMatLevelList")) Is Nothing) Then
                MyBase.Tables.Add(New HazMatLevelListDataTable(ds.Tables("HazMatLevelList")))
            End If
            If (Not (ds.Tables("RankList")) Is Nothing) Then
                MyBase.Tables.Add(New RankListDataTable(ds.Tables("RankList")))
            End If
            If (Not (ds.Tables("MaskFitTest")) Is Nothing) Then
                MyBase.Tables.Add(New MaskFitTestDataTable(ds.Tables("MaskFitTest")))
            End If
            If (Not (ds.Tables("SizeList")) Is Nothing) Then
                MyBase.Tables.Add(New SizeListDataTable(ds.Tables("SizeList")))
            End If
            If (Not (ds.Tables("ManufacturerList")) Is Nothing) Then
                MyBase.Tables.Add(New ManufacturerListDataTable(ds.Tables("ManufacturerList")))
            End If
            If (Not (ds.Tables("ModelList")) Is Nothing) Then
                MyBase.Tables.Add(New ModelListDataTable(ds.Tables("ModelList")))
            End If
            If (Not (ds.Tables("DeletedRecords")) Is Nothing) Then
                MyBase.Tables.Add(New DeletedRecordsDataTable(ds.Tables("DeletedRecords")))
            End If
            If (Not (ds.Tables("ApparatusList")) Is Nothing) Then
                MyBase.Tables.Add(New ApparatusListDataTable(ds.Tables("ApparatusList")))
            End If
            If (Not (ds.Tables("DrivingHours")) Is Nothing) Then
                MyBase.Tables.Add(New DrivingHoursDataTable(ds.Tables("DrivingHours")))
            End If
            If (Not (ds.Tables("Inventory")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryDataTable(ds.Tables("Inventory")))
            End If
            If (Not (ds.Tables("InventoryList")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryListDataTable(ds.Tables("InventoryList")))
            End If
            If (Not (ds.Tables("CompartmentList")) Is Nothing) Then
                MyBase.Tables.Add(New CompartmentListDataTable(ds.Tables("CompartmentList")))
            End If
            If (Not (ds.Tables("ApprovedByList")) Is Nothing) Then
                MyBase.Tables.Add(New ApprovedByListDataTable(ds.Tables("ApprovedByList")))
            End If
            If (Not (ds.Tables("MemberQualifications")) Is Nothing) Then
                MyBase.Tables.Add(New MemberQualificationsDataTable(ds.Tables("MemberQualifications")))
            End If
            If (Not (ds.Tables("QualifiedToOperateList")) Is Nothing) Then
                MyBase.Tables.Add(New QualifiedToOperateListDataTable(ds.Tables("QualifiedToOperateList")))
            End If
            If (Not (ds.Tables("EquipmentLocations")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentLocationsDataTable(ds.Tables("EquipmentLocations")))
            End If
            If (Not (ds.Tables("Contacts")) Is Nothing) Then
                MyBase.Tables.Add(New ContactsDataTable(ds.Tables("Contacts")))
            End If
            If (Not (ds.Tables("FuelUsage")) Is Nothing) Then
                MyBase.Tables.Add(New FuelUsageDataTable(ds.Tables("FuelUsage")))
            End If
            If (Not (ds.Tables("WaterUsage")) Is Nothing) Then
                MyBase.Tables.Add(New WaterUsageDataTable(ds.Tables("WaterUsage")))
            End If
            If (Not (ds.Tables("ApparatusMaint")) Is Nothing) Then
                MyBase.Tables.Add(New ApparatusMaintDataTable(ds.Tables("ApparatusMaint")))
            End If
            If (Not (ds.Tables("MaintenanceList")) Is Nothing) Then
                MyBase.Tables.Add(New MaintenanceListDataTable(ds.Tables("MaintenanceList")))
            End If
            If (Not (ds.Tables("WorkCompletedByList")) Is Nothing) Then
                MyBase.Tables.Add(New WorkCompletedByListDataTable(ds.Tables("WorkCompletedByList")))
            End If
            If (Not (ds.Tables("CommentsList")) Is Nothing) Then
                MyBase.Tables.Add(New CommentsListDataTable(ds.Tables("CommentsList")))
            End If
            If (Not (ds.Tables("OfficerCredit")) Is Nothing) Then
                MyBase.Tables.Add(New OfficerCreditDataTable(ds.Tables("OfficerCredit")))
            End If
            If (Not (ds.Tables("OfficerList")) Is Nothing) Then
                MyBase.Tables.Add(New OfficerListDataTable(ds.Tables("OfficerList")))
            End If
            If (Not (ds.Tables("ScbaPackInventory")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaPackInventoryDataTable(ds.Tables("ScbaPackInventory")))
            End If
            If (Not (ds.Tables("ScbaPackMaint")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaPackMaintDataTable(ds.Tables("ScbaPackMaint")))
            End If
            If (Not (ds.Tables("ScbaCylinderInventory")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaCylinderInventoryDataTable(ds.Tables("ScbaCylinderInventory")))
            End If
            If (Not (ds.Tables("ScbaMaskInventory")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaMaskInventoryDataTable(ds.Tables("ScbaMaskInventory")))
            End If
            If (Not (ds.Tables("ScbaCylinderMaint")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaCylinderMaintDataTable(ds.Tables("ScbaCylinderMaint")))
            End If
            If (Not (ds.Tables("ScbaMaskMaint")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaMaskMaintDataTable(ds.Tables("ScbaMaskMaint")))
            End If
            If (Not (ds.Tables("EventDescriptionList")) Is Nothing) Then
                MyBase.Tables.Add(New EventDescriptionListDataTable(ds.Tables("EventDescriptionList")))
            End If
            If (Not (ds.Tables("AttendanceLink")) Is Nothing) Then
                MyBase.Tables.Add(New AttendanceLinkDataTable(ds.Tables("AttendanceLink")))
            End If
            If (Not (ds.Tables("Education")) Is Nothing) Then
                MyBase.Tables.Add(New EducationDataTable(ds.Tables("Education")))
            End If
            If (Not (ds.Tables("EquipmentMaint")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentMaintDataTable(ds.Tables("EquipmentMaint")))
            End If
            If (Not (ds.Tables("EquipmentInventory")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentInventoryDataTable(ds.Tables("EquipmentInventory")))
            End If
            If (Not (ds.Tables("MemberInventory")) Is Nothing) Then
                MyBase.Tables.Add(New MemberInventoryDataTable(ds.Tables("MemberInventory")))
            End If
            If (Not (ds.Tables("InventoryMaint")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryMaintDataTable(ds.Tables("InventoryMaint")))
            End If
            If (Not (ds.Tables("IncidentDescriptionList")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentDescriptionListDataTable(ds.Tables("IncidentDescriptionList")))
            End If
            If (Not (ds.Tables("MutualAidList")) Is Nothing) Then
                MyBase.Tables.Add(New MutualAidListDataTable(ds.Tables("MutualAidList")))
            End If
            If (Not (ds.Tables("PossitionList")) Is Nothing) Then
                MyBase.Tables.Add(New PossitionListDataTable(ds.Tables("PossitionList")))
            End If
            If (Not (ds.Tables("IncidentAttendance")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentAttendanceDataTable(ds.Tables("IncidentAttendance")))
            End If
            If (Not (ds.Tables("CurrentAlerts")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentAlertsDataTable(ds.Tables("CurrentAlerts")))
            End If
            If (Not (ds.Tables("Incidents")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentsDataTable(ds.Tables("Incidents")))
            End If
            If (Not (ds.Tables("CivillianFireCasualty")) Is Nothing) Then
                MyBase.Tables.Add(New CivillianFireCasualtyDataTable(ds.Tables("CivillianFireCasualty")))
            End If
            If (Not (ds.Tables("FireServiceCasualty")) Is Nothing) Then
                MyBase.Tables.Add(New FireServiceCasualtyDataTable(ds.Tables("FireServiceCasualty")))
            End If
            If (Not (ds.Tables("MemberInformation")) Is Nothing) Then
                MyBase.Tables.Add(New MemberInformationDataTable(ds.Tables("MemberInformation")))
            End If
            If (Not (ds.Tables("InventoryByItemReport")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryByItemReportDataTable(ds.Tables("InventoryByItemReport")))
            End If
            If (Not (ds.Tables("InventoryByLocation")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryByLocationDataTable(ds.Tables("InventoryByLocation")))
            End If
            If (Not (ds.Tables("QualifiedToOperateReport")) Is Nothing) Then
                MyBase.Tables.Add(New QualifiedToOperateReportDataTable(ds.Tables("QualifiedToOperateReport")))
            End If
            If (Not (ds.Tables("ScbaPackMaintReport")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaPackMaintReportDataTable(ds.Tables("ScbaPackMaintReport")))
            End If
            If (Not (ds.Tables("ScbaCylinderMaintReport")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaCylinderMaintReportDataTable(ds.Tables("ScbaCylinderMaintReport")))
            End If
            If (Not (ds.Tables("ScbaMaskMaintReport")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaMaskMaintReportDataTable(ds.Tables("ScbaMaskMaintReport")))
            End If
            If (Not (ds.Tables("FireStation")) Is Nothing) Then
                MyBase.Tables.Add(New FireStationDataTable(ds.Tables("FireStation")))
            End If
            If (Not (ds.Tables("EventAttendanceByMemberReport")) Is Nothing) Then
                MyBase.Tables.Add(New EventAttendanceByMemberReportDataTable(ds.Tables("EventAttendanceByMemberReport")))
            End If
            If (Not (ds.Tables("Attendance")) Is Nothing) Then
                MyBase.Tables.Add(New AttendanceDataTable(ds.Tables("Attendance")))
            End If
            If (Not (ds.Tables("EventAttendanceReport")) Is Nothing) Then
                MyBase.Tables.Add(New EventAttendanceReportDataTable(ds.Tables("EventAttendanceReport")))
            End If
            If (Not (ds.Tables("IncidentAttendanceReport")) Is Nothing) Then
                MyBase.Tables.Add(New IncidentAttendanceReportDataTable(ds.Tables("IncidentAttendanceReport")))
            End If
            If (Not (ds.Tables("ApparatusUseageReport")) Is Nothing) Then
                MyBase.Tables.Add(New ApparatusUseageReportDataTable(ds.Tables("ApparatusUseageReport")))
            End If
            If (Not (ds.Tables("ApparatusMaintenanceReport")) Is Nothing) Then
                MyBase.Tables.Add(New ApparatusMaintenanceReportDataTable(ds.Tables("ApparatusMaintenanceReport")))
            End If
            If (Not (ds.Tables("OshaReport")) Is Nothing) Then
                MyBase.Tables.Add(New OshaReportDataTable(ds.Tables("OshaReport")))
            End If
            If (Not (ds.Tables("MemberPointsReport")) Is Nothing) Then
                MyBase.Tables.Add(New MemberPointsReportDataTable(ds.Tables("MemberPointsReport")))
            End If
            If (Not (ds.Tables("LosapReportCapped")) Is Nothing) Then
                MyBase.Tables.Add(New LosapReportCappedDataTable(ds.Tables("LosapReportCapped")))
            End If
            If (Not (ds.Tables("MutualAidGivenReport")) Is Nothing) Then
                MyBase.Tables.Add(New MutualAidGivenReportDataTable(ds.Tables("MutualAidGivenReport")))
            End If
            If (Not (ds.Tables("EquipmentMaintenanceReport")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentMaintenanceReportDataTable(ds.Tables("EquipmentMaintenanceReport")))
            End If
            If (Not (ds.Tables("Apparatus")) Is Nothing) Then
                MyBase.Tables.Add(New ApparatusDataTable(ds.Tables("Apparatus")))
            End If
            If (Not (ds.Tables("SupplementalLocationList")) Is Nothing) Then
                MyBase.Tables.Add(New SupplementalLocationListDataTable(ds.Tables("SupplementalLocationList")))
            End If
            If (Not (ds.Tables("PhysicianList")) Is Nothing) Then
                MyBase.Tables.Add(New PhysicianListDataTable(ds.Tables("PhysicianList")))
            End If
            If (Not (ds.Tables("ScannedInventory")) Is Nothing) Then
                MyBase.Tables.Add(New ScannedInventoryDataTable(ds.Tables("ScannedInventory")))
            End If
            If (Not (ds.Tables("CompletedEducationReport")) Is Nothing) Then
                MyBase.Tables.Add(New CompletedEducationReportDataTable(ds.Tables("CompletedEducationReport")))
            End If
            If (Not (ds.Tables("ScbaBatteryInventory")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaBatteryInventoryDataTable(ds.Tables("ScbaBatteryInventory")))
            End If
            If (Not (ds.Tables("ScbaBatteryMaint")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaBatteryMaintDataTable(ds.Tables("ScbaBatteryMaint")))
            End If
            If (Not (ds.Tables("ScbaBatteryMaintReport")) Is Nothing) Then
                MyBase.Tables.Add(New ScbaBatteryMaintReportDataTable(ds.Tables("ScbaBatteryMaintReport")))
            End If
            If (Not (ds.Tables("CivillianFireCasualtyReport")) Is Nothing) Then
                MyBase.Tables.Add(New CivillianFireCasualtyReportDataTable(ds.Tables("CivillianFireCasualtyReport")))
            End If
            If (Not (ds.Tables("FireServiceCasualtyReport")) Is Nothing) Then
                MyBase.Tables.Add(New FireServiceCasualtyReportDataTable(ds.Tables("FireServiceCasualtyReport")))
            End If
            If (Not (ds.Tables("Training")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingDataTable(ds.Tables("Training")))
            End If
            If (Not (ds.Tables("NERIS_station")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_stationDataTable(ds.Tables("NERIS_station")))
            End If
            If (Not (ds.Tables("NERIS_rel_dept_fd_serv")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_rel_dept_fd_servDataTable(ds.Tables("NERIS_rel_dept_fd_serv")))
            End If
            If (Not (ds.Tables("NERIS_rel_dept_ems_serv")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_rel_dept_ems_servDataTable(ds.Tables("NERIS_rel_dept_ems_serv")))
            End If
            If (Not (ds.Tables("NERIS_rev_dept_invest_serv")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_rev_dept_invest_servDataTable(ds.Tables("NERIS_rev_dept_invest_serv")))
            End If
            If (Not (ds.Tables("NERIS_Unit")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_UnitDataTable(ds.Tables("NERIS_Unit")))
            End If
            If (Not (ds.Tables("NERIS_TypeList")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_TypeListDataTable(ds.Tables("NERIS_TypeList")))
            End If
            If (Not (ds.Tables("CompletedChecklistReport")) Is Nothing) Then
                MyBase.Tables.Add(New CompletedChecklistReportDataTable(ds.Tables("CompletedChecklistReport")))
            End If
            If (Not (ds.Tables("DeficientChecklistReport")) Is Nothing) Then
                MyBase.Tables.Add(New DeficientChecklistReportDataTable(ds.Tables("DeficientChecklistReport")))
            End If
            If (Not (ds.Tables("EquipmentInspectionList")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentInspectionListDataTable(ds.Tables("EquipmentInspectionList")))
            End If
            If (Not (ds.Tables("EquipmentInspectionTemplateList")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentInspectionTemplateListDataTable(ds.Tables("EquipmentInspectionTemplateList")))
            End If
            If (Not (ds.Tables("EquipmentInspections")) Is Nothing) Then
                MyBase.Tables.Add(New EquipmentInspectionsDataTable(ds.Tables("EquipmentInspections")))
            End If
            If (Not (ds.Tables("CompletedEquipmentCkecklistReport")) Is Nothing) Then
                MyBase.Tables.Add(New CompletedEquipmentCkecklistReportDataTable(ds.Tables("CompletedEquipmentCkecklistReport")))
            End If
            If (Not (ds.Tables("DeficientEquipmentChecklistReport")) Is Nothing) Then
                MyBase.Tables.Add(New DeficientEquipmentChecklistReportDataTable(ds.Tables("DeficientEquipmentChecklistReport")))
            End If
            If (Not (ds.Tables("NERIS_core_mod_incident")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_core_mod_incidentDataTable(ds.Tables("NERIS_core_mod_incident")))
            End If
            If (Not (ds.Tables("NERIS_mod_civic_location")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_civic_locationDataTable(ds.Tables("NERIS_mod_civic_location")))
            End If
            If (Not (ds.Tables("NERIS_mod_fire")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_fireDataTable(ds.Tables("NERIS_mod_fire")))
            End If
            If (Not (ds.Tables("NERIS_mod_hazard")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_hazardDataTable(ds.Tables("NERIS_mod_hazard")))
            End If
            If (Not (ds.Tables("NERIS_mod_location_use")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_location_useDataTable(ds.Tables("NERIS_mod_location_use")))
            End If
            If (Not (ds.Tables("NERIS_mod_medical")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_medicalDataTable(ds.Tables("NERIS_mod_medical")))
            End If
            If (Not (ds.Tables("NERIS_mod_emerging_hazard")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_emerging_hazardDataTable(ds.Tables("NERIS_mod_emerging_hazard")))
            End If
            If (Not (ds.Tables("NERIS_mod_risk_reduction")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_risk_reductionDataTable(ds.Tables("NERIS_mod_risk_reduction")))
            End If
            If (Not (ds.Tables("NERIS_mod_unit_response")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_unit_responseDataTable(ds.Tables("NERIS_mod_unit_response")))
            End If
            If (Not (ds.Tables("NERIS_mod_tactic_timestamps")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_tactic_timestampsDataTable(ds.Tables("NERIS_mod_tactic_timestamps")))
            End If
            If (Not (ds.Tables("NERIS_mod_rescue_nonff")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_rescue_nonffDataTable(ds.Tables("NERIS_mod_rescue_nonff")))
            End If
            If (Not (ds.Tables("NERIS_mod_rescue_ff")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_rescue_ffDataTable(ds.Tables("NERIS_mod_rescue_ff")))
            End If
            If (Not (ds.Tables("NERIS_mod_parcel")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_mod_parcelDataTable(ds.Tables("NERIS_mod_parcel")))
            End If
            If (Not (ds.Tables("NERIS_core_mod_entity_fd")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_core_mod_entity_fdDataTable(ds.Tables("NERIS_core_mod_entity_fd")))
            End If
            If (Not (ds.Tables("NERIS_Incident_Reports")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_Incident_ReportsDataTable(ds.Tables("NERIS_Incident_Reports")))
            End If
            If (Not (ds.Tables("POVusageReport")) Is Nothing) Then
                MyBase.Tables.Add(New POVusageReportDataTable(ds.Tables("POVusageReport")))
            End If
            If (Not (ds.Tables("EnouteTimesReport")) Is Nothing) Then
                MyBase.Tables.Add(New EnouteTimesReportDataTable(ds.Tables("EnouteTimesReport")))
            End If
            If (Not (ds.Tables("NoResponceReport")) Is Nothing) Then
                MyBase.Tables.Add(New NoResponceReportDataTable(ds.Tables("NoResponceReport")))
            End If
            If (Not (ds.Tables("Vehicle_Operation_Report")) Is Nothing) Then
                MyBase.Tables.Add(New Vehicle_Operation_ReportDataTable(ds.Tables("Vehicle_Operation_Report")))
            End If
            If (Not (ds.Tables("NERIS_Printable_Incident_Report")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_Printable_Incident_ReportDataTable(ds.Tables("NERIS_Printable_Incident_Report")))
            End If
            If (Not (ds.Tables("NERIS_dispatch_comments")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_dispatch_commentsDataTable(ds.Tables("NERIS_dispatch_comments")))
            End If
            If (Not (ds.Tables("NERIS_CloseReport")) Is Nothing) Then
                MyBase.Tables.Add(New NERIS_CloseReportDataTable(ds.Tables("NERIS_CloseReport")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me.tableCustomers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RegisteredComputers() As RegisteredComputersDataTable
        Get
            Return Me.tableRegisteredComputers
        End Get
    End Property
    
End Class
