Option Strict Off
Option Explicit On

Namespace GarnoNorSettingsDataSetTableAdapters
    
    Partial Public Class SettingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal SiteCode As Integer,  _
                    ByVal KeypadCount As Integer,  _
                    ByVal ManagementSoftware As String,  _
                    ByVal KeypadSystem As String,  _
                    ByVal AuctionCode As String,  _
                    ByVal CompanyUnit As String,  _
                    ByVal auctionExpo As Date,  _
                    ByVal delqate As Date,  _
                    ByVal SysType As String,  _
                    ByVal password As String,  _
                    ByVal show_codes As Boolean,  _
                    ByVal userpw As String,  _
                    ByVal DefaultAccessZone As String,  _
                    ByVal DefaultStart As Global.System.Nullable(Of Date),  _
                    ByVal DefaultStatus As String,  _
                    ByVal DefaultTimeZone As String,  _
                    ByVal DontUseTempCodes As Boolean,  _
                    ByVal DefaulrExpire As Global.System.Nullable(Of Date),  _
                    ByVal RandomDigitCount As Byte,  _
                    ByVal Use_DST As Boolean,  _
                    ByVal sm_r1_name As String,  _
                    ByVal sm_r2_name As String,  _
                    ByVal disable_error_messages As Boolean,  _
                    ByVal beep_with_access As Boolean,  _
                    ByVal qb_trans As String,  _
                    ByVal API_Loc_code As String,  _
                    ByVal API_Username As String,  _
                    ByVal API_corp_code As String,  _
                    ByVal API_mode As Boolean,  _
                    ByVal API_password As String,  _
                    ByVal API_Last_Update As Global.System.Nullable(Of Date),  _
                    ByVal dont_delete_units As Boolean,  _
                    ByVal Sysman_IP As String,  _
                    ByVal Sysman_Port As String,  _
                    ByVal sysman_default_gateway As String,  _
                    ByVal sysman_subnet_mask As String,  _
                    ByVal sysman_actual_address As String,  _
                    ByVal windows_time_auto_update As Boolean,  _
                    ByVal Wifi_PW As String,  _
                    ByVal Wifi_band As String,  _
                    ByVal Wifi_name As String,  _
                    ByVal Wifi_security_mode As String,  _
                    ByVal lan_wan As Boolean,  _
                    ByVal sm_polling_ad1 As String,  _
                    ByVal sm_polling_ad2 As String,  _
                    ByVal sm_polling_ad3 As String,  _
                    ByVal sm_polling_ad4 As String,  _
                    ByVal Actual_sm_ad1 As String,  _
                    ByVal Actual_sm_ad2 As String,  _
                    ByVal Actual_sm_ad3 As String,  _
                    ByVal Actual_sm_ad4 As String,  _
                    ByVal show_visitors_btn As Boolean,  _
                    ByVal DDNS_provider As String,  _
                    ByVal sysman_dns As String,  _
                    ByVal cellular_data_saver As Boolean,  _
                    ByVal codiceii As Boolean,  _
                    ByVal Codice_enable_all As Boolean,  _
                    ByVal ping_site As String,  _
                    ByVal Download_required As Boolean,  _
                    ByVal Tibbo_mac As String,  _
                    ByVal IP_protocol As String,  _
                    ByVal Is_remote_sysman As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(SiteCode,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(KeypadCount,Integer)
            If (ManagementSoftware Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ManagementSoftware")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ManagementSoftware,String)
            End If
            If (KeypadSystem Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KeypadSystem")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(KeypadSystem,String)
            End If
            If (AuctionCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AuctionCode")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AuctionCode,String)
            End If
            If (CompanyUnit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CompanyUnit")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CompanyUnit,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(auctionExpo,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(delqate,Date)
            If (SysType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SysType")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SysType,String)
            End If
            If (password Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(password,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(show_codes,Boolean)
            If (userpw Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(userpw,String)
            End If
            If (DefaultAccessZone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DefaultAccessZone,String)
            End If
            If (DefaultStart.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DefaultStart.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DefaultStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DefaultStatus,String)
            End If
            If (DefaultTimeZone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DefaultTimeZone,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(DontUseTempCodes,Boolean)
            If (DefaulrExpire.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DefaulrExpire.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(RandomDigitCount,Byte)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Use_DST,Boolean)
            If (sm_r1_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(sm_r1_name,String)
            End If
            If (sm_r2_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(sm_r2_name,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(disable_error_messages,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(beep_with_access,Boolean)
            If (qb_trans Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(qb_trans,String)
            End If
            If (API_Loc_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(API_Loc_code,String)
            End If
            If (API_Username Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(API_Username,String)
            End If
            If (API_corp_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(API_corp_code,String)
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(API_mode,Boolean)
            If (API_password Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(API_password,String)
            End If
            If (API_Last_Update.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(API_Last_Update.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(dont_delete_units,Boolean)
            If (Sysman_IP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Sysman_IP,String)
            End If
            If (Sysman_Port Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Sysman_Port,String)
            End If
            If (sysman_default_gateway Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(sysman_default_gateway,String)
            End If
            If (sysman_subnet_mask Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(sysman_subnet_mask,String)
            End If
            If (sysman_actual_address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(sysman_actual_address,String)
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(windows_time_auto_update,Boolean)
            If (Wifi_PW Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Wifi_PW,String)
            End If
            If (Wifi_band Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Wifi_band,String)
            End If
            If (Wifi_name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Wifi_name,String)
            End If
            If (Wifi_security_mode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Wifi_security_mode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(lan_wan,Boolean)
            If (sm_polling_ad1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(sm_polling_ad1,String)
            End If
            If (sm_polling_ad2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(sm_polling_ad2,String)
            End If
            If (sm_polling_ad3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(sm_polling_ad3,String)
            End If
            If (sm_polling_ad4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(sm_polling_ad4,String)
            End If
            If (Actual_sm_ad1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Actual_sm_ad1,String)
            End If
            If (Actual_sm_ad2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Actual_sm_ad2,String)
            End If
            If (Actual_sm_ad3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Actual_sm_ad3,String)
            End If
            If (Actual_sm_ad4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Actual_sm_ad4,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(show_visitors_btn,Boolean)
            If (DDNS_provider Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DDNS_provider,String)
            End If
            If (sysman_dns Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(sysman_dns,String)
            End If
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(cellular_data_saver,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(codiceii,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Codice_enable_all,Boolean)
            If (ping_site Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ping_site,String)
            End If
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Download_required,Boolean)
            If (Tibbo_mac Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Tibbo_mac,String)
            End If
            If (IP_protocol Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_protocol")
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(IP_protocol,String)
            End If
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Is_remote_sysman,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
