Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NERIS_Printable_Incident_ReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_aid_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.incident_aid_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_aid_type' in table 'NERIS_Printable_Incident_Report' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.incident_aid_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property incident_aid_department_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.incident_aid_department_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incident_aid_department_name' in table 'NERIS_Printable_Inciden"& _ 
                            "t_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.incident_aid_department_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nature() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.NatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nature' in table 'NERIS_Printable_Incident_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.NatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property type_cross_street() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.type_cross_streetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type_cross_street' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.type_cross_streetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cross_street1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.cross_street1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cross_street1' in table 'NERIS_Printable_Incident_Report' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.cross_street1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cross_street2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.cross_street2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cross_street2' in table 'NERIS_Printable_Incident_Report' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.cross_street2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fire_investigation_need() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.fire_investigation_needColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_investigation_need' in table 'NERIS_Printable_Incident_Repo"& _ 
                            "rt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.fire_investigation_needColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_arrival_conditions() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.structure_arrival_conditionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_arrival_conditions' in table 'NERIS_Printable_Inciden"& _ 
                            "t_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.structure_arrival_conditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_progression_conditions() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.structure_progression_conditionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_progression_conditions' in table 'NERIS_Printable_Inci"& _ 
                            "dent_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.structure_progression_conditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_damage() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.structure_damageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_damage' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.structure_damageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_floor_of_origin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.structure_floor_of_originColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_floor_of_origin' in table 'NERIS_Printable_Incident_Rep"& _ 
                            "ort' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.structure_floor_of_originColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_room_of_origin() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.structure_room_of_originColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_room_of_origin' in table 'NERIS_Printable_Incident_Rep"& _ 
                            "ort' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.structure_room_of_originColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property structure_fire_cause() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.structure_fire_causeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'structure_fire_cause' in table 'NERIS_Printable_Incident_Report' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.structure_fire_causeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property outside_fire_cause() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.outside_fire_causeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outside_fire_cause' in table 'NERIS_Printable_Incident_Report' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.outside_fire_causeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property outside_fire_acres_burned() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.outside_fire_acres_burnedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outside_fire_acres_burned' in table 'NERIS_Printable_Incident_Rep"& _ 
                            "ort' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.outside_fire_acres_burnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property use_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.use_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'use_type' in table 'NERIS_Printable_Incident_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.use_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property use_subtype() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.use_subtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'use_subtype' in table 'NERIS_Printable_Incident_Report' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.use_subtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property use_status() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.use_statusColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'use_status' in table 'NERIS_Printable_Incident_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.use_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property use_intended() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.use_intendedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'use_intended' in table 'NERIS_Printable_Incident_Report' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.use_intendedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property use_vacancy() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.use_vacancyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'use_vacancy' in table 'NERIS_Printable_Incident_Report' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.use_vacancyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property use_secondary() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.use_secondaryColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'use_secondary' in table 'NERIS_Printable_Incident_Report' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.use_secondaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property use_subtype_secondary() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.use_subtype_secondaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'use_subtype_secondary' in table 'NERIS_Printable_Incident_Report"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.use_subtype_secondaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property use_type_secondary() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.use_type_secondaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'use_type_secondary' in table 'NERIS_Printable_Incident_Report' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.use_type_secondaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property hazsit_disposition() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.hazsit_dispositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hazsit_disposition' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.hazsit_dispositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property hazsit_evacuated() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.hazsit_evacuatedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hazsit_evacuated' in table 'NERIS_Printable_Incident_Report' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.hazsit_evacuatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_dot_class() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.chemical_dot_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_dot_class' in table 'NERIS_Printable_Incident_Report' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.chemical_dot_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.chemical_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_name' in table 'NERIS_Printable_Incident_Report' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.chemical_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_release_occurred() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.chemical_release_occurredColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_release_occurred' in table 'NERIS_Printable_Incident_Re"& _ 
                            "port' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.chemical_release_occurredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_amount_est_units() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.chemical_amount_est_unitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_amount_est_units' in table 'NERIS_Printable_Incident_Re"& _ 
                            "port' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.chemical_amount_est_unitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_release_into() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.chemical_release_intoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_release_into' in table 'NERIS_Printable_Incident_Report"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.chemical_release_intoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_amount_est() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.chemical_amount_estColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_amount_est' in table 'NERIS_Printable_Incident_Report' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.chemical_amount_estColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_physical_state() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.chemical_physical_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_physical_state' in table 'NERIS_Printable_Incident_Report"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.chemical_physical_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property chemical_release_cause() As String
            Get
                Try 
                    Return CType(Me(Me.tableNERIS_Printable_Incident_Report.chemical_release_causeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chemical_release_cause' in table 'NERIS_Printable_Incident_Report"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.chemical_release_causeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Resuce_FF_Count() As Long
            Get
                Return CType(Me(Me.tableNERIS_Printable_Incident_Report.Resuce_FF_CountColumn),Long)
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.Resuce_FF_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rescue_NonFF_Count() As Long
            Get
                Return CType(Me(Me.tableNERIS_Printable_Incident_Report.Rescue_NonFF_CountColumn),Long)
            End Get
            Set
                Me(Me.tableNERIS_Printable_Incident_Report.Rescue_NonFF_CountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
