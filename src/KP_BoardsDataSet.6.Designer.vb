Option Strict Off
Option Explicit On

Partial Public Class KP_BoardsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoardsRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoards As BoardsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.fri1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri1off' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.fri1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.fri2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri2on' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.fri2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.fri2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri2off' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.fri2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sat1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat1on' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sat1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sat1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat1off' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sat1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sat2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat2on' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sat2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sat2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat2off' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sat2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sun1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sun1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun1on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sun1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sun1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sun1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun1off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sun1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sun2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sun2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun2on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sun2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sun2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sun2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun2off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sun2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mon1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.mon1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon1on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.mon1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mon1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.mon1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon1off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.mon1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mon2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.mon2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon2on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.mon2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property mon2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.mon2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon2off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.mon2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.tue1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue1on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.tue1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.tue1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue1off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.tue1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.tue2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue2on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.tue2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tue2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.tue2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue2off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.tue2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.wed1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed1on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.wed1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.wed1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed1off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.wed1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.wed2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed2on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.wed2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property wed2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.wed2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed2off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.wed2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.thu1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu1on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.thu1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.thu1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu1off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.thu1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.thu2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu2on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.thu2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property thu2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.thu2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu2off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.thu2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.fri1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri1on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.fri1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.fri1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri1off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.fri1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.fri2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri2on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.fri2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fri2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.fri2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri2off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.fri2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sat1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat1on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sat1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sat1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat1off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sat1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sat2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat2on2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sat2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sat2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.sat2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat2off2' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.sat2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Relay1State() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.Relay1StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relay1State' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.Relay1StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Relay2State() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.Relay2StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relay2State' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.Relay2StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property r1_command() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.r1_commandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r1 command' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.r1_commandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property r2_command() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.r2_commandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r2 command' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.r2_commandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableBoards.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Boards' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBoards.StatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
