Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IncidentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableIncidents As IncidentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MyState() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MyStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MyState' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MyStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncidentDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.IncidentDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncidentDescription' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.IncidentDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LocalIncidentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.LocalIncidentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalIncidentNumber' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.LocalIncidentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IncidentTypeNFIRS() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.IncidentTypeNFIRSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncidentTypeNFIRS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.IncidentTypeNFIRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LOSAPCallType() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.LOSAPCallTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOSAPCallType' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.LOSAPCallTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LocNumberPost() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.LocNumberPostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocNumberPost' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.LocNumberPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LocStreetName() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.LocStreetNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocStreetName' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.LocStreetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LocStreetType() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.LocStreetTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocStreetType' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.LocStreetTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DispatchDateNFIRS() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.DispatchDateNFIRSColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispatchDateNFIRS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.DispatchDateNFIRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DispatchTimeNFIRS() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.DispatchTimeNFIRSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispatchTimeNFIRS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.DispatchTimeNFIRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EnrouteDateNFIRS() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.EnrouteDateNFIRSColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnrouteDateNFIRS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.EnrouteDateNFIRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EnrouteTimeNFIRS() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.EnrouteTimeNFIRSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnrouteTimeNFIRS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.EnrouteTimeNFIRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OnSceneDateNFIRS() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OnSceneDateNFIRSColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSceneDateNFIRS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OnSceneDateNFIRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OnSceneTimeNFIRS() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OnSceneTimeNFIRSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnSceneTimeNFIRS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OnSceneTimeNFIRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloseDateNFIRS() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.CloseDateNFIRSColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseDateNFIRS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.CloseDateNFIRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloseTimeNFIRS() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.CloseTimeNFIRSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseTimeNFIRS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.CloseTimeNFIRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.ZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LocCrossStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.LocCrossStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocCrossStreet' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.LocCrossStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Direction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.DirectionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direction' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.DirectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LocPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.LocPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocPrefix' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.LocPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LocSuffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.LocSuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocSuffix' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.LocSuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Appartment() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.AppartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Appartment' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.AppartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrimaryActionTaken() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.PrimaryActionTakenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrimaryActionTaken' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.PrimaryActionTakenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdditionalActionTaken1() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.AdditionalActionTaken1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalActionTaken1' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.AdditionalActionTaken1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApparatusSupression() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.ApparatusSupressionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparatusSupression' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.ApparatusSupressionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApparatusEMS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.ApparatusEMSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparatusEMS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.ApparatusEMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ApparatusOther() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.ApparatusOtherColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApparatusOther' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.ApparatusOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PersonelSupression() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.PersonelSupressionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonelSupression' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.PersonelSupressionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PersonelEMS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.PersonelEMSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonelEMS' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.PersonelEMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PersonelOther() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.PersonelOtherColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonelOther' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.PersonelOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MutualAidType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.MutualAidTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MutualAidType' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.MutualAidTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ThierFDIDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.ThierFDIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThierFDIDNumber' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.ThierFDIDNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ThierIncidentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.ThierIncidentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThierIncidentNumber' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.ThierIncidentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OfficerInCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tableIncidents.OfficerInChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OfficerInCharge' in table 'Incidents' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIncidents.OfficerInChargeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
