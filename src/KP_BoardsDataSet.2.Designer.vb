Option Strict Off
Option Explicit On

Partial Public Class KP_BoardsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KPZonesDataTable
        Inherits Global.System.Data.TypedTableBase(Of KPZonesRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnZoneNum As Global.System.Data.DataColumn
        
        Private columnZoneName As Global.System.Data.DataColumn
        
        Private columnKP0 As Global.System.Data.DataColumn
        
        Private columnKP1 As Global.System.Data.DataColumn
        
        Private columnKP2 As Global.System.Data.DataColumn
        
        Private columnKP3 As Global.System.Data.DataColumn
        
        Private columnKP4 As Global.System.Data.DataColumn
        
        Private columnKP5 As Global.System.Data.DataColumn
        
        Private columnKP6 As Global.System.Data.DataColumn
        
        Private columnKP7 As Global.System.Data.DataColumn
        
        Private columnKP8 As Global.System.Data.DataColumn
        
        Private columnKP9 As Global.System.Data.DataColumn
        
        Private columnKP10 As Global.System.Data.DataColumn
        
        Private columnKP11 As Global.System.Data.DataColumn
        
        Private columnKP12 As Global.System.Data.DataColumn
        
        Private columnKP13 As Global.System.Data.DataColumn
        
        Private columnKP14 As Global.System.Data.DataColumn
        
        Private columnKP15 As Global.System.Data.DataColumn
        
        Private columnKP16 As Global.System.Data.DataColumn
        
        Private columnKP17 As Global.System.Data.DataColumn
        
        Private columnKP18 As Global.System.Data.DataColumn
        
        Private columnKP19 As Global.System.Data.DataColumn
        
        Private columnKP20 As Global.System.Data.DataColumn
        
        Private columnKP21 As Global.System.Data.DataColumn
        
        Private columnKP22 As Global.System.Data.DataColumn
        
        Private columnKP23 As Global.System.Data.DataColumn
        
        Private columnKP24 As Global.System.Data.DataColumn
        
        Private columnKP25 As Global.System.Data.DataColumn
        
        Private columnKP26 As Global.System.Data.DataColumn
        
        Private columnKP27 As Global.System.Data.DataColumn
        
        Private columnKP28 As Global.System.Data.DataColumn
        
        Private columnKP29 As Global.System.Data.DataColumn
        
        Private columnKP30 As Global.System.Data.DataColumn
        
        Private columnKP31 As Global.System.Data.DataColumn
        
        Private columnKP32 As Global.System.Data.DataColumn
        
        Private columnrelay As Global.System.Data.DataColumn
        
        Private columntimer_enable As Global.System.Data.DataColumn
        
        Private columnfl1 As Global.System.Data.DataColumn
        
        Private columnfl2 As Global.System.Data.DataColumn
        
        Private columnfl3 As Global.System.Data.DataColumn
        
        Private columnfl4 As Global.System.Data.DataColumn
        
        Private columnfl5 As Global.System.Data.DataColumn
        
        Private columnfl6 As Global.System.Data.DataColumn
        
        Private columnfl7 As Global.System.Data.DataColumn
        
        Private columnfl8 As Global.System.Data.DataColumn
        
        Private columnf1name As Global.System.Data.DataColumn
        
        Private columnf2name As Global.System.Data.DataColumn
        
        Private columnf3name As Global.System.Data.DataColumn
        
        Private columnf4name As Global.System.Data.DataColumn
        
        Private columnf5name As Global.System.Data.DataColumn
        
        Private columnf6name As Global.System.Data.DataColumn
        
        Private columnf7name As Global.System.Data.DataColumn
        
        Private columnf8name As Global.System.Data.DataColumn
        
        Private columnf1time As Global.System.Data.DataColumn
        
        Private columnf2time As Global.System.Data.DataColumn
        
        Private columnf3time As Global.System.Data.DataColumn
        
        Private columnf4time As Global.System.Data.DataColumn
        
        Private columnf5time As Global.System.Data.DataColumn
        
        Private columnf6time As Global.System.Data.DataColumn
        
        Private columnf7time As Global.System.Data.DataColumn
        
        Private columnf8time As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event KPZonesRowDeleting As KPZonesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event KPZonesRowDeleted As KPZonesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddKPZonesRow(ByVal row As KPZonesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddKPZonesRow( _
                    ByVal ZoneNum As String,  _
                    ByVal ZoneName As String,  _
                    ByVal KP0 As Boolean,  _
                    ByVal KP1 As Boolean,  _
                    ByVal KP2 As Boolean,  _
                    ByVal KP3 As Boolean,  _
                    ByVal KP4 As Boolean,  _
                    ByVal KP5 As Boolean,  _
                    ByVal KP6 As Boolean,  _
                    ByVal KP7 As Boolean,  _
                    ByVal KP8 As Boolean,  _
                    ByVal KP9 As Boolean,  _
                    ByVal KP10 As Boolean,  _
                    ByVal KP11 As Boolean,  _
                    ByVal KP12 As Boolean,  _
                    ByVal KP13 As Boolean,  _
                    ByVal KP14 As Boolean,  _
                    ByVal KP15 As Boolean,  _
                    ByVal KP16 As Boolean,  _
                    ByVal KP17 As Boolean,  _
                    ByVal KP18 As Boolean,  _
                    ByVal KP19 As Boolean,  _
                    ByVal KP20 As Boolean,  _
                    ByVal KP21 As Boolean,  _
                    ByVal KP22 As Boolean,  _
                    ByVal KP23 As Boolean,  _
                    ByVal KP24 As Boolean,  _
                    ByVal KP25 As Boolean,  _
                    ByVal KP26 As Boolean,  _
                    ByVal KP27 As Boolean,  _
                    ByVal KP28 As Boolean,  _
                    ByVal KP29 As Boolean,  _
                    ByVal KP30 As Boolean,  _
                    ByVal KP31 As Boolean,  _
                    ByVal KP32 As Boolean,  _
                    ByVal relay As String,  _
                    ByVal timer_enable As Boolean,  _
                    ByVal fl1 As Boolean,  _
                    ByVal fl2 As Boolean,  _
                    ByVal fl3 As Boolean,  _
                    ByVal fl4 As Boolean,  _
                    ByVal fl5 As Boolean,  _
                    ByVal fl6 As Boolean,  _
                    ByVal fl7 As Boolean,  _
                    ByVal fl8 As Boolean,  _
                    ByVal f1name As String,  _
                    ByVal f2name As String,  _
                    ByVal f3name As String,  _
                    ByVal f4name As String,  _
                    ByVal f5name As String,  _
                    ByVal f6name As String,  _
                    ByVal f7name As String,  _
                    ByVal f8name As String,  _
                    ByVal f1time As UShort,  _
                    ByVal f2time As UShort,  _
                    ByVal f3time As UShort,  _
                    ByVal f4time As UShort,  _
                    ByVal f5time As UShort,  _
                    ByVal f6time As UShort,  _
                    ByVal f7time As UShort,  _
                    ByVal f8time As UShort) As KPZonesRow
            Dim rowKPZonesRow As KPZonesRow = CType(Me.NewRow,KPZonesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ZoneNum, ZoneName, KP0, KP1, KP2, KP3, KP4, KP5, KP6, KP7, KP8, KP9, KP10, KP11, KP12, KP13, KP14, KP15, KP16, KP17, KP18, KP19, KP20, KP21, KP22, KP23, KP24, KP25, KP26, KP27, KP28, KP29, KP30, KP31, KP32, relay, timer_enable, fl1, fl2, fl3, fl4, fl5, fl6, fl7, fl8, f1name, f2name, f3name, f4name, f5name, f6name, f7name, f8name, f1time, f2time, f3time, f4time, f5time, f6time, f7time, f8time}
            rowKPZonesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKPZonesRow)
            Return rowKPZonesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As KPZonesRow
            Return CType(Me.Rows.Find(New Object() {ID}),KPZonesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KPZonesDataTable = CType(MyBase.Clone,KPZonesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KPZonesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnZoneNum = MyBase.Columns("ZoneNum")
            Me.columnZoneName = MyBase.Columns("ZoneName")
            Me.columnKP0 = MyBase.Columns("KP0")
            Me.columnKP1 = MyBase.Columns("KP1")
            Me.columnKP2 = MyBase.Columns("KP2")
            Me.columnKP3 = MyBase.Columns("KP3")
            Me.columnKP4 = MyBase.Columns("KP4")
            Me.columnKP5 = MyBase.Columns("KP5")
            Me.columnKP6 = MyBase.Columns("KP6")
            Me.columnKP7 = MyBase.Columns("KP7")
            Me.columnKP8 = MyBase.Columns("KP8")
            Me.columnKP9 = MyBase.Columns("KP9")
            Me.columnKP10 = MyBase.Columns("KP10")
            Me.columnKP11 = MyBase.Columns("KP11")
            Me.columnKP12 = MyBase.Columns("KP12")
            Me.columnKP13 = MyBase.Columns("KP13")
            Me.columnKP14 = MyBase.Columns("KP14")
            Me.columnKP15 = MyBase.Columns("KP15")
            Me.columnKP16 = MyBase.Columns("KP16")
            Me.columnKP17 = MyBase.Columns("KP17")
            Me.columnKP18 = MyBase.Columns("KP18")
            Me.columnKP19 = MyBase.Columns("KP19")
            Me.columnKP20 = MyBase.Columns("KP20")
            Me.columnKP21 = MyBase.Columns("KP21")
            Me.columnKP22 = MyBase.Columns("KP22")
            Me.columnKP23 = MyBase.Columns("KP23")
            Me.columnKP24 = MyBase.Columns("KP24")
            Me.columnKP25 = MyBase.Columns("KP25")
            Me.columnKP26 = MyBase.Columns("KP26")
            Me.columnKP27 = MyBase.Columns("KP27")
            Me.columnKP28 = MyBase.Columns("KP28")
            Me.columnKP29 = MyBase.Columns("KP29")
            Me.columnKP30 = MyBase.Columns("KP30")
            Me.columnKP31 = MyBase.Columns("KP31")
            Me.columnKP32 = MyBase.Columns("KP32")
            Me.columnrelay = MyBase.Columns("relay")
            Me.columntimer_enable = MyBase.Columns("timer_enable")
            Me.columnfl1 = MyBase.Columns("fl1")
            Me.columnfl2 = MyBase.Columns("fl2")
            Me.columnfl3 = MyBase.Columns("fl3")
            Me.columnfl4 = MyBase.Columns("fl4")
            Me.columnfl5 = MyBase.Columns("fl5")
            Me.columnfl6 = MyBase.Columns("fl6")
            Me.columnfl7 = MyBase.Columns("fl7")
            Me.columnfl8 = MyBase.Columns("fl8")
            Me.columnf1name = MyBase.Columns("f1name")
            Me.columnf2name = MyBase.Columns("f2name")
            Me.columnf3name = MyBase.Columns("f3name")
            Me.columnf4name = MyBase.Columns("f4name")
            Me.columnf5name = MyBase.Columns("f5name")
            Me.columnf6name = MyBase.Columns("f6name")
            Me.columnf7name = MyBase.Columns("f7name")
            Me.columnf8name = MyBase.Columns("f8name")
            Me.columnf1time = MyBase.Columns("f1time")
            Me.columnf2time = MyBase.Columns("f2time")
            Me.columnf3time = MyBase.Columns("f3time")
            Me.columnf4time = MyBase.Columns("f4time")
            Me.columnf5time = MyBase.Columns("f5time")
            Me.columnf6time = MyBase.Columns("f6time")
            Me.columnf7time = MyBase.Columns("f7time")
            Me.columnf8time = MyBase.Columns("f8time")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnZoneNum = New Global.System.Data.DataColumn("ZoneNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZoneNum)
            Me.columnZoneName = New Global.System.Data.DataColumn("ZoneName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZoneName)
            Me.columnKP0 = New Global.System.Data.DataColumn("KP0", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP0)
            Me.columnKP1 = New Global.System.Data.DataColumn("KP1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP1)
            Me.columnKP2 = New Global.System.Data.DataColumn("KP2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP2)
            Me.columnKP3 = New Global.System.Data.DataColumn("KP3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP3)
            Me.columnKP4 = New Global.System.Data.DataColumn("KP4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP4)
            Me.columnKP5 = New Global.System.Data.DataColumn("KP5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP5)
            Me.columnKP6 = New Global.System.Data.DataColumn("KP6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP6)
            Me.columnKP7 = New Global.System.Data.DataColumn("KP7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP7)
            Me.columnKP8 = New Global.System.Data.DataColumn("KP8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP8)
            Me.columnKP9 = New Global.System.Data.DataColumn("KP9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP9)
            Me.columnKP10 = New Global.System.Data.DataColumn("KP10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP10)
            Me.columnKP11 = New Global.System.Data.DataColumn("KP11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP11)
            Me.columnKP12 = New Global.System.Data.DataColumn("KP12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP12)
            Me.columnKP13 = New Global.System.Data.DataColumn("KP13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP13)
            Me.columnKP14 = New Global.System.Data.DataColumn("KP14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP14)
            Me.columnKP15 = New Global.System.Data.DataColumn("KP15", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP15)
            Me.columnKP16 = New Global.System.Data.DataColumn("KP16", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP16)
            Me.columnKP17 = New Global.System.Data.DataColumn("KP17", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP17)
            Me.columnKP18 = New Global.System.Data.DataColumn("KP18", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP18)
            Me.columnKP19 = New Global.System.Data.DataColumn("KP19", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP19)
            Me.columnKP20 = New Global.System.Data.DataColumn("KP20", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP20)
            Me.columnKP21 = New Global.System.Data.DataColumn("KP21", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP21)
            Me.columnKP22 = New Global.System.Data.DataColumn("KP22", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP22)
            Me.columnKP23 = New Global.System.Data.DataColumn("KP23", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP23)
            Me.columnKP24 = New Global.System.Data.DataColumn("KP24", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP24)
            Me.columnKP25 = New Global.System.Data.DataColumn("KP25", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP25)
            Me.columnKP26 = New Global.System.Data.DataColumn("KP26", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP26)
            Me.columnKP27 = New Global.System.Data.DataColumn("KP27", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP27)
            Me.columnKP28 = New Global.System.Data.DataColumn("KP28", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP28)
            Me.columnKP29 = New Global.System.Data.DataColumn("KP29", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP29)
            Me.columnKP30 = New Global.System.Data.DataColumn("KP30", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP30)
            Me.columnKP31 = New Global.System.Data.DataColumn("KP31", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP31)
            Me.columnKP32 = New Global.System.Data.DataColumn("KP32", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKP32)
            Me.columnrelay = New Global.System.Data.DataColumn("relay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelay)
            Me.columntimer_enable = New Global.System.Data.DataColumn("timer_enable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimer_enable)
            Me.columnfl1 = New Global.System.Data.DataColumn("fl1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl1)
            Me.columnfl2 = New Global.System.Data.DataColumn("fl2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl2)
            Me.columnfl3 = New Global.System.Data.DataColumn("fl3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl3)
            Me.columnfl4 = New Global.System.Data.DataColumn("fl4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl4)
            Me.columnfl5 = New Global.System.Data.DataColumn("fl5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl5)
            Me.columnfl6 = New Global.System.Data.DataColumn("fl6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl6)
            Me.columnfl7 = New Global.System.Data.DataColumn("fl7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl7)
            Me.columnfl8 = New Global.System.Data.DataColumn("fl8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfl8)
            Me.columnf1name = New Global.System.Data.DataColumn("f1name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf1name)
            Me.columnf2name = New Global.System.Data.DataColumn("f2name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf2name)
            Me.columnf3name = New Global.System.Data.DataColumn("f3name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf3name)
            Me.columnf4name = New Global.System.Data.DataColumn("f4name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf4name)
            Me.columnf5name = New Global.System.Data.DataColumn("f5name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf5name)
            Me.columnf6name = New Global.System.Data.DataColumn("f6name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf6name)
            Me.columnf7name = New Global.System.Data.DataColumn("f7name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf7name)
            Me.columnf8name = New Global.System.Data.DataColumn("f8name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf8name)
            Me.columnf1time = New Global.System.Data.DataColumn("f1time", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf1time)
            Me.columnf2time = New Global.System.Data.DataColumn("f2time", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf2time)
            Me.columnf3time = New Global.System.Data.DataColumn("f3time", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf3time)
            Me.columnf4time = New Global.System.Data.DataColumn("f4time", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf4time)
            Me.columnf5time = New Global.System.Data.DataColumn("f5time", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf5time)
            Me.columnf6time = New Global.System.Data.DataColumn("f6time", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf6time)
            Me.columnf7time = New Global.System.Data.DataColumn("f7time", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf7time)
            Me.columnf8time = New Global.System.Data.DataColumn("f8time", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf8time)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnZoneNum.DefaultValue = CType("0",String)
            Me.columnZoneNum.MaxLength = 2
            Me.columnZoneName.DefaultValue = CType("ZoneName",String)
            Me.columnZoneName.MaxLength = 20
            Me.columnKP0.DefaultValue = CType(true,Boolean)
            Me.columnKP1.DefaultValue = CType(false,Boolean)
            Me.columnKP2.DefaultValue = CType(false,Boolean)
            Me.columnKP3.DefaultValue = CType(false,Boolean)
            Me.columnKP4.DefaultValue = CType(false,Boolean)
            Me.columnKP5.DefaultValue = CType(false,Boolean)
            Me.columnKP6.DefaultValue = CType(false,Boolean)
            Me.columnKP7.DefaultValue = CType(false,Boolean)
            Me.columnKP8.DefaultValue = CType(false,Boolean)
            Me.columnKP9.DefaultValue = CType(false,Boolean)
            Me.columnKP10.DefaultValue = CType(false,Boolean)
            Me.columnKP11.DefaultValue = CType(false,Boolean)
            Me.columnKP12.DefaultValue = CType(false,Boolean)
            Me.columnKP13.DefaultValue = CType(false,Boolean)
            Me.columnKP14.DefaultValue = CType(false,Boolean)
            Me.columnKP15.DefaultValue = CType(false,Boolean)
            Me.columnKP16.DefaultValue = CType(false,Boolean)
            Me.columnKP17.DefaultValue = CType(false,Boolean)
            Me.columnKP18.DefaultValue = CType(false,Boolean)
            Me.columnKP19.DefaultValue = CType(false,Boolean)
            Me.columnKP20.DefaultValue = CType(false,Boolean)
            Me.columnKP21.DefaultValue = CType(false,Boolean)
            Me.columnKP22.DefaultValue = CType(false,Boolean)
            Me.columnKP23.DefaultValue = CType(false,Boolean)
            Me.columnKP24.DefaultValue = CType(false,Boolean)
            Me.columnKP25.DefaultValue = CType(false,Boolean)
            Me.columnKP26.DefaultValue = CType(false,Boolean)
            Me.columnKP27.DefaultValue = CType(false,Boolean)
            Me.columnKP28.DefaultValue = CType(false,Boolean)
            Me.columnKP29.DefaultValue = CType(false,Boolean)
            Me.columnKP30.DefaultValue = CType(false,Boolean)
            Me.columnKP31.DefaultValue = CType(false,Boolean)
            Me.columnKP32.DefaultValue = CType(false,Boolean)
            Me.columnrelay.DefaultValue = CType("Primary",String)
            Me.columnrelay.MaxLength = 10
            Me.columntimer_enable.DefaultValue = CType(true,Boolean)
            Me.columnfl1.DefaultValue = CType(true,Boolean)
            Me.columnfl2.DefaultValue = CType(false,Boolean)
            Me.columnfl3.DefaultValue = CType(false,Boolean)
            Me.columnfl4.DefaultValue = CType(false,Boolean)
            Me.columnfl5.DefaultValue = CType(false,Boolean)
            Me.columnfl6.DefaultValue = CType(false,Boolean)
            Me.columnfl7.DefaultValue = CType(false,Boolean)
            Me.columnfl8.DefaultValue = CType(false,Boolean)
            Me.columnf1name.DefaultValue = CType("FL 1",String)
            Me.columnf1name.MaxLength = 20
            Me.columnf2name.DefaultValue = CType("FL 2",String)
            Me.columnf2name.MaxLength = 20
            Me.columnf3name.DefaultValue = CType("FL 3",String)
            Me.columnf3name.MaxLength = 20
            Me.columnf4name.DefaultValue = CType("FL 4",String)
            Me.columnf4name.MaxLength = 20
            Me.columnf5name.DefaultValue = CType("FL 5",String)
            Me.columnf5name.MaxLength = 20
            Me.columnf6name.DefaultValue = CType("FL 6",String)
            Me.columnf6name.MaxLength = 20
            Me.columnf7name.DefaultValue = CType("FL 7",String)
            Me.columnf7name.MaxLength = 20
            Me.columnf8name.DefaultValue = CType("FL 8",String)
            Me.columnf8name.MaxLength = 20
            Me.columnf1time.DefaultValue = CType(3,UShort)
            Me.columnf2time.DefaultValue = CType(3,UShort)
            Me.columnf3time.DefaultValue = CType(3,UShort)
            Me.columnf4time.DefaultValue = CType(3,UShort)
            Me.columnf5time.DefaultValue = CType(3,UShort)
            Me.columnf6time.DefaultValue = CType(3,UShort)
            Me.columnf7time.DefaultValue = CType(3,UShort)
            Me.columnf8time.DefaultValue = CType(3,UShort)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewKPZonesRow() As KPZonesRow
            Return CType(Me.NewRow,KPZonesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KPZonesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KPZonesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KPZonesRowChangedEvent) Is Nothing) Then
                RaiseEvent KPZonesRowChanged(Me, New KPZonesRowChangeEvent(CType(e.Row,KPZonesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KPZonesRowChangingEvent) Is Nothing) Then
                RaiseEvent KPZonesRowChanging(Me, New KPZonesRowChangeEvent(CType(e.Row,KPZonesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KPZonesRowDeletedEvent) Is Nothing) Then
                RaiseEvent KPZonesRowDeleted(Me, New KPZonesRowChangeEvent(CType(e.Row,KPZonesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KPZonesRowDeletingEvent) Is Nothing) Then
                RaiseEvent KPZonesRowDeleting(Me, New KPZonesRowChangeEvent(CType(e.Row,KPZonesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveKPZonesRow(ByVal row As KPZonesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
