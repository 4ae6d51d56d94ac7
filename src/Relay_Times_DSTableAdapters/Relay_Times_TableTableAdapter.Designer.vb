Namespace Relay_Times_DSTableAdapters
    
    Partial Public Class Relay_Times_TableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        '''<summary>
        '''Insert Command used for inserts into the data source.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As Global.System.Nullable(Of Integer), ByVal sun1on As String, ByVal sun1off As String, ByVal sun2on As String, ByVal sun2off As String, ByVal sat1on As String, ByVal sat1off As String, ByVal sat2on As String, ByVal sat2off As String, ByVal sat1off2 As String, ByVal sat1on2 As String, ByVal sat2off2 As String, ByVal sat2on2 As String, ByVal sun1off2 As String, ByVal sun1on2 As String, ByVal sun2off2 As String, ByVal sun2on2 As String, ByVal fri1off As String, ByVal fri1off2 As String, ByVal fri1on As String, ByVal fri1on2 As String, ByVal fri2off As String, ByVal fri2off2 As String, ByVal fri2on As String, ByVal fri2on2 As String, ByVal mon1off As String, ByVal mon1off2 As String, ByVal mon1on As String, ByVal mon1on2 As String, ByVal mon2off As String, ByVal mon2off2 As String, ByVal mon2on As String, ByVal mon2on2 As String, ByVal thu1off As String, ByVal thu1off2 As String, ByVal thu1on As String, ByVal thu1on2 As String, ByVal thu2off As String, ByVal thu2off2 As String, ByVal thu2on As String, ByVal thu2on2 As String, ByVal tue1off As String, ByVal tue1off2 As String, ByVal tue1on As String, ByVal tue1on2 As String, ByVal tue2off As String, ByVal tue2off2 As String, ByVal tue2on As String, ByVal tue2on2 As String, ByVal wed1off As String, ByVal wed1off2 As String, ByVal wed1on As String, ByVal wed1on2 As String, ByVal wed2off As String, ByVal wed2off2 As String, ByVal wed2on As String, ByVal wed2on2 As String) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (sun1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1on")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(sun1on,String)
            End If
            If (sun1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1off")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(sun1off,String)
            End If
            If (sun2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2on")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(sun2on,String)
            End If
            If (sun2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2off")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(sun2off,String)
            End If
            If (sat1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1on")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(sat1on,String)
            End If
            If (sat1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1off")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(sat1off,String)
            End If
            If (sat2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2on")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(sat2on,String)
            End If
            If (sat2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2off")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(sat2off,String)
            End If
            If (sat1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(sat1off2,String)
            End If
            If (sat1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(sat1on2,String)
            End If
            If (sat2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(sat2off2,String)
            End If
            If (sat2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sat2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(sat2on2,String)
            End If
            If (sun1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(sun1off2,String)
            End If
            If (sun1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(sun1on2,String)
            End If
            If (sun2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(sun2off2,String)
            End If
            If (sun2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sun2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(sun2on2,String)
            End If
            If (fri1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1off")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(fri1off,String)
            End If
            If (fri1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(fri1off2,String)
            End If
            If (fri1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1on")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(fri1on,String)
            End If
            If (fri1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(fri1on2,String)
            End If
            If (fri2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2off")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(fri2off,String)
            End If
            If (fri2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(fri2off2,String)
            End If
            If (fri2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2on")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(fri2on,String)
            End If
            If (fri2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("fri2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(fri2on2,String)
            End If
            If (mon1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1off")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(mon1off,String)
            End If
            If (mon1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(mon1off2,String)
            End If
            If (mon1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1on")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(mon1on,String)
            End If
            If (mon1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(mon1on2,String)
            End If
            If (mon2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2off")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(mon2off,String)
            End If
            If (mon2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(mon2off2,String)
            End If
            If (mon2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2on")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(mon2on,String)
            End If
            If (mon2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("mon2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(mon2on2,String)
            End If
            If (thu1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1off")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(thu1off,String)
            End If
            If (thu1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(thu1off2,String)
            End If
            If (thu1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1on")
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(thu1on,String)
            End If
            If (thu1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(thu1on2,String)
            End If
            If (thu2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2off")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(thu2off,String)
            End If
            If (thu2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(thu2off2,String)
            End If
            If (thu2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2on")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(thu2on,String)
            End If
            If (thu2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("thu2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(thu2on2,String)
            End If
            If (tue1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1off")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(tue1off,String)
            End If
            If (tue1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(tue1off2,String)
            End If
            If (tue1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1on")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(tue1on,String)
            End If
            If (tue1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(tue1on2,String)
            End If
            If (tue2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2off")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(tue2off,String)
            End If
            If (tue2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(tue2off2,String)
            End If
            If (tue2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2on")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(tue2on,String)
            End If
            If (tue2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tue2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(tue2on2,String)
            End If
            If (wed1off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1off")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(wed1off,String)
            End If
            If (wed1off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1off2")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(wed1off2,String)
            End If
            If (wed1on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1on")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(wed1on,String)
            End If
            If (wed1on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed1on2")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(wed1on2,String)
            End If
            If (wed2off Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2off")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(wed2off,String)
            End If
            If (wed2off2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2off2")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(wed2off2,String)
            End If
            If (wed2on Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2on")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(wed2on,String)
            End If
            If (wed2on2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("wed2on2")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(wed2on2,String)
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
