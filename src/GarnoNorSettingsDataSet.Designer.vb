Partial Public Class GarnoNorSettingsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSiteCode = New Global.System.Data.DataColumn("SiteCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteCode)
            Me.columnKeypadCount = New Global.System.Data.DataColumn("KeypadCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeypadCount)
            Me.columnManagementSoftware = New Global.System.Data.DataColumn("ManagementSoftware", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagementSoftware)
            Me.columnKeypadSystem = New Global.System.Data.DataColumn("KeypadSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeypadSystem)
            Me.columnAuctionCode = New Global.System.Data.DataColumn("AuctionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuctionCode)
            Me.columnCompanyUnit = New Global.System.Data.DataColumn("CompanyUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyUnit)
            Me.columnauctionExpo = New Global.System.Data.DataColumn("auctionExpo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauctionExpo)
            Me.columndelqate = New Global.System.Data.DataColumn("delqate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelqate)
            Me.columnSysType = New Global.System.Data.DataColumn("SysType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysType)
            Me.columnpassword = New Global.System.Data.DataColumn("password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword)
            Me.columnshow_codes = New Global.System.Data.DataColumn("show codes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshow_codes)
            Me.columnuserpw = New Global.System.Data.DataColumn("userpw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserpw)
            Me.columnDontUseTempCodes = New Global.System.Data.DataColumn("DontUseTempCodes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDontUseTempCodes)
            Me.columnDefaultTimeZone = New Global.System.Data.DataColumn("DefaultTimeZone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultTimeZone)
            Me.columnDefaultAccessZone = New Global.System.Data.DataColumn("DefaultAccessZone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultAccessZone)
            Me.columnDefaultStatus = New Global.System.Data.DataColumn("DefaultStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultStatus)
            Me.columnDefaultStart = New Global.System.Data.DataColumn("DefaultStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultStart)
            Me.columnDefaulrExpire = New Global.System.Data.DataColumn("DefaulrExpire", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaulrExpire)
            Me.columnRandomDigitCount = New Global.System.Data.DataColumn("RandomDigitCount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRandomDigitCount)
            Me.columnUse_DST = New Global.System.Data.DataColumn("Use_DST", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUse_DST)
            Me.columnsm_r1_name = New Global.System.Data.DataColumn("sm_r1_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsm_r1_name)
            Me.columnsm_r2_name = New Global.System.Data.DataColumn("sm_r2_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsm_r2_name)
            Me.columndisable_error_messages = New Global.System.Data.DataColumn("disable_error_messages", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisable_error_messages)
            Me.columnbeep_with_access = New Global.System.Data.DataColumn("beep_with_access", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbeep_with_access)
            Me.columnqb_trans = New Global.System.Data.DataColumn("qb_trans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqb_trans)
            Me.columnAPI_mode = New Global.System.Data.DataColumn("API_mode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPI_mode)
            Me.columnAPI_corp_code = New Global.System.Data.DataColumn("API_corp_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPI_corp_code)
            Me.columnAPI_Loc_code = New Global.System.Data.DataColumn("API_Loc_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPI_Loc_code)
            Me.columnAPI_Username = New Global.System.Data.DataColumn("API_Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPI_Username)
            Me.columnAPI_password = New Global.System.Data.DataColumn("API_password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPI_password)
            Me.columnAPI_Last_Update = New Global.System.Data.DataColumn("API_Last_Update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPI_Last_Update)
            Me.columndont_delete_units = New Global.System.Data.DataColumn("dont_delete_units", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndont_delete_units)
            Me.columnSysman_IP = New Global.System.Data.DataColumn("Sysman_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysman_IP)
            Me.columnSysman_Port = New Global.System.Data.DataColumn("Sysman_Port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysman_Port)
            Me.columnsysman_subnet_mask = New Global.System.Data.DataColumn("sysman_subnet_mask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsysman_subnet_mask)
            Me.columnsysman_default_gateway = New Global.System.Data.DataColumn("sysman_default_gateway", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsysman_default_gateway)
            Me.columnsysman_actual_address = New Global.System.Data.DataColumn("sysman_actual_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsysman_actual_address)
            Me.columnwindows_time_auto_update = New Global.System.Data.DataColumn("windows_time_auto_update", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwindows_time_auto_update)
            Me.columnWifi_band = New Global.System.Data.DataColumn("Wifi_band", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWifi_band)
            Me.columnWifi_name = New Global.System.Data.DataColumn("Wifi_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWifi_name)
            Me.columnWifi_security_mode = New Global.System.Data.DataColumn("Wifi_security_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWifi_security_mode)
            Me.columnWifi_PW = New Global.System.Data.DataColumn("Wifi_PW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWifi_PW)
            Me.columnlan_wan = New Global.System.Data.DataColumn("lan_wan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlan_wan)
            Me.columnsm_polling_ad1 = New Global.System.Data.DataColumn("sm_polling_ad1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsm_polling_ad1)
            Me.columnsm_polling_ad2 = New Global.System.Data.DataColumn("sm_polling_ad2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsm_polling_ad2)
            Me.columnsm_polling_ad3 = New Global.System.Data.DataColumn("sm_polling_ad3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsm_polling_ad3)
            Me.columnsm_polling_ad4 = New Global.System.Data.DataColumn("sm_polling_ad4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsm_polling_ad4)
            Me.columnActual_sm_ad1 = New Global.System.Data.DataColumn("Actual_sm_ad1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActual_sm_ad1)
            Me.columnActual_sm_ad2 = New Global.System.Data.DataColumn("Actual_sm_ad2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActual_sm_ad2)
            Me.columnActual_sm_ad3 = New Global.System.Data.DataColumn("Actual_sm_ad3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActual_sm_ad3)
            Me.columnActual_sm_ad4 = New Global.System.Data.DataColumn("Actual_sm_ad4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActual_sm_ad4)
            Me.columnshow_visitors_btn = New Global.System.Data.DataColumn("show_visitors_btn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshow_visitors_btn)
            Me.columnDDNS_provider = New Global.System.Data.DataColumn("DDNS_provider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDDNS_provider)
            Me.columnsysman_dns = New Global.System.Data.DataColumn("sysman_dns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsysman_dns)
            Me.columncellular_data_saver = New Global.System.Data.DataColumn("cellular_data_saver", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncellular_data_saver)
            Me.columncodiceii = New Global.System.Data.DataColumn("codiceii", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodiceii)
            Me.columnCodice_enable_all = New Global.System.Data.DataColumn("Codice_enable_all", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_enable_all)
            Me.columnping_site = New Global.System.Data.DataColumn("ping_site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnping_site)
            Me.columnDownload_required = New Global.System.Data.DataColumn("Download_required", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownload_required)
            Me.columnTibbo_mac = New Global.System.Data.DataColumn("Tibbo_mac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTibbo_mac)
            Me.columnIP_protocol = New Global.System.Data.DataColumn("IP_protocol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_protocol)
            Me.columnIs_remote_sysman = New Global.System.Data.DataColumn("Is_remote_sysman", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs_remote_sysman)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnSiteCode.DefaultValue = CType(7,Integer)
            Me.columnKeypadCount.DefaultValue = CType(0,Integer)
            Me.columnManagementSoftware.MaxLength = 50
            Me.columnKeypadSystem.MaxLength = 20
            Me.columnAuctionCode.MaxLength = 10
            Me.columnCompanyUnit.MaxLength = 6
            Me.columnSysType.DefaultValue = CType("""On-Site""",String)
            Me.columnSysType.MaxLength = 20
            Me.columnpassword.DefaultValue = CType("""""",String)
            Me.columnpassword.MaxLength = 10
            Me.columnuserpw.MaxLength = 10
            Me.columnDontUseTempCodes.DefaultValue = CType(false,Boolean)
            Me.columnDefaultTimeZone.MaxLength = 30
            Me.columnDefaultAccessZone.MaxLength = 30
            Me.columnDefaultStatus.DefaultValue = CType("Valid",String)
            Me.columnDefaultStatus.MaxLength = 30
            Me.columnDefaultStart.DefaultValue = columnDefaultStart_defaultValue
            Me.columnDefaulrExpire.DefaultValue = columnDefaulrExpire_defaultValue
            Me.columnRandomDigitCount.DefaultValue = CType(6,Byte)
            Me.columnUse_DST.DefaultValue = CType(false,Boolean)
            Me.columnsm_r1_name.MaxLength = 20
            Me.columnsm_r2_name.MaxLength = 20
            Me.columndisable_error_messages.DefaultValue = CType(true,Boolean)
            Me.columnbeep_with_access.DefaultValue = CType(true,Boolean)
            Me.columnqb_trans.DefaultValue = CType("0",String)
            Me.columnqb_trans.MaxLength = 25
            Me.columnAPI_mode.DefaultValue = CType(false,Boolean)
            Me.columnAPI_corp_code.DefaultValue = CType("""demo""",String)
            Me.columnAPI_corp_code.MaxLength = 50
            Me.columnAPI_Loc_code.DefaultValue = CType("""demo""",String)
            Me.columnAPI_Loc_code.MaxLength = 50
            Me.columnAPI_Username.DefaultValue = CType("""Demo""",String)
            Me.columnAPI_Username.MaxLength = 50
            Me.columnAPI_password.DefaultValue = CType("""demo""",String)
            Me.columnAPI_password.MaxLength = 50
            Me.columnAPI_Last_Update.DefaultValue = columnAPI_Last_Update_defaultValue
            Me.columndont_delete_units.DefaultValue = CType(false,Boolean)
            Me.columnSysman_IP.DefaultValue = CType("192.168.001.042",String)
            Me.columnSysman_IP.MaxLength = 20
            Me.columnSysman_Port.DefaultValue = CType("16670",String)
            Me.columnSysman_Port.MaxLength = 5
            Me.columnsysman_subnet_mask.DefaultValue = CType("255.255.000.000",String)
            Me.columnsysman_subnet_mask.MaxLength = 20
            Me.columnsysman_default_gateway.DefaultValue = CType("192.168.001.001",String)
            Me.columnsysman_default_gateway.MaxLength = 20
            Me.columnsysman_actual_address.DefaultValue = CType("192.168.001.042",String)
            Me.columnsysman_actual_address.MaxLength = 20
            Me.columnwindows_time_auto_update.DefaultValue = CType(true,Boolean)
            Me.columnWifi_band.DefaultValue = CType("""Disabled""",String)
            Me.columnWifi_band.MaxLength = 10
            Me.columnWifi_name.DefaultValue = CType("""Wifi Name""",String)
            Me.columnWifi_name.MaxLength = 30
            Me.columnWifi_security_mode.DefaultValue = CType("""WPA2/AES""",String)
            Me.columnWifi_security_mode.MaxLength = 20
            Me.columnWifi_PW.DefaultValue = CType("""1234""",String)
            Me.columnWifi_PW.MaxLength = 30
            Me.columnlan_wan.DefaultValue = CType(false,Boolean)
            Me.columnsm_polling_ad1.DefaultValue = CType("192",String)
            Me.columnsm_polling_ad1.MaxLength = 3
            Me.columnsm_polling_ad2.DefaultValue = CType("168",String)
            Me.columnsm_polling_ad2.MaxLength = 3
            Me.columnsm_polling_ad3.DefaultValue = CType("001",String)
            Me.columnsm_polling_ad3.MaxLength = 3
            Me.columnsm_polling_ad4.DefaultValue = CType("042",String)
            Me.columnsm_polling_ad4.MaxLength = 3
            Me.columnActual_sm_ad1.DefaultValue = CType("192",String)
            Me.columnActual_sm_ad1.MaxLength = 3
            Me.columnActual_sm_ad2.DefaultValue = CType("168",String)
            Me.columnActual_sm_ad2.MaxLength = 3
            Me.columnActual_sm_ad3.DefaultValue = CType("001",String)
            Me.columnActual_sm_ad3.MaxLength = 3
            Me.columnActual_sm_ad4.DefaultValue = CType("042",String)
            Me.columnActual_sm_ad4.MaxLength = 3
            Me.columnshow_visitors_btn.DefaultValue = CType(false,Boolean)
            Me.columnDDNS_provider.DefaultValue = CType(".ddns.net",String)
            Me.columnDDNS_provider.MaxLength = 20
            Me.columnsysman_dns.DefaultValue = CType("DDNS Host Name",String)
            Me.columnsysman_dns.MaxLength = 100
            Me.columncellular_data_saver.DefaultValue = CType(false,Boolean)
            Me.columncodiceii.DefaultValue = CType(true,Boolean)
            Me.columnCodice_enable_all.DefaultValue = CType(true,Boolean)
            Me.columnping_site.DefaultValue = CType("keypad-ping.example",String)
            Me.columnping_site.MaxLength = 50
            Me.columnDownload_required.DefaultValue = CType(false,Boolean)
            Me.columnTibbo_mac.DefaultValue = CType("123.123.123.123.123.123",String)
            Me.columnTibbo_mac.MaxLength = 30
            Me.columnIP_protocol.DefaultValue = CType("UDP",String)
            Me.columnIP_protocol.MaxLength = 5
            Me.columnIs_remote_sysman.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSettingsRow() As SettingsRow
            Return CType(Me.NewRow,SettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SettingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SettingsRowChangedEvent) Is Nothing) Then
                RaiseEvent SettingsRowChanged(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SettingsRowChangingEvent) Is Nothing) Then
                RaiseEvent SettingsRowChanging(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SettingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent SettingsRowDeleted(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SettingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent SettingsRowDeleting(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSettingsRow(ByVal row As SettingsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As GarnoNorSettingsDataSet = New GarnoNorSettingsDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SettingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SysManDataTable
        Inherits Global.System.Data.TypedTableBase(Of SysManRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnmaster_PB_Control As Global.System.Data.DataColumn
        
        Private columnAuto_pb_Resynk_Time As Global.System.Data.DataColumn
        
        Private columnAuto_PB_Resynk_Control As Global.System.Data.DataColumn
        
        Private columnTimed_PB_Time As Global.System.Data.DataColumn
        
        Private columnconfig_Bits As Global.System.Data.DataColumn
        
        Private columnDL_Delay As Global.System.Data.DataColumn
        
        Private columnPoll_delay As Global.System.Data.DataColumn
        
        Private columnbaud As Global.System.Data.DataColumn
        
        Private columnsm_r1_time As Global.System.Data.DataColumn
        
        Private columnsm_r2_time As Global.System.Data.DataColumn
        
        Private columnsun1on As Global.System.Data.DataColumn
        
        Private columnsun1off As Global.System.Data.DataColumn
        
        Private columnsun2on As Global.System.Data.DataColumn
        
        Private columnsun2off As Global.System.Data.DataColumn
        
        Private columnmon1on As Global.System.Data.DataColumn
        
        Private columnmon1off As Global.System.Data.DataColumn
        
        Private columnmon2on As Global.System.Data.DataColumn
        
        Private columnmon2off As Global.System.Data.DataColumn
        
        Private columntue1on As Global.System.Data.DataColumn
        
        Private columntue1off As Global.System.Data.DataColumn
        
        Private columntue2on As Global.System.Data.DataColumn
        
        Private columntue2off As Global.System.Data.DataColumn
        
        Private columnwed1on As Global.System.Data.DataColumn
        
        Private columnwed1off As Global.System.Data.DataColumn
        
        Private columnwed2on As Global.System.Data.DataColumn
        
        Private columnwed2off As Global.System.Data.DataColumn
        
        Private columnthu1on As Global.System.Data.DataColumn
        
        Private columnthu1off As Global.System.Data.DataColumn
        
        Private columnthu2on As Global.System.Data.DataColumn
        
        Private columnthu2off As Global.System.Data.DataColumn
        
        Private columnfri1on As Global.System.Data.DataColumn
        
        Private columnfri1off As Global.System.Data.DataColumn
        
        Private columnfri2on As Global.System.Data.DataColumn
        
        Private columnfri2off As Global.System.Data.DataColumn
        
        Private columnsat1on As Global.System.Data.DataColumn
        
        Private columnsat1off As Global.System.Data.DataColumn
        
        Private columnsat2on As Global.System.Data.DataColumn
        
        Private columnsat2off As Global.System.Data.DataColumn
        
        Private columnsun1on2 As Global.System.Data.DataColumn
        
        Private columnsun1off2 As Global.System.Data.DataColumn
        
        Private columnsun2on2 As Global.System.Data.DataColumn
        
        Private columnsun2off2 As Global.System.Data.DataColumn
        
        Private columnmon1on2 As Global.System.Data.DataColumn
        
        Private columnmon1off2 As Global.System.Data.DataColumn
        
        Private columnmon2on2 As Global.System.Data.DataColumn
        
        Private columnmon2off2 As Global.System.Data.DataColumn
        
        Private columntue1on2 As Global.System.Data.DataColumn
        
        Private columntue1off2 As Global.System.Data.DataColumn
        
        Private columntue2on2 As Global.System.Data.DataColumn
        
        Private columntue2off2 As Global.System.Data.DataColumn
        
        Private columnwed1on2 As Global.System.Data.DataColumn
        
        Private columnwed1off2 As Global.System.Data.DataColumn
        
        Private columnwed2on2 As Global.System.Data.DataColumn
        
        Private columnwed2off2 As Global.System.Data.DataColumn
        
        Private columnthu1on2 As Global.System.Data.DataColumn
        
        Private columnthu1off2 As Global.System.Data.DataColumn
        
        Private columnthu2on2 As Global.System.Data.DataColumn
        
        Private columnthu2off2 As Global.System.Data.DataColumn
        
        Private columnfri1on2 As Global.System.Data.DataColumn
        
        Private columnfri1off2 As Global.System.Data.DataColumn
        
        Private columnfri2on2 As Global.System.Data.DataColumn
        
        Private columnfri2off2 As Global.System.Data.DataColumn
        
        Private columnsat1on2 As Global.System.Data.DataColumn
        
        Private columnsat1off2 As Global.System.Data.DataColumn
        
        Private columnsat2on2 As Global.System.Data.DataColumn
        
        Private columnsat2off2 As Global.System.Data.DataColumn
        
        Private columnkp_baud_rate As Global.System.Data.DataColumn
        
        Private columnsysman_port As Global.System.Data.DataColumn
        
        Private columnsysman_com_type As Global.System.Data.DataColumn
        
        Private columnSite_Name As Global.System.Data.DataColumn
        
        Private columnmgr_suffix As Global.System.Data.DataColumn
        
        Private Shared columnAuto_pb_Resynk_Time_defaultValue As Date = Date.Parse("2012-12-02T02:00:00")
        
        Public Event SysManRowChanging As SysManRowChangeEventHandler
        
        Public Event SysManRowChanged As SysManRowChangeEventHandler
        
        Public Event SysManRowDeleting As SysManRowChangeEventHandler
        
        Public Event SysManRowDeleted As SysManRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SysMan"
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
        
    End Class
    
End Class
