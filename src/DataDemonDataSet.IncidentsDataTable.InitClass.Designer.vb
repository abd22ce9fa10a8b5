Option Strict Off
Option Explicit On

Imports System
Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IncidentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of IncidentsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIncidentID = New Global.System.Data.DataColumn("IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncidentNFIRS = New Global.System.Data.DataColumn("IncidentNFIRS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentNFIRS)
            Me.columnMyFDIDNumber = New Global.System.Data.DataColumn("MyFDIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMyFDIDNumber)
            Me.columnMyState = New Global.System.Data.DataColumn("MyState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMyState)
            Me.columnIncidentDescription = New Global.System.Data.DataColumn("IncidentDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentDescription)
            Me.columnLocalIncidentNumber = New Global.System.Data.DataColumn("LocalIncidentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalIncidentNumber)
            Me.columnIncidentTypeNFIRS = New Global.System.Data.DataColumn("IncidentTypeNFIRS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentTypeNFIRS)
            Me.columnLOSAPCallType = New Global.System.Data.DataColumn("LOSAPCallType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOSAPCallType)
            Me.columnLocNumberPost = New Global.System.Data.DataColumn("LocNumberPost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocNumberPost)
            Me.columnLocStreetName = New Global.System.Data.DataColumn("LocStreetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocStreetName)
            Me.columnLocStreetType = New Global.System.Data.DataColumn("LocStreetType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocStreetType)
            Me.columnDispatchDateNFIRS = New Global.System.Data.DataColumn("DispatchDateNFIRS", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispatchDateNFIRS)
            Me.columnDispatchTimeNFIRS = New Global.System.Data.DataColumn("DispatchTimeNFIRS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispatchTimeNFIRS)
            Me.columnEnrouteDateNFIRS = New Global.System.Data.DataColumn("EnrouteDateNFIRS", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnrouteDateNFIRS)
            Me.columnEnrouteTimeNFIRS = New Global.System.Data.DataColumn("EnrouteTimeNFIRS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnrouteTimeNFIRS)
            Me.columnOnSceneDateNFIRS = New Global.System.Data.DataColumn("OnSceneDateNFIRS", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnSceneDateNFIRS)
            Me.columnOnSceneTimeNFIRS = New Global.System.Data.DataColumn("OnSceneTimeNFIRS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnSceneTimeNFIRS)
            Me.columnCloseDateNFIRS = New Global.System.Data.DataColumn("CloseDateNFIRS", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseDateNFIRS)
            Me.columnCloseTimeNFIRS = New Global.System.Data.DataColumn("CloseTimeNFIRS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseTimeNFIRS)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnLocCrossStreet = New Global.System.Data.DataColumn("LocCrossStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocCrossStreet)
            Me.columnDirection = New Global.System.Data.DataColumn("Direction", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirection)
            Me.columnLocPrefix = New Global.System.Data.DataColumn("LocPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocPrefix)
            Me.columnLocSuffix = New Global.System.Data.DataColumn("LocSuffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocSuffix)
            Me.columnAppartment = New Global.System.Data.DataColumn("Appartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppartment)
            Me.columnPrimaryActionTaken = New Global.System.Data.DataColumn("PrimaryActionTaken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryActionTaken)
            Me.columnAdditionalActionTaken1 = New Global.System.Data.DataColumn("AdditionalActionTaken1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalActionTaken1)
            Me.columnApparatusSupression = New Global.System.Data.DataColumn("ApparatusSupression", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparatusSupression)
            Me.columnApparatusEMS = New Global.System.Data.DataColumn("ApparatusEMS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparatusEMS)
            Me.columnApparatusOther = New Global.System.Data.DataColumn("ApparatusOther", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparatusOther)
            Me.columnPersonelSupression = New Global.System.Data.DataColumn("PersonelSupression", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonelSupression)
            Me.columnPersonelEMS = New Global.System.Data.DataColumn("PersonelEMS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonelEMS)
            Me.columnPersonelOther = New Global.System.Data.DataColumn("PersonelOther", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonelOther)
            Me.columnMutualAidType = New Global.System.Data.DataColumn("MutualAidType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMutualAidType)
            Me.columnThierFDIDNumber = New Global.System.Data.DataColumn("ThierFDIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThierFDIDNumber)
            Me.columnThierIncidentNumber = New Global.System.Data.DataColumn("ThierIncidentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThierIncidentNumber)
            Me.columnOfficerInCharge = New Global.System.Data.DataColumn("OfficerInCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficerInCharge)
            Me.columnOfficerFilingReport = New Global.System.Data.DataColumn("OfficerFilingReport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficerFilingReport)
            Me.columnAthorizationDate = New Global.System.Data.DataColumn("AthorizationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAthorizationDate)
            Me.columnLosapPoints = New Global.System.Data.DataColumn("LosapPoints", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLosapPoints)
            Me.columnPropertyLoss = New Global.System.Data.DataColumn("PropertyLoss", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyLoss)
            Me.columnContentLoss = New Global.System.Data.DataColumn("ContentLoss", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentLoss)
            Me.columnPreIncidentPropertyValue = New Global.System.Data.DataColumn("PreIncidentPropertyValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreIncidentPropertyValue)
            Me.columnPreIncidentContentValue = New Global.System.Data.DataColumn("PreIncidentContentValue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreIncidentContentValue)
            Me.columnMixedPropertyUse = New Global.System.Data.DataColumn("MixedPropertyUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMixedPropertyUse)
            Me.columnPropertyUse = New Global.System.Data.DataColumn("PropertyUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyUse)
            Me.columnNumberOfResidentialUnitsInBuilding = New Global.System.Data.DataColumn("NumberOfResidentialUnitsInBuilding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfResidentialUnitsInBuilding)
            Me.columnJuvenileArson = New Global.System.Data.DataColumn("JuvenileArson", GetType(Global.System.UInt64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuvenileArson)
            Me.columnFireServiceInjuries = New Global.System.Data.DataColumn("FireServiceInjuries", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFireServiceInjuries)
            Me.columnFireServiceDeaths = New Global.System.Data.DataColumn("FireServiceDeaths", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFireServiceDeaths)
            Me.columnCivilianInjuries = New Global.System.Data.DataColumn("CivilianInjuries", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCivilianInjuries)
            Me.columnCivilianDeaths = New Global.System.Data.DataColumn("CivilianDeaths", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCivilianDeaths)
            Me.columnHazardousMaterialsRelease = New Global.System.Data.DataColumn("HazardousMaterialsRelease", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHazardousMaterialsRelease)
            Me.columnAreaOfFireOrigin = New Global.System.Data.DataColumn("AreaOfFireOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaOfFireOrigin)
            Me.columnHeatSource = New Global.System.Data.DataColumn("HeatSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeatSource)
            Me.columnItemFirstIgnited = New Global.System.Data.DataColumn("ItemFirstIgnited", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemFirstIgnited)
            Me.columnTypeOfMateialFirstIgnited = New Global.System.Data.DataColumn("TypeOfMateialFirstIgnited", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfMateialFirstIgnited)
            Me.columnAge = New Global.System.Data.DataColumn("Age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnContributingFactors = New Global.System.Data.DataColumn("ContributingFactors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributingFactors)
            Me.columnEquipmentInvolved = New Global.System.Data.DataColumn("EquipmentInvolved", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentInvolved)
            Me.columnEquipmentPowerSource = New Global.System.Data.DataColumn("EquipmentPowerSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentPowerSource)
            Me.columnBusinessName = New Global.System.Data.DataColumn("BusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessName)
            Me.columnOwnerFirstName = New Global.System.Data.DataColumn("OwnerFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerFirstName)
            Me.columnOwnerLastName = New Global.System.Data.DataColumn("OwnerLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerLastName)
            Me.columnOwnerMI = New Global.System.Data.DataColumn("OwnerMI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerMI)
            Me.columnOwnerSuffix = New Global.System.Data.DataColumn("OwnerSuffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerSuffix)
            Me.columnAddressSameAsIncident = New Global.System.Data.DataColumn("AddressSameAsIncident", GetType(Global.System.UInt64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressSameAsIncident)
            Me.columnOwnerAddress = New Global.System.Data.DataColumn("OwnerAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress)
            Me.columnOwnerStreetPrefix = New Global.System.Data.DataColumn("OwnerStreetPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerStreetPrefix)
            Me.columnOwnerStreetName = New Global.System.Data.DataColumn("OwnerStreetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerStreetName)
            Me.columnOwnerStreetType = New Global.System.Data.DataColumn("OwnerStreetType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerStreetType)
            Me.columnOwnerStreetSuffix = New Global.System.Data.DataColumn("OwnerStreetSuffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerStreetSuffix)
            Me.columnOwnerPOBox = New Global.System.Data.DataColumn("OwnerPOBox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerPOBox)
            Me.columnOwnerAppartment_Room = New Global.System.Data.DataColumn("OwnerAppartment_Room", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAppartment_Room)
            Me.columnOwnerCity = New Global.System.Data.DataColumn("OwnerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerCity)
            Me.columnOwnerState = New Global.System.Data.DataColumn("OwnerState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerState)
            Me.columnOwnerZipCode = New Global.System.Data.DataColumn("OwnerZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerZipCode)
            Me.columnMobilePropertyInvolved = New Global.System.Data.DataColumn("MobilePropertyInvolved", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobilePropertyInvolved)
            Me.columnMobilePropertyType = New Global.System.Data.DataColumn("MobilePropertyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobilePropertyType)
            Me.columnMobilePropertyMake = New Global.System.Data.DataColumn("MobilePropertyMake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobilePropertyMake)
            Me.columnMoblePropertyModel = New Global.System.Data.DataColumn("MoblePropertyModel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoblePropertyModel)
            Me.columnMoblePropertyLicencePlate = New Global.System.Data.DataColumn("MoblePropertyLicencePlate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoblePropertyLicencePlate)
            Me.columnMoblePropertyYear = New Global.System.Data.DataColumn("MoblePropertyYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoblePropertyYear)
            Me.columnMoblePropertyState = New Global.System.Data.DataColumn("MoblePropertyState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoblePropertyState)
            Me.columnMoblePropertyVinNumber = New Global.System.Data.DataColumn("MoblePropertyVinNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoblePropertyVinNumber)
            Me.columnStoriesAboveGrade = New Global.System.Data.DataColumn("StoriesAboveGrade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoriesAboveGrade)
            Me.columnStoriesBelowGrade = New Global.System.Data.DataColumn("StoriesBelowGrade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoriesBelowGrade)
            Me.columnBuildingLenghtFeet = New Global.System.Data.DataColumn("BuildingLenghtFeet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingLenghtFeet)
            Me.columnBuildingWidthFeet = New Global.System.Data.DataColumn("BuildingWidthFeet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingWidthFeet)
            Me.columnStoryOfFireOrigin = New Global.System.Data.DataColumn("StoryOfFireOrigin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoryOfFireOrigin)
            Me.columnDetectorPresent = New Global.System.Data.DataColumn("DetectorPresent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetectorPresent)
            Me.columnDetectorType = New Global.System.Data.DataColumn("DetectorType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetectorType)
            Me.columnDetectorPower = New Global.System.Data.DataColumn("DetectorPower", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetectorPower)
            Me.columnDetectorOperation = New Global.System.Data.DataColumn("DetectorOperation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetectorOperation)
            Me.columnDetectorEffectiveness = New Global.System.Data.DataColumn("DetectorEffectiveness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetectorEffectiveness)
            Me.columnDetectorFailure = New Global.System.Data.DataColumn("DetectorFailure", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetectorFailure)
            Me.columnSprinklerPresent = New Global.System.Data.DataColumn("SprinklerPresent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSprinklerPresent)
            Me.columnSprinklerType = New Global.System.Data.DataColumn("SprinklerType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSprinklerType)
            Me.columnSprinklerOperation = New Global.System.Data.DataColumn("SprinklerOperation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSprinklerOperation)
            Me.columnNumberOfHeadsActivated = New Global.System.Data.DataColumn("NumberOfHeadsActivated", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfHeadsActivated)
            Me.columnSprinklerFailure = New Global.System.Data.DataColumn("SprinklerFailure", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSprinklerFailure)
            Me.columnTransactionType = New Global.System.Data.DataColumn("TransactionType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionType)
            Me.columnMutualAidThierState = New Global.System.Data.DataColumn("MutualAidThierState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMutualAidThierState)
            Me.columnWildlandAcresBurned = New Global.System.Data.DataColumn("WildlandAcresBurned", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWildlandAcresBurned)
            Me.columnNumberOfBuildingsInvolved = New Global.System.Data.DataColumn("NumberOfBuildingsInvolved", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfBuildingsInvolved)
            Me.columnNumberOfFloorsWithMinorDamage = New Global.System.Data.DataColumn("NumberOfFloorsWithMinorDamage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfFloorsWithMinorDamage)
            Me.columnNumberOfFloorsWithSignificantDamage = New Global.System.Data.DataColumn("NumberOfFloorsWithSignificantDamage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfFloorsWithSignificantDamage)
            Me.columnNumberOfFloorsWithHeavyDamage = New Global.System.Data.DataColumn("NumberOfFloorsWithHeavyDamage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfFloorsWithHeavyDamage)
            Me.columnNumberOfFloorsWithExtremeDamage = New Global.System.Data.DataColumn("NumberOfFloorsWithExtremeDamage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfFloorsWithExtremeDamage)
            Me.columnFireSuppressionFactors = New Global.System.Data.DataColumn("FireSuppressionFactors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFireSuppressionFactors)
            Me.columnEquipmentBrand = New Global.System.Data.DataColumn("EquipmentBrand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentBrand)
            Me.columnEquipmentModel = New Global.System.Data.DataColumn("EquipmentModel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentModel)
            Me.columnEquipmentSerialNumber = New Global.System.Data.DataColumn("EquipmentSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentSerialNumber)
            Me.columnEquipmentYear = New Global.System.Data.DataColumn("EquipmentYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentYear)
            Me.columnUNNumber = New Global.System.Data.DataColumn("UNNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNNumber)
            Me.columnDotHazardClass = New Global.System.Data.DataColumn("DotHazardClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDotHazardClass)
            Me.columnCASRegistrantion = New Global.System.Data.DataColumn("CASRegistrantion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCASRegistrantion)
            Me.columnChemicalName = New Global.System.Data.DataColumn("ChemicalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChemicalName)
            Me.columnContainerType = New Global.System.Data.DataColumn("ContainerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerType)
            Me.columnContainerCapacity = New Global.System.Data.DataColumn("ContainerCapacity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerCapacity)
            Me.columnCapacityUnits = New Global.System.Data.DataColumn("CapacityUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapacityUnits)
            Me.columnAmountReleased = New Global.System.Data.DataColumn("AmountReleased", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountReleased)
            Me.columnReleasedUnits = New Global.System.Data.DataColumn("ReleasedUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleasedUnits)
            Me.columnPhysicalState = New Global.System.Data.DataColumn("PhysicalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalState)
            Me.columnReleasedInto = New Global.System.Data.DataColumn("ReleasedInto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleasedInto)
            Me.columnErrorChecked = New Global.System.Data.DataColumn("ErrorChecked", GetType(Global.System.UInt64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorChecked)
            Me.columnSentToNFIRS = New Global.System.Data.DataColumn("SentToNFIRS", GetType(Global.System.UInt64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSentToNFIRS)
            Me.columnNarrative = New Global.System.Data.DataColumn("Narrative", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNarrative)
            Me.columnRipAndRun = New Global.System.Data.DataColumn("RipAndRun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRipAndRun)
            Me.columnCauseOfIgnition = New Global.System.Data.DataColumn("CauseOfIgnition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCauseOfIgnition)
            Me.columnHumanFactors = New Global.System.Data.DataColumn("HumanFactors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHumanFactors)
            Me.columnEquipmentPortability = New Global.System.Data.DataColumn("EquipmentPortability", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentPortability)
            Me.columnStructureType = New Global.System.Data.DataColumn("StructureType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStructureType)
            Me.columnBuildingStatus = New Global.System.Data.DataColumn("BuildingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuildingStatus)
            Me.columnFireSpread = New Global.System.Data.DataColumn("FireSpread", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFireSpread)
            Me.columnSupplementalLocation = New Global.System.Data.DataColumn("SupplementalLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplementalLocation)
            Me.columnStation = New Global.System.Data.DataColumn("Station", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStation)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIncidentID}, true))
            Me.columnIncidentID.AutoIncrement = true
            Me.columnIncidentID.AutoIncrementSeed = -1
            Me.columnIncidentID.AutoIncrementStep = -1
            Me.columnIncidentID.AllowDBNull = false
            Me.columnIncidentID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnMyFDIDNumber.MaxLength = 45
            Me.columnMyState.MaxLength = 4
            Me.columnIncidentDescription.MaxLength = 255
            Me.columnLocalIncidentNumber.MaxLength = 255
            Me.columnIncidentTypeNFIRS.MaxLength = 255
            Me.columnLOSAPCallType.MaxLength = 255
            Me.columnLocNumberPost.MaxLength = 45
            Me.columnLocStreetName.MaxLength = 255
            Me.columnLocStreetType.MaxLength = 45
            Me.columnDispatchTimeNFIRS.MaxLength = 8
            Me.columnEnrouteTimeNFIRS.MaxLength = 8
            Me.columnOnSceneTimeNFIRS.MaxLength = 8
            Me.columnCloseTimeNFIRS.MaxLength = 8
            Me.columnName.MaxLength = 255
            Me.columnPhone.MaxLength = 45
            Me.columnCity.MaxLength = 255
            Me.columnZipCode.MaxLength = 45
            Me.columnState.MaxLength = 4
            Me.columnLocCrossStreet.MaxLength = 255
            Me.columnLocPrefix.MaxLength = 8
            Me.columnLocSuffix.MaxLength = 8
            Me.columnAppartment.MaxLength = 45
            Me.columnPrimaryActionTaken.MaxLength = 255
            Me.columnAdditionalActionTaken1.MaxLength = 255
            Me.columnApparatusSupression.DefaultValue = CType(0,Object)
            Me.columnApparatusEMS.DefaultValue = CType(0,Object)
            Me.columnApparatusOther.DefaultValue = CType(0,Object)
            Me.columnPersonelSupression.DefaultValue = CType(0,Object)
            Me.columnPersonelEMS.DefaultValue = CType(0,Object)
            Me.columnPersonelOther.DefaultValue = CType(0,Object)
            Me.columnThierFDIDNumber.MaxLength = 45
            Me.columnThierIncidentNumber.MaxLength = 45
            Me.columnOfficerInCharge.MaxLength = 45
            Me.columnOfficerFilingReport.MaxLength = 45
            Me.columnLosapPoints.DefaultValue = CType(1,Object)
            Me.columnPropertyLoss.DefaultValue = CType(0,Object)
            Me.columnContentLoss.DefaultValue = CType(0,Object)
            Me.columnPreIncidentPropertyValue.DefaultValue = CType(0,Object)
            Me.columnPreIncidentContentValue.DefaultValue = CType(0,Object)
            Me.columnMixedPropertyUse.MaxLength = 255
            Me.columnPropertyUse.MaxLength = 255
            Me.columnNumberOfResidentialUnitsInBuilding.DefaultValue = CType(0,Object)
            Me.columnJuvenileArson.DefaultValue = CType(0UL,Object)
            Me.columnFireServiceInjuries.DefaultValue = CType(0,Object)
            Me.columnFireServiceDeaths.DefaultValue = CType(0,Object)
            Me.columnCivilianInjuries.DefaultValue = CType(0,Object)
            Me.columnCivilianDeaths.DefaultValue = CType(0,Object)
            Me.columnAreaOfFireOrigin.MaxLength = 255
            Me.columnHeatSource.MaxLength = 255
            Me.columnItemFirstIgnited.MaxLength = 255
            Me.columnTypeOfMateialFirstIgnited.MaxLength = 255
            Me.columnGender.MaxLength = 8
            Me.columnContributingFactors.MaxLength = 255
            Me.columnEquipmentInvolved.MaxLength = 255
            Me.columnEquipmentPowerSource.MaxLength = 255
            Me.columnBusinessName.MaxLength = 255
            Me.columnOwnerFirstName.MaxLength = 255
            Me.columnOwnerLastName.MaxLength = 255
            Me.columnOwnerMI.MaxLength = 8
            Me.columnOwnerSuffix.MaxLength = 8
            Me.columnOwnerAddress.MaxLength = 255
            Me.columnOwnerStreetPrefix.MaxLength = 255
            Me.columnOwnerStreetName.MaxLength = 255
            Me.columnOwnerStreetType.MaxLength = 8
            Me.columnOwnerStreetSuffix.MaxLength = 8
            Me.columnOwnerPOBox.MaxLength = 45
            Me.columnOwnerAppartment_Room.MaxLength = 45
            Me.columnOwnerCity.MaxLength = 255
            Me.columnOwnerState.MaxLength = 8
            Me.columnOwnerZipCode.MaxLength = 45
            Me.columnMobilePropertyInvolved.MaxLength = 255
            Me.columnMobilePropertyType.MaxLength = 255
            Me.columnMobilePropertyMake.MaxLength = 255
            Me.columnMoblePropertyModel.MaxLength = 255
            Me.columnMoblePropertyLicencePlate.MaxLength = 45
            Me.columnMoblePropertyYear.MaxLength = 8
            Me.columnMoblePropertyState.MaxLength = 8
            Me.columnMoblePropertyVinNumber.MaxLength = 45
            Me.columnStoriesAboveGrade.DefaultValue = CType(0,Object)
            Me.columnStoriesBelowGrade.DefaultValue = CType(0,Object)
            Me.columnBuildingLenghtFeet.DefaultValue = CType(0,Object)
            Me.columnBuildingWidthFeet.DefaultValue = CType(0,Object)
            Me.columnStoryOfFireOrigin.DefaultValue = CType(0,Object)
            Me.columnDetectorPresent.DefaultValue = CType(9,Object)
            Me.columnDetectorType.DefaultValue = CType(9,Object)
            Me.columnDetectorPower.DefaultValue = CType(9,Object)
            Me.columnDetectorOperation.DefaultValue = CType(9,Object)
            Me.columnDetectorEffectiveness.DefaultValue = CType(9,Object)
            Me.columnDetectorFailure.DefaultValue = CType(9,Object)
            Me.columnSprinklerPresent.DefaultValue = CType(9,Object)
            Me.columnSprinklerType.DefaultValue = CType(9,Object)
            Me.columnSprinklerOperation.DefaultValue = CType(9,Object)
            Me.columnNumberOfHeadsActivated.DefaultValue = CType(0,Object)
            Me.columnSprinklerFailure.DefaultValue = CType(9,Object)
            Me.columnMutualAidThierState.MaxLength = 4
            Me.columnWildlandAcresBurned.DefaultValue = CType(0,Object)
            Me.columnNumberOfBuildingsInvolved.DefaultValue = CType(0,Object)
            Me.columnNumberOfFloorsWithMinorDamage.DefaultValue = CType(0,Object)
            Me.columnNumberOfFloorsWithSignificantDamage.DefaultValue = CType(0,Object)
            Me.columnNumberOfFloorsWithHeavyDamage.DefaultValue = CType(0,Object)
            Me.columnNumberOfFloorsWithExtremeDamage.DefaultValue = CType(0,Object)
            Me.columnFireSuppressionFactors.MaxLength = 255
            Me.columnEquipmentBrand.MaxLength = 255
            Me.columnEquipmentModel.MaxLength = 255
            Me.columnEquipmentSerialNumber.MaxLength = 255
            Me.columnEquipmentYear.MaxLength = 8
            Me.columnUNNumber.MaxLength = 255
            Me.columnDotHazardClass.MaxLength = 255
            Me.columnCASRegistrantion.MaxLength = 255
            Me.columnChemicalName.MaxLength = 255
            Me.columnContainerType.MaxLength = 255
            Me.columnCapacityUnits.MaxLength = 45
            Me.columnReleasedUnits.MaxLength = 45
            Me.columnPhysicalState.MaxLength = 255
            Me.columnReleasedInto.DefaultValue = CType("0",Object)
            Me.columnReleasedInto.MaxLength = 255
            Me.columnErrorChecked.DefaultValue = CType(0UL,Object)
            Me.columnSentToNFIRS.DefaultValue = CType(0UL,Object)
            Me.columnCauseOfIgnition.MaxLength = 255
            Me.columnHumanFactors.MaxLength = 255
            Me.columnEquipmentPortability.MaxLength = 255
            Me.columnStructureType.MaxLength = 255
            Me.columnBuildingStatus.MaxLength = 255
            Me.columnFireSpread.MaxLength = 255
            Me.columnSupplementalLocation.MaxLength = 255
            Me.columnStation.DefaultValue = CType(1,Object)
        End Sub
        
    End Class
    
End Class
