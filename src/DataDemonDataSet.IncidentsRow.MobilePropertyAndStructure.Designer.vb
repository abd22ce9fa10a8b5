Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IncidentsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerCity' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerState() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerState' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OwnerZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OwnerZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerZipCode' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OwnerZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobilePropertyInvolved() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MobilePropertyInvolvedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobilePropertyInvolved' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MobilePropertyInvolvedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobilePropertyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MobilePropertyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobilePropertyType' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MobilePropertyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobilePropertyMake() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MobilePropertyMakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobilePropertyMake' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MobilePropertyMakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MoblePropertyModel() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MoblePropertyModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoblePropertyModel' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MoblePropertyModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MoblePropertyLicencePlate() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MoblePropertyLicencePlateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoblePropertyLicencePlate' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MoblePropertyLicencePlateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MoblePropertyYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MoblePropertyYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoblePropertyYear' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MoblePropertyYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MoblePropertyState() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MoblePropertyStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoblePropertyState' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MoblePropertyStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MoblePropertyVinNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MoblePropertyVinNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoblePropertyVinNumber' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MoblePropertyVinNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StoriesAboveGrade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.StoriesAboveGradeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoriesAboveGrade' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.StoriesAboveGradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StoriesBelowGrade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.StoriesBelowGradeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoriesBelowGrade' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.StoriesBelowGradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuildingLenghtFeet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.BuildingLenghtFeetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuildingLenghtFeet' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.BuildingLenghtFeetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuildingWidthFeet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.BuildingWidthFeetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuildingWidthFeet' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.BuildingWidthFeetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StoryOfFireOrigin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.StoryOfFireOriginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoryOfFireOrigin' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.StoryOfFireOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetectorPresent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.DetectorPresentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetectorPresent' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.DetectorPresentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetectorType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.DetectorTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetectorType' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.DetectorTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetectorPower() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.DetectorPowerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetectorPower' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.DetectorPowerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetectorOperation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.DetectorOperationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetectorOperation' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.DetectorOperationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetectorEffectiveness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.DetectorEffectivenessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetectorEffectiveness' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.DetectorEffectivenessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetectorFailure() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.DetectorFailureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetectorFailure' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.DetectorFailureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SprinklerPresent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.SprinklerPresentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SprinklerPresent' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.SprinklerPresentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SprinklerType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.SprinklerTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SprinklerType' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.SprinklerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SprinklerOperation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.SprinklerOperationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SprinklerOperation' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.SprinklerOperationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberOfHeadsActivated() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.NumberOfHeadsActivatedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfHeadsActivated' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.NumberOfHeadsActivatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SprinklerFailure() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.SprinklerFailureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SprinklerFailure' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.SprinklerFailureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TransactionType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.TransactionTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionType' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.TransactionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MutualAidThierState() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MutualAidThierStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MutualAidThierState' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MutualAidThierStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WildlandAcresBurned() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.WildlandAcresBurnedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WildlandAcresBurned' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.WildlandAcresBurnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberOfBuildingsInvolved() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.NumberOfBuildingsInvolvedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfBuildingsInvolved' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.NumberOfBuildingsInvolvedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberOfFloorsWithMinorDamage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.NumberOfFloorsWithMinorDamageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfFloorsWithMinorDamage' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.NumberOfFloorsWithMinorDamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberOfFloorsWithSignificantDamage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.NumberOfFloorsWithSignificantDamageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfFloorsWithSignificantDamage' in table 'Incidents' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.NumberOfFloorsWithSignificantDamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberOfFloorsWithHeavyDamage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.NumberOfFloorsWithHeavyDamageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfFloorsWithHeavyDamage' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.NumberOfFloorsWithHeavyDamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumberOfFloorsWithExtremeDamage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.NumberOfFloorsWithExtremeDamageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfFloorsWithExtremeDamage' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.NumberOfFloorsWithExtremeDamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FireSuppressionFactors() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.FireSuppressionFactorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FireSuppressionFactors' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.FireSuppressionFactorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EquipmentBrand() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.EquipmentBrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipmentBrand' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.EquipmentBrandColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
