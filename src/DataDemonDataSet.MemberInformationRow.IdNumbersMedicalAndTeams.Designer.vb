Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MemberInformationRow
        Inherits Global.System.Data.DataRow
        
        Private tableMemberInformation As MemberInformationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rams() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.RamsColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rams' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.RamsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmergencyContact() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.EmergencyContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyContact' in table 'MemberInformation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.EmergencyContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EmergencyPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.EmergencyPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyPhone' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.EmergencyPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Relationship() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.RelationshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relationship' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.RelationshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.KeyNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyNumber' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.KeyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BadgeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.BadgeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BadgeNumber' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.BadgeNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DriversLicenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.DriversLicenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriversLicenceNumber' in table 'MemberInformation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.DriversLicenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DriversLicenceClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.DriversLicenceClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriversLicenceClass' in table 'MemberInformation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.DriversLicenceClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StateEMSIdNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.StateEMSIdNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateEMSIdNumber' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.StateEMSIdNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StateFireIDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.StateFireIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateFireIDNumber' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.StateFireIDNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NationalFireIdNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.NationalFireIdNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NationalFireIdNumber' in table 'MemberInformation' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.NationalFireIdNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FemaSidNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.FemaSidNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FemaSidNumber' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.FemaSidNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notification() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.NotificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notification' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.NotificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Carrier() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.CarrierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carrier' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.CarrierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PhotoPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.PhotoPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhotoPath' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.PhotoPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rank() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.RankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rank' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HazMatLevel() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.HazMatLevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HazMatLevel' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.HazMatLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Physician() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.PhysicianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physician' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.PhysicianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Medications() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.MedicationsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medications' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.MedicationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Allergies() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.AllergiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allergies' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.AllergiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MedicalHistory() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.MedicalHistoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalHistory' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.MedicalHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BloodType() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.BloodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodType' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.BloodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrganDonor() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.OrganDonorColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrganDonor' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.OrganDonorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BadgeColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.BadgeColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BadgeColor' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.BadgeColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PagingGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.PagingGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PagingGroup' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.PagingGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BlueLightApproved() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.BlueLightApprovedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BlueLightApproved' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.BlueLightApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CardNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.CardNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardNumber' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.CardNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Station() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.StationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Station' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.StationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PhysicalFrequency() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.PhysicalFrequencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalFrequency' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.PhysicalFrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FitTestFrequency() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.FitTestFrequencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FitTestFrequency' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.FitTestFrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UpdateUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.UpdateUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateUser' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.UpdateUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FireCoordinator() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.FireCoordinatorColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FireCoordinator' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.FireCoordinatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HazMatTeam() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.HazMatTeamColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HazMatTeam' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.HazMatTeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FireInvestigationTeam() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.FireInvestigationTeamColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FireInvestigationTeam' in table 'MemberInformation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.FireInvestigationTeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RopeTeam() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.RopeTeamColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RopeTeam' in table 'MemberInformation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.RopeTeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DisablePhysicalAlert() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.DisablePhysicalAlertColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisablePhysicalAlert' in table 'MemberInformation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.DisablePhysicalAlertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DisableMaskFitTestAlert() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableMemberInformation.DisableMaskFitTestAlertColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisableMaskFitTestAlert' in table 'MemberInformation' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberInformation.DisableMaskFitTestAlertColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
