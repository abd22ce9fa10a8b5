Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NERIS_mod_hazard() As NERIS_mod_hazardDataTable
        Get
            Return Me.tableNERIS_mod_hazard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNERIS_mod_hazard() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub NERIS_mod_hazardRowChangeEventHandler(ByVal sender As Object, ByVal e As NERIS_mod_hazardRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NERIS_mod_hazardDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_hazardRow)
        
        Private columnHazardID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncident_IncidentID As Global.System.Data.DataColumn
        
        Private columnhazsit_disposition As Global.System.Data.DataColumn
        
        Private columnhazsit_evacuated As Global.System.Data.DataColumn
        
        Private columnchemical_dot_class As Global.System.Data.DataColumn
        
        Private columnchemical_name As Global.System.Data.DataColumn
        
        Private columnchemical_amount_est As Global.System.Data.DataColumn
        
        Private columnchemical_amount_est_units As Global.System.Data.DataColumn
        
        Private columnchemical_physical_state As Global.System.Data.DataColumn
        
        Private columnchemical_release_into As Global.System.Data.DataColumn
        
        Private columnchemical_release_cause As Global.System.Data.DataColumn
        
        Private columnchemical_release_occurred As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_mod_hazard"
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
        Public ReadOnly Property HazardIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHazardID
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
        Public ReadOnly Property Incident_IncidentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncident_IncidentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property hazsit_dispositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhazsit_disposition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property hazsit_evacuatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhazsit_evacuated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property chemical_dot_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchemical_dot_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property chemical_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchemical_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property chemical_amount_estColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchemical_amount_est
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property chemical_amount_est_unitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchemical_amount_est_units
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property chemical_physical_stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchemical_physical_state
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property chemical_release_intoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchemical_release_into
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property chemical_release_causeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchemical_release_cause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property chemical_release_occurredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchemical_release_occurred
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NERIS_mod_hazardRow
            Get
                Return CType(Me.Rows(index),NERIS_mod_hazardRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_hazardRowChanging As NERIS_mod_hazardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_hazardRowChanged As NERIS_mod_hazardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_hazardRowDeleting As NERIS_mod_hazardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_hazardRowDeleted As NERIS_mod_hazardRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_mod_hazardRow(ByVal row As NERIS_mod_hazardRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_mod_hazardRow(ByVal parentCustomersRowByfk_NERIS_mod_hazard_Customers As CustomersRow, ByVal parentNERIS_core_mod_incidentRowByfk_NERIS_mod_hazard_NERIS_core_mod_incident As NERIS_core_mod_incidentRow, ByVal hazsit_disposition As String, ByVal hazsit_evacuated As Integer, ByVal chemical_dot_class As String, ByVal chemical_name As String, ByVal chemical_amount_est As Decimal, ByVal chemical_amount_est_units As String, ByVal chemical_physical_state As String, ByVal chemical_release_into As String, ByVal chemical_release_cause As String, ByVal chemical_release_occurred As ULong) As NERIS_mod_hazardRow
            Dim rowNERIS_mod_hazardRow As NERIS_mod_hazardRow = CType(Me.NewRow,NERIS_mod_hazardRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, hazsit_disposition, hazsit_evacuated, chemical_dot_class, chemical_name, chemical_amount_est, chemical_amount_est_units, chemical_physical_state, chemical_release_into, chemical_release_cause, chemical_release_occurred}
            If (Not (parentCustomersRowByfk_NERIS_mod_hazard_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_mod_hazard_Customers(0)
            End If
            If (Not (parentNERIS_core_mod_incidentRowByfk_NERIS_mod_hazard_NERIS_core_mod_incident) Is Nothing) Then
                columnValuesArray(2) = parentNERIS_core_mod_incidentRowByfk_NERIS_mod_hazard_NERIS_core_mod_incident(0)
            End If
            rowNERIS_mod_hazardRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_mod_hazardRow)
            Return rowNERIS_mod_hazardRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByHazardID(ByVal HazardID As Integer) As NERIS_mod_hazardRow
            Return CType(Me.Rows.Find(New Object() {HazardID}),NERIS_mod_hazardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_mod_hazardDataTable = CType(MyBase.Clone,NERIS_mod_hazardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_mod_hazardDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHazardID = MyBase.Columns("HazardID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncident_IncidentID = MyBase.Columns("Incident_IncidentID")
            Me.columnhazsit_disposition = MyBase.Columns("hazsit_disposition")
            Me.columnhazsit_evacuated = MyBase.Columns("hazsit_evacuated")
            Me.columnchemical_dot_class = MyBase.Columns("chemical_dot_class")
            Me.columnchemical_name = MyBase.Columns("chemical_name")
            Me.columnchemical_amount_est = MyBase.Columns("chemical_amount_est")
            Me.columnchemical_amount_est_units = MyBase.Columns("chemical_amount_est_units")
            Me.columnchemical_physical_state = MyBase.Columns("chemical_physical_state")
            Me.columnchemical_release_into = MyBase.Columns("chemical_release_into")
            Me.columnchemical_release_cause = MyBase.Columns("chemical_release_cause")
            Me.columnchemical_release_occurred = MyBase.Columns("chemical_release_occurred")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHazardID = New Global.System.Data.DataColumn("HazardID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHazardID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncident_IncidentID = New Global.System.Data.DataColumn("Incident_IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncident_IncidentID)
            Me.columnhazsit_disposition = New Global.System.Data.DataColumn("hazsit_disposition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhazsit_disposition)
            Me.columnhazsit_evacuated = New Global.System.Data.DataColumn("hazsit_evacuated", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhazsit_evacuated)
            Me.columnchemical_dot_class = New Global.System.Data.DataColumn("chemical_dot_class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_dot_class)
            Me.columnchemical_name = New Global.System.Data.DataColumn("chemical_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_name)
            Me.columnchemical_amount_est = New Global.System.Data.DataColumn("chemical_amount_est", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_amount_est)
            Me.columnchemical_amount_est_units = New Global.System.Data.DataColumn("chemical_amount_est_units", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_amount_est_units)
            Me.columnchemical_physical_state = New Global.System.Data.DataColumn("chemical_physical_state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_physical_state)
            Me.columnchemical_release_into = New Global.System.Data.DataColumn("chemical_release_into", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_release_into)
            Me.columnchemical_release_cause = New Global.System.Data.DataColumn("chemical_release_cause", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_release_cause)
            Me.columnchemical_release_occurred = New Global.System.Data.DataColumn("chemical_release_occurred", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchemical_release_occurred)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHazardID}, true))
            Me.columnHazardID.AutoIncrement = true
            Me.columnHazardID.AutoIncrementSeed = -1
            Me.columnHazardID.AutoIncrementStep = -1
            Me.columnHazardID.AllowDBNull = false
            Me.columnHazardID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnhazsit_disposition.MaxLength = 255
            Me.columnchemical_dot_class.MaxLength = 255
            Me.columnchemical_name.MaxLength = 255
            Me.columnchemical_amount_est_units.MaxLength = 255
            Me.columnchemical_physical_state.MaxLength = 255
            Me.columnchemical_release_into.MaxLength = 255
            Me.columnchemical_release_cause.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_mod_hazardRow() As NERIS_mod_hazardRow
            Return CType(Me.NewRow,NERIS_mod_hazardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_mod_hazardRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_mod_hazardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_mod_hazardRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_hazardRowChanged(Me, New NERIS_mod_hazardRowChangeEvent(CType(e.Row,NERIS_mod_hazardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_mod_hazardRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_hazardRowChanging(Me, New NERIS_mod_hazardRowChangeEvent(CType(e.Row,NERIS_mod_hazardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_mod_hazardRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_hazardRowDeleted(Me, New NERIS_mod_hazardRowChangeEvent(CType(e.Row,NERIS_mod_hazardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_mod_hazardRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_hazardRowDeleting(Me, New NERIS_mod_hazardRowChangeEvent(CType(e.Row,NERIS_mod_hazardRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_mod_hazardRow(ByVal row As NERIS_mod_hazardRow)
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
            attribute2.FixedValue = "NERIS_mod_hazardDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NERIS_mod_hazardRow
        Inherits Global.System.Data.DataRow
        
        Private tableNERIS_mod_hazard As NERIS_mod_hazardDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNERIS_mod_hazard = CType(Me.Table,NERIS_mod_hazardDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HazardID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_hazard.HazardIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.HazardIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Customers_CustomerID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_hazard.Customers_CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.Customers_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Incident_IncidentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.Incident_IncidentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Incident_IncidentID' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.Incident_IncidentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property hazsit_disposition() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.hazsit_dispositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hazsit_disposition' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.hazsit_dispositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property hazsit_evacuated() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.hazsit_evacuatedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hazsit_evacuated' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.hazsit_evacuatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_dot_class() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.chemical_dot_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_dot_class' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.chemical_dot_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.chemical_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_name' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.chemical_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_amount_est() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.chemical_amount_estColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_amount_est' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.chemical_amount_estColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_amount_est_units() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.chemical_amount_est_unitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_amount_est_units' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.chemical_amount_est_unitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_physical_state() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.chemical_physical_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_physical_state' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.chemical_physical_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_release_into() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.chemical_release_intoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_release_into' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.chemical_release_intoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_release_cause() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.chemical_release_causeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_release_cause' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.chemical_release_causeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_release_occurred() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_hazard.chemical_release_occurredColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_release_occurred' in table 'NERIS_mod_hazard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_hazard.chemical_release_occurredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIncident_IncidentIDNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.Incident_IncidentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIncident_IncidentIDNull()
            Me(Me.tableNERIS_mod_hazard.Incident_IncidentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ishazsit_dispositionNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.hazsit_dispositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Sethazsit_dispositionNull()
            Me(Me.tableNERIS_mod_hazard.hazsit_dispositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ishazsit_evacuatedNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.hazsit_evacuatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Sethazsit_evacuatedNull()
            Me(Me.tableNERIS_mod_hazard.hazsit_evacuatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ischemical_dot_classNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.chemical_dot_classColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setchemical_dot_classNull()
            Me(Me.tableNERIS_mod_hazard.chemical_dot_classColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ischemical_nameNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.chemical_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setchemical_nameNull()
            Me(Me.tableNERIS_mod_hazard.chemical_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ischemical_amount_estNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.chemical_amount_estColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setchemical_amount_estNull()
            Me(Me.tableNERIS_mod_hazard.chemical_amount_estColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ischemical_amount_est_unitsNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.chemical_amount_est_unitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setchemical_amount_est_unitsNull()
            Me(Me.tableNERIS_mod_hazard.chemical_amount_est_unitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ischemical_physical_stateNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.chemical_physical_stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setchemical_physical_stateNull()
            Me(Me.tableNERIS_mod_hazard.chemical_physical_stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ischemical_release_intoNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.chemical_release_intoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setchemical_release_intoNull()
            Me(Me.tableNERIS_mod_hazard.chemical_release_intoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ischemical_release_causeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.chemical_release_causeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setchemical_release_causeNull()
            Me(Me.tableNERIS_mod_hazard.chemical_release_causeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ischemical_release_occurredNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_hazard.chemical_release_occurredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setchemical_release_occurredNull()
            Me(Me.tableNERIS_mod_hazard.chemical_release_occurredColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class NERIS_mod_hazardRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NERIS_mod_hazardRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As NERIS_mod_hazardRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As NERIS_mod_hazardRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
