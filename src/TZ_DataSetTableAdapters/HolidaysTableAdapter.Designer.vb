Namespace TZ_DataSetTableAdapters
    
    Partial Public Class HolidaysTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Insert(ByVal h1 As Global.System.Nullable(Of Date), ByVal _1_ As Boolean, ByVal h2 As Global.System.Nullable(Of Date), ByVal _2_ As Boolean, ByVal h3 As Global.System.Nullable(Of Date), ByVal _3_ As Boolean, ByVal h4 As Global.System.Nullable(Of Date), ByVal _4_ As Boolean, ByVal h5 As Global.System.Nullable(Of Date), ByVal _5_ As Boolean, ByVal h6 As Global.System.Nullable(Of Date), ByVal _6_ As Boolean, ByVal h7 As Global.System.Nullable(Of Date), ByVal _7_ As Boolean, ByVal h8 As Global.System.Nullable(Of Date), ByVal _8_ As Boolean, ByVal h9 As Global.System.Nullable(Of Date), ByVal _9_ As Boolean, ByVal h10 As Global.System.Nullable(Of Date), ByVal _10_ As Boolean, ByVal _11_ As Boolean, ByVal _12_ As Boolean, ByVal _13_ As Boolean, ByVal _14_ As Boolean, ByVal _15_ As Boolean, ByVal _16_ As Boolean, ByVal _17_ As Boolean, ByVal _18_ As Boolean, ByVal _19_ As Boolean, ByVal _20_ As Boolean, ByVal _21_ As Boolean, ByVal _22_ As Boolean, ByVal _23_ As Boolean, ByVal _24_ As Boolean, ByVal _25_ As Boolean, ByVal _26_ As Boolean, ByVal _27_ As Boolean, ByVal _28_ As Boolean, ByVal _29_ As Boolean, ByVal _30_ As Boolean, ByVal h11 As Global.System.Nullable(Of Date), ByVal h12 As Global.System.Nullable(Of Date), ByVal h13 As Global.System.Nullable(Of Date), ByVal h14 As Global.System.Nullable(Of Date), ByVal h15 As Global.System.Nullable(Of Date), ByVal h16 As Global.System.Nullable(Of Date), ByVal h17 As Global.System.Nullable(Of Date), ByVal h18 As Global.System.Nullable(Of Date), ByVal h19 As Global.System.Nullable(Of Date), ByVal h20 As Global.System.Nullable(Of Date), ByVal h21 As Global.System.Nullable(Of Date), ByVal h22 As Global.System.Nullable(Of Date), ByVal h23 As Global.System.Nullable(Of Date), ByVal h24 As Global.System.Nullable(Of Date), ByVal h25 As Global.System.Nullable(Of Date), ByVal h26 As Global.System.Nullable(Of Date), ByVal h27 As Global.System.Nullable(Of Date), ByVal h28 As Global.System.Nullable(Of Date), ByVal h29 As Global.System.Nullable(Of Date), ByVal h30 As Global.System.Nullable(Of Date), ByVal Alow_access As Boolean) As Integer
            If (h1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(h1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(_1_,Boolean)
            If (h2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(h2.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(_2_,Boolean)
            If (h3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(h3.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(_3_,Boolean)
            If (h4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(h4.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(_4_,Boolean)
            If (h5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(h5.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(_5_,Boolean)
            If (h6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(h6.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(_6_,Boolean)
            If (h7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(h7.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(_7_,Boolean)
            If (h8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(h8.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(_8_,Boolean)
            If (h9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(h9.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(_9_,Boolean)
            If (h10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(h10.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(_10_,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(_11_,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(_12_,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(_13_,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(_14_,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(_15_,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(_16_,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(_17_,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(_18_,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(_19_,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(_20_,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(_21_,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(_22_,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(_23_,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(_24_,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(_25_,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(_26_,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(_27_,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(_28_,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(_29_,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(_30_,Boolean)
            If (h11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(h11.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (h12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(h12.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (h13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(h13.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (h14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(h14.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (h15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(h15.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (h16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(h16.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (h17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(h17.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (h18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(h18.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (h19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(h19.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (h20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(h20.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (h21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(h21.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (h22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(h22.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (h23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(h23.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (h24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(h24.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (h25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(h25.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (h26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(h26.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (h27.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(h27.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (h28.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(h28.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (h29.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(h29.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (h30.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(h30.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Alow_access,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand.ExecuteNonQuery,Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
