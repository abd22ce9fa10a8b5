Namespace DataDemonDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_fireTableAdapter() As NERIS_mod_fireTableAdapter
            Get
                Return Me._nERIS_mod_fireTableAdapter
            End Get
            Set
                Me._nERIS_mod_fireTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_hazardTableAdapter() As NERIS_mod_hazardTableAdapter
            Get
                Return Me._nERIS_mod_hazardTableAdapter
            End Get
            Set
                Me._nERIS_mod_hazardTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_location_useTableAdapter() As NERIS_mod_location_useTableAdapter
            Get
                Return Me._nERIS_mod_location_useTableAdapter
            End Get
            Set
                Me._nERIS_mod_location_useTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_medicalTableAdapter() As NERIS_mod_medicalTableAdapter
            Get
                Return Me._nERIS_mod_medicalTableAdapter
            End Get
            Set
                Me._nERIS_mod_medicalTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_emerging_hazardTableAdapter() As NERIS_mod_emerging_hazardTableAdapter
            Get
                Return Me._nERIS_mod_emerging_hazardTableAdapter
            End Get
            Set
                Me._nERIS_mod_emerging_hazardTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_risk_reductionTableAdapter() As NERIS_mod_risk_reductionTableAdapter
            Get
                Return Me._nERIS_mod_risk_reductionTableAdapter
            End Get
            Set
                Me._nERIS_mod_risk_reductionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_unit_responseTableAdapter() As NERIS_mod_unit_responseTableAdapter
            Get
                Return Me._nERIS_mod_unit_responseTableAdapter
            End Get
            Set
                Me._nERIS_mod_unit_responseTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_tactic_timestampsTableAdapter() As NERIS_mod_tactic_timestampsTableAdapter
            Get
                Return Me._nERIS_mod_tactic_timestampsTableAdapter
            End Get
            Set
                Me._nERIS_mod_tactic_timestampsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_rescue_nonffTableAdapter() As NERIS_mod_rescue_nonffTableAdapter
            Get
                Return Me._nERIS_mod_rescue_nonffTableAdapter
            End Get
            Set
                Me._nERIS_mod_rescue_nonffTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_rescue_ffTableAdapter() As NERIS_mod_rescue_ffTableAdapter
            Get
                Return Me._nERIS_mod_rescue_ffTableAdapter
            End Get
            Set
                Me._nERIS_mod_rescue_ffTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_mod_parcelTableAdapter() As NERIS_mod_parcelTableAdapter
            Get
                Return Me._nERIS_mod_parcelTableAdapter
            End Get
            Set
                Me._nERIS_mod_parcelTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_core_mod_entity_fdTableAdapter() As NERIS_core_mod_entity_fdTableAdapter
            Get
                Return Me._nERIS_core_mod_entity_fdTableAdapter
            End Get
            Set
                Me._nERIS_core_mod_entity_fdTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_dispatch_commentsTableAdapter() As NERIS_dispatch_commentsTableAdapter
            Get
                Return Me._nERIS_dispatch_commentsTableAdapter
            End Get
            Set
                Me._nERIS_dispatch_commentsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micros"& _ 
            "oft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a"& _ 
            "3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NERIS_CloseReportTableAdapter() As NERIS_CloseReportTableAdapter
            Get
                Return Me._nERIS_CloseReportTableAdapter
            End Get
            Set
                Me._nERIS_CloseReportTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._registeredComputersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._registeredComputersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._registeredComputersTableAdapter.Connection
                End If
                If ((Not (Me._usersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._usersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._usersTableAdapter.Connection
                End If
                If ((Not (Me._global_MessagesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._global_MessagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._global_MessagesTableAdapter.Connection
                End If
                If ((Not (Me._maxLosapCreditTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._maxLosapCreditTableAdapter.Connection) Is Nothing)) Then
                    Return Me._maxLosapCreditTableAdapter.Connection
                End If
                If ((Not (Me._streetNameListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._streetNameListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._streetNameListTableAdapter.Connection
                End If
                If ((Not (Me._city_ZipCodeListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._city_ZipCodeListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._city_ZipCodeListTableAdapter.Connection
                End If
                If ((Not (Me._stationListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._stationListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stationListTableAdapter.Connection
                End If
                If ((Not (Me._trainingListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingListTableAdapter.Connection
                End If
                If ((Not (Me._instructorListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._instructorListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._instructorListTableAdapter.Connection
                End If
                If ((Not (Me._journalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._journalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._journalTableAdapter.Connection
                End If
                If ((Not (Me._journalListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._journalListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._journalListTableAdapter.Connection
                End If
                If ((Not (Me._physicalsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._physicalsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._physicalsTableAdapter.Connection
                End If
                If ((Not (Me._hazMatLevelListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._hazMatLevelListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._hazMatLevelListTableAdapter.Connection
                End If
                If ((Not (Me._rankListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rankListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rankListTableAdapter.Connection
                End If
                If ((Not (Me._maskFitTestTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._maskFitTestTableAdapter.Connection) Is Nothing)) Then
                    Return Me._maskFitTestTableAdapter.Connection
                End If
                If ((Not (Me._sizeListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sizeListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sizeListTableAdapter.Connection
                End If
                If ((Not (Me._manufacturerListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._manufacturerListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._manufacturerListTableAdapter.Connection
                End If
                If ((Not (Me._modelListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._modelListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._modelListTableAdapter.Connection
                End If
                If ((Not (Me._deletedRecordsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._deletedRecordsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._deletedRecordsTableAdapter.Connection
                End If
                If ((Not (Me._apparatusListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._apparatusListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._apparatusListTableAdapter.Connection
                End If
                If ((Not (Me._drivingHoursTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._drivingHoursTableAdapter.Connection) Is Nothing)) Then
                    Return Me._drivingHoursTableAdapter.Connection
                End If
                If ((Not (Me._inventoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._inventoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._inventoryTableAdapter.Connection
                End If
                If ((Not (Me._inventoryListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._inventoryListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._inventoryListTableAdapter.Connection
                End If
                If ((Not (Me._compartmentListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._compartmentListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._compartmentListTableAdapter.Connection
                End If
                If ((Not (Me._approvedByListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._approvedByListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._approvedByListTableAdapter.Connection
                End If
                If ((Not (Me._memberQualificationsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._memberQualificationsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._memberQualificationsTableAdapter.Connection
                End If
                If ((Not (Me._qualifiedToOperateListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._qualifiedToOperateListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._qualifiedToOperateListTableAdapter.Connection
                End If
                If ((Not (Me._equipmentLocationsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentLocationsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentLocationsTableAdapter.Connection
                End If
                If ((Not (Me._contactsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._contactsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._contactsTableAdapter.Connection
                End If
                If ((Not (Me._fuelUsageTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fuelUsageTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fuelUsageTableAdapter.Connection
                End If
                If ((Not (Me._waterUsageTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._waterUsageTableAdapter.Connection) Is Nothing)) Then
                    Return Me._waterUsageTableAdapter.Connection
                End If
                If ((Not (Me._apparatusMaintTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._apparatusMaintTableAdapter.Connection) Is Nothing)) Then
                    Return Me._apparatusMaintTableAdapter.Connection
                End If
                If ((Not (Me._maintenanceListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._maintenanceListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._maintenanceListTableAdapter.Connection
                End If
                If ((Not (Me._workCompletedByListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._workCompletedByListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._workCompletedByListTableAdapter.Connection
                End If
                If ((Not (Me._commentsListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._commentsListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._commentsListTableAdapter.Connection
                End If
                If ((Not (Me._officerListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._officerListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._officerListTableAdapter.Connection
                End If
                If ((Not (Me._scbaPackInventoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._scbaPackInventoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._scbaPackInventoryTableAdapter.Connection
                End If
                If ((Not (Me._scbaPackMaintTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._scbaPackMaintTableAdapter.Connection) Is Nothing)) Then
                    Return Me._scbaPackMaintTableAdapter.Connection
                End If
                If ((Not (Me._scbaCylinderInventoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._scbaCylinderInventoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._scbaCylinderInventoryTableAdapter.Connection
                End If
                If ((Not (Me._scbaMaskInventoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._scbaMaskInventoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._scbaMaskInventoryTableAdapter.Connection
                End If
                If ((Not (Me._scbaCylinderMaintTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._scbaCylinderMaintTableAdapter.Connection) Is Nothing)) Then
                    Return Me._scbaCylinderMaintTableAdapter.Connection
                End If
                If ((Not (Me._scbaMaskMaintTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._scbaMaskMaintTableAdapter.Connection) Is Nothing)) Then
                    Return Me._scbaMaskMaintTableAdapter.Connection
                End If
                If ((Not (Me._eventDescriptionListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eventDescriptionListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eventDescriptionListTableAdapter.Connection
                End If
                If ((Not (Me._equipmentMaintTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentMaintTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentMaintTableAdapter.Connection
                End If
                If ((Not (Me._incidentDescriptionListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._incidentDescriptionListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._incidentDescriptionListTableAdapter.Connection
                End If
                If ((Not (Me._mutualAidListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mutualAidListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mutualAidListTableAdapter.Connection
                End If
                If ((Not (Me._possitionListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._possitionListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._possitionListTableAdapter.Connection
                End If
                If ((Not (Me._currentAlertsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._currentAlertsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._currentAlertsTableAdapter.Connection
                End If
                If ((Not (Me._incidentsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._incidentsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._incidentsTableAdapter.Connection
                End If
                If ((Not (Me._civillianFireCasualtyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._civillianFireCasualtyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._civillianFireCasualtyTableAdapter.Connection
                End If
                If ((Not (Me._fireServiceCasualtyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fireServiceCasualtyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fireServiceCasualtyTableAdapter.Connection
                End If
                If ((Not (Me._memberInformationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._memberInformationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._memberInformationTableAdapter.Connection
                End If
                If ((Not (Me._fireStationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fireStationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fireStationTableAdapter.Connection
                End If
                If ((Not (Me._attendanceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._attendanceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._attendanceTableAdapter.Connection
                End If
                If ((Not (Me._memberPointsReportTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._memberPointsReportTableAdapter.Connection) Is Nothing)) Then
                    Return Me._memberPointsReportTableAdapter.Connection
                End If
                If ((Not (Me._losapReportCappedTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._losapReportCappedTableAdapter.Connection) Is Nothing)) Then
                    Return Me._losapReportCappedTableAdapter.Connection
                End If
                If ((Not (Me._apparatusTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._apparatusTableAdapter.Connection) Is Nothing)) Then
                    Return Me._apparatusTableAdapter.Connection
                End If
                If ((Not (Me._supplementalLocationListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._supplementalLocationListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._supplementalLocationListTableAdapter.Connection
                End If
                If ((Not (Me._physicianListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._physicianListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._physicianListTableAdapter.Connection
                End If
                If ((Not (Me._scannedInventoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._scannedInventoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._scannedInventoryTableAdapter.Connection
                End If
                If ((Not (Me._scbaBatteryInventoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._scbaBatteryInventoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._scbaBatteryInventoryTableAdapter.Connection
                End If
                If ((Not (Me._scbaBatteryMaintTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._scbaBatteryMaintTableAdapter.Connection) Is Nothing)) Then
                    Return Me._scbaBatteryMaintTableAdapter.Connection
                End If
                If ((Not (Me._trainingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trainingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._trainingTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_stationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_stationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_stationTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_rel_dept_fd_servTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_rel_dept_fd_servTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_rel_dept_fd_servTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_rel_dept_ems_servTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_rel_dept_ems_servTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_rel_dept_ems_servTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_rev_dept_invest_servTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_rev_dept_invest_servTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_rev_dept_invest_servTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_UnitTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_UnitTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_UnitTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_TypeListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_TypeListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_TypeListTableAdapter.Connection
                End If
                If ((Not (Me._completedChecklistReportTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._completedChecklistReportTableAdapter.Connection) Is Nothing)) Then
                    Return Me._completedChecklistReportTableAdapter.Connection
                End If
                If ((Not (Me._equipmentInspectionListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentInspectionListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentInspectionListTableAdapter.Connection
                End If
                If ((Not (Me._equipmentInspectionTemplateListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentInspectionTemplateListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentInspectionTemplateListTableAdapter.Connection
                End If
                If ((Not (Me._equipmentInspectionsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._equipmentInspectionsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._equipmentInspectionsTableAdapter.Connection
                End If
                If ((Not (Me._completedEquipmentCkecklistReportTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._completedEquipmentCkecklistReportTableAdapter.Connection) Is Nothing)) Then
                    Return Me._completedEquipmentCkecklistReportTableAdapter.Connection
                End If
                If ((Not (Me._deficientEquipmentChecklistReportTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._deficientEquipmentChecklistReportTableAdapter.Connection) Is Nothing)) Then
                    Return Me._deficientEquipmentChecklistReportTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_core_mod_incidentTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_core_mod_incidentTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_core_mod_incidentTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_civic_locationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_civic_locationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_civic_locationTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_fireTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_fireTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_fireTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_hazardTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_hazardTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_hazardTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_location_useTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_location_useTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_location_useTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_medicalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_medicalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_medicalTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_emerging_hazardTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_emerging_hazardTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_emerging_hazardTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_risk_reductionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_risk_reductionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_risk_reductionTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_unit_responseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_unit_responseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_unit_responseTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_tactic_timestampsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_tactic_timestampsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_tactic_timestampsTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_rescue_nonffTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_rescue_nonffTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_rescue_nonffTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_rescue_ffTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_rescue_ffTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_rescue_ffTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_mod_parcelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_mod_parcelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_mod_parcelTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_core_mod_entity_fdTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_core_mod_entity_fdTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_core_mod_entity_fdTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_dispatch_commentsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_dispatch_commentsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_dispatch_commentsTableAdapter.Connection
                End If
                If ((Not (Me._nERIS_CloseReportTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nERIS_CloseReportTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nERIS_CloseReportTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
    End Class
    
End Namespace
