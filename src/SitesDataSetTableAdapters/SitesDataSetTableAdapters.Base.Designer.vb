Option Strict Off
Option Explicit On

Namespace SitesDataSetTableAdapters
    
    '<summary>
    'Represents the connection and commands used to retrieve and save data.
    '</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class SitesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Global.Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Sites"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Site_path", "Site_path")
            tableMapping.ColumnMappings.Add("Site_code", "Site_code")
            tableMapping.ColumnMappings.Add("Site_name", "Site_name")
            tableMapping.ColumnMappings.Add("Site_port", "Site_port")
            tableMapping.ColumnMappings.Add("site_interfacedir", "site_interfacedir")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Sites` WHERE ((`ID` = ?) AND ((? = 1 AND `Site_path` IS NULL) OR (`"& _ 
                "Site_path` = ?)) AND ((? = 1 AND `Site_code` IS NULL) OR (`Site_code` = ?)) AND "& _ 
                "((? = 1 AND `Site_name` IS NULL) OR (`Site_name` = ?)) AND ((? = 1 AND `Site_por"& _ 
                "t` IS NULL) OR (`Site_port` = ?)) AND ((? = 1 AND `site_interfacedir` IS NULL) O"& _ 
                "R (`site_interfacedir` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_path", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_path", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_code", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_code", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_port", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_port", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "site_interfacedir", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "site_interfacedir", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Sites` (`Site_path`, `Site_code`, `Site_name`, `Site_port`, `site_i"& _ 
                "nterfacedir`) VALUES (?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_path", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_code", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_port", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "site_interfacedir", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Sites` SET `Site_path` = ?, `Site_code` = ?, `Site_name` = ?, `Site_port"& _ 
                "` = ?, `site_interfacedir` = ? WHERE ((`ID` = ?) AND ((? = 1 AND `Site_path` IS "& _ 
                "NULL) OR (`Site_path` = ?)) AND ((? = 1 AND `Site_code` IS NULL) OR (`Site_code`"& _ 
                " = ?)) AND ((? = 1 AND `Site_name` IS NULL) OR (`Site_name` = ?)) AND ((? = 1 AN"& _ 
                "D `Site_port` IS NULL) OR (`Site_port` = ?)) AND ((? = 1 AND `site_interfacedir`"& _ 
                " IS NULL) OR (`site_interfacedir` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_path", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_code", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_port", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "site_interfacedir", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_path", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_path", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_code", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_code", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_port", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_port", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "site_interfacedir", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "site_interfacedir", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.SitesConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ID`, `Site_path`, `Site_code`, `Site_name`, `Site_port`, `site_interface"& _ 
                "dir` FROM `Sites`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As SitesDataSet.SitesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As SitesDataSet.SitesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
    Partial Public Class CurrentSiteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Global.Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CurrentSite"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("CurrentSitePath", "CurrentSitePath")
            tableMapping.ColumnMappings.Add("Currentsitecode", "Currentsitecode")
            tableMapping.ColumnMappings.Add("usemultisites", "usemultisites")
            tableMapping.ColumnMappings.Add("CurrentSiteName", "CurrentSiteName")
            tableMapping.ColumnMappings.Add("currentport", "currentport")
            tableMapping.ColumnMappings.Add("currentinterfacedir", "currentinterfacedir")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `CurrentSite` WHERE ((`ID` = ?) AND ((? = 1 AND `CurrentSitePath` IS"& _ 
                " NULL) OR (`CurrentSitePath` = ?)) AND ((? = 1 AND `Currentsitecode` IS NULL) OR"& _ 
                " (`Currentsitecode` = ?)) AND ((? = 1 AND `usemultisites` IS NULL) OR (`usemulti"& _ 
                "sites` = ?)) AND ((? = 1 AND `CurrentSiteName` IS NULL) OR (`CurrentSiteName` = "& _ 
                "?)) AND ((? = 1 AND `currentport` IS NULL) OR (`currentport` = ?)) AND ((? = 1 A"& _ 
                "ND `currentinterfacedir` IS NULL) OR (`currentinterfacedir` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CurrentSitePath", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CurrentSitePath", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Currentsitecode", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Currentsitecode", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "usemultisites", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "usemultisites", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CurrentSiteName", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CurrentSiteName", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "currentport", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "currentport", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "currentinterfacedir", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "currentinterfacedir", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `CurrentSite` (`CurrentSitePath`, `Currentsitecode`, `usemultisites`"& _ 
                ", `CurrentSiteName`, `currentport`, `currentinterfacedir`) VALUES (?, ?, ?, ?, ?"& _ 
                ", ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CurrentSitePath", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Currentsitecode", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "usemultisites", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CurrentSiteName", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "currentport", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "currentinterfacedir", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `CurrentSite` SET `CurrentSitePath` = ?, `Currentsitecode` = ?, `usemulti"& _ 
                "sites` = ?, `CurrentSiteName` = ?, `currentport` = ?, `currentinterfacedir` = ? "& _ 
                "WHERE ((`ID` = ?) AND ((? = 1 AND `CurrentSitePath` IS NULL) OR (`CurrentSitePat"& _ 
                "h` = ?)) AND ((? = 1 AND `Currentsitecode` IS NULL) OR (`Currentsitecode` = ?)) "& _ 
                "AND ((? = 1 AND `usemultisites` IS NULL) OR (`usemultisites` = ?)) AND ((? = 1 A"& _ 
                "ND `CurrentSiteName` IS NULL) OR (`CurrentSiteName` = ?)) AND ((? = 1 AND `curre"& _ 
                "ntport` IS NULL) OR (`currentport` = ?)) AND ((? = 1 AND `currentinterfacedir` I"& _ 
                "S NULL) OR (`currentinterfacedir` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CurrentSitePath", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Currentsitecode", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "usemultisites", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CurrentSiteName", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "currentport", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "currentinterfacedir", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CurrentSitePath", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CurrentSitePath", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Currentsitecode", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Currentsitecode", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "usemultisites", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "usemultisites", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CurrentSiteName", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CurrentSiteName", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "currentport", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "currentport", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "currentinterfacedir", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "currentinterfacedir", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.SitesConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ID`, `CurrentSitePath`, `Currentsitecode`, `usemultisites`, `CurrentSite"& _ 
                "Name`, `currentport`, `currentinterfacedir` FROM `CurrentSite`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As SitesDataSet.CurrentSiteDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As SitesDataSet.CurrentSiteDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
        
        Private _sitesTableAdapter As SitesTableAdapter
        
        Private _currentSiteTableAdapter As CurrentSiteTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SitesTableAdapter() As SitesTableAdapter
            Get
                Return Me._sitesTableAdapter
            End Get
            Set
                Me._sitesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CurrentSiteTableAdapter() As CurrentSiteTableAdapter
            Get
                Return Me._currentSiteTableAdapter
            End Get
            Set
                Me._currentSiteTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._sitesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sitesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sitesTableAdapter.Connection
                End If
                If ((Not (Me._currentSiteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._currentSiteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._currentSiteTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As SitesDataSet) As Integer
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
            If ((Not (Me._sitesTableAdapter) Is Nothing)  _
                        AndAlso (Me._sitesTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._currentSiteTableAdapter) Is Nothing)  _
                        AndAlso (Me._currentSiteTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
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
                If (Not (Me._sitesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sitesTableAdapter, Me._sitesTableAdapter.Connection)
                    Me._sitesTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._sitesTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._sitesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._currentSiteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._currentSiteTableAdapter, Me._currentSiteTableAdapter.Connection)
                    Me._currentSiteTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._currentSiteTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._currentSiteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._sitesTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.Sites.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._sitesTableAdapter.Update(rows))
                            allChangedRows.AddRange(rows)
                        End If
                    Next
                End If
                If (Not (Me._currentSiteTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.CurrentSite.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._currentSiteTableAdapter.Update(rows))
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
                If (Not (Me._sitesTableAdapter) Is Nothing) Then
                    Me._sitesTableAdapter.Connection = CType(revertConnections(Me._sitesTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._sitesTableAdapter.Transaction = Nothing
                    Me._sitesTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._currentSiteTableAdapter) Is Nothing) Then
                    Me._currentSiteTableAdapter.Connection = CType(revertConnections(Me._currentSiteTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._currentSiteTableAdapter.Transaction = Nothing
                    Me._currentSiteTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
            End Try
            Return result
        End Function
        
        '<summary>
        'Update Order Option
        '</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
