Option Strict Off
Option Explicit On

Namespace SMS_SettingsDataSetTableAdapters
    
    '<summary>
    'Represents the connection and commands used to retrieve and save data.
    '</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class SMSTableAdapter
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
            tableMapping.DataSetTable = "SMS"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("send_sms_alarms", "send_sms_alarms")
            tableMapping.ColumnMappings.Add("send_sms_messages", "send_sms_messages")
            tableMapping.ColumnMappings.Add("sms_phone1", "sms_phone1")
            tableMapping.ColumnMappings.Add("sms_phone2", "sms_phone2")
            tableMapping.ColumnMappings.Add("sms_phone3", "sms_phone3")
            tableMapping.ColumnMappings.Add("sms_phone4", "sms_phone4")
            tableMapping.ColumnMappings.Add("sms_phone5", "sms_phone5")
            tableMapping.ColumnMappings.Add("email1", "email1")
            tableMapping.ColumnMappings.Add("email2", "email2")
            tableMapping.ColumnMappings.Add("email3", "email3")
            tableMapping.ColumnMappings.Add("email4", "email4")
            tableMapping.ColumnMappings.Add("email5", "email5")
            tableMapping.ColumnMappings.Add("site_email", "site_email")
            tableMapping.ColumnMappings.Add("Site_Name", "Site_Name")
            tableMapping.ColumnMappings.Add("alarm1", "alarm1")
            tableMapping.ColumnMappings.Add("alarm2", "alarm2")
            tableMapping.ColumnMappings.Add("reset1", "reset1")
            tableMapping.ColumnMappings.Add("reset2", "reset2")
            tableMapping.ColumnMappings.Add("A1_delay_time", "A1_delay_time")
            tableMapping.ColumnMappings.Add("A2_delay_time", "A2_delay_time")
            tableMapping.ColumnMappings.Add("send_a1", "send_a1")
            tableMapping.ColumnMappings.Add("send_a2", "send_a2")
            tableMapping.ColumnMappings.Add("send_tamper", "send_tamper")
            tableMapping.ColumnMappings.Add("A1_board", "A1_board")
            tableMapping.ColumnMappings.Add("A2_board", "A2_board")
            tableMapping.ColumnMappings.Add("A1_Relay_1", "A1_Relay_1")
            tableMapping.ColumnMappings.Add("A1_Relay_2", "A1_Relay_2")
            tableMapping.ColumnMappings.Add("A1_hold", "A1_hold")
            tableMapping.ColumnMappings.Add("A1_pulse", "A1_pulse")
            tableMapping.ColumnMappings.Add("A2_Relay_1", "A2_Relay_1")
            tableMapping.ColumnMappings.Add("A2_Relay_2", "A2_Relay_2")
            tableMapping.ColumnMappings.Add("A2_hold", "A2_hold")
            tableMapping.ColumnMappings.Add("A2_pulse", "A2_pulse")
            tableMapping.ColumnMappings.Add("tamper_Relay_1", "tamper_Relay_1")
            tableMapping.ColumnMappings.Add("tamper_Relay_2", "tamper_Relay_2")
            tableMapping.ColumnMappings.Add("tamper_board", "tamper_board")
            tableMapping.ColumnMappings.Add("tamper_hold", "tamper_hold")
            tableMapping.ColumnMappings.Add("tamper_pulse", "tamper_pulse")
            tableMapping.ColumnMappings.Add("overstay_delay_hrs", "overstay_delay_hrs")
            tableMapping.ColumnMappings.Add("send_tenant_overstay", "send_tenant_overstay")
            tableMapping.ColumnMappings.Add("send_all_events", "send_all_events")
            tableMapping.ColumnMappings.Add("text_carrier1", "text_carrier1")
            tableMapping.ColumnMappings.Add("text_carrier2", "text_carrier2")
            tableMapping.ColumnMappings.Add("text_carrier3", "text_carrier3")
            tableMapping.ColumnMappings.Add("text_carrier4", "text_carrier4")
            tableMapping.ColumnMappings.Add("text_carrier5", "text_carrier5")
            tableMapping.ColumnMappings.Add("contact1", "contact1")
            tableMapping.ColumnMappings.Add("contact2", "contact2")
            tableMapping.ColumnMappings.Add("contact3", "contact3")
            tableMapping.ColumnMappings.Add("contact4", "contact4")
            tableMapping.ColumnMappings.Add("contact5", "contact5")
            tableMapping.ColumnMappings.Add("send_tenant_tracking", "send_tenant_tracking")
            tableMapping.ColumnMappings.Add("smtp_port", "smtp_port")
            tableMapping.ColumnMappings.Add("smtp_pw", "smtp_pw")
            tableMapping.ColumnMappings.Add("smtp_user", "smtp_user")
            tableMapping.ColumnMappings.Add("smtp_host", "smtp_host")
            tableMapping.ColumnMappings.Add("SiteID", "SiteID")
            tableMapping.ColumnMappings.Add("Online_Offline", "Online_Offline")
            tableMapping.ColumnMappings.Add("invalid_code_lockout", "invalid_code_lockout")
            tableMapping.ColumnMappings.Add("tailgate_send", "tailgate_send")
            tableMapping.ColumnMappings.Add("installer", "installer")
            tableMapping.ColumnMappings.Add("contact6", "contact6")
            tableMapping.ColumnMappings.Add("email6", "email6")
            tableMapping.ColumnMappings.Add("sms_phone6", "sms_phone6")
            tableMapping.ColumnMappings.Add("text_carrier6", "text_carrier6")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `SMS` WHERE ((`ID` = ?) AND ((? = 1 AND `send_sms_alarms` IS NULL) O"& _ 
                "R (`send_sms_alarms` = ?)) AND ((? = 1 AND `send_sms_messages` IS NULL) OR (`sen"& _ 
                "d_sms_messages` = ?)) AND ((? = 1 AND `sms_phone1` IS NULL) OR (`sms_phone1` = ?"& _ 
                ")) AND ((? = 1 AND `sms_phone2` IS NULL) OR (`sms_phone2` = ?)) AND ((? = 1 AND "& _ 
                "`sms_phone3` IS NULL) OR (`sms_phone3` = ?)) AND ((? = 1 AND `sms_phone4` IS NUL"& _ 
                "L) OR (`sms_phone4` = ?)) AND ((? = 1 AND `sms_phone5` IS NULL) OR (`sms_phone5`"& _ 
                " = ?)) AND ((? = 1 AND `email1` IS NULL) OR (`email1` = ?)) AND ((? = 1 AND `ema"& _ 
                "il2` IS NULL) OR (`email2` = ?)) AND ((? = 1 AND `email3` IS NULL) OR (`email3` "& _ 
                "= ?)) AND ((? = 1 AND `email4` IS NULL) OR (`email4` = ?)) AND ((? = 1 AND `emai"& _ 
                "l5` IS NULL) OR (`email5` = ?)) AND ((? = 1 AND `site_email` IS NULL) OR (`site_"& _ 
                "email` = ?)) AND ((? = 1 AND `Site_Name` IS NULL) OR (`Site_Name` = ?)) AND ((? "& _ 
                "= 1 AND `alarm1` IS NULL) OR (`alarm1` = ?)) AND ((? = 1 AND `alarm2` IS NULL) O"& _ 
                "R (`alarm2` = ?)) AND ((? = 1 AND `reset1` IS NULL) OR (`reset1` = ?)) AND ((? ="& _ 
                " 1 AND `reset2` IS NULL) OR (`reset2` = ?)) AND ((? = 1 AND `A1_delay_time` IS N"& _ 
                "ULL) OR (`A1_delay_time` = ?)) AND ((? = 1 AND `A2_delay_time` IS NULL) OR (`A2_"& _ 
                "delay_time` = ?)) AND ((? = 1 AND `send_a1` IS NULL) OR (`send_a1` = ?)) AND ((?"& _ 
                " = 1 AND `send_a2` IS NULL) OR (`send_a2` = ?)) AND ((? = 1 AND `send_tamper` IS"& _ 
                " NULL) OR (`send_tamper` = ?)) AND ((? = 1 AND `A1_board` IS NULL) OR (`A1_board"& _ 
                "` = ?)) AND ((? = 1 AND `A2_board` IS NULL) OR (`A2_board` = ?)) AND ((? = 1 AND"& _ 
                " `A1_Relay_1` IS NULL) OR (`A1_Relay_1` = ?)) AND ((? = 1 AND `A1_Relay_2` IS NU"& _ 
                "LL) OR (`A1_Relay_2` = ?)) AND ((? = 1 AND `A1_hold` IS NULL) OR (`A1_hold` = ?)"& _ 
                ") AND ((? = 1 AND `A1_pulse` IS NULL) OR (`A1_pulse` = ?)) AND ((? = 1 AND `A2_R"& _ 
                "elay_1` IS NULL) OR (`A2_Relay_1` = ?)) AND ((? = 1 AND `A2_Relay_2` IS NULL) OR"& _ 
                " (`A2_Relay_2` = ?)) AND ((? = 1 AND `A2_hold` IS NULL) OR (`A2_hold` = ?)) AND "& _ 
                "((? = 1 AND `A2_pulse` IS NULL) OR (`A2_pulse` = ?)) AND ((? = 1 AND `tamper_Rel"& _ 
                "ay_1` IS NULL) OR (`tamper_Relay_1` = ?)) AND ((? = 1 AND `tamper_Relay_2` IS NU"& _ 
                "LL) OR (`tamper_Relay_2` = ?)) AND ((? = 1 AND `tamper_board` IS NULL) OR (`tamp"& _ 
                "er_board` = ?)) AND ((? = 1 AND `tamper_hold` IS NULL) OR (`tamper_hold` = ?)) A"& _ 
                "ND ((? = 1 AND `tamper_pulse` IS NULL) OR (`tamper_pulse` = ?)) AND ((? = 1 AND "& _ 
                "`overstay_delay_hrs` IS NULL) OR (`overstay_delay_hrs` = ?)) AND ((? = 1 AND `se"& _ 
                "nd_tenant_overstay` IS NULL) OR (`send_tenant_overstay` = ?)) AND ((? = 1 AND `s"& _ 
                "end_all_events` IS NULL) OR (`send_all_events` = ?)) AND ((? = 1 AND `text_carri"& _ 
                "er1` IS NULL) OR (`text_carrier1` = ?)) AND ((? = 1 AND `text_carrier2` IS NULL)"& _ 
                " OR (`text_carrier2` = ?)) AND ((? = 1 AND `text_carrier3` IS NULL) OR (`text_ca"& _ 
                "rrier3` = ?)) AND ((? = 1 AND `text_carrier4` IS NULL) OR (`text_carrier4` = ?))"& _ 
                " AND ((? = 1 AND `text_carrier5` IS NULL) OR (`text_carrier5` = ?)) AND ((? = 1 "& _ 
                "AND `contact1` IS NULL) OR (`contact1` = ?)) AND ((? = 1 AND `contact2` IS NULL)"& _ 
                " OR (`contact2` = ?)) AND ((? = 1 AND `contact3` IS NULL) OR (`contact3` = ?)) A"& _ 
                "ND ((? = 1 AND `contact4` IS NULL) OR (`contact4` = ?)) AND ((? = 1 AND `contact"& _ 
                "5` IS NULL) OR (`contact5` = ?)) AND ((? = 1 AND `send_tenant_tracking` IS NULL)"& _ 
                " OR (`send_tenant_tracking` = ?)) AND ((? = 1 AND `smtp_port` IS NULL) OR (`smtp"& _ 
                "_port` = ?)) AND ((? = 1 AND `smtp_pw` IS NULL) OR (`smtp_pw` = ?)) AND ((? = 1 "& _ 
                "AND `smtp_user` IS NULL) OR (`smtp_user` = ?)) AND ((? = 1 AND `smtp_host` IS NU"& _ 
                "LL) OR (`smtp_host` = ?)) AND ((? = 1 AND `SiteID` IS NULL) OR (`SiteID` = ?)) A"& _ 
                "ND ((? = 1 AND `Online_Offline` IS NULL) OR (`Online_Offline` = ?)) AND ((? = 1 "& _ 
                "AND `invalid_code_lockout` IS NULL) OR (`invalid_code_lockout` = ?)) AND ((? = 1"& _ 
                " AND `tailgate_send` IS NULL) OR (`tailgate_send` = ?)) AND ((? = 1 AND `install"& _ 
                "er` IS NULL) OR (`installer` = ?)) AND ((? = 1 AND `contact6` IS NULL) OR (`cont"& _ 
                "act6` = ?)) AND ((? = 1 AND `email6` IS NULL) OR (`email6` = ?)) AND ((? = 1 AND"& _ 
                " `sms_phone6` IS NULL) OR (`sms_phone6` = ?)) AND ((? = 1 AND `text_carrier6` IS"& _ 
                " NULL) OR (`text_carrier6` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_sms_alarms", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_sms_alarms", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_sms_messages", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_sms_messages", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "site_email", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "site_email", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_Name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_Name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "alarm1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "alarm1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "alarm2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "alarm2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "reset1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "reset1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "reset2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "reset2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_delay_time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A1_delay_time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_delay_time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A2_delay_time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_a1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_a1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_a2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_a2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_tamper", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tamper", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A1_board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A2_board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_Relay_1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_Relay_1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_Relay_2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_Relay_2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_hold", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_hold", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_pulse", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_pulse", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_Relay_1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_Relay_1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_Relay_2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_Relay_2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_hold", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_hold", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_pulse", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_pulse", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tamper_Relay_1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_Relay_1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tamper_Relay_2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_Relay_2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tamper_board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tamper_board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tamper_hold", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_hold", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tamper_pulse", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_pulse", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "overstay_delay_hrs", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "overstay_delay_hrs", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_tenant_overstay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tenant_overstay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_all_events", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_all_events", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_tenant_tracking", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tenant_tracking", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "smtp_port", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_port", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "smtp_pw", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_pw", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "smtp_user", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_user", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "smtp_host", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_host", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SiteID", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SiteID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Online_Offline", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Online_Offline", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "invalid_code_lockout", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "invalid_code_lockout", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tailgate_send", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tailgate_send", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "installer", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "installer", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `SMS` (`send_sms_alarms`, `send_sms_messages`, `sms_phone1`, `sms_ph"& _ 
                "one2`, `sms_phone3`, `sms_phone4`, `sms_phone5`, `email1`, `email2`, `email3`, `"& _ 
                "email4`, `email5`, `site_email`, `Site_Name`, `alarm1`, `alarm2`, `reset1`, `res"& _ 
                "et2`, `A1_delay_time`, `A2_delay_time`, `send_a1`, `send_a2`, `send_tamper`, `A1"& _ 
                "_board`, `A2_board`, `A1_Relay_1`, `A1_Relay_2`, `A1_hold`, `A1_pulse`, `A2_Rela"& _ 
                "y_1`, `A2_Relay_2`, `A2_hold`, `A2_pulse`, `tamper_Relay_1`, `tamper_Relay_2`, `"& _ 
                "tamper_board`, `tamper_hold`, `tamper_pulse`, `overstay_delay_hrs`, `send_tenant"& _ 
                "_overstay`, `send_all_events`, `text_carrier1`, `text_carrier2`, `text_carrier3`"& _ 
                ", `text_carrier4`, `text_carrier5`, `contact1`, `contact2`, `contact3`, `contact"& _ 
                "4`, `contact5`, `send_tenant_tracking`, `smtp_port`, `smtp_pw`, `smtp_user`, `sm"& _ 
                "tp_host`, `SiteID`, `Online_Offline`, `invalid_code_lockout`, `tailgate_send`, `"& _ 
                "installer`, `contact6`, `email6`, `sms_phone6`, `text_carrier6`) VALUES (?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_sms_alarms", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_sms_messages", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "site_email", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_Name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "alarm1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "alarm2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "reset1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "reset2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A1_delay_time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A2_delay_time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_a1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_a2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tamper", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A1_board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A2_board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_Relay_1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_Relay_2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_hold", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_pulse", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_Relay_1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_Relay_2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_hold", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_pulse", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_Relay_1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_Relay_2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tamper_board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_hold", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_pulse", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "overstay_delay_hrs", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tenant_overstay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_all_events", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tenant_tracking", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_port", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_pw", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_user", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_host", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SiteID", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Online_Offline", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "invalid_code_lockout", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tailgate_send", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "installer", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `SMS` SET `send_sms_alarms` = ?, `send_sms_messages` = ?, `sms_phone1` = "& _ 
                "?, `sms_phone2` = ?, `sms_phone3` = ?, `sms_phone4` = ?, `sms_phone5` = ?, `emai"& _ 
                "l1` = ?, `email2` = ?, `email3` = ?, `email4` = ?, `email5` = ?, `site_email` = "& _ 
                "?, `Site_Name` = ?, `alarm1` = ?, `alarm2` = ?, `reset1` = ?, `reset2` = ?, `A1_"& _ 
                "delay_time` = ?, `A2_delay_time` = ?, `send_a1` = ?, `send_a2` = ?, `send_tamper"& _ 
                "` = ?, `A1_board` = ?, `A2_board` = ?, `A1_Relay_1` = ?, `A1_Relay_2` = ?, `A1_h"& _ 
                "old` = ?, `A1_pulse` = ?, `A2_Relay_1` = ?, `A2_Relay_2` = ?, `A2_hold` = ?, `A2"& _ 
                "_pulse` = ?, `tamper_Relay_1` = ?, `tamper_Relay_2` = ?, `tamper_board` = ?, `ta"& _ 
                "mper_hold` = ?, `tamper_pulse` = ?, `overstay_delay_hrs` = ?, `send_tenant_overs"& _ 
                "tay` = ?, `send_all_events` = ?, `text_carrier1` = ?, `text_carrier2` = ?, `text"& _ 
                "_carrier3` = ?, `text_carrier4` = ?, `text_carrier5` = ?, `contact1` = ?, `conta"& _ 
                "ct2` = ?, `contact3` = ?, `contact4` = ?, `contact5` = ?, `send_tenant_tracking`"& _ 
                " = ?, `smtp_port` = ?, `smtp_pw` = ?, `smtp_user` = ?, `smtp_host` = ?, `SiteID`"& _ 
                " = ?, `Online_Offline` = ?, `invalid_code_lockout` = ?, `tailgate_send` = ?, `in"& _ 
                "staller` = ?, `contact6` = ?, `email6` = ?, `sms_phone6` = ?, `text_carrier6` = "& _ 
                "? WHERE ((`ID` = ?) AND ((? = 1 AND `send_sms_alarms` IS NULL) OR (`send_sms_ala"& _ 
                "rms` = ?)) AND ((? = 1 AND `send_sms_messages` IS NULL) OR (`send_sms_messages` "& _ 
                "= ?)) AND ((? = 1 AND `sms_phone1` IS NULL) OR (`sms_phone1` = ?)) AND ((? = 1 A"& _ 
                "ND `sms_phone2` IS NULL) OR (`sms_phone2` = ?)) AND ((? = 1 AND `sms_phone3` IS "& _ 
                "NULL) OR (`sms_phone3` = ?)) AND ((? = 1 AND `sms_phone4` IS NULL) OR (`sms_phon"& _ 
                "e4` = ?)) AND ((? = 1 AND `sms_phone5` IS NULL) OR (`sms_phone5` = ?)) AND ((? ="& _ 
                " 1 AND `email1` IS NULL) OR (`email1` = ?)) AND ((? = 1 AND `email2` IS NULL) OR"& _ 
                " (`email2` = ?)) AND ((? = 1 AND `email3` IS NULL) OR (`email3` = ?)) AND ((? = "& _ 
                "1 AND `email4` IS NULL) OR (`email4` = ?)) AND ((? = 1 AND `email5` IS NULL) OR "& _ 
                "(`email5` = ?)) AND ((? = 1 AND `site_email` IS NULL) OR (`site_email` = ?)) AND"& _ 
                " ((? = 1 AND `Site_Name` IS NULL) OR (`Site_Name` = ?)) AND ((? = 1 AND `alarm1`"& _ 
                " IS NULL) OR (`alarm1` = ?)) AND ((? = 1 AND `alarm2` IS NULL) OR (`alarm2` = ?)"& _ 
                ") AND ((? = 1 AND `reset1` IS NULL) OR (`reset1` = ?)) AND ((? = 1 AND `reset2` "& _ 
                "IS NULL) OR (`reset2` = ?)) AND ((? = 1 AND `A1_delay_time` IS NULL) OR (`A1_del"& _ 
                "ay_time` = ?)) AND ((? = 1 AND `A2_delay_time` IS NULL) OR (`A2_delay_time` = ?)"& _ 
                ") AND ((? = 1 AND `send_a1` IS NULL) OR (`send_a1` = ?)) AND ((? = 1 AND `send_a"& _ 
                "2` IS NULL) OR (`send_a2` = ?)) AND ((? = 1 AND `send_tamper` IS NULL) OR (`send"& _ 
                "_tamper` = ?)) AND ((? = 1 AND `A1_board` IS NULL) OR (`A1_board` = ?)) AND ((? "& _ 
                "= 1 AND `A2_board` IS NULL) OR (`A2_board` = ?)) AND ((? = 1 AND `A1_Relay_1` IS"& _ 
                " NULL) OR (`A1_Relay_1` = ?)) AND ((? = 1 AND `A1_Relay_2` IS NULL) OR (`A1_Rela"& _ 
                "y_2` = ?)) AND ((? = 1 AND `A1_hold` IS NULL) OR (`A1_hold` = ?)) AND ((? = 1 AN"& _ 
                "D `A1_pulse` IS NULL) OR (`A1_pulse` = ?)) AND ((? = 1 AND `A2_Relay_1` IS NULL)"& _ 
                " OR (`A2_Relay_1` = ?)) AND ((? = 1 AND `A2_Relay_2` IS NULL) OR (`A2_Relay_2` ="& _ 
                " ?)) AND ((? = 1 AND `A2_hold` IS NULL) OR (`A2_hold` = ?)) AND ((? = 1 AND `A2_"& _ 
                "pulse` IS NULL) OR (`A2_pulse` = ?)) AND ((? = 1 AND `tamper_Relay_1` IS NULL) O"& _ 
                "R (`tamper_Relay_1` = ?)) AND ((? = 1 AND `tamper_Relay_2` IS NULL) OR (`tamper_"& _ 
                "Relay_2` = ?)) AND ((? = 1 AND `tamper_board` IS NULL) OR (`tamper_board` = ?)) "& _ 
                "AND ((? = 1 AND `tamper_hold` IS NULL) OR (`tamper_hold` = ?)) AND ((? = 1 AND `"& _ 
                "tamper_pulse` IS NULL) OR (`tamper_pulse` = ?)) AND ((? = 1 AND `overstay_delay_"& _ 
                "hrs` IS NULL) OR (`overstay_delay_hrs` = ?)) AND ((? = 1 AND `send_tenant_overst"& _ 
                "ay` IS NULL) OR (`send_tenant_overstay` = ?)) AND ((? = 1 AND `send_all_events` "& _ 
                "IS NULL) OR (`send_all_events` = ?)) AND ((? = 1 AND `text_carrier1` IS NULL) OR"& _ 
                " (`text_carrier1` = ?)) AND ((? = 1 AND `text_carrier2` IS NULL) OR (`text_carri"& _ 
                "er2` = ?)) AND ((? = 1 AND `text_carrier3` IS NULL) OR (`text_carrier3` = ?)) AN"& _ 
                "D ((? = 1 AND `text_carrier4` IS NULL) OR (`text_carrier4` = ?)) AND ((? = 1 AND"& _ 
                " `text_carrier5` IS NULL) OR (`text_carrier5` = ?)) AND ((? = 1 AND `contact1` I"& _ 
                "S NULL) OR (`contact1` = ?)) AND ((? = 1 AND `contact2` IS NULL) OR (`contact2` "& _ 
                "= ?)) AND ((? = 1 AND `contact3` IS NULL) OR (`contact3` = ?)) AND ((? = 1 AND `"& _ 
                "contact4` IS NULL) OR (`contact4` = ?)) AND ((? = 1 AND `contact5` IS NULL) OR ("& _ 
                "`contact5` = ?)) AND ((? = 1 AND `send_tenant_tracking` IS NULL) OR (`send_tenan"& _ 
                "t_tracking` = ?)) AND ((? = 1 AND `smtp_port` IS NULL) OR (`smtp_port` = ?)) AND"& _ 
                " ((? = 1 AND `smtp_pw` IS NULL) OR (`smtp_pw` = ?)) AND ((? = 1 AND `smtp_user` "& _ 
                "IS NULL) OR (`smtp_user` = ?)) AND ((? = 1 AND `smtp_host` IS NULL) OR (`smtp_ho"& _ 
                "st` = ?)) AND ((? = 1 AND `SiteID` IS NULL) OR (`SiteID` = ?)) AND ((? = 1 AND `"& _ 
                "Online_Offline` IS NULL) OR (`Online_Offline` = ?)) AND ((? = 1 AND `invalid_cod"& _ 
                "e_lockout` IS NULL) OR (`invalid_code_lockout` = ?)) AND ((? = 1 AND `tailgate_s"& _ 
                "end` IS NULL) OR (`tailgate_send` = ?)) AND ((? = 1 AND `installer` IS NULL) OR "& _ 
                "(`installer` = ?)) AND ((? = 1 AND `contact6` IS NULL) OR (`contact6` = ?)) AND "& _ 
                "((? = 1 AND `email6` IS NULL) OR (`email6` = ?)) AND ((? = 1 AND `sms_phone6` IS"& _ 
                " NULL) OR (`sms_phone6` = ?)) AND ((? = 1 AND `text_carrier6` IS NULL) OR (`text"& _ 
                "_carrier6` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_sms_alarms", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_sms_messages", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "site_email", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_Name", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "alarm1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "alarm2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "reset1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "reset2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A1_delay_time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A2_delay_time", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_a1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_a2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tamper", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A1_board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A2_board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_Relay_1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_Relay_2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_hold", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_pulse", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_Relay_1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_Relay_2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_hold", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_pulse", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_Relay_1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_Relay_2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tamper_board", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_hold", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_pulse", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "overstay_delay_hrs", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tenant_overstay", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_all_events", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact1", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact2", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact3", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact4", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact5", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tenant_tracking", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_port", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_pw", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_user", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_host", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SiteID", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Online_Offline", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "invalid_code_lockout", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tailgate_send", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "installer", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier6", Global.System.Data.DataRowVersion.Current))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.Int32, "ID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_sms_alarms", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_sms_alarms", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_sms_messages", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_sms_messages", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "site_email", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "site_email", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Site_Name", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "Site_Name", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "alarm1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "alarm1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "alarm2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "alarm2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "reset1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "reset1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "reset2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "reset2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_delay_time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A1_delay_time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_delay_time", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A2_delay_time", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_a1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_a1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_a2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_a2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_tamper", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tamper", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A1_board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "A2_board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_Relay_1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_Relay_1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_Relay_2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_Relay_2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_hold", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_hold", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A1_pulse", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A1_pulse", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_Relay_1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_Relay_1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_Relay_2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_Relay_2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_hold", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_hold", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "A2_pulse", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "A2_pulse", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tamper_Relay_1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_Relay_1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tamper_Relay_2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_Relay_2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tamper_board", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "tamper_board", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tamper_hold", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_hold", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tamper_pulse", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tamper_pulse", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "overstay_delay_hrs", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "overstay_delay_hrs", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_tenant_overstay", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tenant_overstay", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_all_events", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_all_events", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact1", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact1", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact2", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact2", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact3", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact3", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact4", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact4", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact5", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact5", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "send_tenant_tracking", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "send_tenant_tracking", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "smtp_port", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_port", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "smtp_pw", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_pw", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "smtp_user", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_user", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "smtp_host", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "smtp_host", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SiteID", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "SiteID", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Online_Offline", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "Online_Offline", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "invalid_code_lockout", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "invalid_code_lockout", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tailgate_send", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[Boolean], "tailgate_send", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "installer", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "installer", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "contact6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "contact6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "email6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "email6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "sms_phone6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "sms_phone6", Global.System.Data.DataRowVersion.Original))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Nothing, Global.System.Data.DbType.Int32, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "text_carrier6", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(Global.System.Data.DbType.[String], "text_carrier6", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.GarnoNor.My.MySettings.Default.SMS_SettingsConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `ID`, `send_sms_alarms`, `send_sms_messages`, `sms_phone1`, `sms_phone2`,"& _ 
                " `sms_phone3`, `sms_phone4`, `sms_phone5`, `email1`, `email2`, `email3`, `email4"& _ 
                "`, `email5`, `site_email`, `Site_Name`, `alarm1`, `alarm2`, `reset1`, `reset2`, "& _ 
                "`A1_delay_time`, `A2_delay_time`, `send_a1`, `send_a2`, `send_tamper`, `A1_board"& _ 
                "`, `A2_board`, `A1_Relay_1`, `A1_Relay_2`, `A1_hold`, `A1_pulse`, `A2_Relay_1`, "& _ 
                "`A2_Relay_2`, `A2_hold`, `A2_pulse`, `tamper_Relay_1`, `tamper_Relay_2`, `tamper"& _ 
                "_board`, `tamper_hold`, `tamper_pulse`, `overstay_delay_hrs`, `send_tenant_overs"& _ 
                "tay`, `send_all_events`, `text_carrier1`, `text_carrier2`, `text_carrier3`, `tex"& _ 
                "t_carrier4`, `text_carrier5`, `contact1`, `contact2`, `contact3`, `contact4`, `c"& _ 
                "ontact5`, `send_tenant_tracking`, `smtp_port`, `smtp_pw`, `smtp_user`, `smtp_hos"& _ 
                "t`, `SiteID`, `Online_Offline`, `invalid_code_lockout`, `tailgate_send`, `instal"& _ 
                "ler`, `contact6`, `email6`, `sms_phone6`, `text_carrier6` FROM `SMS`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As SMS_SettingsDataSet.SMSDataTable) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As SMS_SettingsDataSet.SMSDataTable) As Integer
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
        
        Private _sMSTableAdapter As SMSTableAdapter
        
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
        Public Property SMSTableAdapter() As SMSTableAdapter
            Get
                Return Me._sMSTableAdapter
            End Get
            Set
                Me._sMSTableAdapter = value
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
                If ((Not (Me._sMSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sMSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sMSTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As SMS_SettingsDataSet) As Integer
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
            If ((Not (Me._sMSTableAdapter) Is Nothing)  _
                        AndAlso (Me._sMSTableAdapter.Connection.ConnectionString <> workConnection.ConnectionString)) Then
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
                If (Not (Me._sMSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sMSTableAdapter, Me._sMSTableAdapter.Connection)
                    Me._sMSTableAdapter.Connection = CType(workConnection,Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._sMSTableAdapter.Transaction = CType(workTransaction,Global.Mono.Data.Sqlite.SqliteTransaction)
                    Me._sMSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                End If
                If (Not (Me._sMSTableAdapter) Is Nothing) Then
                    For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                        Dim rows() As Global.System.Data.DataRow = dataSet.SMS.Select(Nothing, Nothing, state)
                        If ((Not (rows) Is Nothing)  _
                                    AndAlso (0 < rows.Length)) Then
                            result = (result + Me._sMSTableAdapter.Update(rows))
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
                If (Not (Me._sMSTableAdapter) Is Nothing) Then
                    Me._sMSTableAdapter.Connection = CType(revertConnections(Me._sMSTableAdapter),Global.Mono.Data.Sqlite.SqliteConnection)
                    Me._sMSTableAdapter.Transaction = Nothing
                    Me._sMSTableAdapter.Adapter.AcceptChangesDuringUpdate = true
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
