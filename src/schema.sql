-- Data Demon database schema (MariaDB 10.11 / MySQL).
-- One CREATE TABLE per table that the program's SQL, TableAdapters and typed DataSet use.
-- Every table is per customer (Customers_CustomerID) except Customers, Global_Messages,
-- NERIS_TypeList, StreetTypeList and the NERIS code tables type_*_List.
-- Report DataTables (...Report, Education, EquipmentInventory, ...) are queries over these tables.
-- Load: mariadb DATABASE < schema.sql

CREATE TABLE IF NOT EXISTS `Apparatus` (
  `ApparatusID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `ApparatusName` varchar(255) DEFAULT NULL,
  `ManYear` varchar(255) DEFAULT NULL,
  `Description` varchar(255) DEFAULT NULL,
  `ChassisMake` varchar(255) DEFAULT NULL,
  `ChassisModel` varchar(255) DEFAULT NULL,
  `VinNumber` varchar(255) DEFAULT NULL,
  `BodyManufacturer` varchar(255) DEFAULT NULL,
  `Station` varchar(255) DEFAULT NULL,
  `Pump` varchar(255) DEFAULT NULL,
  `Tank` varchar(255) DEFAULT NULL,
  `Foam` varchar(255) DEFAULT NULL,
  `Ladder` varchar(255) DEFAULT NULL,
  `Engine` varchar(255) DEFAULT NULL,
  `Transmission` varchar(255) DEFAULT NULL,
  `Height` varchar(255) DEFAULT NULL,
  `Length` varchar(255) DEFAULT NULL,
  `Weight` varchar(255) DEFAULT NULL,
  `Axles` varchar(255) DEFAULT NULL,
  `LightTower` varchar(255) DEFAULT NULL,
  `Generator` varchar(255) DEFAULT NULL,
  `HydraulicPump` varchar(255) DEFAULT NULL,
  `Seats` varchar(255) DEFAULT NULL,
  `ScheduledRetireDate` date DEFAULT NULL,
  `InserviceDate` date DEFAULT NULL,
  PRIMARY KEY (`ApparatusID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ApparatusAttachments` (
  `ApparatusAttachmentsID` int NOT NULL AUTO_INCREMENT,
  `Apparatus_ApparatusID` int DEFAULT NULL,
  `ApparatusName` varchar(255) DEFAULT NULL,
  `AttachmentFileName` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  PRIMARY KEY (`ApparatusAttachmentsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ApparatusList` (
  `ApparatusListID` int NOT NULL AUTO_INCREMENT,
  `Apparatus` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  PRIMARY KEY (`ApparatusListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ApparatusMaint` (
  `ApparatusMaintID` int NOT NULL AUTO_INCREMENT,
  `Apparatus_ApparatusID` int DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `ScheduledDate` date DEFAULT NULL,
  `CompletedDate` date DEFAULT NULL,
  `MaintItem` varchar(255) DEFAULT NULL,
  `WorkCompletedBy` varchar(255) DEFAULT NULL,
  `Comments` varchar(255) DEFAULT NULL,
  `Odometer` varchar(255) DEFAULT NULL,
  `Cost` decimal(10,2) DEFAULT NULL,
  PRIMARY KEY (`ApparatusMaintID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`),
  CONSTRAINT `fk_ApparatusMaint_Apparatus` FOREIGN KEY (`Apparatus_ApparatusID`) REFERENCES `Apparatus` (`ApparatusID`) ON DELETE CASCADE
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ApprovedByList` (
  `ApprovedByListID` int NOT NULL AUTO_INCREMENT,
  `ApprovedBy` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  PRIMARY KEY (`ApprovedByListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `Attendance` (
  `EventID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `StartTime` varchar(45) DEFAULT NULL,
  `EventType` varchar(255) DEFAULT NULL,
  `Description` varchar(1000) DEFAULT NULL,
  `DrillLength` decimal(10,2) DEFAULT NULL,
  `Instructor` varchar(255) DEFAULT NULL,
  `LosapPoints` decimal(10,2) DEFAULT NULL,
  `Notes` varchar(9999) DEFAULT NULL,
  `OHSAHazzardRecognition` decimal(10,2) DEFAULT NULL,
  `OSHAResponceSafety` decimal(10,2) DEFAULT NULL,
  `OSHAPersonalProtectiveEquipment` decimal(10,2) DEFAULT NULL,
  `OSHAEquipmentSafety` decimal(10,2) DEFAULT NULL,
  `OSHAFireStationSafety` decimal(10,2) DEFAULT NULL,
  `OSHAFireSceneSafety` decimal(10,2) DEFAULT NULL,
  `OSHASelfContaindBreathingApparatus` decimal(10,2) DEFAULT NULL,
  `OSHARecentDevelopmentsInSafety` decimal(10,2) DEFAULT NULL,
  `OSHAHAZMATResponse` decimal(10,2) DEFAULT NULL,
  `OSHABloodBornPathogen` decimal(10,2) DEFAULT NULL,
  `OSHARightToKnow` decimal(10,2) DEFAULT NULL,
  `OSHAWorkPlaceViolence` decimal(10,2) DEFAULT NULL,
  `OSHAFireExtinguishers` decimal(10,2) DEFAULT NULL,
  `OSHABailout` decimal(10,2) DEFAULT NULL,
  `OSHAAccountability` decimal(10,2) DEFAULT NULL,
  `DisplayOnCalendar` bit(1) DEFAULT NULL,
  `ISOCredit` bit(1) DEFAULT NULL,
  `ClassNumber` varchar(255) DEFAULT NULL,
  `FundraiserCredit` bit(1) DEFAULT NULL,
  `LocalTraining` bit(1) DEFAULT NULL,
  `Location` varchar(255) DEFAULT NULL,
  `Reminder` varchar(255) DEFAULT NULL,
  `OriginalEventNumber` varchar(45) DEFAULT NULL,
  `TotalAttendance` int DEFAULT NULL,
  `EventDate` date DEFAULT NULL,
  PRIMARY KEY (`EventID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `AttendanceLink` (
  `AttendanceID` int NOT NULL AUTO_INCREMENT,
  `Attendance_EventID` int DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MemberInformation_MemberID` int DEFAULT NULL,
  `Activity` varchar(255) DEFAULT NULL,
  `TimeStamp` datetime DEFAULT NULL,
  `UserName` varchar(255) DEFAULT NULL,
  `CreditHours` decimal(10,2) DEFAULT NULL,
  `IDNumber` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`AttendanceID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `City_ZipCodeList` (
  `CityID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `City` varchar(255) DEFAULT NULL,
  `State` varchar(255) DEFAULT NULL,
  `ZipCode` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`CityID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `CivillianFireCasualty` (
  `CivillianFireCasualtyID` int NOT NULL AUTO_INCREMENT,
  `ActivityWhenInjured` varchar(255) DEFAULT NULL,
  `Affiliation` varchar(255) DEFAULT NULL,
  `Age` int DEFAULT NULL,
  `CasualtyNumber` int DEFAULT NULL,
  `CauseOfInjury` varchar(255) DEFAULT NULL,
  `ContributingFactors` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `DateTime` datetime DEFAULT NULL,
  `Ethnicity` varchar(255) DEFAULT NULL,
  `FirstName` varchar(255) DEFAULT NULL,
  `Gender` varchar(255) DEFAULT NULL,
  `GeneralLocation` varchar(255) DEFAULT NULL,
  `HumanFactors` varchar(255) DEFAULT NULL,
  `IncidentNFIRS` int DEFAULT NULL,
  `Incidents_IncidentID` int DEFAULT NULL,
  `LastName` varchar(255) DEFAULT NULL,
  `LocationOfIncident` varchar(255) DEFAULT NULL,
  `MiddleInitial` varchar(255) DEFAULT NULL,
  `PriApparentSymtom` varchar(255) DEFAULT NULL,
  `PriAreaOfBodyInjured` varchar(255) DEFAULT NULL,
  `Race` varchar(255) DEFAULT NULL,
  `Severity` varchar(255) DEFAULT NULL,
  `SpecificLocation` varchar(255) DEFAULT NULL,
  `StoryOfIncident` int DEFAULT NULL,
  `StoryOfInjury` int DEFAULT NULL,
  `Suffix` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`CivillianFireCasualtyID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `CommentsList` (
  `CommentsListID` int NOT NULL AUTO_INCREMENT,
  `Comments` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  PRIMARY KEY (`CommentsListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `CompartmentList` (
  `CompartmentListID` int NOT NULL AUTO_INCREMENT,
  `Compartment` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  PRIMARY KEY (`CompartmentListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `Contacts` (
  `ContactsID` int NOT NULL AUTO_INCREMENT,
  `Address` varchar(255) DEFAULT NULL,
  `CompanyFax` varchar(255) DEFAULT NULL,
  `CompanyName` varchar(255) DEFAULT NULL,
  `CompanyPhone` varchar(255) DEFAULT NULL,
  `CompanyServices` varchar(255) DEFAULT NULL,
  `CompanyWebsite` varchar(255) DEFAULT NULL,
  `ContactCellPhone` varchar(255) DEFAULT NULL,
  `ContactEmailAddress` varchar(255) DEFAULT NULL,
  `ContactFirstName` varchar(255) DEFAULT NULL,
  `ContactLastName` varchar(255) DEFAULT NULL,
  `ContactPhone` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Notes` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`ContactsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `CurrentAlerts` (
  `AlertID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `AlarmDescription` varchar(255) DEFAULT NULL,
  `ID` varchar(255) DEFAULT NULL,
  `Member` varchar(255) DEFAULT NULL,
  `Location` varchar(255) DEFAULT NULL,
  `ExpirationDate` date DEFAULT NULL,
  PRIMARY KEY (`AlertID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `Customers` (
  `CustomerID` int NOT NULL AUTO_INCREMENT,
  `Active` bit(1) DEFAULT NULL,
  `FDID` varchar(255) DEFAULT NULL,
  `ImporterName` varchar(255) DEFAULT NULL,
  `neris_id` varchar(255) DEFAULT NULL,
  `neris_secret` varchar(255) DEFAULT NULL,
  `neris_client_id` varchar(255) DEFAULT NULL,
  `Suspended` bit(1) DEFAULT NULL,
  PRIMARY KEY (`CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `DeletedRecords` (
  `DeletedRecordsID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `DeletedTimestamp` datetime DEFAULT NULL,
  `DeletedBy` varchar(255) DEFAULT NULL,
  `DeletedRecord` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`DeletedRecordsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `DrivingHours` (
  `DrivingHoursID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MemberInformation_MemberID` int DEFAULT NULL,
  `DrivingDate` date DEFAULT NULL,
  `DrivingHours` decimal(10,2) DEFAULT NULL,
  `Apparatus` varchar(255) DEFAULT NULL,
  `Instructor` varchar(255) DEFAULT NULL,
  `Comments` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`DrivingHoursID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `EquipmentInspectionList` (
  `LocationID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `EquipmentDescription` varchar(255) DEFAULT NULL,
  `EquipmentType` varchar(255) DEFAULT NULL,
  `Template` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`LocationID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `EquipmentInspections` (
  `EquipmentInspectionID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `InspectionID` int DEFAULT NULL,
  `EquipmentType` varchar(45) DEFAULT NULL,
  `EquipmentDescription` varchar(255) DEFAULT NULL,
  `InspectionItem` varchar(255) DEFAULT NULL,
  `Station` varchar(45) DEFAULT NULL,
  `UserName` varchar(45) DEFAULT NULL,
  `TimeStamp` datetime DEFAULT NULL,
  `Comments` varchar(500) DEFAULT NULL,
  `Checked` varchar(45) DEFAULT NULL,
  PRIMARY KEY (`EquipmentInspectionID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `EquipmentInspectionTemplateList` (
  `InspectionID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Station` varchar(255) DEFAULT NULL,
  `Template` varchar(45) DEFAULT NULL,
  `InspectionItem` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`InspectionID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `EquipmentLocations` (
  `EquipmentLocationsID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `EquipmentLocation` varchar(255) DEFAULT NULL,
  `FireStation` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`EquipmentLocationsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `EquipmentMaint` (
  `EquipmentMaintID` int NOT NULL AUTO_INCREMENT,
  `Inventory_EquipmentID` int DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `ScheduledDate` date DEFAULT NULL,
  `CompletedDate` date DEFAULT NULL,
  `MaintItem` varchar(255) DEFAULT NULL,
  `WorkCompletedBy` varchar(255) DEFAULT NULL,
  `Comments` varchar(1000) DEFAULT NULL,
  `Cost` decimal(10,2) DEFAULT NULL,
  PRIMARY KEY (`EquipmentMaintID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `EventAttachments` (
  `EventAttachmentsID` int NOT NULL AUTO_INCREMENT,
  `AttachmentFileName` varchar(255) DEFAULT NULL,
  `Attendance_EventID` int DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  PRIMARY KEY (`EventAttachmentsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `EventDescriptionList` (
  `EventDescriptionListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `EventDescription` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`EventDescriptionListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `FireServiceCasualty` (
  `FireServiceCasualtyID` int NOT NULL AUTO_INCREMENT,
  `Activity` varchar(255) DEFAULT NULL,
  `Age` int DEFAULT NULL,
  `Assignment` varchar(255) DEFAULT NULL,
  `Career` varchar(255) DEFAULT NULL,
  `Casualty` varchar(255) DEFAULT NULL,
  `CasualtyNumber` int DEFAULT NULL,
  `CauseOfInjury` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Factors` varchar(255) DEFAULT NULL,
  `FirstName` varchar(45) DEFAULT NULL,
  `Gender` varchar(255) DEFAULT NULL,
  `IDNumber` varchar(255) DEFAULT NULL,
  `IncidentNFIRS` int DEFAULT NULL,
  `Incidents_IncidentID` int DEFAULT NULL,
  `InjuryAccured` varchar(255) DEFAULT NULL,
  `InjuryRelated` varchar(255) DEFAULT NULL,
  `LastName` varchar(45) DEFAULT NULL,
  `Manufacturer` varchar(255) DEFAULT NULL,
  `MI` varchar(45) DEFAULT NULL,
  `ModelNumber` varchar(255) DEFAULT NULL,
  `ObjectInvolved` varchar(255) DEFAULT NULL,
  `PhysCondition` varchar(255) DEFAULT NULL,
  `PPE_Fail` varchar(255) DEFAULT NULL,
  `PPE_Item` varchar(255) DEFAULT NULL,
  `PPE_Problem` varchar(255) DEFAULT NULL,
  `PriAreaInjured` varchar(255) DEFAULT NULL,
  `PriSymtom` varchar(255) DEFAULT NULL,
  `Responses` int DEFAULT NULL,
  `SerialNumber` varchar(255) DEFAULT NULL,
  `Severity` varchar(255) DEFAULT NULL,
  `SpecificLoc` varchar(255) DEFAULT NULL,
  `StoryOfInjury` int DEFAULT NULL,
  `Suffix` varchar(45) DEFAULT NULL,
  `TakenTo` varchar(255) DEFAULT NULL,
  `VehicalType` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`FireServiceCasualtyID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `FireStation` (
  `FireStationID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `NFIRSoffset` varchar(255) DEFAULT NULL,
  `FDID` varchar(255) DEFAULT NULL,
  `Station` varchar(255) DEFAULT NULL,
  `Address` varchar(255) DEFAULT NULL,
  `Town` varchar(255) DEFAULT NULL,
  `State` varchar(255) DEFAULT NULL,
  `ZipCode` varchar(255) DEFAULT NULL,
  `PhoneNumber` varchar(255) DEFAULT NULL,
  `FaxNumber` varchar(255) DEFAULT NULL,
  `EmailAdderess` varchar(255) DEFAULT NULL,
  `County` varchar(255) DEFAULT NULL,
  `Fire Offset` int DEFAULT NULL,
  `EMS Offset` int DEFAULT NULL,
  `smtpServerName` varchar(255) DEFAULT NULL,
  `smtpPortNumber` varchar(255) DEFAULT NULL,
  `MyEmailAddress` varchar(255) DEFAULT NULL,
  `MyEmailPassword` varchar(255) DEFAULT NULL,
  `smtpAuthentication` varchar(255) DEFAULT NULL,
  `PopServerName` varchar(255) DEFAULT NULL,
  `popPortNumber` varchar(255) DEFAULT NULL,
  `popAuthentication` varchar(255) DEFAULT NULL,
  `popEmailFilter` varchar(255) DEFAULT NULL,
  `popSubjectFilter` varchar(255) DEFAULT NULL,
  `ApparatusList` varchar(255) DEFAULT NULL,
  `CountyID` varchar(255) DEFAULT NULL,
  `PopEmailAddress` varchar(255) DEFAULT NULL,
  `PopPassword` varchar(255) DEFAULT NULL,
  `EmsID` varchar(255) DEFAULT NULL,
  `EmsApparatus` varchar(255) DEFAULT NULL,
  `AutoLogoutTime` int DEFAULT NULL,
  `PopEmailFilter_2` varchar(255) DEFAULT NULL,
  `PopSubjectFilter_2` varchar(255) DEFAULT NULL,
  `FireOffset_2` int DEFAULT NULL,
  `ApparatusList_2` varchar(255) DEFAULT NULL,
  `BackupPath` varchar(255) DEFAULT NULL,
  `RFIDinstalled` bit(1) DEFAULT NULL,
  `LastUpdate` datetime DEFAULT NULL,
  `UpdateUser` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`FireStationID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `FuelUsage` (
  `FuelUseageID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Vehicle` varchar(255) DEFAULT NULL,
  `Gallons` decimal(10,2) DEFAULT NULL,
  `FuelType` varchar(255) DEFAULT NULL,
  `Member` varchar(255) DEFAULT NULL,
  `Notes` varchar(255) DEFAULT NULL,
  `Odometer` varchar(255) DEFAULT NULL,
  `Cost` decimal(10,2) DEFAULT NULL,
  `FuelDate` date DEFAULT NULL,
  PRIMARY KEY (`FuelUseageID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `Global_Messages` (
  `idGlobal_Messages` int NOT NULL AUTO_INCREMENT,
  `Message` varchar(255) DEFAULT NULL,
  `SoftwareVersion` varchar(255) DEFAULT NULL,
  `SoftwareVersionDD3` varchar(255) DEFAULT NULL,
  `ftpUrl` varchar(255) DEFAULT NULL,
  `ftpPort` varchar(255) DEFAULT NULL,
  `ftpUser` varchar(255) DEFAULT NULL,
  `ftpPW` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`idGlobal_Messages`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `HazMatLevelList` (
  `HazMatLevelListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `HazMatLevel` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`HazMatLevelListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `IncidentAttendance` (
  `IncidentAttendanceID` int NOT NULL AUTO_INCREMENT,
  `ApparatusName` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `FirstName` varchar(255) DEFAULT NULL,
  `IdNumber` varchar(255) DEFAULT NULL,
  `IncidentNumber` varchar(255) DEFAULT NULL,
  `Incidents_IncidentID` int DEFAULT NULL,
  `LastName` varchar(255) DEFAULT NULL,
  `MemberInformation_MemberID` int DEFAULT NULL,
  `NERIS_core_mod_incident_IncidentID` int DEFAULT NULL,
  `OmitFromLosap` bit(1) DEFAULT NULL,
  `Position` varchar(255) DEFAULT NULL,
  `TimeStamp` datetime DEFAULT NULL,
  `UserName` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`IncidentAttendanceID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `IncidentDescriptionList` (
  `IncidentDescriptionListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `IncidentDescription` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`IncidentDescriptionListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `Incidents` (
  `IncidentID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `IncidentNFIRS` int DEFAULT NULL,
  `MyFDIDNumber` varchar(45) DEFAULT NULL,
  `MyState` varchar(4) DEFAULT NULL,
  `IncidentDescription` varchar(255) DEFAULT NULL,
  `LocalIncidentNumber` varchar(255) DEFAULT NULL,
  `IncidentTypeNFIRS` varchar(255) DEFAULT NULL,
  `LOSAPCallType` varchar(255) DEFAULT NULL,
  `LocNumberPost` varchar(45) DEFAULT NULL,
  `LocStreetName` varchar(255) DEFAULT NULL,
  `LocStreetType` varchar(45) DEFAULT NULL,
  `DispatchDateNFIRS` date DEFAULT NULL,
  `DispatchTimeNFIRS` varchar(8) DEFAULT NULL,
  `EnrouteDateNFIRS` date DEFAULT NULL,
  `EnrouteTimeNFIRS` varchar(8) DEFAULT NULL,
  `OnSceneDateNFIRS` date DEFAULT NULL,
  `OnsceneTimeNFIRS` varchar(8) DEFAULT NULL,
  `CloseDateNFIRS` date DEFAULT NULL,
  `CloseTimeNFIRS` varchar(8) DEFAULT NULL,
  `Name` varchar(255) DEFAULT NULL,
  `Phone` varchar(45) DEFAULT NULL,
  `City` varchar(255) DEFAULT NULL,
  `ZipCode` varchar(45) DEFAULT NULL,
  `State` varchar(4) DEFAULT NULL,
  `LocCrossStreet` varchar(255) DEFAULT NULL,
  `Direction` int DEFAULT NULL,
  `LocPrefix` varchar(8) DEFAULT NULL,
  `LocSuffix` varchar(8) DEFAULT NULL,
  `Appartment` varchar(45) DEFAULT NULL,
  `PrimaryActionTaken` varchar(255) DEFAULT NULL,
  `AdditionalActionTaken1` varchar(255) DEFAULT NULL,
  `ApparatusSupression` int DEFAULT NULL,
  `ApparatusEMS` int DEFAULT NULL,
  `ApparatusOther` int DEFAULT NULL,
  `PersonelSupression` int DEFAULT NULL,
  `PersonelEMS` int DEFAULT NULL,
  `PersonelOther` int DEFAULT NULL,
  `MutualAidType` int DEFAULT NULL,
  `ThierFDIDNumber` varchar(45) DEFAULT NULL,
  `ThierIncidentNumber` varchar(45) DEFAULT NULL,
  `OfficerInCharge` varchar(45) DEFAULT NULL,
  `OfficerFilingReport` varchar(45) DEFAULT NULL,
  `AthorizationDate` date DEFAULT NULL,
  `LosapPoints` int DEFAULT NULL,
  `PropertyLoss` int DEFAULT NULL,
  `ContentLoss` int DEFAULT NULL,
  `PreIncidentPropertyValue` int DEFAULT NULL,
  `PreIncidentContentValue` int DEFAULT NULL,
  `MixedPropertyUse` varchar(255) DEFAULT NULL,
  `PropertyUse` varchar(255) DEFAULT NULL,
  `NumberOfResidentialUnitsInBuilding` int DEFAULT NULL,
  `JuvenileArson` bit(1) DEFAULT NULL,
  `FireServiceInjuries` int DEFAULT NULL,
  `FireServiceDeaths` int DEFAULT NULL,
  `CivilianInjuries` int DEFAULT NULL,
  `CivilianDeaths` int DEFAULT NULL,
  `HazardousMaterialsRelease` int DEFAULT NULL,
  `AreaOfFireOrigin` varchar(255) DEFAULT NULL,
  `HeatSource` varchar(255) DEFAULT NULL,
  `ItemFirstIgnited` varchar(255) DEFAULT NULL,
  `TypeOfMateialFirstIgnited` varchar(255) DEFAULT NULL,
  `Age` int DEFAULT NULL,
  `Gender` varchar(8) DEFAULT NULL,
  `ContributingFactors` varchar(255) DEFAULT NULL,
  `EquipmentInvolved` varchar(255) DEFAULT NULL,
  `EquipmentPowerSource` varchar(255) DEFAULT NULL,
  `BusinessName` varchar(255) DEFAULT NULL,
  `OwnerFirstName` varchar(255) DEFAULT NULL,
  `OwnerLastName` varchar(255) DEFAULT NULL,
  `OwnerMI` varchar(8) DEFAULT NULL,
  `OwnerSuffix` varchar(8) DEFAULT NULL,
  `AddressSameAsIncident` bit(1) DEFAULT NULL,
  `OwnerAddress` varchar(255) DEFAULT NULL,
  `OwnerStreetPrefix` varchar(255) DEFAULT NULL,
  `OwnerStreetName` varchar(255) DEFAULT NULL,
  `OwnerStreetType` varchar(8) DEFAULT NULL,
  `OwnerStreetSuffix` varchar(8) DEFAULT NULL,
  `OwnerPOBox` varchar(45) DEFAULT NULL,
  `OwnerAppartment_Room` varchar(45) DEFAULT NULL,
  `OwnerCity` varchar(255) DEFAULT NULL,
  `OwnerState` varchar(8) DEFAULT NULL,
  `OwnerZipCode` varchar(45) DEFAULT NULL,
  `MobilePropertyInvolved` varchar(255) DEFAULT NULL,
  `MobilePropertyType` varchar(255) DEFAULT NULL,
  `MobilePropertyMake` varchar(255) DEFAULT NULL,
  `MoblePropertyModel` varchar(255) DEFAULT NULL,
  `MoblePropertyLicencePlate` varchar(45) DEFAULT NULL,
  `MoblePropertyYear` varchar(8) DEFAULT NULL,
  `MoblePropertyState` varchar(8) DEFAULT NULL,
  `MoblePropertyVinNumber` varchar(45) DEFAULT NULL,
  `StoriesAboveGrade` int DEFAULT NULL,
  `StoriesBelowGrade` int DEFAULT NULL,
  `BuildingLenghtFeet` int DEFAULT NULL,
  `BuildingWidthFeet` int DEFAULT NULL,
  `StoryOfFireOrigin` int DEFAULT NULL,
  `DetectorPresent` int DEFAULT NULL,
  `DetectorType` int DEFAULT NULL,
  `DetectorPower` int DEFAULT NULL,
  `DetectorOperation` int DEFAULT NULL,
  `DetectorEffectiveness` int DEFAULT NULL,
  `DetectorFailure` int DEFAULT NULL,
  `SprinklerPresent` int DEFAULT NULL,
  `SprinklerType` int DEFAULT NULL,
  `SprinklerOperation` int DEFAULT NULL,
  `NumberOfHeadsActivated` int DEFAULT NULL,
  `SprinklerFailure` int DEFAULT NULL,
  `TransactionType` int DEFAULT NULL,
  `MutualAidThierState` varchar(4) DEFAULT NULL,
  `WildlandAcresBurned` int DEFAULT NULL,
  `NumberOfBuildingsInvolved` int DEFAULT NULL,
  `NumberOfFloorsWithMinorDamage` int DEFAULT NULL,
  `NumberOfFloorsWithSignificantDamage` int DEFAULT NULL,
  `NumberOfFloorsWithHeavyDamage` int DEFAULT NULL,
  `NumberOfFloorsWithExtremeDamage` int DEFAULT NULL,
  `FireSuppressionFactors` varchar(255) DEFAULT NULL,
  `EquipmentBrand` varchar(255) DEFAULT NULL,
  `EquipmentModel` varchar(255) DEFAULT NULL,
  `EquipmentSerialNumber` varchar(255) DEFAULT NULL,
  `EquipmentYear` varchar(8) DEFAULT NULL,
  `UNNumber` varchar(255) DEFAULT NULL,
  `DotHazardClass` varchar(255) DEFAULT NULL,
  `CASRegistrantion` varchar(255) DEFAULT NULL,
  `ChemicalName` varchar(255) DEFAULT NULL,
  `ContainerType` varchar(255) DEFAULT NULL,
  `ContainerCapacity` int DEFAULT NULL,
  `CapacityUnits` varchar(45) DEFAULT NULL,
  `AmountReleased` int DEFAULT NULL,
  `ReleasedUnits` varchar(45) DEFAULT NULL,
  `PhysicalState` varchar(255) DEFAULT NULL,
  `ReleasedInto` varchar(255) DEFAULT NULL,
  `ErrorChecked` bit(1) DEFAULT NULL,
  `SentToNFIRS` bit(1) DEFAULT NULL,
  `Narrative` varchar(255) DEFAULT NULL,
  `RipAndRun` longtext DEFAULT NULL,
  `CauseOfIgnition` varchar(255) DEFAULT NULL,
  `HumanFactors` varchar(255) DEFAULT NULL,
  `EquipmentPortability` varchar(255) DEFAULT NULL,
  `StructureType` varchar(255) DEFAULT NULL,
  `BuildingStatus` varchar(255) DEFAULT NULL,
  `FireSpread` varchar(255) DEFAULT NULL,
  `SupplementalLocation` varchar(255) DEFAULT NULL,
  `Station` int DEFAULT NULL,
  `FlatFileNFIRS` text DEFAULT NULL,
  PRIMARY KEY (`IncidentID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `InstructorList` (
  `InstructorListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `InstructorName` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`InstructorListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `Inventory` (
  `EquipmentID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MemberInformation_MemberID` varchar(255) DEFAULT NULL,
  `InventoryNumber` varchar(255) DEFAULT NULL,
  `InventoryItem` varchar(255) DEFAULT NULL,
  `Compartment` varchar(255) DEFAULT NULL,
  `Manufacturer` varchar(255) DEFAULT NULL,
  `ModelNumber` varchar(255) DEFAULT NULL,
  `SerialNumber` varchar(255) DEFAULT NULL,
  `Quantity` int DEFAULT NULL,
  `Size` varchar(255) DEFAULT NULL,
  `Cost` decimal(10,2) DEFAULT NULL,
  `PersonalInventory` bit(1) DEFAULT NULL,
  `DisableAlarm` bit(1) DEFAULT NULL,
  `EquipmentLocation_LocationID` varchar(255) DEFAULT NULL,
  `IDNumber` varchar(45) DEFAULT NULL,
  `OriginalEquipmentID` varchar(45) DEFAULT NULL,
  `OriginalEquipmentLocation` varchar(45) DEFAULT NULL,
  `Notes` varchar(255) DEFAULT NULL,
  `InserviceDate` date DEFAULT NULL,
  `DateManufactured` date DEFAULT NULL,
  `ExpirationDate` date DEFAULT NULL,
  `EquipmentLocation` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`EquipmentID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `InventoryList` (
  `InventoryListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `myItem` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`InventoryListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `Journal` (
  `JournalID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MemberInformation_MemberID` int DEFAULT NULL,
  `JournalDate` date DEFAULT NULL,
  `Event` varchar(255) DEFAULT NULL,
  `Comments` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`JournalID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `JournalList` (
  `JournalID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `JournalEvent` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`JournalID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `LosapReportCapped` (
  `LosapReportCappedID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Members_MemberID` int DEFAULT NULL,
  `IDNumber` varchar(255) DEFAULT NULL,
  `LastName` varchar(255) DEFAULT NULL,
  `FirstName` varchar(255) DEFAULT NULL,
  `MI` varchar(255) DEFAULT NULL,
  `Suffix` varchar(255) DEFAULT NULL,
  `Activity` varchar(255) DEFAULT NULL,
  `Points` decimal(10,2) DEFAULT NULL,
  `CappedPoints` decimal(10,2) DEFAULT NULL,
  `Limit` decimal(10,2) DEFAULT NULL,
  `Description` varchar(255) DEFAULT NULL,
  `EventDate` date DEFAULT NULL,
  PRIMARY KEY (`LosapReportCappedID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `MaintenanceList` (
  `MaintenanceListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MaintenanceItem` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`MaintenanceListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ManufacturerList` (
  `ManufacturerListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Manufacturer` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`ManufacturerListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `MaskFitTest` (
  `MaskFitTestID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MemberInformation_MemberID` int DEFAULT NULL,
  `TestDate` date DEFAULT NULL,
  `MaskManufacture` varchar(255) DEFAULT NULL,
  `MaskModel` varchar(255) DEFAULT NULL,
  `MaskSize` varchar(45) DEFAULT NULL,
  `TestResult` varchar(45) DEFAULT NULL,
  `TestPerformedBy` varchar(255) DEFAULT NULL,
  `Comments` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`MaskFitTestID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `MaxLosapCredit` (
  `LosapID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Officer` int DEFAULT NULL,
  `Drills` int DEFAULT NULL,
  `Misc` int DEFAULT NULL,
  `Training` int DEFAULT NULL,
  `Disability` int DEFAULT NULL,
  `Meetings` int DEFAULT NULL,
  `Military` int DEFAULT NULL,
  `StandBy` int DEFAULT NULL,
  `FirePrevention` int DEFAULT NULL,
  `Fire` int DEFAULT NULL,
  `EMS` int DEFAULT NULL,
  `AdvancedSetup` bit(1) DEFAULT NULL,
  `FirePercentForMaxPoints` int DEFAULT NULL,
  `EmsPercentForMaxPoints` int DEFAULT NULL,
  `ManualPercentage` int DEFAULT NULL,
  `Custom1_Name` varchar(255) DEFAULT NULL,
  `Custom1_MaxCredit` int DEFAULT NULL,
  `Custom2_Name` varchar(255) DEFAULT NULL,
  `Custom2_MaxCredit` int DEFAULT NULL,
  `IncidentCreditSetup` int DEFAULT NULL,
  PRIMARY KEY (`LosapID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `MemberAttachments` (
  `MemberAttachmentsID` int NOT NULL AUTO_INCREMENT,
  `AttachmentFileName` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `IDNumber` varchar(255) DEFAULT NULL,
  `MemberInformation_MemberID` int DEFAULT NULL,
  PRIMARY KEY (`MemberAttachmentsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `MemberInformation` (
  `MemberID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `IDNumber` varchar(255) DEFAULT NULL,
  `LastName` varchar(255) DEFAULT NULL,
  `FirstName` varchar(255) DEFAULT NULL,
  `MI` varchar(255) DEFAULT NULL,
  `Suffix` varchar(255) DEFAULT NULL,
  `Address` varchar(255) DEFAULT NULL,
  `StreetName` varchar(255) DEFAULT NULL,
  `StreetType` varchar(255) DEFAULT NULL,
  `RentalType` varchar(255) DEFAULT NULL,
  `Apartment` varchar(255) DEFAULT NULL,
  `Town` varchar(255) DEFAULT NULL,
  `State` varchar(255) DEFAULT NULL,
  `ZipCode` varchar(255) DEFAULT NULL,
  `PObox` varchar(255) DEFAULT NULL,
  `ssNubmer` varchar(255) DEFAULT NULL,
  `HomePhone` varchar(255) DEFAULT NULL,
  `WorkPhone` varchar(255) DEFAULT NULL,
  `CellPhone` varchar(255) DEFAULT NULL,
  `EmailAddress` varchar(255) DEFAULT NULL,
  `Firefighter` bit(1) DEFAULT NULL,
  `InteriorFirefighter` bit(1) DEFAULT NULL,
  `CFR` bit(1) DEFAULT NULL,
  `EMT` bit(1) DEFAULT NULL,
  `Paramedic` bit(1) DEFAULT NULL,
  `Driver` bit(1) DEFAULT NULL,
  `FirePolice` bit(1) DEFAULT NULL,
  `LifeMember` bit(1) DEFAULT NULL,
  `SupportStaff` bit(1) DEFAULT NULL,
  `JuniorExplorer` bit(1) DEFAULT NULL,
  `StudentBunkIn` bit(1) DEFAULT NULL,
  `TrainingOfficer` bit(1) DEFAULT NULL,
  `SafetyOfficer` bit(1) DEFAULT NULL,
  `HazMat` bit(1) DEFAULT NULL,
  `Diver` bit(1) DEFAULT NULL,
  `Rams` bit(1) DEFAULT NULL,
  `Status` varchar(255) DEFAULT NULL,
  `EmergencyContact` varchar(255) DEFAULT NULL,
  `EmergencyPhone` varchar(255) DEFAULT NULL,
  `Relationship` varchar(255) DEFAULT NULL,
  `KeyNumber` varchar(255) DEFAULT NULL,
  `BadgeNumber` varchar(255) DEFAULT NULL,
  `DriversLicenceNumber` varchar(255) DEFAULT NULL,
  `DriversLicenceClass` varchar(255) DEFAULT NULL,
  `StateEMSIdNumber` varchar(255) DEFAULT NULL,
  `StateFireIDNumber` varchar(255) DEFAULT NULL,
  `NationalFireIdNumber` varchar(255) DEFAULT NULL,
  `FemaSidNumber` varchar(255) DEFAULT NULL,
  `Notification` varchar(255) DEFAULT NULL,
  `Carrier` varchar(255) DEFAULT NULL,
  `PhotoPath` varchar(255) DEFAULT NULL,
  `Rank` varchar(255) DEFAULT NULL,
  `HazMatLevel` varchar(255) DEFAULT NULL,
  `Physician` varchar(255) DEFAULT NULL,
  `Medications` varchar(1000) DEFAULT NULL,
  `Allergies` varchar(1000) DEFAULT NULL,
  `MedicalHistory` varchar(1000) DEFAULT NULL,
  `BloodType` varchar(255) DEFAULT NULL,
  `OrganDonor` bit(1) DEFAULT NULL,
  `BadgeColor` varchar(255) DEFAULT NULL,
  `PagingGroup` varchar(255) DEFAULT NULL,
  `BlueLightApproved` bit(1) DEFAULT NULL,
  `CardNumber` varchar(255) DEFAULT NULL,
  `Station` varchar(255) DEFAULT NULL,
  `PhysicalFrequency` int DEFAULT NULL,
  `FitTestFrequency` int DEFAULT NULL,
  `UpdateUser` varchar(255) DEFAULT NULL,
  `FireCoordinator` bit(1) DEFAULT NULL,
  `HazMatTeam` bit(1) DEFAULT NULL,
  `FireInvestigationTeam` bit(1) DEFAULT NULL,
  `RopeTeam` bit(1) DEFAULT NULL,
  `DisablePhysicalAlert` bit(1) DEFAULT NULL,
  `DisableMaskFitTestAlert` bit(1) DEFAULT NULL,
  `HireDate` date DEFAULT NULL,
  `RetireDate` date DEFAULT NULL,
  `DriversLicenceExpDate` date DEFAULT NULL,
  `DateOfBirth` date DEFAULT NULL,
  `EMSExpDate` date DEFAULT NULL,
  `CPRExpDate` date DEFAULT NULL,
  `LastPhysical` date DEFAULT NULL,
  `PhysicalExpDate` date DEFAULT NULL,
  `LastMaskFitTest` date DEFAULT NULL,
  `CancerFreePhysicalDate` date DEFAULT NULL,
  `InteriorDutyStartDate` date DEFAULT NULL,
  `InteriorDutyStopDate` date DEFAULT NULL,
  `MaskFitTestExpDate` date DEFAULT NULL,
  `FirstAidExpDate` date DEFAULT NULL,
  `LastUpdate` datetime DEFAULT NULL,
  PRIMARY KEY (`MemberID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `MemberPointsReport` (
  `MemberPointsReportID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Members_MemberID` int DEFAULT NULL,
  `IDNumber` varchar(45) DEFAULT NULL,
  `LastName` varchar(45) DEFAULT NULL,
  `FirstName` varchar(45) DEFAULT NULL,
  `MI` varchar(45) DEFAULT NULL,
  `Suffix` varchar(45) DEFAULT NULL,
  `Status` varchar(45) DEFAULT NULL,
  `EventDate` date DEFAULT NULL,
  `Activity` varchar(45) DEFAULT NULL,
  `Description` varchar(255) DEFAULT NULL,
  `Points` decimal(10,2) DEFAULT NULL,
  `Hours` decimal(10,2) DEFAULT NULL,
  `FundraiserCredit` bit(1) DEFAULT NULL,
  PRIMARY KEY (`MemberPointsReportID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `MemberQualifications` (
  `MemberQualificationsID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MemberInformation_MemberID` int DEFAULT NULL,
  `QualifiedDate` date DEFAULT NULL,
  `ExpirationDate` date DEFAULT NULL,
  `QualifiedToOperate` varchar(255) DEFAULT NULL,
  `ApprovedBy` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`MemberQualificationsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ModelList` (
  `ModelListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Model` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`ModelListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `MutualAidList` (
  `MutualAidID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `FDIDNumber` varchar(255) DEFAULT NULL,
  `Department` varchar(255) DEFAULT NULL,
  `State` varchar(255) DEFAULT NULL,
  `NERIS_ID` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`MutualAidID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_core_mod_entity_fd` (
  `EntityID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `fd_neris_id` varchar(255) DEFAULT NULL,
  `fd_id_legacy` varchar(255) DEFAULT NULL,
  `fd_name` varchar(255) DEFAULT NULL,
  `fd_parent_name` varchar(255) DEFAULT NULL,
  `fd_child_name` varchar(255) DEFAULT NULL,
  `fd_aid_name` varchar(255) DEFAULT NULL,
  `fd_aid_type` varchar(255) DEFAULT NULL,
  `fd_address_1` varchar(255) DEFAULT NULL,
  `fd_address_2` varchar(255) DEFAULT NULL,
  `fd_city` varchar(255) DEFAULT NULL,
  `fd_state` varchar(255) DEFAULT NULL,
  `fd_zip` varchar(255) DEFAULT NULL,
  `fd_mailing_address_1` varchar(255) DEFAULT NULL,
  `fd_mailing_address_2` varchar(255) DEFAULT NULL,
  `fd_mailing_city` varchar(255) DEFAULT NULL,
  `fd_mailing_state` varchar(255) DEFAULT NULL,
  `fd_mailing_zip` varchar(255) DEFAULT NULL,
  `fd_point` varchar(255) DEFAULT NULL,
  `fd_email` varchar(255) DEFAULT NULL,
  `fd_website` varchar(255) DEFAULT NULL,
  `fd_telephone` varchar(255) DEFAULT NULL,
  `fd_type` varchar(255) DEFAULT NULL,
  `fd_organization` varchar(255) DEFAULT NULL,
  `fd_jurisiction_set` varchar(1000) DEFAULT NULL,
  `fd_jurisdiction_type` varchar(255) DEFAULT NULL,
  `fd_primary_division_set` varchar(1000) DEFAULT NULL,
  `fd_primary_division_type` varchar(255) DEFAULT NULL,
  `fd_coverage_set` varchar(1000) DEFAULT NULL,
  `fd_coverage_type` varchar(255) DEFAULT NULL,
  `fd_population_protected` int DEFAULT NULL,
  `fd_population_protected_source` varchar(255) DEFAULT NULL,
  `fd_station_count` int DEFAULT NULL,
  `fd_fire_services` varchar(255) DEFAULT NULL,
  `fd_ems_services` varchar(255) DEFAULT NULL,
  `fd_investigation_services` varchar(255) DEFAULT NULL,
  `fd_continue_education` bit(1) DEFAULT NULL,
  `fd_shift_count` int DEFAULT NULL,
  `fd_shift_duration` int DEFAULT NULL,
  `fd_shift_signup` int DEFAULT NULL,
  `dispatch_center_id` varchar(255) DEFAULT NULL,
  `dispatch_psap_type` varchar(255) DEFAULT NULL,
  `dispatch_psap_jurisdiction` varchar(255) DEFAULT NULL,
  `dispatch_psap_discipline` varchar(255) DEFAULT NULL,
  `dispatch_psap_capability` varchar(255) DEFAULT NULL,
  `dispatch_cad_software` varchar(255) DEFAULT NULL,
  `dispatch_protocol_fire` varchar(255) DEFAULT NULL,
  `dispatch_protocol_medical` varchar(255) DEFAULT NULL,
  `dispatch_avl_usage` bit(1) DEFAULT NULL,
  `rms_software` varchar(255) DEFAULT NULL,
  `station_id` varchar(255) DEFAULT NULL,
  `station_address_1` varchar(255) DEFAULT NULL,
  `station_address_2` varchar(255) DEFAULT NULL,
  `station_city` varchar(255) DEFAULT NULL,
  `station_state` varchar(255) DEFAULT NULL,
  `station_zip` varchar(255) DEFAULT NULL,
  `station_point` varchar(255) DEFAULT NULL,
  `station_primary_division` varchar(255) DEFAULT NULL,
  `station_coverage` varchar(255) DEFAULT NULL,
  `station_staffing` int DEFAULT NULL,
  `station_unit_id_1` varchar(255) DEFAULT NULL,
  `station_unit_id_2` varchar(255) DEFAULT NULL,
  `station_unit_capability` varchar(255) DEFAULT NULL,
  `station_unit_staffing` int DEFAULT NULL,
  `staff_total` int DEFAULT NULL,
  `staff_active_ff_career_ft` int DEFAULT NULL,
  `staff_active_ff_career_pt` int DEFAULT NULL,
  `staff_active_ff_volunteer` int DEFAULT NULL,
  `staff_active_ems_only_career_ft` int DEFAULT NULL,
  `staff_active_ems_only_career_pt` int DEFAULT NULL,
  `staff_active_ems_only_volunteer` int DEFAULT NULL,
  `staff_active_civilians_career_ft` int DEFAULT NULL,
  `staff_active_civilians_career_pt` int DEFAULT NULL,
  `staff_active_civilians_volunteer` int DEFAULT NULL,
  `assess_iso_rating` int DEFAULT NULL,
  `assess_cpse_acredit` bit(1) DEFAULT NULL,
  `assess_caas_acredit` bit(1) DEFAULT NULL,
  PRIMARY KEY (`EntityID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_core_mod_incident` (
  `IncidentID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `incident_neris_id` varchar(255) DEFAULT NULL,
  `incident_internal_id` varchar(255) DEFAULT NULL,
  `incident_final_type` varchar(500) DEFAULT NULL,
  `incident_special_modifier` varchar(255) DEFAULT NULL,
  `fire` varchar(255) DEFAULT NULL,
  `medical` varchar(255) DEFAULT NULL,
  `hazsit` varchar(255) DEFAULT NULL,
  `emerging_hazard` varchar(255) DEFAULT NULL,
  `incident_point` varchar(255) DEFAULT NULL,
  `incident_polygon` text DEFAULT NULL,
  `incident_location` varchar(255) DEFAULT NULL,
  `incident_location_use` varchar(255) DEFAULT NULL,
  `incident_indoors` bit(1) DEFAULT NULL,
  `incident_people_present` bit(1) DEFAULT b'0',
  `incident_displaced_number` int DEFAULT NULL,
  `incident_displaced_cause` varchar(255) DEFAULT NULL,
  `exposure` varchar(255) DEFAULT NULL,
  `rescue_ff` varchar(255) DEFAULT NULL,
  `rescue_nonff` varchar(255) DEFAULT NULL,
  `incident_rescue_animal` int DEFAULT NULL,
  `incident_actions_taken` varchar(500) DEFAULT NULL,
  `incident_noaction` varchar(255) DEFAULT NULL,
  `unit_response` varchar(255) DEFAULT NULL,
  `risk_reduction` varchar(255) DEFAULT NULL,
  `incident_aid_direction` varchar(255) DEFAULT NULL,
  `incident_aid_type` varchar(255) DEFAULT NULL,
  `incident_aid_department_name` varchar(255) DEFAULT NULL,
  `incident_aid_nonfd` varchar(255) DEFAULT NULL,
  `incident_narrative_impedance` text DEFAULT NULL,
  `incident_narrative_outcome` text DEFAULT NULL,
  `parcel` varchar(255) DEFAULT NULL,
  `weather` varchar(255) DEFAULT NULL,
  `tactic_timestamps` varchar(255) DEFAULT NULL,
  `Nature` varchar(255) DEFAULT NULL,
  `LosapCredit` varchar(20) DEFAULT NULL,
  `IncidentCloseReport` text DEFAULT NULL,
  `AttendancePoints` decimal(10,2) DEFAULT NULL,
  `IncidentChecked` bit(1) NOT NULL DEFAULT b'0',
  `SubmitIncident` bit(1) NOT NULL DEFAULT b'0',
  `close_date_time` datetime DEFAULT NULL,
  `SubmitUser` varchar(255) DEFAULT NULL,
  `SubmitTimestamp` datetime DEFAULT NULL,
  `ImportedFromDispatch` bit(1) DEFAULT NULL,
  `LocalIncidentNumber` varchar(255) DEFAULT NULL,
  `DispatchDate` datetime DEFAULT NULL,
  PRIMARY KEY (`IncidentID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_dispatch_comments` (
  `CommentID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `Comment` text DEFAULT NULL,
  `TimeStamp` datetime DEFAULT NULL,
  PRIMARY KEY (`CommentID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_civic_location` (
  `LocationID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_incidentID` int DEFAULT NULL,
  `nl_structure` varchar(255) DEFAULT NULL,
  `nl_subsite` varchar(255) DEFAULT NULL,
  `nl_site` varchar(255) DEFAULT NULL,
  `an_prefix` varchar(255) DEFAULT NULL,
  `an_number` int DEFAULT NULL,
  `an_suffix` varchar(255) DEFAULT NULL,
  `an_complete` varchar(255) DEFAULT NULL,
  `an_distance_marker` varchar(255) DEFAULT NULL,
  `sn_pre_modifier` varchar(255) DEFAULT NULL,
  `sn_pre_dir` varchar(255) DEFAULT NULL,
  `sn_pre_type` varchar(255) DEFAULT NULL,
  `sn_pre_type_separator` varchar(255) DEFAULT NULL,
  `sn_street_name` varchar(255) DEFAULT NULL,
  `sn_post_type` varchar(255) DEFAULT NULL,
  `sn_post_directional` varchar(255) DEFAULT NULL,
  `sn_post_modifier` varchar(255) DEFAULT NULL,
  `sn_dir_of_travel` varchar(255) DEFAULT NULL,
  `nl_wing` varchar(255) DEFAULT NULL,
  `nl_floor` varchar(255) DEFAULT NULL,
  `nl_unit_pre_type` varchar(255) DEFAULT NULL,
  `nl_unit_value` varchar(255) DEFAULT NULL,
  `nl_room` varchar(255) DEFAULT NULL,
  `nl_section` varchar(255) DEFAULT NULL,
  `nl_row` varchar(255) DEFAULT NULL,
  `nl_seat` varchar(255) DEFAULT NULL,
  `nl_additional_info` varchar(255) DEFAULT NULL,
  `nl_marker` varchar(255) DEFAULT NULL,
  `csop_postal_comm` varchar(255) DEFAULT NULL,
  `csop_neighborhood_comm` varchar(255) DEFAULT NULL,
  `csop_unincorporated_comm` varchar(255) DEFAULT NULL,
  `csop_incorporated_muni` varchar(255) DEFAULT NULL,
  `csop_county` varchar(255) DEFAULT NULL,
  `csop_state` varchar(255) DEFAULT NULL,
  `csop_postal_code` varchar(255) DEFAULT NULL,
  `csop_postal_code_ext` varchar(255) DEFAULT NULL,
  `csop_country` varchar(255) DEFAULT NULL,
  `place` varchar(255) DEFAULT NULL,
  `additional_attributes` varchar(255) DEFAULT NULL,
  `cross_street` varchar(255) DEFAULT NULL,
  `type_cross_street` varchar(255) DEFAULT NULL,
  `cross_street1` varchar(45) DEFAULT NULL,
  `cross_street2` varchar(45) DEFAULT NULL,
  PRIMARY KEY (`LocationID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_emerging_hazard` (
  `EmergingHazzardID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `elec_category` varchar(255) DEFAULT NULL,
  `elec_type` varchar(255) DEFAULT NULL,
  `elec_subtype` varchar(255) DEFAULT NULL,
  `elec_target` varchar(255) DEFAULT NULL,
  `elec_suppress` varchar(255) DEFAULT NULL,
  `elec_reignition` bit(1) DEFAULT NULL,
  `elec_vehicle_status` bit(1) DEFAULT NULL,
  `powergen_hardware_type` varchar(255) DEFAULT NULL,
  `powergen_pv_ignition` varchar(255) DEFAULT NULL,
  `powergen_pv_type` varchar(255) DEFAULT NULL,
  `csst_ignition_source` bit(1) DEFAULT NULL,
  `csst_lightning` varchar(255) DEFAULT NULL,
  `csst_grounded` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`EmergingHazzardID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_fire` (
  `FireID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `fire_suppression_appliance` varchar(255) DEFAULT NULL,
  `fire_water_supply` varchar(255) DEFAULT NULL,
  `fire_investigation_need` varchar(255) DEFAULT NULL,
  `fire_investigation_type` varchar(255) DEFAULT NULL,
  `structure_progression_conditions` varchar(255) DEFAULT NULL,
  `structure_damage` varchar(255) DEFAULT NULL,
  `structure_room_of_origin` varchar(255) DEFAULT NULL,
  `structure_fire_cause` varchar(255) DEFAULT NULL,
  `outside_fire_cause` varchar(255) DEFAULT NULL,
  `structure_floor_of_origin` int DEFAULT 0,
  `outside_fire_acres_burned` int DEFAULT NULL,
  `structure_arrival_conditions` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`FireID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_hazard` (
  `HazardID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `hazsit_disposition` varchar(255) DEFAULT NULL,
  `hazsit_evacuated` int DEFAULT NULL,
  `chemical_dot_class` varchar(255) DEFAULT NULL,
  `chemical_name` varchar(255) DEFAULT NULL,
  `chemical_amount_est` decimal(10,2) DEFAULT NULL,
  `chemical_amount_est_units` varchar(255) DEFAULT NULL,
  `chemical_physical_state` varchar(255) DEFAULT NULL,
  `chemical_release_into` varchar(255) DEFAULT NULL,
  `chemical_release_cause` varchar(255) DEFAULT NULL,
  `chemical_release_occurred` bit(1) DEFAULT b'0',
  PRIMARY KEY (`HazardID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_location_use` (
  `LocationUseID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `use_type` varchar(255) DEFAULT NULL,
  `use_subtype` varchar(255) DEFAULT NULL,
  `use_status` bit(1) DEFAULT b'0',
  `use_intended` bit(1) DEFAULT NULL,
  `use_vacancy` varchar(255) DEFAULT NULL,
  `use_secondary` bit(1) DEFAULT b'0',
  `use_type_secondary` varchar(255) DEFAULT NULL,
  `use_subtype_secondary` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`LocationUseID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_medical` (
  `MedicalID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `medical_disposition` varchar(255) DEFAULT NULL,
  `patient_care_report` varchar(255) DEFAULT NULL,
  `patient_evaluation_care` varchar(255) DEFAULT NULL,
  `patient_improved_status` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`MedicalID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_parcel` (
  `ParcelID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `parcel_value_assessed_land` int DEFAULT NULL,
  `parcel_value_assessed_imprv` int DEFAULT NULL,
  `parcel_use_code` varchar(255) DEFAULT NULL,
  `parcel_year_built` int DEFAULT NULL,
  `parcel_building_number` int DEFAULT NULL,
  `parcel_building_sqft` int DEFAULT NULL,
  `parcel_stories` int DEFAULT NULL,
  `parcel_basement_desc` varchar(255) DEFAULT NULL,
  `parcel_unit_count` int DEFAULT NULL,
  `parcel_land_sqft` int DEFAULT NULL,
  PRIMARY KEY (`ParcelID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_rescue_ff` (
  `Rescue_FF_ID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `ff_rescue_birth_month_year` varchar(255) DEFAULT NULL,
  `ff_rescue_gender` varchar(255) DEFAULT NULL,
  `ff_rescue_race` varchar(255) DEFAULT NULL,
  `ff_rescue_type` varchar(255) DEFAULT NULL,
  `ff_rescue_primary_mode` varchar(255) DEFAULT NULL,
  `ff_rescue_actions` varchar(255) DEFAULT NULL,
  `ff_rescue_impedance_type` varchar(255) DEFAULT NULL,
  `ff_rescue_mayday` bit(1) DEFAULT NULL,
  `ff_rescue_mayday_relative_time` varchar(255) DEFAULT NULL,
  `ff_rescue_rit_activated` bit(1) DEFAULT NULL,
  `ff_rescue_room_type` varchar(255) DEFAULT NULL,
  `ff_rescue_elevation_type` varchar(255) DEFAULT NULL,
  `ff_rescue_gas_isolation` bit(1) DEFAULT NULL,
  `ff_rescue_removal_path_type` varchar(255) DEFAULT NULL,
  `ff_rescue_fire_relative_time` varchar(255) DEFAULT NULL,
  `ff_casualty_type` varchar(255) DEFAULT NULL,
  `ff_casualty_rank` varchar(255) DEFAULT NULL,
  `ff_casualty_classification` varchar(255) DEFAULT NULL,
  `ff_casualty_linked_unit_id` varchar(255) DEFAULT NULL,
  `ff_casualty_reported_unit_id` varchar(255) DEFAULT NULL,
  `ff_casualty_unit_cont` bit(1) DEFAULT NULL,
  `ff_casualty_duty_type` varchar(255) DEFAULT NULL,
  `ff_casualty_cause` varchar(255) DEFAULT NULL,
  `ff_casualty_action` varchar(255) DEFAULT NULL,
  `ff_casualty_ppe` varchar(255) DEFAULT NULL,
  `ff_casualty_incident_command` bit(1) DEFAULT NULL,
  `ff_casualty_incident_timeline` varchar(255) DEFAULT NULL,
  `ff_casualty_service` int DEFAULT NULL,
  PRIMARY KEY (`Rescue_FF_ID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_rescue_nonff` (
  `Rescue_nonFF_ID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `nonff_rescue_birth_month_year` varchar(255) DEFAULT NULL,
  `nonff_rescue_gender` varchar(255) DEFAULT NULL,
  `nonff_rescue_race` varchar(255) DEFAULT NULL,
  `nonff_rescue_type` varchar(255) DEFAULT NULL,
  `nonff_rescue_presence_known` varchar(255) DEFAULT NULL,
  `nonff_rescue_primary_mode` varchar(255) DEFAULT NULL,
  `nonff_rescue_actions` varchar(255) DEFAULT NULL,
  `nonff_rescue_impedance_type` varchar(255) DEFAULT NULL,
  `nonff_rescue_room_type` varchar(255) DEFAULT NULL,
  `nonff_rescue_elevation_type` varchar(255) DEFAULT NULL,
  `nonff_rescue_gas_isolation` bit(1) DEFAULT NULL,
  `nonff_rescue_removal_path_type` varchar(255) DEFAULT NULL,
  `nonff_rescue_fire_relative_time` varchar(255) DEFAULT NULL,
  `nonff_casualty_casualty_type` varchar(255) DEFAULT NULL,
  `nonff_casualty_casualty_cause` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`Rescue_nonFF_ID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_risk_reduction` (
  `RiskID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `smoke_alarm_presence` varchar(255) DEFAULT NULL,
  `smoke_alarm_type` varchar(255) DEFAULT NULL,
  `smoke_alarm_working` bit(1) DEFAULT NULL,
  `smoke_alarm_operation` varchar(255) DEFAULT NULL,
  `smoke_alarm_operation_fail` varchar(255) DEFAULT NULL,
  `smoke_alarm_operation_action` varchar(255) DEFAULT NULL,
  `fire_alarm_presence` varchar(255) DEFAULT NULL,
  `fire_alarm_type` varchar(255) DEFAULT NULL,
  `fire_alarm_operation` varchar(255) DEFAULT NULL,
  `other_alarm_presence` varchar(255) DEFAULT NULL,
  `other_alarm_type` varchar(255) DEFAULT NULL,
  `fire_suppression_presence` varchar(255) DEFAULT NULL,
  `fire_suppression_type` varchar(255) DEFAULT NULL,
  `fire_suppression_full_partial` varchar(255) DEFAULT NULL,
  `fire_suppression_operation` varchar(255) DEFAULT NULL,
  `fire_suppression_operation_sprinkler` int DEFAULT NULL,
  `fire_suppression_operation_failure` varchar(255) DEFAULT NULL,
  `cooking_fire_suppression_presence` varchar(255) DEFAULT NULL,
  `cooking_fire_suppression_type` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`RiskID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_tactic_timestamps` (
  `TacticTimestampID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Incident_IncidentID` int DEFAULT NULL,
  `time_command_established` datetime DEFAULT NULL,
  `time_completed_sizeup` datetime DEFAULT NULL,
  `time_extrication_complete` datetime DEFAULT NULL,
  `time_fire_knocked_down` datetime DEFAULT NULL,
  `time_fire_under_control` datetime DEFAULT NULL,
  `time_primary_search_begin` datetime DEFAULT NULL,
  `time_primary_search_complete` datetime DEFAULT NULL,
  `time_suppression_complete` datetime DEFAULT NULL,
  `time_water_on_fire` datetime DEFAULT NULL,
  PRIMARY KEY (`TacticTimestampID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_mod_unit_response` (
  `UnitResponseID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `hospital_destination` varchar(255) DEFAULT NULL,
  `Incident_incidentID` int DEFAULT NULL,
  `response_mode` varchar(255) DEFAULT NULL,
  `time_arrived_hospital` datetime DEFAULT NULL,
  `time_at_patient` datetime DEFAULT NULL,
  `time_canceled_enroute` datetime DEFAULT NULL,
  `time_dispatch` datetime DEFAULT NULL,
  `time_enroute_hospital` datetime DEFAULT NULL,
  `time_enroute_to_scene` datetime DEFAULT NULL,
  `time_hospital_clear` datetime DEFAULT NULL,
  `time_incident_clear` datetime DEFAULT NULL,
  `time_on_scene` datetime DEFAULT NULL,
  `time_staging` datetime DEFAULT NULL,
  `time_transfer_to_agency` datetime DEFAULT NULL,
  `time_transfer_to_facility` datetime DEFAULT NULL,
  `time_travel` time DEFAULT NULL,
  `time_turnout` time DEFAULT NULL,
  `time_unit_clear` datetime DEFAULT NULL,
  `transport_mode` varchar(255) DEFAULT NULL,
  `unit_id_reported` varchar(255) DEFAULT NULL,
  `unit_neris_id` varchar(255) DEFAULT NULL,
  `unit_staffing_reported` int DEFAULT NULL,
  PRIMARY KEY (`UnitResponseID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_rel_dept_ems_serv` (
  `ems_serv_nuid` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `dept_nuid` int DEFAULT NULL,
  `neris_id` varchar(45) DEFAULT NULL,
  `type_ems_serv` varchar(255) DEFAULT NULL,
  `type_ems_ser_description` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`ems_serv_nuid`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_rel_dept_fd_serv` (
  `fd_serv_nuid` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `neris_id` varchar(45) DEFAULT NULL,
  `dept_nuid` int DEFAULT NULL,
  `type_fd_serv` varchar(255) DEFAULT NULL,
  `type_fd_serv_description` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`fd_serv_nuid`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_rev_dept_invest_serv` (
  `invest_serv_id` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `neris_id` varchar(45) DEFAULT NULL,
  `dept_nuid` int DEFAULT NULL,
  `type_invest_serv` varchar(255) DEFAULT NULL,
  `type_invest_serv_description` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`invest_serv_id`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_station` (
  `station_nuid` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `neris_id` varchar(45) DEFAULT NULL,
  `dept_nuid` int DEFAULT NULL,
  `station_number` varchar(45) DEFAULT NULL,
  `station_name` varchar(255) DEFAULT NULL,
  `station_geo_point` varchar(255) DEFAULT NULL,
  `station_location` varchar(255) DEFAULT NULL,
  `station_address_1` varchar(255) DEFAULT NULL,
  `station_address_2` varchar(255) DEFAULT NULL,
  `station_city` varchar(45) DEFAULT NULL,
  `station_state` varchar(45) DEFAULT NULL,
  `station_zip` varchar(45) DEFAULT NULL,
  `station_neris_id` varchar(45) DEFAULT NULL,
  `ff_volunteer` int DEFAULT NULL,
  `ff_career_ft` int DEFAULT NULL,
  `ff_career_pt` int DEFAULT NULL,
  `ems_volunteer` int DEFAULT NULL,
  `ems_career_ft` int DEFAULT NULL,
  `ems_career_pt` int DEFAULT NULL,
  `total_staff` int DEFAULT NULL,
  PRIMARY KEY (`station_nuid`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_TypeList` (
  `guid` int NOT NULL AUTO_INCREMENT,
  `active` varchar(45) DEFAULT NULL,
  `value` varchar(255) DEFAULT NULL,
  `description` varchar(255) DEFAULT NULL,
  `type` varchar(45) DEFAULT NULL,
  PRIMARY KEY (`guid`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `NERIS_Unit` (
  `Unit_nuid` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `neris_id` varchar(45) DEFAULT NULL,
  `station_nuid` int DEFAULT NULL,
  `dept_nuid` int DEFAULT NULL,
  `unit_name` varchar(45) DEFAULT NULL,
  `unit_type` varchar(45) DEFAULT NULL,
  `unit_description` varchar(255) DEFAULT NULL,
  `cad_designation_1` varchar(45) DEFAULT NULL,
  `cad_designation_2` varchar(45) DEFAULT NULL,
  PRIMARY KEY (`Unit_nuid`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `OfficerCredit` (
  `OfficerCreditID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MemberInformation_MemberID` int DEFAULT NULL,
  `OfficerList_PositionID` int DEFAULT NULL,
  `Position` varchar(255) DEFAULT NULL,
  `IDNumber` varchar(255) DEFAULT NULL,
  `ElectedDate` date DEFAULT NULL,
  `TermStartDate` date DEFAULT NULL,
  PRIMARY KEY (`OfficerCreditID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `OfficerList` (
  `PositionID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Position` varchar(255) DEFAULT NULL,
  `LOSAPpoints` decimal(10,2) DEFAULT NULL,
  `EventType` varchar(255) DEFAULT NULL,
  `TermLength` decimal(10,2) DEFAULT NULL,
  `ElectedApointed` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`PositionID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `Physicals` (
  `PhysicalsID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MemberInformation_MemberID` int DEFAULT NULL,
  `PhysicalDate` date DEFAULT NULL,
  `Physician` varchar(255) DEFAULT NULL,
  `Comments` varchar(255) DEFAULT NULL,
  `ApprovedInterior` bit(1) DEFAULT NULL,
  `Level` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`PhysicalsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `PhysicianList` (
  `PhysicianListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Physician` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`PhysicianListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `PossitionList` (
  `PossitionListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Possition` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`PossitionListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `QualifiedToOperateList` (
  `QualifiedToOperateListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `QualifiedToOperate` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`QualifiedToOperateListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `RankList` (
  `RankListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MemberRank` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`RankListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `RegisteredComputers` (
  `idRegisteredComputers` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `RegisteredComputers` varchar(255) DEFAULT NULL,
  `FDID` varchar(255) DEFAULT NULL,
  `AdiPath` varchar(1000) DEFAULT NULL,
  `StationPhotoPath` varchar(1000) DEFAULT NULL,
  `LastConnection` datetime DEFAULT NULL,
  `MachineName` varchar(255) DEFAULT NULL,
  `MachineUser` varchar(255) DEFAULT NULL,
  `Active` bit(1) DEFAULT NULL,
  `AuthorizedBy` varchar(255) DEFAULT NULL,
  `AuthorizationDate` date DEFAULT NULL,
  `RFIDinstalled` bit(1) DEFAULT NULL,
  `InstalledSoftwareVersion` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`idRegisteredComputers`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScannedInventory` (
  `ScannedInventoryID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Inventory_EquipmentID` int DEFAULT NULL,
  `Inventory_InventoryNumber` varchar(255) DEFAULT NULL,
  `UserName` varchar(50) DEFAULT NULL,
  `Comments` varchar(500) DEFAULT NULL,
  `Checked` varchar(45) DEFAULT NULL,
  `Location` varchar(255) DEFAULT NULL,
  `LastScanDate` datetime DEFAULT NULL,
  PRIMARY KEY (`ScannedInventoryID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaBatteryAttachments` (
  `ScbaBatteryAttachmentsID` int NOT NULL AUTO_INCREMENT,
  `AttachmentFileName` varchar(255) DEFAULT NULL,
  `BatteryNumber` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `ScbaBatteryInventory_ScbaBatteryID` int DEFAULT NULL,
  PRIMARY KEY (`ScbaBatteryAttachmentsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaBatteryInventory` (
  `ScbaBatteryID` int NOT NULL AUTO_INCREMENT,
  `Barcode` varchar(255) DEFAULT NULL,
  `BatteryNumber` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `InserviceDate` date DEFAULT NULL,
  `Loacation` varchar(255) DEFAULT NULL,
  `Manufacturer` varchar(255) DEFAULT NULL,
  `Model` varchar(255) DEFAULT NULL,
  `ScheduledRetireDate` date DEFAULT NULL,
  `SerialNumber` varchar(255) DEFAULT NULL,
  `Station` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`ScbaBatteryID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaBatteryMaint` (
  `ScbaBatteryLogID` int NOT NULL AUTO_INCREMENT,
  `ScbaBatteryInventory_ScbaBatteryID` int DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `LogDate` date DEFAULT NULL,
  `MaintItem` varchar(255) DEFAULT NULL,
  `WorkCompletedBy` varchar(255) DEFAULT NULL,
  `Comments` varchar(255) DEFAULT NULL,
  `Cost` decimal(10,2) DEFAULT NULL,
  PRIMARY KEY (`ScbaBatteryLogID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaCylinderAttachments` (
  `ScbaCylinderAttachmentsID` int NOT NULL AUTO_INCREMENT,
  `AttachmentFileName` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `CylinderNumber` varchar(255) DEFAULT NULL,
  `ScbaCylinderInventory_ScbaCylinderID` int DEFAULT NULL,
  PRIMARY KEY (`ScbaCylinderAttachmentsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaCylinderInventory` (
  `ScbaCylinderID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `CylinderNumber` varchar(255) DEFAULT NULL,
  `Manufacturer` varchar(255) DEFAULT NULL,
  `Model` varchar(255) DEFAULT NULL,
  `SerialNumber` varchar(255) DEFAULT NULL,
  `CylinderType` varchar(255) DEFAULT NULL,
  `RatedPressure` varchar(255) DEFAULT NULL,
  `Station` varchar(255) DEFAULT NULL,
  `Loacation` varchar(255) DEFAULT NULL,
  `Cost` decimal(10,2) DEFAULT NULL,
  `Barcode` varchar(255) DEFAULT NULL,
  `InserviceDate` date DEFAULT NULL,
  `ScheduledRetireDate` date DEFAULT NULL,
  `HydroDueDate` date DEFAULT NULL,
  PRIMARY KEY (`ScbaCylinderID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaCylinderMaint` (
  `CylincerMaintLogID` int NOT NULL AUTO_INCREMENT,
  `ScbaCylinderInventory_ScbaCylinderID` int DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `LogDate` date DEFAULT NULL,
  `MaintItem` varchar(255) DEFAULT NULL,
  `WorkCompletedBy` varchar(255) DEFAULT NULL,
  `Comments` varchar(255) DEFAULT NULL,
  `Cost` decimal(10,2) DEFAULT NULL,
  PRIMARY KEY (`CylincerMaintLogID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaMaskAttachments` (
  `ScbaMaskAttachmentsID` int NOT NULL AUTO_INCREMENT,
  `AttachmentFileName` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MaskNumber` varchar(255) DEFAULT NULL,
  `ScbaMaskInventory_ScbaMaskID` int DEFAULT NULL,
  PRIMARY KEY (`ScbaMaskAttachmentsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaMaskInventory` (
  `ScbaMaskID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MaskNumber` varchar(255) DEFAULT NULL,
  `Manufacturer` varchar(255) DEFAULT NULL,
  `Model` varchar(255) DEFAULT NULL,
  `SerialNumber` varchar(255) DEFAULT NULL,
  `Station` varchar(255) DEFAULT NULL,
  `Loacation` varchar(255) DEFAULT NULL,
  `InserviceDate` date DEFAULT NULL,
  `ScheduledRetireDate` date DEFAULT NULL,
  `Size` varchar(255) DEFAULT NULL,
  `Amplifier` varchar(255) DEFAULT NULL,
  `HeadsUpDisplay` varchar(255) DEFAULT NULL,
  `cost` decimal(10,2) DEFAULT NULL,
  `Barcode` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`ScbaMaskID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaMaskMaint` (
  `ScbaMaskLogID` int NOT NULL AUTO_INCREMENT,
  `ScbaMaskInventory_ScbaMaskID` int DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `LogDate` date DEFAULT NULL,
  `MaintItem` varchar(255) DEFAULT NULL,
  `WorkCompletedBy` varchar(255) DEFAULT NULL,
  `Comments` varchar(255) DEFAULT NULL,
  `Cost` decimal(10,2) DEFAULT NULL,
  PRIMARY KEY (`ScbaMaskLogID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaPackAttachments` (
  `ScbaPackAttachmentsID` int NOT NULL AUTO_INCREMENT,
  `AttachmentFileName` varchar(255) DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `PackNumber` varchar(255) DEFAULT NULL,
  `ScbaPackInventory_ScbaPackID` int DEFAULT NULL,
  PRIMARY KEY (`ScbaPackAttachmentsID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaPackInventory` (
  `ScbaPackID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `PackNumber` varchar(255) DEFAULT NULL,
  `Manufacturer` varchar(255) DEFAULT NULL,
  `Model` varchar(255) DEFAULT NULL,
  `SerialNumber` varchar(255) DEFAULT NULL,
  `Station` varchar(255) DEFAULT NULL,
  `Loacation` varchar(255) DEFAULT NULL,
  `InserviceDate` date DEFAULT NULL,
  `ScheduledRetireDate` date DEFAULT NULL,
  `Cost` decimal(10,2) DEFAULT NULL,
  `Barcode` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`ScbaPackID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `ScbaPackMaint` (
  `ScbaPackLogID` int NOT NULL AUTO_INCREMENT,
  `ScbaPackInventory_ScbaPackID` int DEFAULT NULL,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `LogDate` date DEFAULT NULL,
  `MaintItem` varchar(255) DEFAULT NULL,
  `WorkCompletedBy` varchar(255) DEFAULT NULL,
  `Comments` varchar(255) DEFAULT NULL,
  `Cost` decimal(10,2) DEFAULT NULL,
  PRIMARY KEY (`ScbaPackLogID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `SizeList` (
  `SizeListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Size` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`SizeListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `StationList` (
  `StationListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `StationName` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`StationListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `StreetNameList` (
  `StreetID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `StreetName` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`StreetID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `StreetTypeList` (
  `StreetTypeListID` int NOT NULL AUTO_INCREMENT,
  `LongStreetType` varchar(255) DEFAULT NULL,
  `ShortStreetType` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`StreetTypeListID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `SupplementalLocationList` (
  `LocationID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `SupplementalLocation` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`LocationID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `Training` (
  `TrainingID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `MemberInformation_MemberID` int DEFAULT NULL,
  `IDNumber` varchar(255) DEFAULT NULL,
  `CourseName` varchar(255) DEFAULT NULL,
  `Instructor` varchar(255) DEFAULT NULL,
  `LosapPoints` int DEFAULT NULL,
  `EventNumber` varchar(255) DEFAULT NULL,
  `CourseNumber` varchar(255) DEFAULT NULL,
  `LocalTraining` bit(1) DEFAULT NULL,
  `Grade` varchar(255) DEFAULT NULL,
  `CertificatePath` varchar(255) DEFAULT NULL,
  `Location` varchar(255) DEFAULT NULL,
  `HoursOfTraining` decimal(10,2) DEFAULT NULL,
  `CompletionDate` date DEFAULT NULL,
  PRIMARY KEY (`TrainingID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `TrainingList` (
  `TrainingListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `TrainingDescription` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`TrainingListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `type_location_use_List` (
  `type_location_use_ListID` int NOT NULL AUTO_INCREMENT,
  `active` varchar(45) DEFAULT NULL,
  `description_1` varchar(255) DEFAULT NULL,
  `description_2` varchar(255) DEFAULT NULL,
  `description_3` varchar(255) DEFAULT NULL,
  `value_1` varchar(255) DEFAULT NULL,
  `value_2` varchar(255) DEFAULT NULL,
  `value_3` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`type_location_use_ListID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `type_incident_List` (
  `type_incident_ListID` int NOT NULL AUTO_INCREMENT,
  `active` varchar(45) DEFAULT NULL,
  `description_1` varchar(255) DEFAULT NULL,
  `description_2` varchar(255) DEFAULT NULL,
  `description_3` varchar(255) DEFAULT NULL,
  `value_1` varchar(255) DEFAULT NULL,
  `value_2` varchar(255) DEFAULT NULL,
  `value_3` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`type_incident_ListID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `type_action_tactic_List` (
  `type_action_tactic_ListID` int NOT NULL AUTO_INCREMENT,
  `active` varchar(45) DEFAULT NULL,
  `description_1` varchar(255) DEFAULT NULL,
  `description_2` varchar(255) DEFAULT NULL,
  `description_3` varchar(255) DEFAULT NULL,
  `value_1` varchar(255) DEFAULT NULL,
  `value_2` varchar(255) DEFAULT NULL,
  `value_3` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`type_action_tactic_ListID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `type_emerghaz_elec_List` (
  `type_emerghaz_elec_ListID` int NOT NULL AUTO_INCREMENT,
  `active` varchar(45) DEFAULT NULL,
  `description_1` varchar(255) DEFAULT NULL,
  `description_2` varchar(255) DEFAULT NULL,
  `description_3` varchar(255) DEFAULT NULL,
  `value_1` varchar(255) DEFAULT NULL,
  `value_2` varchar(255) DEFAULT NULL,
  `value_3` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`type_emerghaz_elec_ListID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `Users` (
  `Userid` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `UserName` varchar(255) DEFAULT NULL,
  `Password` varchar(255) DEFAULT NULL,
  `StationButtonEnabled` bit(1) DEFAULT NULL,
  `MembersButtonEnabled` bit(1) DEFAULT NULL,
  `MembersButtonEdit` bit(1) DEFAULT NULL,
  `OfficersButtonEnabled` bit(1) DEFAULT NULL,
  `OfficersButtonEdit` bit(1) DEFAULT NULL,
  `AttendanceButtonEnabled` bit(1) DEFAULT NULL,
  `AttendanceButtonEdit` bit(1) DEFAULT NULL,
  `IncidentsButtonEnabled` bit(1) DEFAULT NULL,
  `IncidentsButtonEdit` bit(1) DEFAULT NULL,
  `InventoryButtonEnabled` bit(1) DEFAULT NULL,
  `InventoryButtonEdit` bit(1) DEFAULT NULL,
  `CalendarButtonEnabled` bit(1) DEFAULT NULL,
  `CalendarButtonEdit` bit(1) DEFAULT NULL,
  `ScbaButtonEnabled` bit(1) DEFAULT NULL,
  `ScbaButtonEdit` bit(1) DEFAULT NULL,
  `EquipmentMaintButtonEnabled` bit(1) DEFAULT NULL,
  `EquipmentMaintButtonEdit` bit(1) DEFAULT NULL,
  `FuelUseageLogButtonEnabled` bit(1) DEFAULT NULL,
  `FuelUseageLogButtonEdit` bit(1) DEFAULT NULL,
  `AdminButtonEnabled` bit(1) DEFAULT NULL,
  `UpdateSoftwareButtonEnabled` bit(1) DEFAULT NULL,
  `ReportWizardButtonEnabled` bit(1) DEFAULT NULL,
  `SendIncidentReports` bit(1) DEFAULT NULL,
  `ApparatusButtonEnabled` bit(1) DEFAULT NULL,
  `ApparatusButtonEdit` bit(1) DEFAULT NULL,
  `ContactsButtonEnabled` bit(1) DEFAULT NULL,
  `ContactsButtonEdit` bit(1) DEFAULT NULL,
  `LastLogin` datetime DEFAULT NULL,
  `MachineName` varchar(255) DEFAULT NULL,
  `MachineUser` varchar(255) DEFAULT NULL,
  `LastUpdated` datetime DEFAULT NULL,
  `UpdatedBy` varchar(255) DEFAULT NULL,
  `EducationButtonEnabled` bit(1) DEFAULT NULL,
  `EducationButtonEdit` bit(1) DEFAULT NULL,
  `ExpressTextButtonEnabled` bit(1) DEFAULT NULL,
  `BackupButtonEnabled` bit(1) DEFAULT NULL,
  PRIMARY KEY (`Userid`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `WaterUsage` (
  `WaterUsageID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `Vehicle` varchar(255) DEFAULT NULL,
  `Gallons` decimal(10,2) DEFAULT NULL,
  `Member` varchar(255) DEFAULT NULL,
  `Notes` varchar(255) DEFAULT NULL,
  `DateUsed` datetime DEFAULT NULL,
  PRIMARY KEY (`WaterUsageID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `WorkCompletedByList` (
  `WorkCompletedByListID` int NOT NULL AUTO_INCREMENT,
  `Customers_CustomerID` int NOT NULL DEFAULT 0,
  `WorkCompletedBy` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`WorkCompletedByListID`),
  KEY `Customers_CustomerID` (`Customers_CustomerID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

