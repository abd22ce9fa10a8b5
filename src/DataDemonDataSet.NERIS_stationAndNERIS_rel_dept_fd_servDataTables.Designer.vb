Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_stationDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_stationRow)
        
        Private columnstation_nuid As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnneris_id As Global.System.Data.DataColumn
        
        Private columndept_nuid As Global.System.Data.DataColumn
        
        Private columnstation_number As Global.System.Data.DataColumn
        
        Private columnstation_name As Global.System.Data.DataColumn
        
        Private columnstation_geo_point As Global.System.Data.DataColumn
        
        Private columnstation_location As Global.System.Data.DataColumn
        
        Private columnstation_address_1 As Global.System.Data.DataColumn
        
        Private columnstation_address_2 As Global.System.Data.DataColumn
        
        Private columnstation_city As Global.System.Data.DataColumn
        
        Private columnstation_state As Global.System.Data.DataColumn
        
        Private columnstation_zip As Global.System.Data.DataColumn
        
        Private columnstation_neris_id As Global.System.Data.DataColumn
        
        Private columnff_volunteer As Global.System.Data.DataColumn
        
        Private columnff_career_ft As Global.System.Data.DataColumn
        
        Private columnff_career_pt As Global.System.Data.DataColumn
        
        Private columnems_volunteer As Global.System.Data.DataColumn
        
        Private columnems_career_ft As Global.System.Data.DataColumn
        
        Private columnems_career_pt As Global.System.Data.DataColumn
        
        Private columntotal_staff As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_stationRowChanging As NERIS_stationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_stationRowChanged As NERIS_stationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_stationRowDeleting As NERIS_stationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_stationRowDeleted As NERIS_stationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_stationRow(ByVal row As NERIS_stationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_stationRow( _
                    ByVal parentCustomersRowByfk_NERIS_Station_Customers As CustomersRow,  _
                    ByVal neris_id As String,  _
                    ByVal dept_nuid As Integer,  _
                    ByVal station_number As String,  _
                    ByVal station_name As String,  _
                    ByVal station_geo_point As String,  _
                    ByVal station_location As String,  _
                    ByVal station_address_1 As String,  _
                    ByVal station_address_2 As String,  _
                    ByVal station_city As String,  _
                    ByVal station_state As String,  _
                    ByVal station_zip As String,  _
                    ByVal station_neris_id As String,  _
                    ByVal ff_volunteer As Integer,  _
                    ByVal ff_career_ft As Integer,  _
                    ByVal ff_career_pt As Integer,  _
                    ByVal ems_volunteer As Integer,  _
                    ByVal ems_career_ft As Integer,  _
                    ByVal ems_career_pt As Integer,  _
                    ByVal total_staff As Integer) As NERIS_stationRow
            Dim rowNERIS_stationRow As NERIS_stationRow = CType(Me.NewRow,NERIS_stationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, neris_id, dept_nuid, station_number, station_name, station_geo_point, station_location, station_address_1, station_address_2, station_city, station_state, station_zip, station_neris_id, ff_volunteer, ff_career_ft, ff_career_pt, ems_volunteer, ems_career_ft, ems_career_pt, total_staff}
            If (Not (parentCustomersRowByfk_NERIS_Station_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_Station_Customers(0)
            End If
            rowNERIS_stationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_stationRow)
            Return rowNERIS_stationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBystation_nuid(ByVal station_nuid As Integer) As NERIS_stationRow
            Return CType(Me.Rows.Find(New Object() {station_nuid}),NERIS_stationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_stationDataTable = CType(MyBase.Clone,NERIS_stationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_stationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnstation_nuid = MyBase.Columns("station_nuid")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnneris_id = MyBase.Columns("neris_id")
            Me.columndept_nuid = MyBase.Columns("dept_nuid")
            Me.columnstation_number = MyBase.Columns("station_number")
            Me.columnstation_name = MyBase.Columns("station_name")
            Me.columnstation_geo_point = MyBase.Columns("station_geo_point")
            Me.columnstation_location = MyBase.Columns("station_location")
            Me.columnstation_address_1 = MyBase.Columns("station_address_1")
            Me.columnstation_address_2 = MyBase.Columns("station_address_2")
            Me.columnstation_city = MyBase.Columns("station_city")
            Me.columnstation_state = MyBase.Columns("station_state")
            Me.columnstation_zip = MyBase.Columns("station_zip")
            Me.columnstation_neris_id = MyBase.Columns("station_neris_id")
            Me.columnff_volunteer = MyBase.Columns("ff_volunteer")
            Me.columnff_career_ft = MyBase.Columns("ff_career_ft")
            Me.columnff_career_pt = MyBase.Columns("ff_career_pt")
            Me.columnems_volunteer = MyBase.Columns("ems_volunteer")
            Me.columnems_career_ft = MyBase.Columns("ems_career_ft")
            Me.columnems_career_pt = MyBase.Columns("ems_career_pt")
            Me.columntotal_staff = MyBase.Columns("total_staff")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnstation_nuid = New Global.System.Data.DataColumn("station_nuid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_nuid)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnneris_id = New Global.System.Data.DataColumn("neris_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnneris_id)
            Me.columndept_nuid = New Global.System.Data.DataColumn("dept_nuid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndept_nuid)
            Me.columnstation_number = New Global.System.Data.DataColumn("station_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_number)
            Me.columnstation_name = New Global.System.Data.DataColumn("station_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_name)
            Me.columnstation_geo_point = New Global.System.Data.DataColumn("station_geo_point", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_geo_point)
            Me.columnstation_location = New Global.System.Data.DataColumn("station_location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_location)
            Me.columnstation_address_1 = New Global.System.Data.DataColumn("station_address_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_address_1)
            Me.columnstation_address_2 = New Global.System.Data.DataColumn("station_address_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_address_2)
            Me.columnstation_city = New Global.System.Data.DataColumn("station_city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_city)
            Me.columnstation_state = New Global.System.Data.DataColumn("station_state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_state)
            Me.columnstation_zip = New Global.System.Data.DataColumn("station_zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_zip)
            Me.columnstation_neris_id = New Global.System.Data.DataColumn("station_neris_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstation_neris_id)
            Me.columnff_volunteer = New Global.System.Data.DataColumn("ff_volunteer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_volunteer)
            Me.columnff_career_ft = New Global.System.Data.DataColumn("ff_career_ft", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_career_ft)
            Me.columnff_career_pt = New Global.System.Data.DataColumn("ff_career_pt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnff_career_pt)
            Me.columnems_volunteer = New Global.System.Data.DataColumn("ems_volunteer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnems_volunteer)
            Me.columnems_career_ft = New Global.System.Data.DataColumn("ems_career_ft", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnems_career_ft)
            Me.columnems_career_pt = New Global.System.Data.DataColumn("ems_career_pt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnems_career_pt)
            Me.columntotal_staff = New Global.System.Data.DataColumn("total_staff", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_staff)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnstation_nuid}, true))
            Me.columnstation_nuid.AutoIncrement = true
            Me.columnstation_nuid.AutoIncrementSeed = -1
            Me.columnstation_nuid.AutoIncrementStep = -1
            Me.columnstation_nuid.AllowDBNull = false
            Me.columnstation_nuid.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnneris_id.MaxLength = 45
            Me.columnstation_number.MaxLength = 45
            Me.columnstation_name.MaxLength = 255
            Me.columnstation_geo_point.MaxLength = 255
            Me.columnstation_location.MaxLength = 255
            Me.columnstation_address_1.MaxLength = 255
            Me.columnstation_address_2.MaxLength = 255
            Me.columnstation_city.MaxLength = 45
            Me.columnstation_state.MaxLength = 45
            Me.columnstation_zip.MaxLength = 45
            Me.columnstation_neris_id.MaxLength = 45
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_stationRow() As NERIS_stationRow
            Return CType(Me.NewRow,NERIS_stationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_stationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_stationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_stationRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_stationRowChanged(Me, New NERIS_stationRowChangeEvent(CType(e.Row,NERIS_stationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_stationRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_stationRowChanging(Me, New NERIS_stationRowChangeEvent(CType(e.Row,NERIS_stationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_stationRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_stationRowDeleted(Me, New NERIS_stationRowChangeEvent(CType(e.Row,NERIS_stationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_stationRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_stationRowDeleting(Me, New NERIS_stationRowChangeEvent(CType(e.Row,NERIS_stationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_stationRow(ByVal row As NERIS_stationRow)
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
            attribute2.FixedValue = "NERIS_stationDataTable"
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
    Partial Public Class NERIS_rel_dept_fd_servDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_rel_dept_fd_servRow)
        
        Private columnfd_serv_nuid As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnneris_id As Global.System.Data.DataColumn
        
        Private columndept_nuid As Global.System.Data.DataColumn
        
        Private columntype_fd_serv As Global.System.Data.DataColumn
        
        Private columntype_fd_serv_description As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_rel_dept_fd_serv"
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
        Public ReadOnly Property fd_serv_nuidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfd_serv_nuid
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property neris_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnneris_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property dept_nuidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndept_nuid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property type_fd_servColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_fd_serv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property type_fd_serv_descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_fd_serv_description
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NERIS_rel_dept_fd_servRow
            Get
                Return CType(Me.Rows(index),NERIS_rel_dept_fd_servRow)
            End Get
        End Property
        
    End Class
    
End Class
