Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_core_mod_entity_fdRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dispatch_psap_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.dispatch_psap_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dispatch_psap_type' in table 'NERIS_core_mod_entity_fd' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.dispatch_psap_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dispatch_psap_jurisdiction() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.dispatch_psap_jurisdictionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dispatch_psap_jurisdiction' in table 'NERIS_core_mod_entity_fd"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.dispatch_psap_jurisdictionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dispatch_psap_discipline() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.dispatch_psap_disciplineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dispatch_psap_discipline' in table 'NERIS_core_mod_entity_fd'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.dispatch_psap_disciplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dispatch_psap_capability() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.dispatch_psap_capabilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dispatch_psap_capability' in table 'NERIS_core_mod_entity_fd"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.dispatch_psap_capabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dispatch_cad_software() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.dispatch_cad_softwareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dispatch_cad_software' in table 'NERIS_core_mod_entity_fd' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.dispatch_cad_softwareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dispatch_protocol_fire() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.dispatch_protocol_fireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dispatch_protocol_fire' in table 'NERIS_core_mod_entity_fd' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.dispatch_protocol_fireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dispatch_protocol_medical() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.dispatch_protocol_medicalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dispatch_protocol_medical' in table 'NERIS_core_mod_entity_fd'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.dispatch_protocol_medicalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dispatch_avl_usage() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.dispatch_avl_usageColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dispatch_avl_usage' in table 'NERIS_core_mod_entity_fd' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.dispatch_avl_usageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property rms_software() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.rms_softwareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rms_software' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.rms_softwareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_id' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_address_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_address_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_address_1' in table 'NERIS_core_mod_entity_fd' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_address_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_address_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_address_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_address_2' in table 'NERIS_core_mod_entity_fd' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_address_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_city() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_city' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_state() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_state' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_zipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_zip' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_zipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_point() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_pointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_point' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_pointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_primary_division() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_primary_divisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_primary_division' in table 'NERIS_core_mod_entity_fd'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_primary_divisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_coverage() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_coverageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_coverage' in table 'NERIS_core_mod_entity_fd' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_coverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_staffing() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_staffingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_staffing' in table 'NERIS_core_mod_entity_fd' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_staffingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_unit_id_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_unit_id_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_unit_id_1' in table 'NERIS_core_mod_entity_fd' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_unit_id_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_unit_id_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_unit_id_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_unit_id_2' in table 'NERIS_core_mod_entity_fd' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_unit_id_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_unit_capability() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_unit_capabilityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_unit_capability' in table 'NERIS_core_mod_entity_fd' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_unit_capabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property station_unit_staffing() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.station_unit_staffingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'station_unit_staffing' in table 'NERIS_core_mod_entity_fd' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.station_unit_staffingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property staff_total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.staff_totalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staff_total' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.staff_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property staff_active_ff_career_ft() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ff_career_ftColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staff_active_ff_career_ft' in table 'NERIS_core_mod_entity_fd'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ff_career_ftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property staff_active_ff_career_pt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ff_career_ptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staff_active_ff_career_pt' in table 'NERIS_core_mod_entity_fd'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ff_career_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property staff_active_ff_volunteer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ff_volunteerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staff_active_ff_volunteer' in table 'NERIS_core_mod_entity_fd'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ff_volunteerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property staff_active_ems_only_career_ft() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ems_only_career_ftColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staff_active_ems_only_career_ft' in table 'NERIS_core_mod_enti"& _ 
                            "ty_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ems_only_career_ftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property staff_active_ems_only_career_pt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ems_only_career_ptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staff_active_ems_only_career_pt' in table 'NERIS_core_mod_enti"& _ 
                            "ty_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ems_only_career_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property staff_active_ems_only_volunteer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ems_only_volunteerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staff_active_ems_only_volunteer' in table 'NERIS_core_mod_enti"& _ 
                            "ty_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.staff_active_ems_only_volunteerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property staff_active_civilians_career_ft() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.staff_active_civilians_career_ftColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staff_active_civilians_career_ft' in table 'NERIS_core_mod_ent"& _ 
                            "ity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.staff_active_civilians_career_ftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property staff_active_civilians_career_pt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.staff_active_civilians_career_ptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staff_active_civilians_career_pt' in table 'NERIS_core_mod_ent"& _ 
                            "ity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.staff_active_civilians_career_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property staff_active_civilians_volunteer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.staff_active_civilians_volunteerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staff_active_civilians_volunteer' in table 'NERIS_core_mod_ent"& _ 
                            "ity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.staff_active_civilians_volunteerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property assess_iso_rating() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.assess_iso_ratingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assess_iso_rating' in table 'NERIS_core_mod_entity_fd' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.assess_iso_ratingColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
