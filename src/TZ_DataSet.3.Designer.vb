Option Strict Off
Option Explicit On

Partial Public Class TZ_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HolidaysRow
        Inherits Global.System.Data.DataRow
        
        Private tableHolidays As HolidaysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableHolidays.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableHolidays.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h1' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _1_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._1_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h2' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _2_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._2_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '2/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h3' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _3_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._3_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '3/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h4' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _4_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._4_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '4/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._4_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h5' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _5_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._5_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '5/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._5_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h6' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _6_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._6_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '6/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._6_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h7' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _7_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._7_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '7/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._7_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h8' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _8_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._8_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '8/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._8_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h9' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _9_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._9_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '9/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._9_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h10' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _10_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._10_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._10_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h11() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h11Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h11' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _11_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._11_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '11/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._11_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h12() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h12Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h12' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _12_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._12_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '12/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._12_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h13() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h13Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h13' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _13_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._13_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '13/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._13_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h14() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h14Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h14' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _14_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._14_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '14/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._14_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h15() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h15Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h15' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _15_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._15_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '15/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._15_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h16() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h16Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h16' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _16_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._16_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '16/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._16_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h17() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h17Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h17' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _17_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._17_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '17/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._17_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h18() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h18Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h18' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _18_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._18_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '18/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._18_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h19() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h19Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h19' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _19_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._19_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '19/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._19_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property h20() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHolidays.h20Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h20' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays.h20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _20_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHolidays._20_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '20/' in table 'Holidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHolidays._20_Column) = value
            End Set
        End Property
        
    End Class
    
End Class
