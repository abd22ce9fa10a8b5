Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NERIS_mod_unit_response() As NERIS_mod_unit_responseDataTable
        Get
            Return Me.tableNERIS_mod_unit_response
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNERIS_mod_unit_response() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub NERIS_mod_unit_responseRowChangeEventHandler(ByVal sender As Object, ByVal e As NERIS_mod_unit_responseRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NERIS_mod_unit_responseDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_unit_responseRow)
        
        Private columnunit_id_reported As Global.System.Data.DataColumn
        
        Private columntime_dispatch As Global.System.Data.DataColumn
        
        Private columntime_enroute_to_scene As Global.System.Data.DataColumn
        
        Private columntime_on_scene As Global.System.Data.DataColumn
        
        Private columntime_canceled_enroute As Global.System.Data.DataColumn
        
        Private columntime_staging As Global.System.Data.DataColumn
        
        Private columntime_unit_clear As Global.System.Data.DataColumn
        
        Private columntime_incident_clear As Global.System.Data.DataColumn
        
        Private columntime_turnout As Global.System.Data.DataColumn
        
        Private columntime_travel As Global.System.Data.DataColumn
        
        Private columnresponse_mode As Global.System.Data.DataColumn
        
        Private columnUnitResponseID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncident_IncidentID As Global.System.Data.DataColumn
        
        Private columnunit_neris_id As Global.System.Data.DataColumn
        
        Private columnunit_staffing_reported As Global.System.Data.DataColumn
        
        Private columntransport_mode As Global.System.Data.DataColumn
        
        Private columnhospital_destination As Global.System.Data.DataColumn
        
        Private columntime_at_patient As Global.System.Data.DataColumn
        
        Private columntime_enroute_hospital As Global.System.Data.DataColumn
        
        Private columntime_arrived_hospital As Global.System.Data.DataColumn
        
        Private columntime_transfer_to_agency As Global.System.Data.DataColumn
        
        Private columntime_transfer_to_facility As Global.System.Data.DataColumn
        
        Private columntime_hospital_clear As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_mod_unit_response"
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
        Public ReadOnly Property unit_id_reportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_id_reported
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_dispatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_dispatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_enroute_to_sceneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_enroute_to_scene
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_on_sceneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_on_scene
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_canceled_enrouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_canceled_enroute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_stagingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_staging
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_unit_clearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_unit_clear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_incident_clearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_incident_clear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_turnoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_turnout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_travelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_travel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property response_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresponse_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitResponseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitResponseID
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
        Public ReadOnly Property unit_neris_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_neris_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property unit_staffing_reportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_staffing_reported
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property transport_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransport_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property hospital_destinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhospital_destination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_at_patientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_at_patient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_enroute_hospitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_enroute_hospital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_arrived_hospitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_arrived_hospital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_transfer_to_agencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_transfer_to_agency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_transfer_to_facilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_transfer_to_facility
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property time_hospital_clearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_hospital_clear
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NERIS_mod_unit_responseRow
            Get
                Return CType(Me.Rows(index),NERIS_mod_unit_responseRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_unit_responseRowChanging As NERIS_mod_unit_responseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_unit_responseRowChanged As NERIS_mod_unit_responseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_unit_responseRowDeleting As NERIS_mod_unit_responseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_mod_unit_responseRowDeleted As NERIS_mod_unit_responseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_mod_unit_responseRow(ByVal row As NERIS_mod_unit_responseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_mod_unit_responseRow(ByVal unit_id_reported As String, ByVal time_dispatch As Date, ByVal time_enroute_to_scene As Date, ByVal time_on_scene As Date, ByVal time_canceled_enroute As Date, ByVal time_staging As Date, ByVal time_unit_clear As Date, ByVal time_incident_clear As Date, ByVal time_turnout As Global.System.TimeSpan, ByVal time_travel As Global.System.TimeSpan, ByVal response_mode As String, ByVal parentCustomersRowByfk_NERIS_mod_unit_response_Customers As CustomersRow, ByVal parentNERIS_core_mod_incidentRowByfk_NERIS_mod_unit_response_NERIS_core_mod_incident As NERIS_core_mod_incidentRow, ByVal unit_neris_id As String, ByVal unit_staffing_reported As Integer, ByVal transport_mode As String, ByVal hospital_destination As String, ByVal time_at_patient As Date, ByVal time_enroute_hospital As Date, ByVal time_arrived_hospital As Date, ByVal time_transfer_to_agency As Date, ByVal time_transfer_to_facility As Date, ByVal time_hospital_clear As Date) As NERIS_mod_unit_responseRow
            Dim rowNERIS_mod_unit_responseRow As NERIS_mod_unit_responseRow = CType(Me.NewRow,NERIS_mod_unit_responseRow)
            Dim columnValuesArray() As Object = New Object() {unit_id_reported, time_dispatch, time_enroute_to_scene, time_on_scene, time_canceled_enroute, time_staging, time_unit_clear, time_incident_clear, time_turnout, time_travel, response_mode, Nothing, Nothing, Nothing, unit_neris_id, unit_staffing_reported, transport_mode, hospital_destination, time_at_patient, time_enroute_hospital, time_arrived_hospital, time_transfer_to_agency, time_transfer_to_facility, time_hospital_clear}
            If (Not (parentCustomersRowByfk_NERIS_mod_unit_response_Customers) Is Nothing) Then
                columnValuesArray(12) = parentCustomersRowByfk_NERIS_mod_unit_response_Customers(0)
            End If
            If (Not (parentNERIS_core_mod_incidentRowByfk_NERIS_mod_unit_response_NERIS_core_mod_incident) Is Nothing) Then
                columnValuesArray(13) = parentNERIS_core_mod_incidentRowByfk_NERIS_mod_unit_response_NERIS_core_mod_incident(0)
            End If
            rowNERIS_mod_unit_responseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_mod_unit_responseRow)
            Return rowNERIS_mod_unit_responseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByUnitResponseID(ByVal UnitResponseID As Integer) As NERIS_mod_unit_responseRow
            Return CType(Me.Rows.Find(New Object() {UnitResponseID}),NERIS_mod_unit_responseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_mod_unit_responseDataTable = CType(MyBase.Clone,NERIS_mod_unit_responseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_mod_unit_responseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnunit_id_reported = MyBase.Columns("unit_id_reported")
            Me.columntime_dispatch = MyBase.Columns("time_dispatch")
            Me.columntime_enroute_to_scene = MyBase.Columns("time_enroute_to_scene")
            Me.columntime_on_scene = MyBase.Columns("time_on_scene")
            Me.columntime_canceled_enroute = MyBase.Columns("time_canceled_enroute")
            Me.columntime_staging = MyBase.Columns("time_staging")
            Me.columntime_unit_clear = MyBase.Columns("time_unit_clear")
            Me.columntime_incident_clear = MyBase.Columns("time_incident_clear")
            Me.columntime_turnout = MyBase.Columns("time_turnout")
            Me.columntime_travel = MyBase.Columns("time_travel")
            Me.columnresponse_mode = MyBase.Columns("response_mode")
            Me.columnUnitResponseID = MyBase.Columns("UnitResponseID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncident_IncidentID = MyBase.Columns("Incident_IncidentID")
            Me.columnunit_neris_id = MyBase.Columns("unit_neris_id")
            Me.columnunit_staffing_reported = MyBase.Columns("unit_staffing_reported")
            Me.columntransport_mode = MyBase.Columns("transport_mode")
            Me.columnhospital_destination = MyBase.Columns("hospital_destination")
            Me.columntime_at_patient = MyBase.Columns("time_at_patient")
            Me.columntime_enroute_hospital = MyBase.Columns("time_enroute_hospital")
            Me.columntime_arrived_hospital = MyBase.Columns("time_arrived_hospital")
            Me.columntime_transfer_to_agency = MyBase.Columns("time_transfer_to_agency")
            Me.columntime_transfer_to_facility = MyBase.Columns("time_transfer_to_facility")
            Me.columntime_hospital_clear = MyBase.Columns("time_hospital_clear")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnunit_id_reported = New Global.System.Data.DataColumn("unit_id_reported", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_id_reported)
            Me.columntime_dispatch = New Global.System.Data.DataColumn("time_dispatch", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_dispatch)
            Me.columntime_enroute_to_scene = New Global.System.Data.DataColumn("time_enroute_to_scene", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_enroute_to_scene)
            Me.columntime_on_scene = New Global.System.Data.DataColumn("time_on_scene", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_on_scene)
            Me.columntime_canceled_enroute = New Global.System.Data.DataColumn("time_canceled_enroute", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_canceled_enroute)
            Me.columntime_staging = New Global.System.Data.DataColumn("time_staging", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_staging)
            Me.columntime_unit_clear = New Global.System.Data.DataColumn("time_unit_clear", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_unit_clear)
            Me.columntime_incident_clear = New Global.System.Data.DataColumn("time_incident_clear", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_incident_clear)
            Me.columntime_turnout = New Global.System.Data.DataColumn("time_turnout", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_turnout)
            Me.columntime_travel = New Global.System.Data.DataColumn("time_travel", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_travel)
            Me.columnresponse_mode = New Global.System.Data.DataColumn("response_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresponse_mode)
            Me.columnUnitResponseID = New Global.System.Data.DataColumn("UnitResponseID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitResponseID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncident_IncidentID = New Global.System.Data.DataColumn("Incident_IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncident_IncidentID)
            Me.columnunit_neris_id = New Global.System.Data.DataColumn("unit_neris_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_neris_id)
            Me.columnunit_staffing_reported = New Global.System.Data.DataColumn("unit_staffing_reported", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_staffing_reported)
            Me.columntransport_mode = New Global.System.Data.DataColumn("transport_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransport_mode)
            Me.columnhospital_destination = New Global.System.Data.DataColumn("hospital_destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhospital_destination)
            Me.columntime_at_patient = New Global.System.Data.DataColumn("time_at_patient", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_at_patient)
            Me.columntime_enroute_hospital = New Global.System.Data.DataColumn("time_enroute_hospital", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_enroute_hospital)
            Me.columntime_arrived_hospital = New Global.System.Data.DataColumn("time_arrived_hospital", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_arrived_hospital)
            Me.columntime_transfer_to_agency = New Global.System.Data.DataColumn("time_transfer_to_agency", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_transfer_to_agency)
            Me.columntime_transfer_to_facility = New Global.System.Data.DataColumn("time_transfer_to_facility", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_transfer_to_facility)
            Me.columntime_hospital_clear = New Global.System.Data.DataColumn("time_hospital_clear", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_hospital_clear)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUnitResponseID}, true))
            Me.columnunit_id_reported.MaxLength = 255
            Me.columnresponse_mode.MaxLength = 255
            Me.columnUnitResponseID.AutoIncrement = true
            Me.columnUnitResponseID.AutoIncrementSeed = -1
            Me.columnUnitResponseID.AutoIncrementStep = -1
            Me.columnUnitResponseID.AllowDBNull = false
            Me.columnUnitResponseID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnunit_neris_id.MaxLength = 255
            Me.columntransport_mode.MaxLength = 255
            Me.columnhospital_destination.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNERIS_mod_unit_responseRow() As NERIS_mod_unit_responseRow
            Return CType(Me.NewRow,NERIS_mod_unit_responseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NERIS_mod_unit_responseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NERIS_mod_unit_responseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NERIS_mod_unit_responseRowChangedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_unit_responseRowChanged(Me, New NERIS_mod_unit_responseRowChangeEvent(CType(e.Row,NERIS_mod_unit_responseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NERIS_mod_unit_responseRowChangingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_unit_responseRowChanging(Me, New NERIS_mod_unit_responseRowChangeEvent(CType(e.Row,NERIS_mod_unit_responseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NERIS_mod_unit_responseRowDeletedEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_unit_responseRowDeleted(Me, New NERIS_mod_unit_responseRowChangeEvent(CType(e.Row,NERIS_mod_unit_responseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NERIS_mod_unit_responseRowDeletingEvent) Is Nothing) Then
                RaiseEvent NERIS_mod_unit_responseRowDeleting(Me, New NERIS_mod_unit_responseRowChangeEvent(CType(e.Row,NERIS_mod_unit_responseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveNERIS_mod_unit_responseRow(ByVal row As NERIS_mod_unit_responseRow)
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
            attribute2.FixedValue = "NERIS_mod_unit_responseDataTable"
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
    Partial Public Class NERIS_mod_unit_responseRow
        Inherits Global.System.Data.DataRow
        
        Private tableNERIS_mod_unit_response As NERIS_mod_unit_responseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNERIS_mod_unit_response = CType(Me.Table,NERIS_mod_unit_responseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property unit_id_reported() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.unit_id_reportedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_id_reported' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.unit_id_reportedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_dispatch() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_dispatchColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_dispatch' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_dispatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_enroute_to_scene() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_enroute_to_sceneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_enroute_to_scene' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_enroute_to_sceneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_on_scene() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_on_sceneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_on_scene' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_on_sceneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_canceled_enroute() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_canceled_enrouteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_canceled_enroute' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_canceled_enrouteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_staging() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_stagingColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_staging' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_stagingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_unit_clear() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_unit_clearColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_unit_clear' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_unit_clearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_incident_clear() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_incident_clearColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_incident_clear' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_incident_clearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_turnout() As Global.System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_turnoutColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_turnout' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_turnoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_travel() As Global.System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_travelColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_travel' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_travelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property response_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.response_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'response_mode' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.response_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitResponseID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_unit_response.UnitResponseIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.UnitResponseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Customers_CustomerID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_unit_response.Customers_CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.Customers_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Incident_IncidentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.Incident_IncidentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Incident_IncidentID' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.Incident_IncidentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property unit_neris_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.unit_neris_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_neris_id' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.unit_neris_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property unit_staffing_reported() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.unit_staffing_reportedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_staffing_reported' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.unit_staffing_reportedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property transport_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.transport_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transport_mode' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.transport_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property hospital_destination() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.hospital_destinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hospital_destination' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.hospital_destinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_at_patient() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_at_patientColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_at_patient' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_at_patientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_enroute_hospital() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_enroute_hospitalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_enroute_hospital' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_enroute_hospitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_arrived_hospital() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_arrived_hospitalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_arrived_hospital' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_arrived_hospitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_transfer_to_agency() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_transfer_to_agencyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_transfer_to_agency' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_transfer_to_agencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_transfer_to_facility() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_transfer_to_facilityColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_transfer_to_facility' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_transfer_to_facilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property time_hospital_clear() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_unit_response.time_hospital_clearColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_hospital_clear' in table 'NERIS_mod_unit_response' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_unit_response.time_hospital_clearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isunit_id_reportedNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.unit_id_reportedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setunit_id_reportedNull()
            Me(Me.tableNERIS_mod_unit_response.unit_id_reportedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_dispatchNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_dispatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_dispatchNull()
            Me(Me.tableNERIS_mod_unit_response.time_dispatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_enroute_to_sceneNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_enroute_to_sceneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_enroute_to_sceneNull()
            Me(Me.tableNERIS_mod_unit_response.time_enroute_to_sceneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_on_sceneNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_on_sceneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_on_sceneNull()
            Me(Me.tableNERIS_mod_unit_response.time_on_sceneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_canceled_enrouteNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_canceled_enrouteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_canceled_enrouteNull()
            Me(Me.tableNERIS_mod_unit_response.time_canceled_enrouteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_stagingNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_stagingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_stagingNull()
            Me(Me.tableNERIS_mod_unit_response.time_stagingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_unit_clearNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_unit_clearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_unit_clearNull()
            Me(Me.tableNERIS_mod_unit_response.time_unit_clearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_incident_clearNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_incident_clearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_incident_clearNull()
            Me(Me.tableNERIS_mod_unit_response.time_incident_clearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_turnoutNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_turnoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_turnoutNull()
            Me(Me.tableNERIS_mod_unit_response.time_turnoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_travelNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_travelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_travelNull()
            Me(Me.tableNERIS_mod_unit_response.time_travelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isresponse_modeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.response_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setresponse_modeNull()
            Me(Me.tableNERIS_mod_unit_response.response_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIncident_IncidentIDNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.Incident_IncidentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIncident_IncidentIDNull()
            Me(Me.tableNERIS_mod_unit_response.Incident_IncidentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isunit_neris_idNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.unit_neris_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setunit_neris_idNull()
            Me(Me.tableNERIS_mod_unit_response.unit_neris_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isunit_staffing_reportedNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.unit_staffing_reportedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setunit_staffing_reportedNull()
            Me(Me.tableNERIS_mod_unit_response.unit_staffing_reportedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istransport_modeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.transport_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settransport_modeNull()
            Me(Me.tableNERIS_mod_unit_response.transport_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Ishospital_destinationNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.hospital_destinationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Sethospital_destinationNull()
            Me(Me.tableNERIS_mod_unit_response.hospital_destinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_at_patientNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_at_patientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_at_patientNull()
            Me(Me.tableNERIS_mod_unit_response.time_at_patientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_enroute_hospitalNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_enroute_hospitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_enroute_hospitalNull()
            Me(Me.tableNERIS_mod_unit_response.time_enroute_hospitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_arrived_hospitalNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_arrived_hospitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_arrived_hospitalNull()
            Me(Me.tableNERIS_mod_unit_response.time_arrived_hospitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_transfer_to_agencyNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_transfer_to_agencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_transfer_to_agencyNull()
            Me(Me.tableNERIS_mod_unit_response.time_transfer_to_agencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_transfer_to_facilityNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_transfer_to_facilityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_transfer_to_facilityNull()
            Me(Me.tableNERIS_mod_unit_response.time_transfer_to_facilityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istime_hospital_clearNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_unit_response.time_hospital_clearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settime_hospital_clearNull()
            Me(Me.tableNERIS_mod_unit_response.time_hospital_clearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class NERIS_mod_unit_responseRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NERIS_mod_unit_responseRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As NERIS_mod_unit_responseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As NERIS_mod_unit_responseRow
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
