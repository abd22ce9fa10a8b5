Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MemberInformationDataTable
        Inherits Global.System.Data.TypedTableBase(Of MemberInformationRow)
        
        Private columnMemberID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIDNumber As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnMI As Global.System.Data.DataColumn
        
        Private columnSuffix As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnStreetName As Global.System.Data.DataColumn
        
        Private columnStreetType As Global.System.Data.DataColumn
        
        Private columnRentalType As Global.System.Data.DataColumn
        
        Private columnApartment As Global.System.Data.DataColumn
        
        Private columnTown As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZipCode As Global.System.Data.DataColumn
        
        Private columnPObox As Global.System.Data.DataColumn
        
        Private columnssNubmer As Global.System.Data.DataColumn
        
        Private columnHomePhone As Global.System.Data.DataColumn
        
        Private columnWorkPhone As Global.System.Data.DataColumn
        
        Private columnCellPhone As Global.System.Data.DataColumn
        
        Private columnEmailAddress As Global.System.Data.DataColumn
        
        Private columnFirefighter As Global.System.Data.DataColumn
        
        Private columnInteriorFirefighter As Global.System.Data.DataColumn
        
        Private columnCFR As Global.System.Data.DataColumn
        
        Private columnEMT As Global.System.Data.DataColumn
        
        Private columnParamedic As Global.System.Data.DataColumn
        
        Private columnDriver As Global.System.Data.DataColumn
        
        Private columnFirePolice As Global.System.Data.DataColumn
        
        Private columnLifeMember As Global.System.Data.DataColumn
        
        Private columnSupportStaff As Global.System.Data.DataColumn
        
        Private columnJuniorExplorer As Global.System.Data.DataColumn
        
        Private columnStudentBunkIn As Global.System.Data.DataColumn
        
        Private columnTrainingOfficer As Global.System.Data.DataColumn
        
        Private columnSafetyOfficer As Global.System.Data.DataColumn
        
        Private columnHazMat As Global.System.Data.DataColumn
        
        Private columnDiver As Global.System.Data.DataColumn
        
        Private columnRams As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnEmergencyContact As Global.System.Data.DataColumn
        
        Private columnEmergencyPhone As Global.System.Data.DataColumn
        
        Private columnRelationship As Global.System.Data.DataColumn
        
        Private columnKeyNumber As Global.System.Data.DataColumn
        
        Private columnBadgeNumber As Global.System.Data.DataColumn
        
        Private columnDriversLicenceNumber As Global.System.Data.DataColumn
        
        Private columnDriversLicenceClass As Global.System.Data.DataColumn
        
        Private columnStateEMSIdNumber As Global.System.Data.DataColumn
        
        Private columnStateFireIDNumber As Global.System.Data.DataColumn
        
        Private columnNationalFireIdNumber As Global.System.Data.DataColumn
        
        Private columnFemaSidNumber As Global.System.Data.DataColumn
        
        Private columnNotification As Global.System.Data.DataColumn
        
        Private columnCarrier As Global.System.Data.DataColumn
        
        Private columnPhotoPath As Global.System.Data.DataColumn
        
        Private columnRank As Global.System.Data.DataColumn
        
        Private columnHazMatLevel As Global.System.Data.DataColumn
        
        Private columnPhysician As Global.System.Data.DataColumn
        
        Private columnMedications As Global.System.Data.DataColumn
        
        Private columnAllergies As Global.System.Data.DataColumn
        
        Private columnMedicalHistory As Global.System.Data.DataColumn
        
        Private columnBloodType As Global.System.Data.DataColumn
        
        Private columnOrganDonor As Global.System.Data.DataColumn
        
        Private columnBadgeColor As Global.System.Data.DataColumn
        
        Private columnPagingGroup As Global.System.Data.DataColumn
        
        Private columnBlueLightApproved As Global.System.Data.DataColumn
        
        Private columnCardNumber As Global.System.Data.DataColumn
        
        Private columnStation As Global.System.Data.DataColumn
        
        Private columnPhysicalFrequency As Global.System.Data.DataColumn
        
        Private columnFitTestFrequency As Global.System.Data.DataColumn
        
        Private columnUpdateUser As Global.System.Data.DataColumn
        
        Private columnFireCoordinator As Global.System.Data.DataColumn
        
        Private columnHazMatTeam As Global.System.Data.DataColumn
        
        Private columnFireInvestigationTeam As Global.System.Data.DataColumn
        
        Private columnRopeTeam As Global.System.Data.DataColumn
        
        Private columnDisablePhysicalAlert As Global.System.Data.DataColumn
        
        Private columnDisableMaskFitTestAlert As Global.System.Data.DataColumn
        
        Private columnHireDate As Global.System.Data.DataColumn
        
        Private columnRetireDate As Global.System.Data.DataColumn
        
        Private columnDriversLicenceExpDate As Global.System.Data.DataColumn
        
        Private columnDateOfBirth As Global.System.Data.DataColumn
        
        Private columnEMSExpDate As Global.System.Data.DataColumn
        
        Private columnCPRExpDate As Global.System.Data.DataColumn
        
        Private columnLastPhysical As Global.System.Data.DataColumn
        
        Private columnPhysicalExpDate As Global.System.Data.DataColumn
        
        Private columnLastMaskFitTest As Global.System.Data.DataColumn
        
        Private columnCancerFreePhysicalDate As Global.System.Data.DataColumn
        
        Private columnInteriorDutyStartDate As Global.System.Data.DataColumn
        
        Private columnInteriorDutyStopDate As Global.System.Data.DataColumn
        
        Private columnMaskFitTestExpDate As Global.System.Data.DataColumn
        
        Private columnFirstAidExpDate As Global.System.Data.DataColumn
        
        Private columnLastUpdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HazMatTeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHazMatTeam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FireInvestigationTeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFireInvestigationTeam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RopeTeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRopeTeam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DisablePhysicalAlertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisablePhysicalAlert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DisableMaskFitTestAlertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisableMaskFitTestAlert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHireDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RetireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetireDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DriversLicenceExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriversLicenceExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EMSExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMSExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CPRExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPRExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastPhysicalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPhysical
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PhysicalExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicalExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastMaskFitTestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMaskFitTest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CancerFreePhysicalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancerFreePhysicalDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InteriorDutyStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInteriorDutyStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InteriorDutyStopDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInteriorDutyStopDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaskFitTestExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaskFitTestExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FirstAidExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstAidExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MemberInformationRow
            Get
                Return CType(Me.Rows(index),MemberInformationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MemberInformationRowChanging As MemberInformationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MemberInformationRowChanged As MemberInformationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MemberInformationRowDeleting As MemberInformationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MemberInformationRowDeleted As MemberInformationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMemberInformationRow(ByVal row As MemberInformationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMemberInformationRow( _
                    ByVal parentCustomersRowByfk_MemberInformation_Customers As CustomersRow,  _
                    ByVal IDNumber As String,  _
                    ByVal LastName As String,  _
                    ByVal FirstName As String,  _
                    ByVal MI As String,  _
                    ByVal Suffix As String,  _
                    ByVal Address As String,  _
                    ByVal StreetName As String,  _
                    ByVal StreetType As String,  _
                    ByVal RentalType As String,  _
                    ByVal Apartment As String,  _
                    ByVal Town As String,  _
                    ByVal State As String,  _
                    ByVal ZipCode As String,  _
                    ByVal PObox As String,  _
                    ByVal ssNubmer As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal CellPhone As String,  _
                    ByVal EmailAddress As String,  _
                    ByVal Firefighter As ULong,  _
                    ByVal InteriorFirefighter As ULong,  _
                    ByVal CFR As ULong,  _
                    ByVal EMT As ULong,  _
                    ByVal Paramedic As ULong,  _
                    ByVal Driver As ULong,  _
                    ByVal FirePolice As ULong,  _
                    ByVal LifeMember As ULong,  _
                    ByVal SupportStaff As ULong,  _
                    ByVal JuniorExplorer As ULong,  _
                    ByVal StudentBunkIn As ULong,  _
                    ByVal TrainingOfficer As ULong,  _
                    ByVal SafetyOfficer As ULong,  _
                    ByVal HazMat As ULong,  _
                    ByVal Diver As ULong,  _
                    ByVal Rams As ULong,  _
                    ByVal Status As String,  _
                    ByVal EmergencyContact As String,  _
                    ByVal EmergencyPhone As String,  _
                    ByVal Relationship As String,  _
                    ByVal KeyNumber As String,  _
                    ByVal BadgeNumber As String,  _
                    ByVal DriversLicenceNumber As String,  _
                    ByVal DriversLicenceClass As String,  _
                    ByVal StateEMSIdNumber As String,  _
                    ByVal StateFireIDNumber As String,  _
                    ByVal NationalFireIdNumber As String,  _
                    ByVal FemaSidNumber As String,  _
                    ByVal Notification As String,  _
                    ByVal Carrier As String,  _
                    ByVal PhotoPath As String,  _
                    ByVal Rank As String,  _
                    ByVal HazMatLevel As String,  _
                    ByVal Physician As String,  _
                    ByVal Medications As String,  _
                    ByVal Allergies As String,  _
                    ByVal MedicalHistory As String,  _
                    ByVal BloodType As String,  _
                    ByVal OrganDonor As ULong,  _
                    ByVal BadgeColor As String,  _
                    ByVal PagingGroup As String,  _
                    ByVal BlueLightApproved As ULong,  _
                    ByVal CardNumber As String,  _
                    ByVal Station As String,  _
                    ByVal PhysicalFrequency As Integer,  _
                    ByVal FitTestFrequency As Integer,  _
                    ByVal UpdateUser As String,  _
                    ByVal FireCoordinator As ULong,  _
                    ByVal HazMatTeam As ULong,  _
                    ByVal FireInvestigationTeam As ULong,  _
                    ByVal RopeTeam As ULong,  _
                    ByVal DisablePhysicalAlert As ULong,  _
                    ByVal DisableMaskFitTestAlert As ULong,  _
                    ByVal HireDate As Date,  _
                    ByVal RetireDate As Date,  _
                    ByVal DriversLicenceExpDate As Date,  _
                    ByVal DateOfBirth As Date,  _
                    ByVal EMSExpDate As Date,  _
                    ByVal CPRExpDate As Date,  _
                    ByVal LastPhysical As Date,  _
                    ByVal PhysicalExpDate As Date,  _
                    ByVal LastMaskFitTest As Date,  _
                    ByVal CancerFreePhysicalDate As Date,  _
                    ByVal InteriorDutyStartDate As Date,  _
                    ByVal InteriorDutyStopDate As Date,  _
                    ByVal MaskFitTestExpDate As Date,  _
                    ByVal FirstAidExpDate As Date,  _
                    ByVal LastUpdate As Date) As MemberInformationRow
            Dim rowMemberInformationRow As MemberInformationRow = CType(Me.NewRow,MemberInformationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, IDNumber, LastName, FirstName, MI, Suffix, Address, StreetName, StreetType, RentalType, Apartment, Town, State, ZipCode, PObox, ssNubmer, HomePhone, WorkPhone, CellPhone, EmailAddress, Firefighter, InteriorFirefighter, CFR, EMT, Paramedic, Driver, FirePolice, LifeMember, SupportStaff, JuniorExplorer, StudentBunkIn, TrainingOfficer, SafetyOfficer, HazMat, Diver, Rams, Status, EmergencyContact, EmergencyPhone, Relationship, KeyNumber, BadgeNumber, DriversLicenceNumber, DriversLicenceClass, StateEMSIdNumber, StateFireIDNumber, NationalFireIdNumber, FemaSidNumber, Notification, Carrier, PhotoPath, Rank, HazMatLevel, Physician, Medications, Allergies, MedicalHistory, BloodType, OrganDonor, BadgeColor, PagingGroup, BlueLightApproved, CardNumber, Station, PhysicalFrequency, FitTestFrequency, UpdateUser, FireCoordinator, HazMatTeam, FireInvestigationTeam, RopeTeam, DisablePhysicalAlert, DisableMaskFitTestAlert, HireDate, RetireDate, DriversLicenceExpDate, DateOfBirth, EMSExpDate, CPRExpDate, LastPhysical, PhysicalExpDate, LastMaskFitTest, CancerFreePhysicalDate, InteriorDutyStartDate, InteriorDutyStopDate, MaskFitTestExpDate, FirstAidExpDate, LastUpdate}
            If (Not (parentCustomersRowByfk_MemberInformation_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_MemberInformation_Customers(0)
            End If
            rowMemberInformationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMemberInformationRow)
            Return rowMemberInformationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByMemberID(ByVal MemberID As Integer) As MemberInformationRow
            Return CType(Me.Rows.Find(New Object() {MemberID}),MemberInformationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MemberInformationDataTable = CType(MyBase.Clone,MemberInformationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MemberInformationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMemberID = MyBase.Columns("MemberID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIDNumber = MyBase.Columns("IDNumber")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMI = MyBase.Columns("MI")
            Me.columnSuffix = MyBase.Columns("Suffix")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnStreetName = MyBase.Columns("StreetName")
            Me.columnStreetType = MyBase.Columns("StreetType")
            Me.columnRentalType = MyBase.Columns("RentalType")
            Me.columnApartment = MyBase.Columns("Apartment")
            Me.columnTown = MyBase.Columns("Town")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnPObox = MyBase.Columns("PObox")
            Me.columnssNubmer = MyBase.Columns("ssNubmer")
            Me.columnHomePhone = MyBase.Columns("HomePhone")
            Me.columnWorkPhone = MyBase.Columns("WorkPhone")
            Me.columnCellPhone = MyBase.Columns("CellPhone")
            Me.columnEmailAddress = MyBase.Columns("EmailAddress")
            Me.columnFirefighter = MyBase.Columns("Firefighter")
            Me.columnInteriorFirefighter = MyBase.Columns("InteriorFirefighter")
            Me.columnCFR = MyBase.Columns("CFR")
            Me.columnEMT = MyBase.Columns("EMT")
            Me.columnParamedic = MyBase.Columns("Paramedic")
            Me.columnDriver = MyBase.Columns("Driver")
            Me.columnFirePolice = MyBase.Columns("FirePolice")
            Me.columnLifeMember = MyBase.Columns("LifeMember")
            Me.columnSupportStaff = MyBase.Columns("SupportStaff")
            Me.columnJuniorExplorer = MyBase.Columns("JuniorExplorer")
            Me.columnStudentBunkIn = MyBase.Columns("StudentBunkIn")
            Me.columnTrainingOfficer = MyBase.Columns("TrainingOfficer")
            Me.columnSafetyOfficer = MyBase.Columns("SafetyOfficer")
            Me.columnHazMat = MyBase.Columns("HazMat")
            Me.columnDiver = MyBase.Columns("Diver")
            Me.columnRams = MyBase.Columns("Rams")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnEmergencyContact = MyBase.Columns("EmergencyContact")
            Me.columnEmergencyPhone = MyBase.Columns("EmergencyPhone")
            Me.columnRelationship = MyBase.Columns("Relationship")
            Me.columnKeyNumber = MyBase.Columns("KeyNumber")
            Me.columnBadgeNumber = MyBase.Columns("BadgeNumber")
            Me.columnDriversLicenceNumber = MyBase.Columns("DriversLicenceNumber")
            Me.columnDriversLicenceClass = MyBase.Columns("DriversLicenceClass")
            Me.columnStateEMSIdNumber = MyBase.Columns("StateEMSIdNumber")
            Me.columnStateFireIDNumber = MyBase.Columns("StateFireIDNumber")
            Me.columnNationalFireIdNumber = MyBase.Columns("NationalFireIdNumber")
            Me.columnFemaSidNumber = MyBase.Columns("FemaSidNumber")
            Me.columnNotification = MyBase.Columns("Notification")
            Me.columnCarrier = MyBase.Columns("Carrier")
            Me.columnPhotoPath = MyBase.Columns("PhotoPath")
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnHazMatLevel = MyBase.Columns("HazMatLevel")
            Me.columnPhysician = MyBase.Columns("Physician")
            Me.columnMedications = MyBase.Columns("Medications")
            Me.columnAllergies = MyBase.Columns("Allergies")
            Me.columnMedicalHistory = MyBase.Columns("MedicalHistory")
            Me.columnBloodType = MyBase.Columns("BloodType")
            Me.columnOrganDonor = MyBase.Columns("OrganDonor")
            Me.columnBadgeColor = MyBase.Columns("BadgeColor")
            Me.columnPagingGroup = MyBase.Columns("PagingGroup")
            Me.columnBlueLightApproved = MyBase.Columns("BlueLightApproved")
            Me.columnCardNumber = MyBase.Columns("CardNumber")
            Me.columnStation = MyBase.Columns("Station")
            Me.columnPhysicalFrequency = MyBase.Columns("PhysicalFrequency")
            Me.columnFitTestFrequency = MyBase.Columns("FitTestFrequency")
            Me.columnUpdateUser = MyBase.Columns("UpdateUser")
            Me.columnFireCoordinator = MyBase.Columns("FireCoordinator")
            Me.columnHazMatTeam = MyBase.Columns("HazMatTeam")
            Me.columnFireInvestigationTeam = MyBase.Columns("FireInvestigationTeam")
            Me.columnRopeTeam = MyBase.Columns("RopeTeam")
            Me.columnDisablePhysicalAlert = MyBase.Columns("DisablePhysicalAlert")
            Me.columnDisableMaskFitTestAlert = MyBase.Columns("DisableMaskFitTestAlert")
            Me.columnHireDate = MyBase.Columns("HireDate")
            Me.columnRetireDate = MyBase.Columns("RetireDate")
            Me.columnDriversLicenceExpDate = MyBase.Columns("DriversLicenceExpDate")
            Me.columnDateOfBirth = MyBase.Columns("DateOfBirth")
            Me.columnEMSExpDate = MyBase.Columns("EMSExpDate")
            Me.columnCPRExpDate = MyBase.Columns("CPRExpDate")
            Me.columnLastPhysical = MyBase.Columns("LastPhysical")
            Me.columnPhysicalExpDate = MyBase.Columns("PhysicalExpDate")
            Me.columnLastMaskFitTest = MyBase.Columns("LastMaskFitTest")
            Me.columnCancerFreePhysicalDate = MyBase.Columns("CancerFreePhysicalDate")
            Me.columnInteriorDutyStartDate = MyBase.Columns("InteriorDutyStartDate")
            Me.columnInteriorDutyStopDate = MyBase.Columns("InteriorDutyStopDate")
            Me.columnMaskFitTestExpDate = MyBase.Columns("MaskFitTestExpDate")
            Me.columnFirstAidExpDate = MyBase.Columns("FirstAidExpDate")
            Me.columnLastUpdate = MyBase.Columns("LastUpdate")
        End Sub
        
    End Class
    
End Class
