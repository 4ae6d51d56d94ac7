Option Strict Off
Option Explicit On

Namespace GarnoNorSettingsDataSetTableAdapters
    
    Partial Public Class SysManTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Auto_PB_Resynk_Control As Boolean,  _
                    ByVal Auto_pb_Resynk_Time As Global.System.Nullable(Of Date),  _
                    ByVal master_PB_Control As Boolean,  _
                    ByVal Timed_PB_Time As String,  _
                    ByVal config_Bits As Global.System.Nullable(Of Byte),  _
                    ByVal DL_Delay As String,  _
                    ByVal Poll_delay As String,  _
                    ByVal baud As String,  _
                    ByVal sm_r1_time As String,  _
                    ByVal sm_r2_time As String,  _
                    ByVal fri1off As String,  _
                    ByVal fri1off2 As String,  _
                    ByVal fri1on As String,  _
                    ByVal fri1on2 As String,  _
                    ByVal fri2off As String,  _
                    ByVal fri2off2 As String,  _
                    ByVal fri2on As String,  _
                    ByVal fri2on2 As String,  _
                    ByVal mon1off As String,  _
                    ByVal mon1off2 As String,  _
                    ByVal mon1on As String,  _
                    ByVal mon1on2 As String,  _
                    ByVal mon2off As String,  _
                    ByVal mon2off2 As String,  _
                    ByVal mon2on As String,  _
                    ByVal mon2on2 As String,  _
                    ByVal sat1off As String,  _
                    ByVal sat1off2 As String,  _
                    ByVal sat1on As String,  _
                    ByVal sat1on2 As String,  _
                    ByVal sat2off As String,  _
                    ByVal sat2off2 As String,  _
                    ByVal sat2on As String,  _
                    ByVal sat2on2 As String,  _
                    ByVal sun1off As String,  _
                    ByVal sun1off2 As String,  _
                    ByVal sun1on As String,  _
                    ByVal sun1on2 As String,  _
                    ByVal sun2off As String,  _
                    ByVal sun2off2 As String,  _
                    ByVal sun2on As String,  _
                    ByVal sun2on2 As String,  _
                    ByVal thu1off As String,  _
                    ByVal thu1off2 As String,  _
                    ByVal thu1on As String,  _
                    ByVal thu1on2 As String,  _
                    ByVal thu2off As String,  _
                    ByVal thu2off2 As String,  _
                    ByVal thu2on As String,  _
                    ByVal thu2on2 As String,  _
                    ByVal tue1off As String,  _
                    ByVal tue1off2 As String,  _
                    ByVal tue1on As String,  _
                    ByVal tue1on2 As String,  _
                    ByVal tue2off As String,  _
                    ByVal tue2off2 As String,  _
                    ByVal tue2on As String,  _
                    ByVal tue2on2 As String,  _
                    ByVal wed1off As String,  _
                    ByVal wed1off2 As String,  _
                    ByVal wed1on As String,  _
                    ByVal wed1on2 As String,  _
                    ByVal wed2off As String,  _
                    ByVal wed2off2 As String,  _
                    ByVal wed2on As String,  _
                    ByVal wed2on2 As String,  _
                    ByVal kp_baud_rate As String,  _
                    ByVal sysman_port As String,  _
                    ByVal sysman_com_type As String,  _
                    ByVal Site_Name As String,  _
                    ByVal mgr_suffix As String,  _
                    ByVal Original_id As Integer,  _
                    ByVal Original_Auto_PB_Resynk_Control As Boolean,  _
                    ByVal Original_Auto_pb_Resynk_Time As Global.System.Nullable(Of Date),  _
                    ByVal Original_master_PB_Control As Boolean,  _
                    ByVal Original_Timed_PB_Time As String,  _
                    ByVal Original_config_Bits As Global.System.Nullable(Of Byte),  _
                    ByVal Original_DL_Delay As String,  _
                    ByVal Original_Poll_delay As String,  _
                    ByVal Original_baud As String,  _
                    ByVal Original_sm_r1_time As String,  _
                    ByVal Original_sm_r2_time As String,  _
                    ByVal Original_fri1off As String,  _
                    ByVal Original_fri1off2 As String,  _
                    ByVal Original_fri1on As String,  _
                    ByVal Original_fri1on2 As String,  _
                    ByVal Original_fri2off As String,  _
                    ByVal Original_fri2off2 As String,  _
                    ByVal Original_fri2on As String,  _
                    ByVal Original_fri2on2 As String,  _
                    ByVal Original_mon1off As String,  _
                    ByVal Original_mon1off2 As String,  _
                    ByVal Original_mon1on As String,  _
                    ByVal Original_mon1on2 As String,  _
                    ByVal Original_mon2off As String,  _
                    ByVal Original_mon2off2 As String,  _
                    ByVal Original_mon2on As String,  _
                    ByVal Original_mon2on2 As String,  _
                    ByVal Original_sat1off As String,  _
                    ByVal Original_sat1off2 As String,  _
                    ByVal Original_sat1on As String,  _
                    ByVal Original_sat1on2 As String,  _
                    ByVal Original_sat2off As String,  _
                    ByVal Original_sat2off2 As String,  _
                    ByVal Original_sat2on As String,  _
                    ByVal Original_sat2on2 As String,  _
                    ByVal Original_sun1off As String,  _
                    ByVal Original_sun1off2 As String,  _
                    ByVal Original_sun1on As String,  _
                    ByVal Original_sun1on2 As String,  _
                    ByVal Original_sun2off As String,  _
                    ByVal Original_sun2off2 As String,  _
                    ByVal Original_sun2on As String,  _
                    ByVal Original_sun2on2 As String,  _
                    ByVal Original_thu1off As String,  _
                    ByVal Original_thu1off2 As String,  _
                    ByVal Original_thu1on As String,  _
                    ByVal Original_thu1on2 As String,  _
                    ByVal Original_thu2off As String,  _
                    ByVal Original_thu2off2 As String,  _
                    ByVal Original_thu2on As String,  _
                    ByVal Original_thu2on2 As String,  _
                    ByVal Original_tue1off As String,  _
                    ByVal Original_tue1off2 As String,  _
                    ByVal Original_tue1on As String,  _
                    ByVal Original_tue1on2 As String,  _
                    ByVal Original_tue2off As String,  _
                    ByVal Original_tue2off2 As String,  _
                    ByVal Original_tue2on As String,  _
                    ByVal Original_tue2on2 As String,  _
                    ByVal Original_wed1off As String,  _
                    ByVal Original_wed1off2 As String,  _
                    ByVal Original_wed1on As String,  _
                    ByVal Original_wed1on2 As String,  _
                    ByVal Original_wed2off As String,  _
                    ByVal Original_wed2off2 As String,  _
                    ByVal Original_wed2on As String,  _
                    ByVal Original_wed2on2 As String,  _
                    ByVal Original_kp_baud_rate As String,  _
                    ByVal Original_sysman_port As String,  _
                    ByVal Original_sysman_com_type As String,  _
                    ByVal Original_Site_Name As String,  _
                    ByVal Original_mgr_suffix As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Auto_PB_Resynk_Control,Boolean)
            If (Auto_pb_Resynk_Time.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Auto_pb_Resynk_Time.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(master_PB_Control,Boolean)
            If (Timed_PB_Time Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Timed_PB_Time,String)
            End If
            If (config_Bits.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(config_Bits.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DL_Delay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DL_Delay")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DL_Delay,String)
            End If
            If (Poll_delay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poll_delay")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Poll_delay,String)
            End If
            If (baud Is Nothing) Then
                Throw New Global.System.ArgumentNullException("baud")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(baud,String)
            End If
            If (sm_r1_time Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(sm_r1_time,String)
            End If
            If (sm_r2_time Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(sm_r2_time,String)
            End If
            If (fri1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(fri1off,String)
            End If
            If (fri1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(fri1off2,String)
            End If
            If (fri1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(fri1on,String)
            End If
            If (fri1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(fri1on2,String)
            End If
            If (fri2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(fri2off,String)
            End If
            If (fri2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(fri2off2,String)
            End If
            If (fri2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(fri2on,String)
            End If
            If (fri2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(fri2on2,String)
            End If
            If (mon1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(mon1off,String)
            End If
            If (mon1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(mon1off2,String)
            End If
            If (mon1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(mon1on,String)
            End If
            If (mon1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(mon1on2,String)
            End If
            If (mon2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(mon2off,String)
            End If
            If (mon2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(mon2off2,String)
            End If
            If (mon2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(mon2on,String)
            End If
            If (mon2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(mon2on2,String)
            End If
            If (sat1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(sat1off,String)
            End If
            If (sat1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(sat1off2,String)
            End If
            If (sat1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(sat1on,String)
            End If
            If (sat1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(sat1on2,String)
            End If
            If (sat2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(sat2off,String)
            End If
            If (sat2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(sat2off2,String)
            End If
            If (sat2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(sat2on,String)
            End If
            If (sat2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(sat2on2,String)
            End If
            If (sun1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(sun1off,String)
            End If
            If (sun1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(sun1off2,String)
            End If
            If (sun1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(sun1on,String)
            End If
            If (sun1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(sun1on2,String)
            End If
            If (sun2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(sun2off,String)
            End If
            If (sun2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(sun2off2,String)
            End If
            If (sun2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(sun2on,String)
            End If
            If (sun2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(sun2on2,String)
            End If
            If (thu1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(thu1off,String)
            End If
            If (thu1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(thu1off2,String)
            End If
            If (thu1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(thu1on,String)
            End If
            If (thu1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(thu1on2,String)
            End If
            If (thu2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(thu2off,String)
            End If
            If (thu2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(thu2off2,String)
            End If
            If (thu2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(thu2on,String)
            End If
            If (thu2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(thu2on2,String)
            End If
            If (tue1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(tue1off,String)
            End If
            If (tue1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(tue1off2,String)
            End If
            If (tue1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(tue1on,String)
            End If
            If (tue1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(tue1on2,String)
            End If
            If (tue2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(tue2off,String)
            End If
            If (tue2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(tue2off2,String)
            End If
            If (tue2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(tue2on,String)
            End If
            If (tue2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(tue2on2,String)
            End If
            If (wed1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(wed1off,String)
            End If
            If (wed1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(wed1off2,String)
            End If
            If (wed1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(wed1on,String)
            End If
            If (wed1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(wed1on2,String)
            End If
            If (wed2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(wed2off,String)
            End If
            If (wed2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(wed2off2,String)
            End If
            If (wed2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(wed2on,String)
            End If
            If (wed2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(wed2on2,String)
            End If
            If (kp_baud_rate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(kp_baud_rate,String)
            End If
            If (sysman_port Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sysman_port")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(sysman_port,String)
            End If
            If (sysman_com_type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sysman_com_type")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(sysman_com_type,String)
            End If
            If (Site_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Site_Name,String)
            End If
            If (mgr_suffix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(mgr_suffix,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_id,Integer)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Auto_PB_Resynk_Control,Boolean)
            If (Original_Auto_pb_Resynk_Time.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Auto_pb_Resynk_Time.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_master_PB_Control,Boolean)
            If (Original_Timed_PB_Time Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Timed_PB_Time,String)
            End If
            If (Original_config_Bits.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_config_Bits.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_DL_Delay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DL_Delay")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_DL_Delay,String)
            End If
            If (Original_Poll_delay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poll_delay")
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Poll_delay,String)
            End If
            If (Original_baud Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_baud")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_baud,String)
            End If
            If (Original_sm_r1_time Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_sm_r1_time,String)
            End If
            If (Original_sm_r2_time Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_sm_r2_time,String)
            End If
            If (Original_fri1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_fri1off,String)
            End If
            If (Original_fri1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_fri1off2,String)
            End If
            If (Original_fri1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_fri1on,String)
            End If
            If (Original_fri1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_fri1on2,String)
            End If
            If (Original_fri2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_fri2off,String)
            End If
            If (Original_fri2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_fri2off2,String)
            End If
            If (Original_fri2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_fri2on,String)
            End If
            If (Original_fri2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_fri2on2,String)
            End If
            If (Original_mon1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_mon1off,String)
            End If
            If (Original_mon1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_mon1off2,String)
            End If
            If (Original_mon1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_mon1on,String)
            End If
            If (Original_mon1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_mon1on2,String)
            End If
            If (Original_mon2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_mon2off,String)
            End If
            If (Original_mon2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_mon2off2,String)
            End If
            If (Original_mon2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_mon2on,String)
            End If
            If (Original_mon2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_mon2on2,String)
            End If
            If (Original_sat1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_sat1off,String)
            End If
            If (Original_sat1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_sat1off2,String)
            End If
            If (Original_sat1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_sat1on,String)
            End If
            If (Original_sat1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_sat1on2,String)
            End If
            If (Original_sat2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_sat2off,String)
            End If
            If (Original_sat2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_sat2off2,String)
            End If
            If (Original_sat2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_sat2on,String)
            End If
            If (Original_sat2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_sat2on2,String)
            End If
            If (Original_sun1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_sun1off,String)
            End If
            If (Original_sun1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_sun1off2,String)
            End If
            If (Original_sun1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_sun1on,String)
            End If
            If (Original_sun1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_sun1on2,String)
            End If
            If (Original_sun2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_sun2off,String)
            End If
            If (Original_sun2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_sun2off2,String)
            End If
            If (Original_sun2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_sun2on,String)
            End If
            If (Original_sun2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_sun2on2,String)
            End If
            If (Original_thu1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_thu1off,String)
            End If
            If (Original_thu1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_thu1off2,String)
            End If
            If (Original_thu1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_thu1on,String)
            End If
            If (Original_thu1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_thu1on2,String)
            End If
            If (Original_thu2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_thu2off,String)
            End If
            If (Original_thu2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_thu2off2,String)
            End If
            If (Original_thu2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_thu2on,String)
            End If
            If (Original_thu2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_thu2on2,String)
            End If
            If (Original_tue1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_tue1off,String)
            End If
            If (Original_tue1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_tue1off2,String)
            End If
            If (Original_tue1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_tue1on,String)
            End If
            If (Original_tue1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_tue1on2,String)
            End If
            If (Original_tue2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_tue2off,String)
            End If
            If (Original_tue2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_tue2off2,String)
            End If
            If (Original_tue2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_tue2on,String)
            End If
            If (Original_tue2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_tue2on2,String)
            End If
            If (Original_wed1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_wed1off,String)
            End If
            If (Original_wed1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_wed1off2,String)
            End If
            If (Original_wed1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_wed1on,String)
            End If
            If (Original_wed1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_wed1on2,String)
            End If
            If (Original_wed2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_wed2off,String)
            End If
            If (Original_wed2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_wed2off2,String)
            End If
            If (Original_wed2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_wed2on,String)
            End If
            If (Original_wed2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_wed2on2,String)
            End If
            If (Original_kp_baud_rate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_kp_baud_rate,String)
            End If
            If (Original_sysman_port Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sysman_port")
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_sysman_port,String)
            End If
            If (Original_sysman_com_type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sysman_com_type")
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_sysman_com_type,String)
            End If
            If (Original_Site_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Site_Name,String)
            End If
            If (Original_mgr_suffix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_mgr_suffix,String)
            End If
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
