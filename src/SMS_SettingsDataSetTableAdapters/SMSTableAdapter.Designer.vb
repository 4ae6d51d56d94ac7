Option Strict Off
Option Explicit On

Namespace SMS_SettingsDataSetTableAdapters
    
    Partial Public Class SMSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Function Insert(ByVal send_sms_alarms As Boolean, ByVal send_sms_messages As Boolean, ByVal sms_phone1 As String, ByVal sms_phone2 As String, ByVal sms_phone3 As String, ByVal sms_phone4 As String, ByVal sms_phone5 As String, ByVal email1 As String, ByVal email2 As String, ByVal email3 As String, ByVal email4 As String, ByVal email5 As String, ByVal site_email As String, ByVal Site_Name As String, ByVal alarm1 As String, ByVal alarm2 As String, ByVal reset1 As String, ByVal reset2 As String, ByVal A1_delay_time As Global.System.Nullable(Of Byte), ByVal A2_delay_time As Global.System.Nullable(Of Byte), ByVal send_a1 As Boolean, ByVal send_a2 As Boolean, ByVal send_tamper As Boolean, ByVal A1_board As String, ByVal A2_board As String, ByVal A1_Relay_1 As Boolean, ByVal A1_Relay_2 As Boolean, ByVal A1_hold As Boolean, ByVal A1_pulse As Boolean, ByVal A2_Relay_1 As Boolean, ByVal A2_Relay_2 As Boolean, ByVal A2_hold As Boolean, ByVal A2_pulse As Boolean, ByVal tamper_Relay_1 As Boolean, ByVal tamper_Relay_2 As Boolean, ByVal tamper_board As String, ByVal tamper_hold As Boolean, ByVal tamper_pulse As Boolean, ByVal overstay_delay_hrs As Global.System.Nullable(Of Byte), ByVal send_tenant_overstay As Boolean, ByVal send_all_events As Boolean, ByVal text_carrier1 As String, ByVal text_carrier2 As String, ByVal text_carrier3 As String, ByVal text_carrier4 As String, ByVal text_carrier5 As String, ByVal contact1 As String, ByVal contact2 As String, ByVal contact3 As String, ByVal contact4 As String, ByVal contact5 As String, ByVal send_tenant_tracking As Boolean, ByVal smtp_port As String, ByVal smtp_pw As String, ByVal smtp_user As String, ByVal smtp_host As String, ByVal SiteID As String, ByVal Online_Offline As Boolean, ByVal invalid_code_lockout As Boolean, ByVal tailgate_send As Boolean, ByVal installer As String, ByVal contact6 As String, ByVal email6 As String, ByVal sms_phone6 As String, ByVal text_carrier6 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(send_sms_alarms,Boolean)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(send_sms_messages,Boolean)
            If (sms_phone1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(sms_phone1,String)
            End If
            If (sms_phone2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(sms_phone2,String)
            End If
            If (sms_phone3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(sms_phone3,String)
            End If
            If (sms_phone4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(sms_phone4,String)
            End If
            If (sms_phone5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(sms_phone5,String)
            End If
            If (email1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(email1,String)
            End If
            If (email2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(email2,String)
            End If
            If (email3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(email3,String)
            End If
            If (email4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(email4,String)
            End If
            If (email5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(email5,String)
            End If
            If (site_email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(site_email,String)
            End If
            If (Site_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Site_Name,String)
            End If
            If (alarm1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(alarm1,String)
            End If
            If (alarm2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(alarm2,String)
            End If
            If (reset1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(reset1,String)
            End If
            If (reset2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(reset2,String)
            End If
            If (A1_delay_time.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(A1_delay_time.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (A2_delay_time.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(A2_delay_time.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(send_a1,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(send_a2,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(send_tamper,Boolean)
            If (A1_board Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(A1_board,String)
            End If
            If (A2_board Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(A2_board,String)
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(A1_Relay_1,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(A1_Relay_2,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(A1_hold,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(A1_pulse,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(A2_Relay_1,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(A2_Relay_2,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(A2_hold,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(A2_pulse,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(tamper_Relay_1,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(tamper_Relay_2,Boolean)
            If (tamper_board Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(tamper_board,String)
            End If
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(tamper_hold,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(tamper_pulse,Boolean)
            If (overstay_delay_hrs.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(overstay_delay_hrs.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(send_tenant_overstay,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(send_all_events,Boolean)
            If (text_carrier1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(text_carrier1,String)
            End If
            If (text_carrier2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(text_carrier2,String)
            End If
            If (text_carrier3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(text_carrier3,String)
            End If
            If (text_carrier4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(text_carrier4,String)
            End If
            If (text_carrier5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(text_carrier5,String)
            End If
            If (contact1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(contact1,String)
            End If
            If (contact2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(contact2,String)
            End If
            If (contact3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(contact3,String)
            End If
            If (contact4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(contact4,String)
            End If
            If (contact5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(contact5,String)
            End If
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(send_tenant_tracking,Boolean)
            If (smtp_port Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(smtp_port,String)
            End If
            If (smtp_pw Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(smtp_pw,String)
            End If
            If (smtp_user Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(smtp_user,String)
            End If
            If (smtp_host Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(smtp_host,String)
            End If
            If (SiteID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(SiteID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Online_Offline,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(invalid_code_lockout,Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(tailgate_send,Boolean)
            If (installer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(installer,String)
            End If
            If (contact6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(contact6,String)
            End If
            If (email6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(email6,String)
            End If
            If (sms_phone6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(sms_phone6,String)
            End If
            If (text_carrier6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(text_carrier6,String)
            End If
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
