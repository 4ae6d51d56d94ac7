Option Strict Off
Option Explicit On

Namespace KP_BoardsDataSetTableAdapters
    
    Partial Public Class BoardsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_ID As Integer, ByVal Original_Board As String, ByVal Original_EntryExit As String, ByVal Original_PassBack As String, ByVal Original_ShowNames As String, ByVal Original_Name As String, ByVal Original_sun1on As String, ByVal Original_sun1off As String, ByVal Original_sun2on As String, ByVal Original_sun2off As String, ByVal Original_mon1on As String, ByVal Original_mon1off As String, ByVal Original_mon2on As String, ByVal Original_mon2off As String, ByVal Original_tue1on As String, ByVal Original_tue1off As String, ByVal Original_tue2on As String, ByVal Original_tue2off As String, ByVal Original_wed1on As String, ByVal Original_wed1off As String, ByVal Original_wed2on As String, ByVal Original_wed2off As String, ByVal Original_thu1on As String, ByVal Original_thu1off As String, ByVal Original_thu2on As String, ByVal Original_thu2off As String, ByVal Original_fri1on As String, ByVal Original_fri1off As String, ByVal Original_fri2on As String, ByVal Original_fri2off As String, ByVal Original_sat1on As String, ByVal Original_sat1off As String, ByVal Original_sat2on As String, ByVal Original_sat2off As String, ByVal Original_sun1on2 As String, ByVal Original_sun1off2 As String, ByVal Original_sun2on2 As String, ByVal Original_sun2off2 As String, ByVal Original_mon1on2 As String, ByVal Original_mon1off2 As String, ByVal Original_mon2on2 As String, ByVal Original_mon2off2 As String, ByVal Original_tue1on2 As String, ByVal Original_tue1off2 As String, ByVal Original_tue2on2 As String, ByVal Original_tue2off2 As String, ByVal Original_wed1on2 As String, ByVal Original_wed1off2 As String, ByVal Original_wed2on2 As String, ByVal Original_wed2off2 As String, ByVal Original_thu1on2 As String, ByVal Original_thu1off2 As String, ByVal Original_thu2on2 As String, ByVal Original_thu2off2 As String, ByVal Original_fri1on2 As String, ByVal Original_fri1off2 As String, ByVal Original_fri2on2 As String, ByVal Original_fri2off2 As String, ByVal Original_sat1on2 As String, ByVal Original_sat1off2 As String, ByVal Original_sat2on2 As String, ByVal Original_sat2off2 As String, ByVal Original_Relay1State As String, ByVal Original_Relay2State As String, ByVal Original_r1_command As String, ByVal Original_r2_command As String, ByVal Original_Status As String, ByVal Original_Arming As String, ByVal Original_Nested As Boolean, ByVal Original_Counts As Boolean, ByVal Original_Input1 As Global.System.Nullable(Of Integer), ByVal Original_Input2 As Global.System.Nullable(Of Integer), ByVal Original_Input3 As Global.System.Nullable(Of Integer), ByVal Original_Input4 As Global.System.Nullable(Of Integer), ByVal Original_Input5 As Global.System.Nullable(Of Integer), ByVal Original_set_time_delay As String, ByVal Original_f1 As Global.System.Nullable(Of Integer), ByVal Original_f2 As Global.System.Nullable(Of Integer), ByVal Original_Active As Boolean, ByVal Original_lotfulloutput As Boolean, ByVal Original_BoardType As String, ByVal Original_RelayGroup As String, ByVal Original_AllowDue As Boolean, ByVal Original_NameB As String, ByVal Original_EntryExitB As String, ByVal Original_SYSMAN_Relays As String, ByVal Original_AUX_Relay_Board As String, ByVal Original_KP_Type As String, ByVal Original_KP_COM_Source As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,Integer)
            If (Original_Board Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Board")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Board,String)
            End If
            If (Original_EntryExit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EntryExit")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_EntryExit,String)
            End If
            If (Original_PassBack Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PassBack,String)
            End If
            If (Original_ShowNames Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ShowNames,String)
            End If
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Name,String)
            End If
            If (Original_sun1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1on")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_sun1on,String)
            End If
            If (Original_sun1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1off")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_sun1off,String)
            End If
            If (Original_sun2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2on")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_sun2on,String)
            End If
            If (Original_sun2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2off")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_sun2off,String)
            End If
            If (Original_mon1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1on")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_mon1on,String)
            End If
            If (Original_mon1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1off")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_mon1off,String)
            End If
            If (Original_mon2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2on")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_mon2on,String)
            End If
            If (Original_mon2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2off")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_mon2off,String)
            End If
            If (Original_tue1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1on")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_tue1on,String)
            End If
            If (Original_tue1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1off")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_tue1off,String)
            End If
            If (Original_tue2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2on")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_tue2on,String)
            End If
            If (Original_tue2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2off")
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_tue2off,String)
            End If
            If (Original_wed1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1on")
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_wed1on,String)
            End If
            If (Original_wed1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1off")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_wed1off,String)
            End If
            If (Original_wed2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2on")
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_wed2on,String)
            End If
            If (Original_wed2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2off")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_wed2off,String)
            End If
            If (Original_thu1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1on")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_thu1on,String)
            End If
            If (Original_thu1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1off")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_thu1off,String)
            End If
            If (Original_thu2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2on")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_thu2on,String)
            End If
            If (Original_thu2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2off")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_thu2off,String)
            End If
            If (Original_fri1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1on")
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_fri1on,String)
            End If
            If (Original_fri1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1off")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_fri1off,String)
            End If
            If (Original_fri2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2on")
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_fri2on,String)
            End If
            If (Original_fri2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2off")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_fri2off,String)
            End If
            If (Original_sat1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1on")
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_sat1on,String)
            End If
            If (Original_sat1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1off")
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_sat1off,String)
            End If
            If (Original_sat2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2on")
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_sat2on,String)
            End If
            If (Original_sat2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2off")
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_sat2off,String)
            End If
            If (Original_sun1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_sun1on2,String)
            End If
            If (Original_sun1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun1off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_sun1off2,String)
            End If
            If (Original_sun2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_sun2on2,String)
            End If
            If (Original_sun2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sun2off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_sun2off2,String)
            End If
            If (Original_mon1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_mon1on2,String)
            End If
            If (Original_mon1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon1off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_mon1off2,String)
            End If
            If (Original_mon2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_mon2on2,String)
            End If
            If (Original_mon2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_mon2off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_mon2off2,String)
            End If
            If (Original_tue1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_tue1on2,String)
            End If
            If (Original_tue1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue1off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_tue1off2,String)
            End If
            If (Original_tue2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_tue2on2,String)
            End If
            If (Original_tue2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_tue2off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_tue2off2,String)
            End If
            If (Original_wed1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_wed1on2,String)
            End If
            If (Original_wed1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed1off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_wed1off2,String)
            End If
            If (Original_wed2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_wed2on2,String)
            End If
            If (Original_wed2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_wed2off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_wed2off2,String)
            End If
            If (Original_thu1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_thu1on2,String)
            End If
            If (Original_thu1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu1off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_thu1off2,String)
            End If
            If (Original_thu2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_thu2on2,String)
            End If
            If (Original_thu2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_thu2off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_thu2off2,String)
            End If
            If (Original_fri1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_fri1on2,String)
            End If
            If (Original_fri1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri1off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_fri1off2,String)
            End If
            If (Original_fri2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_fri2on2,String)
            End If
            If (Original_fri2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_fri2off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_fri2off2,String)
            End If
            If (Original_sat1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_sat1on2,String)
            End If
            If (Original_sat1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat1off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_sat1off2,String)
            End If
            If (Original_sat2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2on2")
            Else
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_sat2on2,String)
            End If
            If (Original_sat2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_sat2off2")
            Else
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_sat2off2,String)
            End If
            If (Original_Relay1State Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_Relay1State,String)
            End If
            If (Original_Relay2State Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_Relay2State,String)
            End If
            If (Original_r1_command Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_r1_command,String)
            End If
            If (Original_r2_command Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_r2_command,String)
            End If
            If (Original_Status Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_Status,String)
            End If
            If (Original_Arming Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Arming")
            Else
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_Arming,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(135).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_Nested,Boolean)
            Me.Adapter.DeleteCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_Counts,Boolean)
            If (Original_Input1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_Input1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_Input2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_Input2.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_Input3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_Input3.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_Input4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_Input4.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_Input5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_Input5.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_set_time_delay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_set_time_delay")
            Else
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_set_time_delay,String)
            End If
            If (Original_f1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(Original_f1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_f2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(Original_f2.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(156).Value = CType(Original_Active,Boolean)
            Me.Adapter.DeleteCommand.Parameters(157).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(158).Value = CType(Original_lotfulloutput,Boolean)
            If (Original_BoardType Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(Original_BoardType,String)
            End If
            If (Original_RelayGroup Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(Original_RelayGroup,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(164).Value = CType(Original_AllowDue,Boolean)
            If (Original_NameB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NameB")
            Else
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(Original_NameB,String)
            End If
            If (Original_EntryExitB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EntryExitB")
            Else
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(Original_EntryExitB,String)
            End If
            If (Original_SYSMAN_Relays Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(Original_SYSMAN_Relays,String)
            End If
            If (Original_AUX_Relay_Board Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(Original_AUX_Relay_Board,String)
            End If
            If (Original_KP_Type Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(Original_KP_Type,String)
            End If
            If (Original_KP_COM_Source Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(Original_KP_COM_Source,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
