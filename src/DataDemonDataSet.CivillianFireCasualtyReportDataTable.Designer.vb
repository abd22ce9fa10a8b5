Option Strict Off
Option Explicit On

Partial Public Class DataDemonDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CivillianFireCasualtyReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of CivillianFireCasualtyReportRow)
        
        Private columnCivillianFireCasualtyID As Global.System.Data.DataColumn
        
        Private columnCustomers_CustomerID As Global.System.Data.DataColumn
        
        Private columnIncidents_IncidentID As Global.System.Data.DataColumn
        
        Private columnIncidentNFIRS As Global.System.Data.DataColumn
        
        Private columnCasualtyNumber As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnMiddleInitial As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnSuffix As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnAge As Global.System.Data.DataColumn
        
        Private columnRace As Global.System.Data.DataColumn
        
        Private columnEthnicity As Global.System.Data.DataColumn
        
        Private columnAffiliation As Global.System.Data.DataColumn
        
        Private columnDateTime As Global.System.Data.DataColumn
        
        Private columnSeverity As Global.System.Data.DataColumn
        
        Private columnCauseOfInjury As Global.System.Data.DataColumn
        
        Private columnHumanFactors As Global.System.Data.DataColumn
        
        Private columnContributingFactors As Global.System.Data.DataColumn
        
        Private columnActivityWhenInjured As Global.System.Data.DataColumn
        
        Private columnLocationOfIncident As Global.System.Data.DataColumn
        
        Private columnGeneralLocation As Global.System.Data.DataColumn
        
        Private columnStoryOfIncident As Global.System.Data.DataColumn
        
        Private columnStoryOfInjury As Global.System.Data.DataColumn
        
        Private columnSpecificLocation As Global.System.Data.DataColumn
        
        Private columnPriApparentSymtom As Global.System.Data.DataColumn
        
        Private columnPriAreaOfBodyInjured As Global.System.Data.DataColumn
        
        Private columnDispatchDateNFIRS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LocationOfIncidentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationOfIncident
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GeneralLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneralLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StoryOfIncidentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoryOfIncident
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StoryOfInjuryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoryOfInjury
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SpecificLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecificLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PriApparentSymtomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriApparentSymtom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PriAreaOfBodyInjuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriAreaOfBodyInjured
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DispatchDateNFIRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispatchDateNFIRS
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As CivillianFireCasualtyReportRow
            Get
                Return CType(Me.Rows(index),CivillianFireCasualtyReportRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CivillianFireCasualtyReportRowChanging As CivillianFireCasualtyReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CivillianFireCasualtyReportRowChanged As CivillianFireCasualtyReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CivillianFireCasualtyReportRowDeleting As CivillianFireCasualtyReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CivillianFireCasualtyReportRowDeleted As CivillianFireCasualtyReportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCivillianFireCasualtyReportRow(ByVal row As CivillianFireCasualtyReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCivillianFireCasualtyReportRow( _
                    ByVal parentCustomersRowByfk_CivillianFireCasualty_Customers1 As CustomersRow,  _
                    ByVal parentIncidentsRowByfk_CivillianFireCasualty_Incidents1 As IncidentsRow,  _
                    ByVal IncidentNFIRS As Integer,  _
                    ByVal CasualtyNumber As Integer,  _
                    ByVal FirstName As String,  _
                    ByVal MiddleInitial As String,  _
                    ByVal LastName As String,  _
                    ByVal Suffix As String,  _
                    ByVal Gender As String,  _
                    ByVal Age As Integer,  _
                    ByVal Race As String,  _
                    ByVal Ethnicity As String,  _
                    ByVal Affiliation As String,  _
                    ByVal DateTime As Date,  _
                    ByVal Severity As String,  _
                    ByVal CauseOfInjury As String,  _
                    ByVal HumanFactors As String,  _
                    ByVal ContributingFactors As String,  _
                    ByVal ActivityWhenInjured As String,  _
                    ByVal LocationOfIncident As String,  _
                    ByVal GeneralLocation As String,  _
                    ByVal StoryOfIncident As Integer,  _
                    ByVal StoryOfInjury As Integer,  _
                    ByVal SpecificLocation As String,  _
                    ByVal PriApparentSymtom As String,  _
                    ByVal PriAreaOfBodyInjured As String,  _
                    ByVal DispatchDateNFIRS As Date) As CivillianFireCasualtyReportRow
            Dim rowCivillianFireCasualtyReportRow As CivillianFireCasualtyReportRow = CType(Me.NewRow,CivillianFireCasualtyReportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, IncidentNFIRS, CasualtyNumber, FirstName, MiddleInitial, LastName, Suffix, Gender, Age, Race, Ethnicity, Affiliation, DateTime, Severity, CauseOfInjury, HumanFactors, ContributingFactors, ActivityWhenInjured, LocationOfIncident, GeneralLocation, StoryOfIncident, StoryOfInjury, SpecificLocation, PriApparentSymtom, PriAreaOfBodyInjured, DispatchDateNFIRS}
            If (Not (parentCustomersRowByfk_CivillianFireCasualty_Customers1) Is Nothing) Then
                columnValuesArray(1) = parentCustomersRowByfk_CivillianFireCasualty_Customers1(0)
            End If
            If (Not (parentIncidentsRowByfk_CivillianFireCasualty_Incidents1) Is Nothing) Then
                columnValuesArray(2) = parentIncidentsRowByfk_CivillianFireCasualty_Incidents1(0)
            End If
            rowCivillianFireCasualtyReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCivillianFireCasualtyReportRow)
            Return rowCivillianFireCasualtyReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCivillianFireCasualtyID(ByVal CivillianFireCasualtyID As Integer) As CivillianFireCasualtyReportRow
            Return CType(Me.Rows.Find(New Object() {CivillianFireCasualtyID}),CivillianFireCasualtyReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CivillianFireCasualtyReportDataTable = CType(MyBase.Clone,CivillianFireCasualtyReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CivillianFireCasualtyReportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCivillianFireCasualtyID = MyBase.Columns("CivillianFireCasualtyID")
            Me.columnCustomers_CustomerID = MyBase.Columns("Customers_CustomerID")
            Me.columnIncidents_IncidentID = MyBase.Columns("Incidents_IncidentID")
            Me.columnIncidentNFIRS = MyBase.Columns("IncidentNFIRS")
            Me.columnCasualtyNumber = MyBase.Columns("CasualtyNumber")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleInitial = MyBase.Columns("MiddleInitial")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnSuffix = MyBase.Columns("Suffix")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnAge = MyBase.Columns("Age")
            Me.columnRace = MyBase.Columns("Race")
            Me.columnEthnicity = MyBase.Columns("Ethnicity")
            Me.columnAffiliation = MyBase.Columns("Affiliation")
            Me.columnDateTime = MyBase.Columns("DateTime")
            Me.columnSeverity = MyBase.Columns("Severity")
            Me.columnCauseOfInjury = MyBase.Columns("CauseOfInjury")
            Me.columnHumanFactors = MyBase.Columns("HumanFactors")
            Me.columnContributingFactors = MyBase.Columns("ContributingFactors")
            Me.columnActivityWhenInjured = MyBase.Columns("ActivityWhenInjured")
            Me.columnLocationOfIncident = MyBase.Columns("LocationOfIncident")
            Me.columnGeneralLocation = MyBase.Columns("GeneralLocation")
            Me.columnStoryOfIncident = MyBase.Columns("StoryOfIncident")
            Me.columnStoryOfInjury = MyBase.Columns("StoryOfInjury")
            Me.columnSpecificLocation = MyBase.Columns("SpecificLocation")
            Me.columnPriApparentSymtom = MyBase.Columns("PriApparentSymtom")
            Me.columnPriAreaOfBodyInjured = MyBase.Columns("PriAreaOfBodyInjured")
            Me.columnDispatchDateNFIRS = MyBase.Columns("DispatchDateNFIRS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCivillianFireCasualtyID = New Global.System.Data.DataColumn("CivillianFireCasualtyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCivillianFireCasualtyID)
            Me.columnCustomers_CustomerID = New Global.System.Data.DataColumn("Customers_CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_CustomerID)
            Me.columnIncidents_IncidentID = New Global.System.Data.DataColumn("Incidents_IncidentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidents_IncidentID)
            Me.columnIncidentNFIRS = New Global.System.Data.DataColumn("IncidentNFIRS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncidentNFIRS)
            Me.columnCasualtyNumber = New Global.System.Data.DataColumn("CasualtyNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCasualtyNumber)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleInitial = New Global.System.Data.DataColumn("MiddleInitial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleInitial)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnSuffix = New Global.System.Data.DataColumn("Suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuffix)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnAge = New Global.System.Data.DataColumn("Age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge)
            Me.columnRace = New Global.System.Data.DataColumn("Race", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRace)
            Me.columnEthnicity = New Global.System.Data.DataColumn("Ethnicity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEthnicity)
            Me.columnAffiliation = New Global.System.Data.DataColumn("Affiliation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAffiliation)
            Me.columnDateTime = New Global.System.Data.DataColumn("DateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime)
            Me.columnSeverity = New Global.System.Data.DataColumn("Severity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeverity)
            Me.columnCauseOfInjury = New Global.System.Data.DataColumn("CauseOfInjury", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCauseOfInjury)
            Me.columnHumanFactors = New Global.System.Data.DataColumn("HumanFactors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHumanFactors)
            Me.columnContributingFactors = New Global.System.Data.DataColumn("ContributingFactors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributingFactors)
            Me.columnActivityWhenInjured = New Global.System.Data.DataColumn("ActivityWhenInjured", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivityWhenInjured)
            Me.columnLocationOfIncident = New Global.System.Data.DataColumn("LocationOfIncident", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationOfIncident)
            Me.columnGeneralLocation = New Global.System.Data.DataColumn("GeneralLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneralLocation)
            Me.columnStoryOfIncident = New Global.System.Data.DataColumn("StoryOfIncident", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoryOfIncident)
            Me.columnStoryOfInjury = New Global.System.Data.DataColumn("StoryOfInjury", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoryOfInjury)
            Me.columnSpecificLocation = New Global.System.Data.DataColumn("SpecificLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecificLocation)
            Me.columnPriApparentSymtom = New Global.System.Data.DataColumn("PriApparentSymtom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriApparentSymtom)
            Me.columnPriAreaOfBodyInjured = New Global.System.Data.DataColumn("PriAreaOfBodyInjured", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriAreaOfBodyInjured)
            Me.columnDispatchDateNFIRS = New Global.System.Data.DataColumn("DispatchDateNFIRS", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispatchDateNFIRS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCivillianFireCasualtyID}, true))
            Me.columnCivillianFireCasualtyID.AutoIncrement = true
            Me.columnCivillianFireCasualtyID.AutoIncrementSeed = -1
            Me.columnCivillianFireCasualtyID.AutoIncrementStep = -1
            Me.columnCivillianFireCasualtyID.AllowDBNull = false
            Me.columnCivillianFireCasualtyID.Unique = true
            Me.columnCustomers_CustomerID.AllowDBNull = false
            Me.columnIncidents_IncidentID.AllowDBNull = false
            Me.columnFirstName.MaxLength = 255
            Me.columnMiddleInitial.MaxLength = 255
            Me.columnLastName.MaxLength = 255
            Me.columnSuffix.MaxLength = 255
            Me.columnGender.MaxLength = 255
            Me.columnRace.MaxLength = 255
            Me.columnEthnicity.MaxLength = 255
            Me.columnAffiliation.MaxLength = 255
            Me.columnSeverity.MaxLength = 255
            Me.columnCauseOfInjury.MaxLength = 255
            Me.columnHumanFactors.MaxLength = 255
            Me.columnContributingFactors.MaxLength = 255
            Me.columnActivityWhenInjured.MaxLength = 255
            Me.columnLocationOfIncident.MaxLength = 255
            Me.columnGeneralLocation.MaxLength = 255
            Me.columnSpecificLocation.MaxLength = 255
            Me.columnPriApparentSymtom.MaxLength = 255
            Me.columnPriAreaOfBodyInjured.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCivillianFireCasualtyReportRow() As CivillianFireCasualtyReportRow
            Return CType(Me.NewRow,CivillianFireCasualtyReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CivillianFireCasualtyReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CivillianFireCasualtyReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CivillianFireCasualtyReportRowChangedEvent) Is Nothing) Then
                RaiseEvent CivillianFireCasualtyReportRowChanged(Me, New CivillianFireCasualtyReportRowChangeEvent(CType(e.Row,CivillianFireCasualtyReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CivillianFireCasualtyReportRowChangingEvent) Is Nothing) Then
                RaiseEvent CivillianFireCasualtyReportRowChanging(Me, New CivillianFireCasualtyReportRowChangeEvent(CType(e.Row,CivillianFireCasualtyReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CivillianFireCasualtyReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent CivillianFireCasualtyReportRowDeleted(Me, New CivillianFireCasualtyReportRowChangeEvent(CType(e.Row,CivillianFireCasualtyReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CivillianFireCasualtyReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent CivillianFireCasualtyReportRowDeleting(Me, New CivillianFireCasualtyReportRowChangeEvent(CType(e.Row,CivillianFireCasualtyReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveCivillianFireCasualtyReportRow(ByVal row As CivillianFireCasualtyReportRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
