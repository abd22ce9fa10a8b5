Option Strict Off
Option Explicit On

Namespace DataDemonDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class NERIS_TypeListTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "NERIS_TypeList"
            tableMapping.ColumnMappings.Add("active", "active")
            tableMapping.ColumnMappings.Add("value", "value")
            tableMapping.ColumnMappings.Add("description", "description")
            tableMapping.ColumnMappings.Add("type", "type")
            tableMapping.ColumnMappings.Add("guid", "guid")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `NERIS_TypeList` WHERE ((`guid` = @p1) AND ((@p2 = 1 AND `active` IS"& _ 
                " NULL) OR (`active` = @p3)) AND ((@p4 = 1 AND `value` IS NULL) OR (`value` = @p5"& _ 
                ")) AND ((@p6 = 1 AND `description` IS NULL) OR (`description` = @p7)) AND ((@p8 "& _ 
                "= 1 AND `type` IS NULL) OR (`type` = @p9)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim mySqlParameter As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p1"
            mySqlParameter.DbType = Global.System.Data.DbType.Int32
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "guid"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p2"
            mySqlParameter.DbType = Global.System.Data.DbType.Int32
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "active"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            mySqlParameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p3"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "active"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p4"
            mySqlParameter.DbType = Global.System.Data.DbType.Int32
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "value"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            mySqlParameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p5"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "value"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p6"
            mySqlParameter.DbType = Global.System.Data.DbType.Int32
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "description"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            mySqlParameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p7"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "description"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p8"
            mySqlParameter.DbType = Global.System.Data.DbType.Int32
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "type"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            mySqlParameter.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p9"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "type"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(mySqlParameter)
            Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `NERIS_TypeList` (`active`, `value`, `description`, `type`) VALUES ("& _ 
                "@p1, @p2, @p3, @p4)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p1"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "active"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p2"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "value"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p3"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "description"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p4"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "type"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.InsertCommand.Parameters.Add(mySqlParameter)
            Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `NERIS_TypeList` SET `active` = @p1, `value` = @p2, `description` = @p3, "& _ 
                "`type` = @p4 WHERE ((`guid` = @p5) AND ((@p6 = 1 AND `active` IS NULL) OR (`acti"& _ 
                "ve` = @p7)) AND ((@p8 = 1 AND `value` IS NULL) OR (`value` = @p9)) AND ((@p10 = 1"& _ 
                " AND `description` IS NULL) OR (`description` = @p11)) AND ((@p12 = 1 AND `type`"& _ 
                " IS NULL) OR (`type` = @p13)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p1"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "active"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p2"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "value"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p3"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "description"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p4"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "type"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p5"
            mySqlParameter.DbType = Global.System.Data.DbType.Int32
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "guid"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p6"
            mySqlParameter.DbType = Global.System.Data.DbType.Int32
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "active"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            mySqlParameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p7"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "active"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p8"
            mySqlParameter.DbType = Global.System.Data.DbType.Int32
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "value"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            mySqlParameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p9"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "value"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p10"
            mySqlParameter.DbType = Global.System.Data.DbType.Int32
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "description"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            mySqlParameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p11"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "description"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p12"
            mySqlParameter.DbType = Global.System.Data.DbType.Int32
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "type"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            mySqlParameter.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
            mySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@p13"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "type"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(mySqlParameter)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.Data_Demon.My.MySettings.Default.DataDemonConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        guid, active, `value`, description, type"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            NERIS"& _ 
                "_TypeList"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (active = 'TRUE') AND (type ="& _ 
                " @type)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim mySqlParameter As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            mySqlParameter.ParameterName = "@type"
            mySqlParameter.DbType = Global.System.Data.DbType.[String]
            mySqlParameter.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            mySqlParameter.Size = 45
            mySqlParameter.IsNullable = true
            mySqlParameter.SourceColumn = "type"
            mySqlParameter.SourceVersion = Global.System.Data.DataRowVersion.Current
            Me._commandCollection(0).Parameters.Add(mySqlParameter)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataDemonDataSet.NERIS_TypeListDataTable, ByVal type As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(type,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal type As String) As DataDemonDataSet.NERIS_TypeListDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (type Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(type,String)
            End If
            Dim dataTable As DataDemonDataSet.NERIS_TypeListDataTable = New DataDemonDataSet.NERIS_TypeListDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataDemonDataSet.NERIS_TypeListDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataDemonDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "NERIS_TypeList")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
