Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AttendanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of AttendanceRow)
        
        Private columnEventID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnStartTime As Global.System.Data.DataColumn
        
        Private columnEventType As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnDrillLength As Global.System.Data.DataColumn
        
        Private columnInstructor As Global.System.Data.DataColumn
        
        Private columnLosapPoints As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnOHSAHazzardRecognition As Global.System.Data.DataColumn
        
        Private columnOSHAResponceSafety As Global.System.Data.DataColumn
        
        Private columnOSHAPersonalProtectiveEquipment As Global.System.Data.DataColumn
        
        Private columnOSHAEquipmentSafety As Global.System.Data.DataColumn
        
        Private columnOSHAFireStationSafety As Global.System.Data.DataColumn
        
        Private columnOSHAFireSceneSafety As Global.System.Data.DataColumn
        
        Private columnOSHASelfContaindBreathingApparatus As Global.System.Data.DataColumn
        
        Private columnOSHARecentDevelopmentsInSafety As Global.System.Data.DataColumn
        
        Private columnOSHAHAZMATResponse As Global.System.Data.DataColumn
        
        Private columnOSHABloodBornPathogen As Global.System.Data.DataColumn
        
        Private columnOSHARightToKnow As Global.System.Data.DataColumn
        
        Private columnOSHAWorkPlaceViolence As Global.System.Data.DataColumn
        
        Private columnOSHAFireExtinguishers As Global.System.Data.DataColumn
        
        Private columnOSHABailout As Global.System.Data.DataColumn
        
        Private columnOSHAAccountability As Global.System.Data.DataColumn
        
        Private columnDisplayOnCalendar As Global.System.Data.DataColumn
        
        Private columnISOCredit As Global.System.Data.DataColumn
        
        Private columnClassNumber As Global.System.Data.DataColumn
        
        Private columnFundraiserCredit As Global.System.Data.DataColumn
        
        Private columnLocalTraining As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnReminder As Global.System.Data.DataColumn
        
        Private columnOriginalEventNumber As Global.System.Data.DataColumn
        
        Private columnTotalAttendance As Global.System.Data.DataColumn
        
        Private columnEventDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReminderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReminder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OriginalEventNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalEventNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalAttendanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAttendance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EventDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AttendanceRow
            Get
                Return CType(Me.Rows(index),AttendanceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AttendanceRowChanging As AttendanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AttendanceRowChanged As AttendanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AttendanceRowDeleting As AttendanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AttendanceRowDeleted As AttendanceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAttendanceRow(ByVal row As AttendanceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAttendanceRow(ByVal parentCustomersRowByfk_Attendance_Customers As CustomersRow, ByVal StartTime As String, ByVal EventType As String, ByVal Description As String, ByVal DrillLength As Decimal, ByVal Instructor As String, ByVal LosapPoints As Decimal, ByVal Notes As String, ByVal OHSAHazzardRecognition As Decimal, ByVal OSHAResponceSafety As Decimal, ByVal OSHAPersonalProtectiveEquipment As Decimal, ByVal OSHAEquipmentSafety As Decimal, ByVal OSHAFireStationSafety As Decimal, ByVal OSHAFireSceneSafety As Decimal, ByVal OSHASelfContaindBreathingApparatus As Decimal, ByVal OSHARecentDevelopmentsInSafety As Decimal, ByVal OSHAHAZMATResponse As Decimal, ByVal OSHABloodBornPathogen As Decimal, ByVal OSHARightToKnow As Decimal, ByVal OSHAWorkPlaceViolence As Decimal, ByVal OSHAFireExtinguishers As Decimal, ByVal OSHABailout As Decimal, ByVal OSHAAccountability As Decimal, ByVal DisplayOnCalendar As ULong, ByVal ISOCredit As ULong, ByVal ClassNumber As String, ByVal FundraiserCredit As ULong, ByVal LocalTraining As ULong, ByVal Location As String, ByVal Reminder As String, ByVal OriginalEventNumber As String, ByVal TotalAttendance As Integer, ByVal EventDate As Date) As AttendanceRow
            Dim rowAttendanceRow As AttendanceRow = CType(Me.NewRow,AttendanceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, StartTime, EventType, Description, DrillLength, Instructor, LosapPoints, Notes, OHSAHazzardRecognition, OSHAResponceSafety, OSHAPersonalProtectiveEquipment, OSHAEquipmentSafety, OSHAFireStationSafety, OSHAFireSceneSafety, OSHASelfContaindBreathingApparatus, OSHARecentDevelopmentsInSafety, OSHAHAZMATResponse, OSHABloodBornPathogen, OSHARightToKnow, OSHAWorkPlaceViolence, OSHAFireExtinguishers, OSHABailout, OSHAAccountability, DisplayOnCalendar, ISOCredit, ClassNumber, FundraiserCredit, LocalTraining, Location, Reminder, OriginalEventNumber, TotalAttendance, EventDate}
            If (Not (parentCustomersRowByfk_Attendance_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_Attendance_Customers(0)
            End If
            rowAttendanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAttendanceRow)
            Return rowAttendanceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByEventID(ByVal EventID As Integer) As AttendanceRow
            Return CType(Me.Rows.Find(New Object() {EventID}),AttendanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttendanceDataTable = CType(MyBase.Clone,AttendanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttendanceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEventID = MyBase.Columns("EventID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnEventType = MyBase.Columns("EventType")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDrillLength = MyBase.Columns("DrillLength")
            Me.columnInstructor = MyBase.Columns("Instructor")
            Me.columnLosapPoints = MyBase.Columns("LosapPoints")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnOHSAHazzardRecognition = MyBase.Columns("OHSAHazzardRecognition")
            Me.columnOSHAResponceSafety = MyBase.Columns("OSHAResponceSafety")
            Me.columnOSHAPersonalProtectiveEquipment = MyBase.Columns("OSHAPersonalProtectiveEquipment")
            Me.columnOSHAEquipmentSafety = MyBase.Columns("OSHAEquipmentSafety")
            Me.columnOSHAFireStationSafety = MyBase.Columns("OSHAFireStationSafety")
            Me.columnOSHAFireSceneSafety = MyBase.Columns("OSHAFireSceneSafety")
            Me.columnOSHASelfContaindBreathingApparatus = MyBase.Columns("OSHASelfContaindBreathingApparatus")
            Me.columnOSHARecentDevelopmentsInSafety = MyBase.Columns("OSHARecentDevelopmentsInSafety")
            Me.columnOSHAHAZMATResponse = MyBase.Columns("OSHAHAZMATResponse")
            Me.columnOSHABloodBornPathogen = MyBase.Columns("OSHABloodBornPathogen")
            Me.columnOSHARightToKnow = MyBase.Columns("OSHARightToKnow")
            Me.columnOSHAWorkPlaceViolence = MyBase.Columns("OSHAWorkPlaceViolence")
            Me.columnOSHAFireExtinguishers = MyBase.Columns("OSHAFireExtinguishers")
            Me.columnOSHABailout = MyBase.Columns("OSHABailout")
            Me.columnOSHAAccountability = MyBase.Columns("OSHAAccountability")
            Me.columnDisplayOnCalendar = MyBase.Columns("DisplayOnCalendar")
            Me.columnISOCredit = MyBase.Columns("ISOCredit")
            Me.columnClassNumber = MyBase.Columns("ClassNumber")
            Me.columnFundraiserCredit = MyBase.Columns("FundraiserCredit")
            Me.columnLocalTraining = MyBase.Columns("LocalTraining")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnReminder = MyBase.Columns("Reminder")
            Me.columnOriginalEventNumber = MyBase.Columns("OriginalEventNumber")
            Me.columnTotalAttendance = MyBase.Columns("TotalAttendance")
            Me.columnEventDate = MyBase.Columns("EventDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventID = New Global.System.Data.DataColumn("EventID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnEventType = New Global.System.Data.DataColumn("EventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDrillLength = New Global.System.Data.DataColumn("DrillLength", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrillLength)
            Me.columnInstructor = New Global.System.Data.DataColumn("Instructor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstructor)
            Me.columnLosapPoints = New Global.System.Data.DataColumn("LosapPoints", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLosapPoints)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnOHSAHazzardRecognition = New Global.System.Data.DataColumn("OHSAHazzardRecognition", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOHSAHazzardRecognition)
            Me.columnOSHAResponceSafety = New Global.System.Data.DataColumn("OSHAResponceSafety", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHAResponceSafety)
            Me.columnOSHAPersonalProtectiveEquipment = New Global.System.Data.DataColumn("OSHAPersonalProtectiveEquipment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHAPersonalProtectiveEquipment)
            Me.columnOSHAEquipmentSafety = New Global.System.Data.DataColumn("OSHAEquipmentSafety", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHAEquipmentSafety)
            Me.columnOSHAFireStationSafety = New Global.System.Data.DataColumn("OSHAFireStationSafety", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHAFireStationSafety)
            Me.columnOSHAFireSceneSafety = New Global.System.Data.DataColumn("OSHAFireSceneSafety", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHAFireSceneSafety)
            Me.columnOSHASelfContaindBreathingApparatus = New Global.System.Data.DataColumn("OSHASelfContaindBreathingApparatus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHASelfContaindBreathingApparatus)
            Me.columnOSHARecentDevelopmentsInSafety = New Global.System.Data.DataColumn("OSHARecentDevelopmentsInSafety", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHARecentDevelopmentsInSafety)
            Me.columnOSHAHAZMATResponse = New Global.System.Data.DataColumn("OSHAHAZMATResponse", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHAHAZMATResponse)
            Me.columnOSHABloodBornPathogen = New Global.System.Data.DataColumn("OSHABloodBornPathogen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHABloodBornPathogen)
            Me.columnOSHARightToKnow = New Global.System.Data.DataColumn("OSHARightToKnow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHARightToKnow)
            Me.columnOSHAWorkPlaceViolence = New Global.System.Data.DataColumn("OSHAWorkPlaceViolence", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHAWorkPlaceViolence)
            Me.columnOSHAFireExtinguishers = New Global.System.Data.DataColumn("OSHAFireExtinguishers", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHAFireExtinguishers)
            Me.columnOSHABailout = New Global.System.Data.DataColumn("OSHABailout", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHABailout)
            Me.columnOSHAAccountability = New Global.System.Data.DataColumn("OSHAAccountability", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSHAAccountability)
            Me.columnDisplayOnCalendar = New Global.System.Data.DataColumn("DisplayOnCalendar", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOnCalendar)
            Me.columnISOCredit = New Global.System.Data.DataColumn("ISOCredit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISOCredit)
            Me.columnClassNumber = New Global.System.Data.DataColumn("ClassNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassNumber)
            Me.columnFundraiserCredit = New Global.System.Data.DataColumn("FundraiserCredit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundraiserCredit)
            Me.columnLocalTraining = New Global.System.Data.DataColumn("LocalTraining", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalTraining)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnReminder = New Global.System.Data.DataColumn("Reminder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReminder)
            Me.columnOriginalEventNumber = New Global.System.Data.DataColumn("OriginalEventNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalEventNumber)
            Me.columnTotalAttendance = New Global.System.Data.DataColumn("TotalAttendance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAttendance)
            Me.columnEventDate = New Global.System.Data.DataColumn("EventDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEventID}, true))
            Me.columnEventID.AutoIncrement = true
            Me.columnEventID.AutoIncrementSeed = -1
            Me.columnEventID.AutoIncrementStep = -1
            Me.columnEventID.AllowDBNull = false
            Me.columnEventID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnStartTime.MaxLength = 45
            Me.columnEventType.MaxLength = 255
            Me.columnDescription.MaxLength = 1000
            Me.columnDrillLength.DefaultValue = CType(3,Decimal)
            Me.columnInstructor.MaxLength = 255
            Me.columnLosapPoints.DefaultValue = CType(1,Decimal)
            Me.columnNotes.MaxLength = 9999
            Me.columnOHSAHazzardRecognition.DefaultValue = CType(0,Decimal)
            Me.columnOSHAResponceSafety.DefaultValue = CType(0,Decimal)
            Me.columnOSHAPersonalProtectiveEquipment.DefaultValue = CType(0,Decimal)
            Me.columnOSHAEquipmentSafety.DefaultValue = CType(0,Decimal)
            Me.columnOSHAFireStationSafety.DefaultValue = CType(0,Decimal)
            Me.columnOSHAFireSceneSafety.DefaultValue = CType(0,Decimal)
            Me.columnOSHASelfContaindBreathingApparatus.DefaultValue = CType(0,Decimal)
            Me.columnOSHARecentDevelopmentsInSafety.DefaultValue = CType(0,Decimal)
            Me.columnOSHAHAZMATResponse.DefaultValue = CType(0,Decimal)
            Me.columnOSHABloodBornPathogen.DefaultValue = CType(0,Decimal)
            Me.columnOSHARightToKnow.DefaultValue = CType(0,Decimal)
            Me.columnOSHAWorkPlaceViolence.DefaultValue = CType(0,Decimal)
            Me.columnOSHAFireExtinguishers.DefaultValue = CType(0,Decimal)
            Me.columnOSHABailout.DefaultValue = CType(0,Decimal)
            Me.columnOSHAAccountability.DefaultValue = CType(0,Decimal)
            Me.columnDisplayOnCalendar.DefaultValue = CType(1,ULong)
            Me.columnISOCredit.DefaultValue = CType(1,ULong)
            Me.columnClassNumber.MaxLength = 255
            Me.columnFundraiserCredit.DefaultValue = CType(0,ULong)
            Me.columnLocalTraining.DefaultValue = CType(0,ULong)
            Me.columnLocation.MaxLength = 255
            Me.columnReminder.MaxLength = 255
            Me.columnOriginalEventNumber.MaxLength = 45
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAttendanceRow() As AttendanceRow
            Return CType(Me.NewRow,AttendanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttendanceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttendanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AttendanceRowChangedEvent) Is Nothing) Then
                RaiseEvent AttendanceRowChanged(Me, New AttendanceRowChangeEvent(CType(e.Row,AttendanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AttendanceRowChangingEvent) Is Nothing) Then
                RaiseEvent AttendanceRowChanging(Me, New AttendanceRowChangeEvent(CType(e.Row,AttendanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AttendanceRowDeletedEvent) Is Nothing) Then
                RaiseEvent AttendanceRowDeleted(Me, New AttendanceRowChangeEvent(CType(e.Row,AttendanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AttendanceRowDeletingEvent) Is Nothing) Then
                RaiseEvent AttendanceRowDeleting(Me, New AttendanceRowChangeEvent(CType(e.Row,AttendanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAttendanceRow(ByVal row As AttendanceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
