Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_Printable_Incident_ReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableNERIS_Printable_Incident_Report As NERIS_Printable_Incident_ReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_pre_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.sn_pre_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_pre_type' in table 'NERIS_Printable_Incident_Report' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.sn_pre_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_pre_type_separator() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.sn_pre_type_separatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_pre_type_separator' in table 'NERIS_Printable_Incident_R"& _ 
                            "eport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.sn_pre_type_separatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_street_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.sn_street_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_street_name' in table 'NERIS_Printable_Incident_Report'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.sn_street_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_post_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.sn_post_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_post_type' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.sn_post_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_post_directional() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.sn_post_directionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_post_directional' in table 'NERIS_Printable_Incident_Re"& _ 
                            "port' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.sn_post_directionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_post_modifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.sn_post_modifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_post_modifier' in table 'NERIS_Printable_Incident_Report"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.sn_post_modifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sn_dir_of_travel() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.sn_dir_of_travelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_dir_of_travel' in table 'NERIS_Printable_Incident_Report"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.sn_dir_of_travelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_wing() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.nl_wingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_wing' in table 'NERIS_Printable_Incident_Report' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.nl_wingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_floor() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.nl_floorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_floor' in table 'NERIS_Printable_Incident_Report' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.nl_floorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_unit_pre_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.nl_unit_pre_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_unit_pre_type' in table 'NERIS_Printable_Incident_Report"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.nl_unit_pre_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_unit_value() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.nl_unit_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_unit_value' in table 'NERIS_Printable_Incident_Report' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.nl_unit_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_room() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.nl_roomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_room' in table 'NERIS_Printable_Incident_Report' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.nl_roomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_section() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.nl_sectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_section' in table 'NERIS_Printable_Incident_Report' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.nl_sectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_row() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.nl_rowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_row' in table 'NERIS_Printable_Incident_Report' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.nl_rowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_seat() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.nl_seatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_seat' in table 'NERIS_Printable_Incident_Report' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.nl_seatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_additional_info() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.nl_additional_infoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_additional_info' in table 'NERIS_Printable_Incident_Repo"& _ 
                            "rt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.nl_additional_infoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nl_marker() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.nl_markerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nl_marker' in table 'NERIS_Printable_Incident_Report' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.nl_markerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_postal_comm() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.csop_postal_commColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_postal_comm' in table 'NERIS_Printable_Incident_Report'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.csop_postal_commColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_neighborhood_comm() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.csop_neighborhood_commColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_neighborhood_comm' in table 'NERIS_Printable_Incident_"& _ 
                            "Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.csop_neighborhood_commColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_unincorporated_comm() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.csop_unincorporated_commColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_unincorporated_comm' in table 'NERIS_Printable_Inciden"& _ 
                            "t_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.csop_unincorporated_commColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_incorporated_muni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.csop_incorporated_muniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_incorporated_muni' in table 'NERIS_Printable_Incident_Re"& _ 
                            "port' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.csop_incorporated_muniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_county() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.csop_countyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_county' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.csop_countyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_state() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.csop_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_state' in table 'NERIS_Printable_Incident_Report' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.csop_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_postal_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.csop_postal_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_postal_code' in table 'NERIS_Printable_Incident_Report'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.csop_postal_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_postal_code_ext() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.csop_postal_code_extColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_postal_code_ext' in table 'NERIS_Printable_Incident_Rep"& _ 
                            "ort' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.csop_postal_code_extColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property csop_country() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.csop_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'csop_country' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.csop_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property place() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'place' in table 'NERIS_Printable_Incident_Report' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.placeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property additional_attributes() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.additional_attributesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'additional_attributes' in table 'NERIS_Printable_Incident_R"& _ 
                            "eport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.additional_attributesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cross_street() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.cross_streetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cross_street' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.cross_streetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncidentID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_Printable_Incident_Report.IncidentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.IncidentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Customers_CustomerID() As Integer
            Get
                Return CType(Me(Me.tableNERIS_Printable_Incident_Report.Customers_CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.Customers_CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_neris_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.incident_neris_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_neris_id' in table 'NERIS_Printable_Incident_Report"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.incident_neris_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_internal_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.incident_internal_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_internal_id' in table 'NERIS_Printable_Incident_Repo"& _ 
                            "rt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.incident_internal_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_final_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.incident_final_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_final_type' in table 'NERIS_Printable_Incident_Repo"& _ 
                            "rt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.incident_final_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_special_modifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.incident_special_modifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_special_modifier' in table 'NERIS_Printable_Inciden"& _ 
                            "t_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.incident_special_modifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_aid_direction() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.incident_aid_directionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_aid_direction' in table 'NERIS_Printable_Incident_Re"& _ 
                            "port' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.incident_aid_directionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
