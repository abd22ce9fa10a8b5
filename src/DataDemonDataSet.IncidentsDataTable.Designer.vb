Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IncidentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of IncidentsRow)
        
        Private columnIncidentID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncidentNFIRS As Global.System.Data.DataColumn
        
        Private columnMyFDIDNumber As Global.System.Data.DataColumn
        
        Private columnMyState As Global.System.Data.DataColumn
        
        Private columnIncidentDescription As Global.System.Data.DataColumn
        
        Private columnLocalIncidentNumber As Global.System.Data.DataColumn
        
        Private columnIncidentTypeNFIRS As Global.System.Data.DataColumn
        
        Private columnLOSAPCallType As Global.System.Data.DataColumn
        
        Private columnLocNumberPost As Global.System.Data.DataColumn
        
        Private columnLocStreetName As Global.System.Data.DataColumn
        
        Private columnLocStreetType As Global.System.Data.DataColumn
        
        Private columnDispatchDateNFIRS As Global.System.Data.DataColumn
        
        Private columnDispatchTimeNFIRS As Global.System.Data.DataColumn
        
        Private columnEnrouteDateNFIRS As Global.System.Data.DataColumn
        
        Private columnEnrouteTimeNFIRS As Global.System.Data.DataColumn
        
        Private columnOnSceneDateNFIRS As Global.System.Data.DataColumn
        
        Private columnOnSceneTimeNFIRS As Global.System.Data.DataColumn
        
        Private columnCloseDateNFIRS As Global.System.Data.DataColumn
        
        Private columnCloseTimeNFIRS As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnZipCode As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnLocCrossStreet As Global.System.Data.DataColumn
        
        Private columnDirection As Global.System.Data.DataColumn
        
        Private columnLocPrefix As Global.System.Data.DataColumn
        
        Private columnLocSuffix As Global.System.Data.DataColumn
        
        Private columnAppartment As Global.System.Data.DataColumn
        
        Private columnPrimaryActionTaken As Global.System.Data.DataColumn
        
        Private columnAdditionalActionTaken1 As Global.System.Data.DataColumn
        
        Private columnApparatusSupression As Global.System.Data.DataColumn
        
        Private columnApparatusEMS As Global.System.Data.DataColumn
        
        Private columnApparatusOther As Global.System.Data.DataColumn
        
        Private columnPersonelSupression As Global.System.Data.DataColumn
        
        Private columnPersonelEMS As Global.System.Data.DataColumn
        
        Private columnPersonelOther As Global.System.Data.DataColumn
        
        Private columnMutualAidType As Global.System.Data.DataColumn
        
        Private columnThierFDIDNumber As Global.System.Data.DataColumn
        
        Private columnThierIncidentNumber As Global.System.Data.DataColumn
        
        Private columnOfficerInCharge As Global.System.Data.DataColumn
        
        Private columnOfficerFilingReport As Global.System.Data.DataColumn
        
        Private columnAthorizationDate As Global.System.Data.DataColumn
        
        Private columnLosapPoints As Global.System.Data.DataColumn
        
        Private columnPropertyLoss As Global.System.Data.DataColumn
        
        Private columnContentLoss As Global.System.Data.DataColumn
        
        Private columnPreIncidentPropertyValue As Global.System.Data.DataColumn
        
        Private columnPreIncidentContentValue As Global.System.Data.DataColumn
        
        Private columnMixedPropertyUse As Global.System.Data.DataColumn
        
        Private columnPropertyUse As Global.System.Data.DataColumn
        
        Private columnNumberOfResidentialUnitsInBuilding As Global.System.Data.DataColumn
        
        Private columnJuvenileArson As Global.System.Data.DataColumn
        
        Private columnFireServiceInjuries As Global.System.Data.DataColumn
        
        Private columnFireServiceDeaths As Global.System.Data.DataColumn
        
        Private columnCivilianInjuries As Global.System.Data.DataColumn
        
        Private columnCivilianDeaths As Global.System.Data.DataColumn
        
        Private columnHazardousMaterialsRelease As Global.System.Data.DataColumn
        
        Private columnAreaOfFireOrigin As Global.System.Data.DataColumn
        
        Private columnHeatSource As Global.System.Data.DataColumn
        
        Private columnItemFirstIgnited As Global.System.Data.DataColumn
        
        Private columnTypeOfMateialFirstIgnited As Global.System.Data.DataColumn
        
        Private columnAge As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnContributingFactors As Global.System.Data.DataColumn
        
        Private columnEquipmentInvolved As Global.System.Data.DataColumn
        
        Private columnEquipmentPowerSource As Global.System.Data.DataColumn
        
        Private columnBusinessName As Global.System.Data.DataColumn
        
        Private columnOwnerFirstName As Global.System.Data.DataColumn
        
        Private columnOwnerLastName As Global.System.Data.DataColumn
        
        Private columnOwnerMI As Global.System.Data.DataColumn
        
        Private columnOwnerSuffix As Global.System.Data.DataColumn
        
        Private columnAddressSameAsIncident As Global.System.Data.DataColumn
        
        Private columnOwnerAddress As Global.System.Data.DataColumn
        
        Private columnOwnerStreetPrefix As Global.System.Data.DataColumn
        
        Private columnOwnerStreetName As Global.System.Data.DataColumn
        
        Private columnOwnerStreetType As Global.System.Data.DataColumn
        
        Private columnOwnerStreetSuffix As Global.System.Data.DataColumn
        
        Private columnOwnerPOBox As Global.System.Data.DataColumn
        
        Private columnOwnerAppartment_Room As Global.System.Data.DataColumn
        
        Private columnOwnerCity As Global.System.Data.DataColumn
        
        Private columnOwnerState As Global.System.Data.DataColumn
        
        Private columnOwnerZipCode As Global.System.Data.DataColumn
        
        Private columnMobilePropertyInvolved As Global.System.Data.DataColumn
        
        Private columnMobilePropertyType As Global.System.Data.DataColumn
        
        Private columnMobilePropertyMake As Global.System.Data.DataColumn
        
        Private columnMoblePropertyModel As Global.System.Data.DataColumn
        
        Private columnMoblePropertyLicencePlate As Global.System.Data.DataColumn
        
        Private columnMoblePropertyYear As Global.System.Data.DataColumn
        
        Private columnMoblePropertyState As Global.System.Data.DataColumn
        
        Private columnMoblePropertyVinNumber As Global.System.Data.DataColumn
        
        Private columnStoriesAboveGrade As Global.System.Data.DataColumn
        
        Private columnStoriesBelowGrade As Global.System.Data.DataColumn
        
        Private columnBuildingLenghtFeet As Global.System.Data.DataColumn
        
        Private columnBuildingWidthFeet As Global.System.Data.DataColumn
        
        Private columnStoryOfFireOrigin As Global.System.Data.DataColumn
        
        Private columnDetectorPresent As Global.System.Data.DataColumn
        
        Private columnDetectorType As Global.System.Data.DataColumn
        
        Private columnDetectorPower As Global.System.Data.DataColumn
        
        Private columnDetectorOperation As Global.System.Data.DataColumn
        
        Private columnDetectorEffectiveness As Global.System.Data.DataColumn
        
        Private columnDetectorFailure As Global.System.Data.DataColumn
        
        Private columnSprinklerPresent As Global.System.Data.DataColumn
        
        Private columnSprinklerType As Global.System.Data.DataColumn
        
        Private columnSprinklerOperation As Global.System.Data.DataColumn
        
        Private columnNumberOfHeadsActivated As Global.System.Data.DataColumn
        
        Private columnSprinklerFailure As Global.System.Data.DataColumn
        
        Private columnTransactionType As Global.System.Data.DataColumn
        
        Private columnMutualAidThierState As Global.System.Data.DataColumn
        
        Private columnWildlandAcresBurned As Global.System.Data.DataColumn
        
        Private columnNumberOfBuildingsInvolved As Global.System.Data.DataColumn
        
        Private columnNumberOfFloorsWithMinorDamage As Global.System.Data.DataColumn
        
        Private columnNumberOfFloorsWithSignificantDamage As Global.System.Data.DataColumn
        
        Private columnNumberOfFloorsWithHeavyDamage As Global.System.Data.DataColumn
        
        Private columnNumberOfFloorsWithExtremeDamage As Global.System.Data.DataColumn
        
        Private columnFireSuppressionFactors As Global.System.Data.DataColumn
        
        Private columnEquipmentBrand As Global.System.Data.DataColumn
        
        Private columnEquipmentModel As Global.System.Data.DataColumn
        
        Private columnEquipmentSerialNumber As Global.System.Data.DataColumn
        
        Private columnEquipmentYear As Global.System.Data.DataColumn
        
        Private columnUNNumber As Global.System.Data.DataColumn
        
        Private columnDotHazardClass As Global.System.Data.DataColumn
        
        Private columnCASRegistrantion As Global.System.Data.DataColumn
        
        Private columnChemicalName As Global.System.Data.DataColumn
        
        Private columnContainerType As Global.System.Data.DataColumn
        
        Private columnContainerCapacity As Global.System.Data.DataColumn
        
        Private columnCapacityUnits As Global.System.Data.DataColumn
        
        Private columnAmountReleased As Global.System.Data.DataColumn
        
        Private columnReleasedUnits As Global.System.Data.DataColumn
        
        Private columnPhysicalState As Global.System.Data.DataColumn
        
        Private columnReleasedInto As Global.System.Data.DataColumn
        
        Private columnErrorChecked As Global.System.Data.DataColumn
        
        Private columnSentToNFIRS As Global.System.Data.DataColumn
        
        Private columnNarrative As Global.System.Data.DataColumn
        
        Private columnRipAndRun As Global.System.Data.DataColumn
        
        Private columnCauseOfIgnition As Global.System.Data.DataColumn
        
        Private columnHumanFactors As Global.System.Data.DataColumn
        
        Private columnEquipmentPortability As Global.System.Data.DataColumn
        
        Private columnStructureType As Global.System.Data.DataColumn
        
        Private columnBuildingStatus As Global.System.Data.DataColumn
        
        Private columnFireSpread As Global.System.Data.DataColumn
        
        Private columnSupplementalLocation As Global.System.Data.DataColumn
        
        Private columnStation As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IncidentsRowChanged As IncidentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IncidentsRowDeleting As IncidentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IncidentsRowDeleted As IncidentsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddIncidentsRow(ByVal row As IncidentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddIncidentsRow( _
                    ByVal parentCustomersRowByfk_Incidents_Customers As CustomersRow,  _
                    ByVal IncidentNFIRS As Integer,  _
                    ByVal MyFDIDNumber As String,  _
                    ByVal MyState As String,  _
                    ByVal IncidentDescription As String,  _
                    ByVal LocalIncidentNumber As String,  _
                    ByVal IncidentTypeNFIRS As String,  _
                    ByVal LOSAPCallType As String,  _
                    ByVal LocNumberPost As String,  _
                    ByVal LocStreetName As String,  _
                    ByVal LocStreetType As String,  _
                    ByVal DispatchDateNFIRS As Date,  _
                    ByVal DispatchTimeNFIRS As String,  _
                    ByVal EnrouteDateNFIRS As Date,  _
                    ByVal EnrouteTimeNFIRS As String,  _
                    ByVal OnSceneDateNFIRS As Date,  _
                    ByVal OnSceneTimeNFIRS As String,  _
                    ByVal CloseDateNFIRS As Date,  _
                    ByVal CloseTimeNFIRS As String,  _
                    ByVal Name As String,  _
                    ByVal Phone As String,  _
                    ByVal City As String,  _
                    ByVal ZipCode As String,  _
                    ByVal State As String,  _
                    ByVal LocCrossStreet As String,  _
                    ByVal Direction As Integer,  _
                    ByVal LocPrefix As String,  _
                    ByVal LocSuffix As String,  _
                    ByVal Appartment As String,  _
                    ByVal PrimaryActionTaken As String,  _
                    ByVal AdditionalActionTaken1 As String,  _
                    ByVal ApparatusSupression As Integer,  _
                    ByVal ApparatusEMS As Integer,  _
                    ByVal ApparatusOther As Integer,  _
                    ByVal PersonelSupression As Integer,  _
                    ByVal PersonelEMS As Integer,  _
                    ByVal PersonelOther As Integer,  _
                    ByVal MutualAidType As Integer,  _
                    ByVal ThierFDIDNumber As String,  _
                    ByVal ThierIncidentNumber As String,  _
                    ByVal OfficerInCharge As String,  _
                    ByVal OfficerFilingReport As String,  _
                    ByVal AthorizationDate As Date,  _
                    ByVal LosapPoints As Integer,  _
                    ByVal PropertyLoss As Integer,  _
                    ByVal ContentLoss As Integer,  _
                    ByVal PreIncidentPropertyValue As Integer,  _
                    ByVal PreIncidentContentValue As Integer,  _
                    ByVal MixedPropertyUse As String,  _
                    ByVal PropertyUse As String,  _
                    ByVal NumberOfResidentialUnitsInBuilding As Integer,  _
                    ByVal JuvenileArson As ULong,  _
                    ByVal FireServiceInjuries As Integer,  _
                    ByVal FireServiceDeaths As Integer,  _
                    ByVal CivilianInjuries As Integer,  _
                    ByVal CivilianDeaths As Integer,  _
                    ByVal HazardousMaterialsRelease As Integer,  _
                    ByVal AreaOfFireOrigin As String,  _
                    ByVal HeatSource As String,  _
                    ByVal ItemFirstIgnited As String,  _
                    ByVal TypeOfMateialFirstIgnited As String,  _
                    ByVal Age As Integer,  _
                    ByVal Gender As String,  _
                    ByVal ContributingFactors As String,  _
                    ByVal EquipmentInvolved As String,  _
                    ByVal EquipmentPowerSource As String,  _
                    ByVal BusinessName As String,  _
                    ByVal OwnerFirstName As String,  _
                    ByVal OwnerLastName As String,  _
                    ByVal OwnerMI As String,  _
                    ByVal OwnerSuffix As String,  _
                    ByVal AddressSameAsIncident As ULong,  _
                    ByVal OwnerAddress As String,  _
                    ByVal OwnerStreetPrefix As String,  _
                    ByVal OwnerStreetName As String,  _
                    ByVal OwnerStreetType As String,  _
                    ByVal OwnerStreetSuffix As String,  _
                    ByVal OwnerPOBox As String,  _
                    ByVal OwnerAppartment_Room As String,  _
                    ByVal OwnerCity As String,  _
                    ByVal OwnerState As String,  _
                    ByVal OwnerZipCode As String,  _
                    ByVal MobilePropertyInvolved As String,  _
                    ByVal MobilePropertyType As String,  _
                    ByVal MobilePropertyMake As String,  _
                    ByVal MoblePropertyModel As String,  _
                    ByVal MoblePropertyLicencePlate As String,  _
                    ByVal MoblePropertyYear As String,  _
                    ByVal MoblePropertyState As String,  _
                    ByVal MoblePropertyVinNumber As String,  _
                    ByVal StoriesAboveGrade As Integer,  _
                    ByVal StoriesBelowGrade As Integer,  _
                    ByVal BuildingLenghtFeet As Integer,  _
                    ByVal BuildingWidthFeet As Integer,  _
                    ByVal StoryOfFireOrigin As Integer,  _
                    ByVal DetectorPresent As Integer,  _
                    ByVal DetectorType As Integer,  _
                    ByVal DetectorPower As Integer,  _
                    ByVal DetectorOperation As Integer,  _
                    ByVal DetectorEffectiveness As Integer,  _
                    ByVal DetectorFailure As Integer,  _
                    ByVal SprinklerPresent As Integer,  _
                    ByVal SprinklerType As Integer,  _
                    ByVal SprinklerOperation As Integer,  _
                    ByVal NumberOfHeadsActivated As Integer,  _
                    ByVal SprinklerFailure As Integer,  _
                    ByVal TransactionType As Integer,  _
                    ByVal MutualAidThierState As String,  _
                    ByVal WildlandAcresBurned As Integer,  _
                    ByVal NumberOfBuildingsInvolved As Integer,  _
                    ByVal NumberOfFloorsWithMinorDamage As Integer,  _
                    ByVal NumberOfFloorsWithSignificantDamage As Integer,  _
                    ByVal NumberOfFloorsWithHeavyDamage As Integer,  _
                    ByVal NumberOfFloorsWithExtremeDamage As Integer,  _
                    ByVal FireSuppressionFactors As String,  _
                    ByVal EquipmentBrand As String,  _
                    ByVal EquipmentModel As String,  _
                    ByVal EquipmentSerialNumber As String,  _
                    ByVal EquipmentYear As String,  _
                    ByVal UNNumber As String,  _
                    ByVal DotHazardClass As String,  _
                    ByVal CASRegistrantion As String,  _
                    ByVal ChemicalName As String,  _
                    ByVal ContainerType As String,  _
                    ByVal ContainerCapacity As Integer,  _
                    ByVal CapacityUnits As String,  _
                    ByVal AmountReleased As Integer,  _
                    ByVal ReleasedUnits As String,  _
                    ByVal PhysicalState As String,  _
                    ByVal ReleasedInto As String,  _
                    ByVal ErrorChecked As ULong,  _
                    ByVal SentToNFIRS As ULong,  _
                    ByVal Narrative As String,  _
                    ByVal RipAndRun As String,  _
                    ByVal CauseOfIgnition As String,  _
                    ByVal HumanFactors As String,  _
                    ByVal EquipmentPortability As String,  _
                    ByVal StructureType As String,  _
                    ByVal BuildingStatus As String,  _
                    ByVal FireSpread As String,  _
                    ByVal SupplementalLocation As String,  _
                    ByVal Station As Integer) As IncidentsRow
            Dim rowIncidentsRow As IncidentsRow = CType(Me.NewRow,IncidentsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, IncidentNFIRS, MyFDIDNumber, MyState, IncidentDescription, LocalIncidentNumber, IncidentTypeNFIRS, LOSAPCallType, LocNumberPost, LocStreetName, LocStreetType, DispatchDateNFIRS, DispatchTimeNFIRS, EnrouteDateNFIRS, EnrouteTimeNFIRS, OnSceneDateNFIRS, OnSceneTimeNFIRS, CloseDateNFIRS, CloseTimeNFIRS, Name, Phone, City, ZipCode, State, LocCrossStreet, Direction, LocPrefix, LocSuffix, Appartment, PrimaryActionTaken, AdditionalActionTaken1, ApparatusSupression, ApparatusEMS, ApparatusOther, PersonelSupression, PersonelEMS, PersonelOther, MutualAidType, ThierFDIDNumber, ThierIncidentNumber, OfficerInCharge, OfficerFilingReport, AthorizationDate, LosapPoints, PropertyLoss, ContentLoss, PreIncidentPropertyValue, PreIncidentContentValue, MixedPropertyUse, PropertyUse, NumberOfResidentialUnitsInBuilding, JuvenileArson, FireServiceInjuries, FireServiceDeaths, CivilianInjuries, CivilianDeaths, HazardousMaterialsRelease, AreaOfFireOrigin, HeatSource, ItemFirstIgnited, TypeOfMateialFirstIgnited, Age, Gender, ContributingFactors, EquipmentInvolved, EquipmentPowerSource, BusinessName, OwnerFirstName, OwnerLastName, OwnerMI, OwnerSuffix, AddressSameAsIncident, OwnerAddress, OwnerStreetPrefix, OwnerStreetName, OwnerStreetType, OwnerStreetSuffix, OwnerPOBox, OwnerAppartment_Room, OwnerCity, OwnerState, OwnerZipCode, MobilePropertyInvolved, MobilePropertyType, MobilePropertyMake, MoblePropertyModel, MoblePropertyLicencePlate, MoblePropertyYear, MoblePropertyState, MoblePropertyVinNumber, StoriesAboveGrade, StoriesBelowGrade, BuildingLenghtFeet, BuildingWidthFeet, StoryOfFireOrigin, DetectorPresent, DetectorType, DetectorPower, DetectorOperation, DetectorEffectiveness, DetectorFailure, SprinklerPresent, SprinklerType, SprinklerOperation, NumberOfHeadsActivated, SprinklerFailure, TransactionType, MutualAidThierState, WildlandAcresBurned, NumberOfBuildingsInvolved, NumberOfFloorsWithMinorDamage, NumberOfFloorsWithSignificantDamage, NumberOfFloorsWithHeavyDamage, NumberOfFloorsWithExtremeDamage, FireSuppressionFactors, EquipmentBrand, EquipmentModel, EquipmentSerialNumber, EquipmentYear, UNNumber, DotHazardClass, CASRegistrantion, ChemicalName, ContainerType, ContainerCapacity, CapacityUnits, AmountReleased, ReleasedUnits, PhysicalState, ReleasedInto, ErrorChecked, SentToNFIRS, Narrative, RipAndRun, CauseOfIgnition, HumanFactors, EquipmentPortability, StructureType, BuildingStatus, FireSpread, SupplementalLocation, Station}
            If (Not (parentCustomersRowByfk_Incidents_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_Incidents_Customers(0)
            End If
            rowIncidentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIncidentsRow)
            Return rowIncidentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIncidentID(ByVal IncidentID As Integer) As IncidentsRow
            Return CType(Me.Rows.Find(New Object() {IncidentID}),IncidentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IncidentsDataTable = CType(MyBase.Clone,IncidentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IncidentsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIncidentID = MyBase.Columns("IncidentID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncidentNFIRS = MyBase.Columns("IncidentNFIRS")
            Me.columnMyFDIDNumber = MyBase.Columns("MyFDIDNumber")
            Me.columnMyState = MyBase.Columns("MyState")
            Me.columnIncidentDescription = MyBase.Columns("IncidentDescription")
            Me.columnLocalIncidentNumber = MyBase.Columns("LocalIncidentNumber")
            Me.columnIncidentTypeNFIRS = MyBase.Columns("IncidentTypeNFIRS")
            Me.columnLOSAPCallType = MyBase.Columns("LOSAPCallType")
            Me.columnLocNumberPost = MyBase.Columns("LocNumberPost")
            Me.columnLocStreetName = MyBase.Columns("LocStreetName")
            Me.columnLocStreetType = MyBase.Columns("LocStreetType")
            Me.columnDispatchDateNFIRS = MyBase.Columns("DispatchDateNFIRS")
            Me.columnDispatchTimeNFIRS = MyBase.Columns("DispatchTimeNFIRS")
            Me.columnEnrouteDateNFIRS = MyBase.Columns("EnrouteDateNFIRS")
            Me.columnEnrouteTimeNFIRS = MyBase.Columns("EnrouteTimeNFIRS")
            Me.columnOnSceneDateNFIRS = MyBase.Columns("OnSceneDateNFIRS")
            Me.columnOnSceneTimeNFIRS = MyBase.Columns("OnSceneTimeNFIRS")
            Me.columnCloseDateNFIRS = MyBase.Columns("CloseDateNFIRS")
            Me.columnCloseTimeNFIRS = MyBase.Columns("CloseTimeNFIRS")
            Me.columnName = MyBase.Columns("Name")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnCity = MyBase.Columns("City")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnState = MyBase.Columns("State")
            Me.columnLocCrossStreet = MyBase.Columns("LocCrossStreet")
            Me.columnDirection = MyBase.Columns("Direction")
            Me.columnLocPrefix = MyBase.Columns("LocPrefix")
            Me.columnLocSuffix = MyBase.Columns("LocSuffix")
            Me.columnAppartment = MyBase.Columns("Appartment")
            Me.columnPrimaryActionTaken = MyBase.Columns("PrimaryActionTaken")
            Me.columnAdditionalActionTaken1 = MyBase.Columns("AdditionalActionTaken1")
            Me.columnApparatusSupression = MyBase.Columns("ApparatusSupression")
            Me.columnApparatusEMS = MyBase.Columns("ApparatusEMS")
            Me.columnApparatusOther = MyBase.Columns("ApparatusOther")
            Me.columnPersonelSupression = MyBase.Columns("PersonelSupression")
            Me.columnPersonelEMS = MyBase.Columns("PersonelEMS")
            Me.columnPersonelOther = MyBase.Columns("PersonelOther")
            Me.columnMutualAidType = MyBase.Columns("MutualAidType")
            Me.columnThierFDIDNumber = MyBase.Columns("ThierFDIDNumber")
            Me.columnThierIncidentNumber = MyBase.Columns("ThierIncidentNumber")
            Me.columnOfficerInCharge = MyBase.Columns("OfficerInCharge")
            Me.columnOfficerFilingReport = MyBase.Columns("OfficerFilingReport")
            Me.columnAthorizationDate = MyBase.Columns("AthorizationDate")
            Me.columnLosapPoints = MyBase.Columns("LosapPoints")
            Me.columnPropertyLoss = MyBase.Columns("PropertyLoss")
            Me.columnContentLoss = MyBase.Columns("ContentLoss")
            Me.columnPreIncidentPropertyValue = MyBase.Columns("PreIncidentPropertyValue")
            Me.columnPreIncidentContentValue = MyBase.Columns("PreIncidentContentValue")
            Me.columnMixedPropertyUse = MyBase.Columns("MixedPropertyUse")
            Me.columnPropertyUse = MyBase.Columns("PropertyUse")
            Me.columnNumberOfResidentialUnitsInBuilding = MyBase.Columns("NumberOfResidentialUnitsInBuilding")
            Me.columnJuvenileArson = MyBase.Columns("JuvenileArson")
            Me.columnFireServiceInjuries = MyBase.Columns("FireServiceInjuries")
            Me.columnFireServiceDeaths = MyBase.Columns("FireServiceDeaths")
            Me.columnCivilianInjuries = MyBase.Columns("CivilianInjuries")
            Me.columnCivilianDeaths = MyBase.Columns("CivilianDeaths")
            Me.columnHazardousMaterialsRelease = MyBase.Columns("HazardousMaterialsRelease")
            Me.columnAreaOfFireOrigin = MyBase.Columns("AreaOfFireOrigin")
            Me.columnHeatSource = MyBase.Columns("HeatSource")
            Me.columnItemFirstIgnited = MyBase.Columns("ItemFirstIgnited")
            Me.columnTypeOfMateialFirstIgnited = MyBase.Columns("TypeOfMateialFirstIgnited")
            Me.columnAge = MyBase.Columns("Age")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnContributingFactors = MyBase.Columns("ContributingFactors")
            Me.columnEquipmentInvolved = MyBase.Columns("EquipmentInvolved")
            Me.columnEquipmentPowerSource = MyBase.Columns("EquipmentPowerSource")
            Me.columnBusinessName = MyBase.Columns("BusinessName")
            Me.columnOwnerFirstName = MyBase.Columns("OwnerFirstName")
            Me.columnOwnerLastName = MyBase.Columns("OwnerLastName")
            Me.columnOwnerMI = MyBase.Columns("OwnerMI")
            Me.columnOwnerSuffix = MyBase.Columns("OwnerSuffix")
            Me.columnAddressSameAsIncident = MyBase.Columns("AddressSameAsIncident")
            Me.columnOwnerAddress = MyBase.Columns("OwnerAddress")
            Me.columnOwnerStreetPrefix = MyBase.Columns("OwnerStreetPrefix")
            Me.columnOwnerStreetName = MyBase.Columns("OwnerStreetName")
            Me.columnOwnerStreetType = MyBase.Columns("OwnerStreetType")
            Me.columnOwnerStreetSuffix = MyBase.Columns("OwnerStreetSuffix")
            Me.columnOwnerPOBox = MyBase.Columns("OwnerPOBox")
            Me.columnOwnerAppartment_Room = MyBase.Columns("OwnerAppartment_Room")
            Me.columnOwnerCity = MyBase.Columns("OwnerCity")
            Me.columnOwnerState = MyBase.Columns("OwnerState")
            Me.columnOwnerZipCode = MyBase.Columns("OwnerZipCode")
            Me.columnMobilePropertyInvolved = MyBase.Columns("MobilePropertyInvolved")
            Me.columnMobilePropertyType = MyBase.Columns("MobilePropertyType")
            Me.columnMobilePropertyMake = MyBase.Columns("MobilePropertyMake")
            Me.columnMoblePropertyModel = MyBase.Columns("MoblePropertyModel")
            Me.columnMoblePropertyLicencePlate = MyBase.Columns("MoblePropertyLicencePlate")
            Me.columnMoblePropertyYear = MyBase.Columns("MoblePropertyYear")
            Me.columnMoblePropertyState = MyBase.Columns("MoblePropertyState")
            Me.columnMoblePropertyVinNumber = MyBase.Columns("MoblePropertyVinNumber")
            Me.columnStoriesAboveGrade = MyBase.Columns("StoriesAboveGrade")
            Me.columnStoriesBelowGrade = MyBase.Columns("StoriesBelowGrade")
            Me.columnBuildingLenghtFeet = MyBase.Columns("BuildingLenghtFeet")
            Me.columnBuildingWidthFeet = MyBase.Columns("BuildingWidthFeet")
            Me.columnStoryOfFireOrigin = MyBase.Columns("StoryOfFireOrigin")
            Me.columnDetectorPresent = MyBase.Columns("DetectorPresent")
            Me.columnDetectorType = MyBase.Columns("DetectorType")
            Me.columnDetectorPower = MyBase.Columns("DetectorPower")
            Me.columnDetectorOperation = MyBase.Columns("DetectorOperation")
            Me.columnDetectorEffectiveness = MyBase.Columns("DetectorEffectiveness")
            Me.columnDetectorFailure = MyBase.Columns("DetectorFailure")
            Me.columnSprinklerPresent = MyBase.Columns("SprinklerPresent")
            Me.columnSprinklerType = MyBase.Columns("SprinklerType")
            Me.columnSprinklerOperation = MyBase.Columns("SprinklerOperation")
            Me.columnNumberOfHeadsActivated = MyBase.Columns("NumberOfHeadsActivated")
            Me.columnSprinklerFailure = MyBase.Columns("SprinklerFailure")
            Me.columnTransactionType = MyBase.Columns("TransactionType")
            Me.columnMutualAidThierState = MyBase.Columns("MutualAidThierState")
            Me.columnWildlandAcresBurned = MyBase.Columns("WildlandAcresBurned")
            Me.columnNumberOfBuildingsInvolved = MyBase.Columns("NumberOfBuildingsInvolved")
            Me.columnNumberOfFloorsWithMinorDamage = MyBase.Columns("NumberOfFloorsWithMinorDamage")
            Me.columnNumberOfFloorsWithSignificantDamage = MyBase.Columns("NumberOfFloorsWithSignificantDamage")
            Me.columnNumberOfFloorsWithHeavyDamage = MyBase.Columns("NumberOfFloorsWithHeavyDamage")
            Me.columnNumberOfFloorsWithExtremeDamage = MyBase.Columns("NumberOfFloorsWithExtremeDamage")
            Me.columnFireSuppressionFactors = MyBase.Columns("FireSuppressionFactors")
            Me.columnEquipmentBrand = MyBase.Columns("EquipmentBrand")
            Me.columnEquipmentModel = MyBase.Columns("EquipmentModel")
            Me.columnEquipmentSerialNumber = MyBase.Columns("EquipmentSerialNumber")
            Me.columnEquipmentYear = MyBase.Columns("EquipmentYear")
            Me.columnUNNumber = MyBase.Columns("UNNumber")
            Me.columnDotHazardClass = MyBase.Columns("DotHazardClass")
            Me.columnCASRegistrantion = MyBase.Columns("CASRegistrantion")
            Me.columnChemicalName = MyBase.Columns("ChemicalName")
            Me.columnContainerType = MyBase.Columns("ContainerType")
            Me.columnContainerCapacity = MyBase.Columns("ContainerCapacity")
            Me.columnCapacityUnits = MyBase.Columns("CapacityUnits")
            Me.columnAmountReleased = MyBase.Columns("AmountReleased")
            Me.columnReleasedUnits = MyBase.Columns("ReleasedUnits")
            Me.columnPhysicalState = MyBase.Columns("PhysicalState")
            Me.columnReleasedInto = MyBase.Columns("ReleasedInto")
            Me.columnErrorChecked = MyBase.Columns("ErrorChecked")
            Me.columnSentToNFIRS = MyBase.Columns("SentToNFIRS")
            Me.columnNarrative = MyBase.Columns("Narrative")
            Me.columnRipAndRun = MyBase.Columns("RipAndRun")
            Me.columnCauseOfIgnition = MyBase.Columns("CauseOfIgnition")
            Me.columnHumanFactors = MyBase.Columns("HumanFactors")
            Me.columnEquipmentPortability = MyBase.Columns("EquipmentPortability")
            Me.columnStructureType = MyBase.Columns("StructureType")
            Me.columnBuildingStatus = MyBase.Columns("BuildingStatus")
            Me.columnFireSpread = MyBase.Columns("FireSpread")
            Me.columnSupplementalLocation = MyBase.Columns("SupplementalLocation")
            Me.columnStation = MyBase.Columns("Station")
        End Sub
        
    End Class
    
End Class
