Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaxLosapCreditDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaxLosapCreditRow)
        
        Private columnLosapID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnOfficer As Global.System.Data.DataColumn
        
        Private columnDrills As Global.System.Data.DataColumn
        
        Private columnMisc As Global.System.Data.DataColumn
        
        Private columnTraining As Global.System.Data.DataColumn
        
        Private columnDisability As Global.System.Data.DataColumn
        
        Private columnMeetings As Global.System.Data.DataColumn
        
        Private columnMilitary As Global.System.Data.DataColumn
        
        Private columnStandBy As Global.System.Data.DataColumn
        
        Private columnFirePrevention As Global.System.Data.DataColumn
        
        Private columnFire As Global.System.Data.DataColumn
        
        Private columnEMS As Global.System.Data.DataColumn
        
        Private columnAdvancedSetup As Global.System.Data.DataColumn
        
        Private columnFirePercentForMaxPoints As Global.System.Data.DataColumn
        
        Private columnEmsPercentForMaxPoints As Global.System.Data.DataColumn
        
        Private columnManualPercentage As Global.System.Data.DataColumn
        
        Private columnCustom1_Name As Global.System.Data.DataColumn
        
        Private columnCustom1_MaxCredit As Global.System.Data.DataColumn
        
        Private columnCustom2_Name As Global.System.Data.DataColumn
        
        Private columnCustom2_MaxCredit As Global.System.Data.DataColumn
        
        Private columnIncidentCreditSetup As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MaxLosapCreditRowChanged As MaxLosapCreditRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MaxLosapCreditRowDeleting As MaxLosapCreditRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MaxLosapCreditRowDeleted As MaxLosapCreditRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMaxLosapCreditRow(ByVal row As MaxLosapCreditRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMaxLosapCreditRow( _
                    ByVal parentCustomersRowByfk_MaxLosapCredit_Customers As CustomersRow,  _
                    ByVal Officer As Integer,  _
                    ByVal Drills As Integer,  _
                    ByVal Misc As Integer,  _
                    ByVal Training As Integer,  _
                    ByVal Disability As Integer,  _
                    ByVal Meetings As Integer,  _
                    ByVal Military As Integer,  _
                    ByVal StandBy As Integer,  _
                    ByVal FirePrevention As Integer,  _
                    ByVal Fire As Integer,  _
                    ByVal EMS As Integer,  _
                    ByVal AdvancedSetup As ULong,  _
                    ByVal FirePercentForMaxPoints As Integer,  _
                    ByVal EmsPercentForMaxPoints As Integer,  _
                    ByVal ManualPercentage As Integer,  _
                    ByVal Custom1_Name As String,  _
                    ByVal Custom1_MaxCredit As Integer,  _
                    ByVal Custom2_Name As String,  _
                    ByVal Custom2_MaxCredit As Integer,  _
                    ByVal IncidentCreditSetup As Integer) As MaxLosapCreditRow
            Dim rowMaxLosapCreditRow As MaxLosapCreditRow = CType(Me.NewRow,MaxLosapCreditRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Officer, Drills, Misc, Training, Disability, Meetings, Military, StandBy, FirePrevention, Fire, EMS, AdvancedSetup, FirePercentForMaxPoints, EmsPercentForMaxPoints, ManualPercentage, Custom1_Name, Custom1_MaxCredit, Custom2_Name, Custom2_MaxCredit, IncidentCreditSetup}
            If (Not (parentCustomersRowByfk_MaxLosapCredit_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_MaxLosapCredit_Customers(0)
            End If
            rowMaxLosapCreditRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaxLosapCreditRow)
            Return rowMaxLosapCreditRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByLosapID(ByVal LosapID As Integer) As MaxLosapCreditRow
            Return CType(Me.Rows.Find(New Object() {LosapID}),MaxLosapCreditRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaxLosapCreditDataTable = CType(MyBase.Clone,MaxLosapCreditDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaxLosapCreditDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLosapID = MyBase.Columns("LosapID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnOfficer = MyBase.Columns("Officer")
            Me.columnDrills = MyBase.Columns("Drills")
            Me.columnMisc = MyBase.Columns("Misc")
            Me.columnTraining = MyBase.Columns("Training")
            Me.columnDisability = MyBase.Columns("Disability")
            Me.columnMeetings = MyBase.Columns("Meetings")
            Me.columnMilitary = MyBase.Columns("Military")
            Me.columnStandBy = MyBase.Columns("StandBy")
            Me.columnFirePrevention = MyBase.Columns("FirePrevention")
            Me.columnFire = MyBase.Columns("Fire")
            Me.columnEMS = MyBase.Columns("EMS")
            Me.columnAdvancedSetup = MyBase.Columns("AdvancedSetup")
            Me.columnFirePercentForMaxPoints = MyBase.Columns("FirePercentForMaxPoints")
            Me.columnEmsPercentForMaxPoints = MyBase.Columns("EmsPercentForMaxPoints")
            Me.columnManualPercentage = MyBase.Columns("ManualPercentage")
            Me.columnCustom1_Name = MyBase.Columns("Custom1_Name")
            Me.columnCustom1_MaxCredit = MyBase.Columns("Custom1_MaxCredit")
            Me.columnCustom2_Name = MyBase.Columns("Custom2_Name")
            Me.columnCustom2_MaxCredit = MyBase.Columns("Custom2_MaxCredit")
            Me.columnIncidentCreditSetup = MyBase.Columns("IncidentCreditSetup")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLosapID = New Global.System.Data.DataColumn("LosapID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLosapID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnOfficer = New Global.System.Data.DataColumn("Officer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficer)
            Me.columnDrills = New Global.System.Data.DataColumn("Drills", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrills)
            Me.columnMisc = New Global.System.Data.DataColumn("Misc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMisc)
            Me.columnTraining = New Global.System.Data.DataColumn("Training", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraining)
            Me.columnDisability = New Global.System.Data.DataColumn("Disability", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisability)
            Me.columnMeetings = New Global.System.Data.DataColumn("Meetings", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeetings)
            Me.columnMilitary = New Global.System.Data.DataColumn("Military", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMilitary)
            Me.columnStandBy = New Global.System.Data.DataColumn("StandBy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandBy)
            Me.columnFirePrevention = New Global.System.Data.DataColumn("FirePrevention", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirePrevention)
            Me.columnFire = New Global.System.Data.DataColumn("Fire", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFire)
            Me.columnEMS = New Global.System.Data.DataColumn("EMS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMS)
            Me.columnAdvancedSetup = New Global.System.Data.DataColumn("AdvancedSetup", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvancedSetup)
            Me.columnFirePercentForMaxPoints = New Global.System.Data.DataColumn("FirePercentForMaxPoints", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirePercentForMaxPoints)
            Me.columnEmsPercentForMaxPoints = New Global.System.Data.DataColumn("EmsPercentForMaxPoints", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmsPercentForMaxPoints)
            Me.columnManualPercentage = New Global.System.Data.DataColumn("ManualPercentage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualPercentage)
            Me.columnCustom1_Name = New Global.System.Data.DataColumn("Custom1_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom1_Name)
            Me.columnCustom1_MaxCredit = New Global.System.Data.DataColumn("Custom1_MaxCredit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom1_MaxCredit)
            Me.columnCustom2_Name = New Global.System.Data.DataColumn("Custom2_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom2_Name)
            Me.columnCustom2_MaxCredit = New Global.System.Data.DataColumn("Custom2_MaxCredit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustom2_MaxCredit)
            Me.columnIncidentCreditSetup = New Global.System.Data.DataColumn("IncidentCreditSetup", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentCreditSetup)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLosapID}, true))
            Me.columnLosapID.AutoIncrement = true
            Me.columnLosapID.AutoIncrementSeed = -1
            Me.columnLosapID.AutoIncrementStep = -1
            Me.columnLosapID.AllowDBNull = false
            Me.columnLosapID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnCustom1_Name.MaxLength = 255
            Me.columnCustom2_Name.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewMaxLosapCreditRow() As MaxLosapCreditRow
            Return CType(Me.NewRow,MaxLosapCreditRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaxLosapCreditRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaxLosapCreditRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MaxLosapCreditRowChangedEvent) Is Nothing) Then
                RaiseEvent MaxLosapCreditRowChanged(Me, New MaxLosapCreditRowChangeEvent(CType(e.Row,MaxLosapCreditRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MaxLosapCreditRowChangingEvent) Is Nothing) Then
                RaiseEvent MaxLosapCreditRowChanging(Me, New MaxLosapCreditRowChangeEvent(CType(e.Row,MaxLosapCreditRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MaxLosapCreditRowDeletedEvent) Is Nothing) Then
                RaiseEvent MaxLosapCreditRowDeleted(Me, New MaxLosapCreditRowChangeEvent(CType(e.Row,MaxLosapCreditRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MaxLosapCreditRowDeletingEvent) Is Nothing) Then
                RaiseEvent MaxLosapCreditRowDeleting(Me, New MaxLosapCreditRowChangeEvent(CType(e.Row,MaxLosapCreditRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveMaxLosapCreditRow(ByVal row As MaxLosapCreditRow)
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
            attribute2.FixedValue = "MaxLosapCreditDataTable"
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
    Partial Public Class StreetNameListDataTable
        Inherits Global.System.Data.TypedTableBase(Of StreetNameListRow)
        
        Private columnStreetID As Global.System.Data.DataColumn
        
        Private columnStreetName As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StreetNameList"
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
        Public ReadOnly Property StreetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreetID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StreetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreetName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Customers_CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomers_CustomerID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StreetNameListRow
            Get
                Return CType(Me.Rows(index),StreetNameListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StreetNameListRowChanging As StreetNameListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StreetNameListRowChanged As StreetNameListRowChangeEventHandler
        
    End Class
    
End Class
