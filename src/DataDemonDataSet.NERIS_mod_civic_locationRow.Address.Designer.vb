Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_mod_civic_locationRow
        Inherits Global.System.Data.DataRow
        
        Private tableNERIS_mod_civic_location As NERIS_mod_civic_locationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNERIS_mod_civic_location = CType(Me.Table,NERIS_mod_civic_locationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LocationID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_civic_location.LocationIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.LocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Customers_CustomerID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_civic_location.Customers_CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.Customers_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Incident_IncidentID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_mod_civic_location.Incident_IncidentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.Incident_IncidentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_structure() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_structureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_structure' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_structureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_subsite() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_subsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_subsite' in table 'NERIS_mod_civic_location' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_subsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_site() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_siteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_site' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_siteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property an_prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.an_prefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'an_prefix' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.an_prefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property an_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.an_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'an_number' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.an_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property an_suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.an_suffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'an_suffix' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.an_suffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property an_complete() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.an_completeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'an_complete' in table 'NERIS_mod_civic_location' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.an_completeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property an_distance_marker() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.an_distance_markerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'an_distance_marker' in table 'NERIS_mod_civic_location' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.an_distance_markerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_pre_modifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.sn_pre_modifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_pre_modifier' in table 'NERIS_mod_civic_location' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.sn_pre_modifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_pre_dir() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.sn_pre_dirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_pre_dir' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.sn_pre_dirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_pre_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.sn_pre_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_pre_type' in table 'NERIS_mod_civic_location' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.sn_pre_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_pre_type_separator() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.sn_pre_type_separatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_pre_type_separator' in table 'NERIS_mod_civic_location"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.sn_pre_type_separatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_street_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.sn_street_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_street_name' in table 'NERIS_mod_civic_location' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.sn_street_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_post_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.sn_post_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_post_type' in table 'NERIS_mod_civic_location' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.sn_post_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_post_directional() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.sn_post_directionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_post_directional' in table 'NERIS_mod_civic_location' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.sn_post_directionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_post_modifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.sn_post_modifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_post_modifier' in table 'NERIS_mod_civic_location' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.sn_post_modifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_dir_of_travel() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.sn_dir_of_travelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_dir_of_travel' in table 'NERIS_mod_civic_location' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.sn_dir_of_travelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_wing() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_wingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_wing' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_wingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_floor() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_floorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_floor' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_floorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_unit_pre_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_unit_pre_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_unit_pre_type' in table 'NERIS_mod_civic_location' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_unit_pre_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_unit_value() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_unit_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_unit_value' in table 'NERIS_mod_civic_location' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_unit_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_room() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_roomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_room' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_roomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_section() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_sectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_section' in table 'NERIS_mod_civic_location' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_sectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_row() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_rowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_row' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_rowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_seat() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_seatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_seat' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_seatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_additional_info() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_additional_infoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_additional_info' in table 'NERIS_mod_civic_location' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_additional_infoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_marker() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.nl_markerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_marker' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.nl_markerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_postal_comm() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.csop_postal_commColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_postal_comm' in table 'NERIS_mod_civic_location' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.csop_postal_commColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_neighborhood_comm() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.csop_neighborhood_commColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_neighborhood_comm' in table 'NERIS_mod_civic_location' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.csop_neighborhood_commColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_unincorporated_comm() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.csop_unincorporated_commColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_unincorporated_comm' in table 'NERIS_mod_civic_location' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.csop_unincorporated_commColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_incorporated_muni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.csop_incorporated_muniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_incorporated_muni' in table 'NERIS_mod_civic_location' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.csop_incorporated_muniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_county() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.csop_countyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_county' in table 'NERIS_mod_civic_location' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.csop_countyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_state() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.csop_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_state' in table 'NERIS_mod_civic_location' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.csop_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_postal_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_mod_civic_location.csop_postal_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_postal_code' in table 'NERIS_mod_civic_location' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_mod_civic_location.csop_postal_codeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
