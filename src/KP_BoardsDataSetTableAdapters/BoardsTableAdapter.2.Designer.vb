Namespace KP_BoardsDataSetTableAdapters
    
    Partial Public Class BoardsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal KP_COM_Source As String) As Integer
            If (Board Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Board")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Board,String)
            End If
            If (EntryExit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EntryExit")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(EntryExit,String)
            End If
            If (PassBack Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PassBack,String)
            End If
            If (ShowNames Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ShowNames,String)
            End If
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Name,String)
            End If
            If (sun1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1on")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(sun1on,String)
            End If
            If (sun1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1off")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(sun1off,String)
            End If
            If (sun2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2on")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(sun2on,String)
            End If
            If (sun2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2off")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(sun2off,String)
            End If
            If (mon1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1on")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(mon1on,String)
            End If
            If (mon1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1off")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(mon1off,String)
            End If
            If (mon2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2on")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(mon2on,String)
            End If
            If (mon2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2off")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(mon2off,String)
            End If
            If (tue1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1on")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(tue1on,String)
            End If
            If (tue1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1off")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(tue1off,String)
            End If
            If (tue2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2on")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(tue2on,String)
            End If
            If (tue2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2off")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(tue2off,String)
            End If
            If (wed1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1on")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(wed1on,String)
            End If
            If (wed1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1off")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(wed1off,String)
            End If
            If (wed2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2on")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(wed2on,String)
            End If
            If (wed2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2off")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(wed2off,String)
            End If
            If (thu1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1on")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(thu1on,String)
            End If
            If (thu1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1off")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(thu1off,String)
            End If
            If (thu2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2on")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(thu2on,String)
            End If
            If (thu2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2off")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(thu2off,String)
            End If
            If (fri1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1on")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(fri1on,String)
            End If
            If (fri1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1off")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(fri1off,String)
            End If
            If (fri2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2on")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(fri2on,String)
            End If
            If (fri2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2off")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(fri2off,String)
            End If
            If (sat1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1on")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(sat1on,String)
            End If
            If (sat1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1off")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(sat1off,String)
            End If
            If (sat2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2on")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(sat2on,String)
            End If
            If (sat2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2off")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(sat2off,String)
            End If
            If (sun1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(sun1on2,String)
            End If
            If (sun1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(sun1off2,String)
            End If
            If (sun2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(sun2on2,String)
            End If
            If (sun2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(sun2off2,String)
            End If
            If (mon1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(mon1on2,String)
            End If
            If (mon1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(mon1off2,String)
            End If
            If (mon2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(mon2on2,String)
            End If
            If (mon2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(mon2off2,String)
            End If
            If (tue1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(tue1on2,String)
            End If
            If (tue1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(tue1off2,String)
            End If
            If (tue2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(tue2on2,String)
            End If
            If (tue2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(tue2off2,String)
            End If
            If (wed1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(wed1on2,String)
            End If
            If (wed1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(wed1off2,String)
            End If
            If (wed2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(wed2on2,String)
            End If
            If (wed2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(wed2off2,String)
            End If
            If (thu1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(thu1on2,String)
            End If
            If (thu1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(thu1off2,String)
            End If
            If (thu2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(thu2on2,String)
            End If
            If (thu2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(thu2off2,String)
            End If
            If (fri1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(fri1on2,String)
            End If
            If (fri1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(fri1off2,String)
            End If
            If (fri2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(fri2on2,String)
            End If
            If (fri2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(fri2off2,String)
            End If
            If (sat1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(sat1on2,String)
            End If
            If (sat1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(sat1off2,String)
            End If
            If (sat2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(sat2on2,String)
            End If
            If (sat2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(sat2off2,String)
            End If
            If (Relay1State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Relay1State,String)
            End If
            If (Relay2State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Relay2State,String)
            End If
            If (r1_command Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(r1_command,String)
            End If
            If (r2_command Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(r2_command,String)
            End If
            If (Status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Status,String)
            End If
            If (Arming Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Arming")
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Arming,String)
            End If
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Nested,Boolean)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Counts,Boolean)
            If (Input1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Input1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Input2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Input2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Input3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Input3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Input4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Input4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Input5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Input5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (set_time_delay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("set_time_delay")
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(set_time_delay,String)
            End If
            If (f1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(f1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (f2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(f2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Active,Boolean)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(lotfulloutput,Boolean)
            If (BoardType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(BoardType,String)
            End If
            If (RelayGroup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(RelayGroup,String)
            End If
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(AllowDue,Boolean)
            If (NameB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NameB")
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(NameB,String)
            End If
            If (EntryExitB Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EntryExitB")
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(EntryExitB,String)
            End If
            If (SYSMAN_Relays Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(SYSMAN_Relays,String)
            End If
            If (AUX_Relay_Board Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(AUX_Relay_Board,String)
            End If
            If (KP_Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(KP_Type,String)
            End If
            If (KP_COM_Source Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(KP_COM_Source,String)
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
