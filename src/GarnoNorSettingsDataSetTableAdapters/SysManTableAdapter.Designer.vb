Option Strict Off
Option Explicit On

Namespace GarnoNorSettingsDataSetTableAdapters
    
    Partial Public Class SysManTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal mgr_suffix As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Auto_PB_Resynk_Control,Boolean)
            If (Auto_pb_Resynk_Time.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Auto_pb_Resynk_Time.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(master_PB_Control,Boolean)
            If (Timed_PB_Time Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Timed_PB_Time,String)
            End If
            If (config_Bits.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(config_Bits.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DL_Delay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DL_Delay")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DL_Delay,String)
            End If
            If (Poll_delay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poll_delay")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Poll_delay,String)
            End If
            If (baud Is Nothing) Then
                Throw New Global.System.ArgumentNullException("baud")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(baud,String)
            End If
            If (sm_r1_time Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(sm_r1_time,String)
            End If
            If (sm_r2_time Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(sm_r2_time,String)
            End If
            If (fri1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1off")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(fri1off,String)
            End If
            If (fri1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(fri1off2,String)
            End If
            If (fri1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1on")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(fri1on,String)
            End If
            If (fri1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(fri1on2,String)
            End If
            If (fri2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2off")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(fri2off,String)
            End If
            If (fri2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(fri2off2,String)
            End If
            If (fri2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2on")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(fri2on,String)
            End If
            If (fri2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(fri2on2,String)
            End If
            If (mon1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1off")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(mon1off,String)
            End If
            If (mon1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(mon1off2,String)
            End If
            If (mon1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1on")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(mon1on,String)
            End If
            If (mon1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(mon1on2,String)
            End If
            If (mon2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2off")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(mon2off,String)
            End If
            If (mon2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(mon2off2,String)
            End If
            If (mon2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2on")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(mon2on,String)
            End If
            If (mon2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(mon2on2,String)
            End If
            If (sat1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1off")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(sat1off,String)
            End If
            If (sat1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(sat1off2,String)
            End If
            If (sat1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1on")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(sat1on,String)
            End If
            If (sat1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(sat1on2,String)
            End If
            If (sat2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2off")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(sat2off,String)
            End If
            If (sat2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(sat2off2,String)
            End If
            If (sat2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2on")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(sat2on,String)
            End If
            If (sat2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(sat2on2,String)
            End If
            If (sun1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1off")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(sun1off,String)
            End If
            If (sun1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(sun1off2,String)
            End If
            If (sun1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1on")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(sun1on,String)
            End If
            If (sun1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(sun1on2,String)
            End If
            If (sun2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2off")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(sun2off,String)
            End If
            If (sun2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(sun2off2,String)
            End If
            If (sun2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2on")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(sun2on,String)
            End If
            If (sun2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(sun2on2,String)
            End If
            If (thu1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1off")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(thu1off,String)
            End If
            If (thu1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(thu1off2,String)
            End If
            If (thu1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1on")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(thu1on,String)
            End If
            If (thu1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(thu1on2,String)
            End If
            If (thu2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2off")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(thu2off,String)
            End If
            If (thu2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(thu2off2,String)
            End If
            If (thu2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2on")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(thu2on,String)
            End If
            If (thu2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(thu2on2,String)
            End If
            If (tue1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1off")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(tue1off,String)
            End If
            If (tue1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(tue1off2,String)
            End If
            If (tue1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1on")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(tue1on,String)
            End If
            If (tue1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(tue1on2,String)
            End If
            If (tue2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2off")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(tue2off,String)
            End If
            If (tue2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(tue2off2,String)
            End If
            If (tue2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2on")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(tue2on,String)
            End If
            If (tue2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(tue2on2,String)
            End If
            If (wed1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1off")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(wed1off,String)
            End If
            If (wed1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(wed1off2,String)
            End If
            If (wed1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1on")
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(wed1on,String)
            End If
            If (wed1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(wed1on2,String)
            End If
            If (wed2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2off")
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(wed2off,String)
            End If
            If (wed2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(wed2off2,String)
            End If
            If (wed2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2on")
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(wed2on,String)
            End If
            If (wed2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(wed2on2,String)
            End If
            If (kp_baud_rate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(kp_baud_rate,String)
            End If
            If (sysman_port Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sysman_port")
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(sysman_port,String)
            End If
            If (sysman_com_type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sysman_com_type")
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(sysman_com_type,String)
            End If
            If (Site_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Site_Name,String)
            End If
            If (mgr_suffix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(mgr_suffix,String)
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
