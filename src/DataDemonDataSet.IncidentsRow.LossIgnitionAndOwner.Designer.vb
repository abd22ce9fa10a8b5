Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IncidentsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OfficerFilingReport() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OfficerFilingReportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OfficerFilingReport' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OfficerFilingReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AthorizationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.AthorizationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AthorizationDate' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.AthorizationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LosapPoints() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.LosapPointsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LosapPoints' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.LosapPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PropertyLoss() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.PropertyLossColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyLoss' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.PropertyLossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContentLoss() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.ContentLossColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContentLoss' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.ContentLossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PreIncidentPropertyValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.PreIncidentPropertyValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreIncidentPropertyValue' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.PreIncidentPropertyValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PreIncidentContentValue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.PreIncidentContentValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreIncidentContentValue' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.PreIncidentContentValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MixedPropertyUse() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MixedPropertyUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixedPropertyUse' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MixedPropertyUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PropertyUse() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.PropertyUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyUse' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.PropertyUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberOfResidentialUnitsInBuilding() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.NumberOfResidentialUnitsInBuildingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfResidentialUnitsInBuilding' in table 'Incidents' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.NumberOfResidentialUnitsInBuildingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property JuvenileArson() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.JuvenileArsonColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JuvenileArson' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.JuvenileArsonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FireServiceInjuries() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.FireServiceInjuriesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FireServiceInjuries' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.FireServiceInjuriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FireServiceDeaths() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.FireServiceDeathsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FireServiceDeaths' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.FireServiceDeathsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CivilianInjuries() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.CivilianInjuriesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CivilianInjuries' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.CivilianInjuriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CivilianDeaths() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.CivilianDeathsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CivilianDeaths' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.CivilianDeathsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HazardousMaterialsRelease() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.HazardousMaterialsReleaseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HazardousMaterialsRelease' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.HazardousMaterialsReleaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AreaOfFireOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.AreaOfFireOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaOfFireOrigin' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.AreaOfFireOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HeatSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.HeatSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeatSource' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.HeatSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ItemFirstIgnited() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.ItemFirstIgnitedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemFirstIgnited' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.ItemFirstIgnitedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TypeOfMateialFirstIgnited() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.TypeOfMateialFirstIgnitedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfMateialFirstIgnited' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.TypeOfMateialFirstIgnitedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.AgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Age' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContributingFactors() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.ContributingFactorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContributingFactors' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.ContributingFactorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EquipmentInvolved() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.EquipmentInvolvedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipmentInvolved' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.EquipmentInvolvedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EquipmentPowerSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.EquipmentPowerSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipmentPowerSource' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.EquipmentPowerSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerFirstName' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerLastName' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerMI() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerMIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerMI' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerSuffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerSuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerSuffix' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerSuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AddressSameAsIncident() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.AddressSameAsIncidentColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddressSameAsIncident' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.AddressSameAsIncidentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerAddress' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerStreetPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerStreetPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerStreetPrefix' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerStreetPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerStreetName() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerStreetNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerStreetName' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerStreetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerStreetType() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerStreetTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerStreetType' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerStreetTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerStreetSuffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerStreetSuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerStreetSuffix' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerStreetSuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerPOBox() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerPOBoxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerPOBox' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerPOBoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerAppartment_Room() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerAppartment_RoomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerAppartment_Room' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerAppartment_RoomColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
