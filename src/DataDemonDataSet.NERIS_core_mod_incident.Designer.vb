Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NERIS_core_mod_incident() As NERIS_core_mod_incidentDataTable
        Get
            Return Me.tableNERIS_core_mod_incident
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNERIS_core_mod_incident() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub NERIS_core_mod_incidentRowChangeEventHandler(ByVal sender As Object, ByVal e As NERIS_core_mod_incidentRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NERIS_core_mod_incidentDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_core_mod_incidentRow)
        
        Private columnIncidentID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnincident_neris_id As Global.System.Data.DataColumn
        
        Private columnincident_internal_id As Global.System.Data.DataColumn
        
        Private columnincident_final_type As Global.System.Data.DataColumn
        
        Private columnincident_special_modifier As Global.System.Data.DataColumn
        
        Private columnfire As Global.System.Data.DataColumn
        
        Private columnmedical As Global.System.Data.DataColumn
        
        Private columnhazsit As Global.System.Data.DataColumn
        
        Private columnemerging_hazard As Global.System.Data.DataColumn
        
        Private columnincident_point As Global.System.Data.DataColumn
        
        Private columnincident_polygon As Global.System.Data.DataColumn
        
        Private columnincident_location As Global.System.Data.DataColumn
        
        Private columnincident_location_use As Global.System.Data.DataColumn
        
        Private columnincident_indoors As Global.System.Data.DataColumn
        
        Private columnincident_people_present As Global.System.Data.DataColumn
        
        Private columnincident_displaced_number As Global.System.Data.DataColumn
        
        Private columnincident_displaced_cause As Global.System.Data.DataColumn
        
        Private columnexposure As Global.System.Data.DataColumn
        
        Private columnrescue_ff As Global.System.Data.DataColumn
        
        Private columnrescue_nonff As Global.System.Data.DataColumn
        
        Private columnincident_rescue_animal As Global.System.Data.DataColumn
        
        Private columnincident_actions_taken As Global.System.Data.DataColumn
        
        Private columnincident_noaction As Global.System.Data.DataColumn
        
        Private columnunit_response As Global.System.Data.DataColumn
        
        Private columnrisk_reduction As Global.System.Data.DataColumn
        
        Private columnincident_aid_direction As Global.System.Data.DataColumn
        
        Private columnincident_aid_type As Global.System.Data.DataColumn
        
        Private columnincident_aid_department_name As Global.System.Data.DataColumn
        
        Private columnincident_aid_nonfd As Global.System.Data.DataColumn
        
        Private columnincident_narrative_impedance As Global.System.Data.DataColumn
        
        Private columnincident_narrative_outcome As Global.System.Data.DataColumn
        
        Private columnparcel As Global.System.Data.DataColumn
        
        Private columnweather As Global.System.Data.DataColumn
        
        Private columntactic_timestamps As Global.System.Data.DataColumn
        
        Private columnNature As Global.System.Data.DataColumn
        
        Private columnLosapCredit As Global.System.Data.DataColumn
        
        Private columnIncidentCloseReport As Global.System.Data.DataColumn
        
        Private columnAttendancePoints As Global.System.Data.DataColumn
        
        Private columnIncidentChecked As Global.System.Data.DataColumn
        
        Private columnSubmitIncident As Global.System.Data.DataColumn
        
        Private columnclose_date_time As Global.System.Data.DataColumn
        
        Private columnSubmitUser As Global.System.Data.DataColumn
        
        Private columnSubmitTimestamp As Global.System.Data.DataColumn
        
        Private columnImportedFromDispatch As Global.System.Data.DataColumn
        
        Private columnLocalIncidentNumber As Global.System.Data.DataColumn
        
        Private columnDispatchDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NERIS_core_mod_incident"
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
        Public ReadOnly Property IncidentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentID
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
        Public ReadOnly Property incident_neris_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_neris_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_internal_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_internal_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_final_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_final_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_special_modifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_special_modifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property fireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property medicalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedical
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property hazsitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhazsit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property emerging_hazardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemerging_hazard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_pointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_point
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_polygonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_polygon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_locationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_location_useColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_location_use
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_indoorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_indoors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_people_presentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_people_present
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_displaced_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_displaced_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_displaced_causeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_displaced_cause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property exposureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexposure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property rescue_ffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrescue_ff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property rescue_nonffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrescue_nonff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_rescue_animalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_rescue_animal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_actions_takenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_actions_taken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_noactionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_noaction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property unit_responseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_response
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property risk_reductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrisk_reduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_aid_directionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_aid_direction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_aid_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_aid_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_aid_department_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_aid_department_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_aid_nonfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_aid_nonfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_narrative_impedanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_narrative_impedance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property incident_narrative_outcomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincident_narrative_outcome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property parcelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparcel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property weatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnweather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tactic_timestampsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntactic_timestamps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LosapCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLosapCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IncidentCloseReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentCloseReport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AttendancePointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttendancePoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IncidentCheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncidentChecked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubmitIncidentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitIncident
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property close_date_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclose_date_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubmitUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SubmitTimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitTimestamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImportedFromDispatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportedFromDispatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LocalIncidentNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalIncidentNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DispatchDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispatchDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NERIS_core_mod_incidentRow
            Get
                Return CType(Me.Rows(index),NERIS_core_mod_incidentRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_core_mod_incidentRowChanging As NERIS_core_mod_incidentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_core_mod_incidentRowChanged As NERIS_core_mod_incidentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_core_mod_incidentRowDeleting As NERIS_core_mod_incidentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event NERIS_core_mod_incidentRowDeleted As NERIS_core_mod_incidentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_core_mod_incidentRow(ByVal row As NERIS_core_mod_incidentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_core_mod_incidentRow(ByVal parentCustomersRowByfk_NERIS_core_mod_incident_Customers As CustomersRow, ByVal incident_neris_id As String, ByVal incident_internal_id As String, ByVal incident_final_type As String, ByVal incident_special_modifier As String, ByVal fire As String, ByVal medical As String, ByVal hazsit As String, ByVal emerging_hazard As String, ByVal incident_point As String, ByVal incident_polygon As String, ByVal incident_location As String, ByVal incident_location_use As String, ByVal incident_indoors As ULong, ByVal incident_people_present As ULong, ByVal incident_displaced_number As Integer, ByVal incident_displaced_cause As String, ByVal exposure As String, ByVal rescue_ff As String, ByVal rescue_nonff As String, ByVal incident_rescue_animal As Integer, ByVal incident_actions_taken As String, ByVal incident_noaction As String, ByVal unit_response As String, ByVal risk_reduction As String, ByVal incident_aid_direction As String, ByVal incident_aid_type As String, ByVal incident_aid_department_name As String, ByVal incident_aid_nonfd As String, ByVal incident_narrative_impedance As String, ByVal incident_narrative_outcome As String, ByVal parcel As String, ByVal weather As String, ByVal tactic_timestamps As String, ByVal Nature As String, ByVal LosapCredit As String, ByVal IncidentCloseReport As String, ByVal AttendancePoints As Decimal, ByVal IncidentChecked As ULong, ByVal SubmitIncident As ULong, ByVal close_date_time As Date, ByVal SubmitUser As String, ByVal SubmitTimestamp As Date, ByVal ImportedFromDispatch As ULong, ByVal LocalIncidentNumber As String, ByVal DispatchDate As Date) As NERIS_core_mod_incidentRow
            Dim rowNERIS_core_mod_incidentRow As NERIS_core_mod_incidentRow = CType(Me.NewRow,NERIS_core_mod_incidentRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, incident_neris_id, incident_internal_id, incident_final_type, incident_special_modifier, fire, medical, hazsit, emerging_hazard, incident_point, incident_polygon, incident_location, incident_location_use, incident_indoors, incident_people_present, incident_displaced_number, incident_displaced_cause, exposure, rescue_ff, rescue_nonff, incident_rescue_animal, incident_actions_taken, incident_noaction, unit_response, risk_reduction, incident_aid_direction, incident_aid_type, incident_aid_department_name, incident_aid_nonfd, incident_narrative_impedance, incident_narrative_outcome, parcel, weather, tactic_timestamps, Nature, LosapCredit, IncidentCloseReport, AttendancePoints, IncidentChecked, SubmitIncident, close_date_time, SubmitUser, SubmitTimestamp, ImportedFromDispatch, LocalIncidentNumber, DispatchDate}
            If (Not (parentCustomersRowByfk_NERIS_core_mod_incident_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_core_mod_incident_Customers(0)
            End If
            rowNERIS_core_mod_incidentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_core_mod_incidentRow)
            Return rowNERIS_core_mod_incidentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIncidentID(ByVal IncidentID As Integer) As NERIS_core_mod_incidentRow
            Return CType(Me.Rows.Find(New Object() {IncidentID}),NERIS_core_mod_incidentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_core_mod_incidentDataTable = CType(MyBase.Clone,NERIS_core_mod_incidentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_core_mod_incidentDataTable()
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NERIS_core_mod_incidentRow
        Inherits Global.System.Data.DataRow
        
        Private tableNERIS_core_mod_incident As NERIS_core_mod_incidentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNERIS_core_mod_incident = CType(Me.Table,NERIS_core_mod_incidentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncidentID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_core_mod_incident.IncidentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.IncidentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Customers_CustomerID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_core_mod_incident.Customers_CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.Customers_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_neris_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_neris_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_neris_id' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_neris_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_internal_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_internal_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_internal_id' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_internal_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_final_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_final_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_final_type' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_final_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_special_modifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_special_modifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_special_modifier' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_special_modifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.fireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.fireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property medical() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.medicalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medical' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.medicalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property hazsit() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.hazsitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hazsit' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.hazsitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property emerging_hazard() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.emerging_hazardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emerging_hazard' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.emerging_hazardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_point() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_pointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_point' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_pointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_polygon() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_polygonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_polygon' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_polygonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_location() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_locationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_location' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_locationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_location_use() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_location_useColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_location_use' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_location_useColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_indoors() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_indoorsColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_indoors' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_indoorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_people_present() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_people_presentColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_people_present' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_people_presentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_displaced_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_displaced_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_displaced_number' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_displaced_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_displaced_cause() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_displaced_causeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_displaced_cause' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_displaced_causeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property exposure() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.exposureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exposure' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.exposureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property rescue_ff() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.rescue_ffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rescue_ff' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.rescue_ffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property rescue_nonff() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.rescue_nonffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rescue_nonff' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.rescue_nonffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_rescue_animal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_rescue_animalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_rescue_animal' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_rescue_animalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_actions_taken() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_actions_takenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_actions_taken' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_actions_takenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_noaction() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_noactionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_noaction' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_noactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property unit_response() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.unit_responseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_response' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.unit_responseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property risk_reduction() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.risk_reductionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'risk_reduction' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.risk_reductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_aid_direction() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_aid_directionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_aid_direction' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_aid_directionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_aid_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_aid_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_aid_type' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_aid_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_aid_department_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_aid_department_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_aid_department_name' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_aid_department_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_aid_nonfd() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_aid_nonfdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_aid_nonfd' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_aid_nonfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_narrative_impedance() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_narrative_impedanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_narrative_impedance' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_narrative_impedanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_narrative_outcome() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.incident_narrative_outcomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_narrative_outcome' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.incident_narrative_outcomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.parcelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.parcelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property weather() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.weatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'weather' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.weatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tactic_timestamps() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.tactic_timestampsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tactic_timestamps' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.tactic_timestampsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nature() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.NatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nature' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.NatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LosapCredit() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.LosapCreditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LosapCredit' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.LosapCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncidentCloseReport() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.IncidentCloseReportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncidentCloseReport' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.IncidentCloseReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AttendancePoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.AttendancePointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttendancePoints' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.AttendancePointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncidentChecked() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.IncidentCheckedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncidentChecked' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.IncidentCheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SubmitIncident() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.SubmitIncidentColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmitIncident' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.SubmitIncidentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property close_date_time() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.close_date_timeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'close_date_time' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.close_date_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SubmitUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.SubmitUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmitUser' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.SubmitUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SubmitTimestamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.SubmitTimestampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmitTimestamp' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.SubmitTimestampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImportedFromDispatch() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.ImportedFromDispatchColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportedFromDispatch' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.ImportedFromDispatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LocalIncidentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.LocalIncidentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalIncidentNumber' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.LocalIncidentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DispatchDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_incident.DispatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispatchDate' in table 'NERIS_core_mod_incident' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_incident.DispatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_neris_idNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_neris_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_neris_idNull()
            Me(Me.tableNERIS_core_mod_incident.incident_neris_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_internal_idNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_internal_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_internal_idNull()
            Me(Me.tableNERIS_core_mod_incident.incident_internal_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_final_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_final_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_final_typeNull()
            Me(Me.tableNERIS_core_mod_incident.incident_final_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_special_modifierNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_special_modifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_special_modifierNull()
            Me(Me.tableNERIS_core_mod_incident.incident_special_modifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsfireNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.fireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetfireNull()
            Me(Me.tableNERIS_core_mod_incident.fireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsmedicalNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.medicalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetmedicalNull()
            Me(Me.tableNERIS_core_mod_incident.medicalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IshazsitNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.hazsitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SethazsitNull()
            Me(Me.tableNERIS_core_mod_incident.hazsitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isemerging_hazardNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.emerging_hazardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setemerging_hazardNull()
            Me(Me.tableNERIS_core_mod_incident.emerging_hazardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_pointNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_pointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_pointNull()
            Me(Me.tableNERIS_core_mod_incident.incident_pointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_polygonNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_polygonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_polygonNull()
            Me(Me.tableNERIS_core_mod_incident.incident_polygonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_locationNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_locationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_locationNull()
            Me(Me.tableNERIS_core_mod_incident.incident_locationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_location_useNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_location_useColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_location_useNull()
            Me(Me.tableNERIS_core_mod_incident.incident_location_useColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_indoorsNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_indoorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_indoorsNull()
            Me(Me.tableNERIS_core_mod_incident.incident_indoorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_people_presentNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_people_presentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_people_presentNull()
            Me(Me.tableNERIS_core_mod_incident.incident_people_presentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_displaced_numberNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_displaced_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_displaced_numberNull()
            Me(Me.tableNERIS_core_mod_incident.incident_displaced_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_displaced_causeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_displaced_causeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_displaced_causeNull()
            Me(Me.tableNERIS_core_mod_incident.incident_displaced_causeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsexposureNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.exposureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetexposureNull()
            Me(Me.tableNERIS_core_mod_incident.exposureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isrescue_ffNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.rescue_ffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setrescue_ffNull()
            Me(Me.tableNERIS_core_mod_incident.rescue_ffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isrescue_nonffNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.rescue_nonffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setrescue_nonffNull()
            Me(Me.tableNERIS_core_mod_incident.rescue_nonffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_rescue_animalNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_rescue_animalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_rescue_animalNull()
            Me(Me.tableNERIS_core_mod_incident.incident_rescue_animalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_actions_takenNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_actions_takenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_actions_takenNull()
            Me(Me.tableNERIS_core_mod_incident.incident_actions_takenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_noactionNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_noactionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_noactionNull()
            Me(Me.tableNERIS_core_mod_incident.incident_noactionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isunit_responseNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.unit_responseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setunit_responseNull()
            Me(Me.tableNERIS_core_mod_incident.unit_responseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isrisk_reductionNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.risk_reductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setrisk_reductionNull()
            Me(Me.tableNERIS_core_mod_incident.risk_reductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_aid_directionNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_aid_directionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_aid_directionNull()
            Me(Me.tableNERIS_core_mod_incident.incident_aid_directionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_aid_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_aid_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_aid_typeNull()
            Me(Me.tableNERIS_core_mod_incident.incident_aid_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_aid_department_nameNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_aid_department_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_aid_department_nameNull()
            Me(Me.tableNERIS_core_mod_incident.incident_aid_department_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_aid_nonfdNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_aid_nonfdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_aid_nonfdNull()
            Me(Me.tableNERIS_core_mod_incident.incident_aid_nonfdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_narrative_impedanceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_narrative_impedanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_narrative_impedanceNull()
            Me(Me.tableNERIS_core_mod_incident.incident_narrative_impedanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isincident_narrative_outcomeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.incident_narrative_outcomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setincident_narrative_outcomeNull()
            Me(Me.tableNERIS_core_mod_incident.incident_narrative_outcomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsparcelNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.parcelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetparcelNull()
            Me(Me.tableNERIS_core_mod_incident.parcelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsweatherNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.weatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetweatherNull()
            Me(Me.tableNERIS_core_mod_incident.weatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istactic_timestampsNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.tactic_timestampsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settactic_timestampsNull()
            Me(Me.tableNERIS_core_mod_incident.tactic_timestampsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNatureNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.NatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNatureNull()
            Me(Me.tableNERIS_core_mod_incident.NatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsLosapCreditNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.LosapCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetLosapCreditNull()
            Me(Me.tableNERIS_core_mod_incident.LosapCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIncidentCloseReportNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.IncidentCloseReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIncidentCloseReportNull()
            Me(Me.tableNERIS_core_mod_incident.IncidentCloseReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsAttendancePointsNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.AttendancePointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetAttendancePointsNull()
            Me(Me.tableNERIS_core_mod_incident.AttendancePointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsIncidentCheckedNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.IncidentCheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetIncidentCheckedNull()
            Me(Me.tableNERIS_core_mod_incident.IncidentCheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsSubmitIncidentNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.SubmitIncidentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetSubmitIncidentNull()
            Me(Me.tableNERIS_core_mod_incident.SubmitIncidentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isclose_date_timeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.close_date_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setclose_date_timeNull()
            Me(Me.tableNERIS_core_mod_incident.close_date_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsSubmitUserNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.SubmitUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetSubmitUserNull()
            Me(Me.tableNERIS_core_mod_incident.SubmitUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsSubmitTimestampNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.SubmitTimestampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetSubmitTimestampNull()
            Me(Me.tableNERIS_core_mod_incident.SubmitTimestampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsImportedFromDispatchNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.ImportedFromDispatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetImportedFromDispatchNull()
            Me(Me.tableNERIS_core_mod_incident.ImportedFromDispatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsLocalIncidentNumberNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.LocalIncidentNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetLocalIncidentNumberNull()
            Me(Me.tableNERIS_core_mod_incident.LocalIncidentNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsDispatchDateNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_core_mod_incident.DispatchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDispatchDateNull()
            Me(Me.tableNERIS_core_mod_incident.DispatchDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class NERIS_core_mod_incidentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NERIS_core_mod_incidentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As NERIS_core_mod_incidentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As NERIS_core_mod_incidentRow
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
