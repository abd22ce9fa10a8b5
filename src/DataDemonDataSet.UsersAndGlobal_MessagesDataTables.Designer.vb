Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsersRow)
        
        Private columnUserid As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnStationButtonEnabled As Global.System.Data.DataColumn
        
        Private columnMembersButtonEnabled As Global.System.Data.DataColumn
        
        Private columnMembersButtonEdit As Global.System.Data.DataColumn
        
        Private columnOfficersButtonEnabled As Global.System.Data.DataColumn
        
        Private columnOfficersButtonEdit As Global.System.Data.DataColumn
        
        Private columnAttendanceButtonEnabled As Global.System.Data.DataColumn
        
        Private columnAttendanceButtonEdit As Global.System.Data.DataColumn
        
        Private columnIncidentsButtonEnabled As Global.System.Data.DataColumn
        
        Private columnIncidentsButtonEdit As Global.System.Data.DataColumn
        
        Private columnInventoryButtonEnabled As Global.System.Data.DataColumn
        
        Private columnInventoryButtonEdit As Global.System.Data.DataColumn
        
        Private columnCalendarButtonEnabled As Global.System.Data.DataColumn
        
        Private columnCalendarButtonEdit As Global.System.Data.DataColumn
        
        Private columnScbaButtonEnabled As Global.System.Data.DataColumn
        
        Private columnScbaButtonEdit As Global.System.Data.DataColumn
        
        Private columnEquipmentMaintButtonEnabled As Global.System.Data.DataColumn
        
        Private columnEquipmentMaintButtonEdit As Global.System.Data.DataColumn
        
        Private columnFuelUseageLogButtonEnabled As Global.System.Data.DataColumn
        
        Private columnFuelUseageLogButtonEdit As Global.System.Data.DataColumn
        
        Private columnAdminButtonEnabled As Global.System.Data.DataColumn
        
        Private columnUpdateSoftwareButtonEnabled As Global.System.Data.DataColumn
        
        Private columnReportWizardButtonEnabled As Global.System.Data.DataColumn
        
        Private columnSendIncidentReports As Global.System.Data.DataColumn
        
        Private columnApparatusButtonEnabled As Global.System.Data.DataColumn
        
        Private columnApparatusButtonEdit As Global.System.Data.DataColumn
        
        Private columnContactsButtonEnabled As Global.System.Data.DataColumn
        
        Private columnContactsButtonEdit As Global.System.Data.DataColumn
        
        Private columnLastLogin As Global.System.Data.DataColumn
        
        Private columnMachineName As Global.System.Data.DataColumn
        
        Private columnMachineUser As Global.System.Data.DataColumn
        
        Private columnLastUpdated As Global.System.Data.DataColumn
        
        Private columnUpdatedBy As Global.System.Data.DataColumn
        
        Private columnEducationButtonEnabled As Global.System.Data.DataColumn
        
        Private columnEducationButtonEdit As Global.System.Data.DataColumn
        
        Private columnExpressTextButtonEnabled As Global.System.Data.DataColumn
        
        Private columnBackupButtonEnabled As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUserid = MyBase.Columns("Userid")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnStationButtonEnabled = MyBase.Columns("StationButtonEnabled")
            Me.columnMembersButtonEnabled = MyBase.Columns("MembersButtonEnabled")
            Me.columnMembersButtonEdit = MyBase.Columns("MembersButtonEdit")
            Me.columnOfficersButtonEnabled = MyBase.Columns("OfficersButtonEnabled")
            Me.columnOfficersButtonEdit = MyBase.Columns("OfficersButtonEdit")
            Me.columnAttendanceButtonEnabled = MyBase.Columns("AttendanceButtonEnabled")
            Me.columnAttendanceButtonEdit = MyBase.Columns("AttendanceButtonEdit")
            Me.columnIncidentsButtonEnabled = MyBase.Columns("IncidentsButtonEnabled")
            Me.columnIncidentsButtonEdit = MyBase.Columns("IncidentsButtonEdit")
            Me.columnInventoryButtonEnabled = MyBase.Columns("InventoryButtonEnabled")
            Me.columnInventoryButtonEdit = MyBase.Columns("InventoryButtonEdit")
            Me.columnCalendarButtonEnabled = MyBase.Columns("CalendarButtonEnabled")
            Me.columnCalendarButtonEdit = MyBase.Columns("CalendarButtonEdit")
            Me.columnScbaButtonEnabled = MyBase.Columns("ScbaButtonEnabled")
            Me.columnScbaButtonEdit = MyBase.Columns("ScbaButtonEdit")
            Me.columnEquipmentMaintButtonEnabled = MyBase.Columns("EquipmentMaintButtonEnabled")
            Me.columnEquipmentMaintButtonEdit = MyBase.Columns("EquipmentMaintButtonEdit")
            Me.columnFuelUseageLogButtonEnabled = MyBase.Columns("FuelUseageLogButtonEnabled")
            Me.columnFuelUseageLogButtonEdit = MyBase.Columns("FuelUseageLogButtonEdit")
            Me.columnAdminButtonEnabled = MyBase.Columns("AdminButtonEnabled")
            Me.columnUpdateSoftwareButtonEnabled = MyBase.Columns("UpdateSoftwareButtonEnabled")
            Me.columnReportWizardButtonEnabled = MyBase.Columns("ReportWizardButtonEnabled")
            Me.columnSendIncidentReports = MyBase.Columns("SendIncidentReports")
            Me.columnApparatusButtonEnabled = MyBase.Columns("ApparatusButtonEnabled")
            Me.columnApparatusButtonEdit = MyBase.Columns("ApparatusButtonEdit")
            Me.columnContactsButtonEnabled = MyBase.Columns("ContactsButtonEnabled")
            Me.columnContactsButtonEdit = MyBase.Columns("ContactsButtonEdit")
            Me.columnLastLogin = MyBase.Columns("LastLogin")
            Me.columnMachineName = MyBase.Columns("MachineName")
            Me.columnMachineUser = MyBase.Columns("MachineUser")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedBy = MyBase.Columns("UpdatedBy")
            Me.columnEducationButtonEnabled = MyBase.Columns("EducationButtonEnabled")
            Me.columnEducationButtonEdit = MyBase.Columns("EducationButtonEdit")
            Me.columnExpressTextButtonEnabled = MyBase.Columns("ExpressTextButtonEnabled")
            Me.columnBackupButtonEnabled = MyBase.Columns("BackupButtonEnabled")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUserid = New Global.System.Data.DataColumn("Userid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserid)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnStationButtonEnabled = New Global.System.Data.DataColumn("StationButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStationButtonEnabled)
            Me.columnMembersButtonEnabled = New Global.System.Data.DataColumn("MembersButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersButtonEnabled)
            Me.columnMembersButtonEdit = New Global.System.Data.DataColumn("MembersButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersButtonEdit)
            Me.columnOfficersButtonEnabled = New Global.System.Data.DataColumn("OfficersButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficersButtonEnabled)
            Me.columnOfficersButtonEdit = New Global.System.Data.DataColumn("OfficersButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficersButtonEdit)
            Me.columnAttendanceButtonEnabled = New Global.System.Data.DataColumn("AttendanceButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttendanceButtonEnabled)
            Me.columnAttendanceButtonEdit = New Global.System.Data.DataColumn("AttendanceButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttendanceButtonEdit)
            Me.columnIncidentsButtonEnabled = New Global.System.Data.DataColumn("IncidentsButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentsButtonEnabled)
            Me.columnIncidentsButtonEdit = New Global.System.Data.DataColumn("IncidentsButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentsButtonEdit)
            Me.columnInventoryButtonEnabled = New Global.System.Data.DataColumn("InventoryButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventoryButtonEnabled)
            Me.columnInventoryButtonEdit = New Global.System.Data.DataColumn("InventoryButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventoryButtonEdit)
            Me.columnCalendarButtonEnabled = New Global.System.Data.DataColumn("CalendarButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalendarButtonEnabled)
            Me.columnCalendarButtonEdit = New Global.System.Data.DataColumn("CalendarButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalendarButtonEdit)
            Me.columnScbaButtonEnabled = New Global.System.Data.DataColumn("ScbaButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScbaButtonEnabled)
            Me.columnScbaButtonEdit = New Global.System.Data.DataColumn("ScbaButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScbaButtonEdit)
            Me.columnEquipmentMaintButtonEnabled = New Global.System.Data.DataColumn("EquipmentMaintButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentMaintButtonEnabled)
            Me.columnEquipmentMaintButtonEdit = New Global.System.Data.DataColumn("EquipmentMaintButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentMaintButtonEdit)
            Me.columnFuelUseageLogButtonEnabled = New Global.System.Data.DataColumn("FuelUseageLogButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuelUseageLogButtonEnabled)
            Me.columnFuelUseageLogButtonEdit = New Global.System.Data.DataColumn("FuelUseageLogButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuelUseageLogButtonEdit)
            Me.columnAdminButtonEnabled = New Global.System.Data.DataColumn("AdminButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdminButtonEnabled)
            Me.columnUpdateSoftwareButtonEnabled = New Global.System.Data.DataColumn("UpdateSoftwareButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateSoftwareButtonEnabled)
            Me.columnReportWizardButtonEnabled = New Global.System.Data.DataColumn("ReportWizardButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportWizardButtonEnabled)
            Me.columnSendIncidentReports = New Global.System.Data.DataColumn("SendIncidentReports", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSendIncidentReports)
            Me.columnApparatusButtonEnabled = New Global.System.Data.DataColumn("ApparatusButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparatusButtonEnabled)
            Me.columnApparatusButtonEdit = New Global.System.Data.DataColumn("ApparatusButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApparatusButtonEdit)
            Me.columnContactsButtonEnabled = New Global.System.Data.DataColumn("ContactsButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactsButtonEnabled)
            Me.columnContactsButtonEdit = New Global.System.Data.DataColumn("ContactsButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactsButtonEdit)
            Me.columnLastLogin = New Global.System.Data.DataColumn("LastLogin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastLogin)
            Me.columnMachineName = New Global.System.Data.DataColumn("MachineName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachineName)
            Me.columnMachineUser = New Global.System.Data.DataColumn("MachineUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachineUser)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            Me.columnUpdatedBy = New Global.System.Data.DataColumn("UpdatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedBy)
            Me.columnEducationButtonEnabled = New Global.System.Data.DataColumn("EducationButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEducationButtonEnabled)
            Me.columnEducationButtonEdit = New Global.System.Data.DataColumn("EducationButtonEdit", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEducationButtonEdit)
            Me.columnExpressTextButtonEnabled = New Global.System.Data.DataColumn("ExpressTextButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpressTextButtonEnabled)
            Me.columnBackupButtonEnabled = New Global.System.Data.DataColumn("BackupButtonEnabled", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackupButtonEnabled)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserid}, true))
            Me.columnUserid.AutoIncrement = true
            Me.columnUserid.AutoIncrementSeed = -1
            Me.columnUserid.AutoIncrementStep = -1
            Me.columnUserid.AllowDBNull = false
            Me.columnUserid.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnUserName.MaxLength = 255
            Me.columnPassword.MaxLength = 255
            Me.columnStationButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnMembersButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnMembersButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnOfficersButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnOfficersButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnAttendanceButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnAttendanceButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnIncidentsButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnIncidentsButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnInventoryButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnInventoryButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnCalendarButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnCalendarButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnScbaButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnScbaButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnEquipmentMaintButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnEquipmentMaintButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnFuelUseageLogButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnFuelUseageLogButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnAdminButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnUpdateSoftwareButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnReportWizardButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnSendIncidentReports.DefaultValue = CType(0US,ULong)
            Me.columnApparatusButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnApparatusButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnContactsButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnContactsButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnMachineName.MaxLength = 255
            Me.columnMachineUser.MaxLength = 255
            Me.columnUpdatedBy.MaxLength = 255
            Me.columnEducationButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnEducationButtonEdit.DefaultValue = CType(0US,ULong)
            Me.columnExpressTextButtonEnabled.DefaultValue = CType(0US,ULong)
            Me.columnBackupButtonEnabled.DefaultValue = CType(0US,ULong)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewUsersRow() As UsersRow
            Return CType(Me.NewRow,UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UsersRowChangedEvent) Is Nothing) Then
                RaiseEvent UsersRowChanged(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UsersRowChangingEvent) Is Nothing) Then
                RaiseEvent UsersRowChanging(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleted(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleting(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveUsersRow(ByVal row As UsersRow)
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
            attribute2.FixedValue = "UsersDataTable"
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
    Partial Public Class Global_MessagesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global_MessagesRow)
        
        Private columnidGlobal_Messages As Global.System.Data.DataColumn
        
        Private columnMessage As Global.System.Data.DataColumn
        
        Private columnSoftwareVersion As Global.System.Data.DataColumn
        
        Private columnSoftwareVersionDD3 As Global.System.Data.DataColumn
        
        Private columnftpUrl As Global.System.Data.DataColumn
        
        Private columnftpPort As Global.System.Data.DataColumn
        
        Private columnftpUser As Global.System.Data.DataColumn
        
        Private columnftpPW As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Global_Messages"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property idGlobal_MessagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidGlobal_Messages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SoftwareVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftwareVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SoftwareVersionDD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftwareVersionDD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ftpUrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpUrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ftpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ftpUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ftpPWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnftpPW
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Global_MessagesRow
            Get
                Return CType(Me.Rows(index),Global_MessagesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Global_MessagesRowChanging As Global_MessagesRowChangeEventHandler
        
    End Class
    
End Class
