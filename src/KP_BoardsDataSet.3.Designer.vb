Option Strict Off
Option Explicit On

Partial Public Class KP_BoardsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoardsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoardsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBoard As Global.System.Data.DataColumn
        
        Private columnEntryExit As Global.System.Data.DataColumn
        
        Private columnPassBack As Global.System.Data.DataColumn
        
        Private columnShowNames As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnsun1on As Global.System.Data.DataColumn
        
        Private columnsun1off As Global.System.Data.DataColumn
        
        Private columnsun2on As Global.System.Data.DataColumn
        
        Private columnsun2off As Global.System.Data.DataColumn
        
        Private columnmon1on As Global.System.Data.DataColumn
        
        Private columnmon1off As Global.System.Data.DataColumn
        
        Private columnmon2on As Global.System.Data.DataColumn
        
        Private columnmon2off As Global.System.Data.DataColumn
        
        Private columntue1on As Global.System.Data.DataColumn
        
        Private columntue1off As Global.System.Data.DataColumn
        
        Private columntue2on As Global.System.Data.DataColumn
        
        Private columntue2off As Global.System.Data.DataColumn
        
        Private columnwed1on As Global.System.Data.DataColumn
        
        Private columnwed1off As Global.System.Data.DataColumn
        
        Private columnwed2on As Global.System.Data.DataColumn
        
        Private columnwed2off As Global.System.Data.DataColumn
        
        Private columnthu1on As Global.System.Data.DataColumn
        
        Private columnthu1off As Global.System.Data.DataColumn
        
        Private columnthu2on As Global.System.Data.DataColumn
        
        Private columnthu2off As Global.System.Data.DataColumn
        
        Private columnfri1on As Global.System.Data.DataColumn
        
        Private columnfri1off As Global.System.Data.DataColumn
        
        Private columnfri2on As Global.System.Data.DataColumn
        
        Private columnfri2off As Global.System.Data.DataColumn
        
        Private columnsat1on As Global.System.Data.DataColumn
        
        Private columnsat1off As Global.System.Data.DataColumn
        
        Private columnsat2on As Global.System.Data.DataColumn
        
        Private columnsat2off As Global.System.Data.DataColumn
        
        Private columnsun1on2 As Global.System.Data.DataColumn
        
        Private columnsun1off2 As Global.System.Data.DataColumn
        
        Private columnsun2on2 As Global.System.Data.DataColumn
        
        Private columnsun2off2 As Global.System.Data.DataColumn
        
        Private columnmon1on2 As Global.System.Data.DataColumn
        
        Private columnmon1off2 As Global.System.Data.DataColumn
        
        Private columnmon2on2 As Global.System.Data.DataColumn
        
        Private columnmon2off2 As Global.System.Data.DataColumn
        
        Private columntue1on2 As Global.System.Data.DataColumn
        
        Private columntue1off2 As Global.System.Data.DataColumn
        
        Private columntue2on2 As Global.System.Data.DataColumn
        
        Private columntue2off2 As Global.System.Data.DataColumn
        
        Private columnwed1on2 As Global.System.Data.DataColumn
        
        Private columnwed1off2 As Global.System.Data.DataColumn
        
        Private columnwed2on2 As Global.System.Data.DataColumn
        
        Private columnwed2off2 As Global.System.Data.DataColumn
        
        Private columnthu1on2 As Global.System.Data.DataColumn
        
        Private columnthu1off2 As Global.System.Data.DataColumn
        
        Private columnthu2on2 As Global.System.Data.DataColumn
        
        Private columnthu2off2 As Global.System.Data.DataColumn
        
        Private columnfri1on2 As Global.System.Data.DataColumn
        
        Private columnfri1off2 As Global.System.Data.DataColumn
        
        Private columnfri2on2 As Global.System.Data.DataColumn
        
        Private columnfri2off2 As Global.System.Data.DataColumn
        
        Private columnsat1on2 As Global.System.Data.DataColumn
        
        Private columnsat1off2 As Global.System.Data.DataColumn
        
        Private columnsat2on2 As Global.System.Data.DataColumn
        
        Private columnsat2off2 As Global.System.Data.DataColumn
        
        Private columnRelay1State As Global.System.Data.DataColumn
        
        Private columnRelay2State As Global.System.Data.DataColumn
        
        Private columnr1_command As Global.System.Data.DataColumn
        
        Private columnr2_command As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnArming As Global.System.Data.DataColumn
        
        Private columnNested As Global.System.Data.DataColumn
        
        Private columnCounts As Global.System.Data.DataColumn
        
        Private columnInput1 As Global.System.Data.DataColumn
        
        Private columnInput2 As Global.System.Data.DataColumn
        
        Private columnInput3 As Global.System.Data.DataColumn
        
        Private columnInput4 As Global.System.Data.DataColumn
        
        Private columnInput5 As Global.System.Data.DataColumn
        
        Private columnset_time_delay As Global.System.Data.DataColumn
        
        Private columnf1 As Global.System.Data.DataColumn
        
        Private columnf2 As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnlotfulloutput As Global.System.Data.DataColumn
        
        Private columnBoardType As Global.System.Data.DataColumn
        
        Private columnRelayGroup As Global.System.Data.DataColumn
        
        Private columnAllowDue As Global.System.Data.DataColumn
        
        Private columnNameB As Global.System.Data.DataColumn
        
        Private columnEntryExitB As Global.System.Data.DataColumn
        
        Private columnAUX_Relay_Board As Global.System.Data.DataColumn
        
        Private columnSYSMAN_Relays As Global.System.Data.DataColumn
        
        Private columnKP_Type As Global.System.Data.DataColumn
        
        Private columnKP_COM_Source As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EntryExitBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntryExitB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AUX_Relay_BoardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUX_Relay_Board
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SYSMAN_RelaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYSMAN_Relays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KP_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKP_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KP_COM_SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKP_COM_Source
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoardsRow
            Get
                Return CType(Me.Rows(index),BoardsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoardsRowChanging As BoardsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoardsRowChanged As BoardsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoardsRowDeleting As BoardsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BoardsRowDeleted As BoardsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBoardsRow(ByVal row As BoardsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBoardsRow( _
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
                    ByVal Input1 As Integer,  _
                    ByVal Input2 As Integer,  _
                    ByVal Input3 As Integer,  _
                    ByVal Input4 As Integer,  _
                    ByVal Input5 As Integer,  _
                    ByVal set_time_delay As String,  _
                    ByVal f1 As Integer,  _
                    ByVal f2 As Integer,  _
                    ByVal Active As Boolean,  _
                    ByVal lotfulloutput As Boolean,  _
                    ByVal BoardType As String,  _
                    ByVal RelayGroup As String,  _
                    ByVal AllowDue As Boolean,  _
                    ByVal NameB As String,  _
                    ByVal EntryExitB As String,  _
                    ByVal AUX_Relay_Board As String,  _
                    ByVal SYSMAN_Relays As String,  _
                    ByVal KP_Type As String,  _
                    ByVal KP_COM_Source As String) As BoardsRow
            Dim rowBoardsRow As BoardsRow = CType(Me.NewRow,BoardsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Board, EntryExit, PassBack, ShowNames, Name, sun1on, sun1off, sun2on, sun2off, mon1on, mon1off, mon2on, mon2off, tue1on, tue1off, tue2on, tue2off, wed1on, wed1off, wed2on, wed2off, thu1on, thu1off, thu2on, thu2off, fri1on, fri1off, fri2on, fri2off, sat1on, sat1off, sat2on, sat2off, sun1on2, sun1off2, sun2on2, sun2off2, mon1on2, mon1off2, mon2on2, mon2off2, tue1on2, tue1off2, tue2on2, tue2off2, wed1on2, wed1off2, wed2on2, wed2off2, thu1on2, thu1off2, thu2on2, thu2off2, fri1on2, fri1off2, fri2on2, fri2off2, sat1on2, sat1off2, sat2on2, sat2off2, Relay1State, Relay2State, r1_command, r2_command, Status, Arming, Nested, Counts, Input1, Input2, Input3, Input4, Input5, set_time_delay, f1, f2, Active, lotfulloutput, BoardType, RelayGroup, AllowDue, NameB, EntryExitB, AUX_Relay_Board, SYSMAN_Relays, KP_Type, KP_COM_Source}
            rowBoardsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBoardsRow)
            Return rowBoardsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As BoardsRow
            Return CType(Me.Rows.Find(New Object() {ID}),BoardsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoardsDataTable = CType(MyBase.Clone,BoardsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoardsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBoard = MyBase.Columns("Board")
            Me.columnEntryExit = MyBase.Columns("EntryExit")
            Me.columnPassBack = MyBase.Columns("PassBack")
            Me.columnShowNames = MyBase.Columns("ShowNames")
            Me.columnName = MyBase.Columns("Name")
            Me.columnsun1on = MyBase.Columns("sun1on")
            Me.columnsun1off = MyBase.Columns("sun1off")
            Me.columnsun2on = MyBase.Columns("sun2on")
            Me.columnsun2off = MyBase.Columns("sun2off")
            Me.columnmon1on = MyBase.Columns("mon1on")
            Me.columnmon1off = MyBase.Columns("mon1off")
            Me.columnmon2on = MyBase.Columns("mon2on")
            Me.columnmon2off = MyBase.Columns("mon2off")
            Me.columntue1on = MyBase.Columns("tue1on")
            Me.columntue1off = MyBase.Columns("tue1off")
            Me.columntue2on = MyBase.Columns("tue2on")
            Me.columntue2off = MyBase.Columns("tue2off")
            Me.columnwed1on = MyBase.Columns("wed1on")
            Me.columnwed1off = MyBase.Columns("wed1off")
            Me.columnwed2on = MyBase.Columns("wed2on")
            Me.columnwed2off = MyBase.Columns("wed2off")
            Me.columnthu1on = MyBase.Columns("thu1on")
            Me.columnthu1off = MyBase.Columns("thu1off")
            Me.columnthu2on = MyBase.Columns("thu2on")
            Me.columnthu2off = MyBase.Columns("thu2off")
            Me.columnfri1on = MyBase.Columns("fri1on")
            Me.columnfri1off = MyBase.Columns("fri1off")
            Me.columnfri2on = MyBase.Columns("fri2on")
            Me.columnfri2off = MyBase.Columns("fri2off")
            Me.columnsat1on = MyBase.Columns("sat1on")
            Me.columnsat1off = MyBase.Columns("sat1off")
            Me.columnsat2on = MyBase.Columns("sat2on")
            Me.columnsat2off = MyBase.Columns("sat2off")
            Me.columnsun1on2 = MyBase.Columns("sun1on2")
            Me.columnsun1off2 = MyBase.Columns("sun1off2")
            Me.columnsun2on2 = MyBase.Columns("sun2on2")
            Me.columnsun2off2 = MyBase.Columns("sun2off2")
            Me.columnmon1on2 = MyBase.Columns("mon1on2")
            Me.columnmon1off2 = MyBase.Columns("mon1off2")
            Me.columnmon2on2 = MyBase.Columns("mon2on2")
            Me.columnmon2off2 = MyBase.Columns("mon2off2")
            Me.columntue1on2 = MyBase.Columns("tue1on2")
            Me.columntue1off2 = MyBase.Columns("tue1off2")
            Me.columntue2on2 = MyBase.Columns("tue2on2")
            Me.columntue2off2 = MyBase.Columns("tue2off2")
            Me.columnwed1on2 = MyBase.Columns("wed1on2")
            Me.columnwed1off2 = MyBase.Columns("wed1off2")
            Me.columnwed2on2 = MyBase.Columns("wed2on2")
            Me.columnwed2off2 = MyBase.Columns("wed2off2")
            Me.columnthu1on2 = MyBase.Columns("thu1on2")
            Me.columnthu1off2 = MyBase.Columns("thu1off2")
            Me.columnthu2on2 = MyBase.Columns("thu2on2")
            Me.columnthu2off2 = MyBase.Columns("thu2off2")
            Me.columnfri1on2 = MyBase.Columns("fri1on2")
            Me.columnfri1off2 = MyBase.Columns("fri1off2")
            Me.columnfri2on2 = MyBase.Columns("fri2on2")
            Me.columnfri2off2 = MyBase.Columns("fri2off2")
            Me.columnsat1on2 = MyBase.Columns("sat1on2")
            Me.columnsat1off2 = MyBase.Columns("sat1off2")
            Me.columnsat2on2 = MyBase.Columns("sat2on2")
            Me.columnsat2off2 = MyBase.Columns("sat2off2")
            Me.columnRelay1State = MyBase.Columns("Relay1State")
            Me.columnRelay2State = MyBase.Columns("Relay2State")
            Me.columnr1_command = MyBase.Columns("r1 command")
            Me.columnr2_command = MyBase.Columns("r2 command")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnArming = MyBase.Columns("Arming")
            Me.columnNested = MyBase.Columns("Nested")
            Me.columnCounts = MyBase.Columns("Counts")
            Me.columnInput1 = MyBase.Columns("Input1")
            Me.columnInput2 = MyBase.Columns("Input2")
            Me.columnInput3 = MyBase.Columns("Input3")
            Me.columnInput4 = MyBase.Columns("Input4")
            Me.columnInput5 = MyBase.Columns("Input5")
            Me.columnset_time_delay = MyBase.Columns("set_time_delay")
            Me.columnf1 = MyBase.Columns("f1")
            Me.columnf2 = MyBase.Columns("f2")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnlotfulloutput = MyBase.Columns("lotfulloutput")
            Me.columnBoardType = MyBase.Columns("BoardType")
            Me.columnRelayGroup = MyBase.Columns("RelayGroup")
            Me.columnAllowDue = MyBase.Columns("AllowDue")
            Me.columnNameB = MyBase.Columns("NameB")
            Me.columnEntryExitB = MyBase.Columns("EntryExitB")
            Me.columnAUX_Relay_Board = MyBase.Columns("AUX_Relay_Board")
            Me.columnSYSMAN_Relays = MyBase.Columns("SYSMAN_Relays")
            Me.columnKP_Type = MyBase.Columns("KP_Type")
            Me.columnKP_COM_Source = MyBase.Columns("KP_COM_Source")
        End Sub
        
    End Class
    
End Class
