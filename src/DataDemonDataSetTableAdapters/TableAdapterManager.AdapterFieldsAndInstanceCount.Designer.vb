Option Strict Off
Option Explicit On

Namespace DataDemonDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _registeredComputersTableAdapter As RegisteredComputersTableAdapter
        
        Private _usersTableAdapter As UsersTableAdapter
        
        Private _global_MessagesTableAdapter As Global_MessagesTableAdapter
        
        Private _maxLosapCreditTableAdapter As MaxLosapCreditTableAdapter
        
        Private _streetNameListTableAdapter As StreetNameListTableAdapter
        
        Private _city_ZipCodeListTableAdapter As City_ZipCodeListTableAdapter
        
        Private _stationListTableAdapter As StationListTableAdapter
        
        Private _trainingListTableAdapter As TrainingListTableAdapter
        
        Private _instructorListTableAdapter As InstructorListTableAdapter
        
        Private _journalTableAdapter As JournalTableAdapter
        
        Private _journalListTableAdapter As JournalListTableAdapter
        
        Private _physicalsTableAdapter As PhysicalsTableAdapter
        
        Private _hazMatLevelListTableAdapter As HazMatLevelListTableAdapter
        
        Private _rankListTableAdapter As RankListTableAdapter
        
        Private _maskFitTestTableAdapter As MaskFitTestTableAdapter
        
        Private _sizeListTableAdapter As SizeListTableAdapter
        
        Private _manufacturerListTableAdapter As ManufacturerListTableAdapter
        
        Private _modelListTableAdapter As ModelListTableAdapter
        
        Private _deletedRecordsTableAdapter As DeletedRecordsTableAdapter
        
        Private _apparatusListTableAdapter As ApparatusListTableAdapter
        
        Private _drivingHoursTableAdapter As DrivingHoursTableAdapter
        
        Private _inventoryTableAdapter As InventoryTableAdapter
        
        Private _inventoryListTableAdapter As InventoryListTableAdapter
        
        Private _compartmentListTableAdapter As CompartmentListTableAdapter
        
        Private _approvedByListTableAdapter As ApprovedByListTableAdapter
        
        Private _memberQualificationsTableAdapter As MemberQualificationsTableAdapter
        
        Private _qualifiedToOperateListTableAdapter As QualifiedToOperateListTableAdapter
        
        Private _equipmentLocationsTableAdapter As EquipmentLocationsTableAdapter
        
        Private _contactsTableAdapter As ContactsTableAdapter
        
        Private _fuelUsageTableAdapter As FuelUsageTableAdapter
        
        Private _waterUsageTableAdapter As WaterUsageTableAdapter
        
        Private _apparatusMaintTableAdapter As ApparatusMaintTableAdapter
        
        Private _maintenanceListTableAdapter As MaintenanceListTableAdapter
        
        Private _workCompletedByListTableAdapter As WorkCompletedByListTableAdapter
        
        Private _commentsListTableAdapter As CommentsListTableAdapter
        
        Private _officerListTableAdapter As OfficerListTableAdapter
        
        Private _scbaPackInventoryTableAdapter As ScbaPackInventoryTableAdapter
        
        Private _scbaPackMaintTableAdapter As ScbaPackMaintTableAdapter
        
        Private _scbaCylinderInventoryTableAdapter As ScbaCylinderInventoryTableAdapter
        
        Private _scbaMaskInventoryTableAdapter As ScbaMaskInventoryTableAdapter
        
        Private _scbaCylinderMaintTableAdapter As ScbaCylinderMaintTableAdapter
        
        Private _scbaMaskMaintTableAdapter As ScbaMaskMaintTableAdapter
        
        Private _eventDescriptionListTableAdapter As EventDescriptionListTableAdapter
        
        Private _equipmentMaintTableAdapter As EquipmentMaintTableAdapter
        
        Private _incidentDescriptionListTableAdapter As IncidentDescriptionListTableAdapter
        
        Private _mutualAidListTableAdapter As MutualAidListTableAdapter
        
        Private _possitionListTableAdapter As PossitionListTableAdapter
        
        Private _currentAlertsTableAdapter As CurrentAlertsTableAdapter
        
        Private _incidentsTableAdapter As IncidentsTableAdapter
        
        Private _civillianFireCasualtyTableAdapter As CivillianFireCasualtyTableAdapter
        
        Private _fireServiceCasualtyTableAdapter As FireServiceCasualtyTableAdapter
        
        Private _memberInformationTableAdapter As MemberInformationTableAdapter
        
        Private _fireStationTableAdapter As FireStationTableAdapter
        
        Private _attendanceTableAdapter As AttendanceTableAdapter
        
        Private _memberPointsReportTableAdapter As MemberPointsReportTableAdapter
        
        Private _losapReportCappedTableAdapter As LosapReportCappedTableAdapter
        
        Private _apparatusTableAdapter As ApparatusTableAdapter
        
        Private _supplementalLocationListTableAdapter As SupplementalLocationListTableAdapter
        
        Private _physicianListTableAdapter As PhysicianListTableAdapter
        
        Private _scannedInventoryTableAdapter As ScannedInventoryTableAdapter
        
        Private _scbaBatteryInventoryTableAdapter As ScbaBatteryInventoryTableAdapter
        
        Private _scbaBatteryMaintTableAdapter As ScbaBatteryMaintTableAdapter
        
        Private _trainingTableAdapter As TrainingTableAdapter
        
        Private _nERIS_stationTableAdapter As NERIS_stationTableAdapter
        
        Private _nERIS_rel_dept_fd_servTableAdapter As NERIS_rel_dept_fd_servTableAdapter
        
        Private _nERIS_rel_dept_ems_servTableAdapter As NERIS_rel_dept_ems_servTableAdapter
        
        Private _nERIS_rev_dept_invest_servTableAdapter As NERIS_rev_dept_invest_servTableAdapter
        
        Private _nERIS_UnitTableAdapter As NERIS_UnitTableAdapter
        
        Private _nERIS_TypeListTableAdapter As NERIS_TypeListTableAdapter
        
        Private _completedChecklistReportTableAdapter As CompletedChecklistReportTableAdapter
        
        Private _equipmentInspectionListTableAdapter As EquipmentInspectionListTableAdapter
        
        Private _equipmentInspectionTemplateListTableAdapter As EquipmentInspectionTemplateListTableAdapter
        
        Private _equipmentInspectionsTableAdapter As EquipmentInspectionsTableAdapter
        
        Private _completedEquipmentCkecklistReportTableAdapter As CompletedEquipmentCkecklistReportTableAdapter
        
        Private _deficientEquipmentChecklistReportTableAdapter As DeficientEquipmentChecklistReportTableAdapter
        
        Private _nERIS_core_mod_incidentTableAdapter As NERIS_core_mod_incidentTableAdapter
        
        Private _nERIS_mod_civic_locationTableAdapter As NERIS_mod_civic_locationTableAdapter
        
        Private _nERIS_mod_fireTableAdapter As NERIS_mod_fireTableAdapter
        
        Private _nERIS_mod_hazardTableAdapter As NERIS_mod_hazardTableAdapter
        
        Private _nERIS_mod_location_useTableAdapter As NERIS_mod_location_useTableAdapter
        
        Private _nERIS_mod_medicalTableAdapter As NERIS_mod_medicalTableAdapter
        
        Private _nERIS_mod_emerging_hazardTableAdapter As NERIS_mod_emerging_hazardTableAdapter
        
        Private _nERIS_mod_risk_reductionTableAdapter As NERIS_mod_risk_reductionTableAdapter
        
        Private _nERIS_mod_unit_responseTableAdapter As NERIS_mod_unit_responseTableAdapter
        
        Private _nERIS_mod_tactic_timestampsTableAdapter As NERIS_mod_tactic_timestampsTableAdapter
        
        Private _nERIS_mod_rescue_nonffTableAdapter As NERIS_mod_rescue_nonffTableAdapter
        
        Private _nERIS_mod_rescue_ffTableAdapter As NERIS_mod_rescue_ffTableAdapter
        
        Private _nERIS_mod_parcelTableAdapter As NERIS_mod_parcelTableAdapter
        
        Private _nERIS_core_mod_entity_fdTableAdapter As NERIS_core_mod_entity_fdTableAdapter
        
        Private _nERIS_dispatch_commentsTableAdapter As NERIS_dispatch_commentsTableAdapter
        
        Private _nERIS_CloseReportTableAdapter As NERIS_CloseReportTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._registeredComputersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._global_MessagesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._maxLosapCreditTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._streetNameListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._city_ZipCodeListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stationListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._instructorListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._journalTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._journalListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._physicalsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._hazMatLevelListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rankListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._maskFitTestTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sizeListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._manufacturerListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._modelListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._deletedRecordsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._apparatusListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._drivingHoursTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._inventoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._inventoryListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._compartmentListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._approvedByListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._memberQualificationsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._qualifiedToOperateListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentLocationsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._contactsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fuelUsageTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._waterUsageTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._apparatusMaintTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._maintenanceListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._workCompletedByListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._commentsListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._officerListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._scbaPackInventoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._scbaPackMaintTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._scbaCylinderInventoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._scbaMaskInventoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._scbaCylinderMaintTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._scbaMaskMaintTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eventDescriptionListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentMaintTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._incidentDescriptionListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mutualAidListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._possitionListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._currentAlertsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._incidentsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._civillianFireCasualtyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fireServiceCasualtyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._memberInformationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fireStationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._attendanceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._memberPointsReportTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._losapReportCappedTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._apparatusTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._supplementalLocationListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._physicianListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._scannedInventoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._scbaBatteryInventoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._scbaBatteryMaintTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._trainingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_stationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_rel_dept_fd_servTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_rel_dept_ems_servTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_rev_dept_invest_servTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_UnitTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_TypeListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._completedChecklistReportTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentInspectionListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentInspectionTemplateListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._equipmentInspectionsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._completedEquipmentCkecklistReportTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._deficientEquipmentChecklistReportTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_core_mod_incidentTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_civic_locationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_fireTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_hazardTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_location_useTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_medicalTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_emerging_hazardTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_risk_reductionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_unit_responseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_tactic_timestampsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_rescue_nonffTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_rescue_ffTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_mod_parcelTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_core_mod_entity_fdTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_dispatch_commentsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nERIS_CloseReportTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
