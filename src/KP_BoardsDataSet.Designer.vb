Partial Public Class KP_BoardsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class countsDataTable
        Inherits Global.System.Data.TypedTableBase(Of countsRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnaccess As Global.System.Data.DataColumn
        
        Private columninput1 As Global.System.Data.DataColumn
        
        Private columninput2 As Global.System.Data.DataColumn
        
        Private columninput3 As Global.System.Data.DataColumn
        
        Private columninput4 As Global.System.Data.DataColumn
        
        Private columninput5 As Global.System.Data.DataColumn
        
        Private columninput6 As Global.System.Data.DataColumn
        
        Private columntotal1 As Global.System.Data.DataColumn
        
        Private columntotal2 As Global.System.Data.DataColumn
        
        Private columntotal3 As Global.System.Data.DataColumn
        
        Private columntotal4 As Global.System.Data.DataColumn
        
        Private columntotal5 As Global.System.Data.DataColumn
        
        Private columnaccessName As Global.System.Data.DataColumn
        
        Private columnaccessAdd As Global.System.Data.DataColumn
        
        Private columninput1name As Global.System.Data.DataColumn
        
        Private columnin1Add As Global.System.Data.DataColumn
        
        Private columninput2Name As Global.System.Data.DataColumn
        
        Private columnin2Add As Global.System.Data.DataColumn
        
        Private columnlotmax As Global.System.Data.DataColumn
        
        Private columnfullon As Global.System.Data.DataColumn
        
        Private columnFullOff As Global.System.Data.DataColumn
        
        Private columnname10 As Global.System.Data.DataColumn
        
        Private columnea As Global.System.Data.DataColumn
        
        Private columnei1 As Global.System.Data.DataColumn
        
        Private columnei2 As Global.System.Data.DataColumn
        
        Private columnei3 As Global.System.Data.DataColumn
        
        Private columnei4 As Global.System.Data.DataColumn
        
        Private columnei5 As Global.System.Data.DataColumn
        
        Private columnei6 As Global.System.Data.DataColumn
        
        Private columnet1 As Global.System.Data.DataColumn
        
        Private columncount_history As Global.System.Data.DataColumn
        
        Private columnauto_reset As Global.System.Data.DataColumn
        
        Private columnlast_reset As Global.System.Data.DataColumn
        
        Private columnreset_time As Global.System.Data.DataColumn
        
        Private columnxa As Global.System.Data.DataColumn
        
        Private columnxi1 As Global.System.Data.DataColumn
        
        Private columnxi2 As Global.System.Data.DataColumn
        
        Private columnxi3 As Global.System.Data.DataColumn
        
        Private columnxi4 As Global.System.Data.DataColumn
        
        Private columnxi5 As Global.System.Data.DataColumn
        
        Private columnxi6 As Global.System.Data.DataColumn
        
        Private columnxt1 As Global.System.Data.DataColumn
        
        Private columnxt2 As Global.System.Data.DataColumn
        
        Private columnxt3 As Global.System.Data.DataColumn
        
        Private columnfull_sign_stat As Global.System.Data.DataColumn
        
        Private columnfull_manual_stat As Global.System.Data.DataColumn
        
        Private Shared columnreset_time_defaultValue As Date
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xi2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnxi2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xi3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnxi3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xi4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnxi4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xi5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnxi5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xi6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnxi6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnxt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnxt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnxt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property full_sign_statColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfull_sign_stat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property full_manual_statColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfull_manual_stat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As countsRow
            Get
                Return CType(Me.Rows(index),countsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event countsRowChanging As countsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event countsRowChanged As countsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event countsRowDeleting As countsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event countsRowDeleted As countsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddcountsRow(ByVal row As countsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddcountsRow( _
                    ByVal access As Integer,  _
                    ByVal input1 As Integer,  _
                    ByVal input2 As Integer,  _
                    ByVal input3 As Integer,  _
                    ByVal input4 As Integer,  _
                    ByVal input5 As Integer,  _
                    ByVal input6 As Integer,  _
                    ByVal total1 As Integer,  _
                    ByVal total2 As Integer,  _
                    ByVal total3 As Integer,  _
                    ByVal total4 As Integer,  _
                    ByVal total5 As Integer,  _
                    ByVal accessName As String,  _
                    ByVal accessAdd As Boolean,  _
                    ByVal input1name As String,  _
                    ByVal in1Add As Boolean,  _
                    ByVal input2Name As String,  _
                    ByVal in2Add As Boolean,  _
                    ByVal lotmax As Integer,  _
                    ByVal fullon As Integer,  _
                    ByVal FullOff As Integer,  _
                    ByVal name10 As String,  _
                    ByVal ea As Integer,  _
                    ByVal ei1 As Integer,  _
                    ByVal ei2 As Integer,  _
                    ByVal ei3 As Integer,  _
                    ByVal ei4 As Integer,  _
                    ByVal ei5 As Integer,  _
                    ByVal ei6 As Integer,  _
                    ByVal et1 As Integer,  _
                    ByVal count_history As Boolean,  _
                    ByVal auto_reset As Boolean,  _
                    ByVal last_reset As Date,  _
                    ByVal reset_time As Date,  _
                    ByVal xa As Integer,  _
                    ByVal xi1 As Integer,  _
                    ByVal xi2 As Integer,  _
                    ByVal xi3 As Integer,  _
                    ByVal xi4 As Integer,  _
                    ByVal xi5 As Integer,  _
                    ByVal xi6 As Integer,  _
                    ByVal xt1 As Integer,  _
                    ByVal xt2 As Integer,  _
                    ByVal xt3 As Integer,  _
                    ByVal full_sign_stat As Integer,  _
                    ByVal full_manual_stat As Integer) As countsRow
            Dim rowcountsRow As countsRow = CType(Me.NewRow,countsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, access, input1, input2, input3, input4, input5, input6, total1, total2, total3, total4, total5, accessName, accessAdd, input1name, in1Add, input2Name, in2Add, lotmax, fullon, FullOff, name10, ea, ei1, ei2, ei3, ei4, ei5, ei6, et1, count_history, auto_reset, last_reset, reset_time, xa, xi1, xi2, xi3, xi4, xi5, xi6, xt1, xt2, xt3, full_sign_stat, full_manual_stat}
            rowcountsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcountsRow)
            Return rowcountsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As countsRow
            Return CType(Me.Rows.Find(New Object() {id}),countsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As countsDataTable = CType(MyBase.Clone,countsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New countsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnaccess = MyBase.Columns("access")
            Me.columninput1 = MyBase.Columns("input1")
            Me.columninput2 = MyBase.Columns("input2")
            Me.columninput3 = MyBase.Columns("input3")
            Me.columninput4 = MyBase.Columns("input4")
            Me.columninput5 = MyBase.Columns("input5")
            Me.columninput6 = MyBase.Columns("input6")
            Me.columntotal1 = MyBase.Columns("total1")
            Me.columntotal2 = MyBase.Columns("total2")
            Me.columntotal3 = MyBase.Columns("total3")
            Me.columntotal4 = MyBase.Columns("total4")
            Me.columntotal5 = MyBase.Columns("total5")
            Me.columnaccessName = MyBase.Columns("accessName")
            Me.columnaccessAdd = MyBase.Columns("accessAdd")
            Me.columninput1name = MyBase.Columns("input1name")
            Me.columnin1Add = MyBase.Columns("in1Add")
            Me.columninput2Name = MyBase.Columns("input2Name")
            Me.columnin2Add = MyBase.Columns("in2Add")
            Me.columnlotmax = MyBase.Columns("lotmax")
            Me.columnfullon = MyBase.Columns("fullon")
            Me.columnFullOff = MyBase.Columns("FullOff")
            Me.columnname10 = MyBase.Columns("name10")
            Me.columnea = MyBase.Columns("ea")
            Me.columnei1 = MyBase.Columns("ei1")
            Me.columnei2 = MyBase.Columns("ei2")
            Me.columnei3 = MyBase.Columns("ei3")
            Me.columnei4 = MyBase.Columns("ei4")
            Me.columnei5 = MyBase.Columns("ei5")
            Me.columnei6 = MyBase.Columns("ei6")
            Me.columnet1 = MyBase.Columns("et1")
            Me.columncount_history = MyBase.Columns("count_history")
            Me.columnauto_reset = MyBase.Columns("auto_reset")
            Me.columnlast_reset = MyBase.Columns("last_reset")
            Me.columnreset_time = MyBase.Columns("reset_time")
            Me.columnxa = MyBase.Columns("xa")
            Me.columnxi1 = MyBase.Columns("xi1")
            Me.columnxi2 = MyBase.Columns("xi2")
            Me.columnxi3 = MyBase.Columns("xi3")
            Me.columnxi4 = MyBase.Columns("xi4")
            Me.columnxi5 = MyBase.Columns("xi5")
            Me.columnxi6 = MyBase.Columns("xi6")
            Me.columnxt1 = MyBase.Columns("xt1")
            Me.columnxt2 = MyBase.Columns("xt2")
            Me.columnxt3 = MyBase.Columns("xt3")
            Me.columnfull_sign_stat = MyBase.Columns("full_sign_stat")
            Me.columnfull_manual_stat = MyBase.Columns("full_manual_stat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnaccess = New Global.System.Data.DataColumn("access", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccess)
            Me.columninput1 = New Global.System.Data.DataColumn("input1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput1)
            Me.columninput2 = New Global.System.Data.DataColumn("input2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput2)
            Me.columninput3 = New Global.System.Data.DataColumn("input3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput3)
            Me.columninput4 = New Global.System.Data.DataColumn("input4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput4)
            Me.columninput5 = New Global.System.Data.DataColumn("input5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput5)
            Me.columninput6 = New Global.System.Data.DataColumn("input6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput6)
            Me.columntotal1 = New Global.System.Data.DataColumn("total1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal1)
            Me.columntotal2 = New Global.System.Data.DataColumn("total2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal2)
            Me.columntotal3 = New Global.System.Data.DataColumn("total3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal3)
            Me.columntotal4 = New Global.System.Data.DataColumn("total4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal4)
            Me.columntotal5 = New Global.System.Data.DataColumn("total5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal5)
            Me.columnaccessName = New Global.System.Data.DataColumn("accessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccessName)
            Me.columnaccessAdd = New Global.System.Data.DataColumn("accessAdd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccessAdd)
            Me.columninput1name = New Global.System.Data.DataColumn("input1name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput1name)
            Me.columnin1Add = New Global.System.Data.DataColumn("in1Add", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnin1Add)
            Me.columninput2Name = New Global.System.Data.DataColumn("input2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninput2Name)
            Me.columnin2Add = New Global.System.Data.DataColumn("in2Add", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnin2Add)
            Me.columnlotmax = New Global.System.Data.DataColumn("lotmax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlotmax)
            Me.columnfullon = New Global.System.Data.DataColumn("fullon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfullon)
            Me.columnFullOff = New Global.System.Data.DataColumn("FullOff", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullOff)
            Me.columnname10 = New Global.System.Data.DataColumn("name10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname10)
            Me.columnea = New Global.System.Data.DataColumn("ea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnea)
            Me.columnei1 = New Global.System.Data.DataColumn("ei1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnei1)
            Me.columnei2 = New Global.System.Data.DataColumn("ei2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnei2)
            Me.columnei3 = New Global.System.Data.DataColumn("ei3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnei3)
            Me.columnei4 = New Global.System.Data.DataColumn("ei4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnei4)
            Me.columnei5 = New Global.System.Data.DataColumn("ei5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnei5)
            Me.columnei6 = New Global.System.Data.DataColumn("ei6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnei6)
            Me.columnet1 = New Global.System.Data.DataColumn("et1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet1)
            Me.columncount_history = New Global.System.Data.DataColumn("count_history", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncount_history)
            Me.columnauto_reset = New Global.System.Data.DataColumn("auto_reset", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnauto_reset)
            Me.columnlast_reset = New Global.System.Data.DataColumn("last_reset", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_reset)
            Me.columnreset_time = New Global.System.Data.DataColumn("reset_time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreset_time)
            Me.columnxa = New Global.System.Data.DataColumn("xa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxa)
            Me.columnxi1 = New Global.System.Data.DataColumn("xi1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxi1)
            Me.columnxi2 = New Global.System.Data.DataColumn("xi2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxi2)
            Me.columnxi3 = New Global.System.Data.DataColumn("xi3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxi3)
            Me.columnxi4 = New Global.System.Data.DataColumn("xi4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxi4)
            Me.columnxi5 = New Global.System.Data.DataColumn("xi5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxi5)
            Me.columnxi6 = New Global.System.Data.DataColumn("xi6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxi6)
            Me.columnxt1 = New Global.System.Data.DataColumn("xt1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxt1)
            Me.columnxt2 = New Global.System.Data.DataColumn("xt2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxt2)
            Me.columnxt3 = New Global.System.Data.DataColumn("xt3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxt3)
            Me.columnfull_sign_stat = New Global.System.Data.DataColumn("full_sign_stat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfull_sign_stat)
            Me.columnfull_manual_stat = New Global.System.Data.DataColumn("full_manual_stat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfull_manual_stat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columnaccessName.DefaultValue = CType("Access",String)
            Me.columnaccessName.MaxLength = 10
            Me.columnaccessAdd.DefaultValue = CType(true,Boolean)
            Me.columninput1name.DefaultValue = CType("Input 1",String)
            Me.columninput1name.MaxLength = 10
            Me.columnin1Add.DefaultValue = CType(true,Boolean)
            Me.columninput2Name.DefaultValue = CType("Input 2",String)
            Me.columninput2Name.MaxLength = 10
            Me.columnin2Add.DefaultValue = CType(true,Boolean)
            Me.columnlotmax.DefaultValue = CType(100,Integer)
            Me.columnfullon.DefaultValue = CType(95,Integer)
            Me.columnFullOff.DefaultValue = CType(90,Integer)
            Me.columnname10.MaxLength = 20
            Me.columncount_history.DefaultValue = CType(false,Boolean)
            Me.columnauto_reset.DefaultValue = CType(false,Boolean)
            Me.columnreset_time.DefaultValue = CType(countsDataTable.columnreset_time_defaultValue,Date)
            Me.columnfull_sign_stat.DefaultValue = CType(0,Integer)
            Me.columnfull_manual_stat.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewcountsRow() As countsRow
            Return CType(Me.NewRow,countsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New countsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(countsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.countsRowChangedEvent) Is Nothing) Then
                RaiseEvent countsRowChanged(Me, New countsRowChangeEvent(CType(e.Row,countsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.countsRowChangingEvent) Is Nothing) Then
                RaiseEvent countsRowChanging(Me, New countsRowChangeEvent(CType(e.Row,countsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.countsRowDeletedEvent) Is Nothing) Then
                RaiseEvent countsRowDeleted(Me, New countsRowChangeEvent(CType(e.Row,countsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.countsRowDeletingEvent) Is Nothing) Then
                RaiseEvent countsRowDeleting(Me, New countsRowChangeEvent(CType(e.Row,countsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovecountsRow(ByVal row As countsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
