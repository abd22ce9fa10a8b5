Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_core_mod_entity_fdRow
        Inherits Global.System.Data.DataRow
        
        Private tableNERIS_core_mod_entity_fd As NERIS_core_mod_entity_fdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_aid_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_aid_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_aid_name' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_aid_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_aid_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_aid_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_aid_type' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_aid_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_address_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_address_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_address_1' in table 'NERIS_core_mod_entity_fd' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_address_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_address_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_address_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_address_2' in table 'NERIS_core_mod_entity_fd' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_address_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_city() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_city' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_state() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_state' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_zipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_zip' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_zipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_mailing_address_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_mailing_address_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_mailing_address_1' in table 'NERIS_core_mod_entity_fd'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_mailing_address_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_mailing_address_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_mailing_address_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_mailing_address_2' in table 'NERIS_core_mod_entity_fd'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_mailing_address_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_mailing_city() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_mailing_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_mailing_city' in table 'NERIS_core_mod_entity_fd' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_mailing_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_mailing_state() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_mailing_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_mailing_state' in table 'NERIS_core_mod_entity_fd' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_mailing_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_mailing_zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_mailing_zipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_mailing_zip' in table 'NERIS_core_mod_entity_fd' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_mailing_zipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_point() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_pointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_point' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_pointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_email' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_website() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_website' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_telephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_telephone' in table 'NERIS_core_mod_entity_fd' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_telephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_type' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_organizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_organization' in table 'NERIS_core_mod_entity_fd' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_organizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_jurisiction_set() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_jurisiction_setColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_jurisiction_set' in table 'NERIS_core_mod_entity_fd' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_jurisiction_setColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_jurisdiction_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_jurisdiction_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_jurisdiction_type' in table 'NERIS_core_mod_entity_fd' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_jurisdiction_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_primary_division_set() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_primary_division_setColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_primary_division_set' in table 'NERIS_core_mod_entity_fd'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_primary_division_setColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_primary_division_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_primary_division_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_primary_division_type' in table 'NERIS_core_mod_entity_f"& _ 
                            "d' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_primary_division_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_coverage_set() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_coverage_setColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_coverage_set' in table 'NERIS_core_mod_entity_fd' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_coverage_setColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_coverage_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_coverage_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_coverage_type' in table 'NERIS_core_mod_entity_fd' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_coverage_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_population_protected() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_population_protectedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_population_protected' in table 'NERIS_core_mod_entity_fd"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_population_protectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_population_protected_source() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_population_protected_sourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_population_protected_source' in table 'NERIS_core_mod_ent"& _ 
                            "ity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_population_protected_sourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_station_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_station_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_station_count' in table 'NERIS_core_mod_entity_fd' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_station_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_fire_services() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_fire_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_fire_services' in table 'NERIS_core_mod_entity_fd' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_fire_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_ems_services() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_ems_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_ems_services' in table 'NERIS_core_mod_entity_fd' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_ems_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_investigation_services() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_investigation_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_investigation_services' in table 'NERIS_core_mod_entity_f"& _ 
                            "d' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_investigation_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_continue_education() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_continue_educationColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_continue_education' in table 'NERIS_core_mod_entity_fd' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_continue_educationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_shift_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_shift_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_shift_count' in table 'NERIS_core_mod_entity_fd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_shift_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_shift_duration() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_shift_durationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_shift_duration' in table 'NERIS_core_mod_entity_fd' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_shift_durationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fd_shift_signup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.fd_shift_signupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fd_shift_signup' in table 'NERIS_core_mod_entity_fd' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.fd_shift_signupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property dispatch_center_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_core_mod_entity_fd.dispatch_center_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dispatch_center_id' in table 'NERIS_core_mod_entity_fd' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_core_mod_entity_fd.dispatch_center_idColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
