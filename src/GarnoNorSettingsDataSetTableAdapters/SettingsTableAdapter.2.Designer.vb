Namespace GarnoNorSettingsDataSetTableAdapters
    
    Partial Public Class SettingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal SiteCode As Integer, ByVal KeypadCount As Integer, ByVal ManagementSoftware As String, ByVal KeypadSystem As String, ByVal AuctionCode As String, ByVal CompanyUnit As String, ByVal auctionExpo As Date, ByVal delqate As Date, ByVal SysType As String, ByVal password As String, ByVal show_codes As Boolean, ByVal userpw As String, ByVal DefaultAccessZone As String, ByVal DefaultStart As Global.System.Nullable(Of Date), ByVal DefaultStatus As String, ByVal DefaultTimeZone As String, ByVal DontUseTempCodes As Boolean, ByVal DefaulrExpire As Global.System.Nullable(Of Date), ByVal RandomDigitCount As Byte, ByVal Use_DST As Boolean, ByVal sm_r1_name As String, ByVal sm_r2_name As String, ByVal disable_error_messages As Boolean, ByVal beep_with_access As Boolean, ByVal qb_trans As String, ByVal API_Loc_code As String, ByVal API_Username As String, ByVal API_corp_code As String, ByVal API_mode As Boolean, ByVal API_password As String, ByVal API_Last_Update As Global.System.Nullable(Of Date), ByVal dont_delete_units As Boolean, ByVal Sysman_IP As String, ByVal Sysman_Port As String, ByVal sysman_default_gateway As String, ByVal sysman_subnet_mask As String, ByVal sysman_actual_address As String, ByVal windows_time_auto_update As Boolean, ByVal Wifi_PW As String, ByVal Wifi_band As String, ByVal Wifi_name As String, ByVal Wifi_security_mode As String, ByVal lan_wan As Boolean, ByVal sm_polling_ad1 As String, ByVal sm_polling_ad2 As String, ByVal sm_polling_ad3 As String, ByVal sm_polling_ad4 As String, ByVal Actual_sm_ad1 As String, ByVal Actual_sm_ad2 As String, ByVal Actual_sm_ad3 As String, ByVal Actual_sm_ad4 As String, ByVal show_visitors_btn As Boolean, ByVal DDNS_provider As String, ByVal sysman_dns As String, ByVal cellular_data_saver As Boolean, ByVal codiceii As Boolean, ByVal Codice_enable_all As Boolean, ByVal ping_site As String, ByVal Download_required As Boolean, ByVal Tibbo_mac As String, ByVal IP_protocol As String, ByVal Is_remote_sysman As Boolean, ByVal Original_ID As Integer, ByVal Original_SiteCode As Integer, ByVal Original_KeypadCount As Integer, ByVal Original_ManagementSoftware As String, ByVal Original_KeypadSystem As String, ByVal Original_AuctionCode As String, ByVal Original_CompanyUnit As String, ByVal Original_auctionExpo As Date, ByVal Original_delqate As Date, ByVal Original_SysType As String, ByVal Original_password As String, ByVal Original_show_codes As Boolean, ByVal Original_userpw As String, ByVal Original_DefaultAccessZone As String, ByVal Original_DefaultStart As Global.System.Nullable(Of Date), ByVal Original_DefaultStatus As String, ByVal Original_DefaultTimeZone As String, ByVal Original_DontUseTempCodes As Boolean, ByVal Original_DefaulrExpire As Global.System.Nullable(Of Date), ByVal Original_RandomDigitCount As Byte, ByVal Original_Use_DST As Boolean, ByVal Original_sm_r1_name As String, ByVal Original_sm_r2_name As String, ByVal Original_disable_error_messages As Boolean, ByVal Original_beep_with_access As Boolean, ByVal Original_qb_trans As String, ByVal Original_API_Loc_code As String, ByVal Original_API_Username As String, ByVal Original_API_corp_code As String, ByVal Original_API_mode As Boolean, ByVal Original_API_password As String, ByVal Original_API_Last_Update As Global.System.Nullable(Of Date), ByVal Original_dont_delete_units As Boolean, ByVal Original_Sysman_IP As String, ByVal Original_Sysman_Port As String, ByVal Original_sysman_default_gateway As String, ByVal Original_sysman_subnet_mask As String, ByVal Original_sysman_actual_address As String, ByVal Original_windows_time_auto_update As Boolean, ByVal Original_Wifi_PW As String, ByVal Original_Wifi_band As String, ByVal Original_Wifi_name As String, ByVal Original_Wifi_security_mode As String, ByVal Original_lan_wan As Boolean, ByVal Original_sm_polling_ad1 As String, ByVal Original_sm_polling_ad2 As String, ByVal Original_sm_polling_ad3 As String, ByVal Original_sm_polling_ad4 As String, ByVal Original_Actual_sm_ad1 As String, ByVal Original_Actual_sm_ad2 As String, ByVal Original_Actual_sm_ad3 As String, ByVal Original_Actual_sm_ad4 As String, ByVal Original_show_visitors_btn As Boolean, ByVal Original_DDNS_provider As String, ByVal Original_sysman_dns As String, ByVal Original_cellular_data_saver As Boolean, ByVal Original_codiceii As Boolean, ByVal Original_Codice_enable_all As Boolean, ByVal Original_ping_site As String, ByVal Original_Download_required As Boolean, ByVal Original_Tibbo_mac As String, ByVal Original_IP_protocol As String, ByVal Original_Is_remote_sysman As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SiteCode,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(KeypadCount,Integer)
            If (ManagementSoftware Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ManagementSoftware")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ManagementSoftware,String)
            End If
            If (KeypadSystem Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeypadSystem")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(KeypadSystem,String)
            End If
            If (AuctionCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AuctionCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AuctionCode,String)
            End If
            If (CompanyUnit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyUnit")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CompanyUnit,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(auctionExpo,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(delqate,Date)
            If (SysType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SysType")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SysType,String)
            End If
            If (password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(show_codes,Boolean)
            If (userpw Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(userpw,String)
            End If
            If (DefaultAccessZone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DefaultAccessZone,String)
            End If
            If (DefaultStart.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DefaultStart.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DefaultStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DefaultStatus,String)
            End If
            If (DefaultTimeZone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(DefaultTimeZone,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DontUseTempCodes,Boolean)
            If (DefaulrExpire.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DefaulrExpire.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(RandomDigitCount,Byte)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Use_DST,Boolean)
            If (sm_r1_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(sm_r1_name,String)
            End If
            If (sm_r2_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(sm_r2_name,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(disable_error_messages,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(beep_with_access,Boolean)
            If (qb_trans Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(qb_trans,String)
            End If
            If (API_Loc_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(API_Loc_code,String)
            End If
            If (API_Username Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(API_Username,String)
            End If
            If (API_corp_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(API_corp_code,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(API_mode,Boolean)
            If (API_password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(API_password,String)
            End If
            If (API_Last_Update.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(API_Last_Update.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(dont_delete_units,Boolean)
            If (Sysman_IP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Sysman_IP,String)
            End If
            If (Sysman_Port Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Sysman_Port,String)
            End If
            If (sysman_default_gateway Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(sysman_default_gateway,String)
            End If
            If (sysman_subnet_mask Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(sysman_subnet_mask,String)
            End If
            If (sysman_actual_address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(sysman_actual_address,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(windows_time_auto_update,Boolean)
            If (Wifi_PW Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Wifi_PW,String)
            End If
            If (Wifi_band Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Wifi_band,String)
            End If
            If (Wifi_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Wifi_name,String)
            End If
            If (Wifi_security_mode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Wifi_security_mode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(lan_wan,Boolean)
            If (sm_polling_ad1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(sm_polling_ad1,String)
            End If
            If (sm_polling_ad2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(sm_polling_ad2,String)
            End If
            If (sm_polling_ad3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(sm_polling_ad3,String)
            End If
            If (sm_polling_ad4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(sm_polling_ad4,String)
            End If
            If (Actual_sm_ad1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Actual_sm_ad1,String)
            End If
            If (Actual_sm_ad2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Actual_sm_ad2,String)
            End If
            If (Actual_sm_ad3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Actual_sm_ad3,String)
            End If
            If (Actual_sm_ad4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Actual_sm_ad4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(show_visitors_btn,Boolean)
            If (DDNS_provider Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(DDNS_provider,String)
            End If
            If (sysman_dns Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(sysman_dns,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(cellular_data_saver,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(codiceii,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Codice_enable_all,Boolean)
            If (ping_site Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ping_site,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Download_required,Boolean)
            If (Tibbo_mac Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Tibbo_mac,String)
            End If
            If (IP_protocol Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_protocol")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(IP_protocol,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Is_remote_sysman,Boolean)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_SiteCode,Integer)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_KeypadCount,Integer)
            If (Original_ManagementSoftware Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ManagementSoftware")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_ManagementSoftware,String)
            End If
            If (Original_KeypadSystem Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KeypadSystem")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_KeypadSystem,String)
            End If
            If (Original_AuctionCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AuctionCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_AuctionCode,String)
            End If
            If (Original_CompanyUnit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CompanyUnit")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_CompanyUnit,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_auctionExpo,Date)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_delqate,Date)
            If (Original_SysType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SysType")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_SysType,String)
            End If
            If (Original_password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_show_codes,Boolean)
            If (Original_userpw Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_userpw,String)
            End If
            If (Original_DefaultAccessZone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_DefaultAccessZone,String)
            End If
            If (Original_DefaultStart.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_DefaultStart.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_DefaultStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_DefaultStatus,String)
            End If
            If (Original_DefaultTimeZone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_DefaultTimeZone,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_DontUseTempCodes,Boolean)
            If (Original_DefaulrExpire.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_DefaulrExpire.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_RandomDigitCount,Byte)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Use_DST,Boolean)
            If (Original_sm_r1_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_sm_r1_name,String)
            End If
            If (Original_sm_r2_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_sm_r2_name,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_disable_error_messages,Boolean)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_beep_with_access,Boolean)
            If (Original_qb_trans Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_qb_trans,String)
            End If
            If (Original_API_Loc_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_API_Loc_code,String)
            End If
            If (Original_API_Username Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_API_Username,String)
            End If
            If (Original_API_corp_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_API_corp_code,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_API_mode,Boolean)
            If (Original_API_password Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_API_password,String)
            End If
            If (Original_API_Last_Update.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_API_Last_Update.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_dont_delete_units,Boolean)
            If (Original_Sysman_IP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Sysman_IP,String)
            End If
            If (Original_Sysman_Port Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Sysman_Port,String)
            End If
            If (Original_sysman_default_gateway Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_sysman_default_gateway,String)
            End If
            If (Original_sysman_subnet_mask Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_sysman_subnet_mask,String)
            End If
            If (Original_sysman_actual_address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_sysman_actual_address,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_windows_time_auto_update,Boolean)
            If (Original_Wifi_PW Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Wifi_PW,String)
            End If
            If (Original_Wifi_band Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Wifi_band,String)
            End If
            If (Original_Wifi_name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Wifi_name,String)
            End If
            If (Original_Wifi_security_mode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Wifi_security_mode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_lan_wan,Boolean)
            If (Original_sm_polling_ad1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_sm_polling_ad1,String)
            End If
            If (Original_sm_polling_ad2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_sm_polling_ad2,String)
            End If
            If (Original_sm_polling_ad3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_sm_polling_ad3,String)
            End If
            If (Original_sm_polling_ad4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_sm_polling_ad4,String)
            End If
            If (Original_Actual_sm_ad1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Actual_sm_ad1,String)
            End If
            If (Original_Actual_sm_ad2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Actual_sm_ad2,String)
            End If
            If (Original_Actual_sm_ad3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Actual_sm_ad3,String)
            End If
            If (Original_Actual_sm_ad4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_Actual_sm_ad4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_show_visitors_btn,Boolean)
            If (Original_DDNS_provider Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_DDNS_provider,String)
            End If
            If (Original_sysman_dns Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_sysman_dns,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_cellular_data_saver,Boolean)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_codiceii,Boolean)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_Codice_enable_all,Boolean)
            If (Original_ping_site Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_ping_site,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_Download_required,Boolean)
            If (Original_Tibbo_mac Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_Tibbo_mac,String)
            End If
            If (Original_IP_protocol Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_protocol")
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_IP_protocol,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_Is_remote_sysman,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
