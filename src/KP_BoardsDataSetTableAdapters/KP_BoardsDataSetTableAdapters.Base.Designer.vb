Option Strict Off
Option Explicit On

Namespace KP_BoardsDataSetTableAdapters
    
    '<summary>
    'Represents the connection and commands used to retrieve and save data.
    '</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class BoardsTableAdapter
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
            tableMapping.DataSetTable = "Boards"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Board", "Board")
            tableMapping.ColumnMappings.Add("EntryExit", "EntryExit")
            tableMapping.ColumnMappings.Add("PassBack", "PassBack")
            tableMapping.ColumnMappings.Add("ShowNames", "ShowNames")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("sun1on", "sun1on")
            tableMapping.ColumnMappings.Add("sun1off", "sun1off")
            tableMapping.ColumnMappings.Add("sun2on", "sun2on")
            tableMapping.ColumnMappings.Add("sun2off", "sun2off")
            tableMapping.ColumnMappings.Add("mon1on", "mon1on")
            tableMapping.ColumnMappings.Add("mon1off", "mon1off")
            tableMapping.ColumnMappings.Add("mon2on", "mon2on")
            tableMapping.ColumnMappings.Add("mon2off", "mon2off")
            tableMapping.ColumnMappings.Add("tue1on", "tue1on")
            tableMapping.ColumnMappings.Add("tue1off", "tue1off")
            tableMapping.ColumnMappings.Add("tue2on", "tue2on")
            tableMapping.ColumnMappings.Add("tue2off", "tue2off")
            tableMapping.ColumnMappings.Add("wed1on", "wed1on")
            tableMapping.ColumnMappings.Add("wed1off", "wed1off")
            tableMapping.ColumnMappings.Add("wed2on", "wed2on")
            tableMapping.ColumnMappings.Add("wed2off", "wed2off")
            tableMapping.ColumnMappings.Add("thu1on", "thu1on")
            tableMapping.ColumnMappings.Add("thu1off", "thu1off")
            tableMapping.ColumnMappings.Add("thu2on", "thu2on")
            tableMapping.ColumnMappings.Add("thu2off", "thu2off")
            tableMapping.ColumnMappings.Add("fri1on", "fri1on")
            tableMapping.ColumnMappings.Add("fri1off", "fri1off")
            tableMapping.ColumnMappings.Add("fri2on", "fri2on")
            tableMapping.ColumnMappings.Add("fri2off", "fri2off")
            tableMapping.ColumnMappings.Add("sat1on", "sat1on")
            tableMapping.ColumnMappings.Add("sat1off", "sat1off")
            tableMapping.ColumnMappings.Add("sat2on", "sat2on")
            tableMapping.ColumnMappings.Add("sat2off", "sat2off")
            tableMapping.ColumnMappings.Add("sun1on2", "sun1on2")
            tableMapping.ColumnMappings.Add("sun1off2", "sun1off2")
            tableMapping.ColumnMappings.Add("sun2on2", "sun2on2")
            tableMapping.ColumnMappings.Add("sun2off2", "sun2off2")
            tableMapping.ColumnMappings.Add("mon1on2", "mon1on2")
            tableMapping.ColumnMappings.Add("mon1off2", "mon1off2")
            tableMapping.ColumnMappings.Add("mon2on2", "mon2on2")
            tableMapping.ColumnMappings.Add("mon2off2", "mon2off2")
            tableMapping.ColumnMappings.Add("tue1on2", "tue1on2")
            tableMapping.ColumnMappings.Add("tue1off2", "tue1off2")
            tableMapping.ColumnMappings.Add("tue2on2", "tue2on2")
            tableMapping.ColumnMappings.Add("tue2off2", "tue2off2")
            tableMapping.ColumnMappings.Add("wed1on2", "wed1on2")
            tableMapping.ColumnMappings.Add("wed1off2", "wed1off2")
            tableMapping.ColumnMappings.Add("wed2on2", "wed2on2")
            tableMapping.ColumnMappings.Add("wed2off2", "wed2off2")
            tableMapping.ColumnMappings.Add("thu1on2", "thu1on2")
            tableMapping.ColumnMappings.Add("thu1off2", "thu1off2")
            tableMapping.ColumnMappings.Add("thu2on2", "thu2on2")
            tableMapping.ColumnMappings.Add("thu2off2", "thu2off2")
            tableMapping.ColumnMappings.Add("fri1on2", "fri1on2")
            tableMapping.ColumnMappings.Add("fri1off2", "fri1off2")
            tableMapping.ColumnMappings.Add("fri2on2", "fri2on2")
            tableMapping.ColumnMappings.Add("fri2off2", "fri2off2")
            tableMapping.ColumnMappings.Add("sat1on2", "sat1on2")
            tableMapping.ColumnMappings.Add("sat1off2", "sat1off2")
            tableMapping.ColumnMappings.Add("sat2on2", "sat2on2")
            tableMapping.ColumnMappings.Add("sat2off2", "sat2off2")
            tableMapping.ColumnMappings.Add("Relay1State", "Relay1State")
            tableMapping.ColumnMappings.Add("Relay2State", "Relay2State")
            tableMapping.ColumnMappings.Add("r1 command", "r1 command")
            tableMapping.ColumnMappings.Add("r2 command", "r2 command")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("Arming", "Arming")
            tableMapping.ColumnMappings.Add("Nested", "Nested")
            tableMapping.ColumnMappings.Add("Counts", "Counts")
            tableMapping.ColumnMappings.Add("Input1", "Input1")
            tableMapping.ColumnMappings.Add("Input2", "Input2")
            tableMapping.ColumnMappings.Add("Input3", "Input3")
            tableMapping.ColumnMappings.Add("Input4", "Input4")
            tableMapping.ColumnMappings.Add("Input5", "Input5")
            tableMapping.ColumnMappings.Add("set_time_delay", "set_time_delay")
            tableMapping.ColumnMappings.Add("f1", "f1")
            tableMapping.ColumnMappings.Add("f2", "f2")
            tableMapping.ColumnMappings.Add("Active", "Active")
            tableMapping.ColumnMappings.Add("lotfulloutput", "lotfulloutput")
            tableMapping.ColumnMappings.Add("BoardType", "BoardType")
            tableMapping.ColumnMappings.Add("RelayGroup", "RelayGroup")
            tableMapping.ColumnMappings.Add("AllowDue", "AllowDue")
            tableMapping.ColumnMappings.Add("NameB", "NameB")
            tableMapping.ColumnMappings.Add("EntryExitB", "EntryExitB")
            tableMapping.ColumnMappings.Add("AUX_Relay_Board", "AUX_Relay_Board")
            tableMapping.ColumnMappings.Add("SYSMAN_Relays", "SYSMAN_Relays")
            tableMapping.ColumnMappings.Add("KP_Type", "KP_Type")
            tableMapping.ColumnMappings.Add("KP_COM_Source", "KP_COM_Source")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Boards` WHERE ((`ID` = ?) AND ((? = 1 AND `Board` IS NULL) OR (`Boa"& _ 
                "rd` = ?)) AND ((? = 1 AND `EntryExit` IS NULL) OR (`EntryExit` = ?)) AND ((? = 1"& _ 
                " AND `PassBack` IS NULL) OR (`PassBack` = ?)) AND ((? = 1 AND `ShowNames` IS NUL"& _ 
                "L) OR (`ShowNames` = ?)) AND ((? = 1 AND `Name` IS NULL) OR (`Name` = ?)) AND (("& _ 
                "? = 1 AND `sun1on` IS NULL) OR (`sun1on` = ?)) AND ((? = 1 AND `sun1off` IS NULL"& _ 
                ") OR (`sun1off` = ?)) AND ((? = 1 AND `sun2on` IS NULL) OR (`sun2on` = ?)) AND ("& _ 
                "(? = 1 AND `sun2off` IS NULL) OR (`sun2off` = ?)) AND ((? = 1 AND `mon1on` IS NU"& _ 
                "LL) OR (`mon1on` = ?)) AND ((? = 1 AND `mon1off` IS NULL) OR (`mon1off` = ?)) AN"& _ 
                "D ((? = 1 AND `mon2on` IS NULL) OR (`mon2on` = ?)) AND ((? = 1 AND `mon2off` IS "& _ 
                "NULL) OR (`mon2off` = ?)) AND ((? = 1 AND `tue1on` IS NULL) OR (`tue1on` = ?)) A"& _ 
                "ND ((? = 1 AND `tue1off` IS NULL) OR (`tue1off` = ?)) AND ((? = 1 AND `tue2on` I"& _ 
                "S NULL) OR (`tue2on` = ?)) AND ((? = 1 AND `tue2off` IS NULL) OR (`tue2off` = ?)"& _ 
                ") AND ((? = 1 AND `wed1on` IS NULL) OR (`wed1on` = ?)) AND ((? = 1 AND `wed1off`"& _ 
                " IS NULL) OR (`wed1off` = ?)) AND ((? = 1 AND `wed2on` IS NULL) OR (`wed2on` = ?"& _ 
                ")) AND ((? = 1 AND `wed2off` IS NULL) OR (`wed2off` = ?)) AND ((? = 1 AND `thu1o"& _ 
                "n` IS NULL) OR (`thu1on` = ?)) AND ((? = 1 AND `thu1off` IS NULL) OR (`thu1off` "& _ 
                "= ?)) AND ((? = 1 AND `thu2on` IS NULL) OR (`thu2on` = ?)) AND ((? = 1 AND `thu2"& _ 
                "off` IS NULL) OR (`thu2off` = ?)) AND ((? = 1 AND `fri1on` IS NULL) OR (`fri1on`"& _ 
                " = ?)) AND ((? = 1 AND `fri1off` IS NULL) OR (`fri1off` = ?)) AND ((? = 1 AND `f"& _ 
                "ri2on` IS NULL) OR (`fri2on` = ?)) AND ((? = 1 AND `fri2off` IS NULL) OR (`fri2o"& _ 
                "ff` = ?)) AND ((? = 1 AND `sat1on` IS NULL) OR (`sat1on` = ?)) AND ((? = 1 AND `"& _ 
                "sat1off` IS NULL) OR (`sat1off` = ?)) AND ((? = 1 AND `sat2on` IS NULL) OR (`sat"& _ 
                "2on` = ?)) AND ((? = 1 AND `sat2off` IS NULL) OR (`sat2off` = ?)) AND ((? = 1 AN"& _ 
                "D `sun1on2` IS NULL) OR (`sun1on2` = ?)) AND ((? = 1 AND `sun1off2` IS NULL) OR "& _ 
                "(`sun1off2` = ?)) AND ((? = 1 AND `sun2on2` IS NULL) OR (`sun2on2` = ?)) AND ((?"& _ 
                " = 1 AND `sun2off2` IS NULL) OR (`sun2off2` = ?)) AND ((? = 1 AND `mon1on2` IS N"& _ 
                "ULL) OR (`mon1on2` = ?)) AND ((? = 1 AND `mon1off2` IS NULL) OR (`mon1off2` = ?)"& _ 
                ") AND ((? = 1 AND `mon2on2` IS NULL) OR (`mon2on2` = ?)) AND ((? = 1 AND `mon2of"& _ 
                "f2` IS NULL) OR (`mon2off2` = ?)) AND ((? = 1 AND `tue1on2` IS NULL) OR (`tue1on"& _ 
                "2` = ?)) AND ((? = 1 AND `tue1off2` IS NULL) OR (`tue1off2` = ?)) AND ((? = 1 AN"& _ 
                "D `tue2on2` IS NULL) OR (`tue2on2` = ?)) AND ((? = 1 AND `tue2off2` IS NULL) OR "& _ 
                "(`tue2off2` = ?)) AND ((? = 1 AND `wed1on2` IS NULL) OR (`wed1on2` = ?)) AND ((?"& _ 
                " = 1 AND `wed1off2` IS NULL) OR (`wed1off2` = ?)) AND ((? = 1 AND `wed2on2` IS N"& _ 
                "ULL) OR (`wed2on2` = ?)) AND ((? = 1 AND `wed2off2` IS NULL) OR (`wed2off2` = ?)"& _ 
                ") AND ((? = 1 AND `thu1on2` IS NULL) OR (`thu1on2` = ?)) AND ((? = 1 AND `thu1of"& _ 
                "f2` IS NULL) OR (`thu1off2` = ?)) AND ((? = 1 AND `thu2on2` IS NULL) OR (`thu2on"& _ 
                "2` = ?)) AND ((? = 1 AND `thu2off2` IS NULL) OR (`thu2off2` = ?)) AND ((? = 1 AN"& _ 
                "D `fri1on2` IS NULL) OR (`fri1on2` = ?)) AND ((? = 1 AND `fri1off2` IS NULL) OR "& _ 
                "(`fri1off2` = ?)) AND ((? = 1 AND `fri2on2` IS NULL) OR (`fri2on2` = ?)) AND ((?"& _ 
                " = 1 AND `fri2off2` IS NULL) OR (`fri2off2` = ?)) AND ((? = 1 AND `sat1on2` IS N"& _ 
                "ULL) OR (`sat1on2` = ?)) AND ((? = 1 AND `sat1off2` IS NULL) OR (`sat1off2` = ?)"& _ 
                ") AND ((? = 1 AND `sat2on2` IS NULL) OR (`sat2on2` = ?)) AND ((? = 1 AND `sat2of"& _ 
                "f2` IS NULL) OR (`sat2off2` = ?)) AND ((? = 1 AND `Relay1State` IS NULL) OR (`Re"& _ 
                "lay1State` = ?)) AND ((? = 1 AND `Relay2State` IS NULL) OR (`Relay2State` = ?)) "& _ 
                "AND ((? = 1 AND `r1 command` IS NULL) OR (`r1 command` = ?)) AND ((? = 1 AND `r2"& _ 
                " command` IS NULL) OR (`r2 command` = ?)) AND ((? = 1 AND `Status` IS NULL) OR ("& _ 
                "`Status` = ?)) AND ((? = 1 AND `Arming` IS NULL) OR (`Arming` = ?)) AND ((? = 1 "& _ 
                "AND `Nested` IS NULL) OR (`Nested` = ?)) AND ((? = 1 AND `Counts` IS NULL) OR (`"& _ 
                "Counts` = ?)) AND ((? = 1 AND `Input1` IS NULL) OR (`Input1` = ?)) AND ((? = 1 A"& _ 
                "ND `Input2` IS NULL) OR (`Input2` = ?)) AND ((? = 1 AND `Input3` IS NULL) OR (`I"& _ 
                "nput3` = ?)) AND ((? = 1 AND `Input4` IS NULL) OR (`Input4` = ?)) AND ((? = 1 AN"& _ 
                "D `Input5` IS NULL) OR (`Input5` = ?)) AND ((? = 1 AND `set_time_delay` IS NULL)"& _ 
                " OR (`set_time_delay` = ?)) AND ((? = 1 AND `f1` IS NULL) OR (`f1` = ?)) AND ((?"& _ 
                " = 1 AND `f2` IS NULL) OR (`f2` = ?)) AND ((? = 1 AND `Active` IS NULL) OR (`Act"& _ 
                "ive` = ?)) AND ((? = 1 AND `lotfulloutput` IS NULL) OR (`lotfulloutput` = ?)) AN"& _ 
                "D ((? = 1 AND `BoardType` IS NULL) OR (`BoardType` = ?)) AND ((? = 1 AND `RelayG"& _ 
                "roup` IS NULL) OR (`RelayGroup` = ?)) AND ((? = 1 AND `AllowDue` IS NULL) OR (`A"& _ 
                "llowDue` = ?)) AND ((? = 1 AND `NameB` IS NULL) OR (`NameB` = ?)) AND ((? = 1 AN"& _ 
                "D `EntryExitB` IS NULL) OR (`EntryExitB` = ?)) AND ((? = 1 AND `SYSMAN_Relays` I"& _ 
                "S NULL) OR (`SYSMAN_Relays` = ?)) AND ((? = 1 AND `AUX_Relay_Board` IS NULL) OR "& _ 
                "(`AUX_Relay_Board` = ?)) AND ((? = 1 AND `KP_Type` IS NULL) OR (`KP_Type` = ?)) "& _ 
                "AND ((? = 1 AND `KP_COM_Source` IS NULL) OR (`KP_COM_Source` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntryExit", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "EntryExit", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PassBack", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "PassBack", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ShowNames", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ShowNames", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Relay1State", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay1State", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Relay2State", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay2State", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "r1 command", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "r1 command", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "r2 command", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "r2 command", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Status", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Status", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Arming", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Arming", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Nested", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Nested", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Counts", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Counts", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Input1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Input2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Input3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Input4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Input5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "set_time_delay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "set_time_delay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "f1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "f2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Active", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Active", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lotfulloutput", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "lotfulloutput", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BoardType", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "BoardType", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RelayGroup", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "RelayGroup", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AllowDue", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "AllowDue", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NameB", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "NameB", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntryExitB", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "EntryExitB", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SYSMAN_Relays", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SYSMAN_Relays", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AUX_Relay_Board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "AUX_Relay_Board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP_Type", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KP_Type", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP_COM_Source", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KP_COM_Source", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Boards` (`Board`, `EntryExit`, `PassBack`, `ShowNames`, `Name`, `su"& _ 
                "n1on`, `sun1off`, `sun2on`, `sun2off`, `mon1on`, `mon1off`, `mon2on`, `mon2off`,"& _ 
                " `tue1on`, `tue1off`, `tue2on`, `tue2off`, `wed1on`, `wed1off`, `wed2on`, `wed2o"& _ 
                "ff`, `thu1on`, `thu1off`, `thu2on`, `thu2off`, `fri1on`, `fri1off`, `fri2on`, `f"& _ 
                "ri2off`, `sat1on`, `sat1off`, `sat2on`, `sat2off`, `sun1on2`, `sun1off2`, `sun2o"& _ 
                "n2`, `sun2off2`, `mon1on2`, `mon1off2`, `mon2on2`, `mon2off2`, `tue1on2`, `tue1o"& _ 
                "ff2`, `tue2on2`, `tue2off2`, `wed1on2`, `wed1off2`, `wed2on2`, `wed2off2`, `thu1"& _ 
                "on2`, `thu1off2`, `thu2on2`, `thu2off2`, `fri1on2`, `fri1off2`, `fri2on2`, `fri2"& _ 
                "off2`, `sat1on2`, `sat1off2`, `sat2on2`, `sat2off2`, `Relay1State`, `Relay2State"& _ 
                "`, `r1 command`, `r2 command`, `Status`, `Arming`, `Nested`, `Counts`, `Input1`,"& _ 
                " `Input2`, `Input3`, `Input4`, `Input5`, `set_time_delay`, `f1`, `f2`, `Active`,"& _ 
                " `lotfulloutput`, `BoardType`, `RelayGroup`, `AllowDue`, `NameB`, `EntryExitB`, "& _ 
                "`SYSMAN_Relays`, `AUX_Relay_Board`, `KP_Type`, `KP_COM_Source`) VALUES (?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "EntryExit", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "PassBack", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ShowNames", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay1State", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay2State", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "r1 command", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "r2 command", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Status", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Arming", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Nested", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Counts", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "set_time_delay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "f1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "f2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Active", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "lotfulloutput", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "BoardType", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "RelayGroup", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "AllowDue", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "NameB", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "EntryExitB", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SYSMAN_Relays", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "AUX_Relay_Board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KP_Type", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KP_COM_Source", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Boards` SET `Board` = ?, `EntryExit` = ?, `PassBack` = ?, `ShowNames` = "& _ 
                "?, `Name` = ?, `sun1on` = ?, `sun1off` = ?, `sun2on` = ?, `sun2off` = ?, `mon1on"& _ 
                "` = ?, `mon1off` = ?, `mon2on` = ?, `mon2off` = ?, `tue1on` = ?, `tue1off` = ?, "& _ 
                "`tue2on` = ?, `tue2off` = ?, `wed1on` = ?, `wed1off` = ?, `wed2on` = ?, `wed2off"& _ 
                "` = ?, `thu1on` = ?, `thu1off` = ?, `thu2on` = ?, `thu2off` = ?, `fri1on` = ?, `"& _ 
                "fri1off` = ?, `fri2on` = ?, `fri2off` = ?, `sat1on` = ?, `sat1off` = ?, `sat2on`"& _ 
                " = ?, `sat2off` = ?, `sun1on2` = ?, `sun1off2` = ?, `sun2on2` = ?, `sun2off2` = "& _ 
                "?, `mon1on2` = ?, `mon1off2` = ?, `mon2on2` = ?, `mon2off2` = ?, `tue1on2` = ?, "& _ 
                "`tue1off2` = ?, `tue2on2` = ?, `tue2off2` = ?, `wed1on2` = ?, `wed1off2` = ?, `w"& _ 
                "ed2on2` = ?, `wed2off2` = ?, `thu1on2` = ?, `thu1off2` = ?, `thu2on2` = ?, `thu2"& _ 
                "off2` = ?, `fri1on2` = ?, `fri1off2` = ?, `fri2on2` = ?, `fri2off2` = ?, `sat1on"& _ 
                "2` = ?, `sat1off2` = ?, `sat2on2` = ?, `sat2off2` = ?, `Relay1State` = ?, `Relay"& _ 
                "2State` = ?, `r1 command` = ?, `r2 command` = ?, `Status` = ?, `Arming` = ?, `Ne"& _ 
                "sted` = ?, `Counts` = ?, `Input1` = ?, `Input2` = ?, `Input3` = ?, `Input4` = ?,"& _ 
                " `Input5` = ?, `set_time_delay` = ?, `f1` = ?, `f2` = ?, `Active` = ?, `lotfullo"& _ 
                "utput` = ?, `BoardType` = ?, `RelayGroup` = ?, `AllowDue` = ?, `NameB` = ?, `Ent"& _ 
                "ryExitB` = ?, `SYSMAN_Relays` = ?, `AUX_Relay_Board` = ?, `KP_Type` = ?, `KP_COM"& _ 
                "_Source` = ? WHERE ((`ID` = ?) AND ((? = 1 AND `Board` IS NULL) OR (`Board` = ?)"& _ 
                ") AND ((? = 1 AND `EntryExit` IS NULL) OR (`EntryExit` = ?)) AND ((? = 1 AND `Pa"& _ 
                "ssBack` IS NULL) OR (`PassBack` = ?)) AND ((? = 1 AND `ShowNames` IS NULL) OR (`"& _ 
                "ShowNames` = ?)) AND ((? = 1 AND `Name` IS NULL) OR (`Name` = ?)) AND ((? = 1 AN"& _ 
                "D `sun1on` IS NULL) OR (`sun1on` = ?)) AND ((? = 1 AND `sun1off` IS NULL) OR (`s"& _ 
                "un1off` = ?)) AND ((? = 1 AND `sun2on` IS NULL) OR (`sun2on` = ?)) AND ((? = 1 A"& _ 
                "ND `sun2off` IS NULL) OR (`sun2off` = ?)) AND ((? = 1 AND `mon1on` IS NULL) OR ("& _ 
                "`mon1on` = ?)) AND ((? = 1 AND `mon1off` IS NULL) OR (`mon1off` = ?)) AND ((? = "& _ 
                "1 AND `mon2on` IS NULL) OR (`mon2on` = ?)) AND ((? = 1 AND `mon2off` IS NULL) OR"& _ 
                " (`mon2off` = ?)) AND ((? = 1 AND `tue1on` IS NULL) OR (`tue1on` = ?)) AND ((? ="& _ 
                " 1 AND `tue1off` IS NULL) OR (`tue1off` = ?)) AND ((? = 1 AND `tue2on` IS NULL) "& _ 
                "OR (`tue2on` = ?)) AND ((? = 1 AND `tue2off` IS NULL) OR (`tue2off` = ?)) AND (("& _ 
                "? = 1 AND `wed1on` IS NULL) OR (`wed1on` = ?)) AND ((? = 1 AND `wed1off` IS NULL"& _ 
                ") OR (`wed1off` = ?)) AND ((? = 1 AND `wed2on` IS NULL) OR (`wed2on` = ?)) AND ("& _ 
                "(? = 1 AND `wed2off` IS NULL) OR (`wed2off` = ?)) AND ((? = 1 AND `thu1on` IS NU"& _ 
                "LL) OR (`thu1on` = ?)) AND ((? = 1 AND `thu1off` IS NULL) OR (`thu1off` = ?)) AN"& _ 
                "D ((? = 1 AND `thu2on` IS NULL) OR (`thu2on` = ?)) AND ((? = 1 AND `thu2off` IS "& _ 
                "NULL) OR (`thu2off` = ?)) AND ((? = 1 AND `fri1on` IS NULL) OR (`fri1on` = ?)) A"& _ 
                "ND ((? = 1 AND `fri1off` IS NULL) OR (`fri1off` = ?)) AND ((? = 1 AND `fri2on` I"& _ 
                "S NULL) OR (`fri2on` = ?)) AND ((? = 1 AND `fri2off` IS NULL) OR (`fri2off` = ?)"& _ 
                ") AND ((? = 1 AND `sat1on` IS NULL) OR (`sat1on` = ?)) AND ((? = 1 AND `sat1off`"& _ 
                " IS NULL) OR (`sat1off` = ?)) AND ((? = 1 AND `sat2on` IS NULL) OR (`sat2on` = ?"& _ 
                ")) AND ((? = 1 AND `sat2off` IS NULL) OR (`sat2off` = ?)) AND ((? = 1 AND `sun1o"& _ 
                "n2` IS NULL) OR (`sun1on2` = ?)) AND ((? = 1 AND `sun1off2` IS NULL) OR (`sun1of"& _ 
                "f2` = ?)) AND ((? = 1 AND `sun2on2` IS NULL) OR (`sun2on2` = ?)) AND ((? = 1 AND"& _ 
                " `sun2off2` IS NULL) OR (`sun2off2` = ?)) AND ((? = 1 AND `mon1on2` IS NULL) OR "& _ 
                "(`mon1on2` = ?)) AND ((? = 1 AND `mon1off2` IS NULL) OR (`mon1off2` = ?)) AND (("& _ 
                "? = 1 AND `mon2on2` IS NULL) OR (`mon2on2` = ?)) AND ((? = 1 AND `mon2off2` IS N"& _ 
                "ULL) OR (`mon2off2` = ?)) AND ((? = 1 AND `tue1on2` IS NULL) OR (`tue1on2` = ?))"& _ 
                " AND ((? = 1 AND `tue1off2` IS NULL) OR (`tue1off2` = ?)) AND ((? = 1 AND `tue2o"& _ 
                "n2` IS NULL) OR (`tue2on2` = ?)) AND ((? = 1 AND `tue2off2` IS NULL) OR (`tue2of"& _ 
                "f2` = ?)) AND ((? = 1 AND `wed1on2` IS NULL) OR (`wed1on2` = ?)) AND ((? = 1 AND"& _ 
                " `wed1off2` IS NULL) OR (`wed1off2` = ?)) AND ((? = 1 AND `wed2on2` IS NULL) OR "& _ 
                "(`wed2on2` = ?)) AND ((? = 1 AND `wed2off2` IS NULL) OR (`wed2off2` = ?)) AND (("& _ 
                "? = 1 AND `thu1on2` IS NULL) OR (`thu1on2` = ?)) AND ((? = 1 AND `thu1off2` IS N"& _ 
                "ULL) OR (`thu1off2` = ?)) AND ((? = 1 AND `thu2on2` IS NULL) OR (`thu2on2` = ?))"& _ 
                " AND ((? = 1 AND `thu2off2` IS NULL) OR (`thu2off2` = ?)) AND ((? = 1 AND `fri1o"& _ 
                "n2` IS NULL) OR (`fri1on2` = ?)) AND ((? = 1 AND `fri1off2` IS NULL) OR (`fri1of"& _ 
                "f2` = ?)) AND ((? = 1 AND `fri2on2` IS NULL) OR (`fri2on2` = ?)) AND ((? = 1 AND"& _ 
                " `fri2off2` IS NULL) OR (`fri2off2` = ?)) AND ((? = 1 AND `sat1on2` IS NULL) OR "& _ 
                "(`sat1on2` = ?)) AND ((? = 1 AND `sat1off2` IS NULL) OR (`sat1off2` = ?)) AND (("& _ 
                "? = 1 AND `sat2on2` IS NULL) OR (`sat2on2` = ?)) AND ((? = 1 AND `sat2off2` IS N"& _ 
                "ULL) OR (`sat2off2` = ?)) AND ((? = 1 AND `Relay1State` IS NULL) OR (`Relay1Stat"& _ 
                "e` = ?)) AND ((? = 1 AND `Relay2State` IS NULL) OR (`Relay2State` = ?)) AND ((? "& _ 
                "= 1 AND `r1 command` IS NULL) OR (`r1 command` = ?)) AND ((? = 1 AND `r2 command"& _ 
                "` IS NULL) OR (`r2 command` = ?)) AND ((? = 1 AND `Status` IS NULL) OR (`Status`"& _ 
                " = ?)) AND ((? = 1 AND `Arming` IS NULL) OR (`Arming` = ?)) AND ((? = 1 AND `Nes"& _ 
                "ted` IS NULL) OR (`Nested` = ?)) AND ((? = 1 AND `Counts` IS NULL) OR (`Counts` "& _ 
                "= ?)) AND ((? = 1 AND `Input1` IS NULL) OR (`Input1` = ?)) AND ((? = 1 AND `Inpu"& _ 
                "t2` IS NULL) OR (`Input2` = ?)) AND ((? = 1 AND `Input3` IS NULL) OR (`Input3` ="& _ 
                " ?)) AND ((? = 1 AND `Input4` IS NULL) OR (`Input4` = ?)) AND ((? = 1 AND `Input"& _ 
                "5` IS NULL) OR (`Input5` = ?)) AND ((? = 1 AND `set_time_delay` IS NULL) OR (`se"& _ 
                "t_time_delay` = ?)) AND ((? = 1 AND `f1` IS NULL) OR (`f1` = ?)) AND ((? = 1 AND"& _ 
                " `f2` IS NULL) OR (`f2` = ?)) AND ((? = 1 AND `Active` IS NULL) OR (`Active` = ?"& _ 
                ")) AND ((? = 1 AND `lotfulloutput` IS NULL) OR (`lotfulloutput` = ?)) AND ((? = "& _ 
                "1 AND `BoardType` IS NULL) OR (`BoardType` = ?)) AND ((? = 1 AND `RelayGroup` IS"& _ 
                " NULL) OR (`RelayGroup` = ?)) AND ((? = 1 AND `AllowDue` IS NULL) OR (`AllowDue`"& _ 
                " = ?)) AND ((? = 1 AND `NameB` IS NULL) OR (`NameB` = ?)) AND ((? = 1 AND `Entry"& _ 
                "ExitB` IS NULL) OR (`EntryExitB` = ?)) AND ((? = 1 AND `SYSMAN_Relays` IS NULL) "& _ 
                "OR (`SYSMAN_Relays` = ?)) AND ((? = 1 AND `AUX_Relay_Board` IS NULL) OR (`AUX_Re"& _ 
                "lay_Board` = ?)) AND ((? = 1 AND `KP_Type` IS NULL) OR (`KP_Type` = ?)) AND ((? "& _ 
                "= 1 AND `KP_COM_Source` IS NULL) OR (`KP_COM_Source` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "EntryExit", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "PassBack", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ShowNames", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay1State", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay2State", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "r1 command", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "r2 command", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Status", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Arming", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Nested", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Counts", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "set_time_delay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "f1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "f2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Active", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "lotfulloutput", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "BoardType", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "RelayGroup", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "AllowDue", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "NameB", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "EntryExitB", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SYSMAN_Relays", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "AUX_Relay_Board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KP_Type", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KP_COM_Source", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntryExit", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "EntryExit", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PassBack", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "PassBack", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ShowNames", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ShowNames", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Relay1State", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay1State", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Relay2State", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay2State", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "r1 command", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "r1 command", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "r2 command", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "r2 command", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Status", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Status", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Arming", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Arming", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Nested", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Nested", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Counts", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Counts", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Input1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Input2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Input3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Input4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Input5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "Input5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "set_time_delay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "set_time_delay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "f1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "f2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Active", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Active", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lotfulloutput", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "lotfulloutput", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BoardType", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "BoardType", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RelayGroup", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "RelayGroup", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AllowDue", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "AllowDue", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NameB", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "NameB", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntryExitB", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "EntryExitB", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SYSMAN_Relays", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SYSMAN_Relays", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AUX_Relay_Board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "AUX_Relay_Board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP_Type", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KP_Type", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP_COM_Source", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KP_COM_Source", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.KP_BoardsConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ID`, `Board`, `EntryExit`, `PassBack`, `ShowNames`, `Name`, `sun1on`, `s"& _ 
                "un1off`, `sun2on`, `sun2off`, `mon1on`, `mon1off`, `mon2on`, `mon2off`, `tue1on`"& _ 
                ", `tue1off`, `tue2on`, `tue2off`, `wed1on`, `wed1off`, `wed2on`, `wed2off`, `thu"& _ 
                "1on`, `thu1off`, `thu2on`, `thu2off`, `fri1on`, `fri1off`, `fri2on`, `fri2off`, "& _ 
                "`sat1on`, `sat1off`, `sat2on`, `sat2off`, `sun1on2`, `sun1off2`, `sun2on2`, `sun"& _ 
                "2off2`, `mon1on2`, `mon1off2`, `mon2on2`, `mon2off2`, `tue1on2`, `tue1off2`, `tu"& _ 
                "e2on2`, `tue2off2`, `wed1on2`, `wed1off2`, `wed2on2`, `wed2off2`, `thu1on2`, `th"& _ 
                "u1off2`, `thu2on2`, `thu2off2`, `fri1on2`, `fri1off2`, `fri2on2`, `fri2off2`, `s"& _ 
                "at1on2`, `sat1off2`, `sat2on2`, `sat2off2`, `Relay1State`, `Relay2State`, `r1 co"& _ 
                "mmand`, `r2 command`, `Status`, `Arming`, `Nested`, `Counts`, `Input1`, `Input2`"& _ 
                ", `Input3`, `Input4`, `Input5`, `set_time_delay`, `f1`, `f2`, `Active`, `lotfull"& _ 
                "output`, `BoardType`, `RelayGroup`, `AllowDue`, `NameB`, `EntryExitB`, `AUX_Rela"& _ 
                "y_Board`, `SYSMAN_Relays`, `KP_Type`, `KP_COM_Source` FROM `Boards`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As KP_BoardsDataSet.BoardsDataTable) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As KP_BoardsDataSet.BoardsDataTable) As Integer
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
    Partial Public Class countsTableAdapter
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
            tableMapping.DataSetTable = "counts"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("access", "access")
            tableMapping.ColumnMappings.Add("input1", "input1")
            tableMapping.ColumnMappings.Add("input2", "input2")
            tableMapping.ColumnMappings.Add("input3", "input3")
            tableMapping.ColumnMappings.Add("input4", "input4")
            tableMapping.ColumnMappings.Add("input5", "input5")
            tableMapping.ColumnMappings.Add("input6", "input6")
            tableMapping.ColumnMappings.Add("total1", "total1")
            tableMapping.ColumnMappings.Add("total2", "total2")
            tableMapping.ColumnMappings.Add("total3", "total3")
            tableMapping.ColumnMappings.Add("total4", "total4")
            tableMapping.ColumnMappings.Add("total5", "total5")
            tableMapping.ColumnMappings.Add("accessName", "accessName")
            tableMapping.ColumnMappings.Add("accessAdd", "accessAdd")
            tableMapping.ColumnMappings.Add("input1name", "input1name")
            tableMapping.ColumnMappings.Add("in1Add", "in1Add")
            tableMapping.ColumnMappings.Add("input2Name", "input2Name")
            tableMapping.ColumnMappings.Add("in2Add", "in2Add")
            tableMapping.ColumnMappings.Add("lotmax", "lotmax")
            tableMapping.ColumnMappings.Add("fullon", "fullon")
            tableMapping.ColumnMappings.Add("FullOff", "FullOff")
            tableMapping.ColumnMappings.Add("name10", "name10")
            tableMapping.ColumnMappings.Add("ea", "ea")
            tableMapping.ColumnMappings.Add("ei1", "ei1")
            tableMapping.ColumnMappings.Add("ei2", "ei2")
            tableMapping.ColumnMappings.Add("ei3", "ei3")
            tableMapping.ColumnMappings.Add("ei4", "ei4")
            tableMapping.ColumnMappings.Add("ei5", "ei5")
            tableMapping.ColumnMappings.Add("ei6", "ei6")
            tableMapping.ColumnMappings.Add("et1", "et1")
            tableMapping.ColumnMappings.Add("count_history", "count_history")
            tableMapping.ColumnMappings.Add("auto_reset", "auto_reset")
            tableMapping.ColumnMappings.Add("last_reset", "last_reset")
            tableMapping.ColumnMappings.Add("reset_time", "reset_time")
            tableMapping.ColumnMappings.Add("xa", "xa")
            tableMapping.ColumnMappings.Add("xi1", "xi1")
            tableMapping.ColumnMappings.Add("xi2", "xi2")
            tableMapping.ColumnMappings.Add("xi3", "xi3")
            tableMapping.ColumnMappings.Add("xi4", "xi4")
            tableMapping.ColumnMappings.Add("xi5", "xi5")
            tableMapping.ColumnMappings.Add("xi6", "xi6")
            tableMapping.ColumnMappings.Add("xt1", "xt1")
            tableMapping.ColumnMappings.Add("xt2", "xt2")
            tableMapping.ColumnMappings.Add("xt3", "xt3")
            tableMapping.ColumnMappings.Add("full_sign_stat", "full_sign_stat")
            tableMapping.ColumnMappings.Add("full_manual_stat", "full_manual_stat")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `counts` WHERE ((`id` = ?) AND ((? = 1 AND `access` IS NULL) OR (`ac"& _ 
                "cess` = ?)) AND ((? = 1 AND `input1` IS NULL) OR (`input1` = ?)) AND ((? = 1 AND"& _ 
                " `input2` IS NULL) OR (`input2` = ?)) AND ((? = 1 AND `input3` IS NULL) OR (`inp"& _ 
                "ut3` = ?)) AND ((? = 1 AND `input4` IS NULL) OR (`input4` = ?)) AND ((? = 1 AND "& _ 
                "`input5` IS NULL) OR (`input5` = ?)) AND ((? = 1 AND `input6` IS NULL) OR (`inpu"& _ 
                "t6` = ?)) AND ((? = 1 AND `total1` IS NULL) OR (`total1` = ?)) AND ((? = 1 AND `"& _ 
                "total2` IS NULL) OR (`total2` = ?)) AND ((? = 1 AND `total3` IS NULL) OR (`total"& _ 
                "3` = ?)) AND ((? = 1 AND `total4` IS NULL) OR (`total4` = ?)) AND ((? = 1 AND `t"& _ 
                "otal5` IS NULL) OR (`total5` = ?)) AND ((? = 1 AND `accessName` IS NULL) OR (`ac"& _ 
                "cessName` = ?)) AND ((? = 1 AND `accessAdd` IS NULL) OR (`accessAdd` = ?)) AND ("& _ 
                "(? = 1 AND `input1name` IS NULL) OR (`input1name` = ?)) AND ((? = 1 AND `in1Add`"& _ 
                " IS NULL) OR (`in1Add` = ?)) AND ((? = 1 AND `input2Name` IS NULL) OR (`input2Na"& _ 
                "me` = ?)) AND ((? = 1 AND `in2Add` IS NULL) OR (`in2Add` = ?)) AND ((? = 1 AND `"& _ 
                "lotmax` IS NULL) OR (`lotmax` = ?)) AND ((? = 1 AND `fullon` IS NULL) OR (`fullo"& _ 
                "n` = ?)) AND ((? = 1 AND `FullOff` IS NULL) OR (`FullOff` = ?)) AND ((? = 1 AND "& _ 
                "`name10` IS NULL) OR (`name10` = ?)) AND ((? = 1 AND `ea` IS NULL) OR (`ea` = ?)"& _ 
                ") AND ((? = 1 AND `ei1` IS NULL) OR (`ei1` = ?)) AND ((? = 1 AND `ei2` IS NULL) "& _ 
                "OR (`ei2` = ?)) AND ((? = 1 AND `ei3` IS NULL) OR (`ei3` = ?)) AND ((? = 1 AND `"& _ 
                "ei4` IS NULL) OR (`ei4` = ?)) AND ((? = 1 AND `ei5` IS NULL) OR (`ei5` = ?)) AND"& _ 
                " ((? = 1 AND `ei6` IS NULL) OR (`ei6` = ?)) AND ((? = 1 AND `et1` IS NULL) OR (`"& _ 
                "et1` = ?)) AND ((? = 1 AND `count_history` IS NULL) OR (`count_history` = ?)) AN"& _ 
                "D ((? = 1 AND `auto_reset` IS NULL) OR (`auto_reset` = ?)) AND ((? = 1 AND `last"& _ 
                "_reset` IS NULL) OR (`last_reset` = ?)) AND ((? = 1 AND `reset_time` IS NULL) OR"& _ 
                " (`reset_time` = ?)) AND ((? = 1 AND `xa` IS NULL) OR (`xa` = ?)) AND ((? = 1 AN"& _ 
                "D `xi1` IS NULL) OR (`xi1` = ?)) AND ((? = 1 AND `xi2` IS NULL) OR (`xi2` = ?)) "& _ 
                "AND ((? = 1 AND `xi3` IS NULL) OR (`xi3` = ?)) AND ((? = 1 AND `xi4` IS NULL) OR"& _ 
                " (`xi4` = ?)) AND ((? = 1 AND `xi5` IS NULL) OR (`xi5` = ?)) AND ((? = 1 AND `xi"& _ 
                "6` IS NULL) OR (`xi6` = ?)) AND ((? = 1 AND `xt1` IS NULL) OR (`xt1` = ?)) AND ("& _ 
                "(? = 1 AND `xt2` IS NULL) OR (`xt2` = ?)) AND ((? = 1 AND `xt3` IS NULL) OR (`xt"& _ 
                "3` = ?)) AND ((? = 1 AND `full_sign_stat` IS NULL) OR (`full_sign_stat` = ?)) AN"& _ 
                "D ((? = 1 AND `full_manual_stat` IS NULL) OR (`full_manual_stat` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "id", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "access", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "access", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "accessName", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "accessName", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "accessAdd", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "accessAdd", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input1name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "input1name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "in1Add", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "in1Add", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input2Name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "input2Name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "in2Add", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "in2Add", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lotmax", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "lotmax", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fullon", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "fullon", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FullOff", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "FullOff", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "name10", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "name10", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ea", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ea", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "et1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "et1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "count_history", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "count_history", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "auto_reset", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "auto_reset", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "last_reset", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "last_reset", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "reset_time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "reset_time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xa", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xa", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xt1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xt2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xt3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "full_sign_stat", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "full_sign_stat", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "full_manual_stat", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "full_manual_stat", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `counts` (`access`, `input1`, `input2`, `input3`, `input4`, `input5`"& _ 
                ", `input6`, `total1`, `total2`, `total3`, `total4`, `total5`, `accessName`, `acc"& _ 
                "essAdd`, `input1name`, `in1Add`, `input2Name`, `in2Add`, `lotmax`, `fullon`, `Fu"& _ 
                "llOff`, `name10`, `ea`, `ei1`, `ei2`, `ei3`, `ei4`, `ei5`, `ei6`, `et1`, `count_"& _ 
                "history`, `auto_reset`, `last_reset`, `reset_time`, `xa`, `xi1`, `xi2`, `xi3`, `"& _ 
                "xi4`, `xi5`, `xi6`, `xt1`, `xt2`, `xt3`, `full_sign_stat`, `full_manual_stat`) V"& _ 
                "ALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "access", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "accessName", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "accessAdd", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "input1name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "in1Add", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "input2Name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "in2Add", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "lotmax", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "fullon", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "FullOff", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "name10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ea", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "et1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "count_history", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "auto_reset", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "last_reset", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "reset_time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xa", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "full_sign_stat", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "full_manual_stat", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `counts` SET `access` = ?, `input1` = ?, `input2` = ?, `input3` = ?, `inp"& _ 
                "ut4` = ?, `input5` = ?, `input6` = ?, `total1` = ?, `total2` = ?, `total3` = ?, "& _ 
                "`total4` = ?, `total5` = ?, `accessName` = ?, `accessAdd` = ?, `input1name` = ?,"& _ 
                " `in1Add` = ?, `input2Name` = ?, `in2Add` = ?, `lotmax` = ?, `fullon` = ?, `Full"& _ 
                "Off` = ?, `name10` = ?, `ea` = ?, `ei1` = ?, `ei2` = ?, `ei3` = ?, `ei4` = ?, `e"& _ 
                "i5` = ?, `ei6` = ?, `et1` = ?, `count_history` = ?, `auto_reset` = ?, `last_rese"& _ 
                "t` = ?, `reset_time` = ?, `xa` = ?, `xi1` = ?, `xi2` = ?, `xi3` = ?, `xi4` = ?, "& _ 
                "`xi5` = ?, `xi6` = ?, `xt1` = ?, `xt2` = ?, `xt3` = ?, `full_sign_stat` = ?, `fu"& _ 
                "ll_manual_stat` = ? WHERE ((`id` = ?) AND ((? = 1 AND `access` IS NULL) OR (`acc"& _ 
                "ess` = ?)) AND ((? = 1 AND `input1` IS NULL) OR (`input1` = ?)) AND ((? = 1 AND "& _ 
                "`input2` IS NULL) OR (`input2` = ?)) AND ((? = 1 AND `input3` IS NULL) OR (`inpu"& _ 
                "t3` = ?)) AND ((? = 1 AND `input4` IS NULL) OR (`input4` = ?)) AND ((? = 1 AND `"& _ 
                "input5` IS NULL) OR (`input5` = ?)) AND ((? = 1 AND `input6` IS NULL) OR (`input"& _ 
                "6` = ?)) AND ((? = 1 AND `total1` IS NULL) OR (`total1` = ?)) AND ((? = 1 AND `t"& _ 
                "otal2` IS NULL) OR (`total2` = ?)) AND ((? = 1 AND `total3` IS NULL) OR (`total3"& _ 
                "` = ?)) AND ((? = 1 AND `total4` IS NULL) OR (`total4` = ?)) AND ((? = 1 AND `to"& _ 
                "tal5` IS NULL) OR (`total5` = ?)) AND ((? = 1 AND `accessName` IS NULL) OR (`acc"& _ 
                "essName` = ?)) AND ((? = 1 AND `accessAdd` IS NULL) OR (`accessAdd` = ?)) AND (("& _ 
                "? = 1 AND `input1name` IS NULL) OR (`input1name` = ?)) AND ((? = 1 AND `in1Add` "& _ 
                "IS NULL) OR (`in1Add` = ?)) AND ((? = 1 AND `input2Name` IS NULL) OR (`input2Nam"& _ 
                "e` = ?)) AND ((? = 1 AND `in2Add` IS NULL) OR (`in2Add` = ?)) AND ((? = 1 AND `l"& _ 
                "otmax` IS NULL) OR (`lotmax` = ?)) AND ((? = 1 AND `fullon` IS NULL) OR (`fullon"& _ 
                "` = ?)) AND ((? = 1 AND `FullOff` IS NULL) OR (`FullOff` = ?)) AND ((? = 1 AND `"& _ 
                "name10` IS NULL) OR (`name10` = ?)) AND ((? = 1 AND `ea` IS NULL) OR (`ea` = ?))"& _ 
                " AND ((? = 1 AND `ei1` IS NULL) OR (`ei1` = ?)) AND ((? = 1 AND `ei2` IS NULL) O"& _ 
                "R (`ei2` = ?)) AND ((? = 1 AND `ei3` IS NULL) OR (`ei3` = ?)) AND ((? = 1 AND `e"& _ 
                "i4` IS NULL) OR (`ei4` = ?)) AND ((? = 1 AND `ei5` IS NULL) OR (`ei5` = ?)) AND "& _ 
                "((? = 1 AND `ei6` IS NULL) OR (`ei6` = ?)) AND ((? = 1 AND `et1` IS NULL) OR (`e"& _ 
                "t1` = ?)) AND ((? = 1 AND `count_history` IS NULL) OR (`count_history` = ?)) AND"& _ 
                " ((? = 1 AND `auto_reset` IS NULL) OR (`auto_reset` = ?)) AND ((? = 1 AND `last_"& _ 
                "reset` IS NULL) OR (`last_reset` = ?)) AND ((? = 1 AND `reset_time` IS NULL) OR "& _ 
                "(`reset_time` = ?)) AND ((? = 1 AND `xa` IS NULL) OR (`xa` = ?)) AND ((? = 1 AND"& _ 
                " `xi1` IS NULL) OR (`xi1` = ?)) AND ((? = 1 AND `xi2` IS NULL) OR (`xi2` = ?)) A"& _ 
                "ND ((? = 1 AND `xi3` IS NULL) OR (`xi3` = ?)) AND ((? = 1 AND `xi4` IS NULL) OR "& _ 
                "(`xi4` = ?)) AND ((? = 1 AND `xi5` IS NULL) OR (`xi5` = ?)) AND ((? = 1 AND `xi6"& _ 
                "` IS NULL) OR (`xi6` = ?)) AND ((? = 1 AND `xt1` IS NULL) OR (`xt1` = ?)) AND (("& _ 
                "? = 1 AND `xt2` IS NULL) OR (`xt2` = ?)) AND ((? = 1 AND `xt3` IS NULL) OR (`xt3"& _ 
                "` = ?)) AND ((? = 1 AND `full_sign_stat` IS NULL) OR (`full_sign_stat` = ?)) AND"& _ 
                " ((? = 1 AND `full_manual_stat` IS NULL) OR (`full_manual_stat` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "access", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "accessName", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "accessAdd", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "input1name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "in1Add", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "input2Name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "in2Add", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "lotmax", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "fullon", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "FullOff", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "name10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ea", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "et1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "count_history", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "auto_reset", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "last_reset", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "reset_time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xa", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "full_sign_stat", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "full_manual_stat", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "id", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "access", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "access", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "input6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "total5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "total5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "accessName", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "accessName", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "accessAdd", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "accessAdd", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input1name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "input1name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "in1Add", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "in1Add", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "input2Name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "input2Name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "in2Add", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "in2Add", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lotmax", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "lotmax", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fullon", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "fullon", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FullOff", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "FullOff", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "name10", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "name10", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ea", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ea", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ei6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ei6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "et1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "et1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "count_history", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "count_history", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "auto_reset", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "auto_reset", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "last_reset", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "last_reset", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "reset_time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "reset_time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xa", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xa", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xi6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xi6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xt1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xt2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "xt3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "xt3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "full_sign_stat", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "full_sign_stat", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "full_manual_stat", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "full_manual_stat", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.KP_BoardsConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `id`, `access`, `input1`, `input2`, `input3`, `input4`, `input5`, `input6"& _ 
                "`, `total1`, `total2`, `total3`, `total4`, `total5`, `accessName`, `accessAdd`, "& _ 
                "`input1name`, `in1Add`, `input2Name`, `in2Add`, `lotmax`, `fullon`, `FullOff`, `"& _ 
                "name10`, `ea`, `ei1`, `ei2`, `ei3`, `ei4`, `ei5`, `ei6`, `et1`, `count_history`,"& _ 
                " `auto_reset`, `last_reset`, `reset_time`, `xa`, `xi1`, `xi2`, `xi3`, `xi4`, `xi"& _ 
                "5`, `xi6`, `xt1`, `xt2`, `xt3`, `full_sign_stat`, `full_manual_stat` FROM `count"& _ 
                "s`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As KP_BoardsDataSet.countsDataTable) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As KP_BoardsDataSet.countsDataTable) As Integer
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
    Partial Public Class KPZonesTableAdapter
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
            tableMapping.DataSetTable = "KPZones"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("ZoneNum", "ZoneNum")
            tableMapping.ColumnMappings.Add("ZoneName", "ZoneName")
            tableMapping.ColumnMappings.Add("KP0", "KP0")
            tableMapping.ColumnMappings.Add("KP1", "KP1")
            tableMapping.ColumnMappings.Add("KP2", "KP2")
            tableMapping.ColumnMappings.Add("KP3", "KP3")
            tableMapping.ColumnMappings.Add("KP4", "KP4")
            tableMapping.ColumnMappings.Add("KP5", "KP5")
            tableMapping.ColumnMappings.Add("KP6", "KP6")
            tableMapping.ColumnMappings.Add("KP7", "KP7")
            tableMapping.ColumnMappings.Add("KP8", "KP8")
            tableMapping.ColumnMappings.Add("KP9", "KP9")
            tableMapping.ColumnMappings.Add("KP10", "KP10")
            tableMapping.ColumnMappings.Add("KP11", "KP11")
            tableMapping.ColumnMappings.Add("KP12", "KP12")
            tableMapping.ColumnMappings.Add("KP13", "KP13")
            tableMapping.ColumnMappings.Add("KP14", "KP14")
            tableMapping.ColumnMappings.Add("KP15", "KP15")
            tableMapping.ColumnMappings.Add("KP16", "KP16")
            tableMapping.ColumnMappings.Add("KP17", "KP17")
            tableMapping.ColumnMappings.Add("KP18", "KP18")
            tableMapping.ColumnMappings.Add("KP19", "KP19")
            tableMapping.ColumnMappings.Add("KP20", "KP20")
            tableMapping.ColumnMappings.Add("KP21", "KP21")
            tableMapping.ColumnMappings.Add("KP22", "KP22")
            tableMapping.ColumnMappings.Add("KP23", "KP23")
            tableMapping.ColumnMappings.Add("KP24", "KP24")
            tableMapping.ColumnMappings.Add("KP25", "KP25")
            tableMapping.ColumnMappings.Add("KP26", "KP26")
            tableMapping.ColumnMappings.Add("KP27", "KP27")
            tableMapping.ColumnMappings.Add("KP28", "KP28")
            tableMapping.ColumnMappings.Add("KP29", "KP29")
            tableMapping.ColumnMappings.Add("KP30", "KP30")
            tableMapping.ColumnMappings.Add("KP31", "KP31")
            tableMapping.ColumnMappings.Add("KP32", "KP32")
            tableMapping.ColumnMappings.Add("relay", "relay")
            tableMapping.ColumnMappings.Add("timer_enable", "timer_enable")
            tableMapping.ColumnMappings.Add("fl1", "fl1")
            tableMapping.ColumnMappings.Add("fl2", "fl2")
            tableMapping.ColumnMappings.Add("fl3", "fl3")
            tableMapping.ColumnMappings.Add("fl4", "fl4")
            tableMapping.ColumnMappings.Add("fl5", "fl5")
            tableMapping.ColumnMappings.Add("fl6", "fl6")
            tableMapping.ColumnMappings.Add("fl7", "fl7")
            tableMapping.ColumnMappings.Add("fl8", "fl8")
            tableMapping.ColumnMappings.Add("f1name", "f1name")
            tableMapping.ColumnMappings.Add("f2name", "f2name")
            tableMapping.ColumnMappings.Add("f3name", "f3name")
            tableMapping.ColumnMappings.Add("f4name", "f4name")
            tableMapping.ColumnMappings.Add("f5name", "f5name")
            tableMapping.ColumnMappings.Add("f6name", "f6name")
            tableMapping.ColumnMappings.Add("f7name", "f7name")
            tableMapping.ColumnMappings.Add("f8name", "f8name")
            tableMapping.ColumnMappings.Add("f1time", "f1time")
            tableMapping.ColumnMappings.Add("f2time", "f2time")
            tableMapping.ColumnMappings.Add("f3time", "f3time")
            tableMapping.ColumnMappings.Add("f4time", "f4time")
            tableMapping.ColumnMappings.Add("f5time", "f5time")
            tableMapping.ColumnMappings.Add("f6time", "f6time")
            tableMapping.ColumnMappings.Add("f7time", "f7time")
            tableMapping.ColumnMappings.Add("f8time", "f8time")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `KPZones` WHERE ((`ID` = ?) AND ((? = 1 AND `ZoneNum` IS NULL) OR (`"& _ 
                "ZoneNum` = ?)) AND ((? = 1 AND `ZoneName` IS NULL) OR (`ZoneName` = ?)) AND ((? "& _ 
                "= 1 AND `KP0` IS NULL) OR (`KP0` = ?)) AND ((? = 1 AND `KP1` IS NULL) OR (`KP1` "& _ 
                "= ?)) AND ((? = 1 AND `KP2` IS NULL) OR (`KP2` = ?)) AND ((? = 1 AND `KP3` IS NU"& _ 
                "LL) OR (`KP3` = ?)) AND ((? = 1 AND `KP4` IS NULL) OR (`KP4` = ?)) AND ((? = 1 A"& _ 
                "ND `KP5` IS NULL) OR (`KP5` = ?)) AND ((? = 1 AND `KP6` IS NULL) OR (`KP6` = ?))"& _ 
                " AND ((? = 1 AND `KP7` IS NULL) OR (`KP7` = ?)) AND ((? = 1 AND `KP8` IS NULL) O"& _ 
                "R (`KP8` = ?)) AND ((? = 1 AND `KP9` IS NULL) OR (`KP9` = ?)) AND ((? = 1 AND `K"& _ 
                "P10` IS NULL) OR (`KP10` = ?)) AND ((? = 1 AND `KP11` IS NULL) OR (`KP11` = ?)) "& _ 
                "AND ((? = 1 AND `KP12` IS NULL) OR (`KP12` = ?)) AND ((? = 1 AND `KP13` IS NULL)"& _ 
                " OR (`KP13` = ?)) AND ((? = 1 AND `KP14` IS NULL) OR (`KP14` = ?)) AND ((? = 1 A"& _ 
                "ND `KP15` IS NULL) OR (`KP15` = ?)) AND ((? = 1 AND `KP16` IS NULL) OR (`KP16` ="& _ 
                " ?)) AND ((? = 1 AND `KP17` IS NULL) OR (`KP17` = ?)) AND ((? = 1 AND `KP18` IS "& _ 
                "NULL) OR (`KP18` = ?)) AND ((? = 1 AND `KP19` IS NULL) OR (`KP19` = ?)) AND ((? "& _ 
                "= 1 AND `KP20` IS NULL) OR (`KP20` = ?)) AND ((? = 1 AND `KP21` IS NULL) OR (`KP"& _ 
                "21` = ?)) AND ((? = 1 AND `KP22` IS NULL) OR (`KP22` = ?)) AND ((? = 1 AND `KP23"& _ 
                "` IS NULL) OR (`KP23` = ?)) AND ((? = 1 AND `KP24` IS NULL) OR (`KP24` = ?)) AND"& _ 
                " ((? = 1 AND `KP25` IS NULL) OR (`KP25` = ?)) AND ((? = 1 AND `KP26` IS NULL) OR"& _ 
                " (`KP26` = ?)) AND ((? = 1 AND `KP27` IS NULL) OR (`KP27` = ?)) AND ((? = 1 AND "& _ 
                "`KP28` IS NULL) OR (`KP28` = ?)) AND ((? = 1 AND `KP29` IS NULL) OR (`KP29` = ?)"& _ 
                ") AND ((? = 1 AND `KP30` IS NULL) OR (`KP30` = ?)) AND ((? = 1 AND `KP31` IS NUL"& _ 
                "L) OR (`KP31` = ?)) AND ((? = 1 AND `KP32` IS NULL) OR (`KP32` = ?)) AND ((? = 1"& _ 
                " AND `relay` IS NULL) OR (`relay` = ?)) AND ((? = 1 AND `timer_enable` IS NULL) "& _ 
                "OR (`timer_enable` = ?)) AND ((? = 1 AND `fl1` IS NULL) OR (`fl1` = ?)) AND ((? "& _ 
                "= 1 AND `fl2` IS NULL) OR (`fl2` = ?)) AND ((? = 1 AND `fl3` IS NULL) OR (`fl3` "& _ 
                "= ?)) AND ((? = 1 AND `fl4` IS NULL) OR (`fl4` = ?)) AND ((? = 1 AND `fl5` IS NU"& _ 
                "LL) OR (`fl5` = ?)) AND ((? = 1 AND `fl6` IS NULL) OR (`fl6` = ?)) AND ((? = 1 A"& _ 
                "ND `fl7` IS NULL) OR (`fl7` = ?)) AND ((? = 1 AND `fl8` IS NULL) OR (`fl8` = ?))"& _ 
                " AND ((? = 1 AND `f1name` IS NULL) OR (`f1name` = ?)) AND ((? = 1 AND `f2name` I"& _ 
                "S NULL) OR (`f2name` = ?)) AND ((? = 1 AND `f3name` IS NULL) OR (`f3name` = ?)) "& _ 
                "AND ((? = 1 AND `f4name` IS NULL) OR (`f4name` = ?)) AND ((? = 1 AND `f5name` IS"& _ 
                " NULL) OR (`f5name` = ?)) AND ((? = 1 AND `f6name` IS NULL) OR (`f6name` = ?)) A"& _ 
                "ND ((? = 1 AND `f7name` IS NULL) OR (`f7name` = ?)) AND ((? = 1 AND `f8name` IS "& _ 
                "NULL) OR (`f8name` = ?)) AND ((? = 1 AND `f1time` IS NULL) OR (`f1time` = ?)) AN"& _ 
                "D ((? = 1 AND `f2time` IS NULL) OR (`f2time` = ?)) AND ((? = 1 AND `f3time` IS N"& _ 
                "ULL) OR (`f3time` = ?)) AND ((? = 1 AND `f4time` IS NULL) OR (`f4time` = ?)) AND"& _ 
                " ((? = 1 AND `f5time` IS NULL) OR (`f5time` = ?)) AND ((? = 1 AND `f6time` IS NU"& _ 
                "LL) OR (`f6time` = ?)) AND ((? = 1 AND `f7time` IS NULL) OR (`f7time` = ?)) AND "& _ 
                "((? = 1 AND `f8time` IS NULL) OR (`f8time` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZoneNum", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ZoneNum", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZoneName", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ZoneName", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP0", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP0", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP7", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP7", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP8", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP8", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP9", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP9", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP10", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP10", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP11", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP11", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP12", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP12", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP13", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP13", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP14", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP14", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP15", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP15", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP16", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP16", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP17", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP17", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP18", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP18", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP19", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP19", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP20", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP20", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP21", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP21", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP22", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP22", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP23", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP23", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP24", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP24", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP25", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP25", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP26", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP26", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP27", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP27", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP28", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP28", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP29", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP29", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP30", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP30", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP31", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP31", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP32", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP32", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "relay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "relay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "timer_enable", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "timer_enable", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl7", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl7", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl8", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl8", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f1name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f1name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f2name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f2name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f3name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f3name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f4name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f4name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f5name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f5name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f6name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f6name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f7name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f7name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f8name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f8name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f1time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f1time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f2time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f2time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f3time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f3time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f4time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f4time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f5time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f5time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f6time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f6time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f7time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f7time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f8time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f8time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `KPZones` (`ZoneNum`, `ZoneName`, `KP0`, `KP1`, `KP2`, `KP3`, `KP4`,"& _ 
                " `KP5`, `KP6`, `KP7`, `KP8`, `KP9`, `KP10`, `KP11`, `KP12`, `KP13`, `KP14`, `KP1"& _ 
                "5`, `KP16`, `KP17`, `KP18`, `KP19`, `KP20`, `KP21`, `KP22`, `KP23`, `KP24`, `KP2"& _ 
                "5`, `KP26`, `KP27`, `KP28`, `KP29`, `KP30`, `KP31`, `KP32`, `relay`, `timer_enab"& _ 
                "le`, `fl1`, `fl2`, `fl3`, `fl4`, `fl5`, `fl6`, `fl7`, `fl8`, `f1name`, `f2name`,"& _ 
                " `f3name`, `f4name`, `f5name`, `f6name`, `f7name`, `f8name`, `f1time`, `f2time`,"& _ 
                " `f3time`, `f4time`, `f5time`, `f6time`, `f7time`, `f8time`) VALUES (?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ZoneNum", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ZoneName", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP0", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP9", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP11", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP12", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP13", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP14", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP15", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP16", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP17", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP18", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP19", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP20", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP21", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP22", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP23", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP24", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP25", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP26", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP27", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP28", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP29", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP30", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP31", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP32", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "relay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "timer_enable", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f1name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f2name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f3name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f4name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f5name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f6name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f7name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f8name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f1time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f2time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f3time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f4time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f5time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f6time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f7time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f8time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `KPZones` SET `ZoneNum` = ?, `ZoneName` = ?, `KP0` = ?, `KP1` = ?, `KP2` "& _ 
                "= ?, `KP3` = ?, `KP4` = ?, `KP5` = ?, `KP6` = ?, `KP7` = ?, `KP8` = ?, `KP9` = ?"& _ 
                ", `KP10` = ?, `KP11` = ?, `KP12` = ?, `KP13` = ?, `KP14` = ?, `KP15` = ?, `KP16`"& _ 
                " = ?, `KP17` = ?, `KP18` = ?, `KP19` = ?, `KP20` = ?, `KP21` = ?, `KP22` = ?, `K"& _ 
                "P23` = ?, `KP24` = ?, `KP25` = ?, `KP26` = ?, `KP27` = ?, `KP28` = ?, `KP29` = ?"& _ 
                ", `KP30` = ?, `KP31` = ?, `KP32` = ?, `relay` = ?, `timer_enable` = ?, `fl1` = ?"& _ 
                ", `fl2` = ?, `fl3` = ?, `fl4` = ?, `fl5` = ?, `fl6` = ?, `fl7` = ?, `fl8` = ?, `"& _ 
                "f1name` = ?, `f2name` = ?, `f3name` = ?, `f4name` = ?, `f5name` = ?, `f6name` = "& _ 
                "?, `f7name` = ?, `f8name` = ?, `f1time` = ?, `f2time` = ?, `f3time` = ?, `f4time"& _ 
                "` = ?, `f5time` = ?, `f6time` = ?, `f7time` = ?, `f8time` = ? WHERE ((`ID` = ?) "& _ 
                "AND ((? = 1 AND `ZoneNum` IS NULL) OR (`ZoneNum` = ?)) AND ((? = 1 AND `ZoneName"& _ 
                "` IS NULL) OR (`ZoneName` = ?)) AND ((? = 1 AND `KP0` IS NULL) OR (`KP0` = ?)) A"& _ 
                "ND ((? = 1 AND `KP1` IS NULL) OR (`KP1` = ?)) AND ((? = 1 AND `KP2` IS NULL) OR "& _ 
                "(`KP2` = ?)) AND ((? = 1 AND `KP3` IS NULL) OR (`KP3` = ?)) AND ((? = 1 AND `KP4"& _ 
                "` IS NULL) OR (`KP4` = ?)) AND ((? = 1 AND `KP5` IS NULL) OR (`KP5` = ?)) AND (("& _ 
                "? = 1 AND `KP6` IS NULL) OR (`KP6` = ?)) AND ((? = 1 AND `KP7` IS NULL) OR (`KP7"& _ 
                "` = ?)) AND ((? = 1 AND `KP8` IS NULL) OR (`KP8` = ?)) AND ((? = 1 AND `KP9` IS "& _ 
                "NULL) OR (`KP9` = ?)) AND ((? = 1 AND `KP10` IS NULL) OR (`KP10` = ?)) AND ((? ="& _ 
                " 1 AND `KP11` IS NULL) OR (`KP11` = ?)) AND ((? = 1 AND `KP12` IS NULL) OR (`KP1"& _ 
                "2` = ?)) AND ((? = 1 AND `KP13` IS NULL) OR (`KP13` = ?)) AND ((? = 1 AND `KP14`"& _ 
                " IS NULL) OR (`KP14` = ?)) AND ((? = 1 AND `KP15` IS NULL) OR (`KP15` = ?)) AND "& _ 
                "((? = 1 AND `KP16` IS NULL) OR (`KP16` = ?)) AND ((? = 1 AND `KP17` IS NULL) OR "& _ 
                "(`KP17` = ?)) AND ((? = 1 AND `KP18` IS NULL) OR (`KP18` = ?)) AND ((? = 1 AND `"& _ 
                "KP19` IS NULL) OR (`KP19` = ?)) AND ((? = 1 AND `KP20` IS NULL) OR (`KP20` = ?))"& _ 
                " AND ((? = 1 AND `KP21` IS NULL) OR (`KP21` = ?)) AND ((? = 1 AND `KP22` IS NULL"& _ 
                ") OR (`KP22` = ?)) AND ((? = 1 AND `KP23` IS NULL) OR (`KP23` = ?)) AND ((? = 1 "& _ 
                "AND `KP24` IS NULL) OR (`KP24` = ?)) AND ((? = 1 AND `KP25` IS NULL) OR (`KP25` "& _ 
                "= ?)) AND ((? = 1 AND `KP26` IS NULL) OR (`KP26` = ?)) AND ((? = 1 AND `KP27` IS"& _ 
                " NULL) OR (`KP27` = ?)) AND ((? = 1 AND `KP28` IS NULL) OR (`KP28` = ?)) AND ((?"& _ 
                " = 1 AND `KP29` IS NULL) OR (`KP29` = ?)) AND ((? = 1 AND `KP30` IS NULL) OR (`K"& _ 
                "P30` = ?)) AND ((? = 1 AND `KP31` IS NULL) OR (`KP31` = ?)) AND ((? = 1 AND `KP3"& _ 
                "2` IS NULL) OR (`KP32` = ?)) AND ((? = 1 AND `relay` IS NULL) OR (`relay` = ?)) "& _ 
                "AND ((? = 1 AND `timer_enable` IS NULL) OR (`timer_enable` = ?)) AND ((? = 1 AND"& _ 
                " `fl1` IS NULL) OR (`fl1` = ?)) AND ((? = 1 AND `fl2` IS NULL) OR (`fl2` = ?)) A"& _ 
                "ND ((? = 1 AND `fl3` IS NULL) OR (`fl3` = ?)) AND ((? = 1 AND `fl4` IS NULL) OR "& _ 
                "(`fl4` = ?)) AND ((? = 1 AND `fl5` IS NULL) OR (`fl5` = ?)) AND ((? = 1 AND `fl6"& _ 
                "` IS NULL) OR (`fl6` = ?)) AND ((? = 1 AND `fl7` IS NULL) OR (`fl7` = ?)) AND (("& _ 
                "? = 1 AND `fl8` IS NULL) OR (`fl8` = ?)) AND ((? = 1 AND `f1name` IS NULL) OR (`"& _ 
                "f1name` = ?)) AND ((? = 1 AND `f2name` IS NULL) OR (`f2name` = ?)) AND ((? = 1 A"& _ 
                "ND `f3name` IS NULL) OR (`f3name` = ?)) AND ((? = 1 AND `f4name` IS NULL) OR (`f"& _ 
                "4name` = ?)) AND ((? = 1 AND `f5name` IS NULL) OR (`f5name` = ?)) AND ((? = 1 AN"& _ 
                "D `f6name` IS NULL) OR (`f6name` = ?)) AND ((? = 1 AND `f7name` IS NULL) OR (`f7"& _ 
                "name` = ?)) AND ((? = 1 AND `f8name` IS NULL) OR (`f8name` = ?)) AND ((? = 1 AND"& _ 
                " `f1time` IS NULL) OR (`f1time` = ?)) AND ((? = 1 AND `f2time` IS NULL) OR (`f2t"& _ 
                "ime` = ?)) AND ((? = 1 AND `f3time` IS NULL) OR (`f3time` = ?)) AND ((? = 1 AND "& _ 
                "`f4time` IS NULL) OR (`f4time` = ?)) AND ((? = 1 AND `f5time` IS NULL) OR (`f5ti"& _ 
                "me` = ?)) AND ((? = 1 AND `f6time` IS NULL) OR (`f6time` = ?)) AND ((? = 1 AND `"& _ 
                "f7time` IS NULL) OR (`f7time` = ?)) AND ((? = 1 AND `f8time` IS NULL) OR (`f8tim"& _ 
                "e` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ZoneNum", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ZoneName", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP0", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP9", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP11", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP12", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP13", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP14", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP15", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP16", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP17", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP18", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP19", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP20", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP21", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP22", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP23", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP24", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP25", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP26", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP27", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP28", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP29", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP30", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP31", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP32", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "relay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "timer_enable", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f1name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f2name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f3name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f4name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f5name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f6name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f7name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f8name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f1time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f2time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f3time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f4time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f5time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f6time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f7time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f8time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZoneNum", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ZoneNum", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ZoneName", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ZoneName", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP0", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP0", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP7", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP7", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP8", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP8", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP9", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP9", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP10", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP10", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP11", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP11", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP12", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP12", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP13", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP13", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP14", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP14", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP15", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP15", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP16", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP16", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP17", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP17", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP18", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP18", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP19", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP19", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP20", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP20", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP21", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP21", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP22", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP22", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP23", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP23", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP24", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP24", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP25", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP25", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP26", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP26", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP27", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP27", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP28", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP28", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP29", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP29", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP30", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP30", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP31", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP31", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KP32", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "KP32", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "relay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "relay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "timer_enable", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "timer_enable", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl7", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl7", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fl8", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "fl8", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f1name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f1name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f2name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f2name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f3name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f3name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f4name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f4name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f5name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f5name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f6name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f6name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f7name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f7name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f8name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "f8name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f1time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f1time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f2time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f2time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f3time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f3time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f4time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f4time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f5time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f5time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f6time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f6time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f7time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f7time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "f8time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.UInt16, "f8time", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.KP_BoardsConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ID`, `ZoneNum`, `ZoneName`, `KP0`, `KP1`, `KP2`, `KP3`, `KP4`, `KP5`, `K"& _ 
                "P6`, `KP7`, `KP8`, `KP9`, `KP10`, `KP11`, `KP12`, `KP13`, `KP14`, `KP15`, `KP16`"& _ 
                ", `KP17`, `KP18`, `KP19`, `KP20`, `KP21`, `KP22`, `KP23`, `KP24`, `KP25`, `KP26`"& _ 
                ", `KP27`, `KP28`, `KP29`, `KP30`, `KP31`, `KP32`, `relay`, `timer_enable`, `fl1`"& _ 
                ", `fl2`, `fl3`, `fl4`, `fl5`, `fl6`, `fl7`, `fl8`, `f1name`, `f2name`, `f3name`,"& _ 
                " `f4name`, `f5name`, `f6name`, `f7name`, `f8name`, `f1time`, `f2time`, `f3time`,"& _ 
                " `f4time`, `f5time`, `f6time`, `f7time`, `f8time` FROM `KPZones`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As KP_BoardsDataSet.KPZonesDataTable) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As KP_BoardsDataSet.KPZonesDataTable) As Integer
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
    Partial Public Class RelaysTableAdapter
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
            tableMapping.DataSetTable = "Relays"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("board", "board")
            tableMapping.ColumnMappings.Add("relay", "relay")
            tableMapping.ColumnMappings.Add("Relay_name", "Relay_name")
            tableMapping.ColumnMappings.Add("state", "state")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Relays` WHERE ((`ID` = ?) AND ((? = 1 AND `board` IS NULL) OR (`boa"& _ 
                "rd` = ?)) AND ((? = 1 AND `relay` IS NULL) OR (`relay` = ?)) AND ((? = 1 AND `Re"& _ 
                "lay_name` IS NULL) OR (`Relay_name` = ?)) AND ((? = 1 AND `state` IS NULL) OR (`"& _ 
                "state` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "relay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "relay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Relay_name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay_name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "state", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "state", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Relays` (`board`, `relay`, `Relay_name`, `state`) VALUES (?, ?, ?, "& _ 
                "?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "relay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay_name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "state", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Relays` SET `board` = ?, `relay` = ?, `Relay_name` = ?, `state` = ? WHER"& _ 
                "E ((`ID` = ?) AND ((? = 1 AND `board` IS NULL) OR (`board` = ?)) AND ((? = 1 AND"& _ 
                " `relay` IS NULL) OR (`relay` = ?)) AND ((? = 1 AND `Relay_name` IS NULL) OR (`R"& _ 
                "elay_name` = ?)) AND ((? = 1 AND `state` IS NULL) OR (`state` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "relay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay_name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "state", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "relay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "relay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Relay_name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Relay_name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "state", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "state", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.KP_BoardsConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ID`, `board`, `relay`, `Relay_name`, `state` FROM `Relays`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As KP_BoardsDataSet.RelaysDataTable) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As KP_BoardsDataSet.RelaysDataTable) As Integer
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
        
        Private _boardsTableAdapter As BoardsTableAdapter
        
        Private _countsTableAdapter As countsTableAdapter
        
        Private _kPZonesTableAdapter As KPZonesTableAdapter
        
        Private _relaysTableAdapter As RelaysTableAdapter
        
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
        Public Property BoardsTableAdapter() As BoardsTableAdapter
            Get
                Return Me._boardsTableAdapter
            End Get
            Set
                Me._boardsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property countsTableAdapter() As countsTableAdapter
            Get
                Return Me._countsTableAdapter
            End Get
            Set
                Me._countsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property KPZonesTableAdapter() As KPZonesTableAdapter
            Get
                Return Me._kPZonesTableAdapter
            End Get
            Set
                Me._kPZonesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RelaysTableAdapter() As RelaysTableAdapter
            Get
                Return Me._relaysTableAdapter
            End Get
            Set
                Me._relaysTableAdapter = value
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
                If ((Not (Me._boardsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._boardsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._boardsTableAdapter.Connection
                End If
                If ((Not (Me._countsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._countsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._countsTableAdapter.Connection
                End If
                If ((Not (Me._kPZonesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kPZonesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kPZonesTableAdapter.Connection
                End If
                If ((Not (Me._relaysTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._relaysTableAdapter.Connection) Is Nothing)) Then
                    Return Me._relaysTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As KP_BoardsDataSet) As Integer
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
            If ((Not (Me._boardsTableAdapter) Is Nothing)  _
                        AndAlso (Me._boardsTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._countsTableAdapter) Is Nothing)  _
                        AndAlso (Me._countsTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._kPZonesTableAdapter) Is Nothing)  _
                        AndAlso (Me._kPZonesTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._relaysTableAdapter) Is Nothing)  _
                        AndAlso (Me._relaysTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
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
                If (Not (Me._boardsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._boardsTableAdapter, Me._boardsTableAdapter.Connection)
                    Me._boardsTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._boardsTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._boardsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._countsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._countsTableAdapter, Me._countsTableAdapter.Connection)
                    Me._countsTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._countsTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._countsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._kPZonesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kPZonesTableAdapter, Me._kPZonesTableAdapter.Connection)
                    Me._kPZonesTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._kPZonesTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._kPZonesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._relaysTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._relaysTableAdapter, Me._relaysTableAdapter.Connection)
                    Me._relaysTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._relaysTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._relaysTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._boardsTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.Boards.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._boardsTableAdapter.Update(rows))
                            allChangedRows.AddRange(rows)
                        End If
                    Next
                End If
                If (Not (Me._countsTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.counts.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._countsTableAdapter.Update(rows))
                            allChangedRows.AddRange(rows)
                        End If
                    Next
                End If
                If (Not (Me._kPZonesTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.KPZones.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._kPZonesTableAdapter.Update(rows))
                            allChangedRows.AddRange(rows)
                        End If
                    Next
                End If
                If (Not (Me._relaysTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.Relays.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._relaysTableAdapter.Update(rows))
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
                If (Not (Me._boardsTableAdapter) Is Nothing) Then
                    Me._boardsTableAdapter.Connection = CType(revertConnections(Me._boardsTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._boardsTableAdapter.Transaction = Nothing
                    Me._boardsTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._countsTableAdapter) Is Nothing) Then
                    Me._countsTableAdapter.Connection = CType(revertConnections(Me._countsTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._countsTableAdapter.Transaction = Nothing
                    Me._countsTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._kPZonesTableAdapter) Is Nothing) Then
                    Me._kPZonesTableAdapter.Connection = CType(revertConnections(Me._kPZonesTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._kPZonesTableAdapter.Transaction = Nothing
                    Me._kPZonesTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._relaysTableAdapter) Is Nothing) Then
                    Me._relaysTableAdapter.Connection = CType(revertConnections(Me._relaysTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._relaysTableAdapter.Transaction = Nothing
                    Me._relaysTableAdapter.Adapter.AcceptChangesDuringUpdate = true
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
