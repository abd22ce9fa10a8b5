Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MemberInformationDataTable
        Inherits Global.System.Data.TypedTableBase(Of MemberInformationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMemberID = New Global.System.Data.DataColumn("MemberID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIDNumber = New Global.System.Data.DataColumn("IDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNumber)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMI = New Global.System.Data.DataColumn("MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMI)
            Me.columnSuffix = New Global.System.Data.DataColumn("Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuffix)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnStreetName = New Global.System.Data.DataColumn("StreetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreetName)
            Me.columnStreetType = New Global.System.Data.DataColumn("StreetType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreetType)
            Me.columnRentalType = New Global.System.Data.DataColumn("RentalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRentalType)
            Me.columnApartment = New Global.System.Data.DataColumn("Apartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApartment)
            Me.columnTown = New Global.System.Data.DataColumn("Town", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTown)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnPObox = New Global.System.Data.DataColumn("PObox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPObox)
            Me.columnssNubmer = New Global.System.Data.DataColumn("ssNubmer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnssNubmer)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnWorkPhone = New Global.System.Data.DataColumn("WorkPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPhone)
            Me.columnCellPhone = New Global.System.Data.DataColumn("CellPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPhone)
            Me.columnEmailAddress = New Global.System.Data.DataColumn("EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailAddress)
            Me.columnFirefighter = New Global.System.Data.DataColumn("Firefighter", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirefighter)
            Me.columnInteriorFirefighter = New Global.System.Data.DataColumn("InteriorFirefighter", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInteriorFirefighter)
            Me.columnCFR = New Global.System.Data.DataColumn("CFR", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFR)
            Me.columnEMT = New Global.System.Data.DataColumn("EMT", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMT)
            Me.columnParamedic = New Global.System.Data.DataColumn("Paramedic", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParamedic)
            Me.columnDriver = New Global.System.Data.DataColumn("Driver", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver)
            Me.columnFirePolice = New Global.System.Data.DataColumn("FirePolice", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirePolice)
            Me.columnLifeMember = New Global.System.Data.DataColumn("LifeMember", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifeMember)
            Me.columnSupportStaff = New Global.System.Data.DataColumn("SupportStaff", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupportStaff)
            Me.columnJuniorExplorer = New Global.System.Data.DataColumn("JuniorExplorer", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuniorExplorer)
            Me.columnStudentBunkIn = New Global.System.Data.DataColumn("StudentBunkIn", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentBunkIn)
            Me.columnTrainingOfficer = New Global.System.Data.DataColumn("TrainingOfficer", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrainingOfficer)
            Me.columnSafetyOfficer = New Global.System.Data.DataColumn("SafetyOfficer", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSafetyOfficer)
            Me.columnHazMat = New Global.System.Data.DataColumn("HazMat", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHazMat)
            Me.columnDiver = New Global.System.Data.DataColumn("Diver", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiver)
            Me.columnRams = New Global.System.Data.DataColumn("Rams", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRams)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnEmergencyContact = New Global.System.Data.DataColumn("EmergencyContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyContact)
            Me.columnEmergencyPhone = New Global.System.Data.DataColumn("EmergencyPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyPhone)
            Me.columnRelationship = New Global.System.Data.DataColumn("Relationship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelationship)
            Me.columnKeyNumber = New Global.System.Data.DataColumn("KeyNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyNumber)
            Me.columnBadgeNumber = New Global.System.Data.DataColumn("BadgeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBadgeNumber)
            Me.columnDriversLicenceNumber = New Global.System.Data.DataColumn("DriversLicenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriversLicenceNumber)
            Me.columnDriversLicenceClass = New Global.System.Data.DataColumn("DriversLicenceClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriversLicenceClass)
            Me.columnStateEMSIdNumber = New Global.System.Data.DataColumn("StateEMSIdNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateEMSIdNumber)
            Me.columnStateFireIDNumber = New Global.System.Data.DataColumn("StateFireIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateFireIDNumber)
            Me.columnNationalFireIdNumber = New Global.System.Data.DataColumn("NationalFireIdNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalFireIdNumber)
            Me.columnFemaSidNumber = New Global.System.Data.DataColumn("FemaSidNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFemaSidNumber)
            Me.columnNotification = New Global.System.Data.DataColumn("Notification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotification)
            Me.columnCarrier = New Global.System.Data.DataColumn("Carrier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrier)
            Me.columnPhotoPath = New Global.System.Data.DataColumn("PhotoPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhotoPath)
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnHazMatLevel = New Global.System.Data.DataColumn("HazMatLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHazMatLevel)
            Me.columnPhysician = New Global.System.Data.DataColumn("Physician", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysician)
            Me.columnMedications = New Global.System.Data.DataColumn("Medications", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedications)
            Me.columnAllergies = New Global.System.Data.DataColumn("Allergies", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllergies)
            Me.columnMedicalHistory = New Global.System.Data.DataColumn("MedicalHistory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicalHistory)
            Me.columnBloodType = New Global.System.Data.DataColumn("BloodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloodType)
            Me.columnOrganDonor = New Global.System.Data.DataColumn("OrganDonor", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganDonor)
            Me.columnBadgeColor = New Global.System.Data.DataColumn("BadgeColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBadgeColor)
            Me.columnPagingGroup = New Global.System.Data.DataColumn("PagingGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagingGroup)
            Me.columnBlueLightApproved = New Global.System.Data.DataColumn("BlueLightApproved", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlueLightApproved)
            Me.columnCardNumber = New Global.System.Data.DataColumn("CardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNumber)
            Me.columnStation = New Global.System.Data.DataColumn("Station", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStation)
            Me.columnPhysicalFrequency = New Global.System.Data.DataColumn("PhysicalFrequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalFrequency)
            Me.columnFitTestFrequency = New Global.System.Data.DataColumn("FitTestFrequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFitTestFrequency)
            Me.columnUpdateUser = New Global.System.Data.DataColumn("UpdateUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateUser)
            Me.columnFireCoordinator = New Global.System.Data.DataColumn("FireCoordinator", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFireCoordinator)
            Me.columnHazMatTeam = New Global.System.Data.DataColumn("HazMatTeam", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHazMatTeam)
            Me.columnFireInvestigationTeam = New Global.System.Data.DataColumn("FireInvestigationTeam", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFireInvestigationTeam)
            Me.columnRopeTeam = New Global.System.Data.DataColumn("RopeTeam", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRopeTeam)
            Me.columnDisablePhysicalAlert = New Global.System.Data.DataColumn("DisablePhysicalAlert", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisablePhysicalAlert)
            Me.columnDisableMaskFitTestAlert = New Global.System.Data.DataColumn("DisableMaskFitTestAlert", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisableMaskFitTestAlert)
            Me.columnHireDate = New Global.System.Data.DataColumn("HireDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHireDate)
            Me.columnRetireDate = New Global.System.Data.DataColumn("RetireDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetireDate)
            Me.columnDriversLicenceExpDate = New Global.System.Data.DataColumn("DriversLicenceExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriversLicenceExpDate)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnEMSExpDate = New Global.System.Data.DataColumn("EMSExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMSExpDate)
            Me.columnCPRExpDate = New Global.System.Data.DataColumn("CPRExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPRExpDate)
            Me.columnLastPhysical = New Global.System.Data.DataColumn("LastPhysical", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPhysical)
            Me.columnPhysicalExpDate = New Global.System.Data.DataColumn("PhysicalExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalExpDate)
            Me.columnLastMaskFitTest = New Global.System.Data.DataColumn("LastMaskFitTest", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMaskFitTest)
            Me.columnCancerFreePhysicalDate = New Global.System.Data.DataColumn("CancerFreePhysicalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancerFreePhysicalDate)
            Me.columnInteriorDutyStartDate = New Global.System.Data.DataColumn("InteriorDutyStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInteriorDutyStartDate)
            Me.columnInteriorDutyStopDate = New Global.System.Data.DataColumn("InteriorDutyStopDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInteriorDutyStopDate)
            Me.columnMaskFitTestExpDate = New Global.System.Data.DataColumn("MaskFitTestExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaskFitTestExpDate)
            Me.columnFirstAidExpDate = New Global.System.Data.DataColumn("FirstAidExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstAidExpDate)
            Me.columnLastUpdate = New Global.System.Data.DataColumn("LastUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMemberID}, true))
            Me.columnMemberID.AutoIncrement = true
            Me.columnMemberID.AutoIncrementSeed = -1
            Me.columnMemberID.AutoIncrementStep = -1
            Me.columnMemberID.AllowDBNull = false
            Me.columnMemberID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnIDNumber.MaxLength = 255
            Me.columnLastName.MaxLength = 255
            Me.columnFirstName.MaxLength = 255
            Me.columnMI.MaxLength = 255
            Me.columnSuffix.MaxLength = 255
            Me.columnAddress.MaxLength = 255
            Me.columnStreetName.MaxLength = 255
            Me.columnStreetType.MaxLength = 255
            Me.columnRentalType.MaxLength = 255
            Me.columnApartment.MaxLength = 255
            Me.columnTown.MaxLength = 255
            Me.columnState.MaxLength = 255
            Me.columnZipCode.MaxLength = 255
            Me.columnPObox.MaxLength = 255
            Me.columnssNubmer.MaxLength = 255
            Me.columnHomePhone.MaxLength = 255
            Me.columnWorkPhone.MaxLength = 255
            Me.columnCellPhone.MaxLength = 255
            Me.columnEmailAddress.MaxLength = 255
            Me.columnFirefighter.DefaultValue = CType(0,ULong)
            Me.columnInteriorFirefighter.DefaultValue = CType(0,ULong)
            Me.columnCFR.DefaultValue = CType(0,ULong)
            Me.columnEMT.DefaultValue = CType(0,ULong)
            Me.columnParamedic.DefaultValue = CType(0,ULong)
            Me.columnDriver.DefaultValue = CType(0,ULong)
            Me.columnFirePolice.DefaultValue = CType(0,ULong)
            Me.columnLifeMember.DefaultValue = CType(0,ULong)
            Me.columnSupportStaff.DefaultValue = CType(0,ULong)
            Me.columnJuniorExplorer.DefaultValue = CType(0,ULong)
            Me.columnStudentBunkIn.DefaultValue = CType(0,ULong)
            Me.columnTrainingOfficer.DefaultValue = CType(0,ULong)
            Me.columnSafetyOfficer.DefaultValue = CType(0,ULong)
            Me.columnHazMat.DefaultValue = CType(0,ULong)
            Me.columnDiver.DefaultValue = CType(0,ULong)
            Me.columnRams.DefaultValue = CType(0,ULong)
            Me.columnStatus.DefaultValue = CType("0",String)
            Me.columnStatus.MaxLength = 255
            Me.columnEmergencyContact.MaxLength = 255
            Me.columnEmergencyPhone.MaxLength = 255
            Me.columnRelationship.MaxLength = 255
            Me.columnKeyNumber.MaxLength = 255
            Me.columnBadgeNumber.MaxLength = 255
            Me.columnDriversLicenceNumber.MaxLength = 255
            Me.columnDriversLicenceClass.MaxLength = 255
            Me.columnStateEMSIdNumber.MaxLength = 255
            Me.columnStateFireIDNumber.MaxLength = 255
            Me.columnNationalFireIdNumber.MaxLength = 255
            Me.columnFemaSidNumber.MaxLength = 255
            Me.columnNotification.MaxLength = 255
            Me.columnCarrier.MaxLength = 255
            Me.columnPhotoPath.MaxLength = 255
            Me.columnRank.MaxLength = 255
            Me.columnHazMatLevel.MaxLength = 255
            Me.columnPhysician.MaxLength = 255
            Me.columnMedications.MaxLength = 1000
            Me.columnAllergies.MaxLength = 1000
            Me.columnMedicalHistory.MaxLength = 1000
            Me.columnBloodType.MaxLength = 255
            Me.columnBadgeColor.MaxLength = 255
            Me.columnPagingGroup.MaxLength = 255
            Me.columnBlueLightApproved.DefaultValue = CType(0,ULong)
            Me.columnCardNumber.MaxLength = 255
            Me.columnStation.MaxLength = 255
            Me.columnUpdateUser.MaxLength = 255
            Me.columnFireCoordinator.DefaultValue = CType(0,ULong)
            Me.columnHazMatTeam.DefaultValue = CType(0,ULong)
            Me.columnFireInvestigationTeam.DefaultValue = CType(0,ULong)
            Me.columnRopeTeam.DefaultValue = CType(0,ULong)
            Me.columnDisablePhysicalAlert.DefaultValue = CType(0,ULong)
            Me.columnDisableMaskFitTestAlert.DefaultValue = CType(0,ULong)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewMemberInformationRow() As MemberInformationRow
            Return CType(Me.NewRow,MemberInformationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MemberInformationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MemberInformationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MemberInformationRowChangedEvent) Is Nothing) Then
                RaiseEvent MemberInformationRowChanged(Me, New MemberInformationRowChangeEvent(CType(e.Row,MemberInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MemberInformationRowChangingEvent) Is Nothing) Then
                RaiseEvent MemberInformationRowChanging(Me, New MemberInformationRowChangeEvent(CType(e.Row,MemberInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MemberInformationRowDeletedEvent) Is Nothing) Then
                RaiseEvent MemberInformationRowDeleted(Me, New MemberInformationRowChangeEvent(CType(e.Row,MemberInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MemberInformationRowDeletingEvent) Is Nothing) Then
                RaiseEvent MemberInformationRowDeleting(Me, New MemberInformationRowChangeEvent(CType(e.Row,MemberInformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveMemberInformationRow(ByVal row As MemberInformationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataDemonDataSet = New DataDemonDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MemberInformationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InventoryByItemReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of InventoryByItemReportRow)
        
        Private columnEquipmentID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnMemberInformation_MemberID As Global.System.Data.DataColumn
        
        Private columnEquipmentLocation_LocationID As Global.System.Data.DataColumn
        
        Private columnInventoryNumber As Global.System.Data.DataColumn
        
        Private columnInventoryItem As Global.System.Data.DataColumn
        
        Private columnCompartment As Global.System.Data.DataColumn
        
        Private columnManufacturer As Global.System.Data.DataColumn
        
        Private columnModelNumber As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnInserviceDate As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnSize As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnDateManufactured As Global.System.Data.DataColumn
        
        Private columnExpirationDate As Global.System.Data.DataColumn
        
        Private columnPersonalInventory As Global.System.Data.DataColumn
        
        Private columnDisableAlarm As Global.System.Data.DataColumn
        
        Private columnIDNumber As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnEquipmentLocation As Global.System.Data.DataColumn
        
        Private columnFireStation As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event InventoryByItemReportRowChanging As InventoryByItemReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event InventoryByItemReportRowChanged As InventoryByItemReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event InventoryByItemReportRowDeleting As InventoryByItemReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event InventoryByItemReportRowDeleted As InventoryByItemReportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InventoryByItemReport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
