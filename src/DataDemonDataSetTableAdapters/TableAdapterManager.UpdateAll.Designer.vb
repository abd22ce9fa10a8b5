Option Strict Off
Option Explicit On

Namespace DataDemonDataSetTableAdapters

    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overridable Function UpdateAll(ByVal dataSet As DataDemonDataSet) As Integer
            '  The Typed DataSet has a bug...So I've repaired it here.

            Dim deletedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim addedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)

            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)

            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges() = False) Then
                Return 0
            End If
            If (Not (Me._registeredComputersTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._registeredComputersTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._usersTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._usersTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._global_MessagesTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._global_MessagesTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._maxLosapCreditTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._maxLosapCreditTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._streetNameListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._streetNameListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._city_ZipCodeListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._city_ZipCodeListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._stationListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._stationListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._trainingListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._trainingListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._instructorListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._instructorListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._journalTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._journalTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._journalListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._journalListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._physicalsTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._physicalsTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._hazMatLevelListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._hazMatLevelListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._rankListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._rankListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._maskFitTestTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._maskFitTestTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._sizeListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._sizeListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._manufacturerListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._manufacturerListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._modelListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._modelListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._deletedRecordsTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._deletedRecordsTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._apparatusListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._apparatusListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._drivingHoursTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._drivingHoursTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._inventoryTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._inventoryTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._inventoryListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._inventoryListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._compartmentListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._compartmentListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._approvedByListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._approvedByListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._memberQualificationsTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._memberQualificationsTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._qualifiedToOperateListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._qualifiedToOperateListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._equipmentLocationsTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._equipmentLocationsTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._contactsTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._contactsTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._fuelUsageTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._fuelUsageTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._waterUsageTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._waterUsageTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._apparatusMaintTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._apparatusMaintTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._maintenanceListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._maintenanceListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._workCompletedByListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._workCompletedByListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._commentsListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._commentsListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._officerListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._officerListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._scbaPackInventoryTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._scbaPackInventoryTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._scbaPackMaintTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._scbaPackMaintTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._scbaCylinderInventoryTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._scbaCylinderInventoryTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._scbaMaskInventoryTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._scbaMaskInventoryTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._scbaCylinderMaintTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._scbaCylinderMaintTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._scbaMaskMaintTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._scbaMaskMaintTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._eventDescriptionListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._eventDescriptionListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._equipmentMaintTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._equipmentMaintTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._incidentDescriptionListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._incidentDescriptionListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._mutualAidListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._mutualAidListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._possitionListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._possitionListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._currentAlertsTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._currentAlertsTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._incidentsTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._incidentsTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._civillianFireCasualtyTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._civillianFireCasualtyTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._fireServiceCasualtyTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._fireServiceCasualtyTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._memberInformationTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._memberInformationTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._fireStationTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._fireStationTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._attendanceTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._attendanceTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._memberPointsReportTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._memberPointsReportTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._losapReportCappedTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._losapReportCappedTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._apparatusTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._apparatusTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._supplementalLocationListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._supplementalLocationListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._physicianListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._physicianListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._scannedInventoryTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._scannedInventoryTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._scbaBatteryInventoryTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._scbaBatteryInventoryTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._scbaBatteryMaintTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._scbaBatteryMaintTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._trainingTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._trainingTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_stationTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_stationTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_rel_dept_fd_servTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_rel_dept_fd_servTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_rel_dept_ems_servTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_rel_dept_ems_servTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_rev_dept_invest_servTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_rev_dept_invest_servTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_UnitTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_UnitTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_TypeListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_TypeListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._completedChecklistReportTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._completedChecklistReportTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._equipmentInspectionListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._equipmentInspectionListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._equipmentInspectionTemplateListTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._equipmentInspectionTemplateListTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._equipmentInspectionsTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._equipmentInspectionsTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._completedEquipmentCkecklistReportTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._completedEquipmentCkecklistReportTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._deficientEquipmentChecklistReportTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._deficientEquipmentChecklistReportTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_core_mod_incidentTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_core_mod_incidentTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_civic_locationTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_civic_locationTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_fireTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_fireTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_hazardTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_hazardTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_location_useTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_location_useTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_medicalTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_medicalTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_emerging_hazardTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_emerging_hazardTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_risk_reductionTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_risk_reductionTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_unit_responseTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_unit_responseTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_tactic_timestampsTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_tactic_timestampsTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_rescue_nonffTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_rescue_nonffTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_rescue_ffTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_rescue_ffTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_mod_parcelTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_mod_parcelTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_core_mod_entity_fdTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_core_mod_entity_fdTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_dispatch_commentsTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_dispatch_commentsTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            If (Not (Me._nERIS_CloseReportTableAdapter) Is Nothing) Then
                If (MatchTableAdapterConnection(Me._nERIS_CloseReportTableAdapter.Connection) = False) Then
                    Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _
                            "tring.")
                End If
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = False
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken) _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close()
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open()
                workConnOpened = True
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction()
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transactio"& _
                        "ns or the current state is not allowing the transaction to begin.")
            End If
            ' Always clear the lists, to prevent duplicate entries from multiple calls
            ' to UpdateAll in environments without a persistent Table Adapter Manager instance

            deletedRows = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            addedRows = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()

            adaptersWithAcceptChangesDuringUpdate = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()

            revertConnections = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try
                '---- Prepare for update -----------
                If (Not (Me._registeredComputersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._registeredComputersTableAdapter, Me._registeredComputersTableAdapter.Connection)
                    Me._registeredComputersTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._registeredComputersTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._registeredComputersTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._registeredComputersTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._registeredComputersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._usersTableAdapter, Me._usersTableAdapter.Connection)
                    Me._usersTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._usersTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._usersTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._usersTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._usersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._global_MessagesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._global_MessagesTableAdapter, Me._global_MessagesTableAdapter.Connection)
                    Me._global_MessagesTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._global_MessagesTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._global_MessagesTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._global_MessagesTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._global_MessagesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._maxLosapCreditTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._maxLosapCreditTableAdapter, Me._maxLosapCreditTableAdapter.Connection)
                    Me._maxLosapCreditTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._maxLosapCreditTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._maxLosapCreditTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._maxLosapCreditTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._maxLosapCreditTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._streetNameListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._streetNameListTableAdapter, Me._streetNameListTableAdapter.Connection)
                    Me._streetNameListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._streetNameListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._streetNameListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._streetNameListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._streetNameListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._city_ZipCodeListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._city_ZipCodeListTableAdapter, Me._city_ZipCodeListTableAdapter.Connection)
                    Me._city_ZipCodeListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._city_ZipCodeListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._city_ZipCodeListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._city_ZipCodeListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._city_ZipCodeListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stationListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stationListTableAdapter, Me._stationListTableAdapter.Connection)
                    Me._stationListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._stationListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._stationListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._stationListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stationListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingListTableAdapter, Me._trainingListTableAdapter.Connection)
                    Me._trainingListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._trainingListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._trainingListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._trainingListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._instructorListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._instructorListTableAdapter, Me._instructorListTableAdapter.Connection)
                    Me._instructorListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._instructorListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._instructorListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._instructorListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._instructorListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._journalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._journalTableAdapter, Me._journalTableAdapter.Connection)
                    Me._journalTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._journalTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._journalTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._journalTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._journalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._journalListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._journalListTableAdapter, Me._journalListTableAdapter.Connection)
                    Me._journalListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._journalListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._journalListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._journalListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._journalListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._physicalsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._physicalsTableAdapter, Me._physicalsTableAdapter.Connection)
                    Me._physicalsTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._physicalsTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._physicalsTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._physicalsTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._physicalsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._hazMatLevelListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hazMatLevelListTableAdapter, Me._hazMatLevelListTableAdapter.Connection)
                    Me._hazMatLevelListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._hazMatLevelListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._hazMatLevelListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._hazMatLevelListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hazMatLevelListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._rankListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._rankListTableAdapter, Me._rankListTableAdapter.Connection)
                    Me._rankListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._rankListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._rankListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._rankListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._rankListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._maskFitTestTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._maskFitTestTableAdapter, Me._maskFitTestTableAdapter.Connection)
                    Me._maskFitTestTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._maskFitTestTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._maskFitTestTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._maskFitTestTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._maskFitTestTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sizeListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sizeListTableAdapter, Me._sizeListTableAdapter.Connection)
                    Me._sizeListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._sizeListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._sizeListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._sizeListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sizeListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._manufacturerListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._manufacturerListTableAdapter, Me._manufacturerListTableAdapter.Connection)
                    Me._manufacturerListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._manufacturerListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._manufacturerListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._manufacturerListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._manufacturerListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._modelListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._modelListTableAdapter, Me._modelListTableAdapter.Connection)
                    Me._modelListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._modelListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._modelListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._modelListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._modelListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._deletedRecordsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._deletedRecordsTableAdapter, Me._deletedRecordsTableAdapter.Connection)
                    Me._deletedRecordsTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._deletedRecordsTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._deletedRecordsTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._deletedRecordsTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._deletedRecordsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._apparatusListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._apparatusListTableAdapter, Me._apparatusListTableAdapter.Connection)
                    Me._apparatusListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._apparatusListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._apparatusListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._apparatusListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._apparatusListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._drivingHoursTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._drivingHoursTableAdapter, Me._drivingHoursTableAdapter.Connection)
                    Me._drivingHoursTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._drivingHoursTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._drivingHoursTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._drivingHoursTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._drivingHoursTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._inventoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._inventoryTableAdapter, Me._inventoryTableAdapter.Connection)
                    Me._inventoryTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._inventoryTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._inventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._inventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._inventoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._inventoryListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._inventoryListTableAdapter, Me._inventoryListTableAdapter.Connection)
                    Me._inventoryListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._inventoryListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._inventoryListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._inventoryListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._inventoryListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._compartmentListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._compartmentListTableAdapter, Me._compartmentListTableAdapter.Connection)
                    Me._compartmentListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._compartmentListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._compartmentListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._compartmentListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._compartmentListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._approvedByListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._approvedByListTableAdapter, Me._approvedByListTableAdapter.Connection)
                    Me._approvedByListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._approvedByListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._approvedByListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._approvedByListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._approvedByListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._memberQualificationsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._memberQualificationsTableAdapter, Me._memberQualificationsTableAdapter.Connection)
                    Me._memberQualificationsTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._memberQualificationsTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._memberQualificationsTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._memberQualificationsTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._memberQualificationsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._qualifiedToOperateListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._qualifiedToOperateListTableAdapter, Me._qualifiedToOperateListTableAdapter.Connection)
                    Me._qualifiedToOperateListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._qualifiedToOperateListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._qualifiedToOperateListTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._qualifiedToOperateListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._qualifiedToOperateListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentLocationsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentLocationsTableAdapter, Me._equipmentLocationsTableAdapter.Connection)
                    Me._equipmentLocationsTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._equipmentLocationsTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._equipmentLocationsTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._equipmentLocationsTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentLocationsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._contactsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._contactsTableAdapter, Me._contactsTableAdapter.Connection)
                    Me._contactsTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._contactsTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._contactsTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._contactsTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._contactsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fuelUsageTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fuelUsageTableAdapter, Me._fuelUsageTableAdapter.Connection)
                    Me._fuelUsageTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._fuelUsageTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._fuelUsageTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._fuelUsageTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fuelUsageTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._waterUsageTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._waterUsageTableAdapter, Me._waterUsageTableAdapter.Connection)
                    Me._waterUsageTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._waterUsageTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._waterUsageTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._waterUsageTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._waterUsageTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._apparatusMaintTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._apparatusMaintTableAdapter, Me._apparatusMaintTableAdapter.Connection)
                    Me._apparatusMaintTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._apparatusMaintTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._apparatusMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._apparatusMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._apparatusMaintTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._maintenanceListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._maintenanceListTableAdapter, Me._maintenanceListTableAdapter.Connection)
                    Me._maintenanceListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._maintenanceListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._maintenanceListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._maintenanceListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._maintenanceListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._workCompletedByListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._workCompletedByListTableAdapter, Me._workCompletedByListTableAdapter.Connection)
                    Me._workCompletedByListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._workCompletedByListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._workCompletedByListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._workCompletedByListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._workCompletedByListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._commentsListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._commentsListTableAdapter, Me._commentsListTableAdapter.Connection)
                    Me._commentsListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._commentsListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._commentsListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._commentsListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._commentsListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._officerListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._officerListTableAdapter, Me._officerListTableAdapter.Connection)
                    Me._officerListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._officerListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._officerListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._officerListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._officerListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._scbaPackInventoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._scbaPackInventoryTableAdapter, Me._scbaPackInventoryTableAdapter.Connection)
                    Me._scbaPackInventoryTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaPackInventoryTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._scbaPackInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._scbaPackInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._scbaPackInventoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._scbaPackMaintTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._scbaPackMaintTableAdapter, Me._scbaPackMaintTableAdapter.Connection)
                    Me._scbaPackMaintTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaPackMaintTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._scbaPackMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._scbaPackMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._scbaPackMaintTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._scbaCylinderInventoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._scbaCylinderInventoryTableAdapter, Me._scbaCylinderInventoryTableAdapter.Connection)
                    Me._scbaCylinderInventoryTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaCylinderInventoryTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._scbaCylinderInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._scbaCylinderInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._scbaCylinderInventoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._scbaMaskInventoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._scbaMaskInventoryTableAdapter, Me._scbaMaskInventoryTableAdapter.Connection)
                    Me._scbaMaskInventoryTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaMaskInventoryTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._scbaMaskInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._scbaMaskInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._scbaMaskInventoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._scbaCylinderMaintTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._scbaCylinderMaintTableAdapter, Me._scbaCylinderMaintTableAdapter.Connection)
                    Me._scbaCylinderMaintTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaCylinderMaintTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._scbaCylinderMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._scbaCylinderMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._scbaCylinderMaintTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._scbaMaskMaintTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._scbaMaskMaintTableAdapter, Me._scbaMaskMaintTableAdapter.Connection)
                    Me._scbaMaskMaintTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaMaskMaintTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._scbaMaskMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._scbaMaskMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._scbaMaskMaintTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eventDescriptionListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eventDescriptionListTableAdapter, Me._eventDescriptionListTableAdapter.Connection)
                    Me._eventDescriptionListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._eventDescriptionListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._eventDescriptionListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._eventDescriptionListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eventDescriptionListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentMaintTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentMaintTableAdapter, Me._equipmentMaintTableAdapter.Connection)
                    Me._equipmentMaintTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._equipmentMaintTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._equipmentMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._equipmentMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentMaintTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._incidentDescriptionListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._incidentDescriptionListTableAdapter, Me._incidentDescriptionListTableAdapter.Connection)
                    Me._incidentDescriptionListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._incidentDescriptionListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._incidentDescriptionListTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._incidentDescriptionListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._incidentDescriptionListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mutualAidListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mutualAidListTableAdapter, Me._mutualAidListTableAdapter.Connection)
                    Me._mutualAidListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._mutualAidListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._mutualAidListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._mutualAidListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mutualAidListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._possitionListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._possitionListTableAdapter, Me._possitionListTableAdapter.Connection)
                    Me._possitionListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._possitionListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._possitionListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._possitionListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._possitionListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._currentAlertsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._currentAlertsTableAdapter, Me._currentAlertsTableAdapter.Connection)
                    Me._currentAlertsTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._currentAlertsTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._currentAlertsTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._currentAlertsTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._currentAlertsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._incidentsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._incidentsTableAdapter, Me._incidentsTableAdapter.Connection)
                    Me._incidentsTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._incidentsTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._incidentsTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._incidentsTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._incidentsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._civillianFireCasualtyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._civillianFireCasualtyTableAdapter, Me._civillianFireCasualtyTableAdapter.Connection)
                    Me._civillianFireCasualtyTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._civillianFireCasualtyTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._civillianFireCasualtyTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._civillianFireCasualtyTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._civillianFireCasualtyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fireServiceCasualtyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fireServiceCasualtyTableAdapter, Me._fireServiceCasualtyTableAdapter.Connection)
                    Me._fireServiceCasualtyTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._fireServiceCasualtyTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._fireServiceCasualtyTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._fireServiceCasualtyTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fireServiceCasualtyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._memberInformationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._memberInformationTableAdapter, Me._memberInformationTableAdapter.Connection)
                    Me._memberInformationTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._memberInformationTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._memberInformationTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._memberInformationTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._memberInformationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fireStationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fireStationTableAdapter, Me._fireStationTableAdapter.Connection)
                    Me._fireStationTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._fireStationTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._fireStationTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._fireStationTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fireStationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._attendanceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._attendanceTableAdapter, Me._attendanceTableAdapter.Connection)
                    Me._attendanceTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._attendanceTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._attendanceTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._attendanceTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._attendanceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._memberPointsReportTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._memberPointsReportTableAdapter, Me._memberPointsReportTableAdapter.Connection)
                    Me._memberPointsReportTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._memberPointsReportTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._memberPointsReportTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._memberPointsReportTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._memberPointsReportTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._losapReportCappedTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._losapReportCappedTableAdapter, Me._losapReportCappedTableAdapter.Connection)
                    Me._losapReportCappedTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._losapReportCappedTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._losapReportCappedTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._losapReportCappedTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._losapReportCappedTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._apparatusTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._apparatusTableAdapter, Me._apparatusTableAdapter.Connection)
                    Me._apparatusTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._apparatusTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._apparatusTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._apparatusTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._apparatusTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._supplementalLocationListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._supplementalLocationListTableAdapter, Me._supplementalLocationListTableAdapter.Connection)
                    Me._supplementalLocationListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._supplementalLocationListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._supplementalLocationListTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._supplementalLocationListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._supplementalLocationListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._physicianListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._physicianListTableAdapter, Me._physicianListTableAdapter.Connection)
                    Me._physicianListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._physicianListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._physicianListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._physicianListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._physicianListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._scannedInventoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._scannedInventoryTableAdapter, Me._scannedInventoryTableAdapter.Connection)
                    Me._scannedInventoryTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scannedInventoryTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._scannedInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._scannedInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._scannedInventoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._scbaBatteryInventoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._scbaBatteryInventoryTableAdapter, Me._scbaBatteryInventoryTableAdapter.Connection)
                    Me._scbaBatteryInventoryTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaBatteryInventoryTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._scbaBatteryInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._scbaBatteryInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._scbaBatteryInventoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._scbaBatteryMaintTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._scbaBatteryMaintTableAdapter, Me._scbaBatteryMaintTableAdapter.Connection)
                    Me._scbaBatteryMaintTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaBatteryMaintTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._scbaBatteryMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._scbaBatteryMaintTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._scbaBatteryMaintTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._trainingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._trainingTableAdapter, Me._trainingTableAdapter.Connection)
                    Me._trainingTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._trainingTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._trainingTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._trainingTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._trainingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_stationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_stationTableAdapter, Me._nERIS_stationTableAdapter.Connection)
                    Me._nERIS_stationTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_stationTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_stationTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._nERIS_stationTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_stationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_rel_dept_fd_servTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_rel_dept_fd_servTableAdapter, Me._nERIS_rel_dept_fd_servTableAdapter.Connection)
                    Me._nERIS_rel_dept_fd_servTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_rel_dept_fd_servTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_rel_dept_fd_servTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_rel_dept_fd_servTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_rel_dept_fd_servTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_rel_dept_ems_servTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_rel_dept_ems_servTableAdapter, Me._nERIS_rel_dept_ems_servTableAdapter.Connection)
                    Me._nERIS_rel_dept_ems_servTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_rel_dept_ems_servTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_rel_dept_ems_servTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_rel_dept_ems_servTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_rel_dept_ems_servTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_rev_dept_invest_servTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_rev_dept_invest_servTableAdapter, Me._nERIS_rev_dept_invest_servTableAdapter.Connection)
                    Me._nERIS_rev_dept_invest_servTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_rev_dept_invest_servTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_rev_dept_invest_servTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_rev_dept_invest_servTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_rev_dept_invest_servTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_UnitTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_UnitTableAdapter, Me._nERIS_UnitTableAdapter.Connection)
                    Me._nERIS_UnitTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_UnitTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_UnitTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._nERIS_UnitTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_UnitTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_TypeListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_TypeListTableAdapter, Me._nERIS_TypeListTableAdapter.Connection)
                    Me._nERIS_TypeListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_TypeListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_TypeListTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._nERIS_TypeListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_TypeListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._completedChecklistReportTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._completedChecklistReportTableAdapter, Me._completedChecklistReportTableAdapter.Connection)
                    Me._completedChecklistReportTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._completedChecklistReportTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._completedChecklistReportTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._completedChecklistReportTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._completedChecklistReportTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentInspectionListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentInspectionListTableAdapter, Me._equipmentInspectionListTableAdapter.Connection)
                    Me._equipmentInspectionListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._equipmentInspectionListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._equipmentInspectionListTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._equipmentInspectionListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentInspectionListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentInspectionTemplateListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentInspectionTemplateListTableAdapter, Me._equipmentInspectionTemplateListTableAdapter.Connection)
                    Me._equipmentInspectionTemplateListTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._equipmentInspectionTemplateListTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._equipmentInspectionTemplateListTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._equipmentInspectionTemplateListTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentInspectionTemplateListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._equipmentInspectionsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._equipmentInspectionsTableAdapter, Me._equipmentInspectionsTableAdapter.Connection)
                    Me._equipmentInspectionsTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._equipmentInspectionsTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._equipmentInspectionsTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._equipmentInspectionsTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._equipmentInspectionsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._completedEquipmentCkecklistReportTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._completedEquipmentCkecklistReportTableAdapter, Me._completedEquipmentCkecklistReportTableAdapter.Connection)
                    Me._completedEquipmentCkecklistReportTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._completedEquipmentCkecklistReportTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._completedEquipmentCkecklistReportTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._completedEquipmentCkecklistReportTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._completedEquipmentCkecklistReportTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._deficientEquipmentChecklistReportTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._deficientEquipmentChecklistReportTableAdapter, Me._deficientEquipmentChecklistReportTableAdapter.Connection)
                    Me._deficientEquipmentChecklistReportTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._deficientEquipmentChecklistReportTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._deficientEquipmentChecklistReportTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._deficientEquipmentChecklistReportTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._deficientEquipmentChecklistReportTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_core_mod_incidentTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_core_mod_incidentTableAdapter, Me._nERIS_core_mod_incidentTableAdapter.Connection)
                    Me._nERIS_core_mod_incidentTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_core_mod_incidentTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_core_mod_incidentTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_core_mod_incidentTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_core_mod_incidentTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_civic_locationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_civic_locationTableAdapter, Me._nERIS_mod_civic_locationTableAdapter.Connection)
                    Me._nERIS_mod_civic_locationTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_civic_locationTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_civic_locationTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_mod_civic_locationTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_civic_locationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_fireTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_fireTableAdapter, Me._nERIS_mod_fireTableAdapter.Connection)
                    Me._nERIS_mod_fireTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_fireTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_fireTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._nERIS_mod_fireTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_fireTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_hazardTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_hazardTableAdapter, Me._nERIS_mod_hazardTableAdapter.Connection)
                    Me._nERIS_mod_hazardTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_hazardTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_hazardTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._nERIS_mod_hazardTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_hazardTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_location_useTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_location_useTableAdapter, Me._nERIS_mod_location_useTableAdapter.Connection)
                    Me._nERIS_mod_location_useTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_location_useTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_location_useTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_mod_location_useTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_location_useTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_medicalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_medicalTableAdapter, Me._nERIS_mod_medicalTableAdapter.Connection)
                    Me._nERIS_mod_medicalTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_medicalTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_medicalTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._nERIS_mod_medicalTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_medicalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_emerging_hazardTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_emerging_hazardTableAdapter, Me._nERIS_mod_emerging_hazardTableAdapter.Connection)
                    Me._nERIS_mod_emerging_hazardTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_emerging_hazardTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_emerging_hazardTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_mod_emerging_hazardTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_emerging_hazardTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_risk_reductionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_risk_reductionTableAdapter, Me._nERIS_mod_risk_reductionTableAdapter.Connection)
                    Me._nERIS_mod_risk_reductionTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_risk_reductionTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_risk_reductionTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_mod_risk_reductionTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_risk_reductionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_unit_responseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_unit_responseTableAdapter, Me._nERIS_mod_unit_responseTableAdapter.Connection)
                    Me._nERIS_mod_unit_responseTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_unit_responseTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_unit_responseTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_mod_unit_responseTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_unit_responseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_tactic_timestampsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_tactic_timestampsTableAdapter, Me._nERIS_mod_tactic_timestampsTableAdapter.Connection)
                    Me._nERIS_mod_tactic_timestampsTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_tactic_timestampsTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_tactic_timestampsTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_mod_tactic_timestampsTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_tactic_timestampsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_rescue_nonffTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_rescue_nonffTableAdapter, Me._nERIS_mod_rescue_nonffTableAdapter.Connection)
                    Me._nERIS_mod_rescue_nonffTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_rescue_nonffTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_rescue_nonffTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_mod_rescue_nonffTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_rescue_nonffTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_rescue_ffTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_rescue_ffTableAdapter, Me._nERIS_mod_rescue_ffTableAdapter.Connection)
                    Me._nERIS_mod_rescue_ffTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_rescue_ffTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_rescue_ffTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._nERIS_mod_rescue_ffTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_rescue_ffTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_mod_parcelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_mod_parcelTableAdapter, Me._nERIS_mod_parcelTableAdapter.Connection)
                    Me._nERIS_mod_parcelTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_parcelTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_mod_parcelTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._nERIS_mod_parcelTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_mod_parcelTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_core_mod_entity_fdTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_core_mod_entity_fdTableAdapter, Me._nERIS_core_mod_entity_fdTableAdapter.Connection)
                    Me._nERIS_core_mod_entity_fdTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_core_mod_entity_fdTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_core_mod_entity_fdTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_core_mod_entity_fdTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_core_mod_entity_fdTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_dispatch_commentsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_dispatch_commentsTableAdapter, Me._nERIS_dispatch_commentsTableAdapter.Connection)
                    Me._nERIS_dispatch_commentsTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_dispatch_commentsTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_dispatch_commentsTableAdapter.Adapter.AcceptChangesDuringUpdate = _
                            True) Then
                        Me._nERIS_dispatch_commentsTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_dispatch_commentsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nERIS_CloseReportTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nERIS_CloseReportTableAdapter, Me._nERIS_CloseReportTableAdapter.Connection)
                    Me._nERIS_CloseReportTableAdapter.Connection = CType(workConnection,Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_CloseReportTableAdapter.Transaction = CType(workTransaction,Global.MySql.Data.MySqlClient.MySqlTransaction)
                    If (Me._nERIS_CloseReportTableAdapter.Adapter.AcceptChangesDuringUpdate = True) Then
                        Me._nERIS_CloseReportTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nERIS_CloseReportTableAdapter.Adapter)
                    End If
                End If
                '---- Perform updates -----------
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, deletedRows, addedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, addedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, addedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, deletedRows, addedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, deletedRows))
                '---- Commit updates -----------
                workTransaction.Commit()
                If (0 < addedRows.Count) Then
                    Dim rows((addedRows.Count) - 1) As Global.System.Data.DataRow
                    addedRows.CopyTo(rows)
                    For Each row As Global.System.Data.DataRow In rows
                        row.AcceptChanges()
                    Next
                End If
                If (0 < deletedRows.Count) Then
                    Dim rows((deletedRows.Count) - 1) As Global.System.Data.DataRow
                    deletedRows.CopyTo(rows)
                    For Each row As Global.System.Data.DataRow In rows
                        row.AcceptChanges()
                    Next
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback()
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear() ' Had to reset the dataset to the pre-update state, regardless of the original state - otherwise a concurrency exception will always occur.
                    dataSet.Merge(backupDataSet)
                Else
                    ' Original documentation on this code, in the typed dataset code.
                    If (0 < addedRows.Count) Then
                        Dim rows((addedRows.Count) - 1) As Global.System.Data.DataRow
                        addedRows.CopyTo(rows)
                        For Each row As Global.System.Data.DataRow In rows
                            'If a new row has been inserted into the 
                            'local database, AcceptChanges calls EndEdit and BeginEdit is called from
                            'RowChanged event handler
                            'to mark the row as edited. 
                            'SetAdded sets the RowState to Added.
                            row.AcceptChanges()
                            row.SetAdded()

                        Next
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close()
                End If
                If (Not (Me._registeredComputersTableAdapter) Is Nothing) Then
                    Me._registeredComputersTableAdapter.Connection = CType(revertConnections(Me._registeredComputersTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._registeredComputersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    Me._usersTableAdapter.Connection = CType(revertConnections(Me._usersTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._usersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._global_MessagesTableAdapter) Is Nothing) Then
                    Me._global_MessagesTableAdapter.Connection = CType(revertConnections(Me._global_MessagesTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._global_MessagesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._maxLosapCreditTableAdapter) Is Nothing) Then
                    Me._maxLosapCreditTableAdapter.Connection = CType(revertConnections(Me._maxLosapCreditTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._maxLosapCreditTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._streetNameListTableAdapter) Is Nothing) Then
                    Me._streetNameListTableAdapter.Connection = CType(revertConnections(Me._streetNameListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._streetNameListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._city_ZipCodeListTableAdapter) Is Nothing) Then
                    Me._city_ZipCodeListTableAdapter.Connection = CType(revertConnections(Me._city_ZipCodeListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._city_ZipCodeListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stationListTableAdapter) Is Nothing) Then
                    Me._stationListTableAdapter.Connection = CType(revertConnections(Me._stationListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._stationListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingListTableAdapter) Is Nothing) Then
                    Me._trainingListTableAdapter.Connection = CType(revertConnections(Me._trainingListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._trainingListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._instructorListTableAdapter) Is Nothing) Then
                    Me._instructorListTableAdapter.Connection = CType(revertConnections(Me._instructorListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._instructorListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._journalTableAdapter) Is Nothing) Then
                    Me._journalTableAdapter.Connection = CType(revertConnections(Me._journalTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._journalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._journalListTableAdapter) Is Nothing) Then
                    Me._journalListTableAdapter.Connection = CType(revertConnections(Me._journalListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._journalListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._physicalsTableAdapter) Is Nothing) Then
                    Me._physicalsTableAdapter.Connection = CType(revertConnections(Me._physicalsTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._physicalsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._hazMatLevelListTableAdapter) Is Nothing) Then
                    Me._hazMatLevelListTableAdapter.Connection = CType(revertConnections(Me._hazMatLevelListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._hazMatLevelListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._rankListTableAdapter) Is Nothing) Then
                    Me._rankListTableAdapter.Connection = CType(revertConnections(Me._rankListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._rankListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._maskFitTestTableAdapter) Is Nothing) Then
                    Me._maskFitTestTableAdapter.Connection = CType(revertConnections(Me._maskFitTestTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._maskFitTestTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sizeListTableAdapter) Is Nothing) Then
                    Me._sizeListTableAdapter.Connection = CType(revertConnections(Me._sizeListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._sizeListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._manufacturerListTableAdapter) Is Nothing) Then
                    Me._manufacturerListTableAdapter.Connection = CType(revertConnections(Me._manufacturerListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._manufacturerListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._modelListTableAdapter) Is Nothing) Then
                    Me._modelListTableAdapter.Connection = CType(revertConnections(Me._modelListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._modelListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._deletedRecordsTableAdapter) Is Nothing) Then
                    Me._deletedRecordsTableAdapter.Connection = CType(revertConnections(Me._deletedRecordsTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._deletedRecordsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._apparatusListTableAdapter) Is Nothing) Then
                    Me._apparatusListTableAdapter.Connection = CType(revertConnections(Me._apparatusListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._apparatusListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._drivingHoursTableAdapter) Is Nothing) Then
                    Me._drivingHoursTableAdapter.Connection = CType(revertConnections(Me._drivingHoursTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._drivingHoursTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._inventoryTableAdapter) Is Nothing) Then
                    Me._inventoryTableAdapter.Connection = CType(revertConnections(Me._inventoryTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._inventoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._inventoryListTableAdapter) Is Nothing) Then
                    Me._inventoryListTableAdapter.Connection = CType(revertConnections(Me._inventoryListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._inventoryListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._compartmentListTableAdapter) Is Nothing) Then
                    Me._compartmentListTableAdapter.Connection = CType(revertConnections(Me._compartmentListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._compartmentListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._approvedByListTableAdapter) Is Nothing) Then
                    Me._approvedByListTableAdapter.Connection = CType(revertConnections(Me._approvedByListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._approvedByListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._memberQualificationsTableAdapter) Is Nothing) Then
                    Me._memberQualificationsTableAdapter.Connection = CType(revertConnections(Me._memberQualificationsTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._memberQualificationsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._qualifiedToOperateListTableAdapter) Is Nothing) Then
                    Me._qualifiedToOperateListTableAdapter.Connection = CType(revertConnections(Me._qualifiedToOperateListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._qualifiedToOperateListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentLocationsTableAdapter) Is Nothing) Then
                    Me._equipmentLocationsTableAdapter.Connection = CType(revertConnections(Me._equipmentLocationsTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._equipmentLocationsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._contactsTableAdapter) Is Nothing) Then
                    Me._contactsTableAdapter.Connection = CType(revertConnections(Me._contactsTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._contactsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fuelUsageTableAdapter) Is Nothing) Then
                    Me._fuelUsageTableAdapter.Connection = CType(revertConnections(Me._fuelUsageTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._fuelUsageTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._waterUsageTableAdapter) Is Nothing) Then
                    Me._waterUsageTableAdapter.Connection = CType(revertConnections(Me._waterUsageTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._waterUsageTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._apparatusMaintTableAdapter) Is Nothing) Then
                    Me._apparatusMaintTableAdapter.Connection = CType(revertConnections(Me._apparatusMaintTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._apparatusMaintTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._maintenanceListTableAdapter) Is Nothing) Then
                    Me._maintenanceListTableAdapter.Connection = CType(revertConnections(Me._maintenanceListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._maintenanceListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._workCompletedByListTableAdapter) Is Nothing) Then
                    Me._workCompletedByListTableAdapter.Connection = CType(revertConnections(Me._workCompletedByListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._workCompletedByListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._commentsListTableAdapter) Is Nothing) Then
                    Me._commentsListTableAdapter.Connection = CType(revertConnections(Me._commentsListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._commentsListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._officerListTableAdapter) Is Nothing) Then
                    Me._officerListTableAdapter.Connection = CType(revertConnections(Me._officerListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._officerListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._scbaPackInventoryTableAdapter) Is Nothing) Then
                    Me._scbaPackInventoryTableAdapter.Connection = CType(revertConnections(Me._scbaPackInventoryTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaPackInventoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._scbaPackMaintTableAdapter) Is Nothing) Then
                    Me._scbaPackMaintTableAdapter.Connection = CType(revertConnections(Me._scbaPackMaintTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaPackMaintTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._scbaCylinderInventoryTableAdapter) Is Nothing) Then
                    Me._scbaCylinderInventoryTableAdapter.Connection = CType(revertConnections(Me._scbaCylinderInventoryTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaCylinderInventoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._scbaMaskInventoryTableAdapter) Is Nothing) Then
                    Me._scbaMaskInventoryTableAdapter.Connection = CType(revertConnections(Me._scbaMaskInventoryTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaMaskInventoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._scbaCylinderMaintTableAdapter) Is Nothing) Then
                    Me._scbaCylinderMaintTableAdapter.Connection = CType(revertConnections(Me._scbaCylinderMaintTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaCylinderMaintTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._scbaMaskMaintTableAdapter) Is Nothing) Then
                    Me._scbaMaskMaintTableAdapter.Connection = CType(revertConnections(Me._scbaMaskMaintTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaMaskMaintTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eventDescriptionListTableAdapter) Is Nothing) Then
                    Me._eventDescriptionListTableAdapter.Connection = CType(revertConnections(Me._eventDescriptionListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._eventDescriptionListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentMaintTableAdapter) Is Nothing) Then
                    Me._equipmentMaintTableAdapter.Connection = CType(revertConnections(Me._equipmentMaintTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._equipmentMaintTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._incidentDescriptionListTableAdapter) Is Nothing) Then
                    Me._incidentDescriptionListTableAdapter.Connection = CType(revertConnections(Me._incidentDescriptionListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._incidentDescriptionListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mutualAidListTableAdapter) Is Nothing) Then
                    Me._mutualAidListTableAdapter.Connection = CType(revertConnections(Me._mutualAidListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._mutualAidListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._possitionListTableAdapter) Is Nothing) Then
                    Me._possitionListTableAdapter.Connection = CType(revertConnections(Me._possitionListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._possitionListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._currentAlertsTableAdapter) Is Nothing) Then
                    Me._currentAlertsTableAdapter.Connection = CType(revertConnections(Me._currentAlertsTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._currentAlertsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._incidentsTableAdapter) Is Nothing) Then
                    Me._incidentsTableAdapter.Connection = CType(revertConnections(Me._incidentsTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._incidentsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._civillianFireCasualtyTableAdapter) Is Nothing) Then
                    Me._civillianFireCasualtyTableAdapter.Connection = CType(revertConnections(Me._civillianFireCasualtyTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._civillianFireCasualtyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fireServiceCasualtyTableAdapter) Is Nothing) Then
                    Me._fireServiceCasualtyTableAdapter.Connection = CType(revertConnections(Me._fireServiceCasualtyTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._fireServiceCasualtyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._memberInformationTableAdapter) Is Nothing) Then
                    Me._memberInformationTableAdapter.Connection = CType(revertConnections(Me._memberInformationTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._memberInformationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fireStationTableAdapter) Is Nothing) Then
                    Me._fireStationTableAdapter.Connection = CType(revertConnections(Me._fireStationTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._fireStationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._attendanceTableAdapter) Is Nothing) Then
                    Me._attendanceTableAdapter.Connection = CType(revertConnections(Me._attendanceTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._attendanceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._memberPointsReportTableAdapter) Is Nothing) Then
                    Me._memberPointsReportTableAdapter.Connection = CType(revertConnections(Me._memberPointsReportTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._memberPointsReportTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._losapReportCappedTableAdapter) Is Nothing) Then
                    Me._losapReportCappedTableAdapter.Connection = CType(revertConnections(Me._losapReportCappedTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._losapReportCappedTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._apparatusTableAdapter) Is Nothing) Then
                    Me._apparatusTableAdapter.Connection = CType(revertConnections(Me._apparatusTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._apparatusTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._supplementalLocationListTableAdapter) Is Nothing) Then
                    Me._supplementalLocationListTableAdapter.Connection = CType(revertConnections(Me._supplementalLocationListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._supplementalLocationListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._physicianListTableAdapter) Is Nothing) Then
                    Me._physicianListTableAdapter.Connection = CType(revertConnections(Me._physicianListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._physicianListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._scannedInventoryTableAdapter) Is Nothing) Then
                    Me._scannedInventoryTableAdapter.Connection = CType(revertConnections(Me._scannedInventoryTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scannedInventoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._scbaBatteryInventoryTableAdapter) Is Nothing) Then
                    Me._scbaBatteryInventoryTableAdapter.Connection = CType(revertConnections(Me._scbaBatteryInventoryTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaBatteryInventoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._scbaBatteryMaintTableAdapter) Is Nothing) Then
                    Me._scbaBatteryMaintTableAdapter.Connection = CType(revertConnections(Me._scbaBatteryMaintTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._scbaBatteryMaintTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._trainingTableAdapter) Is Nothing) Then
                    Me._trainingTableAdapter.Connection = CType(revertConnections(Me._trainingTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._trainingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_stationTableAdapter) Is Nothing) Then
                    Me._nERIS_stationTableAdapter.Connection = CType(revertConnections(Me._nERIS_stationTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_stationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_rel_dept_fd_servTableAdapter) Is Nothing) Then
                    Me._nERIS_rel_dept_fd_servTableAdapter.Connection = CType(revertConnections(Me._nERIS_rel_dept_fd_servTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_rel_dept_fd_servTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_rel_dept_ems_servTableAdapter) Is Nothing) Then
                    Me._nERIS_rel_dept_ems_servTableAdapter.Connection = CType(revertConnections(Me._nERIS_rel_dept_ems_servTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_rel_dept_ems_servTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_rev_dept_invest_servTableAdapter) Is Nothing) Then
                    Me._nERIS_rev_dept_invest_servTableAdapter.Connection = CType(revertConnections(Me._nERIS_rev_dept_invest_servTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_rev_dept_invest_servTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_UnitTableAdapter) Is Nothing) Then
                    Me._nERIS_UnitTableAdapter.Connection = CType(revertConnections(Me._nERIS_UnitTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_UnitTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_TypeListTableAdapter) Is Nothing) Then
                    Me._nERIS_TypeListTableAdapter.Connection = CType(revertConnections(Me._nERIS_TypeListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_TypeListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._completedChecklistReportTableAdapter) Is Nothing) Then
                    Me._completedChecklistReportTableAdapter.Connection = CType(revertConnections(Me._completedChecklistReportTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._completedChecklistReportTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentInspectionListTableAdapter) Is Nothing) Then
                    Me._equipmentInspectionListTableAdapter.Connection = CType(revertConnections(Me._equipmentInspectionListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._equipmentInspectionListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentInspectionTemplateListTableAdapter) Is Nothing) Then
                    Me._equipmentInspectionTemplateListTableAdapter.Connection = CType(revertConnections(Me._equipmentInspectionTemplateListTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._equipmentInspectionTemplateListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._equipmentInspectionsTableAdapter) Is Nothing) Then
                    Me._equipmentInspectionsTableAdapter.Connection = CType(revertConnections(Me._equipmentInspectionsTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._equipmentInspectionsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._completedEquipmentCkecklistReportTableAdapter) Is Nothing) Then
                    Me._completedEquipmentCkecklistReportTableAdapter.Connection = CType(revertConnections(Me._completedEquipmentCkecklistReportTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._completedEquipmentCkecklistReportTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._deficientEquipmentChecklistReportTableAdapter) Is Nothing) Then
                    Me._deficientEquipmentChecklistReportTableAdapter.Connection = CType(revertConnections(Me._deficientEquipmentChecklistReportTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._deficientEquipmentChecklistReportTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_core_mod_incidentTableAdapter) Is Nothing) Then
                    Me._nERIS_core_mod_incidentTableAdapter.Connection = CType(revertConnections(Me._nERIS_core_mod_incidentTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_core_mod_incidentTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_civic_locationTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_civic_locationTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_civic_locationTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_civic_locationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_fireTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_fireTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_fireTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_fireTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_hazardTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_hazardTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_hazardTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_hazardTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_location_useTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_location_useTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_location_useTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_location_useTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_medicalTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_medicalTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_medicalTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_medicalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_emerging_hazardTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_emerging_hazardTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_emerging_hazardTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_emerging_hazardTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_risk_reductionTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_risk_reductionTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_risk_reductionTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_risk_reductionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_unit_responseTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_unit_responseTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_unit_responseTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_unit_responseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_tactic_timestampsTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_tactic_timestampsTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_tactic_timestampsTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_tactic_timestampsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_rescue_nonffTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_rescue_nonffTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_rescue_nonffTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_rescue_nonffTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_rescue_ffTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_rescue_ffTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_rescue_ffTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_rescue_ffTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_mod_parcelTableAdapter) Is Nothing) Then
                    Me._nERIS_mod_parcelTableAdapter.Connection = CType(revertConnections(Me._nERIS_mod_parcelTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_mod_parcelTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_core_mod_entity_fdTableAdapter) Is Nothing) Then
                    Me._nERIS_core_mod_entity_fdTableAdapter.Connection = CType(revertConnections(Me._nERIS_core_mod_entity_fdTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_core_mod_entity_fdTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_dispatch_commentsTableAdapter) Is Nothing) Then
                    Me._nERIS_dispatch_commentsTableAdapter.Connection = CType(revertConnections(Me._nERIS_dispatch_commentsTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_dispatch_commentsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nERIS_CloseReportTableAdapter) Is Nothing) Then
                    Me._nERIS_CloseReportTableAdapter.Connection = CType(revertConnections(Me._nERIS_CloseReportTableAdapter),Global.MySql.Data.MySqlClient.MySqlConnection)
                    Me._nERIS_CloseReportTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    For Each adapter As Global.System.Data.Common.DataAdapter In adapters
                        adapter.AcceptChangesDuringUpdate = True
                    Next
                End If
            End Try
            Return result
        End Function

    End Class

End Namespace
