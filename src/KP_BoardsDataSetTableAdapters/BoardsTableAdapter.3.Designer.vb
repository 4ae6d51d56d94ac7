Option Strict Off
Option Explicit On

Namespace KP_BoardsDataSetTableAdapters
    
    Partial Public Class BoardsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Board As String,  _
                    ByVal EntryExit As String,  _
                    ByVal PassBack As String,  _
                    ByVal ShowNames As String,  _
                    ByVal Name As String,  _
                    ByVal sun1on As String,  _
                    ByVal sun1off As String,  _
                    ByVal sun2on As String,  _
                    ByVal sun2off As String,  _
                    ByVal mon1on As String,  _
                    ByVal mon1off As String,  _
                    ByVal mon2on As String,  _
                    ByVal mon2off As String,  _
                    ByVal tue1on As String,  _
                    ByVal tue1off As String,  _
                    ByVal tue2on As String,  _
                    ByVal tue2off As String,  _
                    ByVal wed1on As String,  _
                    ByVal wed1off As String,  _
                    ByVal wed2on As String,  _
                    ByVal wed2off As String,  _
                    ByVal thu1on As String,  _
                    ByVal thu1off As String,  _
                    ByVal thu2on As String,  _
                    ByVal thu2off As String,  _
                    ByVal fri1on As String,  _
                    ByVal fri1off As String,  _
                    ByVal fri2on As String,  _
                    ByVal fri2off As String,  _
                    ByVal sat1on As String,  _
                    ByVal sat1off As String,  _
                    ByVal sat2on As String,  _
                    ByVal sat2off As String,  _
                    ByVal sun1on2 As String,  _
                    ByVal sun1off2 As String,  _
                    ByVal sun2on2 As String,  _
                    ByVal sun2off2 As String,  _
                    ByVal mon1on2 As String,  _
                    ByVal mon1off2 As String,  _
                    ByVal mon2on2 As String,  _
                    ByVal mon2off2 As String,  _
                    ByVal tue1on2 As String,  _
                    ByVal tue1off2 As String,  _
                    ByVal tue2on2 As String,  _
                    ByVal tue2off2 As String,  _
                    ByVal wed1on2 As String,  _
                    ByVal wed1off2 As String,  _
                    ByVal wed2on2 As String,  _
                    ByVal wed2off2 As String,  _
                    ByVal thu1on2 As String,  _
                    ByVal thu1off2 As String,  _
                    ByVal thu2on2 As String,  _
                    ByVal thu2off2 As String,  _
                    ByVal fri1on2 As String,  _
                    ByVal fri1off2 As String,  _
                    ByVal fri2on2 As String,  _
                    ByVal fri2off2 As String,  _
                    ByVal sat1on2 As String,  _
                    ByVal sat1off2 As String,  _
                    ByVal sat2on2 As String,  _
                    ByVal sat2off2 As String,  _
                    ByVal Relay1State As String,  _
                    ByVal Relay2State As String,  _
                    ByVal r1_command As String,  _
                    ByVal r2_command As String,  _
                    ByVal Status As String,  _
                    ByVal Arming As String,  _
                    ByVal Nested As Boolean,  _
                    ByVal Counts As Boolean,  _
                    ByVal Input1 As Global.System.Nullable(Of Integer),  _
                    ByVal Input2 As Global.System.Nullable(Of Integer),  _
                    ByVal Input3 As Global.System.Nullable(Of Integer),  _
                    ByVal Input4 As Global.System.Nullable(Of Integer),  _
                    ByVal Input5 As Global.System.Nullable(Of Integer),  _
                    ByVal set_time_delay As String,  _
                    ByVal f1 As Global.System.Nullable(Of Integer),  _
                    ByVal f2 As Global.System.Nullable(Of Integer),  _
                    ByVal Active As Boolean,  _
                    ByVal lotfulloutput As Boolean,  _
                    ByVal BoardType As String,  _
                    ByVal RelayGroup As String,  _
                    ByVal AllowDue As Boolean,  _
                    ByVal NameB As String,  _
                    ByVal EntryExitB As String,  _
                    ByVal SYSMAN_Relays As String,  _
                    ByVal AUX_Relay_Board As String,  _
                    ByVal KP_Type As String,  _
                    ByVal KP_COM_Source As String,  _
                    ByVal Original_ID As Integer,  _
                    ByVal Original_Board As String,  _
                    ByVal Original_EntryExit As String,  _
                    ByVal Original_PassBack As String,  _
                    ByVal Original_ShowNames As String,  _
                    ByVal Original_Name As String,  _
                    ByVal Original_sun1on As String,  _
                    ByVal Original_sun1off As String,  _
                    ByVal Original_sun2on As String,  _
                    ByVal Original_sun2off As String,  _
                    ByVal Original_mon1on As String,  _
                    ByVal Original_mon1off As String,  _
                    ByVal Original_mon2on As String,  _
                    ByVal Original_mon2off As String,  _
                    ByVal Original_tue1on As String,  _
                    ByVal Original_tue1off As String,  _
                    ByVal Original_tue2on As String,  _
                    ByVal Original_tue2off As String,  _
                    ByVal Original_wed1on As String,  _
                    ByVal Original_wed1off As String,  _
                    ByVal Original_wed2on As String,  _
                    ByVal Original_wed2off As String,  _
                    ByVal Original_thu1on As String,  _
                    ByVal Original_thu1off As String,  _
                    ByVal Original_thu2on As String,  _
                    ByVal Original_thu2off As String,  _
                    ByVal Original_fri1on As String,  _
                    ByVal Original_fri1off As String,  _
                    ByVal Original_fri2on As String,  _
                    ByVal Original_fri2off As String,  _
                    ByVal Original_sat1on As String,  _
                    ByVal Original_sat1off As String,  _
                    ByVal Original_sat2on As String,  _
                    ByVal Original_sat2off As String,  _
                    ByVal Original_sun1on2 As String,  _
                    ByVal Original_sun1off2 As String,  _
                    ByVal Original_sun2on2 As String,  _
                    ByVal Original_sun2off2 As String,  _
                    ByVal Original_mon1on2 As String,  _
                    ByVal Original_mon1off2 As String,  _
                    ByVal Original_mon2on2 As String,  _
                    ByVal Original_mon2off2 As String,  _
                    ByVal Original_tue1on2 As String,  _
                    ByVal Original_tue1off2 As String,  _
                    ByVal Original_tue2on2 As String,  _
                    ByVal Original_tue2off2 As String,  _
                    ByVal Original_wed1on2 As String,  _
                    ByVal Original_wed1off2 As String,  _
                    ByVal Original_wed2on2 As String,  _
                    ByVal Original_wed2off2 As String,  _
                    ByVal Original_thu1on2 As String,  _
                    ByVal Original_thu1off2 As String,  _
                    ByVal Original_thu2on2 As String,  _
                    ByVal Original_thu2off2 As String,  _
                    ByVal Original_fri1on2 As String,  _
                    ByVal Original_fri1off2 As String,  _
                    ByVal Original_fri2on2 As String,  _
                    ByVal Original_fri2off2 As String,  _
                    ByVal Original_sat1on2 As String,  _
                    ByVal Original_sat1off2 As String,  _
                    ByVal Original_sat2on2 As String,  _
                    ByVal Original_sat2off2 As String,  _
                    ByVal Original_Relay1State As String,  _
                    ByVal Original_Relay2State As String,  _
                    ByVal Original_r1_command As String,  _
                    ByVal Original_r2_command As String,  _
                    ByVal Original_Status As String,  _
                    ByVal Original_Arming As String,  _
                    ByVal Original_Nested As Boolean,  _
                    ByVal Original_Counts As Boolean,  _
                    ByVal Original_Input1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Input2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Input3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Input4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Input5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_set_time_delay As String,  _
                    ByVal Original_f1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_f2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Active As Boolean,  _
                    ByVal Original_lotfulloutput As Boolean,  _
                    ByVal Original_BoardType As String,  _
                    ByVal Original_RelayGroup As String,  _
                    ByVal Original_AllowDue As Boolean,  _
                    ByVal Original_NameB As String,  _
                    ByVal Original_EntryExitB As String,  _
                    ByVal Original_SYSMAN_Relays As String,  _
                    ByVal Original_AUX_Relay_Board As String,  _
                    ByVal Original_KP_Type As String,  _
                    ByVal Original_KP_COM_Source As String) As Integer
            If (Board Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Board")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Board,String)
            End If
            If (EntryExit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EntryExit")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(EntryExit,String)
            End If
            If (PassBack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PassBack,String)
            End If
            If (ShowNames Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ShowNames,String)
            End If
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Name,String)
            End If
            If (sun1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(sun1on,String)
            End If
            If (sun1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(sun1off,String)
            End If
            If (sun2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(sun2on,String)
            End If
            If (sun2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(sun2off,String)
            End If
            If (mon1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(mon1on,String)
            End If
            If (mon1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(mon1off,String)
            End If
            If (mon2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(mon2on,String)
            End If
            If (mon2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(mon2off,String)
            End If
            If (tue1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(tue1on,String)
            End If
            If (tue1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(tue1off,String)
            End If
            If (tue2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(tue2on,String)
            End If
            If (tue2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(tue2off,String)
            End If
            If (wed1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(wed1on,String)
            End If
            If (wed1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(wed1off,String)
            End If
            If (wed2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(wed2on,String)
            End If
            If (wed2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(wed2off,String)
            End If
            If (thu1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(thu1on,String)
            End If
            If (thu1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(thu1off,String)
            End If
            If (thu2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(thu2on,String)
            End If
            If (thu2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(thu2off,String)
            End If
            If (fri1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(fri1on,String)
            End If
            If (fri1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(fri1off,String)
            End If
            If (fri2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(fri2on,String)
            End If
            If (fri2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(fri2off,String)
            End If
            If (sat1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(sat1on,String)
            End If
            If (sat1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(sat1off,String)
            End If
            If (sat2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(sat2on,String)
            End If
            If (sat2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(sat2off,String)
            End If
            If (sun1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(sun1on2,String)
            End If
            If (sun1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(sun1off2,String)
            End If
            If (sun2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(sun2on2,String)
            End If
            If (sun2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(sun2off2,String)
            End If
            If (mon1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(mon1on2,String)
            End If
            If (mon1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(mon1off2,String)
            End If
            If (mon2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(mon2on2,String)
            End If
            If (mon2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(mon2off2,String)
            End If
            If (tue1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(tue1on2,String)
            End If
            If (tue1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(tue1off2,String)
            End If
            If (tue2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(tue2on2,String)
            End If
            If (tue2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(tue2off2,String)
            End If
            If (wed1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(wed1on2,String)
            End If
            If (wed1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(wed1off2,String)
            End If
            If (wed2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(wed2on2,String)
            End If
            If (wed2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(wed2off2,String)
            End If
            If (thu1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(thu1on2,String)
            End If
            If (thu1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(thu1off2,String)
            End If
            If (thu2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(thu2on2,String)
            End If
            If (thu2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(thu2off2,String)
            End If
            If (fri1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(fri1on2,String)
            End If
            If (fri1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(fri1off2,String)
            End If
            If (fri2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(fri2on2,String)
            End If
            If (fri2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(fri2off2,String)
            End If
            If (sat1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(sat1on2,String)
            End If
            If (sat1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(sat1off2,String)
            End If
            If (sat2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(sat2on2,String)
            End If
            If (sat2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(sat2off2,String)
            End If
            If (Relay1State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Relay1State,String)
            End If
            If (Relay2State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Relay2State,String)
            End If
            If (r1_command Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(r1_command,String)
            End If
            If (r2_command Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(r2_command,String)
            End If
            If (Status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Status,String)
            End If
            If (Arming Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Arming")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Arming,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Nested,Boolean)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Counts,Boolean)
            If (Input1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Input1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Input2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Input2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Input3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Input3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Input4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Input4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Input5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Input5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (set_time_delay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("set_time_delay")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(set_time_delay,String)
            End If
            If (f1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(f1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (f2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(f2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Active,Boolean)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(lotfulloutput,Boolean)
            If (BoardType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(BoardType,String)
            End If
            If (RelayGroup Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(RelayGroup,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(AllowDue,Boolean)
            If (NameB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NameB")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(NameB,String)
            End If
            If (EntryExitB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EntryExitB")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(EntryExitB,String)
            End If
            If (SYSMAN_Relays Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(SYSMAN_Relays,String)
            End If
            If (AUX_Relay_Board Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(AUX_Relay_Board,String)
            End If
            If (KP_Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(KP_Type,String)
            End If
            If (KP_COM_Source Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(KP_COM_Source,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_ID,Integer)
            If (Original_Board Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Board")
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Board,String)
            End If
            If (Original_EntryExit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EntryExit")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_EntryExit,String)
            End If
            If (Original_PassBack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_PassBack,String)
            End If
            If (Original_ShowNames Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_ShowNames,String)
            End If
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Name,String)
            End If
            If (Original_sun1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_sun1on,String)
            End If
            If (Original_sun1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_sun1off,String)
            End If
            If (Original_sun2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_sun2on,String)
            End If
            If (Original_sun2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_sun2off,String)
            End If
            If (Original_mon1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_mon1on,String)
            End If
            If (Original_mon1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_mon1off,String)
            End If
            If (Original_mon2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_mon2on,String)
            End If
            If (Original_mon2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_mon2off,String)
            End If
            If (Original_tue1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_tue1on,String)
            End If
            If (Original_tue1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_tue1off,String)
            End If
            If (Original_tue2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_tue2on,String)
            End If
            If (Original_tue2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_tue2off,String)
            End If
            If (Original_wed1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_wed1on,String)
            End If
            If (Original_wed1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_wed1off,String)
            End If
            If (Original_wed2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_wed2on,String)
            End If
            If (Original_wed2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_wed2off,String)
            End If
            If (Original_thu1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_thu1on,String)
            End If
            If (Original_thu1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_thu1off,String)
            End If
            If (Original_thu2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_thu2on,String)
            End If
            If (Original_thu2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_thu2off,String)
            End If
            If (Original_fri1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_fri1on,String)
            End If
            If (Original_fri1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_fri1off,String)
            End If
            If (Original_fri2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_fri2on,String)
            End If
            If (Original_fri2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_fri2off,String)
            End If
            If (Original_sat1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1on")
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_sat1on,String)
            End If
            If (Original_sat1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1off")
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_sat1off,String)
            End If
            If (Original_sat2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2on")
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_sat2on,String)
            End If
            If (Original_sat2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2off")
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_sat2off,String)
            End If
            If (Original_sun1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_sun1on2,String)
            End If
            If (Original_sun1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_sun1off2,String)
            End If
            If (Original_sun2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_sun2on2,String)
            End If
            If (Original_sun2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_sun2off2,String)
            End If
            If (Original_mon1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_mon1on2,String)
            End If
            If (Original_mon1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_mon1off2,String)
            End If
            If (Original_mon2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_mon2on2,String)
            End If
            If (Original_mon2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_mon2off2,String)
            End If
            If (Original_tue1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_tue1on2,String)
            End If
            If (Original_tue1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_tue1off2,String)
            End If
            If (Original_tue2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_tue2on2,String)
            End If
            If (Original_tue2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_tue2off2,String)
            End If
            If (Original_wed1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_wed1on2,String)
            End If
            If (Original_wed1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_wed1off2,String)
            End If
            If (Original_wed2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_wed2on2,String)
            End If
            If (Original_wed2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_wed2off2,String)
            End If
            If (Original_thu1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_thu1on2,String)
            End If
            If (Original_thu1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_thu1off2,String)
            End If
            If (Original_thu2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_thu2on2,String)
            End If
            If (Original_thu2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_thu2off2,String)
            End If
            If (Original_fri1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_fri1on2,String)
            End If
            If (Original_fri1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_fri1off2,String)
            End If
            If (Original_fri2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_fri2on2,String)
            End If
            If (Original_fri2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_fri2off2,String)
            End If
            If (Original_sat1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_sat1on2,String)
            End If
            If (Original_sat1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_sat1off2,String)
            End If
            If (Original_sat2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2on2")
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_sat2on2,String)
            End If
            If (Original_sat2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2off2")
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_sat2off2,String)
            End If
            If (Original_Relay1State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_Relay1State,String)
            End If
            If (Original_Relay2State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Relay2State,String)
            End If
            If (Original_r1_command Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_r1_command,String)
            End If
            If (Original_r2_command Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_r2_command,String)
            End If
            If (Original_Status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Status,String)
            End If
            If (Original_Arming Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Arming")
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Arming,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Nested,Boolean)
            Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Counts,Boolean)
            If (Original_Input1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Input1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_Input2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_Input2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_Input3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Input3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_Input4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Input4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_Input5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Input5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_set_time_delay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_set_time_delay")
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_set_time_delay,String)
            End If
            If (Original_f1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_f1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_f2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_f2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_Active,Boolean)
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_lotfulloutput,Boolean)
            If (Original_BoardType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_BoardType,String)
            End If
            If (Original_RelayGroup Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_RelayGroup,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_AllowDue,Boolean)
            If (Original_NameB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NameB")
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_NameB,String)
            End If
            If (Original_EntryExitB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EntryExitB")
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_EntryExitB,String)
            End If
            If (Original_SYSMAN_Relays Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_SYSMAN_Relays,String)
            End If
            If (Original_AUX_Relay_Board Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_AUX_Relay_Board,String)
            End If
            If (Original_KP_Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_KP_Type,String)
            End If
            If (Original_KP_COM_Source Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_KP_COM_Source,String)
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
