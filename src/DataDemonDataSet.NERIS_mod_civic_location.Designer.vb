Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NERIS_mod_civic_location() As NERIS_mod_civic_locationDataTable
        Get
            Return Me.tableNERIS_mod_civic_location
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNERIS_mod_civic_location() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub NERIS_mod_civic_locationRowChangeEventHandler(ByVal sender As Object, ByVal e As NERIS_mod_civic_locationRowChangeEvent)
    
    Partial Public Class NERIS_mod_civic_locationDataTable
        Inherits Global.System.Data.TypedTableBase(Of NERIS_mod_civic_locationRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sn_pre_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_pre_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sn_pre_type_separatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_pre_type_separator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sn_street_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_street_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sn_post_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_post_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sn_post_directionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_post_directional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sn_post_modifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_post_modifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sn_dir_of_travelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsn_dir_of_travel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_wingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_wing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_floorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_floor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_unit_pre_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_unit_pre_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_unit_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_unit_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_roomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_room
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_sectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_section
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_rowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_seatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_seat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_additional_infoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_additional_info
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nl_markerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnl_marker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property csop_postal_commColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsop_postal_comm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property csop_neighborhood_commColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsop_neighborhood_comm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property csop_unincorporated_commColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsop_unincorporated_comm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property csop_incorporated_muniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsop_incorporated_muni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property csop_countyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsop_county
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property csop_stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsop_state
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property csop_postal_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsop_postal_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property csop_postal_code_extColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsop_postal_code_ext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property csop_countryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsop_country
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property placeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property additional_attributesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadditional_attributes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cross_streetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncross_street
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property type_cross_streetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_cross_street
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cross_street1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncross_street1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cross_street2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncross_street2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NERIS_mod_civic_locationRow
            Get
                Return CType(Me.Rows(index),NERIS_mod_civic_locationRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddNERIS_mod_civic_locationRow(ByVal row As NERIS_mod_civic_locationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddNERIS_mod_civic_locationRow(ByVal parentCustomersRowByfk_NERIS_mod_civic_location_Customers As CustomersRow, ByVal parentNERIS_core_mod_incidentRowByfk_NERIS_mod_civic_location_NERIS_core_mod_incident As NERIS_core_mod_incidentRow, ByVal nl_structure As String, ByVal nl_subsite As String, ByVal nl_site As String, ByVal an_prefix As String, ByVal an_number As Integer, ByVal an_suffix As String, ByVal an_complete As String, ByVal an_distance_marker As String, ByVal sn_pre_modifier As String, ByVal sn_pre_dir As String, ByVal sn_pre_type As String, ByVal sn_pre_type_separator As String, ByVal sn_street_name As String, ByVal sn_post_type As String, ByVal sn_post_directional As String, ByVal sn_post_modifier As String, ByVal sn_dir_of_travel As String, ByVal nl_wing As String, ByVal nl_floor As String, ByVal nl_unit_pre_type As String, ByVal nl_unit_value As String, ByVal nl_room As String, ByVal nl_section As String, ByVal nl_row As String, ByVal nl_seat As String, ByVal nl_additional_info As String, ByVal nl_marker As String, ByVal csop_postal_comm As String, ByVal csop_neighborhood_comm As String, ByVal csop_unincorporated_comm As String, ByVal csop_incorporated_muni As String, ByVal csop_county As String, ByVal csop_state As String, ByVal csop_postal_code As String, ByVal csop_postal_code_ext As String, ByVal csop_country As String, ByVal place As String, ByVal additional_attributes As String, ByVal cross_street As String, ByVal type_cross_street As String, ByVal cross_street1 As String, ByVal cross_street2 As String) As NERIS_mod_civic_locationRow
            Dim rowNERIS_mod_civic_locationRow As NERIS_mod_civic_locationRow = CType(Me.NewRow,NERIS_mod_civic_locationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, nl_structure, nl_subsite, nl_site, an_prefix, an_number, an_suffix, an_complete, an_distance_marker, sn_pre_modifier, sn_pre_dir, sn_pre_type, sn_pre_type_separator, sn_street_name, sn_post_type, sn_post_directional, sn_post_modifier, sn_dir_of_travel, nl_wing, nl_floor, nl_unit_pre_type, nl_unit_value, nl_room, nl_section, nl_row, nl_seat, nl_additional_info, nl_marker, csop_postal_comm, csop_neighborhood_comm, csop_unincorporated_comm, csop_incorporated_muni, csop_county, csop_state, csop_postal_code, csop_postal_code_ext, csop_country, place, additional_attributes, cross_street, type_cross_street, cross_street1, cross_street2}
            If (Not (parentCustomersRowByfk_NERIS_mod_civic_location_Customers) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_NERIS_mod_civic_location_Customers(0)
            End If
            If (Not (parentNERIS_core_mod_incidentRowByfk_NERIS_mod_civic_location_NERIS_core_mod_incident) Is Nothing) Then
                columnValuesArray(2) = parentNERIS_core_mod_incidentRowByfk_NERIS_mod_civic_location_NERIS_core_mod_incident(0)
            End If
            rowNERIS_mod_civic_locationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNERIS_mod_civic_locationRow)
            Return rowNERIS_mod_civic_locationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByLocationID(ByVal LocationID As Integer) As NERIS_mod_civic_locationRow
            Return CType(Me.Rows.Find(New Object() {LocationID}),NERIS_mod_civic_locationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NERIS_mod_civic_locationDataTable = CType(MyBase.Clone,NERIS_mod_civic_locationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NERIS_mod_civic_locationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLocationID = MyBase.Columns("LocationID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncident_IncidentID = MyBase.Columns("Incident_IncidentID")
            Me.columnnl_structure = MyBase.Columns("nl_structure")
            Me.columnnl_subsite = MyBase.Columns("nl_subsite")
            Me.columnnl_site = MyBase.Columns("nl_site")
            Me.columnan_prefix = MyBase.Columns("an_prefix")
            Me.columnan_number = MyBase.Columns("an_number")
            Me.columnan_suffix = MyBase.Columns("an_suffix")
            Me.columnan_complete = MyBase.Columns("an_complete")
            Me.columnan_distance_marker = MyBase.Columns("an_distance_marker")
            Me.columnsn_pre_modifier = MyBase.Columns("sn_pre_modifier")
            Me.columnsn_pre_dir = MyBase.Columns("sn_pre_dir")
            Me.columnsn_pre_type = MyBase.Columns("sn_pre_type")
            Me.columnsn_pre_type_separator = MyBase.Columns("sn_pre_type_separator")
            Me.columnsn_street_name = MyBase.Columns("sn_street_name")
            Me.columnsn_post_type = MyBase.Columns("sn_post_type")
            Me.columnsn_post_directional = MyBase.Columns("sn_post_directional")
            Me.columnsn_post_modifier = MyBase.Columns("sn_post_modifier")
            Me.columnsn_dir_of_travel = MyBase.Columns("sn_dir_of_travel")
            Me.columnnl_wing = MyBase.Columns("nl_wing")
            Me.columnnl_floor = MyBase.Columns("nl_floor")
            Me.columnnl_unit_pre_type = MyBase.Columns("nl_unit_pre_type")
            Me.columnnl_unit_value = MyBase.Columns("nl_unit_value")
            Me.columnnl_room = MyBase.Columns("nl_room")
            Me.columnnl_section = MyBase.Columns("nl_section")
            Me.columnnl_row = MyBase.Columns("nl_row")
            Me.columnnl_seat = MyBase.Columns("nl_seat")
            Me.columnnl_additional_info = MyBase.Columns("nl_additional_info")
            Me.columnnl_marker = MyBase.Columns("nl_marker")
            Me.columncsop_postal_comm = MyBase.Columns("csop_postal_comm")
            Me.columncsop_neighborhood_comm = MyBase.Columns("csop_neighborhood_comm")
            Me.columncsop_unincorporated_comm = MyBase.Columns("csop_unincorporated_comm")
            Me.columncsop_incorporated_muni = MyBase.Columns("csop_incorporated_muni")
            Me.columncsop_county = MyBase.Columns("csop_county")
            Me.columncsop_state = MyBase.Columns("csop_state")
            Me.columncsop_postal_code = MyBase.Columns("csop_postal_code")
            Me.columncsop_postal_code_ext = MyBase.Columns("csop_postal_code_ext")
            Me.columncsop_country = MyBase.Columns("csop_country")
            Me.columnplace = MyBase.Columns("place")
            Me.columnadditional_attributes = MyBase.Columns("additional_attributes")
            Me.columncross_street = MyBase.Columns("cross_street")
            Me.columntype_cross_street = MyBase.Columns("type_cross_street")
            Me.columncross_street1 = MyBase.Columns("cross_street1")
            Me.columncross_street2 = MyBase.Columns("cross_street2")
        End Sub
    End Class
    
    Partial Public Class NERIS_mod_civic_locationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_postal_code_ext() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.csop_postal_code_extColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_postal_code_ext' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.csop_postal_code_extColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_country() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.csop_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_country' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.csop_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property place() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'place' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.placeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property additional_attributes() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.additional_attributesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'additional_attributes' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.additional_attributesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cross_street() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.cross_streetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cross_street' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.cross_streetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property type_cross_street() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.type_cross_streetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type_cross_street' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.type_cross_streetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cross_street1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.cross_street1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cross_street1' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.cross_street1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cross_street2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.cross_street2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cross_street2' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.cross_street2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_structureNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_structureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_structureNull()
            Me(Me.tableNERIS_mod_civic_location.nl_structureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_subsiteNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_subsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_subsiteNull()
            Me(Me.tableNERIS_mod_civic_location.nl_subsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_siteNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_siteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_siteNull()
            Me(Me.tableNERIS_mod_civic_location.nl_siteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isan_prefixNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.an_prefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setan_prefixNull()
            Me(Me.tableNERIS_mod_civic_location.an_prefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isan_numberNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.an_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setan_numberNull()
            Me(Me.tableNERIS_mod_civic_location.an_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isan_suffixNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.an_suffixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setan_suffixNull()
            Me(Me.tableNERIS_mod_civic_location.an_suffixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isan_completeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.an_completeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setan_completeNull()
            Me(Me.tableNERIS_mod_civic_location.an_completeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isan_distance_markerNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.an_distance_markerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setan_distance_markerNull()
            Me(Me.tableNERIS_mod_civic_location.an_distance_markerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issn_pre_modifierNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.sn_pre_modifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsn_pre_modifierNull()
            Me(Me.tableNERIS_mod_civic_location.sn_pre_modifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issn_pre_dirNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.sn_pre_dirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsn_pre_dirNull()
            Me(Me.tableNERIS_mod_civic_location.sn_pre_dirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issn_pre_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.sn_pre_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsn_pre_typeNull()
            Me(Me.tableNERIS_mod_civic_location.sn_pre_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issn_pre_type_separatorNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.sn_pre_type_separatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsn_pre_type_separatorNull()
            Me(Me.tableNERIS_mod_civic_location.sn_pre_type_separatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issn_street_nameNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.sn_street_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsn_street_nameNull()
            Me(Me.tableNERIS_mod_civic_location.sn_street_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issn_post_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.sn_post_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsn_post_typeNull()
            Me(Me.tableNERIS_mod_civic_location.sn_post_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issn_post_directionalNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.sn_post_directionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsn_post_directionalNull()
            Me(Me.tableNERIS_mod_civic_location.sn_post_directionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issn_post_modifierNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.sn_post_modifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsn_post_modifierNull()
            Me(Me.tableNERIS_mod_civic_location.sn_post_modifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Issn_dir_of_travelNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.sn_dir_of_travelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setsn_dir_of_travelNull()
            Me(Me.tableNERIS_mod_civic_location.sn_dir_of_travelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_wingNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_wingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_wingNull()
            Me(Me.tableNERIS_mod_civic_location.nl_wingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_floorNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_floorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_floorNull()
            Me(Me.tableNERIS_mod_civic_location.nl_floorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_unit_pre_typeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_unit_pre_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_unit_pre_typeNull()
            Me(Me.tableNERIS_mod_civic_location.nl_unit_pre_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_unit_valueNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_unit_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_unit_valueNull()
            Me(Me.tableNERIS_mod_civic_location.nl_unit_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_roomNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_roomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_roomNull()
            Me(Me.tableNERIS_mod_civic_location.nl_roomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_sectionNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_sectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_sectionNull()
            Me(Me.tableNERIS_mod_civic_location.nl_sectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_rowNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_rowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_rowNull()
            Me(Me.tableNERIS_mod_civic_location.nl_rowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_seatNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_seatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_seatNull()
            Me(Me.tableNERIS_mod_civic_location.nl_seatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_additional_infoNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_additional_infoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_additional_infoNull()
            Me(Me.tableNERIS_mod_civic_location.nl_additional_infoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isnl_markerNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.nl_markerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setnl_markerNull()
            Me(Me.tableNERIS_mod_civic_location.nl_markerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscsop_postal_commNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.csop_postal_commColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcsop_postal_commNull()
            Me(Me.tableNERIS_mod_civic_location.csop_postal_commColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscsop_neighborhood_commNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.csop_neighborhood_commColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcsop_neighborhood_commNull()
            Me(Me.tableNERIS_mod_civic_location.csop_neighborhood_commColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscsop_unincorporated_commNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.csop_unincorporated_commColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcsop_unincorporated_commNull()
            Me(Me.tableNERIS_mod_civic_location.csop_unincorporated_commColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscsop_incorporated_muniNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.csop_incorporated_muniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcsop_incorporated_muniNull()
            Me(Me.tableNERIS_mod_civic_location.csop_incorporated_muniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscsop_countyNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.csop_countyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcsop_countyNull()
            Me(Me.tableNERIS_mod_civic_location.csop_countyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscsop_stateNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.csop_stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcsop_stateNull()
            Me(Me.tableNERIS_mod_civic_location.csop_stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscsop_postal_codeNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.csop_postal_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcsop_postal_codeNull()
            Me(Me.tableNERIS_mod_civic_location.csop_postal_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscsop_postal_code_extNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.csop_postal_code_extColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcsop_postal_code_extNull()
            Me(Me.tableNERIS_mod_civic_location.csop_postal_code_extColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscsop_countryNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.csop_countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcsop_countryNull()
            Me(Me.tableNERIS_mod_civic_location.csop_countryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsplaceNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.placeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetplaceNull()
            Me(Me.tableNERIS_mod_civic_location.placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Isadditional_attributesNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.additional_attributesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setadditional_attributesNull()
            Me(Me.tableNERIS_mod_civic_location.additional_attributesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscross_streetNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.cross_streetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcross_streetNull()
            Me(Me.tableNERIS_mod_civic_location.cross_streetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Istype_cross_streetNull() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.type_cross_streetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Settype_cross_streetNull()
            Me(Me.tableNERIS_mod_civic_location.type_cross_streetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscross_street1Null() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.cross_street1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcross_street1Null()
            Me(Me.tableNERIS_mod_civic_location.cross_street1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Iscross_street2Null() As Boolean
            Return Me.IsNull(Me.tableNERIS_mod_civic_location.cross_street2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Setcross_street2Null()
            Me(Me.tableNERIS_mod_civic_location.cross_street2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class NERIS_mod_civic_locationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NERIS_mod_civic_locationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As NERIS_mod_civic_locationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As NERIS_mod_civic_locationRow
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
