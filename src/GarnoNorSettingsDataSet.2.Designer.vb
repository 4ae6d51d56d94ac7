Partial Public Class GarnoNorSettingsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysManDataTable
        Inherits Global.System.Data.TypedTableBase(Of SysManRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSysManRow( _
                    ByVal master_PB_Control As Boolean,  _
                    ByVal Auto_pb_Resynk_Time As Date,  _
                    ByVal Auto_PB_Resynk_Control As Boolean,  _
                    ByVal Timed_PB_Time As String,  _
                    ByVal config_Bits As Byte,  _
                    ByVal DL_Delay As String,  _
                    ByVal Poll_delay As String,  _
                    ByVal baud As String,  _
                    ByVal sm_r1_time As String,  _
                    ByVal sm_r2_time As String,  _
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
                    ByVal kp_baud_rate As String,  _
                    ByVal sysman_port As String,  _
                    ByVal sysman_com_type As String,  _
                    ByVal Site_Name As String,  _
                    ByVal mgr_suffix As String) As SysManRow
            Dim rowSysManRow As SysManRow = CType(Me.NewRow,SysManRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, master_PB_Control, Auto_pb_Resynk_Time, Auto_PB_Resynk_Control, Timed_PB_Time, config_Bits, DL_Delay, Poll_delay, baud, sm_r1_time, sm_r2_time, sun1on, sun1off, sun2on, sun2off, mon1on, mon1off, mon2on, mon2off, tue1on, tue1off, tue2on, tue2off, wed1on, wed1off, wed2on, wed2off, thu1on, thu1off, thu2on, thu2off, fri1on, fri1off, fri2on, fri2off, sat1on, sat1off, sat2on, sat2off, sun1on2, sun1off2, sun2on2, sun2off2, mon1on2, mon1off2, mon2on2, mon2off2, tue1on2, tue1off2, tue2on2, tue2off2, wed1on2, wed1off2, wed2on2, wed2off2, thu1on2, thu1off2, thu2on2, thu2off2, fri1on2, fri1off2, fri2on2, fri2off2, sat1on2, sat1off2, sat2on2, sat2off2, kp_baud_rate, sysman_port, sysman_com_type, Site_Name, mgr_suffix}
            rowSysManRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSysManRow)
            Return rowSysManRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As SysManRow
            Return CType(Me.Rows.Find(New Object() {id}),SysManRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SysManDataTable = CType(MyBase.Clone,SysManDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SysManDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnmaster_PB_Control = MyBase.Columns("master_PB_Control")
            Me.columnAuto_pb_Resynk_Time = MyBase.Columns("Auto_pb_Resynk_Time")
            Me.columnAuto_PB_Resynk_Control = MyBase.Columns("Auto_PB_Resynk_Control")
            Me.columnTimed_PB_Time = MyBase.Columns("Timed_PB_Time")
            Me.columnconfig_Bits = MyBase.Columns("config_Bits")
            Me.columnDL_Delay = MyBase.Columns("DL_Delay")
            Me.columnPoll_delay = MyBase.Columns("Poll_delay")
            Me.columnbaud = MyBase.Columns("baud")
            Me.columnsm_r1_time = MyBase.Columns("sm_r1_time")
            Me.columnsm_r2_time = MyBase.Columns("sm_r2_time")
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
            Me.columnkp_baud_rate = MyBase.Columns("kp_baud_rate")
            Me.columnsysman_port = MyBase.Columns("sysman_port")
            Me.columnsysman_com_type = MyBase.Columns("sysman_com_type")
            Me.columnSite_Name = MyBase.Columns("Site_Name")
            Me.columnmgr_suffix = MyBase.Columns("mgr_suffix")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnmaster_PB_Control = New Global.System.Data.DataColumn("master_PB_Control", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaster_PB_Control)
            Me.columnAuto_pb_Resynk_Time = New Global.System.Data.DataColumn("Auto_pb_Resynk_Time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuto_pb_Resynk_Time)
            Me.columnAuto_PB_Resynk_Control = New Global.System.Data.DataColumn("Auto_PB_Resynk_Control", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuto_PB_Resynk_Control)
            Me.columnTimed_PB_Time = New Global.System.Data.DataColumn("Timed_PB_Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimed_PB_Time)
            Me.columnconfig_Bits = New Global.System.Data.DataColumn("config_Bits", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconfig_Bits)
            Me.columnDL_Delay = New Global.System.Data.DataColumn("DL_Delay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDL_Delay)
            Me.columnPoll_delay = New Global.System.Data.DataColumn("Poll_delay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoll_delay)
            Me.columnbaud = New Global.System.Data.DataColumn("baud", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaud)
            Me.columnsm_r1_time = New Global.System.Data.DataColumn("sm_r1_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsm_r1_time)
            Me.columnsm_r2_time = New Global.System.Data.DataColumn("sm_r2_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsm_r2_time)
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
            Me.columnkp_baud_rate = New Global.System.Data.DataColumn("kp_baud_rate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkp_baud_rate)
            Me.columnsysman_port = New Global.System.Data.DataColumn("sysman_port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsysman_port)
            Me.columnsysman_com_type = New Global.System.Data.DataColumn("sysman_com_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsysman_com_type)
            Me.columnSite_Name = New Global.System.Data.DataColumn("Site_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSite_Name)
            Me.columnmgr_suffix = New Global.System.Data.DataColumn("mgr_suffix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmgr_suffix)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columnmaster_PB_Control.DefaultValue = CType(true,Object)
            Me.columnAuto_pb_Resynk_Time.DefaultValue = CType(columnAuto_pb_Resynk_Time_defaultValue,Object)
            Me.columnAuto_PB_Resynk_Control.DefaultValue = CType(true,Object)
            Me.columnTimed_PB_Time.DefaultValue = CType("5",Object)
            Me.columnTimed_PB_Time.MaxLength = 4
            Me.columnconfig_Bits.DefaultValue = CType(128,Byte)
            Me.columnDL_Delay.DefaultValue = "Fast"
            Me.columnDL_Delay.MaxLength = 25
            Me.columnPoll_delay.DefaultValue = "2 Wired (D)"
            Me.columnPoll_delay.MaxLength = 25
            Me.columnbaud.DefaultValue = "2 AirLink"
            Me.columnbaud.MaxLength = 25
            Me.columnsm_r1_time.DefaultValue = "3"
            Me.columnsm_r1_time.MaxLength = 4
            Me.columnsm_r2_time.DefaultValue = "3"
            Me.columnsm_r2_time.MaxLength = 4
            Me.columnsun1on.DefaultValue = "12:00 AM"
            Me.columnsun1on.MaxLength = 50
            Me.columnsun1off.DefaultValue = "12:00 AM"
            Me.columnsun1off.MaxLength = 50
            Me.columnsun2on.DefaultValue = "12:00 AM"
            Me.columnsun2on.MaxLength = 50
            Me.columnsun2off.DefaultValue = "12:00 AM"
            Me.columnsun2off.MaxLength = 50
            Me.columnmon1on.DefaultValue = "12:00 AM"
            Me.columnmon1on.MaxLength = 50
            Me.columnmon1off.DefaultValue = "12:00 AM"
            Me.columnmon1off.MaxLength = 50
            Me.columnmon2on.DefaultValue = "12:00 AM"
            Me.columnmon2on.MaxLength = 50
            Me.columnmon2off.DefaultValue = "12:00 AM"
            Me.columnmon2off.MaxLength = 50
            Me.columntue1on.DefaultValue = "12:00 AM"
            Me.columntue1on.MaxLength = 50
            Me.columntue1off.DefaultValue = "12:00 AM"
            Me.columntue1off.MaxLength = 50
            Me.columntue2on.DefaultValue = "12:00 AM"
            Me.columntue2on.MaxLength = 50
            Me.columntue2off.DefaultValue = "12:00 AM"
            Me.columntue2off.MaxLength = 50
            Me.columnwed1on.DefaultValue = "12:00 AM"
            Me.columnwed1on.MaxLength = 50
            Me.columnwed1off.DefaultValue = "12:00 AM"
            Me.columnwed1off.MaxLength = 50
            Me.columnwed2on.DefaultValue = "12:00 AM"
            Me.columnwed2on.MaxLength = 50
            Me.columnwed2off.DefaultValue = "12:00 AM"
            Me.columnwed2off.MaxLength = 50
            Me.columnthu1on.DefaultValue = "12:00 AM"
            Me.columnthu1on.MaxLength = 50
            Me.columnthu1off.DefaultValue = "12:00 AM"
            Me.columnthu1off.MaxLength = 50
            Me.columnthu2on.DefaultValue = "12:00 AM"
            Me.columnthu2on.MaxLength = 50
            Me.columnthu2off.DefaultValue = "12:00 AM"
            Me.columnthu2off.MaxLength = 50
            Me.columnfri1on.DefaultValue = "12:00 AM"
            Me.columnfri1on.MaxLength = 50
            Me.columnfri1off.DefaultValue = "12:00 AM"
            Me.columnfri1off.MaxLength = 50
            Me.columnfri2on.DefaultValue = "12:00 AM"
            Me.columnfri2on.MaxLength = 50
            Me.columnfri2off.DefaultValue = "12:00 AM"
            Me.columnfri2off.MaxLength = 50
            Me.columnsat1on.DefaultValue = "12:00 AM"
            Me.columnsat1on.MaxLength = 50
            Me.columnsat1off.DefaultValue = "12:00 AM"
            Me.columnsat1off.MaxLength = 50
            Me.columnsat2on.DefaultValue = "12:00 AM"
            Me.columnsat2on.MaxLength = 50
            Me.columnsat2off.DefaultValue = "12:00 AM"
            Me.columnsat2off.MaxLength = 50
            Me.columnsun1on2.DefaultValue = "12:00 AM"
            Me.columnsun1on2.MaxLength = 50
            Me.columnsun1off2.DefaultValue = "12:00 AM"
            Me.columnsun1off2.MaxLength = 50
            Me.columnsun2on2.DefaultValue = "12:00 AM"
            Me.columnsun2on2.MaxLength = 50
            Me.columnsun2off2.DefaultValue = "12:00 AM"
            Me.columnsun2off2.MaxLength = 50
            Me.columnmon1on2.DefaultValue = "12:00 AM"
            Me.columnmon1on2.MaxLength = 50
            Me.columnmon1off2.DefaultValue = "12:00 AM"
            Me.columnmon1off2.MaxLength = 50
            Me.columnmon2on2.DefaultValue = "12:00 AM"
            Me.columnmon2on2.MaxLength = 50
            Me.columnmon2off2.DefaultValue = "12:00 AM"
            Me.columnmon2off2.MaxLength = 50
            Me.columntue1on2.DefaultValue = "12:00 AM"
            Me.columntue1on2.MaxLength = 50
            Me.columntue1off2.DefaultValue = "12:00 AM"
            Me.columntue1off2.MaxLength = 50
            Me.columntue2on2.DefaultValue = "12:00 AM"
            Me.columntue2on2.MaxLength = 50
            Me.columntue2off2.DefaultValue = "12:00 AM"
            Me.columntue2off2.MaxLength = 50
            Me.columnwed1on2.DefaultValue = "12:00 AM"
            Me.columnwed1on2.MaxLength = 50
            Me.columnwed1off2.DefaultValue = "12:00 AM"
            Me.columnwed1off2.MaxLength = 50
            Me.columnwed2on2.DefaultValue = "12:00 AM"
            Me.columnwed2on2.MaxLength = 50
            Me.columnwed2off2.DefaultValue = "12:00 AM"
            Me.columnwed2off2.MaxLength = 50
            Me.columnthu1on2.DefaultValue = "12:00 AM"
            Me.columnthu1on2.MaxLength = 50
            Me.columnthu1off2.DefaultValue = "12:00 AM"
            Me.columnthu1off2.MaxLength = 50
            Me.columnthu2on2.DefaultValue = "12:00 AM"
            Me.columnthu2on2.MaxLength = 50
            Me.columnthu2off2.DefaultValue = "12:00 AM"
            Me.columnthu2off2.MaxLength = 50
            Me.columnfri1on2.DefaultValue = "12:00 AM"
            Me.columnfri1on2.MaxLength = 50
            Me.columnfri1off2.DefaultValue = "12:00 AM"
            Me.columnfri1off2.MaxLength = 50
            Me.columnfri2on2.DefaultValue = "12:00 AM"
            Me.columnfri2on2.MaxLength = 50
            Me.columnfri2off2.DefaultValue = "12:00 AM"
            Me.columnfri2off2.MaxLength = 50
            Me.columnsat1on2.DefaultValue = "12:00 AM"
            Me.columnsat1on2.MaxLength = 50
            Me.columnsat1off2.DefaultValue = "12:00 AM"
            Me.columnsat1off2.MaxLength = 50
            Me.columnsat2on2.DefaultValue = "12:00 AM"
            Me.columnsat2on2.MaxLength = 50
            Me.columnsat2off2.DefaultValue = "12:00 AM"
            Me.columnsat2off2.MaxLength = 50
            Me.columnkp_baud_rate.DefaultValue = "9600"
            Me.columnkp_baud_rate.MaxLength = 10
            Me.columnsysman_port.DefaultValue = "IP Mode"
            Me.columnsysman_port.MaxLength = 10
            Me.columnsysman_com_type.DefaultValue = "Normal"
            Me.columnsysman_com_type.MaxLength = 10
            Me.columnSite_Name.DefaultValue = """"""
            Me.columnSite_Name.MaxLength = 50
            Me.columnmgr_suffix.DefaultValue = "1"
            Me.columnmgr_suffix.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSysManRow() As SysManRow
            Return CType(Me.NewRow,SysManRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SysManRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SysManRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SysManRowChanged(Me, New SysManRowChangeEvent(CType(e.Row,SysManRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SysManRowChanging(Me, New SysManRowChangeEvent(CType(e.Row,SysManRow), e.Action))
        End Sub
        
    End Class
    
End Class
