Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_Printable_Incident_ReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_presence() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_presenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_presence' in table 'NERIS_Printable_Incident_Report"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_presenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_type' in table 'NERIS_Printable_Incident_Report' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_working() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_workingColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_working' in table 'NERIS_Printable_Incident_Repor"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_workingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_operation() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_operationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_operation' in table 'NERIS_Printable_Incident_Repo"& _ 
                            "rt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_operationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_operation_fail() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_operation_failColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_operation_fail' in table 'NERIS_Printable_Incident_"& _ 
                            "Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_operation_failColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property smoke_alarm_operation_action() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_operation_actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'smoke_alarm_operation_action' in table 'NERIS_Printable_Incident"& _ 
                            "_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.smoke_alarm_operation_actionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_alarm_presence() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.fire_alarm_presenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_alarm_presence' in table 'NERIS_Printable_Incident_Report' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.fire_alarm_presenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_alarm_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.fire_alarm_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_alarm_type' in table 'NERIS_Printable_Incident_Report' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.fire_alarm_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_alarm_operation() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.fire_alarm_operationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_alarm_operation' in table 'NERIS_Printable_Incident_Repor"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.fire_alarm_operationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property other_alarm_presence() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.other_alarm_presenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'other_alarm_presence' in table 'NERIS_Printable_Incident_Report"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.other_alarm_presenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property other_alarm_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.other_alarm_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'other_alarm_type' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.other_alarm_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_presence() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_presenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_presence' in table 'NERIS_Printable_Incident_R"& _ 
                            "eport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_presenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_type' in table 'NERIS_Printable_Incident_Repo"& _ 
                            "rt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_full_partial() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_full_partialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_full_partial' in table 'NERIS_Printable_Incide"& _ 
                            "nt_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_full_partialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_operation() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_operationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_operation' in table 'NERIS_Printable_Incident_R"& _ 
                            "eport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_operationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_operation_sprinkler() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_operation_sprinklerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_operation_sprinkler' in table 'NERIS_Printabl"& _ 
                            "e_Incident_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_operation_sprinklerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_suppression_operation_failure() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_operation_failureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_suppression_operation_failure' in table 'NERIS_Printable_I"& _ 
                            "ncident_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.fire_suppression_operation_failureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cooking_fire_suppression_presence() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.cooking_fire_suppression_presenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cooking_fire_suppression_presence' in table 'NERIS_Printable_Inc"& _ 
                            "ident_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.cooking_fire_suppression_presenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cooking_fire_suppression_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.cooking_fire_suppression_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cooking_fire_suppression_type' in table 'NERIS_Printable_Inciden"& _ 
                            "t_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.cooking_fire_suppression_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel_value_assessed_land() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.parcel_value_assessed_landColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_value_assessed_land' in table 'NERIS_Printable_Incident_Re"& _ 
                            "port' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.parcel_value_assessed_landColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel_value_assessed_imprv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.parcel_value_assessed_imprvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_value_assessed_imprv' in table 'NERIS_Printable_Incident_"& _ 
                            "Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.parcel_value_assessed_imprvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel_year_built() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.parcel_year_builtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_year_built' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.parcel_year_builtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel_use_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.parcel_use_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_use_code' in table 'NERIS_Printable_Incident_Report' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.parcel_use_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel_building_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.parcel_building_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_building_number' in table 'NERIS_Printable_Incident_Repor"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.parcel_building_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel_building_sqft() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.parcel_building_sqftColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_building_sqft' in table 'NERIS_Printable_Incident_Report'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.parcel_building_sqftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel_stories() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.parcel_storiesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_stories' in table 'NERIS_Printable_Incident_Report' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.parcel_storiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel_basement_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.parcel_basement_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_basement_desc' in table 'NERIS_Printable_Incident_Report' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.parcel_basement_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel_unit_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.parcel_unit_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_unit_count' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.parcel_unit_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property parcel_land_sqft() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.parcel_land_sqftColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parcel_land_sqft' in table 'NERIS_Printable_Incident_Report' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.parcel_land_sqftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property elec_category() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.elec_categoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elec_category' in table 'NERIS_Printable_Incident_Report' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.elec_categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property elec_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.elec_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elec_type' in table 'NERIS_Printable_Incident_Report' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.elec_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property elec_subtype() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.elec_subtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elec_subtype' in table 'NERIS_Printable_Incident_Report' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.elec_subtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property elec_target() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.elec_targetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elec_target' in table 'NERIS_Printable_Incident_Report' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.elec_targetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property elec_suppress() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.elec_suppressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'elec_suppress' in table 'NERIS_Printable_Incident_Report' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.elec_suppressColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
