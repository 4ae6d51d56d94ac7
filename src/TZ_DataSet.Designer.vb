Option Strict Off
Option Explicit On

Partial Public Class TZ_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HolidaysDataTable
        Inherits Global.System.Data.TypedTableBase(Of HolidaysRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnh1 As Global.System.Data.DataColumn
        
        Private _column1_ As Global.System.Data.DataColumn
        
        Private columnh2 As Global.System.Data.DataColumn
        
        Private _column2_ As Global.System.Data.DataColumn
        
        Private columnh3 As Global.System.Data.DataColumn
        
        Private _column3_ As Global.System.Data.DataColumn
        
        Private columnh4 As Global.System.Data.DataColumn
        
        Private _column4_ As Global.System.Data.DataColumn
        
        Private columnh5 As Global.System.Data.DataColumn
        
        Private _column5_ As Global.System.Data.DataColumn
        
        Private columnh6 As Global.System.Data.DataColumn
        
        Private _column6_ As Global.System.Data.DataColumn
        
        Private columnh7 As Global.System.Data.DataColumn
        
        Private _column7_ As Global.System.Data.DataColumn
        
        Private columnh8 As Global.System.Data.DataColumn
        
        Private _column8_ As Global.System.Data.DataColumn
        
        Private columnh9 As Global.System.Data.DataColumn
        
        Private _column9_ As Global.System.Data.DataColumn
        
        Private columnh10 As Global.System.Data.DataColumn
        
        Private _column10_ As Global.System.Data.DataColumn
        
        Private columnh11 As Global.System.Data.DataColumn
        
        Private _column11_ As Global.System.Data.DataColumn
        
        Private columnh12 As Global.System.Data.DataColumn
        
        Private _column12_ As Global.System.Data.DataColumn
        
        Private columnh13 As Global.System.Data.DataColumn
        
        Private _column13_ As Global.System.Data.DataColumn
        
        Private columnh14 As Global.System.Data.DataColumn
        
        Private _column14_ As Global.System.Data.DataColumn
        
        Private columnh15 As Global.System.Data.DataColumn
        
        Private _column15_ As Global.System.Data.DataColumn
        
        Private columnh16 As Global.System.Data.DataColumn
        
        Private _column16_ As Global.System.Data.DataColumn
        
        Private columnh17 As Global.System.Data.DataColumn
        
        Private _column17_ As Global.System.Data.DataColumn
        
        Private columnh18 As Global.System.Data.DataColumn
        
        Private _column18_ As Global.System.Data.DataColumn
        
        Private columnh19 As Global.System.Data.DataColumn
        
        Private _column19_ As Global.System.Data.DataColumn
        
        Private columnh20 As Global.System.Data.DataColumn
        
        Private _column20_ As Global.System.Data.DataColumn
        
        Private columnh21 As Global.System.Data.DataColumn
        
        Private _column21_ As Global.System.Data.DataColumn
        
        Private columnh22 As Global.System.Data.DataColumn
        
        Private _column22_ As Global.System.Data.DataColumn
        
        Private columnh23 As Global.System.Data.DataColumn
        
        Private _column23_ As Global.System.Data.DataColumn
        
        Private columnh24 As Global.System.Data.DataColumn
        
        Private _column24_ As Global.System.Data.DataColumn
        
        Private columnh25 As Global.System.Data.DataColumn
        
        Private _column25_ As Global.System.Data.DataColumn
        
        Private columnh26 As Global.System.Data.DataColumn
        
        Private _column26_ As Global.System.Data.DataColumn
        
        Private columnh27 As Global.System.Data.DataColumn
        
        Private _column27_ As Global.System.Data.DataColumn
        
        Private columnh28 As Global.System.Data.DataColumn
        
        Private _column28_ As Global.System.Data.DataColumn
        
        Private columnh29 As Global.System.Data.DataColumn
        
        Private _column29_ As Global.System.Data.DataColumn
        
        Private columnh30 As Global.System.Data.DataColumn
        
        Private _column30_ As Global.System.Data.DataColumn
        
        Private columnAlow_access As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _29_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column29_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property h30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnh30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _30_Column() As Global.System.Data.DataColumn
            Get
                Return Me._column30_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Alow_accessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlow_access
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As HolidaysRow
            Get
                Return CType(Me.Rows(index),HolidaysRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HolidaysRowChanging As HolidaysRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HolidaysRowChanged As HolidaysRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HolidaysRowDeleting As HolidaysRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HolidaysRowDeleted As HolidaysRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddHolidaysRow(ByVal row As HolidaysRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddHolidaysRow( _
                    ByVal h1 As Date,  _
                    ByVal _1_ As Boolean,  _
                    ByVal h2 As Date,  _
                    ByVal _2_ As Boolean,  _
                    ByVal h3 As Date,  _
                    ByVal _3_ As Boolean,  _
                    ByVal h4 As Date,  _
                    ByVal _4_ As Boolean,  _
                    ByVal h5 As Date,  _
                    ByVal _5_ As Boolean,  _
                    ByVal h6 As Date,  _
                    ByVal _6_ As Boolean,  _
                    ByVal h7 As Date,  _
                    ByVal _7_ As Boolean,  _
                    ByVal h8 As Date,  _
                    ByVal _8_ As Boolean,  _
                    ByVal h9 As Date,  _
                    ByVal _9_ As Boolean,  _
                    ByVal h10 As Date,  _
                    ByVal _10_ As Boolean,  _
                    ByVal h11 As Date,  _
                    ByVal _11_ As Boolean,  _
                    ByVal h12 As Date,  _
                    ByVal _12_ As Boolean,  _
                    ByVal h13 As Date,  _
                    ByVal _13_ As Boolean,  _
                    ByVal h14 As Date,  _
                    ByVal _14_ As Boolean,  _
                    ByVal h15 As Date,  _
                    ByVal _15_ As Boolean,  _
                    ByVal h16 As Date,  _
                    ByVal _16_ As Boolean,  _
                    ByVal h17 As Date,  _
                    ByVal _17_ As Boolean,  _
                    ByVal h18 As Date,  _
                    ByVal _18_ As Boolean,  _
                    ByVal h19 As Date,  _
                    ByVal _19_ As Boolean,  _
                    ByVal h20 As Date,  _
                    ByVal _20_ As Boolean,  _
                    ByVal h21 As Date,  _
                    ByVal _21_ As Boolean,  _
                    ByVal h22 As Date,  _
                    ByVal _22_ As Boolean,  _
                    ByVal h23 As Date,  _
                    ByVal _23_ As Boolean,  _
                    ByVal h24 As Date,  _
                    ByVal _24_ As Boolean,  _
                    ByVal h25 As Date,  _
                    ByVal _25_ As Boolean,  _
                    ByVal h26 As Date,  _
                    ByVal _26_ As Boolean,  _
                    ByVal h27 As Date,  _
                    ByVal _27_ As Boolean,  _
                    ByVal h28 As Date,  _
                    ByVal _28_ As Boolean,  _
                    ByVal h29 As Date,  _
                    ByVal _29_ As Boolean,  _
                    ByVal h30 As Date,  _
                    ByVal _30_ As Boolean,  _
                    ByVal Alow_access As Boolean) As HolidaysRow
            Dim rowHolidaysRow As HolidaysRow = CType(Me.NewRow,HolidaysRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, h1, _1_, h2, _2_, h3, _3_, h4, _4_, h5, _5_, h6, _6_, h7, _7_, h8, _8_, h9, _9_, h10, _10_, h11, _11_, h12, _12_, h13, _13_, h14, _14_, h15, _15_, h16, _16_, h17, _17_, h18, _18_, h19, _19_, h20, _20_, h21, _21_, h22, _22_, h23, _23_, h24, _24_, h25, _25_, h26, _26_, h27, _27_, h28, _28_, h29, _29_, h30, _30_, Alow_access}
            rowHolidaysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHolidaysRow)
            Return rowHolidaysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As HolidaysRow
            Return CType(Me.Rows.Find(New Object() {ID}),HolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HolidaysDataTable = CType(MyBase.Clone,HolidaysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HolidaysDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnh1 = MyBase.Columns("h1")
            Me._column1_ = MyBase.Columns("1/")
            Me.columnh2 = MyBase.Columns("h2")
            Me._column2_ = MyBase.Columns("2/")
            Me.columnh3 = MyBase.Columns("h3")
            Me._column3_ = MyBase.Columns("3/")
            Me.columnh4 = MyBase.Columns("h4")
            Me._column4_ = MyBase.Columns("4/")
            Me.columnh5 = MyBase.Columns("h5")
            Me._column5_ = MyBase.Columns("5/")
            Me.columnh6 = MyBase.Columns("h6")
            Me._column6_ = MyBase.Columns("6/")
            Me.columnh7 = MyBase.Columns("h7")
            Me._column7_ = MyBase.Columns("7/")
            Me.columnh8 = MyBase.Columns("h8")
            Me._column8_ = MyBase.Columns("8/")
            Me.columnh9 = MyBase.Columns("h9")
            Me._column9_ = MyBase.Columns("9/")
            Me.columnh10 = MyBase.Columns("h10")
            Me._column10_ = MyBase.Columns("10/")
            Me.columnh11 = MyBase.Columns("h11")
            Me._column11_ = MyBase.Columns("11/")
            Me.columnh12 = MyBase.Columns("h12")
            Me._column12_ = MyBase.Columns("12/")
            Me.columnh13 = MyBase.Columns("h13")
            Me._column13_ = MyBase.Columns("13/")
            Me.columnh14 = MyBase.Columns("h14")
            Me._column14_ = MyBase.Columns("14/")
            Me.columnh15 = MyBase.Columns("h15")
            Me._column15_ = MyBase.Columns("15/")
            Me.columnh16 = MyBase.Columns("h16")
            Me._column16_ = MyBase.Columns("16/")
            Me.columnh17 = MyBase.Columns("h17")
            Me._column17_ = MyBase.Columns("17/")
            Me.columnh18 = MyBase.Columns("h18")
            Me._column18_ = MyBase.Columns("18/")
            Me.columnh19 = MyBase.Columns("h19")
            Me._column19_ = MyBase.Columns("19/")
            Me.columnh20 = MyBase.Columns("h20")
            Me._column20_ = MyBase.Columns("20/")
            Me.columnh21 = MyBase.Columns("h21")
            Me._column21_ = MyBase.Columns("21/")
            Me.columnh22 = MyBase.Columns("h22")
            Me._column22_ = MyBase.Columns("22/")
            Me.columnh23 = MyBase.Columns("h23")
            Me._column23_ = MyBase.Columns("23/")
            Me.columnh24 = MyBase.Columns("h24")
            Me._column24_ = MyBase.Columns("24/")
            Me.columnh25 = MyBase.Columns("h25")
            Me._column25_ = MyBase.Columns("25/")
            Me.columnh26 = MyBase.Columns("h26")
            Me._column26_ = MyBase.Columns("26/")
            Me.columnh27 = MyBase.Columns("h27")
            Me._column27_ = MyBase.Columns("27/")
            Me.columnh28 = MyBase.Columns("h28")
            Me._column28_ = MyBase.Columns("28/")
            Me.columnh29 = MyBase.Columns("h29")
            Me._column29_ = MyBase.Columns("29/")
            Me.columnh30 = MyBase.Columns("h30")
            Me._column30_ = MyBase.Columns("30/")
            Me.columnAlow_access = MyBase.Columns("Alow_access")
        End Sub
        
    End Class
    
End Class
