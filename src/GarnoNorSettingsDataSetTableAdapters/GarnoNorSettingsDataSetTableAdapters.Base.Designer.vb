Option Strict Off
Option Explicit On

Namespace GarnoNorSettingsDataSetTableAdapters
    
    '<summary>
    'Represents the connection and commands used to retrieve and save data.
    '</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class SettingsTableAdapter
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
            tableMapping.DataSetTable = "Settings"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("SiteCode", "SiteCode")
            tableMapping.ColumnMappings.Add("KeypadCount", "KeypadCount")
            tableMapping.ColumnMappings.Add("ManagementSoftware", "ManagementSoftware")
            tableMapping.ColumnMappings.Add("KeypadSystem", "KeypadSystem")
            tableMapping.ColumnMappings.Add("AuctionCode", "AuctionCode")
            tableMapping.ColumnMappings.Add("CompanyUnit", "CompanyUnit")
            tableMapping.ColumnMappings.Add("auctionExpo", "auctionExpo")
            tableMapping.ColumnMappings.Add("delqate", "delqate")
            tableMapping.ColumnMappings.Add("SysType", "SysType")
            tableMapping.ColumnMappings.Add("password", "password")
            tableMapping.ColumnMappings.Add("show codes", "show codes")
            tableMapping.ColumnMappings.Add("userpw", "userpw")
            tableMapping.ColumnMappings.Add("DontUseTempCodes", "DontUseTempCodes")
            tableMapping.ColumnMappings.Add("DefaultTimeZone", "DefaultTimeZone")
            tableMapping.ColumnMappings.Add("DefaultAccessZone", "DefaultAccessZone")
            tableMapping.ColumnMappings.Add("DefaultStatus", "DefaultStatus")
            tableMapping.ColumnMappings.Add("DefaultStart", "DefaultStart")
            tableMapping.ColumnMappings.Add("DefaulrExpire", "DefaulrExpire")
            tableMapping.ColumnMappings.Add("RandomDigitCount", "RandomDigitCount")
            tableMapping.ColumnMappings.Add("Use_DST", "Use_DST")
            tableMapping.ColumnMappings.Add("sm_r1_name", "sm_r1_name")
            tableMapping.ColumnMappings.Add("sm_r2_name", "sm_r2_name")
            tableMapping.ColumnMappings.Add("disable_error_messages", "disable_error_messages")
            tableMapping.ColumnMappings.Add("beep_with_access", "beep_with_access")
            tableMapping.ColumnMappings.Add("qb_trans", "qb_trans")
            tableMapping.ColumnMappings.Add("API_mode", "API_mode")
            tableMapping.ColumnMappings.Add("API_corp_code", "API_corp_code")
            tableMapping.ColumnMappings.Add("API_Loc_code", "API_Loc_code")
            tableMapping.ColumnMappings.Add("API_Username", "API_Username")
            tableMapping.ColumnMappings.Add("API_password", "API_password")
            tableMapping.ColumnMappings.Add("API_Last_Update", "API_Last_Update")
            tableMapping.ColumnMappings.Add("dont_delete_units", "dont_delete_units")
            tableMapping.ColumnMappings.Add("Sysman_IP", "Sysman_IP")
            tableMapping.ColumnMappings.Add("Sysman_Port", "Sysman_Port")
            tableMapping.ColumnMappings.Add("sysman_subnet_mask", "sysman_subnet_mask")
            tableMapping.ColumnMappings.Add("sysman_default_gateway", "sysman_default_gateway")
            tableMapping.ColumnMappings.Add("sysman_actual_address", "sysman_actual_address")
            tableMapping.ColumnMappings.Add("windows_time_auto_update", "windows_time_auto_update")
            tableMapping.ColumnMappings.Add("Wifi_band", "Wifi_band")
            tableMapping.ColumnMappings.Add("Wifi_name", "Wifi_name")
            tableMapping.ColumnMappings.Add("Wifi_security_mode", "Wifi_security_mode")
            tableMapping.ColumnMappings.Add("Wifi_PW", "Wifi_PW")
            tableMapping.ColumnMappings.Add("lan_wan", "lan_wan")
            tableMapping.ColumnMappings.Add("sm_polling_ad1", "sm_polling_ad1")
            tableMapping.ColumnMappings.Add("sm_polling_ad2", "sm_polling_ad2")
            tableMapping.ColumnMappings.Add("sm_polling_ad3", "sm_polling_ad3")
            tableMapping.ColumnMappings.Add("sm_polling_ad4", "sm_polling_ad4")
            tableMapping.ColumnMappings.Add("Actual_sm_ad1", "Actual_sm_ad1")
            tableMapping.ColumnMappings.Add("Actual_sm_ad2", "Actual_sm_ad2")
            tableMapping.ColumnMappings.Add("Actual_sm_ad3", "Actual_sm_ad3")
            tableMapping.ColumnMappings.Add("Actual_sm_ad4", "Actual_sm_ad4")
            tableMapping.ColumnMappings.Add("show_visitors_btn", "show_visitors_btn")
            tableMapping.ColumnMappings.Add("DDNS_provider", "DDNS_provider")
            tableMapping.ColumnMappings.Add("sysman_dns", "sysman_dns")
            tableMapping.ColumnMappings.Add("cellular_data_saver", "cellular_data_saver")
            tableMapping.ColumnMappings.Add("codiceii", "codiceii")
            tableMapping.ColumnMappings.Add("Codice_enable_all", "Codice_enable_all")
            tableMapping.ColumnMappings.Add("ping_site", "ping_site")
            tableMapping.ColumnMappings.Add("Download_required", "Download_required")
            tableMapping.ColumnMappings.Add("Tibbo_mac", "Tibbo_mac")
            tableMapping.ColumnMappings.Add("IP_protocol", "IP_protocol")
            tableMapping.ColumnMappings.Add("Is_remote_sysman", "Is_remote_sysman")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Settings` WHERE ((`ID` = ?) AND ((? = 1 AND `SiteCode` IS NULL) OR "& _ 
                "(`SiteCode` = ?)) AND ((? = 1 AND `KeypadCount` IS NULL) OR (`KeypadCount` = ?))"& _ 
                " AND ((? = 1 AND `ManagementSoftware` IS NULL) OR (`ManagementSoftware` = ?)) AN"& _ 
                "D ((? = 1 AND `KeypadSystem` IS NULL) OR (`KeypadSystem` = ?)) AND ((? = 1 AND `"& _ 
                "AuctionCode` IS NULL) OR (`AuctionCode` = ?)) AND ((? = 1 AND `CompanyUnit` IS N"& _ 
                "ULL) OR (`CompanyUnit` = ?)) AND ((? = 1 AND `auctionExpo` IS NULL) OR (`auction"& _ 
                "Expo` = ?)) AND ((? = 1 AND `delqate` IS NULL) OR (`delqate` = ?)) AND ((? = 1 A"& _ 
                "ND `SysType` IS NULL) OR (`SysType` = ?)) AND ((? = 1 AND `password` IS NULL) OR"& _ 
                " (`password` = ?)) AND ((? = 1 AND `show codes` IS NULL) OR (`show codes` = ?)) "& _ 
                "AND ((? = 1 AND `userpw` IS NULL) OR (`userpw` = ?)) AND ((? = 1 AND `DontUseTem"& _ 
                "pCodes` IS NULL) OR (`DontUseTempCodes` = ?)) AND ((? = 1 AND `DefaultTimeZone` "& _ 
                "IS NULL) OR (`DefaultTimeZone` = ?)) AND ((? = 1 AND `DefaultAccessZone` IS NULL"& _ 
                ") OR (`DefaultAccessZone` = ?)) AND ((? = 1 AND `DefaultStatus` IS NULL) OR (`De"& _ 
                "faultStatus` = ?)) AND ((? = 1 AND `DefaultStart` IS NULL) OR (`DefaultStart` = "& _ 
                "?)) AND ((? = 1 AND `DefaulrExpire` IS NULL) OR (`DefaulrExpire` = ?)) AND ((? ="& _ 
                " 1 AND `RandomDigitCount` IS NULL) OR (`RandomDigitCount` = ?)) AND ((? = 1 AND "& _ 
                "`Use_DST` IS NULL) OR (`Use_DST` = ?)) AND ((? = 1 AND `sm_r1_name` IS NULL) OR "& _ 
                "(`sm_r1_name` = ?)) AND ((? = 1 AND `sm_r2_name` IS NULL) OR (`sm_r2_name` = ?))"& _ 
                " AND ((? = 1 AND `disable_error_messages` IS NULL) OR (`disable_error_messages` "& _ 
                "= ?)) AND ((? = 1 AND `beep_with_access` IS NULL) OR (`beep_with_access` = ?)) A"& _ 
                "ND ((? = 1 AND `qb_trans` IS NULL) OR (`qb_trans` = ?)) AND ((? = 1 AND `API_mod"& _ 
                "e` IS NULL) OR (`API_mode` = ?)) AND ((? = 1 AND `API_corp_code` IS NULL) OR (`A"& _ 
                "PI_corp_code` = ?)) AND ((? = 1 AND `API_Loc_code` IS NULL) OR (`API_Loc_code` ="& _ 
                " ?)) AND ((? = 1 AND `API_Username` IS NULL) OR (`API_Username` = ?)) AND ((? = "& _ 
                "1 AND `API_password` IS NULL) OR (`API_password` = ?)) AND ((? = 1 AND `API_Last"& _ 
                "_Update` IS NULL) OR (`API_Last_Update` = ?)) AND ((? = 1 AND `dont_delete_units"& _ 
                "` IS NULL) OR (`dont_delete_units` = ?)) AND ((? = 1 AND `Sysman_IP` IS NULL) OR"& _ 
                " (`Sysman_IP` = ?)) AND ((? = 1 AND `Sysman_Port` IS NULL) OR (`Sysman_Port` = ?"& _ 
                ")) AND ((? = 1 AND `sysman_subnet_mask` IS NULL) OR (`sysman_subnet_mask` = ?)) "& _ 
                "AND ((? = 1 AND `sysman_default_gateway` IS NULL) OR (`sysman_default_gateway` ="& _ 
                " ?)) AND ((? = 1 AND `sysman_actual_address` IS NULL) OR (`sysman_actual_address"& _ 
                "` = ?)) AND ((? = 1 AND `windows_time_auto_update` IS NULL) OR (`windows_time_au"& _ 
                "to_update` = ?)) AND ((? = 1 AND `Wifi_band` IS NULL) OR (`Wifi_band` = ?)) AND "& _ 
                "((? = 1 AND `Wifi_name` IS NULL) OR (`Wifi_name` = ?)) AND ((? = 1 AND `Wifi_sec"& _ 
                "urity_mode` IS NULL) OR (`Wifi_security_mode` = ?)) AND ((? = 1 AND `Wifi_PW` IS"& _ 
                " NULL) OR (`Wifi_PW` = ?)) AND ((? = 1 AND `lan_wan` IS NULL) OR (`lan_wan` = ?)"& _ 
                ") AND ((? = 1 AND `sm_polling_ad1` IS NULL) OR (`sm_polling_ad1` = ?)) AND ((? ="& _ 
                " 1 AND `sm_polling_ad2` IS NULL) OR (`sm_polling_ad2` = ?)) AND ((? = 1 AND `sm_"& _ 
                "polling_ad3` IS NULL) OR (`sm_polling_ad3` = ?)) AND ((? = 1 AND `sm_polling_ad4"& _ 
                "` IS NULL) OR (`sm_polling_ad4` = ?)) AND ((? = 1 AND `Actual_sm_ad1` IS NULL) O"& _ 
                "R (`Actual_sm_ad1` = ?)) AND ((? = 1 AND `Actual_sm_ad2` IS NULL) OR (`Actual_sm"& _ 
                "_ad2` = ?)) AND ((? = 1 AND `Actual_sm_ad3` IS NULL) OR (`Actual_sm_ad3` = ?)) A"& _ 
                "ND ((? = 1 AND `Actual_sm_ad4` IS NULL) OR (`Actual_sm_ad4` = ?)) AND ((? = 1 AN"& _ 
                "D `show_visitors_btn` IS NULL) OR (`show_visitors_btn` = ?)) AND ((? = 1 AND `DD"& _ 
                "NS_provider` IS NULL) OR (`DDNS_provider` = ?)) AND ((? = 1 AND `sysman_dns` IS "& _ 
                "NULL) OR (`sysman_dns` = ?)) AND ((? = 1 AND `cellular_data_saver` IS NULL) OR ("& _ 
                "`cellular_data_saver` = ?)) AND ((? = 1 AND `codiceii` IS NULL) OR (`codiceii` ="& _ 
                " ?)) AND ((? = 1 AND `Codice_enable_all` IS NULL) OR (`Codice_enable_all` = ?)) "& _ 
                "AND ((? = 1 AND `ping_site` IS NULL) OR (`ping_site` = ?)) AND ((? = 1 AND `Down"& _ 
                "load_required` IS NULL) OR (`Download_required` = ?)) AND ((? = 1 AND `Tibbo_mac"& _ 
                "` IS NULL) OR (`Tibbo_mac` = ?)) AND ((? = 1 AND `IP_protocol` IS NULL) OR (`IP_"& _ 
                "protocol` = ?)) AND ((? = 1 AND `Is_remote_sysman` IS NULL) OR (`Is_remote_sysma"& _ 
                "n` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SiteCode", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "SiteCode", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KeypadCount", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "KeypadCount", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ManagementSoftware", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ManagementSoftware", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KeypadSystem", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KeypadSystem", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AuctionCode", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "AuctionCode", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CompanyUnit", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CompanyUnit", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "auctionExpo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "auctionExpo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "delqate", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "delqate", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SysType", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SysType", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "password", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "password", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "show codes", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "show codes", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "userpw", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "userpw", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DontUseTempCodes", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "DontUseTempCodes", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaultTimeZone", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultTimeZone", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaultAccessZone", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultAccessZone", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaultStatus", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultStatus", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaultStart", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "DefaultStart", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaulrExpire", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "DefaulrExpire", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RandomDigitCount", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "RandomDigitCount", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Use_DST", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Use_DST", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_r1_name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r1_name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_r2_name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r2_name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "disable_error_messages", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "disable_error_messages", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "beep_with_access", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "beep_with_access", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qb_trans", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "qb_trans", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_mode", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "API_mode", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_corp_code", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_corp_code", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_Loc_code", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_Loc_code", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_Username", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_Username", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_password", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_password", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_Last_Update", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "API_Last_Update", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "dont_delete_units", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "dont_delete_units", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Sysman_IP", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Sysman_IP", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Sysman_Port", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Sysman_Port", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_subnet_mask", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_subnet_mask", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_default_gateway", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_default_gateway", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_actual_address", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_actual_address", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "windows_time_auto_update", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "windows_time_auto_update", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Wifi_band", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_band", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Wifi_name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Wifi_security_mode", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_security_mode", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Wifi_PW", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_PW", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lan_wan", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "lan_wan", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_polling_ad1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_polling_ad2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_polling_ad3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_polling_ad4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Actual_sm_ad1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Actual_sm_ad2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Actual_sm_ad3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Actual_sm_ad4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "show_visitors_btn", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "show_visitors_btn", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DDNS_provider", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DDNS_provider", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_dns", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_dns", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "cellular_data_saver", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "cellular_data_saver", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "codiceii", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "codiceii", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Codice_enable_all", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Codice_enable_all", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ping_site", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ping_site", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Download_required", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Download_required", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Tibbo_mac", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Tibbo_mac", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IP_protocol", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "IP_protocol", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Is_remote_sysman", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Is_remote_sysman", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Settings` (`SiteCode`, `KeypadCount`, `ManagementSoftware`, `Keypad"& _ 
                "System`, `AuctionCode`, `CompanyUnit`, `auctionExpo`, `delqate`, `SysType`, `pas"& _ 
                "sword`, `show codes`, `userpw`, `DefaultAccessZone`, `DefaultStart`, `DefaultSta"& _ 
                "tus`, `DefaultTimeZone`, `DontUseTempCodes`, `DefaulrExpire`, `RandomDigitCount`"& _ 
                ", `Use_DST`, `sm_r1_name`, `sm_r2_name`, `disable_error_messages`, `beep_with_ac"& _ 
                "cess`, `qb_trans`, `API_Loc_code`, `API_Username`, `API_corp_code`, `API_mode`, "& _ 
                "`API_password`, `API_Last_Update`, `dont_delete_units`, `Sysman_IP`, `Sysman_Por"& _ 
                "t`, `sysman_default_gateway`, `sysman_subnet_mask`, `sysman_actual_address`, `wi"& _ 
                "ndows_time_auto_update`, `Wifi_PW`, `Wifi_band`, `Wifi_name`, `Wifi_security_mod"& _ 
                "e`, `lan_wan`, `sm_polling_ad1`, `sm_polling_ad2`, `sm_polling_ad3`, `sm_polling"& _ 
                "_ad4`, `Actual_sm_ad1`, `Actual_sm_ad2`, `Actual_sm_ad3`, `Actual_sm_ad4`, `show"& _ 
                "_visitors_btn`, `DDNS_provider`, `sysman_dns`, `cellular_data_saver`, `codiceii`"& _ 
                ", `Codice_enable_all`, `ping_site`, `Download_required`, `Tibbo_mac`, `IP_protoc"& _ 
                "ol`, `Is_remote_sysman`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "SiteCode", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "KeypadCount", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ManagementSoftware", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KeypadSystem", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "AuctionCode", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CompanyUnit", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "auctionExpo", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "delqate", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SysType", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "password", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "show codes", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "userpw", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultAccessZone", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "DefaultStart", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultStatus", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultTimeZone", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "DontUseTempCodes", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "DefaulrExpire", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "RandomDigitCount", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Use_DST", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r1_name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r2_name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "disable_error_messages", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "beep_with_access", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "qb_trans", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_Loc_code", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_Username", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_corp_code", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "API_mode", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_password", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "API_Last_Update", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "dont_delete_units", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Sysman_IP", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Sysman_Port", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_default_gateway", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_subnet_mask", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_actual_address", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "windows_time_auto_update", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_PW", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_band", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_security_mode", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "lan_wan", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "show_visitors_btn", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DDNS_provider", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_dns", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "cellular_data_saver", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "codiceii", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Codice_enable_all", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ping_site", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Download_required", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Tibbo_mac", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "IP_protocol", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Is_remote_sysman", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Settings` SET `SiteCode` = ?, `KeypadCount` = ?, `ManagementSoftware` = "& _ 
                "?, `KeypadSystem` = ?, `AuctionCode` = ?, `CompanyUnit` = ?, `auctionExpo` = ?, "& _ 
                "`delqate` = ?, `SysType` = ?, `password` = ?, `show codes` = ?, `userpw` = ?, `D"& _ 
                "efaultAccessZone` = ?, `DefaultStart` = ?, `DefaultStatus` = ?, `DefaultTimeZone"& _ 
                "` = ?, `DontUseTempCodes` = ?, `DefaulrExpire` = ?, `RandomDigitCount` = ?, `Use"& _ 
                "_DST` = ?, `sm_r1_name` = ?, `sm_r2_name` = ?, `disable_error_messages` = ?, `be"& _ 
                "ep_with_access` = ?, `qb_trans` = ?, `API_Loc_code` = ?, `API_Username` = ?, `AP"& _ 
                "I_corp_code` = ?, `API_mode` = ?, `API_password` = ?, `API_Last_Update` = ?, `do"& _ 
                "nt_delete_units` = ?, `Sysman_IP` = ?, `Sysman_Port` = ?, `sysman_default_gatewa"& _ 
                "y` = ?, `sysman_subnet_mask` = ?, `sysman_actual_address` = ?, `windows_time_aut"& _ 
                "o_update` = ?, `Wifi_PW` = ?, `Wifi_band` = ?, `Wifi_name` = ?, `Wifi_security_m"& _ 
                "ode` = ?, `lan_wan` = ?, `sm_polling_ad1` = ?, `sm_polling_ad2` = ?, `sm_polling"& _ 
                "_ad3` = ?, `sm_polling_ad4` = ?, `Actual_sm_ad1` = ?, `Actual_sm_ad2` = ?, `Actu"& _ 
                "al_sm_ad3` = ?, `Actual_sm_ad4` = ?, `show_visitors_btn` = ?, `DDNS_provider` = "& _ 
                "?, `sysman_dns` = ?, `cellular_data_saver` = ?, `codiceii` = ?, `Codice_enable_a"& _ 
                "ll` = ?, `ping_site` = ?, `Download_required` = ?, `Tibbo_mac` = ?, `IP_protocol"& _ 
                "` = ?, `Is_remote_sysman` = ? WHERE ((`ID` = ?) AND ((? = 1 AND `SiteCode` IS NU"& _ 
                "LL) OR (`SiteCode` = ?)) AND ((? = 1 AND `KeypadCount` IS NULL) OR (`KeypadCount"& _ 
                "` = ?)) AND ((? = 1 AND `ManagementSoftware` IS NULL) OR (`ManagementSoftware` ="& _ 
                " ?)) AND ((? = 1 AND `KeypadSystem` IS NULL) OR (`KeypadSystem` = ?)) AND ((? = "& _ 
                "1 AND `AuctionCode` IS NULL) OR (`AuctionCode` = ?)) AND ((? = 1 AND `CompanyUni"& _ 
                "t` IS NULL) OR (`CompanyUnit` = ?)) AND ((? = 1 AND `auctionExpo` IS NULL) OR (`"& _ 
                "auctionExpo` = ?)) AND ((? = 1 AND `delqate` IS NULL) OR (`delqate` = ?)) AND (("& _ 
                "? = 1 AND `SysType` IS NULL) OR (`SysType` = ?)) AND ((? = 1 AND `password` IS N"& _ 
                "ULL) OR (`password` = ?)) AND ((? = 1 AND `show codes` IS NULL) OR (`show codes`"& _ 
                " = ?)) AND ((? = 1 AND `userpw` IS NULL) OR (`userpw` = ?)) AND ((? = 1 AND `Def"& _ 
                "aultAccessZone` IS NULL) OR (`DefaultAccessZone` = ?)) AND ((? = 1 AND `DefaultS"& _ 
                "tart` IS NULL) OR (`DefaultStart` = ?)) AND ((? = 1 AND `DefaultStatus` IS NULL)"& _ 
                " OR (`DefaultStatus` = ?)) AND ((? = 1 AND `DefaultTimeZone` IS NULL) OR (`Defau"& _ 
                "ltTimeZone` = ?)) AND ((? = 1 AND `DontUseTempCodes` IS NULL) OR (`DontUseTempCo"& _ 
                "des` = ?)) AND ((? = 1 AND `DefaulrExpire` IS NULL) OR (`DefaulrExpire` = ?)) AN"& _ 
                "D ((? = 1 AND `RandomDigitCount` IS NULL) OR (`RandomDigitCount` = ?)) AND ((? ="& _ 
                " 1 AND `Use_DST` IS NULL) OR (`Use_DST` = ?)) AND ((? = 1 AND `sm_r1_name` IS NU"& _ 
                "LL) OR (`sm_r1_name` = ?)) AND ((? = 1 AND `sm_r2_name` IS NULL) OR (`sm_r2_name"& _ 
                "` = ?)) AND ((? = 1 AND `disable_error_messages` IS NULL) OR (`disable_error_mes"& _ 
                "sages` = ?)) AND ((? = 1 AND `beep_with_access` IS NULL) OR (`beep_with_access` "& _ 
                "= ?)) AND ((? = 1 AND `qb_trans` IS NULL) OR (`qb_trans` = ?)) AND ((? = 1 AND `"& _ 
                "API_Loc_code` IS NULL) OR (`API_Loc_code` = ?)) AND ((? = 1 AND `API_Username` I"& _ 
                "S NULL) OR (`API_Username` = ?)) AND ((? = 1 AND `API_corp_code` IS NULL) OR (`A"& _ 
                "PI_corp_code` = ?)) AND ((? = 1 AND `API_mode` IS NULL) OR (`API_mode` = ?)) AND"& _ 
                " ((? = 1 AND `API_password` IS NULL) OR (`API_password` = ?)) AND ((? = 1 AND `A"& _ 
                "PI_Last_Update` IS NULL) OR (`API_Last_Update` = ?)) AND ((? = 1 AND `dont_delet"& _ 
                "e_units` IS NULL) OR (`dont_delete_units` = ?)) AND ((? = 1 AND `Sysman_IP` IS N"& _ 
                "ULL) OR (`Sysman_IP` = ?)) AND ((? = 1 AND `Sysman_Port` IS NULL) OR (`Sysman_Po"& _ 
                "rt` = ?)) AND ((? = 1 AND `sysman_default_gateway` IS NULL) OR (`sysman_default_"& _ 
                "gateway` = ?)) AND ((? = 1 AND `sysman_subnet_mask` IS NULL) OR (`sysman_subnet_"& _ 
                "mask` = ?)) AND ((? = 1 AND `sysman_actual_address` IS NULL) OR (`sysman_actual_"& _ 
                "address` = ?)) AND ((? = 1 AND `windows_time_auto_update` IS NULL) OR (`windows_"& _ 
                "time_auto_update` = ?)) AND ((? = 1 AND `Wifi_PW` IS NULL) OR (`Wifi_PW` = ?)) A"& _ 
                "ND ((? = 1 AND `Wifi_band` IS NULL) OR (`Wifi_band` = ?)) AND ((? = 1 AND `Wifi_"& _ 
                "name` IS NULL) OR (`Wifi_name` = ?)) AND ((? = 1 AND `Wifi_security_mode` IS NUL"& _ 
                "L) OR (`Wifi_security_mode` = ?)) AND ((? = 1 AND `lan_wan` IS NULL) OR (`lan_wa"& _ 
                "n` = ?)) AND ((? = 1 AND `sm_polling_ad1` IS NULL) OR (`sm_polling_ad1` = ?)) AN"& _ 
                "D ((? = 1 AND `sm_polling_ad2` IS NULL) OR (`sm_polling_ad2` = ?)) AND ((? = 1 A"& _ 
                "ND `sm_polling_ad3` IS NULL) OR (`sm_polling_ad3` = ?)) AND ((? = 1 AND `sm_poll"& _ 
                "ing_ad4` IS NULL) OR (`sm_polling_ad4` = ?)) AND ((? = 1 AND `Actual_sm_ad1` IS "& _ 
                "NULL) OR (`Actual_sm_ad1` = ?)) AND ((? = 1 AND `Actual_sm_ad2` IS NULL) OR (`Ac"& _ 
                "tual_sm_ad2` = ?)) AND ((? = 1 AND `Actual_sm_ad3` IS NULL) OR (`Actual_sm_ad3` "& _ 
                "= ?)) AND ((? = 1 AND `Actual_sm_ad4` IS NULL) OR (`Actual_sm_ad4` = ?)) AND ((?"& _ 
                " = 1 AND `show_visitors_btn` IS NULL) OR (`show_visitors_btn` = ?)) AND ((? = 1 "& _ 
                "AND `DDNS_provider` IS NULL) OR (`DDNS_provider` = ?)) AND ((? = 1 AND `sysman_d"& _ 
                "ns` IS NULL) OR (`sysman_dns` = ?)) AND ((? = 1 AND `cellular_data_saver` IS NUL"& _ 
                "L) OR (`cellular_data_saver` = ?)) AND ((? = 1 AND `codiceii` IS NULL) OR (`codi"& _ 
                "ceii` = ?)) AND ((? = 1 AND `Codice_enable_all` IS NULL) OR (`Codice_enable_all`"& _ 
                " = ?)) AND ((? = 1 AND `ping_site` IS NULL) OR (`ping_site` = ?)) AND ((? = 1 AN"& _ 
                "D `Download_required` IS NULL) OR (`Download_required` = ?)) AND ((? = 1 AND `Ti"& _ 
                "bbo_mac` IS NULL) OR (`Tibbo_mac` = ?)) AND ((? = 1 AND `IP_protocol` IS NULL) O"& _ 
                "R (`IP_protocol` = ?)) AND ((? = 1 AND `Is_remote_sysman` IS NULL) OR (`Is_remot"& _ 
                "e_sysman` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "SiteCode", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "KeypadCount", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ManagementSoftware", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KeypadSystem", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "AuctionCode", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CompanyUnit", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "auctionExpo", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "delqate", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SysType", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "password", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "show codes", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "userpw", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultAccessZone", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "DefaultStart", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultStatus", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultTimeZone", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "DontUseTempCodes", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "DefaulrExpire", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "RandomDigitCount", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Use_DST", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r1_name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r2_name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "disable_error_messages", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "beep_with_access", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "qb_trans", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_Loc_code", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_Username", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_corp_code", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "API_mode", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_password", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "API_Last_Update", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "dont_delete_units", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Sysman_IP", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Sysman_Port", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_default_gateway", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_subnet_mask", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_actual_address", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "windows_time_auto_update", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_PW", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_band", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_security_mode", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "lan_wan", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "show_visitors_btn", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DDNS_provider", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_dns", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "cellular_data_saver", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "codiceii", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Codice_enable_all", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ping_site", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Download_required", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Tibbo_mac", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "IP_protocol", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Is_remote_sysman", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SiteCode", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "SiteCode", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KeypadCount", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "KeypadCount", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ManagementSoftware", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ManagementSoftware", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KeypadSystem", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "KeypadSystem", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AuctionCode", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "AuctionCode", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CompanyUnit", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "CompanyUnit", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "auctionExpo", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "auctionExpo", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "delqate", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "delqate", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SysType", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SysType", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "password", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "password", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "show codes", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "show codes", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "userpw", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "userpw", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaultAccessZone", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultAccessZone", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaultStart", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "DefaultStart", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaultStatus", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultStatus", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaultTimeZone", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DefaultTimeZone", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DontUseTempCodes", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "DontUseTempCodes", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefaulrExpire", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "DefaulrExpire", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RandomDigitCount", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "RandomDigitCount", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Use_DST", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Use_DST", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_r1_name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r1_name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_r2_name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r2_name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "disable_error_messages", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "disable_error_messages", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "beep_with_access", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "beep_with_access", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "qb_trans", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "qb_trans", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_Loc_code", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_Loc_code", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_Username", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_Username", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_corp_code", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_corp_code", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_mode", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "API_mode", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_password", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "API_password", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "API_Last_Update", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "API_Last_Update", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "dont_delete_units", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "dont_delete_units", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Sysman_IP", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Sysman_IP", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Sysman_Port", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Sysman_Port", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_default_gateway", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_default_gateway", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_subnet_mask", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_subnet_mask", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_actual_address", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_actual_address", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "windows_time_auto_update", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "windows_time_auto_update", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Wifi_PW", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_PW", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Wifi_band", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_band", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Wifi_name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Wifi_security_mode", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Wifi_security_mode", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "lan_wan", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "lan_wan", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_polling_ad1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_polling_ad2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_polling_ad3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_polling_ad4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_polling_ad4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Actual_sm_ad1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Actual_sm_ad2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Actual_sm_ad3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Actual_sm_ad4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Actual_sm_ad4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "show_visitors_btn", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "show_visitors_btn", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DDNS_provider", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DDNS_provider", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_dns", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_dns", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "cellular_data_saver", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "cellular_data_saver", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "codiceii", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "codiceii", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Codice_enable_all", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Codice_enable_all", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ping_site", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "ping_site", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Download_required", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Download_required", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Tibbo_mac", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Tibbo_mac", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IP_protocol", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "IP_protocol", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Is_remote_sysman", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Is_remote_sysman", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.GarnoNorSettingsConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ID`, `SiteCode`, `KeypadCount`, `ManagementSoftware`, `KeypadSystem`, `A"& _ 
                "uctionCode`, `CompanyUnit`, `auctionExpo`, `delqate`, `SysType`, `password`, `sh"& _ 
                "ow codes`, `userpw`, `DontUseTempCodes`, `DefaultTimeZone`, `DefaultAccessZone`,"& _ 
                " `DefaultStatus`, `DefaultStart`, `DefaulrExpire`, `RandomDigitCount`, `Use_DST`"& _ 
                ", `sm_r1_name`, `sm_r2_name`, `disable_error_messages`, `beep_with_access`, `qb_"& _ 
                "trans`, `API_mode`, `API_corp_code`, `API_Loc_code`, `API_Username`, `API_passwo"& _ 
                "rd`, `API_Last_Update`, `dont_delete_units`, `Sysman_IP`, `Sysman_Port`, `sysman"& _ 
                "_subnet_mask`, `sysman_default_gateway`, `sysman_actual_address`, `windows_time_"& _ 
                "auto_update`, `Wifi_band`, `Wifi_name`, `Wifi_security_mode`, `Wifi_PW`, `lan_wa"& _ 
                "n`, `sm_polling_ad1`, `sm_polling_ad2`, `sm_polling_ad3`, `sm_polling_ad4`, `Act"& _ 
                "ual_sm_ad1`, `Actual_sm_ad2`, `Actual_sm_ad3`, `Actual_sm_ad4`, `show_visitors_b"& _ 
                "tn`, `DDNS_provider`, `sysman_dns`, `cellular_data_saver`, `codiceii`, `Codice_e"& _ 
                "nable_all`, `ping_site`, `Download_required`, `Tibbo_mac`, `IP_protocol`, `Is_re"& _ 
                "mote_sysman` FROM `Settings`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As GarnoNorSettingsDataSet.SettingsDataTable) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As GarnoNorSettingsDataSet.SettingsDataTable) As Integer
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
    Partial Public Class SysManTableAdapter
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
            tableMapping.DataSetTable = "SysMan"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("master_PB_Control", "master_PB_Control")
            tableMapping.ColumnMappings.Add("Auto_pb_Resynk_Time", "Auto_pb_Resynk_Time")
            tableMapping.ColumnMappings.Add("Auto_PB_Resynk_Control", "Auto_PB_Resynk_Control")
            tableMapping.ColumnMappings.Add("Timed_PB_Time", "Timed_PB_Time")
            tableMapping.ColumnMappings.Add("config_Bits", "config_Bits")
            tableMapping.ColumnMappings.Add("DL_Delay", "DL_Delay")
            tableMapping.ColumnMappings.Add("Poll_delay", "Poll_delay")
            tableMapping.ColumnMappings.Add("baud", "baud")
            tableMapping.ColumnMappings.Add("sm_r1_time", "sm_r1_time")
            tableMapping.ColumnMappings.Add("sm_r2_time", "sm_r2_time")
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
            tableMapping.ColumnMappings.Add("kp_baud_rate", "kp_baud_rate")
            tableMapping.ColumnMappings.Add("sysman_port", "sysman_port")
            tableMapping.ColumnMappings.Add("sysman_com_type", "sysman_com_type")
            tableMapping.ColumnMappings.Add("Site_Name", "Site_Name")
            tableMapping.ColumnMappings.Add("mgr_suffix", "mgr_suffix")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `SysMan` WHERE ((`id` = ?) AND ((? = 1 AND `master_PB_Control` IS NU"& _ 
                "LL) OR (`master_PB_Control` = ?)) AND ((? = 1 AND `Auto_pb_Resynk_Time` IS NULL)"& _ 
                " OR (`Auto_pb_Resynk_Time` = ?)) AND ((? = 1 AND `Auto_PB_Resynk_Control` IS NUL"& _ 
                "L) OR (`Auto_PB_Resynk_Control` = ?)) AND ((? = 1 AND `Timed_PB_Time` IS NULL) O"& _ 
                "R (`Timed_PB_Time` = ?)) AND ((? = 1 AND `config_Bits` IS NULL) OR (`config_Bits"& _ 
                "` = ?)) AND ((? = 1 AND `DL_Delay` IS NULL) OR (`DL_Delay` = ?)) AND ((? = 1 AND"& _ 
                " `Poll_delay` IS NULL) OR (`Poll_delay` = ?)) AND ((? = 1 AND `baud` IS NULL) OR"& _ 
                " (`baud` = ?)) AND ((? = 1 AND `sm_r1_time` IS NULL) OR (`sm_r1_time` = ?)) AND "& _ 
                "((? = 1 AND `sm_r2_time` IS NULL) OR (`sm_r2_time` = ?)) AND ((? = 1 AND `sun1on"& _ 
                "` IS NULL) OR (`sun1on` = ?)) AND ((? = 1 AND `sun1off` IS NULL) OR (`sun1off` ="& _ 
                " ?)) AND ((? = 1 AND `sun2on` IS NULL) OR (`sun2on` = ?)) AND ((? = 1 AND `sun2o"& _ 
                "ff` IS NULL) OR (`sun2off` = ?)) AND ((? = 1 AND `mon1on` IS NULL) OR (`mon1on` "& _ 
                "= ?)) AND ((? = 1 AND `mon1off` IS NULL) OR (`mon1off` = ?)) AND ((? = 1 AND `mo"& _ 
                "n2on` IS NULL) OR (`mon2on` = ?)) AND ((? = 1 AND `mon2off` IS NULL) OR (`mon2of"& _ 
                "f` = ?)) AND ((? = 1 AND `tue1on` IS NULL) OR (`tue1on` = ?)) AND ((? = 1 AND `t"& _ 
                "ue1off` IS NULL) OR (`tue1off` = ?)) AND ((? = 1 AND `tue2on` IS NULL) OR (`tue2"& _ 
                "on` = ?)) AND ((? = 1 AND `tue2off` IS NULL) OR (`tue2off` = ?)) AND ((? = 1 AND"& _ 
                " `wed1on` IS NULL) OR (`wed1on` = ?)) AND ((? = 1 AND `wed1off` IS NULL) OR (`we"& _ 
                "d1off` = ?)) AND ((? = 1 AND `wed2on` IS NULL) OR (`wed2on` = ?)) AND ((? = 1 AN"& _ 
                "D `wed2off` IS NULL) OR (`wed2off` = ?)) AND ((? = 1 AND `thu1on` IS NULL) OR (`"& _ 
                "thu1on` = ?)) AND ((? = 1 AND `thu1off` IS NULL) OR (`thu1off` = ?)) AND ((? = 1"& _ 
                " AND `thu2on` IS NULL) OR (`thu2on` = ?)) AND ((? = 1 AND `thu2off` IS NULL) OR "& _ 
                "(`thu2off` = ?)) AND ((? = 1 AND `fri1on` IS NULL) OR (`fri1on` = ?)) AND ((? = "& _ 
                "1 AND `fri1off` IS NULL) OR (`fri1off` = ?)) AND ((? = 1 AND `fri2on` IS NULL) O"& _ 
                "R (`fri2on` = ?)) AND ((? = 1 AND `fri2off` IS NULL) OR (`fri2off` = ?)) AND ((?"& _ 
                " = 1 AND `sat1on` IS NULL) OR (`sat1on` = ?)) AND ((? = 1 AND `sat1off` IS NULL)"& _ 
                " OR (`sat1off` = ?)) AND ((? = 1 AND `sat2on` IS NULL) OR (`sat2on` = ?)) AND (("& _ 
                "? = 1 AND `sat2off` IS NULL) OR (`sat2off` = ?)) AND ((? = 1 AND `sun1on2` IS NU"& _ 
                "LL) OR (`sun1on2` = ?)) AND ((? = 1 AND `sun1off2` IS NULL) OR (`sun1off2` = ?))"& _ 
                " AND ((? = 1 AND `sun2on2` IS NULL) OR (`sun2on2` = ?)) AND ((? = 1 AND `sun2off"& _ 
                "2` IS NULL) OR (`sun2off2` = ?)) AND ((? = 1 AND `mon1on2` IS NULL) OR (`mon1on2"& _ 
                "` = ?)) AND ((? = 1 AND `mon1off2` IS NULL) OR (`mon1off2` = ?)) AND ((? = 1 AND"& _ 
                " `mon2on2` IS NULL) OR (`mon2on2` = ?)) AND ((? = 1 AND `mon2off2` IS NULL) OR ("& _ 
                "`mon2off2` = ?)) AND ((? = 1 AND `tue1on2` IS NULL) OR (`tue1on2` = ?)) AND ((? "& _ 
                "= 1 AND `tue1off2` IS NULL) OR (`tue1off2` = ?)) AND ((? = 1 AND `tue2on2` IS NU"& _ 
                "LL) OR (`tue2on2` = ?)) AND ((? = 1 AND `tue2off2` IS NULL) OR (`tue2off2` = ?))"& _ 
                " AND ((? = 1 AND `wed1on2` IS NULL) OR (`wed1on2` = ?)) AND ((? = 1 AND `wed1off"& _ 
                "2` IS NULL) OR (`wed1off2` = ?)) AND ((? = 1 AND `wed2on2` IS NULL) OR (`wed2on2"& _ 
                "` = ?)) AND ((? = 1 AND `wed2off2` IS NULL) OR (`wed2off2` = ?)) AND ((? = 1 AND"& _ 
                " `thu1on2` IS NULL) OR (`thu1on2` = ?)) AND ((? = 1 AND `thu1off2` IS NULL) OR ("& _ 
                "`thu1off2` = ?)) AND ((? = 1 AND `thu2on2` IS NULL) OR (`thu2on2` = ?)) AND ((? "& _ 
                "= 1 AND `thu2off2` IS NULL) OR (`thu2off2` = ?)) AND ((? = 1 AND `fri1on2` IS NU"& _ 
                "LL) OR (`fri1on2` = ?)) AND ((? = 1 AND `fri1off2` IS NULL) OR (`fri1off2` = ?))"& _ 
                " AND ((? = 1 AND `fri2on2` IS NULL) OR (`fri2on2` = ?)) AND ((? = 1 AND `fri2off"& _ 
                "2` IS NULL) OR (`fri2off2` = ?)) AND ((? = 1 AND `sat1on2` IS NULL) OR (`sat1on2"& _ 
                "` = ?)) AND ((? = 1 AND `sat1off2` IS NULL) OR (`sat1off2` = ?)) AND ((? = 1 AND"& _ 
                " `sat2on2` IS NULL) OR (`sat2on2` = ?)) AND ((? = 1 AND `sat2off2` IS NULL) OR ("& _ 
                "`sat2off2` = ?)) AND ((? = 1 AND `kp_baud_rate` IS NULL) OR (`kp_baud_rate` = ?)"& _ 
                ") AND ((? = 1 AND `sysman_port` IS NULL) OR (`sysman_port` = ?)) AND ((? = 1 AND"& _ 
                " `sysman_com_type` IS NULL) OR (`sysman_com_type` = ?)) AND ((? = 1 AND `Site_Na"& _ 
                "me` IS NULL) OR (`Site_Name` = ?)) AND ((? = 1 AND `mgr_suffix` IS NULL) OR (`mg"& _ 
                "r_suffix` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "id", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "master_PB_Control", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "master_PB_Control", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Auto_pb_Resynk_Time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "Auto_pb_Resynk_Time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Auto_PB_Resynk_Control", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Auto_PB_Resynk_Control", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Timed_PB_Time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Timed_PB_Time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "config_Bits", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "config_Bits", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DL_Delay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DL_Delay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Poll_delay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Poll_delay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "baud", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "baud", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_r1_time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r1_time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_r2_time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r2_time", Global.System.Data.DataRowVersion.Original))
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
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "kp_baud_rate", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "kp_baud_rate", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_port", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_port", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_com_type", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_com_type", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_Name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_Name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mgr_suffix", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mgr_suffix", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `SysMan` (`Auto_PB_Resynk_Control`, `Auto_pb_Resynk_Time`, `master_P"& _ 
                "B_Control`, `Timed_PB_Time`, `config_Bits`, `DL_Delay`, `Poll_delay`, `baud`, `s"& _ 
                "m_r1_time`, `sm_r2_time`, `fri1off`, `fri1off2`, `fri1on`, `fri1on2`, `fri2off`,"& _ 
                " `fri2off2`, `fri2on`, `fri2on2`, `mon1off`, `mon1off2`, `mon1on`, `mon1on2`, `m"& _ 
                "on2off`, `mon2off2`, `mon2on`, `mon2on2`, `sat1off`, `sat1off2`, `sat1on`, `sat1"& _ 
                "on2`, `sat2off`, `sat2off2`, `sat2on`, `sat2on2`, `sun1off`, `sun1off2`, `sun1on"& _ 
                "`, `sun1on2`, `sun2off`, `sun2off2`, `sun2on`, `sun2on2`, `thu1off`, `thu1off2`,"& _ 
                " `thu1on`, `thu1on2`, `thu2off`, `thu2off2`, `thu2on`, `thu2on2`, `tue1off`, `tu"& _ 
                "e1off2`, `tue1on`, `tue1on2`, `tue2off`, `tue2off2`, `tue2on`, `tue2on2`, `wed1o"& _ 
                "ff`, `wed1off2`, `wed1on`, `wed1on2`, `wed2off`, `wed2off2`, `wed2on`, `wed2on2`"& _ 
                ", `kp_baud_rate`, `sysman_port`, `sysman_com_type`, `Site_Name`, `mgr_suffix`) V"& _ 
                "ALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Auto_PB_Resynk_Control", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "Auto_pb_Resynk_Time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "master_PB_Control", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Timed_PB_Time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "config_Bits", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DL_Delay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Poll_delay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "baud", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r1_time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r2_time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "kp_baud_rate", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_port", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_com_type", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_Name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mgr_suffix", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `SysMan` SET `Auto_PB_Resynk_Control` = ?, `Auto_pb_Resynk_Time` = ?, `ma"& _ 
                "ster_PB_Control` = ?, `Timed_PB_Time` = ?, `config_Bits` = ?, `DL_Delay` = ?, `P"& _ 
                "oll_delay` = ?, `baud` = ?, `sm_r1_time` = ?, `sm_r2_time` = ?, `fri1off` = ?, `"& _ 
                "fri1off2` = ?, `fri1on` = ?, `fri1on2` = ?, `fri2off` = ?, `fri2off2` = ?, `fri2"& _ 
                "on` = ?, `fri2on2` = ?, `mon1off` = ?, `mon1off2` = ?, `mon1on` = ?, `mon1on2` ="& _ 
                " ?, `mon2off` = ?, `mon2off2` = ?, `mon2on` = ?, `mon2on2` = ?, `sat1off` = ?, `"& _ 
                "sat1off2` = ?, `sat1on` = ?, `sat1on2` = ?, `sat2off` = ?, `sat2off2` = ?, `sat2"& _ 
                "on` = ?, `sat2on2` = ?, `sun1off` = ?, `sun1off2` = ?, `sun1on` = ?, `sun1on2` ="& _ 
                " ?, `sun2off` = ?, `sun2off2` = ?, `sun2on` = ?, `sun2on2` = ?, `thu1off` = ?, `"& _ 
                "thu1off2` = ?, `thu1on` = ?, `thu1on2` = ?, `thu2off` = ?, `thu2off2` = ?, `thu2"& _ 
                "on` = ?, `thu2on2` = ?, `tue1off` = ?, `tue1off2` = ?, `tue1on` = ?, `tue1on2` ="& _ 
                " ?, `tue2off` = ?, `tue2off2` = ?, `tue2on` = ?, `tue2on2` = ?, `wed1off` = ?, `"& _ 
                "wed1off2` = ?, `wed1on` = ?, `wed1on2` = ?, `wed2off` = ?, `wed2off2` = ?, `wed2"& _ 
                "on` = ?, `wed2on2` = ?, `kp_baud_rate` = ?, `sysman_port` = ?, `sysman_com_type`"& _ 
                " = ?, `Site_Name` = ?, `mgr_suffix` = ? WHERE ((`id` = ?) AND ((? = 1 AND `Auto_"& _ 
                "PB_Resynk_Control` IS NULL) OR (`Auto_PB_Resynk_Control` = ?)) AND ((? = 1 AND `"& _ 
                "Auto_pb_Resynk_Time` IS NULL) OR (`Auto_pb_Resynk_Time` = ?)) AND ((? = 1 AND `m"& _ 
                "aster_PB_Control` IS NULL) OR (`master_PB_Control` = ?)) AND ((? = 1 AND `Timed_"& _ 
                "PB_Time` IS NULL) OR (`Timed_PB_Time` = ?)) AND ((? = 1 AND `config_Bits` IS NUL"& _ 
                "L) OR (`config_Bits` = ?)) AND ((? = 1 AND `DL_Delay` IS NULL) OR (`DL_Delay` = "& _ 
                "?)) AND ((? = 1 AND `Poll_delay` IS NULL) OR (`Poll_delay` = ?)) AND ((? = 1 AND"& _ 
                " `baud` IS NULL) OR (`baud` = ?)) AND ((? = 1 AND `sm_r1_time` IS NULL) OR (`sm_"& _ 
                "r1_time` = ?)) AND ((? = 1 AND `sm_r2_time` IS NULL) OR (`sm_r2_time` = ?)) AND "& _ 
                "((? = 1 AND `fri1off` IS NULL) OR (`fri1off` = ?)) AND ((? = 1 AND `fri1off2` IS"& _ 
                " NULL) OR (`fri1off2` = ?)) AND ((? = 1 AND `fri1on` IS NULL) OR (`fri1on` = ?))"& _ 
                " AND ((? = 1 AND `fri1on2` IS NULL) OR (`fri1on2` = ?)) AND ((? = 1 AND `fri2off"& _ 
                "` IS NULL) OR (`fri2off` = ?)) AND ((? = 1 AND `fri2off2` IS NULL) OR (`fri2off2"& _ 
                "` = ?)) AND ((? = 1 AND `fri2on` IS NULL) OR (`fri2on` = ?)) AND ((? = 1 AND `fr"& _ 
                "i2on2` IS NULL) OR (`fri2on2` = ?)) AND ((? = 1 AND `mon1off` IS NULL) OR (`mon1"& _ 
                "off` = ?)) AND ((? = 1 AND `mon1off2` IS NULL) OR (`mon1off2` = ?)) AND ((? = 1 "& _ 
                "AND `mon1on` IS NULL) OR (`mon1on` = ?)) AND ((? = 1 AND `mon1on2` IS NULL) OR ("& _ 
                "`mon1on2` = ?)) AND ((? = 1 AND `mon2off` IS NULL) OR (`mon2off` = ?)) AND ((? ="& _ 
                " 1 AND `mon2off2` IS NULL) OR (`mon2off2` = ?)) AND ((? = 1 AND `mon2on` IS NULL"& _ 
                ") OR (`mon2on` = ?)) AND ((? = 1 AND `mon2on2` IS NULL) OR (`mon2on2` = ?)) AND "& _ 
                "((? = 1 AND `sat1off` IS NULL) OR (`sat1off` = ?)) AND ((? = 1 AND `sat1off2` IS"& _ 
                " NULL) OR (`sat1off2` = ?)) AND ((? = 1 AND `sat1on` IS NULL) OR (`sat1on` = ?))"& _ 
                " AND ((? = 1 AND `sat1on2` IS NULL) OR (`sat1on2` = ?)) AND ((? = 1 AND `sat2off"& _ 
                "` IS NULL) OR (`sat2off` = ?)) AND ((? = 1 AND `sat2off2` IS NULL) OR (`sat2off2"& _ 
                "` = ?)) AND ((? = 1 AND `sat2on` IS NULL) OR (`sat2on` = ?)) AND ((? = 1 AND `sa"& _ 
                "t2on2` IS NULL) OR (`sat2on2` = ?)) AND ((? = 1 AND `sun1off` IS NULL) OR (`sun1"& _ 
                "off` = ?)) AND ((? = 1 AND `sun1off2` IS NULL) OR (`sun1off2` = ?)) AND ((? = 1 "& _ 
                "AND `sun1on` IS NULL) OR (`sun1on` = ?)) AND ((? = 1 AND `sun1on2` IS NULL) OR ("& _ 
                "`sun1on2` = ?)) AND ((? = 1 AND `sun2off` IS NULL) OR (`sun2off` = ?)) AND ((? ="& _ 
                " 1 AND `sun2off2` IS NULL) OR (`sun2off2` = ?)) AND ((? = 1 AND `sun2on` IS NULL"& _ 
                ") OR (`sun2on` = ?)) AND ((? = 1 AND `sun2on2` IS NULL) OR (`sun2on2` = ?)) AND "& _ 
                "((? = 1 AND `thu1off` IS NULL) OR (`thu1off` = ?)) AND ((? = 1 AND `thu1off2` IS"& _ 
                " NULL) OR (`thu1off2` = ?)) AND ((? = 1 AND `thu1on` IS NULL) OR (`thu1on` = ?))"& _ 
                " AND ((? = 1 AND `thu1on2` IS NULL) OR (`thu1on2` = ?)) AND ((? = 1 AND `thu2off"& _ 
                "` IS NULL) OR (`thu2off` = ?)) AND ((? = 1 AND `thu2off2` IS NULL) OR (`thu2off2"& _ 
                "` = ?)) AND ((? = 1 AND `thu2on` IS NULL) OR (`thu2on` = ?)) AND ((? = 1 AND `th"& _ 
                "u2on2` IS NULL) OR (`thu2on2` = ?)) AND ((? = 1 AND `tue1off` IS NULL) OR (`tue1"& _ 
                "off` = ?)) AND ((? = 1 AND `tue1off2` IS NULL) OR (`tue1off2` = ?)) AND ((? = 1 "& _ 
                "AND `tue1on` IS NULL) OR (`tue1on` = ?)) AND ((? = 1 AND `tue1on2` IS NULL) OR ("& _ 
                "`tue1on2` = ?)) AND ((? = 1 AND `tue2off` IS NULL) OR (`tue2off` = ?)) AND ((? ="& _ 
                " 1 AND `tue2off2` IS NULL) OR (`tue2off2` = ?)) AND ((? = 1 AND `tue2on` IS NULL"& _ 
                ") OR (`tue2on` = ?)) AND ((? = 1 AND `tue2on2` IS NULL) OR (`tue2on2` = ?)) AND "& _ 
                "((? = 1 AND `wed1off` IS NULL) OR (`wed1off` = ?)) AND ((? = 1 AND `wed1off2` IS"& _ 
                " NULL) OR (`wed1off2` = ?)) AND ((? = 1 AND `wed1on` IS NULL) OR (`wed1on` = ?))"& _ 
                " AND ((? = 1 AND `wed1on2` IS NULL) OR (`wed1on2` = ?)) AND ((? = 1 AND `wed2off"& _ 
                "` IS NULL) OR (`wed2off` = ?)) AND ((? = 1 AND `wed2off2` IS NULL) OR (`wed2off2"& _ 
                "` = ?)) AND ((? = 1 AND `wed2on` IS NULL) OR (`wed2on` = ?)) AND ((? = 1 AND `we"& _ 
                "d2on2` IS NULL) OR (`wed2on2` = ?)) AND ((? = 1 AND `kp_baud_rate` IS NULL) OR ("& _ 
                "`kp_baud_rate` = ?)) AND ((? = 1 AND `sysman_port` IS NULL) OR (`sysman_port` = "& _ 
                "?)) AND ((? = 1 AND `sysman_com_type` IS NULL) OR (`sysman_com_type` = ?)) AND ("& _ 
                "(? = 1 AND `Site_Name` IS NULL) OR (`Site_Name` = ?)) AND ((? = 1 AND `mgr_suffi"& _ 
                "x` IS NULL) OR (`mgr_suffix` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Auto_PB_Resynk_Control", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "Auto_pb_Resynk_Time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "master_PB_Control", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Timed_PB_Time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "config_Bits", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DL_Delay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Poll_delay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "baud", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r1_time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r2_time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "kp_baud_rate", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_port", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_com_type", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_Name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mgr_suffix", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "id", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Auto_PB_Resynk_Control", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Auto_PB_Resynk_Control", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Auto_pb_Resynk_Time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[DateTime], "Auto_pb_Resynk_Time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "master_PB_Control", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "master_PB_Control", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Timed_PB_Time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Timed_PB_Time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "config_Bits", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "config_Bits", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DL_Delay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "DL_Delay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Poll_delay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Poll_delay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "baud", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "baud", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_r1_time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r1_time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm_r2_time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sm_r2_time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fri2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "fri2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mon2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mon2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sat2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sat2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sun2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sun2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "thu2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "thu2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tue2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tue2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed1on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed1on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2off", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2off2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2off2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2on", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wed2on2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "wed2on2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "kp_baud_rate", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "kp_baud_rate", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_port", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_port", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sysman_com_type", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sysman_com_type", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_Name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_Name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "mgr_suffix", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "mgr_suffix", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.GarnoNorSettingsConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `id`, `master_PB_Control`, `Auto_pb_Resynk_Time`, `Auto_PB_Resynk_Control"& _ 
                "`, `Timed_PB_Time`, `config_Bits`, `DL_Delay`, `Poll_delay`, `baud`, `sm_r1_time"& _ 
                "`, `sm_r2_time`, `sun1on`, `sun1off`, `sun2on`, `sun2off`, `mon1on`, `mon1off`, "& _ 
                "`mon2on`, `mon2off`, `tue1on`, `tue1off`, `tue2on`, `tue2off`, `wed1on`, `wed1of"& _ 
                "f`, `wed2on`, `wed2off`, `thu1on`, `thu1off`, `thu2on`, `thu2off`, `fri1on`, `fr"& _ 
                "i1off`, `fri2on`, `fri2off`, `sat1on`, `sat1off`, `sat2on`, `sat2off`, `sun1on2`"& _ 
                ", `sun1off2`, `sun2on2`, `sun2off2`, `mon1on2`, `mon1off2`, `mon2on2`, `mon2off2"& _ 
                "`, `tue1on2`, `tue1off2`, `tue2on2`, `tue2off2`, `wed1on2`, `wed1off2`, `wed2on2"& _ 
                "`, `wed2off2`, `thu1on2`, `thu1off2`, `thu2on2`, `thu2off2`, `fri1on2`, `fri1off"& _ 
                "2`, `fri2on2`, `fri2off2`, `sat1on2`, `sat1off2`, `sat2on2`, `sat2off2`, `kp_bau"& _ 
                "d_rate`, `sysman_port`, `sysman_com_type`, `Site_Name`, `mgr_suffix` FROM `SysMa"& _ 
                "n`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As GarnoNorSettingsDataSet.SysManDataTable) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As GarnoNorSettingsDataSet.SysManDataTable) As Integer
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
    Partial Public Class controls_statusTableAdapter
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
            tableMapping.DataSetTable = "controls_status"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("k1", "k1")
            tableMapping.ColumnMappings.Add("k2", "k2")
            tableMapping.ColumnMappings.Add("k3", "k3")
            tableMapping.ColumnMappings.Add("k4", "k4")
            tableMapping.ColumnMappings.Add("k5", "k5")
            tableMapping.ColumnMappings.Add("k6", "k6")
            tableMapping.ColumnMappings.Add("k7", "k7")
            tableMapping.ColumnMappings.Add("k8", "k8")
            tableMapping.ColumnMappings.Add("k9", "k9")
            tableMapping.ColumnMappings.Add("k10", "k10")
            tableMapping.ColumnMappings.Add("k11", "k11")
            tableMapping.ColumnMappings.Add("k12", "k12")
            tableMapping.ColumnMappings.Add("k13", "k13")
            tableMapping.ColumnMappings.Add("k14", "k14")
            tableMapping.ColumnMappings.Add("k15", "k15")
            tableMapping.ColumnMappings.Add("k16", "k16")
            tableMapping.ColumnMappings.Add("k17", "k17")
            tableMapping.ColumnMappings.Add("k18", "k18")
            tableMapping.ColumnMappings.Add("k19", "k19")
            tableMapping.ColumnMappings.Add("k20", "k20")
            tableMapping.ColumnMappings.Add("k21", "k21")
            tableMapping.ColumnMappings.Add("k22", "k22")
            tableMapping.ColumnMappings.Add("k23", "k23")
            tableMapping.ColumnMappings.Add("k24", "k24")
            tableMapping.ColumnMappings.Add("k25", "k25")
            tableMapping.ColumnMappings.Add("k26", "k26")
            tableMapping.ColumnMappings.Add("k27", "k27")
            tableMapping.ColumnMappings.Add("k28", "k28")
            tableMapping.ColumnMappings.Add("k29", "k29")
            tableMapping.ColumnMappings.Add("k30", "k30")
            tableMapping.ColumnMappings.Add("k31", "k31")
            tableMapping.ColumnMappings.Add("k32", "k32")
            tableMapping.ColumnMappings.Add("sm1", "sm1")
            tableMapping.ColumnMappings.Add("sm2", "sm2")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `controls_status` WHERE ((`ID` = ?) AND ((? = 1 AND `k1` IS NULL) OR"& _ 
                " (`k1` = ?)) AND ((? = 1 AND `k2` IS NULL) OR (`k2` = ?)) AND ((? = 1 AND `k3` I"& _ 
                "S NULL) OR (`k3` = ?)) AND ((? = 1 AND `k4` IS NULL) OR (`k4` = ?)) AND ((? = 1 "& _ 
                "AND `k5` IS NULL) OR (`k5` = ?)) AND ((? = 1 AND `k6` IS NULL) OR (`k6` = ?)) AN"& _ 
                "D ((? = 1 AND `k7` IS NULL) OR (`k7` = ?)) AND ((? = 1 AND `k8` IS NULL) OR (`k8"& _ 
                "` = ?)) AND ((? = 1 AND `k9` IS NULL) OR (`k9` = ?)) AND ((? = 1 AND `k10` IS NU"& _ 
                "LL) OR (`k10` = ?)) AND ((? = 1 AND `k11` IS NULL) OR (`k11` = ?)) AND ((? = 1 A"& _ 
                "ND `k12` IS NULL) OR (`k12` = ?)) AND ((? = 1 AND `k13` IS NULL) OR (`k13` = ?))"& _ 
                " AND ((? = 1 AND `k14` IS NULL) OR (`k14` = ?)) AND ((? = 1 AND `k15` IS NULL) O"& _ 
                "R (`k15` = ?)) AND ((? = 1 AND `k16` IS NULL) OR (`k16` = ?)) AND ((? = 1 AND `k"& _ 
                "17` IS NULL) OR (`k17` = ?)) AND ((? = 1 AND `k18` IS NULL) OR (`k18` = ?)) AND "& _ 
                "((? = 1 AND `k19` IS NULL) OR (`k19` = ?)) AND ((? = 1 AND `k20` IS NULL) OR (`k"& _ 
                "20` = ?)) AND ((? = 1 AND `k21` IS NULL) OR (`k21` = ?)) AND ((? = 1 AND `k22` I"& _ 
                "S NULL) OR (`k22` = ?)) AND ((? = 1 AND `k23` IS NULL) OR (`k23` = ?)) AND ((? ="& _ 
                " 1 AND `k24` IS NULL) OR (`k24` = ?)) AND ((? = 1 AND `k25` IS NULL) OR (`k25` ="& _ 
                " ?)) AND ((? = 1 AND `k26` IS NULL) OR (`k26` = ?)) AND ((? = 1 AND `k27` IS NUL"& _ 
                "L) OR (`k27` = ?)) AND ((? = 1 AND `k28` IS NULL) OR (`k28` = ?)) AND ((? = 1 AN"& _ 
                "D `k29` IS NULL) OR (`k29` = ?)) AND ((? = 1 AND `k30` IS NULL) OR (`k30` = ?)) "& _ 
                "AND ((? = 1 AND `k31` IS NULL) OR (`k31` = ?)) AND ((? = 1 AND `k32` IS NULL) OR"& _ 
                " (`k32` = ?)) AND ((? = 1 AND `sm1` IS NULL) OR (`sm1` = ?)) AND ((? = 1 AND `sm"& _ 
                "2` IS NULL) OR (`sm2` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k7", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k7", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k8", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k8", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k9", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k9", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k10", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k10", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k11", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k11", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k12", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k12", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k13", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k13", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k14", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k14", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k15", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k15", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k16", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k16", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k17", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k17", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k18", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k18", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k19", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k19", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k20", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k20", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k21", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k21", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k22", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k22", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k23", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k23", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k24", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k24", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k25", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k25", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k26", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k26", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k27", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k27", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k28", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k28", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k29", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k29", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k30", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k30", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k31", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k31", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k32", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k32", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "sm1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "sm2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `controls_status` (`k1`, `k2`, `k3`, `k4`, `k5`, `k6`, `k7`, `k8`, `"& _ 
                "k9`, `k10`, `k11`, `k12`, `k13`, `k14`, `k15`, `k16`, `k17`, `k18`, `k19`, `k20`"& _ 
                ", `k21`, `k22`, `k23`, `k24`, `k25`, `k26`, `k27`, `k28`, `k29`, `k30`, `k31`, `"& _ 
                "k32`, `sm1`, `sm2`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k9", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k11", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k12", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k13", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k14", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k15", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k16", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k17", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k18", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k19", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k20", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k21", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k22", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k23", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k24", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k25", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k26", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k27", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k28", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k29", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k30", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k31", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k32", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "sm1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "sm2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `controls_status` SET `k1` = ?, `k2` = ?, `k3` = ?, `k4` = ?, `k5` = ?, `"& _ 
                "k6` = ?, `k7` = ?, `k8` = ?, `k9` = ?, `k10` = ?, `k11` = ?, `k12` = ?, `k13` = "& _ 
                "?, `k14` = ?, `k15` = ?, `k16` = ?, `k17` = ?, `k18` = ?, `k19` = ?, `k20` = ?, "& _ 
                "`k21` = ?, `k22` = ?, `k23` = ?, `k24` = ?, `k25` = ?, `k26` = ?, `k27` = ?, `k2"& _ 
                "8` = ?, `k29` = ?, `k30` = ?, `k31` = ?, `k32` = ?, `sm1` = ?, `sm2` = ? WHERE ("& _ 
                "(`ID` = ?) AND ((? = 1 AND `k1` IS NULL) OR (`k1` = ?)) AND ((? = 1 AND `k2` IS "& _ 
                "NULL) OR (`k2` = ?)) AND ((? = 1 AND `k3` IS NULL) OR (`k3` = ?)) AND ((? = 1 AN"& _ 
                "D `k4` IS NULL) OR (`k4` = ?)) AND ((? = 1 AND `k5` IS NULL) OR (`k5` = ?)) AND "& _ 
                "((? = 1 AND `k6` IS NULL) OR (`k6` = ?)) AND ((? = 1 AND `k7` IS NULL) OR (`k7` "& _ 
                "= ?)) AND ((? = 1 AND `k8` IS NULL) OR (`k8` = ?)) AND ((? = 1 AND `k9` IS NULL)"& _ 
                " OR (`k9` = ?)) AND ((? = 1 AND `k10` IS NULL) OR (`k10` = ?)) AND ((? = 1 AND `"& _ 
                "k11` IS NULL) OR (`k11` = ?)) AND ((? = 1 AND `k12` IS NULL) OR (`k12` = ?)) AND"& _ 
                " ((? = 1 AND `k13` IS NULL) OR (`k13` = ?)) AND ((? = 1 AND `k14` IS NULL) OR (`"& _ 
                "k14` = ?)) AND ((? = 1 AND `k15` IS NULL) OR (`k15` = ?)) AND ((? = 1 AND `k16` "& _ 
                "IS NULL) OR (`k16` = ?)) AND ((? = 1 AND `k17` IS NULL) OR (`k17` = ?)) AND ((? "& _ 
                "= 1 AND `k18` IS NULL) OR (`k18` = ?)) AND ((? = 1 AND `k19` IS NULL) OR (`k19` "& _ 
                "= ?)) AND ((? = 1 AND `k20` IS NULL) OR (`k20` = ?)) AND ((? = 1 AND `k21` IS NU"& _ 
                "LL) OR (`k21` = ?)) AND ((? = 1 AND `k22` IS NULL) OR (`k22` = ?)) AND ((? = 1 A"& _ 
                "ND `k23` IS NULL) OR (`k23` = ?)) AND ((? = 1 AND `k24` IS NULL) OR (`k24` = ?))"& _ 
                " AND ((? = 1 AND `k25` IS NULL) OR (`k25` = ?)) AND ((? = 1 AND `k26` IS NULL) O"& _ 
                "R (`k26` = ?)) AND ((? = 1 AND `k27` IS NULL) OR (`k27` = ?)) AND ((? = 1 AND `k"& _ 
                "28` IS NULL) OR (`k28` = ?)) AND ((? = 1 AND `k29` IS NULL) OR (`k29` = ?)) AND "& _ 
                "((? = 1 AND `k30` IS NULL) OR (`k30` = ?)) AND ((? = 1 AND `k31` IS NULL) OR (`k"& _ 
                "31` = ?)) AND ((? = 1 AND `k32` IS NULL) OR (`k32` = ?)) AND ((? = 1 AND `sm1` I"& _ 
                "S NULL) OR (`sm1` = ?)) AND ((? = 1 AND `sm2` IS NULL) OR (`sm2` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k7", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k8", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k9", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k10", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k11", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k12", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k13", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k14", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k15", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k16", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k17", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k18", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k19", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k20", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k21", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k22", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k23", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k24", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k25", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k26", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k27", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k28", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k29", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k30", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k31", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k32", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "sm1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "sm2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k7", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k7", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k8", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k8", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k9", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k9", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k10", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k10", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k11", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k11", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k12", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k12", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k13", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k13", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k14", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k14", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k15", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k15", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k16", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k16", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k17", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k17", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k18", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k18", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k19", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k19", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k20", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k20", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k21", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k21", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k22", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k22", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k23", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k23", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k24", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k24", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k25", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k25", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k26", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k26", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k27", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k27", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k28", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k28", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k29", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k29", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k30", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k30", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k31", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k31", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k32", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "k32", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "sm1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sm2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Byte], "sm2", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.GarnoNorSettingsConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ID`, `k1`, `k2`, `k3`, `k4`, `k5`, `k6`, `k7`, `k8`, `k9`, `k10`, `k11`,"& _ 
                " `k12`, `k13`, `k14`, `k15`, `k16`, `k17`, `k18`, `k19`, `k20`, `k21`, `k22`, `k"& _ 
                "23`, `k24`, `k25`, `k26`, `k27`, `k28`, `k29`, `k30`, `k31`, `k32`, `sm1`, `sm2`"& _ 
                " FROM `controls_status`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As GarnoNorSettingsDataSet.controls_statusDataTable) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As GarnoNorSettingsDataSet.controls_statusDataTable) As Integer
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
        
        Private _settingsTableAdapter As SettingsTableAdapter
        
        Private _sysManTableAdapter As SysManTableAdapter
        
        Private _controls_statusTableAdapter As controls_statusTableAdapter
        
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
        Public Property SettingsTableAdapter() As SettingsTableAdapter
            Get
                Return Me._settingsTableAdapter
            End Get
            Set
                Me._settingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SysManTableAdapter() As SysManTableAdapter
            Get
                Return Me._sysManTableAdapter
            End Get
            Set
                Me._sysManTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property controls_statusTableAdapter() As controls_statusTableAdapter
            Get
                Return Me._controls_statusTableAdapter
            End Get
            Set
                Me._controls_statusTableAdapter = value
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
                If ((Not (Me._settingsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._settingsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._settingsTableAdapter.Connection
                End If
                If ((Not (Me._sysManTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sysManTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sysManTableAdapter.Connection
                End If
                If ((Not (Me._controls_statusTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._controls_statusTableAdapter.Connection) Is Nothing)) Then
                    Return Me._controls_statusTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As GarnoNorSettingsDataSet) As Integer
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
            If ((Not (Me._settingsTableAdapter) Is Nothing)  _
                        AndAlso (Me._settingsTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sysManTableAdapter) Is Nothing)  _
                        AndAlso (Me._sysManTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._controls_statusTableAdapter) Is Nothing)  _
                        AndAlso (Me._controls_statusTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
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
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._settingsTableAdapter, Me._settingsTableAdapter.Connection)
                    Me._settingsTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._settingsTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._settingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._sysManTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sysManTableAdapter, Me._sysManTableAdapter.Connection)
                    Me._sysManTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._sysManTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._sysManTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._controls_statusTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._controls_statusTableAdapter, Me._controls_statusTableAdapter.Connection)
                    Me._controls_statusTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._controls_statusTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._controls_statusTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.Settings.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._settingsTableAdapter.Update(rows))
                            allChangedRows.AddRange(rows)
                        End If
                    Next
                End If
                If (Not (Me._sysManTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.SysMan.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._sysManTableAdapter.Update(rows))
                            allChangedRows.AddRange(rows)
                        End If
                    Next
                End If
                If (Not (Me._controls_statusTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.controls_status.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._controls_statusTableAdapter.Update(rows))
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
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    Me._settingsTableAdapter.Connection = CType(revertConnections(Me._settingsTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._settingsTableAdapter.Transaction = Nothing
                    Me._settingsTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._sysManTableAdapter) Is Nothing) Then
                    Me._sysManTableAdapter.Connection = CType(revertConnections(Me._sysManTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._sysManTableAdapter.Transaction = Nothing
                    Me._sysManTableAdapter.Adapter.AcceptChangesDuringUpdate = true
                End If
                If (Not (Me._controls_statusTableAdapter) Is Nothing) Then
                    Me._controls_statusTableAdapter.Connection = CType(revertConnections(Me._controls_statusTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._controls_statusTableAdapter.Transaction = Nothing
                    Me._controls_statusTableAdapter.Adapter.AcceptChangesDuringUpdate = true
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
