Option Strict Off
Option Explicit On

Partial Public Class KP_BoardsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoardsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoardsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoard)
            Me.columnEntryExit = New Global.System.Data.DataColumn("EntryExit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryExit)
            Me.columnPassBack = New Global.System.Data.DataColumn("PassBack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassBack)
            Me.columnShowNames = New Global.System.Data.DataColumn("ShowNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowNames)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnsun1on = New Global.System.Data.DataColumn("sun1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun1on)
            Me.columnsun1off = New Global.System.Data.DataColumn("sun1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun1off)
            Me.columnsun2on = New Global.System.Data.DataColumn("sun2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun2on)
            Me.columnsun2off = New Global.System.Data.DataColumn("sun2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun2off)
            Me.columnmon1on = New Global.System.Data.DataColumn("mon1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon1on)
            Me.columnmon1off = New Global.System.Data.DataColumn("mon1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon1off)
            Me.columnmon2on = New Global.System.Data.DataColumn("mon2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon2on)
            Me.columnmon2off = New Global.System.Data.DataColumn("mon2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon2off)
            Me.columntue1on = New Global.System.Data.DataColumn("tue1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue1on)
            Me.columntue1off = New Global.System.Data.DataColumn("tue1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue1off)
            Me.columntue2on = New Global.System.Data.DataColumn("tue2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue2on)
            Me.columntue2off = New Global.System.Data.DataColumn("tue2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue2off)
            Me.columnwed1on = New Global.System.Data.DataColumn("wed1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed1on)
            Me.columnwed1off = New Global.System.Data.DataColumn("wed1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed1off)
            Me.columnwed2on = New Global.System.Data.DataColumn("wed2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed2on)
            Me.columnwed2off = New Global.System.Data.DataColumn("wed2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed2off)
            Me.columnthu1on = New Global.System.Data.DataColumn("thu1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu1on)
            Me.columnthu1off = New Global.System.Data.DataColumn("thu1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu1off)
            Me.columnthu2on = New Global.System.Data.DataColumn("thu2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu2on)
            Me.columnthu2off = New Global.System.Data.DataColumn("thu2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu2off)
            Me.columnfri1on = New Global.System.Data.DataColumn("fri1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri1on)
            Me.columnfri1off = New Global.System.Data.DataColumn("fri1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri1off)
            Me.columnfri2on = New Global.System.Data.DataColumn("fri2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri2on)
            Me.columnfri2off = New Global.System.Data.DataColumn("fri2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri2off)
            Me.columnsat1on = New Global.System.Data.DataColumn("sat1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat1on)
            Me.columnsat1off = New Global.System.Data.DataColumn("sat1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat1off)
            Me.columnsat2on = New Global.System.Data.DataColumn("sat2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat2on)
            Me.columnsat2off = New Global.System.Data.DataColumn("sat2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat2off)
            Me.columnsun1on2 = New Global.System.Data.DataColumn("sun1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun1on2)
            Me.columnsun1off2 = New Global.System.Data.DataColumn("sun1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun1off2)
            Me.columnsun2on2 = New Global.System.Data.DataColumn("sun2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun2on2)
            Me.columnsun2off2 = New Global.System.Data.DataColumn("sun2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun2off2)
            Me.columnmon1on2 = New Global.System.Data.DataColumn("mon1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon1on2)
            Me.columnmon1off2 = New Global.System.Data.DataColumn("mon1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon1off2)
            Me.columnmon2on2 = New Global.System.Data.DataColumn("mon2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon2on2)
            Me.columnmon2off2 = New Global.System.Data.DataColumn("mon2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon2off2)
            Me.columntue1on2 = New Global.System.Data.DataColumn("tue1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue1on2)
            Me.columntue1off2 = New Global.System.Data.DataColumn("tue1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue1off2)
            Me.columntue2on2 = New Global.System.Data.DataColumn("tue2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue2on2)
            Me.columntue2off2 = New Global.System.Data.DataColumn("tue2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue2off2)
            Me.columnwed1on2 = New Global.System.Data.DataColumn("wed1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed1on2)
            Me.columnwed1off2 = New Global.System.Data.DataColumn("wed1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed1off2)
            Me.columnwed2on2 = New Global.System.Data.DataColumn("wed2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed2on2)
            Me.columnwed2off2 = New Global.System.Data.DataColumn("wed2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed2off2)
            Me.columnthu1on2 = New Global.System.Data.DataColumn("thu1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu1on2)
            Me.columnthu1off2 = New Global.System.Data.DataColumn("thu1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu1off2)
            Me.columnthu2on2 = New Global.System.Data.DataColumn("thu2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu2on2)
            Me.columnthu2off2 = New Global.System.Data.DataColumn("thu2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu2off2)
            Me.columnfri1on2 = New Global.System.Data.DataColumn("fri1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri1on2)
            Me.columnfri1off2 = New Global.System.Data.DataColumn("fri1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri1off2)
            Me.columnfri2on2 = New Global.System.Data.DataColumn("fri2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri2on2)
            Me.columnfri2off2 = New Global.System.Data.DataColumn("fri2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri2off2)
            Me.columnsat1on2 = New Global.System.Data.DataColumn("sat1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat1on2)
            Me.columnsat1off2 = New Global.System.Data.DataColumn("sat1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat1off2)
            Me.columnsat2on2 = New Global.System.Data.DataColumn("sat2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat2on2)
            Me.columnsat2off2 = New Global.System.Data.DataColumn("sat2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat2off2)
            Me.columnRelay1State = New Global.System.Data.DataColumn("Relay1State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelay1State)
            Me.columnRelay2State = New Global.System.Data.DataColumn("Relay2State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelay2State)
            Me.columnr1_command = New Global.System.Data.DataColumn("r1 command", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr1_command)
            Me.columnr2_command = New Global.System.Data.DataColumn("r2 command", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr2_command)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnArming = New Global.System.Data.DataColumn("Arming", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArming)
            Me.columnNested = New Global.System.Data.DataColumn("Nested", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNested)
            Me.columnCounts = New Global.System.Data.DataColumn("Counts", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounts)
            Me.columnInput1 = New Global.System.Data.DataColumn("Input1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInput1)
            Me.columnInput2 = New Global.System.Data.DataColumn("Input2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInput2)
            Me.columnInput3 = New Global.System.Data.DataColumn("Input3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInput3)
            Me.columnInput4 = New Global.System.Data.DataColumn("Input4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInput4)
            Me.columnInput5 = New Global.System.Data.DataColumn("Input5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInput5)
            Me.columnset_time_delay = New Global.System.Data.DataColumn("set_time_delay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnset_time_delay)
            Me.columnf1 = New Global.System.Data.DataColumn("f1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf1)
            Me.columnf2 = New Global.System.Data.DataColumn("f2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf2)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnlotfulloutput = New Global.System.Data.DataColumn("lotfulloutput", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlotfulloutput)
            Me.columnBoardType = New Global.System.Data.DataColumn("BoardType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoardType)
            Me.columnRelayGroup = New Global.System.Data.DataColumn("RelayGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelayGroup)
            Me.columnAllowDue = New Global.System.Data.DataColumn("AllowDue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowDue)
            Me.columnNameB = New Global.System.Data.DataColumn("NameB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameB)
            Me.columnEntryExitB = New Global.System.Data.DataColumn("EntryExitB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryExitB)
            Me.columnAUX_Relay_Board = New Global.System.Data.DataColumn("AUX_Relay_Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUX_Relay_Board)
            Me.columnSYSMAN_Relays = New Global.System.Data.DataColumn("SYSMAN_Relays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYSMAN_Relays)
            Me.columnKP_Type = New Global.System.Data.DataColumn("KP_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP_Type)
            Me.columnKP_COM_Source = New Global.System.Data.DataColumn("KP_COM_Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP_COM_Source)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnBoard.DefaultValue = CType("1",String)
            Me.columnBoard.MaxLength = 5
            Me.columnEntryExit.DefaultValue = CType("Entry",String)
            Me.columnEntryExit.MaxLength = 50
            Me.columnPassBack.DefaultValue = CType("Off",String)
            Me.columnPassBack.MaxLength = 50
            Me.columnShowNames.DefaultValue = CType("RS485",String)
            Me.columnShowNames.MaxLength = 20
            Me.columnName.DefaultValue = CType("Entry Keypad",String)
            Me.columnName.MaxLength = 50
            Me.columnsun1on.DefaultValue = CType("12:00 AM",String)
            Me.columnsun1on.MaxLength = 50
            Me.columnsun1off.DefaultValue = CType("12:00 AM",String)
            Me.columnsun1off.MaxLength = 50
            Me.columnsun2on.DefaultValue = CType("12:00 AM",String)
            Me.columnsun2on.MaxLength = 50
            Me.columnsun2off.DefaultValue = CType("12:00 AM",String)
            Me.columnsun2off.MaxLength = 50
            Me.columnmon1on.DefaultValue = CType("12:00 AM",String)
            Me.columnmon1on.MaxLength = 50
            Me.columnmon1off.DefaultValue = CType("12:00 AM",String)
            Me.columnmon1off.MaxLength = 50
            Me.columnmon2on.DefaultValue = CType("12:00 AM",String)
            Me.columnmon2on.MaxLength = 50
            Me.columnmon2off.DefaultValue = CType("12:00 AM",String)
            Me.columnmon2off.MaxLength = 50
            Me.columntue1on.DefaultValue = CType("12:00 AM",String)
            Me.columntue1on.MaxLength = 50
            Me.columntue1off.DefaultValue = CType("12:00 AM",String)
            Me.columntue1off.MaxLength = 50
            Me.columntue2on.DefaultValue = CType("12:00 AM",String)
            Me.columntue2on.MaxLength = 50
            Me.columntue2off.DefaultValue = CType("12:00 AM",String)
            Me.columntue2off.MaxLength = 50
            Me.columnwed1on.DefaultValue = CType("12:00 AM",String)
            Me.columnwed1on.MaxLength = 50
            Me.columnwed1off.DefaultValue = CType("12:00 AM",String)
            Me.columnwed1off.MaxLength = 50
            Me.columnwed2on.DefaultValue = CType("12:00 AM",String)
            Me.columnwed2on.MaxLength = 50
            Me.columnwed2off.DefaultValue = CType("12:00 AM",String)
            Me.columnwed2off.MaxLength = 50
            Me.columnthu1on.DefaultValue = CType("12:00 AM",String)
            Me.columnthu1on.MaxLength = 50
            Me.columnthu1off.DefaultValue = CType("12:00 AM",String)
            Me.columnthu1off.MaxLength = 50
            Me.columnthu2on.DefaultValue = CType("12:00 AM",String)
            Me.columnthu2on.MaxLength = 50
            Me.columnthu2off.DefaultValue = CType("12:00 AM",String)
            Me.columnthu2off.MaxLength = 50
            Me.columnfri1on.DefaultValue = CType("12:00 AM",String)
            Me.columnfri1on.MaxLength = 50
            Me.columnfri1off.DefaultValue = CType("12:00 AM",String)
            Me.columnfri1off.MaxLength = 50
            Me.columnfri2on.DefaultValue = CType("12:00 AM",String)
            Me.columnfri2on.MaxLength = 50
            Me.columnfri2off.DefaultValue = CType("12:00 AM",String)
            Me.columnfri2off.MaxLength = 50
            Me.columnsat1on.DefaultValue = CType("12:00 AM",String)
            Me.columnsat1on.MaxLength = 50
            Me.columnsat1off.DefaultValue = CType("12:00 AM",String)
            Me.columnsat1off.MaxLength = 50
            Me.columnsat2on.DefaultValue = CType("12:00 AM",String)
            Me.columnsat2on.MaxLength = 50
            Me.columnsat2off.DefaultValue = CType("12:00 AM",String)
            Me.columnsat2off.MaxLength = 50
            Me.columnsun1on2.DefaultValue = CType("12:00 AM",String)
            Me.columnsun1on2.MaxLength = 50
            Me.columnsun1off2.DefaultValue = CType("12:00 AM",String)
            Me.columnsun1off2.MaxLength = 50
            Me.columnsun2on2.DefaultValue = CType("12:00 AM",String)
            Me.columnsun2on2.MaxLength = 50
            Me.columnsun2off2.DefaultValue = CType("12:00 AM",String)
            Me.columnsun2off2.MaxLength = 50
            Me.columnmon1on2.DefaultValue = CType("12:00 AM",String)
            Me.columnmon1on2.MaxLength = 50
            Me.columnmon1off2.DefaultValue = CType("12:00 AM",String)
            Me.columnmon1off2.MaxLength = 50
            Me.columnmon2on2.DefaultValue = CType("12:00 AM",String)
            Me.columnmon2on2.MaxLength = 50
            Me.columnmon2off2.DefaultValue = CType("12:00 AM",String)
            Me.columnmon2off2.MaxLength = 50
            Me.columntue1on2.DefaultValue = CType("12:00 AM",String)
            Me.columntue1on2.MaxLength = 50
            Me.columntue1off2.DefaultValue = CType("12:00 AM",String)
            Me.columntue1off2.MaxLength = 50
            Me.columntue2on2.DefaultValue = CType("12:00 AM",String)
            Me.columntue2on2.MaxLength = 50
            Me.columntue2off2.DefaultValue = CType("12:00 AM",String)
            Me.columntue2off2.MaxLength = 50
            Me.columnwed1on2.DefaultValue = CType("12:00 AM",String)
            Me.columnwed1on2.MaxLength = 50
            Me.columnwed1off2.DefaultValue = CType("12:00 AM",String)
            Me.columnwed1off2.MaxLength = 50
            Me.columnwed2on2.DefaultValue = CType("12:00 AM",String)
            Me.columnwed2on2.MaxLength = 50
            Me.columnwed2off2.DefaultValue = CType("12:00 AM",String)
            Me.columnwed2off2.MaxLength = 50
            Me.columnthu1on2.DefaultValue = CType("12:00 AM",String)
            Me.columnthu1on2.MaxLength = 50
            Me.columnthu1off2.DefaultValue = CType("12:00 AM",String)
            Me.columnthu1off2.MaxLength = 50
            Me.columnthu2on2.DefaultValue = CType("12:00 AM",String)
            Me.columnthu2on2.MaxLength = 50
            Me.columnthu2off2.DefaultValue = CType("12:00 AM",String)
            Me.columnthu2off2.MaxLength = 50
            Me.columnfri1on2.DefaultValue = CType("12:00 AM",String)
            Me.columnfri1on2.MaxLength = 50
            Me.columnfri1off2.DefaultValue = CType("12:00 AM",String)
            Me.columnfri1off2.MaxLength = 50
            Me.columnfri2on2.DefaultValue = CType("12:00 AM",String)
            Me.columnfri2on2.MaxLength = 50
            Me.columnfri2off2.DefaultValue = CType("12:00 AM",String)
            Me.columnfri2off2.MaxLength = 50
            Me.columnsat1on2.DefaultValue = CType("12:00 AM",String)
            Me.columnsat1on2.MaxLength = 50
            Me.columnsat1off2.DefaultValue = CType("12:00 AM",String)
            Me.columnsat1off2.MaxLength = 50
            Me.columnsat2on2.DefaultValue = CType("12:00 AM",String)
            Me.columnsat2on2.MaxLength = 50
            Me.columnsat2off2.DefaultValue = CType("12:00 AM",String)
            Me.columnsat2off2.MaxLength = 50
            Me.columnRelay1State.DefaultValue = CType(" ?",String)
            Me.columnRelay1State.MaxLength = 25
            Me.columnRelay2State.DefaultValue = CType(" ?",String)
            Me.columnRelay2State.MaxLength = 25
            Me.columnr1_command.DefaultValue = CType("     SELECT COMMAND",String)
            Me.columnr1_command.MaxLength = 25
            Me.columnr2_command.DefaultValue = CType("     SELECT COMMAND",String)
            Me.columnr2_command.MaxLength = 25
            Me.columnStatus.DefaultValue = CType("   ?  ",String)
            Me.columnStatus.MaxLength = 255
            Me.columnArming.DefaultValue = CType("Alarm1, Alarm2",String)
            Me.columnArming.MaxLength = 15
            Me.columnNested.DefaultValue = CType(false,Boolean)
            Me.columnCounts.DefaultValue = CType(false,Boolean)
            Me.columnInput1.DefaultValue = CType(0,Integer)
            Me.columnInput2.DefaultValue = CType(0,Integer)
            Me.columnInput3.DefaultValue = CType(0,Integer)
            Me.columnInput4.DefaultValue = CType(0,Integer)
            Me.columnInput5.DefaultValue = CType(0,Integer)
            Me.columnset_time_delay.DefaultValue = CType("10",String)
            Me.columnset_time_delay.MaxLength = 3
            Me.columnf1.DefaultValue = CType(0,Integer)
            Me.columnf2.DefaultValue = CType(0,Integer)
            Me.columnActive.DefaultValue = CType(true,Boolean)
            Me.columnlotfulloutput.DefaultValue = CType(false,Boolean)
            Me.columnBoardType.DefaultValue = CType("Access",String)
            Me.columnBoardType.MaxLength = 20
            Me.columnRelayGroup.DefaultValue = CType("0",String)
            Me.columnRelayGroup.MaxLength = 20
            Me.columnAllowDue.DefaultValue = CType(false,Boolean)
            Me.columnNameB.DefaultValue = CType("Not Defined",String)
            Me.columnNameB.MaxLength = 20
            Me.columnEntryExitB.DefaultValue = CType("Exit (0)",String)
            Me.columnEntryExitB.MaxLength = 10
            Me.columnAUX_Relay_Board.DefaultValue = CType("None",String)
            Me.columnAUX_Relay_Board.MaxLength = 20
            Me.columnSYSMAN_Relays.DefaultValue = CType("None",String)
            Me.columnSYSMAN_Relays.MaxLength = 20
            Me.columnKP_Type.DefaultValue = CType("Wired",String)
            Me.columnKP_Type.MaxLength = 20
            Me.columnKP_COM_Source.DefaultValue = CType("SM",String)
            Me.columnKP_COM_Source.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBoardsRow() As BoardsRow
            Return CType(Me.NewRow,BoardsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoardsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoardsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoardsRowChangedEvent) Is Nothing) Then
                RaiseEvent BoardsRowChanged(Me, New BoardsRowChangeEvent(CType(e.Row,BoardsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoardsRowChangingEvent) Is Nothing) Then
                RaiseEvent BoardsRowChanging(Me, New BoardsRowChangeEvent(CType(e.Row,BoardsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoardsRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoardsRowDeleted(Me, New BoardsRowChangeEvent(CType(e.Row,BoardsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoardsRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoardsRowDeleting(Me, New BoardsRowChangeEvent(CType(e.Row,BoardsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBoardsRow(ByVal row As BoardsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
