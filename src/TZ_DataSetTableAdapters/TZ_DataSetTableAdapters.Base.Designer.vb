Option Strict Off
Option Explicit On

Namespace TZ_DataSetTableAdapters
    
    '<summary>
    'Represents the connection and commands used to retrieve and save data.
    '</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class timezonesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Global.Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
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
                        CType(Me.CommandCollection(i),Global.Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.Mono.Data.Sqlite.SqliteTransaction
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
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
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
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "timezones"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("tzname", "tzname")
            tableMapping.ColumnMappings.Add("tzsun1", "tzsun1")
            tableMapping.ColumnMappings.Add("tzsun2", "tzsun2")
            tableMapping.ColumnMappings.Add("tzweek1", "tzweek1")
            tableMapping.ColumnMappings.Add("tzweek2", "tzweek2")
            tableMapping.ColumnMappings.Add("tzsat1", "tzsat1")
            tableMapping.ColumnMappings.Add("tzsat2", "tzsat2")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `timezones` WHERE ((`id` = ?) AND ((? = 1 AND `tzname` IS NULL) OR ("& _ 
                "`tzname` = ?)) AND ((? = 1 AND `tzsun1` IS NULL) OR (`tzsun1` = ?)) AND ((? = 1 "& _ 
                "AND `tzsun2` IS NULL) OR (`tzsun2` = ?)) AND ((? = 1 AND `tzweek1` IS NULL) OR ("& _ 
                "`tzweek1` = ?)) AND ((? = 1 AND `tzweek2` IS NULL) OR (`tzweek2` = ?)) AND ((? ="& _ 
                " 1 AND `tzsat1` IS NULL) OR (`tzsat1` = ?)) AND ((? = 1 AND `tzsat2` IS NULL) OR"& _ 
                " (`tzsat2` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "id", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzname", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsun1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsun2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzweek1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzweek2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsat1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsat2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `timezones` (`tzname`, `tzsun1`, `tzsun2`, `tzweek1`, `tzweek2`, `tz"& _ 
                "sat1`, `tzsat2`) VALUES (?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzname", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `timezones` SET `tzname` = ?, `tzsun1` = ?, `tzsun2` = ?, `tzweek1` = ?, "& _ 
                "`tzweek2` = ?, `tzsat1` = ?, `tzsat2` = ? WHERE ((`id` = ?) AND ((? = 1 AND `tzn"& _ 
                "ame` IS NULL) OR (`tzname` = ?)) AND ((? = 1 AND `tzsun1` IS NULL) OR (`tzsun1` "& _ 
                "= ?)) AND ((? = 1 AND `tzsun2` IS NULL) OR (`tzsun2` = ?)) AND ((? = 1 AND `tzwe"& _ 
                "ek1` IS NULL) OR (`tzweek1` = ?)) AND ((? = 1 AND `tzweek2` IS NULL) OR (`tzweek"& _ 
                "2` = ?)) AND ((? = 1 AND `tzsat1` IS NULL) OR (`tzsat1` = ?)) AND ((? = 1 AND `t"& _ 
                "zsat2` IS NULL) OR (`tzsat2` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzname", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "id", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzname", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsun1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsun2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzweek1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzweek2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsat1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsat2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat2", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.TZdbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `id`, `tzname`, `tzsun1`, `tzsun2`, `tzweek1`, `tzweek2`, `tzsat1`, `tzsa"& _ 
                "t2` FROM `timezones`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TZ_DataSet.timezonesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TZ_DataSet.timezonesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '<summary>
    'Represents the connection and commands used to retrieve and save data.
    '</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class HolidaysTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Global.Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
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
                        CType(Me.CommandCollection(i),Global.Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.Mono.Data.Sqlite.SqliteTransaction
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
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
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
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Holidays"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("h1", "h1")
            tableMapping.ColumnMappings.Add("1/", "1/")
            tableMapping.ColumnMappings.Add("h2", "h2")
            tableMapping.ColumnMappings.Add("2/", "2/")
            tableMapping.ColumnMappings.Add("h3", "h3")
            tableMapping.ColumnMappings.Add("3/", "3/")
            tableMapping.ColumnMappings.Add("h4", "h4")
            tableMapping.ColumnMappings.Add("4/", "4/")
            tableMapping.ColumnMappings.Add("h5", "h5")
            tableMapping.ColumnMappings.Add("5/", "5/")
            tableMapping.ColumnMappings.Add("h6", "h6")
            tableMapping.ColumnMappings.Add("6/", "6/")
            tableMapping.ColumnMappings.Add("h7", "h7")
            tableMapping.ColumnMappings.Add("7/", "7/")
            tableMapping.ColumnMappings.Add("h8", "h8")
            tableMapping.ColumnMappings.Add("8/", "8/")
            tableMapping.ColumnMappings.Add("h9", "h9")
            tableMapping.ColumnMappings.Add("9/", "9/")
            tableMapping.ColumnMappings.Add("h10", "h10")
            tableMapping.ColumnMappings.Add("10/", "10/")
            tableMapping.ColumnMappings.Add("h11", "h11")
            tableMapping.ColumnMappings.Add("11/", "11/")
            tableMapping.ColumnMappings.Add("h12", "h12")
            tableMapping.ColumnMappings.Add("12/", "12/")
            tableMapping.ColumnMappings.Add("h13", "h13")
            tableMapping.ColumnMappings.Add("13/", "13/")
            tableMapping.ColumnMappings.Add("h14", "h14")
            tableMapping.ColumnMappings.Add("14/", "14/")
            tableMapping.ColumnMappings.Add("h15", "h15")
            tableMapping.ColumnMappings.Add("15/", "15/")
            tableMapping.ColumnMappings.Add("h16", "h16")
            tableMapping.ColumnMappings.Add("16/", "16/")
            tableMapping.ColumnMappings.Add("h17", "h17")
            tableMapping.ColumnMappings.Add("17/", "17/")
            tableMapping.ColumnMappings.Add("h18", "h18")
            tableMapping.ColumnMappings.Add("18/", "18/")
            tableMapping.ColumnMappings.Add("h19", "h19")
            tableMapping.ColumnMappings.Add("19/", "19/")
            tableMapping.ColumnMappings.Add("h20", "h20")
            tableMapping.ColumnMappings.Add("20/", "20/")
            tableMapping.ColumnMappings.Add("h21", "h21")
            tableMapping.ColumnMappings.Add("21/", "21/")
            tableMapping.ColumnMappings.Add("h22", "h22")
            tableMapping.ColumnMappings.Add("22/", "22/")
            tableMapping.ColumnMappings.Add("h23", "h23")
            tableMapping.ColumnMappings.Add("23/", "23/")
            tableMapping.ColumnMappings.Add("h24", "h24")
            tableMapping.ColumnMappings.Add("24/", "24/")
            tableMapping.ColumnMappings.Add("h25", "h25")
            tableMapping.ColumnMappings.Add("25/", "25/")
            tableMapping.ColumnMappings.Add("h26", "h26")
            tableMapping.ColumnMappings.Add("26/", "26/")
            tableMapping.ColumnMappings.Add("h27", "h27")
            tableMapping.ColumnMappings.Add("27/", "27/")
            tableMapping.ColumnMappings.Add("h28", "h28")
            tableMapping.ColumnMappings.Add("28/", "28/")
            tableMapping.ColumnMappings.Add("h29", "h29")
            tableMapping.ColumnMappings.Add("29/", "29/")
            tableMapping.ColumnMappings.Add("h30", "h30")
            tableMapping.ColumnMappings.Add("30/", "30/")
            tableMapping.ColumnMappings.Add("Alow_access", "Alow_access")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Holidays` WHERE ((`ID` = ?) AND ((? = 1 AND `h1` IS NULL) OR (`h1` "& _ 
                "= ?)) AND ((? = 1 AND `1/` IS NULL) OR (`1/` = ?)) AND ((? = 1 AND `h2` IS NULL)"& _ 
                " OR (`h2` = ?)) AND ((? = 1 AND `2/` IS NULL) OR (`2/` = ?)) AND ((? = 1 AND `h3"& _ 
                "` IS NULL) OR (`h3` = ?)) AND ((? = 1 AND `3/` IS NULL) OR (`3/` = ?)) AND ((? ="& _ 
                " 1 AND `h4` IS NULL) OR (`h4` = ?)) AND ((? = 1 AND `4/` IS NULL) OR (`4/` = ?))"& _ 
                " AND ((? = 1 AND `h5` IS NULL) OR (`h5` = ?)) AND ((? = 1 AND `5/` IS NULL) OR ("& _ 
                "`5/` = ?)) AND ((? = 1 AND `h6` IS NULL) OR (`h6` = ?)) AND ((? = 1 AND `6/` IS "& _ 
                "NULL) OR (`6/` = ?)) AND ((? = 1 AND `h7` IS NULL) OR (`h7` = ?)) AND ((? = 1 AN"& _ 
                "D `7/` IS NULL) OR (`7/` = ?)) AND ((? = 1 AND `h8` IS NULL) OR (`h8` = ?)) AND "& _ 
                "((? = 1 AND `8/` IS NULL) OR (`8/` = ?)) AND ((? = 1 AND `h9` IS NULL) OR (`h9` "& _ 
                "= ?)) AND ((? = 1 AND `9/` IS NULL) OR (`9/` = ?)) AND ((? = 1 AND `h10` IS NULL"& _ 
                ") OR (`h10` = ?)) AND ((? = 1 AND `10/` IS NULL) OR (`10/` = ?)) AND ((? = 1 AND"& _ 
                " `h11` IS NULL) OR (`h11` = ?)) AND ((? = 1 AND `11/` IS NULL) OR (`11/` = ?)) A"& _ 
                "ND ((? = 1 AND `h12` IS NULL) OR (`h12` = ?)) AND ((? = 1 AND `12/` IS NULL) OR "& _ 
                "(`12/` = ?)) AND ((? = 1 AND `h13` IS NULL) OR (`h13` = ?)) AND ((? = 1 AND `13/"& _ 
                "` IS NULL) OR (`13/` = ?)) AND ((? = 1 AND `h14` IS NULL) OR (`h14` = ?)) AND (("& _ 
                "? = 1 AND `14/` IS NULL) OR (`14/` = ?)) AND ((? = 1 AND `h15` IS NULL) OR (`h15"& _ 
                "` = ?)) AND ((? = 1 AND `15/` IS NULL) OR (`15/` = ?)) AND ((? = 1 AND `h16` IS "& _ 
                "NULL) OR (`h16` = ?)) AND ((? = 1 AND `16/` IS NULL) OR (`16/` = ?)) AND ((? = 1"& _ 
                " AND `h17` IS NULL) OR (`h17` = ?)) AND ((? = 1 AND `17/` IS NULL) OR (`17/` = ?"& _ 
                ")) AND ((? = 1 AND `h18` IS NULL) OR (`h18` = ?)) AND ((? = 1 AND `18/` IS NULL)"& _ 
                " OR (`18/` = ?)) AND ((? = 1 AND `h19` IS NULL) OR (`h19` = ?)) AND ((? = 1 AND "& _ 
                "`19/` IS NULL) OR (`19/` = ?)) AND ((? = 1 AND `h20` IS NULL) OR (`h20` = ?)) AN"& _ 
                "D ((? = 1 AND `20/` IS NULL) OR (`20/` = ?)) AND ((? = 1 AND `h21` IS NULL) OR ("& _ 
                "`h21` = ?)) AND ((? = 1 AND `21/` IS NULL) OR (`21/` = ?)) AND ((? = 1 AND `h22`"& _ 
                " IS NULL) OR (`h22` = ?)) AND ((? = 1 AND `22/` IS NULL) OR (`22/` = ?)) AND ((?"& _ 
                " = 1 AND `h23` IS NULL) OR (`h23` = ?)) AND ((? = 1 AND `23/` IS NULL) OR (`23/`"& _ 
                " = ?)) AND ((? = 1 AND `h24` IS NULL) OR (`h24` = ?)) AND ((? = 1 AND `24/` IS N"& _ 
                "ULL) OR (`24/` = ?)) AND ((? = 1 AND `h25` IS NULL) OR (`h25` = ?)) AND ((? = 1 "& _ 
                "AND `25/` IS NULL) OR (`25/` = ?)) AND ((? = 1 AND `h26` IS NULL) OR (`h26` = ?)"& _ 
                ") AND ((? = 1 AND `26/` IS NULL) OR (`26/` = ?)) AND ((? = 1 AND `h27` IS NULL) "& _ 
                "OR (`h27` = ?)) AND ((? = 1 AND `27/` IS NULL) OR (`27/` = ?)) AND ((? = 1 AND `"& _ 
                "h28` IS NULL) OR (`h28` = ?)) AND ((? = 1 AND `28/` IS NULL) OR (`28/` = ?)) AND"& _ 
                " ((? = 1 AND `h29` IS NULL) OR (`h29` = ?)) AND ((? = 1 AND `29/` IS NULL) OR (`"& _ 
                "29/` = ?)) AND ((? = 1 AND `h30` IS NULL) OR (`h30` = ?)) AND ((? = 1 AND `30/` "& _ 
                "IS NULL) OR (`30/` = ?)) AND ((? = 1 AND `Alow_access` IS NULL) OR (`Alow_access"& _ 
                "` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "1/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "1/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "2/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "2/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "3/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "3/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "4/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "4/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "5/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "5/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "6/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "6/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h7", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h7", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "7/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "7/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h8", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h8", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "8/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "8/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h9", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h9", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "9/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "9/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h10", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h10", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "10/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "10/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h11", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h11", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "11/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "11/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h12", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h12", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "12/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "12/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h13", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h13", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "13/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "13/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h14", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h14", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "14/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "14/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h15", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h15", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "15/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "15/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h16", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h16", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "16/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "16/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h17", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h17", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "17/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "17/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h18", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h18", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "18/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "18/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h19", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h19", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "19/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "19/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h20", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h20", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "20/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "20/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h21", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h21", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "21/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "21/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h22", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h22", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "22/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "22/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h23", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h23", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "23/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "23/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h24", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h24", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "24/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "24/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h25", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h25", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "25/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "25/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h26", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h26", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "26/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "26/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h27", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h27", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "27/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "27/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h28", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h28", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "28/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "28/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h29", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h29", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "29/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "29/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h30", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h30", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "30/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "30/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Alow_access", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Alow_access", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Holidays` (`h1`, `1/`, `h2`, `2/`, `h3`, `3/`, `h4`, `4/`, `h5`, `5"& _ 
                "/`, `h6`, `6/`, `h7`, `7/`, `h8`, `8/`, `h9`, `9/`, `h10`, `10/`, `11/`, `12/`, "& _ 
                "`13/`, `14/`, `15/`, `16/`, `17/`, `18/`, `19/`, `20/`, `21/`, `22/`, `23/`, `24"& _ 
                "/`, `25/`, `26/`, `27/`, `28/`, `29/`, `30/`, `h11`, `h12`, `h13`, `h14`, `h15`,"& _ 
                " `h16`, `h17`, `h18`, `h19`, `h20`, `h21`, `h22`, `h23`, `h24`, `h25`, `h26`, `h"& _ 
                "27`, `h28`, `h29`, `h30`, `Alow_access`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "1/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "2/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "3/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "4/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "5/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "6/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "7/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "8/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h9", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "9/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "10/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "11/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "12/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "13/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "14/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "15/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "16/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "17/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "18/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "19/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "20/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "21/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "22/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "23/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "24/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "25/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "26/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "27/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "28/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "29/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "30/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h11", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h12", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h13", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h14", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h15", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h16", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h17", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h18", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h19", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h20", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h21", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h22", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h23", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h24", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h25", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h26", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h27", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h28", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h29", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h30", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Alow_access", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Holidays` SET `h1` = ?, `1/` = ?, `h2` = ?, `2/` = ?, `h3` = ?, `3/` = ?"& _ 
                ", `h4` = ?, `4/` = ?, `h5` = ?, `5/` = ?, `h6` = ?, `6/` = ?, `h7` = ?, `7/` = ?"& _ 
                ", `h8` = ?, `8/` = ?, `h9` = ?, `9/` = ?, `h10` = ?, `10/` = ?, `h11` = ?, `11/`"& _ 
                " = ?, `h12` = ?, `12/` = ?, `h13` = ?, `13/` = ?, `h14` = ?, `14/` = ?, `h15` = "& _ 
                "?, `15/` = ?, `h16` = ?, `16/` = ?, `h17` = ?, `17/` = ?, `h18` = ?, `18/` = ?, "& _ 
                "`h19` = ?, `19/` = ?, `h20` = ?, `20/` = ?, `h21` = ?, `21/` = ?, `h22` = ?, `22"& _ 
                "/` = ?, `h23` = ?, `23/` = ?, `h24` = ?, `24/` = ?, `h25` = ?, `25/` = ?, `h26` "& _ 
                "= ?, `26/` = ?, `h27` = ?, `27/` = ?, `h28` = ?, `28/` = ?, `h29` = ?, `29/` = ?"& _ 
                ", `h30` = ?, `30/` = ?, `Alow_access` = ? WHERE ((`ID` = ?) AND ((? = 1 AND `h1`"& _ 
                " IS NULL) OR (`h1` = ?)) AND ((? = 1 AND `1/` IS NULL) OR (`1/` = ?)) AND ((? = "& _ 
                "1 AND `h2` IS NULL) OR (`h2` = ?)) AND ((? = 1 AND `2/` IS NULL) OR (`2/` = ?)) "& _ 
                "AND ((? = 1 AND `h3` IS NULL) OR (`h3` = ?)) AND ((? = 1 AND `3/` IS NULL) OR (`"& _ 
                "3/` = ?)) AND ((? = 1 AND `h4` IS NULL) OR (`h4` = ?)) AND ((? = 1 AND `4/` IS N"& _ 
                "ULL) OR (`4/` = ?)) AND ((? = 1 AND `h5` IS NULL) OR (`h5` = ?)) AND ((? = 1 AND"& _ 
                " `5/` IS NULL) OR (`5/` = ?)) AND ((? = 1 AND `h6` IS NULL) OR (`h6` = ?)) AND ("& _ 
                "(? = 1 AND `6/` IS NULL) OR (`6/` = ?)) AND ((? = 1 AND `h7` IS NULL) OR (`h7` ="& _ 
                " ?)) AND ((? = 1 AND `7/` IS NULL) OR (`7/` = ?)) AND ((? = 1 AND `h8` IS NULL) "& _ 
                "OR (`h8` = ?)) AND ((? = 1 AND `8/` IS NULL) OR (`8/` = ?)) AND ((? = 1 AND `h9`"& _ 
                " IS NULL) OR (`h9` = ?)) AND ((? = 1 AND `9/` IS NULL) OR (`9/` = ?)) AND ((? = "& _ 
                "1 AND `h10` IS NULL) OR (`h10` = ?)) AND ((? = 1 AND `10/` IS NULL) OR (`10/` = "& _ 
                "?)) AND ((? = 1 AND `h11` IS NULL) OR (`h11` = ?)) AND ((? = 1 AND `11/` IS NULL"& _ 
                ") OR (`11/` = ?)) AND ((? = 1 AND `h12` IS NULL) OR (`h12` = ?)) AND ((? = 1 AND"& _ 
                " `12/` IS NULL) OR (`12/` = ?)) AND ((? = 1 AND `h13` IS NULL) OR (`h13` = ?)) A"& _ 
                "ND ((? = 1 AND `13/` IS NULL) OR (`13/` = ?)) AND ((? = 1 AND `h14` IS NULL) OR "& _ 
                "(`h14` = ?)) AND ((? = 1 AND `14/` IS NULL) OR (`14/` = ?)) AND ((? = 1 AND `h15"& _ 
                "` IS NULL) OR (`h15` = ?)) AND ((? = 1 AND `15/` IS NULL) OR (`15/` = ?)) AND (("& _ 
                "? = 1 AND `h16` IS NULL) OR (`h16` = ?)) AND ((? = 1 AND `16/` IS NULL) OR (`16/"& _ 
                "` = ?)) AND ((? = 1 AND `h17` IS NULL) OR (`h17` = ?)) AND ((? = 1 AND `17/` IS "& _ 
                "NULL) OR (`17/` = ?)) AND ((? = 1 AND `h18` IS NULL) OR (`h18` = ?)) AND ((? = 1"& _ 
                " AND `18/` IS NULL) OR (`18/` = ?)) AND ((? = 1 AND `h19` IS NULL) OR (`h19` = ?"& _ 
                ")) AND ((? = 1 AND `19/` IS NULL) OR (`19/` = ?)) AND ((? = 1 AND `h20` IS NULL)"& _ 
                " OR (`h20` = ?)) AND ((? = 1 AND `20/` IS NULL) OR (`20/` = ?)) AND ((? = 1 AND "& _ 
                "`h21` IS NULL) OR (`h21` = ?)) AND ((? = 1 AND `21/` IS NULL) OR (`21/` = ?)) AN"& _ 
                "D ((? = 1 AND `h22` IS NULL) OR (`h22` = ?)) AND ((? = 1 AND `22/` IS NULL) OR ("& _ 
                "`22/` = ?)) AND ((? = 1 AND `h23` IS NULL) OR (`h23` = ?)) AND ((? = 1 AND `23/`"& _ 
                " IS NULL) OR (`23/` = ?)) AND ((? = 1 AND `h24` IS NULL) OR (`h24` = ?)) AND ((?"& _ 
                " = 1 AND `24/` IS NULL) OR (`24/` = ?)) AND ((? = 1 AND `h25` IS NULL) OR (`h25`"& _ 
                " = ?)) AND ((? = 1 AND `25/` IS NULL) OR (`25/` = ?)) AND ((? = 1 AND `h26` IS N"& _ 
                "ULL) OR (`h26` = ?)) AND ((? = 1 AND `26/` IS NULL) OR (`26/` = ?)) AND ((? = 1 "& _ 
                "AND `h27` IS NULL) OR (`h27` = ?)) AND ((? = 1 AND `27/` IS NULL) OR (`27/` = ?)"& _ 
                ") AND ((? = 1 AND `h28` IS NULL) OR (`h28` = ?)) AND ((? = 1 AND `28/` IS NULL) "& _ 
                "OR (`28/` = ?)) AND ((? = 1 AND `h29` IS NULL) OR (`h29` = ?)) AND ((? = 1 AND `"& _ 
                "29/` IS NULL) OR (`29/` = ?)) AND ((? = 1 AND `h30` IS NULL) OR (`h30` = ?)) AND"& _ 
                " ((? = 1 AND `30/` IS NULL) OR (`30/` = ?)) AND ((? = 1 AND `Alow_access` IS NUL"& _ 
                "L) OR (`Alow_access` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "1/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "2/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "3/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "4/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "5/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "6/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "7/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "8/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h9", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "9/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "10/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h11", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "11/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h12", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "12/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h13", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "13/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h14", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "14/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h15", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "15/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h16", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "16/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h17", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "17/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h18", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "18/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h19", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "19/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h20", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "20/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h21", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "21/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h22", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "22/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h23", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "23/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h24", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "24/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h25", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "25/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h26", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "26/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h27", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "27/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h28", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "28/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h29", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "29/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h30", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "30/", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Alow_access", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "1/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "1/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "2/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "2/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "3/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "3/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "4/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "4/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "5/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "5/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "6/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "6/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h7", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h7", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "7/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "7/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h8", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h8", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "8/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "8/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h9", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h9", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "9/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "9/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h10", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h10", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "10/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "10/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h11", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h11", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "11/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "11/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h12", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h12", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "12/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "12/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h13", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h13", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "13/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "13/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h14", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h14", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "14/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "14/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h15", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h15", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "15/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "15/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h16", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h16", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "16/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "16/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h17", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h17", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "17/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "17/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h18", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h18", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "18/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "18/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h19", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h19", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "19/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "19/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h20", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h20", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "20/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "20/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h21", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h21", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "21/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "21/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h22", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h22", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "22/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "22/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h23", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h23", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "23/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "23/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h24", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h24", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "24/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "24/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h25", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h25", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "25/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "25/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h26", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h26", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "26/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "26/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h27", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h27", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "27/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "27/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h28", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h28", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "28/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "28/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h29", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h29", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "29/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "29/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "h30", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "h30", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "30/", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "30/", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Alow_access", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Alow_access", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.TZdbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ID`, `h1`, `1/`, `h2`, `2/`, `h3`, `3/`, `h4`, `4/`, `h5`, `5/`, `h6`, `"& _ 
                "6/`, `h7`, `7/`, `h8`, `8/`, `h9`, `9/`, `h10`, `10/`, `h11`, `11/`, `h12`, `12/"& _ 
                "`, `h13`, `13/`, `h14`, `14/`, `h15`, `15/`, `h16`, `16/`, `h17`, `17/`, `h18`, "& _ 
                "`18/`, `h19`, `19/`, `h20`, `20/`, `h21`, `21/`, `h22`, `22/`, `h23`, `23/`, `h2"& _ 
                "4`, `24/`, `h25`, `25/`, `h26`, `26/`, `h27`, `27/`, `h28`, `28/`, `h29`, `29/`,"& _ 
                " `h30`, `30/`, `Alow_access` FROM `Holidays`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TZ_DataSet.HolidaysDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TZ_DataSet.HolidaysDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '<summary>
    'Represents the connection and commands used to retrieve and save data.
    '</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class delay_updatesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Global.Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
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
                        CType(Me.CommandCollection(i),Global.Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.Mono.Data.Sqlite.SqliteTransaction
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
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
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
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "delay_updates"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("tzname", "tzname")
            tableMapping.ColumnMappings.Add("tzsun1", "tzsun1")
            tableMapping.ColumnMappings.Add("tzsun2", "tzsun2")
            tableMapping.ColumnMappings.Add("tzweek1", "tzweek1")
            tableMapping.ColumnMappings.Add("tzweek2", "tzweek2")
            tableMapping.ColumnMappings.Add("tzsat1", "tzsat1")
            tableMapping.ColumnMappings.Add("tzsat2", "tzsat2")
            tableMapping.ColumnMappings.Add("d_u_enabled", "d_u_enabled")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `delay_updates` WHERE ((`id` = ?) AND ((? = 1 AND `tzname` IS NULL) "& _ 
                "OR (`tzname` = ?)) AND ((? = 1 AND `tzsun1` IS NULL) OR (`tzsun1` = ?)) AND ((? "& _ 
                "= 1 AND `tzsun2` IS NULL) OR (`tzsun2` = ?)) AND ((? = 1 AND `tzweek1` IS NULL) "& _ 
                "OR (`tzweek1` = ?)) AND ((? = 1 AND `tzweek2` IS NULL) OR (`tzweek2` = ?)) AND ("& _ 
                "(? = 1 AND `tzsat1` IS NULL) OR (`tzsat1` = ?)) AND ((? = 1 AND `tzsat2` IS NULL"& _ 
                ") OR (`tzsat2` = ?)) AND ((? = 1 AND `d_u_enabled` IS NULL) OR (`d_u_enabled` = "& _ 
                "?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "id", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzname", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsun1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsun2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzweek1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzweek2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsat1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsat2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "d_u_enabled", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "d_u_enabled", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `delay_updates` (`tzname`, `tzsun1`, `tzsun2`, `tzweek1`, `tzweek2`,"& _ 
                " `tzsat1`, `tzsat2`, `d_u_enabled`) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzname", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "d_u_enabled", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `delay_updates` SET `tzname` = ?, `tzsun1` = ?, `tzsun2` = ?, `tzweek1` ="& _ 
                " ?, `tzweek2` = ?, `tzsat1` = ?, `tzsat2` = ?, `d_u_enabled` = ? WHERE ((`id` = "& _ 
                "?) AND ((? = 1 AND `tzname` IS NULL) OR (`tzname` = ?)) AND ((? = 1 AND `tzsun1`"& _ 
                " IS NULL) OR (`tzsun1` = ?)) AND ((? = 1 AND `tzsun2` IS NULL) OR (`tzsun2` = ?)"& _ 
                ") AND ((? = 1 AND `tzweek1` IS NULL) OR (`tzweek1` = ?)) AND ((? = 1 AND `tzweek"& _ 
                "2` IS NULL) OR (`tzweek2` = ?)) AND ((? = 1 AND `tzsat1` IS NULL) OR (`tzsat1` ="& _ 
                " ?)) AND ((? = 1 AND `tzsat2` IS NULL) OR (`tzsat2` = ?)) AND ((? = 1 AND `d_u_e"& _ 
                "nabled` IS NULL) OR (`d_u_enabled` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzname", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "d_u_enabled", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "id", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzname", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzname", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsun1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsun2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsun2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzweek1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzweek2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzweek2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsat1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tzsat2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tzsat2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "d_u_enabled", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "d_u_enabled", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.TZdbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `id`, `tzname`, `tzsun1`, `tzsun2`, `tzweek1`, `tzweek2`, `tzsat1`, `tzsa"& _ 
                "t2`, `d_u_enabled` FROM `delay_updates`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TZ_DataSet.delay_updatesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TZ_DataSet.delay_updatesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '<summary>
    'TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _timezonesTableAdapter As timezonesTableAdapter
        
        Private _holidaysTableAdapter As HolidaysTableAdapter
        
        Private _delay_updatesTableAdapter As delay_updatesTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property timezonesTableAdapter() As timezonesTableAdapter
            Get
                Return Me._timezonesTableAdapter
            End Get
            Set
                Me._timezonesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property HolidaysTableAdapter() As HolidaysTableAdapter
            Get
                Return Me._holidaysTableAdapter
            End Get
            Set
                Me._holidaysTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property delay_updatesTableAdapter() As delay_updatesTableAdapter
            Get
                Return Me._delay_updatesTableAdapter
            End Get
            Set
                Me._delay_updatesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._timezonesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._timezonesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._timezonesTableAdapter.Connection
                End If
                If ((Not (Me._holidaysTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._holidaysTableAdapter.Connection) Is Nothing)) Then
                    Return Me._holidaysTableAdapter.Connection
                End If
                If ((Not (Me._delay_updatesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._delay_updatesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._delay_updatesTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As TZ_DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            If ((Not (Me._timezonesTableAdapter) Is Nothing)  _
                        AndAlso (Me._timezonesTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._holidaysTableAdapter) Is Nothing)  _
                        AndAlso (Me._holidaysTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._delay_updatesTableAdapter) Is Nothing)  _
                        AndAlso (Me._delay_updatesTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Try 
                If (Not (Me._timezonesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._timezonesTableAdapter, Me._timezonesTableAdapter.Connection)
                    Me._timezonesTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._timezonesTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._timezonesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._holidaysTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._holidaysTableAdapter, Me._holidaysTableAdapter.Connection)
                    Me._holidaysTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._holidaysTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._holidaysTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._delay_updatesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._delay_updatesTableAdapter, Me._delay_updatesTableAdapter.Connection)
                    Me._delay_updatesTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._delay_updatesTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._delay_updatesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._timezonesTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.timezones.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._timezonesTableAdapter.Update(rows))
                            allChangedRows.AddRange(rows)
                        End If
                    Next
                End If
                If (Not (Me._holidaysTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.Holidays.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._holidaysTableAdapter.Update(rows))
                            allChangedRows.AddRange(rows)
                        End If
                    Next
                End If
                If (Not (Me._delay_updatesTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.delay_updates.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._delay_updatesTableAdapter.Update(rows))
                            allChangedRows.AddRange(rows)
                        End If
                    Next
                End If
                workTransaction.Commit
                For Each row As Global.System.Data.DataRow In allChangedRows
                    row.AcceptChanges
                Next
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._timezonesTableAdapter) Is Nothing) Then
                    Me._timezonesTableAdapter.Connection = CType(revertConnections(Me._timezonesTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._timezonesTableAdapter.Transaction = Nothing
                    Me._timezonesTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._holidaysTableAdapter) Is Nothing) Then
                    Me._holidaysTableAdapter.Connection = CType(revertConnections(Me._holidaysTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._holidaysTableAdapter.Transaction = Nothing
                    Me._holidaysTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._delay_updatesTableAdapter) Is Nothing) Then
                    Me._delay_updatesTableAdapter.Connection = CType(revertConnections(Me._delay_updatesTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._delay_updatesTableAdapter.Transaction = Nothing
                    Me._delay_updatesTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
            End Try
            Return result
        End Function
        
        '<summary>
        'Update Order Option
        '</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
