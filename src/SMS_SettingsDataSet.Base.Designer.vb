Option Strict Off
Option Explicit On

Partial Public Class SMS_SettingsDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableSMS As SMSDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SMS() As SMSDataTable
        Get
            Return Me.tableSMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SMS_SettingsDataSet = CType(MyBase.Clone,SMS_SettingsDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSMS = CType(MyBase.Tables("SMS"),SMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMS) Is Nothing) Then
                Me.tableSMS.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SMS_SettingsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SMS_SettingsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSMS = New SMSDataTable()
        MyBase.Tables.Add(Me.tableSMS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub SMSRowChangeEventHandler(ByVal sender As Object, ByVal e As SMSRowChangeEvent)
    
    Partial Public Class SMSDataTable
        Inherits Global.System.Data.TypedTableBase(Of SMSRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnsend_sms_alarms As Global.System.Data.DataColumn
        
        Private columnsend_sms_messages As Global.System.Data.DataColumn
        
        Private columnsms_phone1 As Global.System.Data.DataColumn
        
        Private columnsms_phone2 As Global.System.Data.DataColumn
        
        Private columnsms_phone3 As Global.System.Data.DataColumn
        
        Private columnsms_phone4 As Global.System.Data.DataColumn
        
        Private columnsms_phone5 As Global.System.Data.DataColumn
        
        Private columnemail1 As Global.System.Data.DataColumn
        
        Private columnemail2 As Global.System.Data.DataColumn
        
        Private columnemail3 As Global.System.Data.DataColumn
        
        Private columnemail4 As Global.System.Data.DataColumn
        
        Private columnemail5 As Global.System.Data.DataColumn
        
        Private columnsite_email As Global.System.Data.DataColumn
        
        Private columnSite_Name As Global.System.Data.DataColumn
        
        Private columnalarm1 As Global.System.Data.DataColumn
        
        Private columnalarm2 As Global.System.Data.DataColumn
        
        Private columnreset1 As Global.System.Data.DataColumn
        
        Private columnreset2 As Global.System.Data.DataColumn
        
        Private columnA1_delay_time As Global.System.Data.DataColumn
        
        Private columnA2_delay_time As Global.System.Data.DataColumn
        
        Private columnsend_a1 As Global.System.Data.DataColumn
        
        Private columnsend_a2 As Global.System.Data.DataColumn
        
        Private columnsend_tamper As Global.System.Data.DataColumn
        
        Private columnA1_board As Global.System.Data.DataColumn
        
        Private columnA2_board As Global.System.Data.DataColumn
        
        Private columnA1_Relay_1 As Global.System.Data.DataColumn
        
        Private columnA1_Relay_2 As Global.System.Data.DataColumn
        
        Private columnA1_hold As Global.System.Data.DataColumn
        
        Private columnA1_pulse As Global.System.Data.DataColumn
        
        Private columnA2_Relay_1 As Global.System.Data.DataColumn
        
        Private columnA2_Relay_2 As Global.System.Data.DataColumn
        
        Private columnA2_hold As Global.System.Data.DataColumn
        
        Private columnA2_pulse As Global.System.Data.DataColumn
        
        Private columntamper_Relay_1 As Global.System.Data.DataColumn
        
        Private columntamper_Relay_2 As Global.System.Data.DataColumn
        
        Private columntamper_board As Global.System.Data.DataColumn
        
        Private columntamper_hold As Global.System.Data.DataColumn
        
        Private columntamper_pulse As Global.System.Data.DataColumn
        
        Private columnoverstay_delay_hrs As Global.System.Data.DataColumn
        
        Private columnsend_tenant_overstay As Global.System.Data.DataColumn
        
        Private columnsend_all_events As Global.System.Data.DataColumn
        
        Private columntext_carrier1 As Global.System.Data.DataColumn
        
        Private columntext_carrier2 As Global.System.Data.DataColumn
        
        Private columntext_carrier3 As Global.System.Data.DataColumn
        
        Private columntext_carrier4 As Global.System.Data.DataColumn
        
        Private columntext_carrier5 As Global.System.Data.DataColumn
        
        Private columncontact1 As Global.System.Data.DataColumn
        
        Private columncontact2 As Global.System.Data.DataColumn
        
        Private columncontact3 As Global.System.Data.DataColumn
        
        Private columncontact4 As Global.System.Data.DataColumn
        
        Private columncontact5 As Global.System.Data.DataColumn
        
        Private columnsend_tenant_tracking As Global.System.Data.DataColumn
        
        Private columnsmtp_port As Global.System.Data.DataColumn
        
        Private columnsmtp_pw As Global.System.Data.DataColumn
        
        Private columnsmtp_user As Global.System.Data.DataColumn
        
        Private columnsmtp_host As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnOnline_Offline As Global.System.Data.DataColumn
        
        Private columninvalid_code_lockout As Global.System.Data.DataColumn
        
        Private columntailgate_send As Global.System.Data.DataColumn
        
        Private columninstaller As Global.System.Data.DataColumn
        
        Private columncontact6 As Global.System.Data.DataColumn
        
        Private columnemail6 As Global.System.Data.DataColumn
        
        Private columnsms_phone6 As Global.System.Data.DataColumn
        
        Private columntext_carrier6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SMS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property send_sms_alarmsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsend_sms_alarms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property send_sms_messagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsend_sms_messages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sms_phone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsms_phone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sms_phone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsms_phone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sms_phone3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsms_phone3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sms_phone4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsms_phone4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sms_phone5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsms_phone5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property email1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property email2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property email3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property email4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property email5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property site_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsite_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Site_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSite_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property alarm1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnalarm1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property alarm2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnalarm2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property reset1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreset1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property reset2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnreset2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A1_delay_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1_delay_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A2_delay_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2_delay_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property send_a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsend_a1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property send_a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsend_a2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property send_tamperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsend_tamper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A1_boardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1_board
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A2_boardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2_board
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A1_Relay_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1_Relay_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A1_Relay_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1_Relay_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A1_holdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1_hold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A1_pulseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1_pulse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A2_Relay_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2_Relay_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A2_Relay_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2_Relay_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A2_holdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2_hold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property A2_pulseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2_pulse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tamper_Relay_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntamper_Relay_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tamper_Relay_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntamper_Relay_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tamper_boardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntamper_board
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tamper_holdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntamper_hold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tamper_pulseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntamper_pulse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property overstay_delay_hrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoverstay_delay_hrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property send_tenant_overstayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsend_tenant_overstay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property send_all_eventsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsend_all_events
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property text_carrier1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntext_carrier1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property text_carrier2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntext_carrier2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property text_carrier3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntext_carrier3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property text_carrier4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntext_carrier4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property text_carrier5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntext_carrier5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property contact1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property contact2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property contact3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property contact4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property contact5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property send_tenant_trackingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsend_tenant_tracking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property smtp_portColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmtp_port
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property smtp_pwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmtp_pw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property smtp_userColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmtp_user
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property smtp_hostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmtp_host
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Online_OfflineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnline_Offline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property invalid_code_lockoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvalid_code_lockout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tailgate_sendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntailgate_send
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property installerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninstaller
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property contact6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property email6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sms_phone6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsms_phone6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property text_carrier6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntext_carrier6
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SMSRow
            Get
                Return CType(Me.Rows(index),SMSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SMSRowChanging As SMSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SMSRowChanged As SMSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SMSRowDeleting As SMSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SMSRowDeleted As SMSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddSMSRow(ByVal row As SMSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SMSDataTable = CType(MyBase.Clone,SMSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SMSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnsend_sms_alarms = MyBase.Columns("send_sms_alarms")
            Me.columnsend_sms_messages = MyBase.Columns("send_sms_messages")
            Me.columnsms_phone1 = MyBase.Columns("sms_phone1")
            Me.columnsms_phone2 = MyBase.Columns("sms_phone2")
            Me.columnsms_phone3 = MyBase.Columns("sms_phone3")
            Me.columnsms_phone4 = MyBase.Columns("sms_phone4")
            Me.columnsms_phone5 = MyBase.Columns("sms_phone5")
            Me.columnemail1 = MyBase.Columns("email1")
            Me.columnemail2 = MyBase.Columns("email2")
            Me.columnemail3 = MyBase.Columns("email3")
            Me.columnemail4 = MyBase.Columns("email4")
            Me.columnemail5 = MyBase.Columns("email5")
            Me.columnsite_email = MyBase.Columns("site_email")
            Me.columnSite_Name = MyBase.Columns("Site_Name")
            Me.columnalarm1 = MyBase.Columns("alarm1")
            Me.columnalarm2 = MyBase.Columns("alarm2")
            Me.columnreset1 = MyBase.Columns("reset1")
            Me.columnreset2 = MyBase.Columns("reset2")
            Me.columnA1_delay_time = MyBase.Columns("A1_delay_time")
            Me.columnA2_delay_time = MyBase.Columns("A2_delay_time")
            Me.columnsend_a1 = MyBase.Columns("send_a1")
            Me.columnsend_a2 = MyBase.Columns("send_a2")
            Me.columnsend_tamper = MyBase.Columns("send_tamper")
            Me.columnA1_board = MyBase.Columns("A1_board")
            Me.columnA2_board = MyBase.Columns("A2_board")
            Me.columnA1_Relay_1 = MyBase.Columns("A1_Relay_1")
            Me.columnA1_Relay_2 = MyBase.Columns("A1_Relay_2")
            Me.columnA1_hold = MyBase.Columns("A1_hold")
            Me.columnA1_pulse = MyBase.Columns("A1_pulse")
            Me.columnA2_Relay_1 = MyBase.Columns("A2_Relay_1")
            Me.columnA2_Relay_2 = MyBase.Columns("A2_Relay_2")
            Me.columnA2_hold = MyBase.Columns("A2_hold")
            Me.columnA2_pulse = MyBase.Columns("A2_pulse")
            Me.columntamper_Relay_1 = MyBase.Columns("tamper_Relay_1")
            Me.columntamper_Relay_2 = MyBase.Columns("tamper_Relay_2")
            Me.columntamper_board = MyBase.Columns("tamper_board")
            Me.columntamper_hold = MyBase.Columns("tamper_hold")
            Me.columntamper_pulse = MyBase.Columns("tamper_pulse")
            Me.columnoverstay_delay_hrs = MyBase.Columns("overstay_delay_hrs")
            Me.columnsend_tenant_overstay = MyBase.Columns("send_tenant_overstay")
            Me.columnsend_all_events = MyBase.Columns("send_all_events")
            Me.columntext_carrier1 = MyBase.Columns("text_carrier1")
            Me.columntext_carrier2 = MyBase.Columns("text_carrier2")
            Me.columntext_carrier3 = MyBase.Columns("text_carrier3")
            Me.columntext_carrier4 = MyBase.Columns("text_carrier4")
            Me.columntext_carrier5 = MyBase.Columns("text_carrier5")
            Me.columncontact1 = MyBase.Columns("contact1")
            Me.columncontact2 = MyBase.Columns("contact2")
            Me.columncontact3 = MyBase.Columns("contact3")
            Me.columncontact4 = MyBase.Columns("contact4")
            Me.columncontact5 = MyBase.Columns("contact5")
            Me.columnsend_tenant_tracking = MyBase.Columns("send_tenant_tracking")
            Me.columnsmtp_port = MyBase.Columns("smtp_port")
            Me.columnsmtp_pw = MyBase.Columns("smtp_pw")
            Me.columnsmtp_user = MyBase.Columns("smtp_user")
            Me.columnsmtp_host = MyBase.Columns("smtp_host")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnOnline_Offline = MyBase.Columns("Online_Offline")
            Me.columninvalid_code_lockout = MyBase.Columns("invalid_code_lockout")
            Me.columntailgate_send = MyBase.Columns("tailgate_send")
            Me.columninstaller = MyBase.Columns("installer")
            Me.columncontact6 = MyBase.Columns("contact6")
            Me.columnemail6 = MyBase.Columns("email6")
            Me.columnsms_phone6 = MyBase.Columns("sms_phone6")
            Me.columntext_carrier6 = MyBase.Columns("text_carrier6")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnsend_sms_alarms = New Global.System.Data.DataColumn("send_sms_alarms", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_sms_alarms)
            Me.columnsend_sms_messages = New Global.System.Data.DataColumn("send_sms_messages", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_sms_messages)
            Me.columnsms_phone1 = New Global.System.Data.DataColumn("sms_phone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsms_phone1)
            Me.columnsms_phone2 = New Global.System.Data.DataColumn("sms_phone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsms_phone2)
            Me.columnsms_phone3 = New Global.System.Data.DataColumn("sms_phone3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsms_phone3)
            Me.columnsms_phone4 = New Global.System.Data.DataColumn("sms_phone4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsms_phone4)
            Me.columnsms_phone5 = New Global.System.Data.DataColumn("sms_phone5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsms_phone5)
            Me.columnemail1 = New Global.System.Data.DataColumn("email1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail1)
            Me.columnemail2 = New Global.System.Data.DataColumn("email2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail2)
            Me.columnemail3 = New Global.System.Data.DataColumn("email3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail3)
            Me.columnemail4 = New Global.System.Data.DataColumn("email4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail4)
            Me.columnemail5 = New Global.System.Data.DataColumn("email5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail5)
            Me.columnsite_email = New Global.System.Data.DataColumn("site_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsite_email)
            Me.columnSite_Name = New Global.System.Data.DataColumn("Site_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSite_Name)
            Me.columnalarm1 = New Global.System.Data.DataColumn("alarm1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalarm1)
            Me.columnalarm2 = New Global.System.Data.DataColumn("alarm2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalarm2)
            Me.columnreset1 = New Global.System.Data.DataColumn("reset1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreset1)
            Me.columnreset2 = New Global.System.Data.DataColumn("reset2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreset2)
            Me.columnA1_delay_time = New Global.System.Data.DataColumn("A1_delay_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1_delay_time)
            Me.columnA2_delay_time = New Global.System.Data.DataColumn("A2_delay_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2_delay_time)
            Me.columnsend_a1 = New Global.System.Data.DataColumn("send_a1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_a1)
            Me.columnsend_a2 = New Global.System.Data.DataColumn("send_a2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_a2)
            Me.columnsend_tamper = New Global.System.Data.DataColumn("send_tamper", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_tamper)
            Me.columnA1_board = New Global.System.Data.DataColumn("A1_board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1_board)
            Me.columnA2_board = New Global.System.Data.DataColumn("A2_board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2_board)
            Me.columnA1_Relay_1 = New Global.System.Data.DataColumn("A1_Relay_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1_Relay_1)
            Me.columnA1_Relay_2 = New Global.System.Data.DataColumn("A1_Relay_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1_Relay_2)
            Me.columnA1_hold = New Global.System.Data.DataColumn("A1_hold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1_hold)
            Me.columnA1_pulse = New Global.System.Data.DataColumn("A1_pulse", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA1_pulse)
            Me.columnA2_Relay_1 = New Global.System.Data.DataColumn("A2_Relay_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2_Relay_1)
            Me.columnA2_Relay_2 = New Global.System.Data.DataColumn("A2_Relay_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2_Relay_2)
            Me.columnA2_hold = New Global.System.Data.DataColumn("A2_hold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2_hold)
            Me.columnA2_pulse = New Global.System.Data.DataColumn("A2_pulse", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA2_pulse)
            Me.columntamper_Relay_1 = New Global.System.Data.DataColumn("tamper_Relay_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntamper_Relay_1)
            Me.columntamper_Relay_2 = New Global.System.Data.DataColumn("tamper_Relay_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntamper_Relay_2)
            Me.columntamper_board = New Global.System.Data.DataColumn("tamper_board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntamper_board)
            Me.columntamper_hold = New Global.System.Data.DataColumn("tamper_hold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntamper_hold)
            Me.columntamper_pulse = New Global.System.Data.DataColumn("tamper_pulse", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntamper_pulse)
            Me.columnoverstay_delay_hrs = New Global.System.Data.DataColumn("overstay_delay_hrs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoverstay_delay_hrs)
            Me.columnsend_tenant_overstay = New Global.System.Data.DataColumn("send_tenant_overstay", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_tenant_overstay)
            Me.columnsend_all_events = New Global.System.Data.DataColumn("send_all_events", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_all_events)
            Me.columntext_carrier1 = New Global.System.Data.DataColumn("text_carrier1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext_carrier1)
            Me.columntext_carrier2 = New Global.System.Data.DataColumn("text_carrier2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext_carrier2)
            Me.columntext_carrier3 = New Global.System.Data.DataColumn("text_carrier3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext_carrier3)
            Me.columntext_carrier4 = New Global.System.Data.DataColumn("text_carrier4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext_carrier4)
            Me.columntext_carrier5 = New Global.System.Data.DataColumn("text_carrier5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext_carrier5)
            Me.columncontact1 = New Global.System.Data.DataColumn("contact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact1)
            Me.columncontact2 = New Global.System.Data.DataColumn("contact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact2)
            Me.columncontact3 = New Global.System.Data.DataColumn("contact3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact3)
            Me.columncontact4 = New Global.System.Data.DataColumn("contact4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact4)
            Me.columncontact5 = New Global.System.Data.DataColumn("contact5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact5)
            Me.columnsend_tenant_tracking = New Global.System.Data.DataColumn("send_tenant_tracking", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsend_tenant_tracking)
            Me.columnsmtp_port = New Global.System.Data.DataColumn("smtp_port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmtp_port)
            Me.columnsmtp_pw = New Global.System.Data.DataColumn("smtp_pw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmtp_pw)
            Me.columnsmtp_user = New Global.System.Data.DataColumn("smtp_user", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmtp_user)
            Me.columnsmtp_host = New Global.System.Data.DataColumn("smtp_host", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmtp_host)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnOnline_Offline = New Global.System.Data.DataColumn("Online_Offline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnline_Offline)
            Me.columninvalid_code_lockout = New Global.System.Data.DataColumn("invalid_code_lockout", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvalid_code_lockout)
            Me.columntailgate_send = New Global.System.Data.DataColumn("tailgate_send", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntailgate_send)
            Me.columninstaller = New Global.System.Data.DataColumn("installer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninstaller)
            Me.columncontact6 = New Global.System.Data.DataColumn("contact6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact6)
            Me.columnemail6 = New Global.System.Data.DataColumn("email6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail6)
            Me.columnsms_phone6 = New Global.System.Data.DataColumn("sms_phone6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsms_phone6)
            Me.columntext_carrier6 = New Global.System.Data.DataColumn("text_carrier6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext_carrier6)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnsend_sms_alarms.DefaultValue = CType(false,Boolean)
            Me.columnsend_sms_messages.DefaultValue = CType(false,Boolean)
            Me.columnsend_a1.DefaultValue = CType(false,Boolean)
            Me.columnsend_a2.DefaultValue = CType(false,Boolean)
            Me.columnsend_tamper.DefaultValue = CType(false,Boolean)
            Me.columnA1_Relay_1.DefaultValue = CType(false,Boolean)
            Me.columnA1_Relay_2.DefaultValue = CType(false,Boolean)
            Me.columnA1_hold.DefaultValue = CType(false,Boolean)
            Me.columnA1_pulse.DefaultValue = CType(false,Boolean)
            Me.columnA2_Relay_1.DefaultValue = CType(false,Boolean)
            Me.columnA2_Relay_2.DefaultValue = CType(false,Boolean)
            Me.columnA2_hold.DefaultValue = CType(false,Boolean)
            Me.columnA2_pulse.DefaultValue = CType(false,Boolean)
            Me.columntamper_Relay_1.DefaultValue = CType(false,Boolean)
            Me.columntamper_Relay_2.DefaultValue = CType(false,Boolean)
            Me.columntamper_hold.DefaultValue = CType(false,Boolean)
            Me.columntamper_pulse.DefaultValue = CType(false,Boolean)
            Me.columnsend_tenant_overstay.DefaultValue = CType(false,Boolean)
            Me.columnsend_all_events.DefaultValue = CType(false,Boolean)
            Me.columnsend_tenant_tracking.DefaultValue = CType(false,Boolean)
            Me.columnOnline_Offline.DefaultValue = CType(false,Boolean)
            Me.columninvalid_code_lockout.DefaultValue = CType(false,Boolean)
            Me.columntailgate_send.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSMSRow() As SMSRow
            Return CType(Me.NewRow,SMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SMSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SMSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SMSRowChangedEvent) Is Nothing) Then
                RaiseEvent SMSRowChanged(Me, New SMSRowChangeEvent(CType(e.Row,SMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SMSRowChangingEvent) Is Nothing) Then
                RaiseEvent SMSRowChanging(Me, New SMSRowChangeEvent(CType(e.Row,SMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SMSRowDeletedEvent) Is Nothing) Then
                RaiseEvent SMSRowDeleted(Me, New SMSRowChangeEvent(CType(e.Row,SMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SMSRowDeletingEvent) Is Nothing) Then
                RaiseEvent SMSRowDeleting(Me, New SMSRowChangeEvent(CType(e.Row,SMSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSMSRow(ByVal row As SMSRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class SMSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSMS As SMSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSMS = CType(Me.Table,SMSDataTable)
        End Sub
        
    End Class
    
    '<summary>
    'Row event argument class
    '</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class SMSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SMSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As SMSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As SMSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
